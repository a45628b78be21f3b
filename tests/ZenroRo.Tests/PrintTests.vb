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
               End Sub)
    End Sub

End Class
