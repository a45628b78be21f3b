' Gathers ten numeric inputs and several option groups, draws a preview diagram from them, and on
' request fills per-index result arrays in shared globals before opening two result forms. Load
' copies the designer controls into indexed arrays, writes default angles into g_InData and draws
' the annotated diagram; the image button redraws from the current angle texts. The result button
' reads every field into g_InData and rejects zero, negative, out-of-range and disallowed angle
' combinations. It then runs GetP, GetZ, GetV, GetS and GetF for indices 0 to 8, where each later
' step reads arrays the earlier ones filled. Switching the fulcrum option mirrors the diagram and
' swaps the alpha and beta texts.
Imports System.Globalization

Imports System.Drawing.Drawing2D
Imports ZenroRo.My.Resources

Public Class frmInput

#Region "Graf Const"
    ''' <summary>
    ''' Drawing dimensions passed straight to Graphics calls, so they are in bitmap pixels: ROLL_R
    ''' is the circle radius, WEB_LEN and TOT_LEN are line lengths, ARR_LEN is the arrowhead barb
    ''' length, SENS_R, SENS_W and SENS_H place the sensor rectangle, and L_CONST and L_MAX scale
    ''' and clamp the roll offset.
    ''' </summary>
    Private Const IMG_PIXEL = 300
    Private Const IMG_TWIP = 4080
    Private Const ROLL_R = 44
    Private Const WEB_LEN = 117
    Private Const TOT_LEN = 70
    Private Const ARR_LEN = 8
    Private Const SENS_R = 80
    Private Const SENS_W = 102
    Private Const SENS_H = 36
    Private Const SENS_SETR = 88
    Private Const SENS_SETLEN = 29
    Private Const SENS_BOTTOM = 235
    Private Const L_CONST = 20
    Private Const L_MAX = 400
    Private Const CONV_100 = 7
    Private Const CONV_200 = 14
    Private Const CONV_300 = 22
    Private Const CONV_400 = 29
    Private Const CONV_500 = 36
#End Region

    ''' <summary>
    ''' Fixed origin of every rotation in ImageDraw, captured in Load before ImageDraw rewrites the
    ''' Lx and Ly coordinates it is read from.
    ''' </summary>
    Private X0 As Integer
    Private Y0 As Integer

    Private init As Boolean
    Private stFastOpen As Boolean

    ''' <summary>
    ''' Upper bound 2 gives three slots each; Load fills slots 0 and 1 of each group and slot 2 only
    ''' for opType, and the loops in this form touch only indexes 0 and 1.
    ''' </summary>
    Public opType(2) As RadioButton
    Public opFulcrum(2) As RadioButton
    Public opMethod1(2) As RadioButton
    Public opMethod2(2) As RadioButton
    Public opMethod3(2) As RadioButton
    Public opController(2) As RadioButton

    ''' <summary>
    ''' Eleven slots; Load fills 0 to 9, matching the ten fields read in cmdResult_Click.
    ''' </summary>
    Public txtInput(10) As TextBox
    Public lblTitle(10) As Label
    Public lblTani(10) As Label

    ''' <summary>
    ''' Copies the numbered designer controls into arrays so that handlers can address them by
    ''' index, then sets defaults and draws the first, annotated diagram.
    ''' </summary>
    Private Sub frmInput_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " " & APP_VER
        opType(0) = opType0
        opType(1) = opType1
        opType(2) = opType2
        stFastOpen = True

        opFulcrum(0) = opFulcrum0
        opFulcrum(1) = opFulcrum1

        opMethod1(0) = opMethod10
        opMethod1(1) = opMethod11
        opMethod2(0) = opMethod20
        opMethod2(1) = opMethod21
        opMethod3(0) = opMethod30
        opMethod3(1) = opMethod31

        opController(0) = opController0
        opController(1) = opController1

        txtInput(0) = txtInput0
        txtInput(1) = txtInput1
        txtInput(2) = txtInput2
        txtInput(3) = txtInput3
        txtInput(4) = txtInput4
        txtInput(5) = txtInput5
        txtInput(6) = txtInput6
        txtInput(7) = txtInput7
        txtInput(8) = txtInput8
        txtInput(9) = txtInput9

        lblTitle(0) = lblTitle0
        lblTitle(1) = lblTitle1
        lblTitle(2) = lblTitle2
        lblTitle(3) = lblTitle3
        lblTitle(4) = lblTitle4
        lblTitle(5) = lblTitle5
        lblTitle(6) = lblTitle6
        lblTitle(7) = lblTitle7
        lblTitle(8) = lblTitle8
        lblTitle(9) = lblTitle9

        lblTani(0) = lblTani0
        lblTani(1) = lblTani1
        lblTani(2) = lblTani2
        lblTani(3) = lblTani3
        lblTani(4) = lblTani4
        lblTani(5) = lblTani5
        lblTani(6) = lblTani6
        lblTani(7) = lblTani7
        lblTani(8) = lblTani8
        lblTani(9) = lblTani9

        ' DataInit runs first, so the fulcrum, angle and L values written below replace anything
        ' it stored in those fields.
        DataInit()

        ' Setting Checked raises CheckedChanged only if the state actually changes; in that case
        ' opController_CheckedChanged sets the controller-0 limits.
        opController(0).Checked = True
        opType(0).Checked = True
        opFulcrum(0).Checked = True
        ' Assigned directly because opFulcrum_Click handles Click, which a programmatic Checked
        ' change does not raise.
        g_InData.fulcrum = 0

        opMethod1(0).Checked = True
        opMethod2(0).Checked = True
        opMethod3(0).Checked = True

        ' Groups 2 and 3 start disabled to match opMethod1(0) being checked; opMethod1_Click
        ' re-enables them when the other option is clicked.
        opMethod2(0).Enabled = False
        opMethod2(1).Enabled = False
        opMethod3(0).Enabled = False
        opMethod3(1).Enabled = False

        ' These defaults feed the initial ImageDraw(True). The text boxes are not filled here, so
        ' the diagram and the boxes can disagree until the image button is pressed.
        g_InData.alpha = 20
        g_InData.beta = 80
        g_InData.gamma = 20
        g_InData.L = 20

        ' The culture is fixed to en-US, so the text does not follow the machine's regional
        ' settings.
        txtDate.Text = Now().ToString(res_date_format, CultureInfo.CreateSpecificCulture("EN-US"))

        ' Must run before ImageDraw(True) on the last line, which overwrites Lx and Ly with
        ' rotated endpoints.
        X0 = Ly.x1
        Y0 = Lx.y1

        ' DropDownList blocks typed text, so funcGetType always returns a list index.
        ' SelectedIndex 0 requires at least one item, because an empty list throws
        ' ArgumentOutOfRangeException.
        ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox1.SelectedIndex = 0

        ImageDraw(True)

    End Sub

    Private Sub frmInput_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub frmInput_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        ' g_Init makes the frmInit dialog appear only on the first Shown. The unit label is set
        ' after the dialog closes, so it reflects g_Tani as it stands at that point.
        If g_Init = False Then
            g_Init = True
            frmInit.ShowDialog()
        End If

        ' tani
        If g_Tani = 0 Then
            ' g_Tani 0 shows kgf and any other value shows N; GetP divides Tfs by KNCONV only when
            ' g_Tani is 1.
            lblTani(0).Text = "[" & res_unit_kgf & "]"
        Else
            lblTani(0).Text = "[" & res_unit_n & "]"
        End If

    End Sub

    ''' <summary>
    ''' Redraws the diagram from the current angle and L texts without computing results; the
    ''' fulcrum and text colours stay as last set.
    ''' </summary>
    Private Sub cmdImage_Click(sender As System.Object, e As System.EventArgs) Handles cmdImage.Click


        ' Val reads a leading number and gives 0 for blank or non-numeric text, and CInt rounds
        ' halves to even, so "12.5" becomes 12.
        g_InData.alpha = CInt(Val(txtInput(3).Text))
        g_InData.beta = CInt(Val(txtInput(4).Text))
        g_InData.gamma = CInt(Val(txtInput(5).Text))
        g_InData.L = Val(txtInput(6).Text)
        g_InData.H = Val(txtInput(7).Text)

        ' Range errors stop before drawing. The two combination checks below run after ImageDraw,
        ' so a rejected combination is still drawn and then marked red.
        If g_InData.alpha > 180 Or g_InData.alpha < -180 Then
            MsgBox(res_error_001, MsgBoxStyle.Information, res_msg_001)
            txtInput(3).ForeColor = Color.Red
            Exit Sub
        End If
        If g_InData.beta > 180 Or g_InData.beta < -180 Then
            MsgBox(res_error_002, MsgBoxStyle.Information, res_msg_001)
            txtInput(4).ForeColor = Color.Red
            Exit Sub
        End If

        ImageDraw(False)

        Dim y As Double
        ' Half the alpha-beta difference minus gamma, then normalised into [0,360) by the two
        ' loops. Defaults 20, 80, 20 give -50, then 310, which passes; alpha 80, beta 20, gamma 0
        ' give 30, which is rejected.
        y = (g_InData.alpha - g_InData.beta) / 2 - g_InData.gamma
        Do Until y < 360
            y = y - 360
        Loop
        Do Until y >= 0
            y = y + 360
        Loop

        ' Strict comparisons leave 0, 90, 180 and 270 accepted; the rejected ranges are the open
        ' first and third quadrants.
        If (y > 0 And y < 90) Or (y > 180 And y < 270) Then
            MsgBox(res_error_003, MsgBoxStyle.Exclamation, res_msg_002)
            Dim i As Integer
            For i = 0 To 1
                If opFulcrum(i).Checked = True Then opFulcrum(i).ForeColor = Color.Red
            Next
            txtInput(3).ForeColor = Color.Red
            txtInput(4).ForeColor = Color.Red
            txtInput(5).ForeColor = Color.Red
            Exit Sub
        End If

        ' alpha 100 with beta 80, or -100 with -80, normalises to exactly 180 and is rejected. The
        ' operands are integers, so the equality test is exact.
        y = g_InData.alpha + g_InData.beta
        Do Until y < 360
            y = y - 360
        Loop
        Do Until y >= 0
            y = y + 360
        Loop

        If y = 180 Then
            MsgBox(res_error_004, MsgBoxStyle.Exclamation, res_msg_003)
            txtInput(3).ForeColor = Color.Red
            txtInput(4).ForeColor = Color.Red
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the whole picture on a new bitmap. The frame is rotated by gamma and mirrored for
    ''' fulcrum 1, and the circle is shifted along the rotated axis by a clamped multiple of L. init
    ''' True adds labelled annotation arrows and arcs; init False adds aqua arcs instead.
    ''' Coordinates are stored in form fields such as SensorHigh and WebRight, and later steps read
    ''' them back, so the order of the steps matters.
    ''' </summary>
    Private Sub ImageDraw(init As Boolean)

        Dim rad As Double
        Dim alp As Integer
        Dim bt As Integer
        Dim gm As Integer
        Dim ll As Double

        Dim conv_l As Double
        Dim rollX As Integer
        Dim rollY As Integer

        Dim k As Integer
        Dim x As Integer
        Dim y As Integer
        Dim hsi As Integer
        Dim lsi As Integer

        Dim p As Pen = New Pen(Color.Black, 1)
        Dim p2 As Pen = New Pen(Color.Black, 1)
        Dim s As Pen = New Pen(Color.Black, 2)
        Dim q As Pen = New Pen(Color.Black, 1)
        Dim f As Font = New Font(Me.Font.FontFamily, 12)
        Dim sb As New SolidBrush(Color.Black)

        ' Disposes the previous bitmap before replacing it, so repeated redraws release the old
        ' images; the ?. covers the first call, when Image is Nothing.
        Picture1.Image?.Dispose()
        Picture1.Image = New Bitmap(Picture1.Width, Picture1.Height)
        Dim g As Graphics = Graphics.FromImage(Picture1.Image)

        p.DashStyle = DashStyle.Dot
        p.DashPattern = New Single() {4, 4}
        p2.DashStyle = DashStyle.DashDotDot
        p2.DashPattern = New Single() {10, 6, 4, 6}


        ' Degree-to-radian factor; every angle in this method is held in degrees.
        rad = g_PI / 180
        alp = g_InData.alpha
        bt = g_InData.beta
        gm = g_InData.gamma
        ll = g_InData.L


        If g_InData.fulcrum = 0 Then
            ' A point at offset r across the axis and offset a along it maps to (X0 + r·sin γ +
            ' a·cos γ, Y0 + r·cos γ − a·sin γ) with screen y pointing down. With γ = 0, lnX1 runs
            ' from (X0+22, Y0+94) to (X0+36, Y0+94) and lnX2 from (X0+29, Y0+87) to (X0+29,
            ' Y0+101), crossing at (X0+29, Y0+94).
            lnX1.x1 = CInt(X0 + 94 * Math.Sin(gm * rad) + CONV_300 * Math.Cos(gm * rad))
            lnX1.y1 = CInt(Y0 + 94 * Math.Cos(gm * rad) - CONV_300 * Math.Sin(gm * rad))

            lnX1.x2 = CInt(X0 + 94 * Math.Sin(gm * rad) + CONV_500 * Math.Cos(gm * rad))
            lnX1.y2 = CInt(Y0 + 94 * Math.Cos(gm * rad) - CONV_500 * Math.Sin(gm * rad))

            lnX2.x1 = CInt(X0 + 87 * Math.Sin(gm * rad) + CONV_400 * Math.Cos(gm * rad))
            lnX2.y1 = CInt(Y0 + 87 * Math.Cos(gm * rad) - CONV_400 * Math.Sin(gm * rad))

            lnX2.x2 = CInt(X0 + 101 * Math.Sin(gm * rad) + CONV_400 * Math.Cos(gm * rad))
            lnX2.y2 = CInt(Y0 + 101 * Math.Cos(gm * rad) - CONV_400 * Math.Sin(gm * rad))
        Else
            ' Negating gamma and L and flipping the sign of the along-axis term mirrors every
            ' point about the vertical through X0 while y stays the same, so all later drawing
            ' comes out left-right reversed for fulcrum 1.
            gm = -1 * gm
            ll = -1 * ll
            lnX1.x1 = CInt(X0 + 94 * Math.Sin(gm * rad) - CONV_300 * Math.Cos(gm * rad))
            lnX1.y1 = CInt(Y0 + 94 * Math.Cos(gm * rad) + CONV_300 * Math.Sin(gm * rad))

            lnX1.x2 = CInt(X0 + 94 * Math.Sin(gm * rad) - CONV_500 * Math.Cos(gm * rad))
            lnX1.y2 = CInt(Y0 + 94 * Math.Cos(gm * rad) + CONV_500 * Math.Sin(gm * rad))

            lnX2.x1 = CInt(X0 + 87 * Math.Sin(gm * rad) - CONV_400 * Math.Cos(gm * rad))
            lnX2.y1 = CInt(Y0 + 87 * Math.Cos(gm * rad) + CONV_400 * Math.Sin(gm * rad))

            lnX2.x2 = CInt(X0 + 101 * Math.Sin(gm * rad) - CONV_400 * Math.Cos(gm * rad))
            lnX2.y2 = CInt(Y0 + 101 * Math.Cos(gm * rad) + CONV_400 * Math.Sin(gm * rad))
        End If

        q.Color = Color.Black
        g.DrawLine(q, lnX1.x1, lnX1.y1, lnX1.x2, lnX1.y2)
        g.DrawLine(q, lnX2.x1, lnX2.y1, lnX2.x2, lnX2.y2)


        ' Scales L by 20 and clamps it to ±400 before conversion: L 20 gives 400, L 30 gives 600
        ' clamped to 400, and L 0 leaves the circle at the origin.
        conv_l = L_CONST * ll
        If conv_l > L_MAX Then
            conv_l = L_MAX
        ElseIf conv_l < -L_MAX Then
            conv_l = -L_MAX
        End If

        ' A positive offset moves the circle along the negative rotated x axis; fulcrum 1 has
        ' already negated ll, so there it moves the other way.
        rollX = CInt(X0 - conv(CInt(conv_l)) * Math.Cos(gm * rad))
        rollY = CInt(Y0 + conv(CInt(conv_l)) * Math.Sin(gm * rad))

        If init = False Then
            ' k is gm normalised into [0,360) so that the arc start angles below stay in a known
            ' range.
            k = gm
            Do Until k < 360
                k = k - 360
            Loop
            Do Until k >= 0
                k = k + 360
            Loop

            q.Color = Color.Aqua
            If g_InData.fulcrum = 0 Then
                ' DrawArc angles are in degrees, measured clockwise. With gm 20, k is 20 and the
                ' arcs start at 250 and 70. With fulcrum 1 and gamma 20, k is 340, giving -160 and
                ' -340, because VB Mod keeps the dividend's sign; DrawArc accepts negative starts.
                g.DrawArc(q, New Rectangle(rollX - conv(800), rollY - conv(800), conv(1600), conv(1600)), (270 - k) Mod 360, 90)
                g.DrawArc(q, New Rectangle(rollX - conv(740), rollY - conv(740), conv(1480), conv(1480)), (270 - k) Mod 360, 90)
                g.DrawArc(q, New Rectangle(rollX - conv(800), rollY - conv(800), conv(1600), conv(1600)), (90 - k) Mod 360, 90)
                g.DrawArc(q, New Rectangle(rollX - conv(740), rollY - conv(740), conv(1480), conv(1480)), (90 - k) Mod 360, 90)
            Else
                g.DrawArc(q, New Rectangle(rollX - conv(800), rollY - conv(800), conv(1600), conv(1600)), (180 - k) Mod 360, 90)
                g.DrawArc(q, New Rectangle(rollX - conv(740), rollY - conv(740), conv(1480), conv(1480)), (180 - k) Mod 360, 90)
                g.DrawArc(q, New Rectangle(rollX - conv(800), rollY - conv(800), conv(1600), conv(1600)), (0 - k) Mod 360, 90)
                g.DrawArc(q, New Rectangle(rollX - conv(740), rollY - conv(740), conv(1480), conv(1480)), (0 - k) Mod 360, 90)
            End If
        End If

        ' Sensor rectangle: top edge SENS_R below the origin across the rotated axis, SENS_W wide
        ' and centred; bottom edge SENS_H further out. With γ 0, the top runs from X0-51 to X0+51
        ' at Y0+80 and the bottom at Y0+116.
        SensorHigh.x1 = CInt(X0 + SENS_R * Math.Sin(gm * rad) - SENS_W / 2 * Math.Cos(gm * rad))
        SensorHigh.y1 = CInt(Y0 + SENS_R * Math.Cos(gm * rad) + SENS_W / 2 * Math.Sin(gm * rad))

        SensorHigh.x2 = CInt(X0 + SENS_R * Math.Sin(gm * rad) + SENS_W / 2 * Math.Cos(gm * rad))
        SensorHigh.y2 = CInt(Y0 + SENS_R * Math.Cos(gm * rad) - SENS_W / 2 * Math.Sin(gm * rad))

        SensorLow.x1 = CInt(X0 + (SENS_R + SENS_H) * Math.Sin(gm * rad) - SENS_W / 2 * Math.Cos(gm * rad))
        SensorLow.y1 = CInt(Y0 + (SENS_R + SENS_H) * Math.Cos(gm * rad) + SENS_W / 2 * Math.Sin(gm * rad))

        SensorLow.x2 = CInt(X0 + (SENS_R + SENS_H) * Math.Sin(gm * rad) + SENS_W / 2 * Math.Cos(gm * rad))
        SensorLow.y2 = CInt(Y0 + (SENS_R + SENS_H) * Math.Cos(gm * rad) - SENS_W / 2 * Math.Sin(gm * rad))

        ' The side edges reuse the top and bottom endpoints, so the four lines close exactly
        ' despite the CInt rounding.
        SensorRight.x1 = SensorHigh.x2
        SensorRight.y1 = SensorHigh.y2
        SensorRight.x2 = SensorLow.x2
        SensorRight.y2 = SensorLow.y2

        SensorLeft.x1 = SensorHigh.x1
        SensorLeft.y1 = SensorHigh.y1
        SensorLeft.x2 = SensorLow.x1
        SensorLeft.y2 = SensorLow.y1

        g.DrawLine(s, SensorHigh.x1, SensorHigh.y1, SensorHigh.x2, SensorHigh.y2)
        g.DrawLine(s, SensorLow.x1, SensorLow.y1, SensorLow.x2, SensorLow.y2)
        g.DrawLine(s, SensorLeft.x1, SensorLeft.y1, SensorLeft.x2, SensorLeft.y2)
        g.DrawLine(s, SensorRight.x1, SensorRight.y1, SensorRight.x2, SensorRight.y2)


        ' Rotated axes through the origin: dotted along the rotated x and dash-dot-dot along the
        ' rotated y.
        Lx.x1 = CInt(X0 - conv(3000) * Math.Cos(gm * rad))
        Lx.y1 = CInt(Y0 + conv(3000) * Math.Sin(gm * rad))

        Lx.x2 = CInt(X0 + conv(3000) * Math.Cos(gm * rad))
        Lx.y2 = CInt(Y0 - conv(3000) * Math.Sin(gm * rad))

        g.DrawLine(p, Lx.x1, Lx.y1, Lx.x2, Lx.y2)

        Ly.x1 = CInt(X0 - conv(3000) * Math.Sin(gm * rad))
        Ly.y1 = CInt(Y0 - conv(3000) * Math.Cos(gm * rad))

        Ly.x2 = CInt(X0 + conv(3000) * Math.Sin(gm * rad))
        Ly.y2 = CInt(Y0 + conv(3000) * Math.Cos(gm * rad))

        g.DrawLine(p2, Ly.x1, Ly.y1, Ly.x2, Ly.y2)

        ' Ly1 is parallel to the rotated y axis through the circle centre; lnCenter below is the
        ' unrotated vertical through the same centre.
        Ly1.x1 = CInt(rollX - conv(3000) * Math.Sin(gm * rad))
        Ly1.y1 = CInt(rollY - conv(3000) * Math.Cos(gm * rad))

        Ly1.x2 = CInt(rollX + conv(3000) * Math.Sin(gm * rad))
        Ly1.y2 = CInt(rollY + conv(3000) * Math.Cos(gm * rad))

        g.DrawLine(p, Ly1.x1, Ly1.y1, Ly1.x2, Ly1.y2)

        ' Roll keeps the circle's bounding box, with the same numbers used by the DrawEllipse
        ' call.
        Roll.x1 = CInt(rollX - ROLL_R)
        Roll.y1 = CInt(rollY - ROLL_R)
        Roll.Width = 2 * ROLL_R
        Roll.Height = 2 * ROLL_R

        g.DrawEllipse(s, New Rectangle(rollX - ROLL_R, rollY - ROLL_R, 2 * ROLL_R, 2 * ROLL_R))

        lnCenter.x1 = rollX
        lnCenter.x2 = rollX
        lnCenter.y1 = rollY - conv(3000)
        lnCenter.y2 = rollY + conv(3000)
        g.DrawLine(p, lnCenter.x1, lnCenter.y1, lnCenter.x2, lnCenter.y2)

        ' Fulcrum 1 swaps which angle drives each web line, matching the alpha and beta text swap
        ' in opFulcrum_Click.
        If g_InData.fulcrum = 0 Then
            hsi = alp
            lsi = bt
        Else
            hsi = bt
            lsi = alp
        End If

        ' The branch is chosen on the unswapped alpha+beta sum and selects which side of the
        ' circle the lines start from and which way the arrow points. In every case the start
        ' point's radius is perpendicular to the line direction, so each web line leaves the
        ' circle tangentially.
        If alp + bt >= 180 Then
            WebRight.x1 = CInt(rollX - ROLL_R * Math.Cos(hsi * rad))
            WebRight.y1 = CInt(rollY + ROLL_R * Math.Sin(hsi * rad))
            WebRight.x2 = CInt(WebRight.x1 + WEB_LEN * Math.Sin(hsi * rad))
            WebRight.y2 = CInt(WebRight.y1 + WEB_LEN * Math.Cos(hsi * rad))

            WebLeft.x1 = CInt(rollX + ROLL_R * Math.Cos(lsi * rad))
            WebLeft.y1 = CInt(rollY + ROLL_R * Math.Sin(lsi * rad))
            WebLeft.x2 = CInt(WebLeft.x1 - WEB_LEN * Math.Sin(lsi * rad))
            WebLeft.y2 = CInt(WebLeft.y1 + WEB_LEN * Math.Cos(lsi * rad))

            g.DrawLine(s, WebRight.x1, WebRight.y1, WebRight.x2, WebRight.y2)
            g.DrawLine(s, WebLeft.x1, WebLeft.y1, WebLeft.x2, WebLeft.y2)

            Lt.x1 = rollX
            Lt.y1 = rollY
            ' The arrow shaft runs from the circle centre at half the angle difference, pointing
            ' upward in this branch and downward in the other.
            Lt.x2 = CInt(rollX - TOT_LEN * Math.Sin(((hsi - lsi) / 2) * rad))
            Lt.y2 = CInt(rollY - TOT_LEN * Math.Cos(((hsi - lsi) / 2) * rad))

            Lar.x1 = Lt.x2
            Lar.y1 = Lt.y2
            Lal.x1 = Lt.x2
            Lal.y1 = Lt.y2

            ' Each barb is rotated 45° from the shaft direction and is ARR_LEN long, with its
            ' endpoints computed from the shaft tip Lt.x2, Lt.y2.
            Lar.x2 = CInt(Lt.x2 - Math.Sin(((0 - (hsi - lsi)) / 2 + 45) * rad) * ARR_LEN)
            Lar.y2 = CInt(Lt.y2 + Math.Cos(((0 - (hsi - lsi)) / 2 + 45) * rad) * ARR_LEN)
            Lal.x2 = CInt(Lt.x2 + Math.Sin(((hsi - lsi) / 2 + 45) * rad) * ARR_LEN)
            Lal.y2 = CInt(Lt.y2 + Math.Cos(((hsi - lsi) / 2 + 45) * rad) * ARR_LEN)

            g.DrawLine(s, Lt.x1, Lt.y1, Lt.x2, Lt.y2)
            g.DrawLine(s, Lar.x1, Lar.y1, Lar.x2, Lar.y2)
            g.DrawLine(s, Lal.x1, Lal.y1, Lal.x2, Lal.y2)
        Else
            ' Defaults alp 20, bt 80 (sum 100) land here. WebRight then starts about 41 right of
            ' and 15 above the centre and ends about 40 and 110 further on.
            WebRight.x1 = CInt(rollX + ROLL_R * Math.Cos(hsi * rad))
            WebRight.y1 = CInt(rollY - ROLL_R * Math.Sin(hsi * rad))
            WebRight.x2 = CInt(WebRight.x1 + WEB_LEN * Math.Sin(hsi * rad))
            WebRight.y2 = CInt(WebRight.y1 + WEB_LEN * Math.Cos(hsi * rad))

            WebLeft.x1 = CInt(rollX - ROLL_R * Math.Cos(lsi * rad))
            WebLeft.y1 = CInt(rollY - ROLL_R * Math.Sin(lsi * rad))
            WebLeft.x2 = CInt(WebLeft.x1 - WEB_LEN * Math.Sin(lsi * rad))
            WebLeft.y2 = CInt(WebLeft.y1 + WEB_LEN * Math.Cos(lsi * rad))

            g.DrawLine(s, WebRight.x1, WebRight.y1, WebRight.x2, WebRight.y2) 'WEB
            g.DrawLine(s, WebLeft.x1, WebLeft.y1, WebLeft.x2, WebLeft.y2) 'WEB

            Lt.x1 = rollX
            Lt.y1 = rollY
            ' Defaults give (20−80)/2 = −30, so the tip sits 35 left of and 61 below the circle
            ' centre.
            Lt.x2 = CInt(rollX + TOT_LEN * Math.Sin(((hsi - lsi) / 2) * rad))
            Lt.y2 = CInt(rollY + TOT_LEN * Math.Cos(((hsi - lsi) / 2) * rad))

            Lar.x1 = Lt.x2
            Lar.y1 = Lt.y2
            Lal.x1 = Lt.x2
            Lal.y1 = Lt.y2

            Lar.x2 = CInt(Lt.x2 - Math.Sin(((hsi - lsi) / 2 + 45) * rad) * ARR_LEN)
            Lar.y2 = CInt(Lt.y2 - Math.Cos(((hsi - lsi) / 2 + 45) * rad) * ARR_LEN)
            Lal.x2 = CInt(Lt.x2 + Math.Sin(((0 - (hsi - lsi)) / 2 + 45) * rad) * ARR_LEN)
            Lal.y2 = CInt(Lt.y2 - Math.Cos(((0 - (hsi - lsi)) / 2 + 45) * rad) * ARR_LEN)

            ' In this branch the arrow is drawn only for init False, so the initial diagram built
            ' from the defaults has no arrow.
            If init = False Then
                g.DrawLine(s, Lt.x1, Lt.y1, Lt.x2, Lt.y2)
                g.DrawLine(s, Lar.x1, Lar.y1, Lar.x2, Lar.y2)
                g.DrawLine(s, Lal.x1, Lal.y1, Lal.x2, Lal.y2)
            End If
        End If

        ' Annotation pass, which Load reaches with the defaults just set. Some positions follow gm
        ' and the circle, while others, such as the blue and lime arcs' arrowheads and labels, sit
        ' at fixed conv coordinates.
        If init = True Then

            ' Unrotated horizontal line at the height of the sensor's lower-left corner.
            g.DrawLine(q, X0 - conv(3000), SensorLow.y1, X0 + conv(3000), SensorLow.y1)
            x = CInt(conv(1000) * Math.Sin(gm * rad))
            y = CInt(conv(1000) * Math.Cos(gm * rad))
            g.DrawLine(q, X0 - x, Y0 - y, rollX - x, rollY - y)

            ' conv_l is reused here as an angle in radians, not as an offset.
            conv_l = (45 + gm) * rad
            g.DrawLine(q, CInt(rollX - x), CInt(rollY - y), CInt(rollX - x + ARR_LEN * Math.Cos(conv_l)), CInt(rollY - y - ARR_LEN * Math.Sin(conv_l)))
            conv_l = (45 - gm) * rad
            g.DrawLine(q, CInt(rollX - x), CInt(rollY - y), CInt(rollX - x + ARR_LEN * Math.Cos(conv_l)), CInt(rollY - y + ARR_LEN * Math.Sin(conv_l)))
            g.DrawString("+l", f, sb, CInt(rollX - conv(1200) * Math.Sin(gm * rad) + conv(SENS_R)), CInt(rollY - conv(1000) * Math.Cos(gm * rad) - conv(L_MAX)))

            g.DrawLine(q, SensorHigh.x2, SensorHigh.y2, CInt(SensorHigh.x2 + 800 * Math.Cos(gm * rad)), CInt(SensorHigh.y2 - 800 * Math.Sin(gm * rad)))

            x = CInt(X0 + conv(800) * Math.Cos(gm * rad))
            y = CInt(Y0 - conv(800) * Math.Sin(gm * rad))
            g.DrawLine(q, x, y, CInt(x + SENS_R * Math.Sin(gm * rad)), CInt(y + SENS_R * Math.Cos(gm * rad)))

            conv_l = (45 + gm) * rad
            g.DrawLine(q, x, y, CInt(x + ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l)))
            conv_l = (45 - gm) * rad
            g.DrawLine(q, x, y, CInt(x - ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l)))
            g.DrawString("+h", f, sb, CInt(X0 + conv(880) * Math.Cos(gm * rad) + 40 * Math.Sin(gm * rad)), CInt(Y0 - conv(880) * Math.Sin(gm * rad) + 40 * Math.Cos(gm * rad)))

            ' Blue arc of radius conv(780) around the circle centre, sweeping 70° from 20°; the
            ' lime arc below uses the same radius and sweeps 125° from 90°.
            q.Color = Color.Blue
            g.DrawArc(q, New Rectangle(rollX - conv(780), rollY - conv(780), conv(1560), conv(1560)), 20, 70)

            x = conv(2390)
            y = conv(2490)

            conv_l = 15 * rad
            g.DrawLine(q, x, y, CInt(x + ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l)))

            conv_l = (80 - 25) * rad
            g.DrawLine(q, x, y, CInt(x - ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l)))

            g.DrawString(res_unit_a, f, sb, conv(2000), conv(2840))

            q.Color = Color.Lime
            g.DrawArc(q, New Rectangle(rollX - conv(780), rollY - conv(780), conv(1560), conv(1560)), 90, 125)

            x = conv(1050)
            y = conv(1700)

            conv_l = 15 * rad
            g.DrawLine(q, x, y, CInt(x + ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l)))

            conv_l = (80 - 15) * rad
            g.DrawLine(q, x, y, CInt(x - ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l)))

            g.DrawString(res_unit_b, f, sb, conv(700), conv(2800))

            q.Color = Color.Red
            g.DrawArc(q, New Rectangle(SensorLow.x1 + conv(420), SensorLow.y1 - conv(500), conv(600), conv(600)), -25, 65)

            x = CInt(SensorLow.x1 + conv(1040) * Math.Cos(gm * rad))
            y = CInt(SensorLow.y1 - conv(940) * Math.Sin(gm * rad))
            conv_l = (40 + gm) * rad
            g.DrawLine(q, x, y, CInt(x + ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l))) ' Tr

            conv_l = (45 - gm) * rad
            g.DrawLine(q, x, y, CInt(x - ARR_LEN * Math.Sin(conv_l)), CInt(y + ARR_LEN * Math.Cos(conv_l))) ' Tr-

            g.DrawString(res_unit_r, f, sb, SensorLow.x1 + conv(1100), SensorLow.y1 - conv(300))

            ' Black arrow continuing from the end of WebRight along the alpha direction, labelled
            ' with res_unit_v.
            x = CInt(WebRight.x2 + conv(500) * Math.Sin(alp * rad))
            y = CInt(WebRight.y2 + conv(500) * Math.Cos(alp * rad))
            q.Color = Color.Black
            g.DrawLine(q, WebRight.x2, WebRight.y2, x, y)

            conv_l = 55 * rad
            g.DrawLine(q, x, y, CInt(x - ARR_LEN * Math.Sin(conv_l)), CInt(y - ARR_LEN * Math.Cos(conv_l))) ' V

            conv_l = 25 * rad
            g.DrawLine(q, x, y, CInt(x + ARR_LEN * Math.Sin(conv_l)), CInt(y - ARR_LEN * Math.Cos(conv_l))) ' V+

            g.DrawString(res_unit_v, f, sb, CInt(x + ARR_LEN * Math.Sin(conv_l)), CInt(y - ARR_LEN * Math.Cos(conv_l)))

        End If

        ' The pens, brush, font and Graphics are released. The bitmap stays as Picture1.Image
        ' until the next call disposes it.
        p.Dispose()
        s.Dispose()
        p2.Dispose()
        q.Dispose()
        sb.Dispose()
        f.Dispose()
        g.Dispose()

    End Sub

    ''' <summary>
    ''' The returned index becomes g_Type, which selects the row of g_SensData used by every
    ''' calculation step.
    ''' </summary>
    Private Function funcGetType() As Integer

        Return ComboBox1.SelectedIndex

    End Function

    Private Sub cmdResult_Click(sender As System.Object, e As System.EventArgs) Handles cmdResult.Click

        ' selection
        Dim i As Integer
        g_Type = funcGetType()

        ' method
        If opMethod1(0).Checked = True Then
            ' Method code: 0 when opMethod1(0) is checked; otherwise 1 or 3 from group 2, plus 1
            ' if opMethod3(1) is checked, giving 1 to 4. For example, second options in all three
            ' groups give 3+1 = 4.
            g_InData.method = 0
        Else
            If opMethod2(0).Checked = True Then
                g_InData.method = 1
            Else
                g_InData.method = 3
            End If
            If opMethod3(1).Checked = True Then
                g_InData.method = g_InData.method + 1
            End If
        End If

        ' Every field is parsed with Val, so blank or non-numeric text becomes 0 and is then
        ' caught by the zero check for Wr, Tfs and D.
        g_InData.Tfs = Val(txtInput(0).Text)
        g_InData.D = Val(txtInput(1).Text)
        g_InData.Wr = Val(txtInput(2).Text)
        g_InData.alpha = CInt(Val(txtInput(3).Text))
        g_InData.beta = CInt(Val(txtInput(4).Text))
        g_InData.gamma = CInt(Val(txtInput(5).Text))
        g_InData.L = Val(txtInput(6).Text)
        g_InData.H = Val(txtInput(7).Text)
        g_InData.Wp = Val(txtInput(8).Text)
        g_InData.V = Val(txtInput(9).Text)

        ' V may be 0; GetF handles that case by setting E to 0.
        If g_InData.Wr = 0 Or g_InData.Tfs = 0 Or g_InData.D = 0 Then
            MsgBox(res_error_005 + Environment.NewLine + res_error_006, MsgBoxStyle.Information, res_msg_001)
            Exit Sub
        End If

        If g_InData.Wr < 0 Or g_InData.Tfs < 0 Or g_InData.D < 0 Or g_InData.V < 0 Then
            MsgBox(res_error_007 + Environment.NewLine + res_error_008, MsgBoxStyle.Information, res_msg_004)
            Exit Sub
        End If

        ' The angle checks repeat those in cmdImage_Click, so results are never computed for an
        ' angle set the image button would reject.
        If g_InData.alpha > 180 Or g_InData.alpha < -180 Then
            MsgBox(res_error_001, MsgBoxStyle.Information, res_msg_001)
            txtInput(3).ForeColor = Color.Red
            Exit Sub
        End If

        If g_InData.beta > 180 Or g_InData.beta < -180 Then
            MsgBox(res_error_002, MsgBoxStyle.Information, res_msg_001)
            txtInput(4).ForeColor = Color.Red
            Exit Sub
        End If
        Dim x As Double
        x = (g_InData.alpha - g_InData.beta) / 2 - g_InData.gamma
        Do Until x < 360
            x = x - 360
        Loop
        Do Until x >= 0
            x = x + 360
        Loop

        If (x > 0 And x < 90) Or (x > 180 And x < 270) Then
            MsgBox(res_error_003, MsgBoxStyle.Exclamation, res_msg_002)
            For i = 0 To 1
                If opFulcrum(i).Checked = True Then opFulcrum(i).ForeColor = Color.Red
            Next
            txtInput(3).ForeColor = Color.Red
            txtInput(4).ForeColor = Color.Red
            txtInput(5).ForeColor = Color.Red
            Exit Sub
        End If

        x = g_InData.alpha + g_InData.beta
        Do Until x < 360
            x = x - 360
        Loop
        Do Until x >= 0
            x = x + 360
        Loop

        If x = 180 Then
            MsgBox(res_error_004, MsgBoxStyle.Exclamation, res_msg_003)
            txtInput(3).ForeColor = Color.Red
            txtInput(4).ForeColor = Color.Red
            Exit Sub
        End If

        ' Nine indices, one per row entry of g_SensData. The order within each index matters: GetP
        ' fills g_Ft and g_Fr, which GetZ and GetV read, and GetV fills g_Vt, which GetS reads.
        For i = 0 To 8 Step 1
            GetP(i) ' P
            GetZ(i) ' Zt,Zr,Zs
            GetV(i) ' Vt,Vr
            GetS(i) ' S
            GetF(i) 'F1,F2,F3,E,PB
        Next

        ' After Close, the default form instance is disposed, so the Show calls below create fresh
        ' forms built after the new arrays are in place.
        If frmResult2.Visible = True Then
            frmResult2.Close()
        End If

        If frmResult1.Visible = True Then
            frmResult1.Close()
        End If

        frmResult2.Show()
        frmResult1.Show()

    End Sub

    Private Sub cmdExplanation_Click(sender As System.Object, e As System.EventArgs) Handles cmdExplanation.Click

        frmExplanation.Show()

    End Sub

    ''' <summary>
    ''' k1 and k2 come from the table geometry a and c (c offset by H), L, and the angles shifted by
    ''' gamma. With a 100, L 0, c 0, gamma 0, alpha 60 and beta 0: k1 = (50+100)/200 = 0.75 and k2 =
    ''' 0.5. Then Tfs 1000 gives Ft 750, and Wr 100 with Wp 10 under method 0 gives wrf 120, so Fr
    ''' is 60 and P is 810.
    ''' </summary>
    Private Sub GetP(ByVal i As Integer)

        Dim rad As Double

        Dim tfs As Double
        Dim k1 As Double
        Dim k2 As Double

        Dim wrf As Double

        Dim a As Double
        Dim c As Double

        Dim AL As Integer
        Dim BT As Integer
        Dim GM As Integer

        rad = g_PI / 180

        ' Tfs: N -> kgf
        tfs = g_InData.Tfs
        ' With g_Tani 1, Tfs was entered in N and is divided by KNCONV so that the formulas below
        ' always work in kgf.
        If g_Tani = 1 Then
            tfs = tfs / KNCONV
        End If

        AL = g_InData.alpha - g_InData.gamma
        BT = g_InData.beta + g_InData.gamma
        GM = g_InData.gamma

        ' Roller Weight

        If g_InData.method = 0 Then
            ' Method 0 adds Wp twice and every other method adds it once; g_Wrf keeps the result
            ' for use outside this method.
            wrf = g_InData.Wr + 2 * g_InData.Wp
        Else
            wrf = g_InData.Wr + g_InData.Wp
        End If
        g_Wrf = wrf

        a = g_SensData(g_Type).a(i)
        c = g_SensData(g_Type).c(i) + g_InData.H

        k1 = 1 / (2 * a) * ((a + g_InData.L) * Math.Cos(AL * rad) - c * Math.Sin(AL * rad) + (a + g_InData.L) * Math.Cos(BT * rad) + c * Math.Sin(BT * rad))
        k2 = 1 / (2 * a) * ((a + g_InData.L) * Math.Cos(GM * rad) + c * Math.Sin(GM * rad))

        ' Methods 3 and 4 double both force parts; 0, 1 and 2 use them as they are.
        If g_InData.method = 0 Or g_InData.method = 1 Or g_InData.method = 2 Then
            g_Ft(i) = k1 * tfs
            g_Fr(i) = k2 * wrf
        Else
            g_Ft(i) = 2 * k1 * tfs
            g_Fr(i) = 2 * k2 * wrf
        End If

        g_P(i) = g_Ft(i) + g_Fr(i)

    End Sub

    Private Sub GetZ(ByVal i As Integer)

        Dim r As Double
        Dim k2 As Double

        ' The table k2 is read here, not GetP's local k2. Division is Double, so a zero entry
        ' yields Infinity or NaN instead of throwing.
        r = g_SensData(g_Type).rs(i)
        k2 = g_SensData(g_Type).k2(i)

        ' Zt

        g_Zt(i) = r / k2 * g_Ft(i)

        ' Zr

        g_Zr(i) = r / k2 * g_Fr(i)


        ' Zs is the sum of the Ft-driven and Fr-driven parts, mirroring P = Ft + Fr.
        g_Zs(i) = g_Zt(i) + g_Zr(i)

    End Sub

    Private Sub GetV(ByVal i As Integer)

        Dim k1 As Double
        Dim rp As Double
        Dim dt As Double

        ' Both values scale linearly with the forces from GetP, using the table's DT, r and k1 for
        ' this index.
        k1 = g_SensData(g_Type).k1(i)
        rp = g_SensData(g_Type).r(i)
        dt = g_SensData(g_Type).DT(i)

        ' Vt

        g_Vt(i) = dt * rp * g_Ft(i) / k1

        ' Vr

        g_Vr(i) = dt * rp * g_Fr(i) / k1

    End Sub

    Private Sub GetS(ByVal i As Integer)

        ' Methods 0, 1 and 3 use 5000/Vt, and methods 2 and 4 use 10000/Vt; Vt 50 gives 100 or
        ' 200. A Vt of 0 gives Infinity, not an error.
        If g_InData.method = 0 Or g_InData.method = 1 Or g_InData.method = 3 Then
            ' St
            g_S(i) = 10 / (2 * g_Vt(i) * 10 ^ -3)
        Else
            g_S(i) = 10 / ((g_Vt(i)) * 10 ^ -3)
        End If

    End Sub

    Private Sub GetF(ByVal i As Integer)

        Dim a As Double
        Dim c As Double
        Dim k2 As Double
        Dim dw As Double


        a = g_SensData(g_Type).a(i)
        c = g_SensData(g_Type).c(i) + g_InData.H
        k2 = g_SensData(g_Type).k2(i)

        ' f1, f2, f3

        g_F1(i) = g_InData.V / (60 * g_PI * g_InData.D * 10 ^ -3)
        ' Uses Wr as entered, not wrf, so Wp does not affect the frequencies; Wr is nonzero here
        ' because cmdResult_Click rejects 0. F2 and F3 are √2 and √3 times the same base value.
        dw = Math.Sqrt(9800 * k2 * a ^ 2 / (g_InData.Wr * ((a + g_InData.L) ^ 2 + c ^ 2))) / (2 * g_PI) '(Hz)
        g_F2(i) = Math.Sqrt(2) * dw '(Hz)
        g_F3(i) = Math.Sqrt(3) * dw '(Hz)

        ' e, pb

        If g_InData.V = 0 Then
            ' Guards the division below: V 0 gives E 0, and PB is then 0 as well.
            g_E(i) = 0
        Else
            ' Reduces to 10πD/V; D 100 and V 60 give about 52.4, while F1 above gives 60/(60π·0.1)
            ' ≈ 3.18.
            g_E(i) = g_PI * g_InData.D * 10000 / (g_InData.V * 1000)
        End If
        g_PB(i) = g_InData.Wr * g_E(i) * (2 * g_PI * g_F1(i)) ^ 2 * Math.Sqrt((a + g_InData.L) ^ 2 + c ^ 2) / (19600000 * a)

    End Sub

    ''' <summary>
    ''' Clears the red marks, then swaps the alpha and beta texts and negates gamma only when the
    ''' fulcrum actually changes, so clicking the already-selected option leaves the texts alone.
    ''' </summary>
    Private Sub opFulcrum_Click(sender As System.Object, e As System.EventArgs) Handles opFulcrum0.Click, opFulcrum1.Click

        Dim i As Integer
        For i = 3 To 5
            txtInput(i).ForeColor = Color.Black
        Next
        For i = 0 To 1
            opFulcrum(i).ForeColor = Color.Black
        Next

        ' get fulcrum
        Dim st As String
        Dim fulcrum As Integer
        If sender.Equals(opFulcrum0) Then
            fulcrum = 0
        Else
            fulcrum = 1
        End If

        ' change fulcrum
        If g_InData.fulcrum <> fulcrum Then
            ' change alpha and beta
            st = txtInput(3).Text
            ' Alpha 20, beta 80, gamma 20 become alpha 80, beta 20, gamma -20. Each text change
            ' also raises txtInput_TextChanged, which clears colours again.
            txtInput(3).Text = txtInput(4).Text
            txtInput(4).Text = st
            ' change gamma
            If txtInput(5).Text <> "" Then
                ' A blank gamma stays blank instead of becoming "0".
                st = txtInput(5).Text
                txtInput(5).Text = CStr(-1 * Val(st))
            End If
        End If
        ' Stored last, so the comparison above sees the previous fulcrum; ImageDraw and GetP both
        ' read this value.
        g_InData.fulcrum = fulcrum

    End Sub

    Private Sub opMethod1_Click(sender As System.Object, e As System.EventArgs) Handles opMethod10.Click, opMethod11.Click

        ' Groups 2 and 3 matter only when the second group-1 option is chosen, which is the only
        ' case where cmdResult_Click reads them.
        If sender.Equals(opMethod1(0)) Then
            opMethod2(0).Enabled = False
            opMethod2(1).Enabled = False
            opMethod3(0).Enabled = False
            opMethod3(1).Enabled = False
        Else
            opMethod2(0).Enabled = True
            opMethod2(1).Enabled = True
            opMethod3(0).Enabled = True
            opMethod3(1).Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Typing in any angle box removes the red marks left by a failed check on the angles or the
    ''' fulcrum.
    ''' </summary>
    Private Sub txtInput_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtInput5.TextChanged, txtInput4.TextChanged, txtInput3.TextChanged

        If sender.Equals(txtInput(3)) Or sender.Equals(txtInput(4)) Or sender.Equals(txtInput(5)) Then
            Dim i As Integer
            For i = 3 To 5
                txtInput(i).ForeColor = Color.Black
            Next
            For i = 0 To 1
                opFulcrum(i).ForeColor = Color.Black
            Next
        End If

    End Sub

    Private Sub opMethod2_Click(sender As System.Object, e As System.EventArgs) Handles opMethod20.Click, opMethod21.Click

    End Sub

    Private Sub opMethod3_Click(sender As System.Object, e As System.EventArgs) Handles opMethod31.Click, opMethod30.Click

    End Sub

    Private Sub opController_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opController0.CheckedChanged, opController1.CheckedChanged

        ' The event fires for both the button losing and the button gaining the check; this guard
        ' lets only the newly checked one set the limits.
        If DirectCast(sender, RadioButton).Checked = True Then

            ' Controller 1 allows an S range of 7 to 100 and controller 0 a range of 6 to 80; the
            ' Vr maximum is 500 for both.
            If opController(1).Checked = True Then
                g_Limit_Vr_Max = 500
                g_Limit_S_Min = 7
                g_Limit_S_Max = 100
                g_InData.controller = 1
            Else
                g_Limit_Vr_Max = 500
                g_Limit_S_Min = 6
                g_Limit_S_Max = 80
                g_InData.controller = 0
            End If
        End If

    End Sub

    Private Sub opType0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opType0.CheckedChanged

    End Sub

    Private Sub frmInput_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed


    End Sub

End Class
