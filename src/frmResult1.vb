' Shows a results table with one row per sensor, colours nothing but strikes through each value
' that breaks its limit, and shows a row's rectangle only when the row passes every check. On
' load, the form gathers its designer labels into arrays indexed by row, fills them from the
' global result arrays g_Ft, g_Fr, g_P, g_Zt, g_Zr, g_Zs, g_Vt, g_Vr and g_S, and writes the
' outcome into the shared arrays SensCheck and SensCheckSub under first index 0. Other buttons
' close the form together with frmResult2, or print through the PowerPacks Printer.
Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6


Public Class frmResult1

    Private lblTani(3) As Label
    ''' <summary>
    ''' Each array is indexed by table row and filled for rows 0 to 8 by looking up controls by
    ''' name.
    ''' </summary>
    Private lblName(9), lblP1(9), lblWe(9), lblP(9), LblZt(9), lblZr(9), lblZs(9), lblVt(9), lblVr(9), lblS(9) As Label
    ''' <summary>
    ''' A row's rectangle is visible only while SensCheck(0, row) is True.
    ''' </summary>
    Private rect_shp(9) As RectangleShape

    ''' <summary>
    ''' The steps must run in this order: wire the arrays, hide the spare row, then evaluate the
    ''' rows.
    ''' </summary>
    Private Sub frmResult1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim ii, jj As Integer
        Dim wfbase As Double
        'strikethrough
        Dim ObjFont1 As New Font(lblName0.Font.FontFamily, lblName0.Font.Size, FontStyle.Strikeout)

        'set form caption
        Me.Text = Me.Text + "（" + frmInput.ComboBox1.SelectedItem + "）"

        lblTani(0) = lblTani0
        lblTani(1) = lblTani1
        lblTani(2) = lblTani2

        rect_shp(0) = rect_shp0
        rect_shp(1) = rect_shp1
        rect_shp(2) = rect_shp2
        rect_shp(3) = rect_shp3
        rect_shp(4) = rect_shp4
        rect_shp(5) = rect_shp5
        rect_shp(6) = rect_shp6
        rect_shp(7) = rect_shp7
        rect_shp(8) = rect_shp8

        'get result labels
        For ii = 0 To 8
            lblName(ii) = CType(Me.Controls("lblName" + ii.ToString), Label)
            lblP1(ii) = CType(Me.Controls("lblP1" + ii.ToString), Label)
            lblWe(ii) = CType(Me.Controls("lblWe" + ii.ToString), Label)
            ' The lookup needs the exact designer name, and this one has an underscore, lblP_.
            lblP(ii) = CType(Me.Controls("lblP_" + ii.ToString), Label)
            LblZt(ii) = CType(Me.Controls("LblZt" + ii.ToString), Label)
            lblZr(ii) = CType(Me.Controls("lblZr" + ii.ToString), Label)
            lblZs(ii) = CType(Me.Controls("lblZs" + ii.ToString), Label)
            lblVt(ii) = CType(Me.Controls("lblVt" + ii.ToString), Label)
            lblVr(ii) = CType(Me.Controls("lblVr" + ii.ToString), Label)
            lblS(ii) = CType(Me.Controls("lblS" + ii.ToString), Label)
        Next

        ' When g_Type is 1 or 2, only eight rows are evaluated and row 8 is hidden; otherwise
        ' SENSNUM rows are used and row 8 stays visible.
        Dim jj_Max As Integer = SENSNUM
        Dim flg_vsbl As Boolean = True
        If g_Type = 1 Then
            jj_Max = 8
            flg_vsbl = False
        End If
        If g_Type = 2 Then
            jj_Max = 8
            flg_vsbl = False
        End If
        jj = 8
        lblName(jj).Visible = flg_vsbl
        lblP1(jj).Visible = flg_vsbl
        lblWe(jj).Visible = flg_vsbl
        lblP(jj).Visible = flg_vsbl
        LblZt(jj).Visible = flg_vsbl
        lblZr(jj).Visible = flg_vsbl
        lblZs(jj).Visible = flg_vsbl
        lblVt(jj).Visible = flg_vsbl
        lblVr(jj).Visible = flg_vsbl
        lblS(jj).Visible = flg_vsbl
        rect_shp(jj).Visible = flg_vsbl

        subSetToolTip(g_Type, lblVr)

        'Central disposition of a form screen
        Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        ' Centres the form horizontally, then moves it 105 pixels below vertical centre.
        Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2 + 105

        'set MBO condition S
        Me.Label35.Text = Format(g_Limit_S_Min, "0") + My.Resources.res_check_002 + Format(g_Limit_S_Max, "0")

        ' The three unit header labels show kgf when g_Tani is 0 and N otherwise.
        For ii = 0 To 2
            If g_Tani = 0 Then
                lblTani(ii).Text = "[" + My.Resources.res_unit_kgf + "]"
            Else
                lblTani(ii).Text = "[" + My.Resources.res_unit_n + "]"
            End If
        Next

        For ii = 0 To jj_Max - 1
            SensCheck(0, ii) = True
            ' Clears all ten sub-check flags and the row flag first, so failures from an earlier
            ' load don't persist. Rows at or beyond jj_Max are neither reset nor evaluated.
            For jj = 0 To 9
                SensCheckSub(0, ii, jj) = True
            Next
            lblName(ii).Text = (ii + 1).ToString() + " " + g_SensData(g_Type).SensName(ii)
            If g_Tani = 1 Then

                ' In N mode, forces are multiplied by KNCONV and shown as whole numbers. Otherwise
                ' they are shown as stored, with one decimal.
                lblP1(ii).Text = Format(g_Ft(ii) * KNCONV, "0")
                lblWe(ii).Text = Format(g_Fr(ii) * KNCONV, "0")
                lblP(ii).Text = Format(g_P(ii) * KNCONV, "0")
            Else

                lblP1(ii).Text = Format(g_Ft(ii), "0.0")
                lblWe(ii).Text = Format(g_Fr(ii), "0.0")
                lblP(ii).Text = Format(g_P(ii), "0.0")
            End If

            LblZt(ii).Text = Format(g_Zt(ii), "0.00")
            lblZr(ii).Text = Format(g_Zr(ii), "0.00")
            lblZs(ii).Text = Format(g_Zs(ii), "0.00")
            ' Vt and Vr are shown divided by 1000 with three decimals, but the limit test below
            ' uses the raw values.
            lblVt(ii).Text = Format(g_Vt(ii) / 1000, "0.000")
            lblVr(ii).Text = Format(g_Vr(ii) / 1000, "0.000")
            lblS(ii).Text = Format(g_S(ii), "0.0")

            'Zs< zs
            If Math.Abs(g_Zr(ii)) >= g_SensData(g_Type).zs(ii) Then
                ' Fails when |Zr| reaches or exceeds the sensor's zs, so equality already fails.
                ' Sub-check 4 records it, and the shared strikeout font marks the label.
                lblZr(ii).Font = ObjFont1
                SensCheck(0, ii) = False
                SensCheckSub(0, ii, 4) = False
            End If

            ' Same rule as Zr, recorded as sub-check 5.
            If Math.Abs(g_Zs(ii)) >= g_SensData(g_Type).zs(ii) Then
                lblZs(ii).Font = ObjFont1
                SensCheck(0, ii) = False
                SensCheckSub(0, ii, 5) = False
            End If

            'Vr<0.260
            If Math.Abs(g_Vr(ii)) > g_Limit_Vr_Max Then
                ' Fails only when |Vr| is strictly above g_Limit_Vr_Max, recorded as sub-check 7.
                lblVr(ii).Font = ObjFont1
                SensCheck(0, ii) = False
                SensCheckSub(0, ii, 7) = False
            End If

            'MBO condition S
            If Math.Abs(g_S(ii)) < g_Limit_S_Min Or Math.Abs(g_S(ii)) > g_Limit_S_Max Then
                ' Both S limits are inclusive: a magnitude equal to either limit passes. A failure
                ' is sub-check 8.
                lblS(ii).Font = ObjFont1
                SensCheck(0, ii) = False
                SensCheckSub(0, ii, 8) = False
            End If

            'W, Q <rf
            wfbase = g_SensData(g_Type).rf(ii)
            ' For method 3 the allowed value is halved. For example, rf 10 becomes 5, so a g_Wrf
            ' of 6 fails that row.
            If g_InData.method = 3 Then
                wfbase = wfbase / 2
            End If
            ' A single g_Wrf is compared against every row's own limit. A failure strikes through
            ' the row name and is sub-check 2.
            If g_Wrf > wfbase Then
                lblName(ii).Font = ObjFont1
                SensCheck(0, ii) = False
                SensCheckSub(0, ii, 2) = False
            End If

            'P1 >= 0
            If ii = 6 Or ii = 7 Or ii = 8 Then
                ' Only rows 6 to 8 require a non-negative Ft, recorded as sub-check 0.
                If g_Ft(ii) < 0 Then
                    lblP1(ii).Font = ObjFont1
                    SensCheck(0, ii) = False
                    SensCheckSub(0, ii, 0) = False
                End If
            End If

            rect_shp(ii).Visible = SensCheck(0, ii)
        Next

    End Sub


    ''' <summary>
    ''' Also closes frmResult2, so both result forms go away together.
    ''' </summary>
    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click

        Call Me.Close()
        frmResult2.Close()

    End Sub

    ''' <summary>
    ''' PrtResult1 and PrtImage fill page one and PrtResult2 fills page two. EndDoc ends the job and
    ''' sends it to the printer.
    ''' </summary>
    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Dim pr As New Printer

        PrtResult1(pr)
        PrtImage(pr)
        pr.NewPage()
        PrtResult2(pr)
        pr.EndDoc()

    End Sub

    '----------------------------------------------------------
    'show tooltip
    '----------------------------------------------------------
    Private Sub subSetToolTip(ByVal aType As Integer, _
                              ByVal aLbl() As Label)

        ' Gives rows 0 to 8 of the passed labels the same tooltip, including a hidden row 8.
        ' Label34 shows the same text.
        Dim strWork As String
        Dim ii As Integer

        ' The limit is scaled like the displayed Vr, so a limit of 260 shows as 0.260.
        strWork = My.Resources.res_check_001 + " " + Format(g_Limit_Vr_Max / 1000, "0.000")
        For ii = 0 To 8
            cToolTip.SetToolTip(aLbl(ii), strWork)
        Next
        'Label Vr<260
        Label34.Text = strWork

    End Sub
End Class
