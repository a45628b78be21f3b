Imports System.IO

Public Class PrintTests

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub PrintWritesTwoPages(first As Boolean)
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   Ui.Enter(f, "100", "100", "30", "20", "80", "20", "10", "0", "5", "100")
                   Ui.Messages(Sub() f.cmdResult.PerformClick())
                   ' Old page files are deleted first, so leftovers from an earlier run cannot
                   ' pass the checks, and a third page must not appear.
                   Dim pages As String() = {1, 2, 3}.Select(Function(n) Path.Combine(Path.GetTempPath(), "printer_page_" & n & ".png")).ToArray()
                   For Each p As String In pages
                       File.Delete(p)
                   Next
                   Dim button As Button = If(first, ZenroRo.My.MyProject.Forms.frmResult1.cmdPrint, ZenroRo.My.MyProject.Forms.frmResult2.cmdPrint)
                   Assert.Empty(Ui.Messages(Sub() button.PerformClick()))
                   Assert.False(File.Exists(pages(2)))
                   For Each p As String In pages.Take(2)
                       Using page As New Bitmap(p)
                           Assert.True(Ui.Inked(page) > 20000)
                       End Using
                   Next
                   ' Each row of the input table, the detection method's among them, keeps to one line.
                   Using page As New Bitmap(pages(0))
                       Dim rules As List(Of Integer) = RulesOfInputTable(page)
                       Assert.Equal(14, rules.Count)
                       ' With the index that Select supplies, each gap is a rule minus the one
                       ' before it, so rules at 300, 330 and 361 give gaps of 30 and 31.
                       Dim gaps As Integer() = rules.Skip(1).Select(Function(y, i) y - rules(i)).ToArray()
                       Assert.True(gaps.Max() - gaps.Min() <= 2, String.Join(" ", gaps))
                   End Using
               End Sub)
    End Sub

    ''' <summary>The rows of page 1 where a rule crosses the whole input table, below the headings.</summary>
    Private Function RulesOfInputTable(page As Bitmap) As List(Of Integer)
        Dim rules As New List(Of Integer)
        Dim last As Integer = 0
        For y As Integer = 280 To 850
            Dim whole As Boolean = True
            For x As Integer = 130 To 580
                If page.GetPixel(x, y).ToArgb() = Color.White.ToArgb() Then whole = False : Exit For
            Next
            If whole Then
                ' Only the first row of a run of consecutive whole rows is added, so a rule two
                ' pixels thick at rows 300 and 301 counts once, at 300.
                If last < y - 1 Then rules.Add(y)
                last = y
            End If
        Next
        Return rules
    End Function

End Class
