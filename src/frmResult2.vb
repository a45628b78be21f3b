' Shows the second result screen for the series chosen on frmInput, filling one label row per
' sensor module from the global arrays g_F1, g_F2, g_F3, g_E and g_PB. On load it binds the
' designer controls into arrays by name, then fills each row. It strikes out any F1/F2 or F1/F3
' ratio of 0.7 or more and clears that row's SensCheck and SensCheckSub flags. The return button
' closes this form and frmResult1, and the print button prints two result pages.
Imports Microsoft.VisualBasic.PowerPacks

Public Class frmResult2

    Dim lblTani(3) As Label
    Dim lblName(9) As Label
    Dim lblF1(9) As Label
    Dim lblF2(9) As Label
    Dim lblF3(9) As Label
    Dim LblF1F2(9) As Label
    Dim lblF1F3(9) As Label
    Dim lblE(9) As Label
    Dim lblPB(9) As Label
    Dim rect_shp(9) As RectangleShape

    Private Sub frmResult2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Integer
        Dim Font2 As Font
        ' Uses the same family and size as lblName0 with strikeout added, and is applied to each
        ' failing ratio label.
        Font2 = New Font(lblName0.Font.FontFamily, lblName0.Font.Size, FontStyle.Strikeout)
        'ｼﾘｰｽﾞ名
        Me.Text = Me.Text + "（" + frmInput.ComboBox1.SelectedItem + "）"
        lblTani(0) = lblTani0
        ' A g_Tani of 0 shows kgf, and any other value shows N.
        If g_Tani = 0 Then
            lblTani(0).Text = "[" + My.Resources.res_unit_kgf + "]"
        Else
            lblTani(0).Text = "[" + My.Resources.res_unit_n + "]"
        End If
        rect_shp(0) = rect_shp0
        rect_shp(1) = rect_shp1
        rect_shp(2) = rect_shp2
        rect_shp(3) = rect_shp3
        rect_shp(4) = rect_shp4
        rect_shp(5) = rect_shp5
        rect_shp(6) = rect_shp6
        rect_shp(7) = rect_shp7
        rect_shp(8) = rect_shp8
        For i = 0 To 8          'ｾﾝｻﾓｼﾞｭｰﾙの最大数は9
            ' Looks up controls by name, so the labels must be named with index suffixes 0 to 8;
            ' lblPB is bound to the "lblB" controls.
            lblName(i) = Me.Controls("lblName" + i.ToString)
            lblF1(i) = Me.Controls("lblF1_" + i.ToString)
            lblF2(i) = Me.Controls("lblF2_" + i.ToString)
            lblF3(i) = Me.Controls("lblF3_" + i.ToString)
            LblF1F2(i) = Me.Controls("LblF1F2_" + i.ToString)
            lblF1F3(i) = Me.Controls("LblF1F3_" + i.ToString)
            lblE(i) = Me.Controls("lblE" + i.ToString)
            lblPB(i) = Me.Controls("lblB" + i.ToString)
        Next i

        'ｾﾝｻﾓｼﾞｭｰﾙ出力行数
        Dim intRowNum As Integer
        Dim bDataVisible As Boolean
        intRowNum = SENSNUM
        bDataVisible = True
        ' For type 2, only 8 rows are filled and row index 8 is hidden; otherwise that row stays
        ' visible.
        If g_Type = 2 Then
            intRowNum = 8
            bDataVisible = False
        End If

        'ｾﾝｻｰ分（ｾﾝｻｰモジュールが２個の時は１行目空白に）
        i = 8
        lblName(i).Visible = bDataVisible
        lblF1(i).Visible = bDataVisible
        lblF2(i).Visible = bDataVisible
        lblF3(i).Visible = bDataVisible
        LblF1F2(i).Visible = bDataVisible
        lblF1F3(i).Visible = bDataVisible
        lblE(i).Visible = bDataVisible
        lblPB(i).Visible = bDataVisible
        rect_shp(i).Visible = bDataVisible

        ' Centers the form on the primary screen.
        Me.Left = (Screen.PrimaryScreen.Bounds.Width - Me.Width) / 2
        Me.Top = (Screen.PrimaryScreen.Bounds.Height - Me.Height) / 2

        'ｼﾘｰｽﾞの表示
        '表示用良い配列にgが内容を代入
        For i = 0 To intRowNum - 1
            ' Marks every shown row and its ten sub-flags as selected before the ratio checks can
            ' clear them.
            SensCheck(1, i) = True                  'ｼﾘｰｽﾞ選択の初期化
            For j = 0 To 9
                SensCheckSub(1, i, j) = True        'ｻﾌﾞｼﾘｰｽﾞ選択の初期化
            Next
            lblName(i).Text = (i + 1).ToString + " " + g_SensData(g_Type).SensName(i)
            lblF1(i).Text = Format(g_F1(i), "0.0")
            lblF2(i).Text = Format(g_F2(i), "0.0")
            lblF3(i).Text = Format(g_F3(i), "0.0")
            LblF1F2(i).Text = Format(g_F1(i) / g_F2(i), "0.00")
            lblF1F3(i).Text = Format(g_F1(i) / g_F3(i), "0.00")
            lblE(i).Text = Format(g_E(i), "0.00")
            If g_Tani = 1 Then
                ' With g_Tani 1, PB is multiplied by KNCONV and shown with one decimal; otherwise
                ' it is shown raw with two decimals.
                lblPB(i).Text = Format(g_PB(i) * KNCONV, "0.0")
            Else
                lblPB(i).Text = Format(g_PB(i), "0.00")
            End If

            '判定
            If (g_F1(i) / g_F2(i) >= 0.7) Then      'F1/F2<0.7
                'F1F2の値取り消し線
                LblF1F2(i).Font = Font2
                'ｽﾃｯﾌﾟ1再選択のためのｼﾘｰｽﾞ選択をFalseに
                SensCheck(1, i) = False
                ' For example, F1 8.0 and F2 10.0 give 0.80, which fails and clears sub-flag 3,
                ' while F1 6.0 gives 0.60 and passes.
                SensCheckSub(1, i, 3) = False
            End If
            If (g_F1(i) / g_F3(i) >= 0.7) Then      'F1/F3<0.7
                'F1F3の値取り消し線
                lblF1F3(i).Font = Font2
                SensCheck(1, i) = False
                ' A failing F1/F3 ratio clears sub-flag 4 instead.
                SensCheckSub(1, i, 4) = False
            End If
        Next

        For i = 0 To intRowNum - 1
            ' The rectangle stays visible only on rows that passed both checks; rows past
            ' intRowNum keep their designer visibility.
            rect_shp(i).Visible = SensCheck(1, i)
        Next
    End Sub

    Private Sub cmdReturn_Click(sender As Object, e As EventArgs) Handles cmdReturn.Click

        Me.Close()
        frmResult1.Close()

    End Sub

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        Dim prn As New Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6.Printer  'Printerオブジェクト

        ' PrtResult1 and PrtImage share the first page, and PrtResult2 goes on the second page
        ' after NewPage; EndDoc then finishes the job.
        Call PrtResult1(prn)  '印刷処理()
        Call PrtImage(prn)    '印刷処理()

        '改ページ
        prn.NewPage()

        Call PrtResult2(prn)    '印刷処理()
        prn.EndDoc()    '印刷終了

    End Sub

End Class
