Imports ZenroRo.My.Resources

''' <summary>
''' Checks the step from frmInput to the two result forms. Each test enters values, clicks Select
''' through SelectWith and then reads result labels, global result values, the strikeout fonts that
''' mark failed checks, and the rect_shp frames around passing sizes. Variants copy Plain and change
''' single boxes by index, in the order Fs, d, Wr, alpha, beta, gamma, l, h, Wp, V. Refused input
''' must show one message, leave the results unset and keep both result forms hidden.
''' </summary>
Public Class SelectTests

    ' Fs 100, d 100, Wr 20, alpha, beta and gamma 0, l 0, h 0, Wp 5, V 100: every size then gets
    ' k1 = 1 and k2 = 0.5, so Ft = 100 and Fr = (20 + 2 * 5) / 2 = 15.
    Private Shared ReadOnly Plain As String() = {"100", "100", "20", "0", "0", "0", "0", "0", "5", "100"}

    Private Shared Function Result1() As frmResult1
        Return ZenroRo.My.MyProject.Forms.frmResult1
    End Function

    Private Shared Function Result2() As frmResult2
        Return ZenroRo.My.MyProject.Forms.frmResult2
    End Function

    ''' <summary>
    ''' A failed check is shown by striking out the label's font.
    ''' </summary>
    Private Shared Function Struck(c As Control) As Boolean
        Return c.Font.Strikeout
    End Function

    ''' <summary>
    ''' Options are set through setup before Select is clicked, and the assert that no message box
    ''' appeared makes every caller fail when its input is refused.
    ''' </summary>
    Private Shared Function SelectWith(newton As Boolean, values As String(), Optional setup As Action(Of frmInput) = Nothing) As frmInput
        Dim f As frmInput = Ui.Start(Function(d) If(newton, d.cmdSel2, d.cmdSel1))
        Ui.Enter(f, values)
        If setup IsNot Nothing Then setup(f)
        Assert.Empty(Ui.Messages(Sub() f.cmdResult.PerformClick()))
        Return f
    End Function

    <Fact>
    Public Sub SelectOpensBothResultsComputedFromInput()
        Ui.Run(Sub()
                   SelectWith(False, Plain)
                   Dim r1 As frmResult1 = Result1()
                   Dim r2 As frmResult2 = Result2()
                   Assert.True(r1.Visible And r2.Visible)
                   Assert.Equal("Selection result 1（Standard）", r1.Text)
                   ' The third figure is the sum of the first two, 100.0 + 15.0 = 115.0, and Zs
                   ' likewise is 5.84 + 0.88 = 6.72.
                   Assert.Equal({"1 MB05B", "100.0", "15.0", "115.0", "5.84", "0.88", "6.72"},
                                {r1.lblName0.Text, r1.lblP10.Text, r1.lblWe0.Text, r1.lblP_0.Text, r1.LblZt0.Text, r1.lblZr0.Text, r1.lblZs0.Text})
                   ' Vt = 714 * 1.83 * 100 / 42.1 mV, S = 10 / (2 * Vt / 1000); F1 = 100 / (60 * pi * 0.1).
                   Assert.Equal({"3.104", "0.466", "1.6"}, {r1.lblVt0.Text, r1.lblVr0.Text, r1.lblS0.Text})
                   ' F1 is the 5.3 worked out above, and the ratios are 5.3 / 27.4 = 0.19 and 5.3
                   ' / 33.6 = 0.16.
                   Assert.Equal({"1 MB05B", "5.3", "27.4", "33.6", "0.19", "0.16", "31.42", "[kgf]"},
                                {r2.lblName0.Text, r2.lblF1_0.Text, r2.lblF2_0.Text, r2.lblF3_0.Text, r2.lblF1F2_0.Text, r2.lblF1F3_0.Text, r2.lblE0.Text, r2.lblTani0.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub NewtonShowsForcesTimesNinePointEight()
        Ui.Run(Sub()
                   SelectWith(True, {"980", "100", "20", "0", "0", "0", "0", "0", "5", "100"})
                   ' Fs shows as entered, 980, while Fr 15 shows as 15 * 9.8 = 147 and the sum as
                   ' 980 + 147 = 1127.
                   Assert.Equal({"980", "147", "1127", "[N]"}, {Result1().lblP10.Text, Result1().lblWe0.Text, Result1().lblP_0.Text, Result1().lblTani0.Text})
                   Assert.Equal(Format(g_PB(0) * 9.8, "0.0"), Result2().lblB0.Text)
                   Assert.Equal("[N]", Result2().lblTani0.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Each row gives the box to change, the expected message key, Wr and the new value. Fs 0, V -1
    ''' and alpha or beta past 180 in either direction are refused, and alpha 80 or alpha 180 with
    ''' beta 0 each give their own message.
    ''' </summary>
    <Theory>
    <InlineData(0, "res_msg_001", "0", "100")>
    <InlineData(9, "res_msg_004", "20", "-1")>
    <InlineData(3, "res_msg_001", "20", "181")>
    <InlineData(4, "res_msg_001", "20", "-181")>
    <InlineData(3, "res_msg_002", "20", "80")>
    <InlineData(3, "res_msg_003", "20", "180")>
    Public Sub SelectRefusesBadInput(box As Integer, caption As String, wr As String, value As String)
        Ui.Run(Sub()
                   Dim f As frmInput = Ui.Start(Function(d) d.cmdSel1)
                   Ui.Enter(f, Plain)
                   f.txtInput(2).Text = wr
                   f.txtInput(box).Text = value
                   ' -1 is stored first, so the check below proves that a refused Select leaves
                   ' the first result value untouched.
                   g_P(0) = -1
                   Assert.Equal({ResourceManager.GetString(caption)}, Ui.Messages(Sub() f.cmdResult.PerformClick()))
                   Assert.Equal(-1.0, g_P(0))
                   Assert.False(Result1().Visible Or Result2().Visible)
               End Sub)
    End Sub

    ' The option groups number the method 0 to 4; the method sets the bearing weight counted,
    ' doubles the loads for independent detection (3, 4) and the gain for one channel (2, 4), and
    ' halves the rated load for method 3, which strikes out size 5 (rf 50) at Wr 20 + Wp 10.
    <Theory>
    <InlineData(False, False, False, 0, 40.0, 100.0, 5000.0, False)>
    <InlineData(True, False, False, 1, 30.0, 100.0, 5000.0, False)>
    <InlineData(True, False, True, 2, 30.0, 100.0, 10000.0, False)>
    <InlineData(True, True, False, 3, 30.0, 200.0, 5000.0, True)>
    <InlineData(True, True, True, 4, 30.0, 200.0, 10000.0, False)>
    Public Sub OptionGroupsNumberTheMethod(oneSensor As Boolean, independent As Boolean, oneChannel As Boolean, method As Integer, wrf As Double, ft As Double, gain As Double, nameStruck As Boolean)
        Ui.Run(Sub()
                   Dim values As String() = CType(Plain.Clone(), String())
                   ' Wp is 10 in place of 5, so Wrf comes out as 20 + 2 * 10 = 40 when the
                   ' one-sensor option is off and 20 + 10 = 30 when it is on.
                   values(8) = "10"
                   SelectWith(False, values, Sub(f)
                                                 If oneSensor Then f.opMethod11.PerformClick()
                                                 If independent Then f.opMethod21.PerformClick()
                                                 If oneChannel Then f.opMethod31.PerformClick()
                                             End Sub)
                   Assert.Equal(method, g_InData.method)
                   Assert.Equal(wrf, g_Wrf)
                   Assert.Equal(ft, g_Ft(0), 9)
                   ' S is checked as gain over Vt, so a gain of 10000 doubles S against 5000 at
                   ' the same Vt.
                   Assert.Equal(gain / g_Vt(0), g_S(0), 9)
                   Assert.Equal(nameStruck, Struck(Result1().lblName4))
               End Sub)
    End Sub

    ' Size 9 (MB41) gets S = 89.5 at Fs 130: refused by TC680/920V (6 to 80), passed by TM310/340 (7 to 100).
    <Theory>
    <InlineData(False, "6< S <80", True)>
    <InlineData(True, "7< S <100", False)>
    Public Sub ControllerSetsLimitsShownAndChecked(second As Boolean, limits As String, refused As Boolean)
        Ui.Run(Sub()
                   Dim values As String() = CType(Plain.Clone(), String())
                   values(0) = "130"
                   ' Only the second row switches to the other controller; the first row keeps the
                   ' default.
                   SelectWith(False, values, Sub(f) If second Then f.opController1.PerformClick())
                   Assert.Equal(limits, Result1().Label35.Text)
                   Assert.Equal("Vr< 0.500", Result1().Label34.Text)
                   Assert.Equal(refused, Struck(Result1().lblS8))
                   ' In this case, size 9 is framed exactly when its S is not struck out.
                   Assert.Equal(Not refused, Result1().rect_shp8.Visible)
               End Sub)
    End Sub

    <Theory>
    <InlineData(0, "1 MB05B", True, True)>
    <InlineData(1, "1 MB05BS", False, True)>
    <InlineData(2, "1 MB06BS", False, False)>
    Public Sub TypeChoosesSensorsAndRows(type As Integer, first As String, ninthOn1 As Boolean, ninthOn2 As Boolean)
        Ui.Run(Sub()
                   SelectWith(False, Plain, Sub(f) f.ComboBox1.SelectedIndex = type)
                   ' The caption ends with the chosen combo item in full-width parentheses, so the
                   ' expected text is built from that same item.
                   Assert.EndsWith("（" & CStr(ZenroRo.My.MyProject.Forms.frmInput.ComboBox1.Items(type)) & "）", Result1().Text)
                   Assert.Equal(first, Result1().lblName0.Text)
                   Assert.Equal(first, Result2().lblName0.Text)
                   ' Row 9 shows on result 1 only for type 0, and on result 2 for types 0 and 1.
                   Assert.Equal(ninthOn1, Result1().lblName8.Visible)
                   Assert.Equal(ninthOn2, Result2().lblName8.Visible)
               End Sub)
    End Sub

    ' Wr 30, Wp 5: size 1 fails the rated load (name), Zr, Zs, Vr and S; size 5 fails only Zs;
    ' size 7 passes every check and alone of the three is framed.
    <Fact>
    Public Sub FailedChecksAreStruckOutAndPassingSizesFramed()
        Ui.Run(Sub()
                   Dim values As String() = CType(Plain.Clone(), String())
                   values(2) = "30"
                   SelectWith(False, values)
                   Dim r As frmResult1 = Result1()
                   Assert.Equal({True, False, True, True, False, True, True},
                                {Struck(r.lblName0), Struck(r.LblZt0), Struck(r.lblZr0), Struck(r.lblZs0), Struck(r.lblVt0), Struck(r.lblVr0), Struck(r.lblS0)})
                   Assert.Equal({False, False, True, False, False},
                                {Struck(r.lblName4), Struck(r.lblZr4), Struck(r.lblZs4), Struck(r.lblVr4), Struck(r.lblS4)})
                   Assert.False(Struck(r.lblName6) Or Struck(r.lblZs6) Or Struck(r.lblS6))
                   ' Sizes 1 and 5 each have a struck check and are not framed, while size 7 is
                   ' framed.
                   Assert.Equal({False, False, True}, {r.rect_shp0.Visible, r.rect_shp4.Visible, r.rect_shp6.Visible})
               End Sub)
    End Sub

    ' Alpha and beta 180 give k1 = -1, so Ft is negative; only sizes 7 to 9 are checked for that.
    <Fact>
    Public Sub NegativeFtIsStruckOutForSizesSevenToNine()
        Ui.Run(Sub()
                   Dim values As String() = CType(Plain.Clone(), String())
                   values(3) = "180"
                   values(4) = "180"
                   SelectWith(False, values)
                   ' Ft = k1 * Fs = -1 * 100.
                   Assert.Equal("-100.0", Result1().lblP10.Text)
                   ' Label indices start at 0, so lblP15 to lblP18 belong to sizes 6 to 9, and
                   ' only sizes 7 to 9 are struck.
                   Assert.Equal({False, False, True, True, True},
                                {Struck(Result1().lblP10), Struck(Result1().lblP15), Struck(Result1().lblP16), Struck(Result1().lblP17), Struck(Result1().lblP18)})
               End Sub)
    End Sub

    ' V 400 gives F1 = 21.2: size 1 (F2 27.4, F3 33.6) fails F1/F2 only; size 9 passes both.
    <Fact>
    Public Sub FrequencyRatiosAtOrAboveSevenTenthsAreStruckOut()
        Ui.Run(Sub()
                   Dim values As String() = CType(Plain.Clone(), String())
                   values(9) = "400"
                   SelectWith(False, values)
                   Dim r As frmResult2 = Result2()
                   ' 21.2 / 27.4 = 0.77 reaches 0.7, while 21.2 / 33.6 = 0.63 does not.
                   Assert.Equal({True, False, False, False}, {Struck(r.lblF1F2_0), Struck(r.lblF1F3_0), Struck(r.lblF1F2_8), Struck(r.lblF1F3_8)})
                   ' The failed ratio removes size 1's frame, while size 9 keeps its frame.
                   Assert.Equal({False, True}, {r.rect_shp0.Visible, r.rect_shp8.Visible})
               End Sub)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ReturnOnEitherResultClosesBoth(first As Boolean)
        Ui.Run(Sub()
                   SelectWith(False, Plain)
                   If first Then Result1().cmdReturn.PerformClick() Else Result2().cmdReturn.PerformClick()
                   ' Pump lets both forms finish closing before they are checked.
                   Ui.Pump()
                   Assert.False(Result1().Visible Or Result2().Visible)
               End Sub)
    End Sub

End Class
