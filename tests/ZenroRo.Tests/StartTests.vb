Imports System.Globalization

''' <summary>
''' Checks startup. Answering the unit dialog with cmdSel1 or cmdSel2 must show frmInput with its
''' title, today's date, the unit in g_Tani with its label, and a drawn layout picture. Answering
''' with cmdExit must leave the form hidden.
''' </summary>
Public Class StartTests

    <Theory>
    <InlineData(False, 0, "[kgf]")>
    <InlineData(True, 1, "[N]")>
    Public Sub StartShowsLayoutAndUnitDialogSetsUnit(newton As Boolean, tani As Integer, label As String)
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) If(newton, d.cmdSel2, d.cmdSel1))
                   Assert.True(f.Visible)
                   Assert.Equal("MB Sensor Selector PL-0100.V-040", f.Text)
                   ' The expected date is formatted with the en-US culture, so it does not depend
                   ' on the machine's culture.
                   Assert.Equal(Date.Today.ToString("MMM dd, yyyy", CultureInfo.CreateSpecificCulture("en-US")), f.txtDate.Text)
                   Assert.Equal(tani, g_Tani)
                   Assert.Equal(label, f.lblTani(0).Text)
                   Assert.True(Ui.Inked(CType(f.Picture1.Image, Bitmap)) > 1000)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitInUnitDialogEndsProgram()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdExit)
                   Assert.False(f.Visible)
               End Sub)
    End Sub

End Class
