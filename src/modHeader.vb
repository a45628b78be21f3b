' Holds the program's shared state: global variables, constants, record structures and drawing
' coordinates used by the forms. DataInit fills this state. It scales a fixed 4080-unit drawing
' space onto frmInput.Picture1, sizes and loads three sensor tables through InitSensData, clears
' the sensor selection flags, sets g_PI and loads the Type2 reference tables. Anything that reads
' these tables, g_PI or the line coordinates depends on DataInit having run first. Because every
' coordinate is taken from the picture box size at that moment, calling DataInit again after a
' resize recomputes them and resets all flags.
Option Explicit On

Module modHeader
    ' Header file
    ' 1. Global variable
    Public g_Tani As Integer ' Choosing the unit
    Public g_I As Integer ' Selecting the Type
    Public g_J As Integer ' Selecting the SubType

    Public g_Screen As Integer
    Public g_DriveType As Integer
    Public g_Mtype As Integer
    ''' <summary>
    ''' Holds a page file name relative to the application's startup folder; frmExplanation sets it
    ''' from resources, and frmExSub joins it to StartupPath with a backslash when it navigates.
    ''' </summary>
    Public g_FileName As String

    Public Ans As Byte

    Public Const APP_VER As String = "PL-0100.V-040"

    ''' <summary>
    ''' These two constants have no As clause, so their types are inferred from the literals:
    ''' Integer for SENSNUM and Double for KNCONV.
    ''' </summary>
    Public Const SENSNUM = 9
    Public Const KNCONV = 9.8
    ''' <summary>
    ''' ASCII codes of line feed, form feed and carriage return.
    ''' </summary>
    Public Const LF As Integer = 10
    Public Const FF As Integer = 12
    Public Const CR As Integer = 13
    ''' <summary>
    ''' Single shared input record. Because TYPE_INDATA is a Structure, assigning g_InData to a
    ''' local copies its fields, so changes must be written back to g_InData before other code can
    ''' see them.
    ''' </summary>
    Public g_InData As TYPE_INDATA '入力データ
    ''' <summary>
    ''' The one As clause covers the whole list, so all four fields are Integer; DataInit stores
    ''' points already scaled by conv.
    ''' </summary>
    Public Structure TYPE_LINE
        Dim x1, y1, x2, y2 As Integer
    End Structure
    Public Structure TYPE_CIRCLE
        Dim x1 As Integer
        Dim y1 As Integer
        Dim Width As Integer
        Dim Height As Integer
    End Structure

    Public Structure TYPE_INDATA
        Dim Tfs As Double
        Dim D As Double
        Dim Wr As Double
        Dim L As Double
        Dim H As Double
        Dim Wp As Double
        Dim V As Double
        Dim alpha As Integer
        Dim beta As Integer
        Dim gamma As Integer
        Dim fulcrum As Integer
        Dim method As Integer
        Dim controller As Integer
    End Structure
    ''' <summary>
    ''' Parallel arrays that stay Nothing until DataInit ReDims each one to bound 8; slot j of every
    ''' array describes the same sensor entry, so an entry is added or removed in all ten at once.
    ''' </summary>
    Public Structure TYPE_SENSDATA
        Dim SensName() As String
        Dim k1() As Double
        Dim k2() As Double
        Dim a() As Double
        Dim c() As Double
        Dim r() As Double
        Dim rs() As Double
        Dim zs() As Double
        Dim rf() As Double
        Dim DT() As Double
    End Structure
    ''' <summary>
    ''' Bound 2 gives three tables, 0 to 2, one for each case handled by InitSensData.
    ''' </summary>
    Public g_SensData(2) As TYPE_SENSDATA 'センサーデータ

    ''' <summary>
    ''' Sizes are 3 by 9 flags and 3 by 9 by 10 flags; DataInit sets every one to False.
    ''' </summary>
    Public SensCheck(2, 8) As Boolean                 'センサ種類別使用チェック
    Public SensCheckSub(2, 8, 9) As Boolean           'センサ上下別使用チェック

    ''' <summary>
    ''' Nine slots, 0 to 8, filled by DataInit; slot 8 is zero in both arrays.
    ''' </summary>
    Public g_Type2VrRefVal(8) As Single               'Type2の時の基準値を格納
    Public g_Type2VrRngVal(8) As Single               'Type2の時の基準値を格納

    '計算用変数
    Public g_WorkDT(8) As Double
    Public g_Type As Integer
    ''' <summary>
    ''' Each calculation array has bound 8, giving 9 slots, the same count as each sensor table.
    ''' </summary>
    Public g_Ft(8) As Double
    Public g_Fr(8) As Double
    ''' <summary>
    ''' Reads 0 until DataInit sets it to 4 * Atan(1), which is pi.
    ''' </summary>
    Public g_PI As Double
    Public g_P(8) As Double
    Public g_Zt(8) As Double
    Public g_Zr(8) As Double
    Public g_Zs(8) As Double
    Public g_Vt(8) As Double
    Public g_Vr(8) As Double
    Public g_S(8) As Double
    Public g_F1(8) As Double
    Public g_F2(8) As Double
    Public g_F3(8) As Double
    Public g_E(8) As Double
    Public g_PB(8) As Double

    ''' <summary>
    ''' DataInit resets this to False on every call.
    ''' </summary>
    Public g_Init As Boolean


    Public g_Wrf As Double

    'パラメータ上下限値
    Public g_Limit_Vr_Max As Integer
    Public g_Limit_S_Min As Integer
    Public g_Limit_S_Max As Integer

    '図面用変数

    Public Lx As TYPE_LINE
    ''' <summary>
    ''' Of these drawing lines, DataInit assigns only Lx, Ly, lnX1 and lnX2; the rest keep zero
    ''' coordinates until something assigns them.
    ''' </summary>
    Public Ly As TYPE_LINE
    Public Ly1 As TYPE_LINE
    Public lnCenter As TYPE_LINE
    Public Roll As TYPE_CIRCLE
    Public SensorHigh As TYPE_LINE
    Public SensorLow As TYPE_LINE
    Public SensorLeft As TYPE_LINE
    Public SensorRight As TYPE_LINE
    Public lnX1 As TYPE_LINE
    Public lnX2 As TYPE_LINE
    Public WebRight As TYPE_LINE
    Public WebLeft As TYPE_LINE
    Public Lt As TYPE_LINE
    Public Lar As TYPE_LINE
    Public Lal As TYPE_LINE

    ''' <summary>
    ''' Must run once frmInput's Picture1 has its final size, because conv reads that size when it
    ''' is called and the stored coordinates do not follow a later resize. The order of steps
    ''' matters: each sensor array is ReDimmed before it is filled. Running DataInit again rebuilds
    ''' every table and clears all flags.
    ''' </summary>
    Public Sub DataInit()
        Dim width As Integer
        Dim height As Integer
        width = frmInput.Picture1.Width
        height = frmInput.Picture1.Height

        '図面データ
        Lx.x1 = conv(0)
        ' Lx spans the full 0 to 4080 range at 2040, and Ly spans it vertically at 2040, so the
        ' two cross at the centre. With a Picture1 408 wide, conv(2040) = Floor(2040 * 408 / 4080)
        ' = 204.
        Lx.x2 = conv(4080)
        Lx.y1 = conv(2040)
        Lx.y2 = conv(2040)
        Ly.x1 = conv(2040)
        Ly.x2 = conv(2040)
        Ly.y1 = conv(0)
        Ly.y2 = conv(4080)
        ' lnX1 runs horizontally from 2280 to 2520 at 3360, and lnX2 runs vertically at 2400 from
        ' 3240 to 3480. Together they make a small cross centred on (2400, 3360), with arms of 120
        ' units.
        lnX1.x1 = conv(2280)
        lnX1.x2 = conv(2520)
        lnX1.y1 = conv(3360)
        lnX1.y2 = conv(3360)
        lnX2.x1 = conv(2400)
        lnX2.x2 = conv(2400)
        lnX2.y1 = conv(3480)
        lnX2.y2 = conv(3240)

        '外部データ初期化
        Dim i As Integer


        For i = 0 To 2
            ' The ReDim must come before InitSensData, because the structure's arrays start as
            ' Nothing and writing to them would throw NullReferenceException. The array element is
            ' changed in place, so the new arrays stay in g_SensData.
            ReDim g_SensData(i).SensName(8)
            ReDim g_SensData(i).k1(8)
            ReDim g_SensData(i).k2(8)
            ReDim g_SensData(i).a(8)
            ReDim g_SensData(i).c(8)
            ReDim g_SensData(i).r(8)
            ReDim g_SensData(i).rs(8)
            ReDim g_SensData(i).zs(8)
            ReDim g_SensData(i).rf(8)
            ReDim g_SensData(i).DT(8)
            ' i covers 0 to 2, exactly the cases that InitSensData handles.
            Call InitSensData(i)
        Next i

        Dim j As Integer, k As Integer

        ' Atan(1) is a quarter of pi, so this gives pi to Double precision.
        g_PI = 4 * Math.Atan(1)

        g_Init = False

        ' Module arrays keep their values between calls, so this explicit reset is what clears
        ' flags left over from earlier selections when DataInit is called again.
        For j = 0 To 2
            For k = 0 To 8
                SensCheck(j, k) = False
                Dim l As Integer
                For l = 0 To 9
                    SensCheckSub(j, k, l) = False
                Next
            Next k
        Next j

        ' In every filled slot, the range value equals 15 percent of the reference value cut to
        ' one decimal. For example, 174.3 * 0.15 = 26.145 becomes 26.1, and 164.6 * 0.15 = 24.69
        ' becomes 24.6.
        g_Type2VrRefVal(0) = 162
        g_Type2VrRngVal(0) = 24.3
        g_Type2VrRefVal(1) = 174.3
        g_Type2VrRngVal(1) = 26.1
        g_Type2VrRefVal(2) = 163
        g_Type2VrRngVal(2) = 24.4
        g_Type2VrRefVal(3) = 167.3
        g_Type2VrRngVal(3) = 25
        g_Type2VrRefVal(4) = 157.6
        g_Type2VrRngVal(4) = 23.6
        g_Type2VrRefVal(5) = 164.6
        g_Type2VrRngVal(5) = 24.6
        g_Type2VrRefVal(6) = 163
        g_Type2VrRngVal(6) = 24.4
        g_Type2VrRefVal(7) = 157.6
        g_Type2VrRngVal(7) = 23.6
        g_Type2VrRefVal(8) = 0
        g_Type2VrRngVal(8) = 0

    End Sub
    ''' <summary>
    ''' Maps a position on the 0 to 4080 scale onto Picture1's current width and rounds down. With
    ''' width 408, conv(4080) = 408 and conv(1) = Floor(0.1) = 0. A negative input rounds toward
    ''' negative infinity, so conv(-1) = -1.
    ''' </summary>
    Public Function conv(ByVal a_val As Integer) As Integer
        conv = Math.Floor(a_val * frmInput.Picture1.Width / 4080)
    End Function
    ''' <summary>
    ''' Same scaling as conv, but against Picture1's height. With height 300, an input of 2040 gives
    ''' Floor(2040 * 300 / 4080) = 150.
    ''' </summary>
    Public Function func_calc_vb6_pos_y(ByVal a_val As Integer) As Integer
        func_calc_vb6_pos_y = Math.Floor(a_val * frmInput.Picture1.Height / 4080)
    End Function
    ''' <summary>
    ''' Fills table 0 and depends on DataInit having already ReDimmed its arrays; any other caller
    ''' would hit Nothing arrays.
    ''' </summary>
    Private Sub subSensDataTypeDefault()
        Dim j As Integer
        Dim sensType As Integer
        sensType = 0
        '-----------
        'SensName
        '-----------
        g_SensData(sensType).SensName(0) = "MB05B"
        g_SensData(sensType).SensName(1) = "MB05A"
        g_SensData(sensType).SensName(2) = "MB11B"
        g_SensData(sensType).SensName(3) = "MB11A"
        g_SensData(sensType).SensName(4) = "MB25B"
        g_SensData(sensType).SensName(5) = "MB25A"
        g_SensData(sensType).SensName(6) = "MB33B"
        g_SensData(sensType).SensName(7) = "MB33A"
        g_SensData(sensType).SensName(8) = "MB41"
        'k1
        g_SensData(sensType).k1(0) = 42.1
        g_SensData(sensType).k1(1) = 84.2
        g_SensData(sensType).k1(2) = 38.4
        g_SensData(sensType).k1(3) = 76.8
        g_SensData(sensType).k1(4) = 225
        g_SensData(sensType).k1(5) = 450
        g_SensData(sensType).k1(6) = 1400
        g_SensData(sensType).k1(7) = 2200
        g_SensData(sensType).k1(8) = 4370
        'k2
        g_SensData(sensType).k2(0) = 42.1
        g_SensData(sensType).k2(1) = 84.2
        g_SensData(sensType).k2(2) = 38.4
        g_SensData(sensType).k2(3) = 76.8
        g_SensData(sensType).k2(4) = 225
        g_SensData(sensType).k2(5) = 450
        g_SensData(sensType).k2(6) = 1180
        g_SensData(sensType).k2(7) = 1850
        g_SensData(sensType).k2(8) = 4370
        'a
        g_SensData(sensType).a(0) = 32.5
        g_SensData(sensType).a(1) = 32.5
        g_SensData(sensType).a(2) = 47.5
        g_SensData(sensType).a(3) = 47.5
        g_SensData(sensType).a(4) = 53
        g_SensData(sensType).a(5) = 53
        g_SensData(sensType).a(6) = 80
        g_SensData(sensType).a(7) = 80
        g_SensData(sensType).a(8) = 100
        'c
        g_SensData(sensType).c(0) = 20.25
        g_SensData(sensType).c(1) = 20.25
        g_SensData(sensType).c(2) = 23.75
        g_SensData(sensType).c(3) = 23.75
        g_SensData(sensType).c(4) = 44
        g_SensData(sensType).c(5) = 44
        g_SensData(sensType).c(6) = 64
        g_SensData(sensType).c(7) = 64
        g_SensData(sensType).c(8) = 57
        'r
        g_SensData(sensType).r(0) = 1.83
        g_SensData(sensType).r(1) = 1.83
        g_SensData(sensType).r(2) = 1.66
        g_SensData(sensType).r(3) = 1.66
        g_SensData(sensType).r(4) = 1.92
        g_SensData(sensType).r(5) = 1.92
        g_SensData(sensType).r(6) = 2.06
        g_SensData(sensType).r(7) = 2.06
        g_SensData(sensType).r(8) = 2.63
        'rs
        g_SensData(sensType).rs(0) = 2.46
        g_SensData(sensType).rs(1) = 2.46
        g_SensData(sensType).rs(2) = 2.03
        g_SensData(sensType).rs(3) = 2.03
        g_SensData(sensType).rs(4) = 2.42
        g_SensData(sensType).rs(5) = 2.42
        g_SensData(sensType).rs(6) = 2.44
        g_SensData(sensType).rs(7) = 2.44
        g_SensData(sensType).rs(8) = 2.84
        'zs
        g_SensData(sensType).zs(0) = 0.7
        g_SensData(sensType).zs(1) = 0.7
        g_SensData(sensType).zs(2) = 0.7
        g_SensData(sensType).zs(3) = 0.7
        g_SensData(sensType).zs(4) = 0.8
        g_SensData(sensType).zs(5) = 0.8
        g_SensData(sensType).zs(6) = 0.8
        g_SensData(sensType).zs(7) = 0.8
        g_SensData(sensType).zs(8) = 0.65
        'rf
        g_SensData(sensType).rf(0) = 10
        g_SensData(sensType).rf(1) = 20
        g_SensData(sensType).rf(2) = 10
        g_SensData(sensType).rf(3) = 20
        g_SensData(sensType).rf(4) = 50
        g_SensData(sensType).rf(5) = 100
        g_SensData(sensType).rf(6) = 300
        g_SensData(sensType).rf(7) = 350
        g_SensData(sensType).rf(8) = 700

        ' Every slot of table 0 gets the same DT value.
        For j = 0 To 8
            g_SensData(sensType).DT(j) = 714
        Next j
    End Sub

    ''' <summary>
    ''' Table 1 repeats table 0 with three differences: each name ends in S, rs slots 2 and 3 are
    ''' 2.08 instead of 2.03, and every DT slot is 594.
    ''' </summary>
    Private Sub subSensDataTypeExp1()
        Dim j As Integer
        Dim sensType As Integer
        sensType = 1
        '-----------
        'SensName
        '-----------
        g_SensData(sensType).SensName(0) = "MB05BS"
        g_SensData(sensType).SensName(1) = "MB05AS"
        g_SensData(sensType).SensName(2) = "MB11BS"
        g_SensData(sensType).SensName(3) = "MB11AS"
        g_SensData(sensType).SensName(4) = "MB25BS"
        g_SensData(sensType).SensName(5) = "MB25AS"
        g_SensData(sensType).SensName(6) = "MB33BS"
        g_SensData(sensType).SensName(7) = "MB33AS"
        g_SensData(sensType).SensName(8) = "MB41S"
        'k1
        g_SensData(sensType).k1(0) = 42.1
        g_SensData(sensType).k1(1) = 84.2
        g_SensData(sensType).k1(2) = 38.4
        g_SensData(sensType).k1(3) = 76.8
        g_SensData(sensType).k1(4) = 225
        g_SensData(sensType).k1(5) = 450
        g_SensData(sensType).k1(6) = 1400
        g_SensData(sensType).k1(7) = 2200
        g_SensData(sensType).k1(8) = 4370
        'k2
        g_SensData(sensType).k2(0) = 42.1
        g_SensData(sensType).k2(1) = 84.2
        g_SensData(sensType).k2(2) = 38.4
        g_SensData(sensType).k2(3) = 76.8
        g_SensData(sensType).k2(4) = 225
        g_SensData(sensType).k2(5) = 450
        g_SensData(sensType).k2(6) = 1180
        g_SensData(sensType).k2(7) = 1850
        g_SensData(sensType).k2(8) = 4370
        'a
        g_SensData(sensType).a(0) = 32.5
        g_SensData(sensType).a(1) = 32.5
        g_SensData(sensType).a(2) = 47.5
        g_SensData(sensType).a(3) = 47.5
        g_SensData(sensType).a(4) = 53
        g_SensData(sensType).a(5) = 53
        g_SensData(sensType).a(6) = 80
        g_SensData(sensType).a(7) = 80
        g_SensData(sensType).a(8) = 100
        'c
        g_SensData(sensType).c(0) = 20.25
        g_SensData(sensType).c(1) = 20.25
        g_SensData(sensType).c(2) = 23.75
        g_SensData(sensType).c(3) = 23.75
        g_SensData(sensType).c(4) = 44
        g_SensData(sensType).c(5) = 44
        g_SensData(sensType).c(6) = 64
        g_SensData(sensType).c(7) = 64
        g_SensData(sensType).c(8) = 57
        'r
        g_SensData(sensType).r(0) = 1.83
        g_SensData(sensType).r(1) = 1.83
        g_SensData(sensType).r(2) = 1.66
        g_SensData(sensType).r(3) = 1.66
        g_SensData(sensType).r(4) = 1.92
        g_SensData(sensType).r(5) = 1.92
        g_SensData(sensType).r(6) = 2.06
        g_SensData(sensType).r(7) = 2.06
        g_SensData(sensType).r(8) = 2.63
        'rs
        g_SensData(sensType).rs(0) = 2.46
        g_SensData(sensType).rs(1) = 2.46
        ' These two slots are the only numeric values that differ from tables 0 and 2.
        g_SensData(sensType).rs(2) = 2.08
        g_SensData(sensType).rs(3) = 2.08
        g_SensData(sensType).rs(4) = 2.42
        g_SensData(sensType).rs(5) = 2.42
        g_SensData(sensType).rs(6) = 2.44
        g_SensData(sensType).rs(7) = 2.44
        g_SensData(sensType).rs(8) = 2.84
        'zs
        g_SensData(sensType).zs(0) = 0.7
        g_SensData(sensType).zs(1) = 0.7
        g_SensData(sensType).zs(2) = 0.7
        g_SensData(sensType).zs(3) = 0.7
        g_SensData(sensType).zs(4) = 0.8
        g_SensData(sensType).zs(5) = 0.8
        g_SensData(sensType).zs(6) = 0.8
        g_SensData(sensType).zs(7) = 0.8
        g_SensData(sensType).zs(8) = 0.65
        'rf
        g_SensData(sensType).rf(0) = 10
        g_SensData(sensType).rf(1) = 20
        g_SensData(sensType).rf(2) = 10
        g_SensData(sensType).rf(3) = 20
        g_SensData(sensType).rf(4) = 50
        g_SensData(sensType).rf(5) = 100
        g_SensData(sensType).rf(6) = 300
        g_SensData(sensType).rf(7) = 350
        g_SensData(sensType).rf(8) = 700

        ' A single DT value for all nine slots, as in table 0 but with a different number.
        For j = 0 To 8
            g_SensData(sensType).DT(j) = 594
        Next j
    End Sub

    ''' <summary>
    ''' No loop variable is needed here, because DT is set slot by slot. The numeric values other
    ''' than DT match table 0, including rs 2.03.
    ''' </summary>
    Private Sub subSensDataTypeExp2()
        Dim sensType As Integer
        sensType = 2
        '-----------
        'SensName
        '-----------
        g_SensData(sensType).SensName(0) = "MB06BS"
        g_SensData(sensType).SensName(1) = "MB06AS"
        g_SensData(sensType).SensName(2) = "MB12BS"
        g_SensData(sensType).SensName(3) = "MB12AS"
        g_SensData(sensType).SensName(4) = "MB26BS"
        g_SensData(sensType).SensName(5) = "MB26AS"
        g_SensData(sensType).SensName(6) = "MB34BS"
        g_SensData(sensType).SensName(7) = "MB34AS"
        ' Slot 8 gets an empty name, but its numeric fields below are still filled, as in the
        ' other tables.
        g_SensData(sensType).SensName(8) = ""
        'k1
        g_SensData(sensType).k1(0) = 42.1
        g_SensData(sensType).k1(1) = 84.2
        g_SensData(sensType).k1(2) = 38.4
        g_SensData(sensType).k1(3) = 76.8
        g_SensData(sensType).k1(4) = 225
        g_SensData(sensType).k1(5) = 450
        g_SensData(sensType).k1(6) = 1400
        g_SensData(sensType).k1(7) = 2200
        g_SensData(sensType).k1(8) = 4370
        'k2
        g_SensData(sensType).k2(0) = 42.1
        g_SensData(sensType).k2(1) = 84.2
        g_SensData(sensType).k2(2) = 38.4
        g_SensData(sensType).k2(3) = 76.8
        g_SensData(sensType).k2(4) = 225
        g_SensData(sensType).k2(5) = 450
        g_SensData(sensType).k2(6) = 1180
        g_SensData(sensType).k2(7) = 1850
        g_SensData(sensType).k2(8) = 4370
        'a
        g_SensData(sensType).a(0) = 32.5
        g_SensData(sensType).a(1) = 32.5
        g_SensData(sensType).a(2) = 47.5
        g_SensData(sensType).a(3) = 47.5
        g_SensData(sensType).a(4) = 53
        g_SensData(sensType).a(5) = 53
        g_SensData(sensType).a(6) = 80
        g_SensData(sensType).a(7) = 80
        g_SensData(sensType).a(8) = 100
        'c
        g_SensData(sensType).c(0) = 20.25
        g_SensData(sensType).c(1) = 20.25
        g_SensData(sensType).c(2) = 23.75
        g_SensData(sensType).c(3) = 23.75
        g_SensData(sensType).c(4) = 44
        g_SensData(sensType).c(5) = 44
        g_SensData(sensType).c(6) = 64
        g_SensData(sensType).c(7) = 64
        g_SensData(sensType).c(8) = 57
        'r
        g_SensData(sensType).r(0) = 1.83
        g_SensData(sensType).r(1) = 1.83
        g_SensData(sensType).r(2) = 1.66
        g_SensData(sensType).r(3) = 1.66
        g_SensData(sensType).r(4) = 1.92
        g_SensData(sensType).r(5) = 1.92
        g_SensData(sensType).r(6) = 2.06
        g_SensData(sensType).r(7) = 2.06
        g_SensData(sensType).r(8) = 2.63
        'rs
        g_SensData(sensType).rs(0) = 2.46
        g_SensData(sensType).rs(1) = 2.46
        g_SensData(sensType).rs(2) = 2.03
        g_SensData(sensType).rs(3) = 2.03
        g_SensData(sensType).rs(4) = 2.42
        g_SensData(sensType).rs(5) = 2.42
        g_SensData(sensType).rs(6) = 2.44
        g_SensData(sensType).rs(7) = 2.44
        g_SensData(sensType).rs(8) = 2.84
        'zs
        g_SensData(sensType).zs(0) = 0.7
        g_SensData(sensType).zs(1) = 0.7
        g_SensData(sensType).zs(2) = 0.7
        g_SensData(sensType).zs(3) = 0.7
        g_SensData(sensType).zs(4) = 0.8
        g_SensData(sensType).zs(5) = 0.8
        g_SensData(sensType).zs(6) = 0.8
        g_SensData(sensType).zs(7) = 0.8
        g_SensData(sensType).zs(8) = 0.65
        'rf
        g_SensData(sensType).rf(0) = 10
        g_SensData(sensType).rf(1) = 20
        g_SensData(sensType).rf(2) = 10
        g_SensData(sensType).rf(3) = 20
        g_SensData(sensType).rf(4) = 50
        g_SensData(sensType).rf(5) = 100
        g_SensData(sensType).rf(6) = 300
        g_SensData(sensType).rf(7) = 350
        g_SensData(sensType).rf(8) = 700

        ' DT differs per slot in this table only; slot 8 keeps 714, the value every slot of table
        ' 0 gets.
        g_SensData(sensType).DT(0) = 730.46
        g_SensData(sensType).DT(1) = 785.93
        g_SensData(sensType).DT(2) = 739.03
        g_SensData(sensType).DT(3) = 758.53
        g_SensData(sensType).DT(4) = 723.9
        g_SensData(sensType).DT(5) = 756.131
        g_SensData(sensType).DT(6) = 723.741
        g_SensData(sensType).DT(7) = 659.778
        g_SensData(sensType).DT(8) = 714

    End Sub


    ''' <summary>
    ''' Dispatches a table index to its fill routine. Any value other than 0, 1 or 2 matches no
    ''' Case, so the call does nothing and the table keeps whatever it held.
    ''' </summary>
    Private Sub InitSensData(ByVal aType As Integer)
        Select Case aType
            Case 0
                Call subSensDataTypeDefault()
            Case 1
                Call subSensDataTypeExp1()
            Case 2
                Call subSensDataTypeExp2()
        End Select
    End Sub
End Module
