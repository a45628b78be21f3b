Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Checks the explanation menu. The subject text on each of its five buttons must appear in the
''' page file that resources res_file_1 to res_file_5 name, in the folder of the program's assembly.
''' Opening the first page must show the wait label while the page loads. Return must then hide both
''' the page and the menu and leave the input form on screen.
''' </summary>
Public Class ExplanationTests

    <Fact>
    Public Sub EachButtonsPageStandsBesideTheProgram()
        Ui.Run(Sub()
                   Dim f As frmExplanation = ZenroRo.My.MyProject.Forms.frmExplanation
                   Dim buttons As Button() = {f.cmdExplain1, f.cmdExplain2, f.cmdExplain3, f.cmdExplain4, f.cmdExplain5}
                   Dim folder As String = Path.GetDirectoryName(GetType(frmExplanation).Assembly.Location)
                   For i As Integer = 1 To 5
                       Dim page As String = Path.Combine(folder, ZenroRo.My.Resources.ResourceManager.GetString("res_file_" & i))
                       ' Runs of whitespace become one space, so a caption that wraps over lines
                       ' still matches the page text.
                       Dim subject As String = Regex.Replace(buttons(i - 1).Text, "\s+", " ").Trim()
                       Assert.Contains(subject, File.ReadAllText(page))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub PageFormAnswersWhileItsPageLoadsAndReturnClosesBoth()
        Ui.Run(Sub()
                   ' Start answers the unit dialog with the first button, so the main form is up
                   ' before the menu is opened.
                   Dim main As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   main.cmdExplanation.PerformClick()
                   Ui.Pump()
                   Dim menu As frmExplanation = ZenroRo.My.MyProject.Forms.frmExplanation
                   Dim page As frmExSub = ZenroRo.My.MyProject.Forms.frmExSub
                   Dim shown As String = Nothing
                   ' Mono's WebBrowser never completes a page, so this runs while the form waits for it.
                   Ui.WhenShown(page, Sub()
                                          shown = page.Label2.Text
                                          page.cmdReturn.PerformClick()
                                      End Sub)
                   menu.cmdExplain1.PerformClick()
                   Ui.Pump()
                   ' shown stays Nothing if the page form never became visible, so this check also
                   ' fails in that case.
                   Assert.Equal("Wait!", shown)
                   Assert.False(page.Visible)
                   Assert.False(menu.Visible)
                   Assert.True(main.Visible)
               End Sub)
    End Sub

End Class
