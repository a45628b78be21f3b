Imports ZenroRo.My.Resources

''' <summary>
''' Checks the angle inputs of frmInput, each time after answering the unit dialog with cmdSel1. Bad
''' alpha, beta or gamma must give one message box and red marks on the boxes concerned, and good
''' input must redraw the layout picture. The fulcrum options must swap alpha with beta and negate
''' gamma. The detection sub-options must be enabled only while the one-sensor option is chosen.
''' </summary>
Public Class InputTests

    ''' <summary>
    ''' Compares ARGB values because Color equality also weighs whether a colour is named, so
    ''' Color.Red would not equal the same red built from numbers.
    ''' </summary>
    Private Shared Function IsRed(c As Control) As Boolean
        Return c.ForeColor.ToArgb() = Color.Red.ToArgb()
    End Function

    ''' <summary>
    ''' The digits in red name the boxes expected red: 3 alpha, 4 beta and 5 gamma, where 5 also
    ''' reddens fulcrum option 0. redrawn tells whether the picture was replaced even though the
    ''' angles were refused.
    ''' </summary>
    <Theory>
    <InlineData("200", "80", "20", "res_msg_001", "3", False)>
    <InlineData("20", "-200", "20", "res_msg_001", "4", False)>
    <InlineData("80", "20", "0", "res_msg_002", "345", True)>
    <InlineData("90", "90", "0", "res_msg_003", "34", True)>
    Public Sub ImageChangeRefusesBadAngles(alpha As String, beta As String, gamma As String, caption As String, red As String, redrawn As Boolean)
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   Ui.Enter(f, "100", "100", "20", alpha, beta, gamma, "0", "0", "5", "100")
                   Dim before As Image = f.Picture1.Image
                   Dim shown As List(Of String) = Ui.Messages(Sub() f.cmdImage.PerformClick())
                   Assert.Equal({ResourceManager.GetString(caption)}, shown)
                   For i As Integer = 3 To 5
                       Assert.Equal(red.Contains(i.ToString()), IsRed(f.txtInput(i)))
                   Next
                   Assert.Equal(red.Contains("5"), IsRed(f.opFulcrum(0)))
                   ' The images are compared by reference, so any new Image object counts as a
                   ' redraw.
                   Assert.Equal(redrawn, before IsNot f.Picture1.Image)
               End Sub)
    End Sub

    <Fact>
    Public Sub ImageChangeRedrawsGoodLayout()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   Ui.Enter(f, "100", "100", "20", "20", "80", "20", "10", "0", "5", "100")
                   Dim before As Image = f.Picture1.Image
                   Assert.Empty(Ui.Messages(Sub() f.cmdImage.PerformClick()))
                   Assert.NotSame(before, f.Picture1.Image)
                   Assert.True(Ui.Inked(CType(f.Picture1.Image, Bitmap)) > 1000)
                   ' L comes from the seventh box, which was entered as 10.
                   Assert.Equal(10.0, g_InData.L)
               End Sub)
    End Sub

    <Fact>
    Public Sub FulcrumChangeSwapsAnglesAndClearsRedMarks()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   Ui.Enter(f, "100", "100", "20", "80", "20", "0", "0", "0", "5", "100")
                   Ui.Messages(Sub() f.cmdImage.PerformClick())
                   Assert.True(IsRed(f.opFulcrum(0)))
                   f.txtInput(5).Text = "15"
                   f.opFulcrum1.PerformClick()
                   ' Choosing the other fulcrum swaps alpha and beta and negates gamma, so 80, 20
                   ' and 15 become 20, 80 and -15.
                   Assert.Equal({"20", "80", "-15"}, {f.txtInput(3).Text, f.txtInput(4).Text, f.txtInput(5).Text})
                   Assert.Equal(1, g_InData.fulcrum)
                   Assert.False(IsRed(f.opFulcrum(0)) Or IsRed(f.txtInput(3)))
                   ' The side already chosen changes nothing; an empty gamma stays empty.
                   f.opFulcrum1.PerformClick()
                   Assert.Equal("20", f.txtInput(3).Text)
                   f.txtInput(5).Text = ""
                   f.opFulcrum0.PerformClick()
                   ' Going back to fulcrum 0 swaps the angles again, and the empty gamma is not
                   ' turned into a number.
                   Assert.Equal({"80", "20", ""}, {f.txtInput(3).Text, f.txtInput(4).Text, f.txtInput(5).Text})
                   Assert.Equal(0, g_InData.fulcrum)
               End Sub)
    End Sub

    <Fact>
    Public Sub OneSensorEnablesSideAndChannel()
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   Dim subOptions As RadioButton() = {f.opMethod20, f.opMethod21, f.opMethod30, f.opMethod31}
                   ' These four stay disabled until the one-sensor option is picked, and
                   ' opMethod10 disables them again.
                   Assert.All(subOptions, Sub(o) Assert.False(o.Enabled))
                   f.opMethod11.PerformClick()
                   Assert.All(subOptions, Sub(o) Assert.True(o.Enabled))
                   f.opMethod10.PerformClick()
                   Assert.All(subOptions, Sub(o) Assert.False(o.Enabled))
               End Sub)
    End Sub

End Class
