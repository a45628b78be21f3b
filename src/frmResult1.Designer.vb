<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmResult1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResult1))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.rect_shp8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.rect_shp0 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lblName0 = New System.Windows.Forms.Label()
        Me.lblP10 = New System.Windows.Forms.Label()
        Me.lblWe0 = New System.Windows.Forms.Label()
        Me.lblP_0 = New System.Windows.Forms.Label()
        Me.lblZs0 = New System.Windows.Forms.Label()
        Me.lblZr0 = New System.Windows.Forms.Label()
        Me.LblZt0 = New System.Windows.Forms.Label()
        Me.lblVr0 = New System.Windows.Forms.Label()
        Me.lblVt0 = New System.Windows.Forms.Label()
        Me.lblS0 = New System.Windows.Forms.Label()
        Me.lblS1 = New System.Windows.Forms.Label()
        Me.lblVr1 = New System.Windows.Forms.Label()
        Me.lblVt1 = New System.Windows.Forms.Label()
        Me.lblZs1 = New System.Windows.Forms.Label()
        Me.lblZr1 = New System.Windows.Forms.Label()
        Me.LblZt1 = New System.Windows.Forms.Label()
        Me.lblP_1 = New System.Windows.Forms.Label()
        Me.lblWe1 = New System.Windows.Forms.Label()
        Me.lblP11 = New System.Windows.Forms.Label()
        Me.lblName1 = New System.Windows.Forms.Label()
        Me.lblS2 = New System.Windows.Forms.Label()
        Me.lblVr2 = New System.Windows.Forms.Label()
        Me.lblVt2 = New System.Windows.Forms.Label()
        Me.lblZs2 = New System.Windows.Forms.Label()
        Me.lblZr2 = New System.Windows.Forms.Label()
        Me.LblZt2 = New System.Windows.Forms.Label()
        Me.lblP_2 = New System.Windows.Forms.Label()
        Me.lblWe2 = New System.Windows.Forms.Label()
        Me.lblP12 = New System.Windows.Forms.Label()
        Me.lblName2 = New System.Windows.Forms.Label()
        Me.lblS3 = New System.Windows.Forms.Label()
        Me.lblVr3 = New System.Windows.Forms.Label()
        Me.lblVt3 = New System.Windows.Forms.Label()
        Me.lblZs3 = New System.Windows.Forms.Label()
        Me.lblZr3 = New System.Windows.Forms.Label()
        Me.LblZt3 = New System.Windows.Forms.Label()
        Me.lblP_3 = New System.Windows.Forms.Label()
        Me.lblWe3 = New System.Windows.Forms.Label()
        Me.lblP13 = New System.Windows.Forms.Label()
        Me.lblName3 = New System.Windows.Forms.Label()
        Me.lblS4 = New System.Windows.Forms.Label()
        Me.lblVr4 = New System.Windows.Forms.Label()
        Me.lblVt4 = New System.Windows.Forms.Label()
        Me.lblZs4 = New System.Windows.Forms.Label()
        Me.lblZr4 = New System.Windows.Forms.Label()
        Me.LblZt4 = New System.Windows.Forms.Label()
        Me.lblP_4 = New System.Windows.Forms.Label()
        Me.lblWe4 = New System.Windows.Forms.Label()
        Me.lblP14 = New System.Windows.Forms.Label()
        Me.lblName4 = New System.Windows.Forms.Label()
        Me.lblS5 = New System.Windows.Forms.Label()
        Me.lblVr5 = New System.Windows.Forms.Label()
        Me.lblVt5 = New System.Windows.Forms.Label()
        Me.lblZs5 = New System.Windows.Forms.Label()
        Me.lblZr5 = New System.Windows.Forms.Label()
        Me.LblZt5 = New System.Windows.Forms.Label()
        Me.lblP_5 = New System.Windows.Forms.Label()
        Me.lblWe5 = New System.Windows.Forms.Label()
        Me.lblP15 = New System.Windows.Forms.Label()
        Me.lblName5 = New System.Windows.Forms.Label()
        Me.lblS6 = New System.Windows.Forms.Label()
        Me.lblVr6 = New System.Windows.Forms.Label()
        Me.lblVt6 = New System.Windows.Forms.Label()
        Me.lblZs6 = New System.Windows.Forms.Label()
        Me.lblZr6 = New System.Windows.Forms.Label()
        Me.LblZt6 = New System.Windows.Forms.Label()
        Me.lblP_6 = New System.Windows.Forms.Label()
        Me.lblWe6 = New System.Windows.Forms.Label()
        Me.lblP16 = New System.Windows.Forms.Label()
        Me.lblName6 = New System.Windows.Forms.Label()
        Me.lblS7 = New System.Windows.Forms.Label()
        Me.lblVr7 = New System.Windows.Forms.Label()
        Me.lblVt7 = New System.Windows.Forms.Label()
        Me.lblZs7 = New System.Windows.Forms.Label()
        Me.lblZr7 = New System.Windows.Forms.Label()
        Me.LblZt7 = New System.Windows.Forms.Label()
        Me.lblP_7 = New System.Windows.Forms.Label()
        Me.lblWe7 = New System.Windows.Forms.Label()
        Me.lblP17 = New System.Windows.Forms.Label()
        Me.lblName7 = New System.Windows.Forms.Label()
        Me.lblS8 = New System.Windows.Forms.Label()
        Me.lblVr8 = New System.Windows.Forms.Label()
        Me.lblVt8 = New System.Windows.Forms.Label()
        Me.lblZs8 = New System.Windows.Forms.Label()
        Me.lblZr8 = New System.Windows.Forms.Label()
        Me.LblZt8 = New System.Windows.Forms.Label()
        Me.lblP_8 = New System.Windows.Forms.Label()
        Me.lblWe8 = New System.Windows.Forms.Label()
        Me.lblP18 = New System.Windows.Forms.Label()
        Me.lblName8 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cmdReturn = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblTani2 = New System.Windows.Forms.Label()
        Me.lblTani1 = New System.Windows.Forms.Label()
        Me.lblTani0 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.rect_shp8, Me.rect_shp7, Me.rect_shp6, Me.rect_shp5, Me.rect_shp4, Me.rect_shp3, Me.rect_shp2, Me.rect_shp1, Me.rect_shp0, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(662, 444)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 660
        Me.LineShape11.X2 = 660
        Me.LineShape11.Y1 = 0
        Me.LineShape11.Y2 = 400
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 0
        Me.LineShape10.X2 = 660
        Me.LineShape10.Y1 = 0
        Me.LineShape10.Y2 = 0
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 0
        Me.LineShape9.X2 = 0
        Me.LineShape9.Y1 = 0
        Me.LineShape9.Y2 = 400
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 0
        Me.LineShape8.X2 = 660
        Me.LineShape8.Y1 = 400
        Me.LineShape8.Y2 = 400
        '
        'rect_shp8
        '
        Me.rect_shp8.BorderColor = System.Drawing.Color.Red
        Me.rect_shp8.Location = New System.Drawing.Point(7, 331)
        Me.rect_shp8.Name = "rect_shp8"
        Me.rect_shp8.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp7
        '
        Me.rect_shp7.BorderColor = System.Drawing.Color.Red
        Me.rect_shp7.Location = New System.Drawing.Point(7, 299)
        Me.rect_shp7.Name = "rect_shp7"
        Me.rect_shp7.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp6
        '
        Me.rect_shp6.BorderColor = System.Drawing.Color.Red
        Me.rect_shp6.Location = New System.Drawing.Point(7, 267)
        Me.rect_shp6.Name = "rect_shp6"
        Me.rect_shp6.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp5
        '
        Me.rect_shp5.BorderColor = System.Drawing.Color.Red
        Me.rect_shp5.Location = New System.Drawing.Point(7, 235)
        Me.rect_shp5.Name = "rect_shp5"
        Me.rect_shp5.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp4
        '
        Me.rect_shp4.BorderColor = System.Drawing.Color.Red
        Me.rect_shp4.Location = New System.Drawing.Point(7, 203)
        Me.rect_shp4.Name = "rect_shp4"
        Me.rect_shp4.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp3
        '
        Me.rect_shp3.BorderColor = System.Drawing.Color.Red
        Me.rect_shp3.Location = New System.Drawing.Point(7, 171)
        Me.rect_shp3.Name = "rect_shp3"
        Me.rect_shp3.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp2
        '
        Me.rect_shp2.BorderColor = System.Drawing.Color.Red
        Me.rect_shp2.Location = New System.Drawing.Point(7, 139)
        Me.rect_shp2.Name = "rect_shp2"
        Me.rect_shp2.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp1
        '
        Me.rect_shp1.BorderColor = System.Drawing.Color.Red
        Me.rect_shp1.Location = New System.Drawing.Point(7, 107)
        Me.rect_shp1.Name = "rect_shp1"
        Me.rect_shp1.Size = New System.Drawing.Size(647, 27)
        '
        'rect_shp0
        '
        Me.rect_shp0.BorderColor = System.Drawing.Color.Red
        Me.rect_shp0.Location = New System.Drawing.Point(7, 75)
        Me.rect_shp0.Name = "rect_shp0"
        Me.rect_shp0.Size = New System.Drawing.Size(647, 27)
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 0
        Me.LineShape7.X2 = 660
        Me.LineShape7.Y1 = 362
        Me.LineShape7.Y2 = 362
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 87
        Me.LineShape6.X2 = 660
        Me.LineShape6.Y1 = 25
        Me.LineShape6.Y2 = 25
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 584
        Me.LineShape5.X2 = 584
        Me.LineShape5.Y1 = 0
        Me.LineShape5.Y2 = 400
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 454
        Me.LineShape4.X2 = 454
        Me.LineShape4.Y1 = 0
        Me.LineShape4.Y2 = 400
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 275
        Me.LineShape3.X2 = 275
        Me.LineShape3.Y1 = 0
        Me.LineShape3.Y2 = 400
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 660
        Me.LineShape2.Y1 = 69
        Me.LineShape2.Y2 = 69
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 87
        Me.LineShape1.X2 = 87
        Me.LineShape1.Y1 = 0
        Me.LineShape1.Y2 = 362
        '
        'lblName0
        '
        Me.lblName0.AutoSize = True
        Me.lblName0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName0.Location = New System.Drawing.Point(13, 82)
        Me.lblName0.Name = "lblName0"
        Me.lblName0.Size = New System.Drawing.Size(64, 17)
        Me.lblName0.TabIndex = 1
        Me.lblName0.Text = "1 MB05B"
        '
        'lblP10
        '
        Me.lblP10.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP10.Location = New System.Drawing.Point(93, 82)
        Me.lblP10.Name = "lblP10"
        Me.lblP10.Size = New System.Drawing.Size(56, 15)
        Me.lblP10.TabIndex = 2
        Me.lblP10.Text = "9999.9"
        Me.lblP10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe0
        '
        Me.lblWe0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe0.Location = New System.Drawing.Point(155, 82)
        Me.lblWe0.Name = "lblWe0"
        Me.lblWe0.Size = New System.Drawing.Size(56, 15)
        Me.lblWe0.TabIndex = 3
        Me.lblWe0.Text = "9999.9"
        Me.lblWe0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_0
        '
        Me.lblP_0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_0.Location = New System.Drawing.Point(216, 82)
        Me.lblP_0.Name = "lblP_0"
        Me.lblP_0.Size = New System.Drawing.Size(56, 15)
        Me.lblP_0.TabIndex = 4
        Me.lblP_0.Text = "9999.9"
        Me.lblP_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs0
        '
        Me.lblZs0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs0.Location = New System.Drawing.Point(398, 82)
        Me.lblZs0.Name = "lblZs0"
        Me.lblZs0.Size = New System.Drawing.Size(56, 15)
        Me.lblZs0.TabIndex = 7
        Me.lblZs0.Text = "-99.99"
        Me.lblZs0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr0
        '
        Me.lblZr0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr0.Location = New System.Drawing.Point(337, 82)
        Me.lblZr0.Name = "lblZr0"
        Me.lblZr0.Size = New System.Drawing.Size(56, 15)
        Me.lblZr0.TabIndex = 6
        Me.lblZr0.Text = "-99.99"
        Me.lblZr0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt0
        '
        Me.LblZt0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt0.Location = New System.Drawing.Point(279, 82)
        Me.LblZt0.Name = "LblZt0"
        Me.LblZt0.Size = New System.Drawing.Size(56, 15)
        Me.LblZt0.TabIndex = 5
        Me.LblZt0.Text = "-99.99"
        Me.LblZt0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr0
        '
        Me.lblVr0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr0.Location = New System.Drawing.Point(518, 82)
        Me.lblVr0.Name = "lblVr0"
        Me.lblVr0.Size = New System.Drawing.Size(64, 15)
        Me.lblVr0.TabIndex = 9
        Me.lblVr0.Text = "-99.999"
        Me.lblVr0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt0
        '
        Me.lblVt0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt0.Location = New System.Drawing.Point(458, 82)
        Me.lblVt0.Name = "lblVt0"
        Me.lblVt0.Size = New System.Drawing.Size(64, 15)
        Me.lblVt0.TabIndex = 8
        Me.lblVt0.Text = "-99.999"
        Me.lblVt0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS0
        '
        Me.lblS0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS0.Location = New System.Drawing.Point(588, 82)
        Me.lblS0.Name = "lblS0"
        Me.lblS0.Size = New System.Drawing.Size(64, 15)
        Me.lblS0.TabIndex = 10
        Me.lblS0.Text = "-9999.9"
        Me.lblS0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS1
        '
        Me.lblS1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS1.Location = New System.Drawing.Point(588, 114)
        Me.lblS1.Name = "lblS1"
        Me.lblS1.Size = New System.Drawing.Size(64, 15)
        Me.lblS1.TabIndex = 42
        Me.lblS1.Text = "-9999.9"
        Me.lblS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr1
        '
        Me.lblVr1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr1.Location = New System.Drawing.Point(518, 114)
        Me.lblVr1.Name = "lblVr1"
        Me.lblVr1.Size = New System.Drawing.Size(64, 15)
        Me.lblVr1.TabIndex = 41
        Me.lblVr1.Text = "-99.999"
        Me.lblVr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt1
        '
        Me.lblVt1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt1.Location = New System.Drawing.Point(458, 114)
        Me.lblVt1.Name = "lblVt1"
        Me.lblVt1.Size = New System.Drawing.Size(64, 15)
        Me.lblVt1.TabIndex = 40
        Me.lblVt1.Text = "-99.999"
        Me.lblVt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs1
        '
        Me.lblZs1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs1.Location = New System.Drawing.Point(398, 114)
        Me.lblZs1.Name = "lblZs1"
        Me.lblZs1.Size = New System.Drawing.Size(56, 15)
        Me.lblZs1.TabIndex = 39
        Me.lblZs1.Text = "-99.99"
        Me.lblZs1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr1
        '
        Me.lblZr1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr1.Location = New System.Drawing.Point(337, 114)
        Me.lblZr1.Name = "lblZr1"
        Me.lblZr1.Size = New System.Drawing.Size(56, 15)
        Me.lblZr1.TabIndex = 38
        Me.lblZr1.Text = "-99.99"
        Me.lblZr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt1
        '
        Me.LblZt1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt1.Location = New System.Drawing.Point(279, 114)
        Me.LblZt1.Name = "LblZt1"
        Me.LblZt1.Size = New System.Drawing.Size(56, 15)
        Me.LblZt1.TabIndex = 37
        Me.LblZt1.Text = "-99.99"
        Me.LblZt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_1
        '
        Me.lblP_1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_1.Location = New System.Drawing.Point(216, 114)
        Me.lblP_1.Name = "lblP_1"
        Me.lblP_1.Size = New System.Drawing.Size(56, 15)
        Me.lblP_1.TabIndex = 36
        Me.lblP_1.Text = "9999.9"
        Me.lblP_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe1
        '
        Me.lblWe1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe1.Location = New System.Drawing.Point(155, 114)
        Me.lblWe1.Name = "lblWe1"
        Me.lblWe1.Size = New System.Drawing.Size(56, 15)
        Me.lblWe1.TabIndex = 35
        Me.lblWe1.Text = "9999.9"
        Me.lblWe1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP11
        '
        Me.lblP11.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP11.Location = New System.Drawing.Point(93, 114)
        Me.lblP11.Name = "lblP11"
        Me.lblP11.Size = New System.Drawing.Size(56, 15)
        Me.lblP11.TabIndex = 34
        Me.lblP11.Text = "9999.9"
        Me.lblP11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName1
        '
        Me.lblName1.AutoSize = True
        Me.lblName1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName1.Location = New System.Drawing.Point(13, 114)
        Me.lblName1.Name = "lblName1"
        Me.lblName1.Size = New System.Drawing.Size(64, 17)
        Me.lblName1.TabIndex = 33
        Me.lblName1.Text = "1 MB05B"
        '
        'lblS2
        '
        Me.lblS2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS2.Location = New System.Drawing.Point(588, 146)
        Me.lblS2.Name = "lblS2"
        Me.lblS2.Size = New System.Drawing.Size(64, 15)
        Me.lblS2.TabIndex = 52
        Me.lblS2.Text = "-9999.9"
        Me.lblS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr2
        '
        Me.lblVr2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr2.Location = New System.Drawing.Point(518, 146)
        Me.lblVr2.Name = "lblVr2"
        Me.lblVr2.Size = New System.Drawing.Size(64, 15)
        Me.lblVr2.TabIndex = 51
        Me.lblVr2.Text = "-99.999"
        Me.lblVr2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt2
        '
        Me.lblVt2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt2.Location = New System.Drawing.Point(458, 146)
        Me.lblVt2.Name = "lblVt2"
        Me.lblVt2.Size = New System.Drawing.Size(64, 15)
        Me.lblVt2.TabIndex = 50
        Me.lblVt2.Text = "-99.999"
        Me.lblVt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs2
        '
        Me.lblZs2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs2.Location = New System.Drawing.Point(398, 146)
        Me.lblZs2.Name = "lblZs2"
        Me.lblZs2.Size = New System.Drawing.Size(56, 15)
        Me.lblZs2.TabIndex = 49
        Me.lblZs2.Text = "-99.99"
        Me.lblZs2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr2
        '
        Me.lblZr2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr2.Location = New System.Drawing.Point(337, 146)
        Me.lblZr2.Name = "lblZr2"
        Me.lblZr2.Size = New System.Drawing.Size(56, 15)
        Me.lblZr2.TabIndex = 48
        Me.lblZr2.Text = "-99.99"
        Me.lblZr2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt2
        '
        Me.LblZt2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt2.Location = New System.Drawing.Point(279, 146)
        Me.LblZt2.Name = "LblZt2"
        Me.LblZt2.Size = New System.Drawing.Size(56, 15)
        Me.LblZt2.TabIndex = 47
        Me.LblZt2.Text = "-99.99"
        Me.LblZt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_2
        '
        Me.lblP_2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_2.Location = New System.Drawing.Point(216, 146)
        Me.lblP_2.Name = "lblP_2"
        Me.lblP_2.Size = New System.Drawing.Size(56, 15)
        Me.lblP_2.TabIndex = 46
        Me.lblP_2.Text = "9999.9"
        Me.lblP_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe2
        '
        Me.lblWe2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe2.Location = New System.Drawing.Point(155, 146)
        Me.lblWe2.Name = "lblWe2"
        Me.lblWe2.Size = New System.Drawing.Size(56, 15)
        Me.lblWe2.TabIndex = 45
        Me.lblWe2.Text = "9999.9"
        Me.lblWe2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP12
        '
        Me.lblP12.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP12.Location = New System.Drawing.Point(93, 146)
        Me.lblP12.Name = "lblP12"
        Me.lblP12.Size = New System.Drawing.Size(56, 15)
        Me.lblP12.TabIndex = 44
        Me.lblP12.Text = "9999.9"
        Me.lblP12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName2
        '
        Me.lblName2.AutoSize = True
        Me.lblName2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName2.Location = New System.Drawing.Point(13, 146)
        Me.lblName2.Name = "lblName2"
        Me.lblName2.Size = New System.Drawing.Size(64, 17)
        Me.lblName2.TabIndex = 43
        Me.lblName2.Text = "1 MB05B"
        '
        'lblS3
        '
        Me.lblS3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS3.Location = New System.Drawing.Point(588, 178)
        Me.lblS3.Name = "lblS3"
        Me.lblS3.Size = New System.Drawing.Size(64, 15)
        Me.lblS3.TabIndex = 62
        Me.lblS3.Text = "-9999.9"
        Me.lblS3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr3
        '
        Me.lblVr3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr3.Location = New System.Drawing.Point(518, 178)
        Me.lblVr3.Name = "lblVr3"
        Me.lblVr3.Size = New System.Drawing.Size(64, 15)
        Me.lblVr3.TabIndex = 61
        Me.lblVr3.Text = "-99.999"
        Me.lblVr3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt3
        '
        Me.lblVt3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt3.Location = New System.Drawing.Point(458, 178)
        Me.lblVt3.Name = "lblVt3"
        Me.lblVt3.Size = New System.Drawing.Size(64, 15)
        Me.lblVt3.TabIndex = 60
        Me.lblVt3.Text = "-99.999"
        Me.lblVt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs3
        '
        Me.lblZs3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs3.Location = New System.Drawing.Point(398, 178)
        Me.lblZs3.Name = "lblZs3"
        Me.lblZs3.Size = New System.Drawing.Size(56, 15)
        Me.lblZs3.TabIndex = 59
        Me.lblZs3.Text = "-99.99"
        Me.lblZs3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr3
        '
        Me.lblZr3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr3.Location = New System.Drawing.Point(337, 178)
        Me.lblZr3.Name = "lblZr3"
        Me.lblZr3.Size = New System.Drawing.Size(56, 15)
        Me.lblZr3.TabIndex = 58
        Me.lblZr3.Text = "-99.99"
        Me.lblZr3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt3
        '
        Me.LblZt3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt3.Location = New System.Drawing.Point(279, 178)
        Me.LblZt3.Name = "LblZt3"
        Me.LblZt3.Size = New System.Drawing.Size(56, 15)
        Me.LblZt3.TabIndex = 57
        Me.LblZt3.Text = "-99.99"
        Me.LblZt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_3
        '
        Me.lblP_3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_3.Location = New System.Drawing.Point(216, 178)
        Me.lblP_3.Name = "lblP_3"
        Me.lblP_3.Size = New System.Drawing.Size(56, 15)
        Me.lblP_3.TabIndex = 56
        Me.lblP_3.Text = "9999.9"
        Me.lblP_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe3
        '
        Me.lblWe3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe3.Location = New System.Drawing.Point(155, 178)
        Me.lblWe3.Name = "lblWe3"
        Me.lblWe3.Size = New System.Drawing.Size(56, 15)
        Me.lblWe3.TabIndex = 55
        Me.lblWe3.Text = "9999.9"
        Me.lblWe3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP13
        '
        Me.lblP13.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP13.Location = New System.Drawing.Point(93, 178)
        Me.lblP13.Name = "lblP13"
        Me.lblP13.Size = New System.Drawing.Size(56, 15)
        Me.lblP13.TabIndex = 54
        Me.lblP13.Text = "9999.9"
        Me.lblP13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName3
        '
        Me.lblName3.AutoSize = True
        Me.lblName3.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName3.Location = New System.Drawing.Point(13, 178)
        Me.lblName3.Name = "lblName3"
        Me.lblName3.Size = New System.Drawing.Size(64, 17)
        Me.lblName3.TabIndex = 53
        Me.lblName3.Text = "1 MB05B"
        '
        'lblS4
        '
        Me.lblS4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS4.Location = New System.Drawing.Point(588, 210)
        Me.lblS4.Name = "lblS4"
        Me.lblS4.Size = New System.Drawing.Size(64, 15)
        Me.lblS4.TabIndex = 72
        Me.lblS4.Text = "-9999.9"
        Me.lblS4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr4
        '
        Me.lblVr4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr4.Location = New System.Drawing.Point(518, 210)
        Me.lblVr4.Name = "lblVr4"
        Me.lblVr4.Size = New System.Drawing.Size(64, 15)
        Me.lblVr4.TabIndex = 71
        Me.lblVr4.Text = "-99.999"
        Me.lblVr4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt4
        '
        Me.lblVt4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt4.Location = New System.Drawing.Point(458, 210)
        Me.lblVt4.Name = "lblVt4"
        Me.lblVt4.Size = New System.Drawing.Size(64, 15)
        Me.lblVt4.TabIndex = 70
        Me.lblVt4.Text = "-99.999"
        Me.lblVt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs4
        '
        Me.lblZs4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs4.Location = New System.Drawing.Point(398, 210)
        Me.lblZs4.Name = "lblZs4"
        Me.lblZs4.Size = New System.Drawing.Size(56, 15)
        Me.lblZs4.TabIndex = 69
        Me.lblZs4.Text = "-99.99"
        Me.lblZs4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr4
        '
        Me.lblZr4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr4.Location = New System.Drawing.Point(337, 210)
        Me.lblZr4.Name = "lblZr4"
        Me.lblZr4.Size = New System.Drawing.Size(56, 15)
        Me.lblZr4.TabIndex = 68
        Me.lblZr4.Text = "-99.99"
        Me.lblZr4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt4
        '
        Me.LblZt4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt4.Location = New System.Drawing.Point(279, 210)
        Me.LblZt4.Name = "LblZt4"
        Me.LblZt4.Size = New System.Drawing.Size(56, 15)
        Me.LblZt4.TabIndex = 67
        Me.LblZt4.Text = "-99.99"
        Me.LblZt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_4
        '
        Me.lblP_4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_4.Location = New System.Drawing.Point(216, 210)
        Me.lblP_4.Name = "lblP_4"
        Me.lblP_4.Size = New System.Drawing.Size(56, 15)
        Me.lblP_4.TabIndex = 66
        Me.lblP_4.Text = "9999.9"
        Me.lblP_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe4
        '
        Me.lblWe4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe4.Location = New System.Drawing.Point(155, 210)
        Me.lblWe4.Name = "lblWe4"
        Me.lblWe4.Size = New System.Drawing.Size(56, 15)
        Me.lblWe4.TabIndex = 65
        Me.lblWe4.Text = "9999.9"
        Me.lblWe4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP14
        '
        Me.lblP14.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP14.Location = New System.Drawing.Point(93, 210)
        Me.lblP14.Name = "lblP14"
        Me.lblP14.Size = New System.Drawing.Size(56, 15)
        Me.lblP14.TabIndex = 64
        Me.lblP14.Text = "9999.9"
        Me.lblP14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName4
        '
        Me.lblName4.AutoSize = True
        Me.lblName4.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName4.Location = New System.Drawing.Point(13, 210)
        Me.lblName4.Name = "lblName4"
        Me.lblName4.Size = New System.Drawing.Size(64, 17)
        Me.lblName4.TabIndex = 63
        Me.lblName4.Text = "1 MB05B"
        '
        'lblS5
        '
        Me.lblS5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS5.Location = New System.Drawing.Point(588, 242)
        Me.lblS5.Name = "lblS5"
        Me.lblS5.Size = New System.Drawing.Size(64, 15)
        Me.lblS5.TabIndex = 82
        Me.lblS5.Text = "-9999.9"
        Me.lblS5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr5
        '
        Me.lblVr5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr5.Location = New System.Drawing.Point(518, 242)
        Me.lblVr5.Name = "lblVr5"
        Me.lblVr5.Size = New System.Drawing.Size(64, 15)
        Me.lblVr5.TabIndex = 81
        Me.lblVr5.Text = "-99.999"
        Me.lblVr5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt5
        '
        Me.lblVt5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt5.Location = New System.Drawing.Point(458, 242)
        Me.lblVt5.Name = "lblVt5"
        Me.lblVt5.Size = New System.Drawing.Size(64, 15)
        Me.lblVt5.TabIndex = 80
        Me.lblVt5.Text = "-99.999"
        Me.lblVt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs5
        '
        Me.lblZs5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs5.Location = New System.Drawing.Point(398, 242)
        Me.lblZs5.Name = "lblZs5"
        Me.lblZs5.Size = New System.Drawing.Size(56, 15)
        Me.lblZs5.TabIndex = 79
        Me.lblZs5.Text = "-99.99"
        Me.lblZs5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr5
        '
        Me.lblZr5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr5.Location = New System.Drawing.Point(337, 242)
        Me.lblZr5.Name = "lblZr5"
        Me.lblZr5.Size = New System.Drawing.Size(56, 15)
        Me.lblZr5.TabIndex = 78
        Me.lblZr5.Text = "-99.99"
        Me.lblZr5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt5
        '
        Me.LblZt5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt5.Location = New System.Drawing.Point(279, 242)
        Me.LblZt5.Name = "LblZt5"
        Me.LblZt5.Size = New System.Drawing.Size(56, 15)
        Me.LblZt5.TabIndex = 77
        Me.LblZt5.Text = "-99.99"
        Me.LblZt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_5
        '
        Me.lblP_5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_5.Location = New System.Drawing.Point(216, 242)
        Me.lblP_5.Name = "lblP_5"
        Me.lblP_5.Size = New System.Drawing.Size(56, 15)
        Me.lblP_5.TabIndex = 76
        Me.lblP_5.Text = "9999.9"
        Me.lblP_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe5
        '
        Me.lblWe5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe5.Location = New System.Drawing.Point(155, 242)
        Me.lblWe5.Name = "lblWe5"
        Me.lblWe5.Size = New System.Drawing.Size(56, 15)
        Me.lblWe5.TabIndex = 75
        Me.lblWe5.Text = "9999.9"
        Me.lblWe5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP15
        '
        Me.lblP15.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP15.Location = New System.Drawing.Point(93, 242)
        Me.lblP15.Name = "lblP15"
        Me.lblP15.Size = New System.Drawing.Size(56, 15)
        Me.lblP15.TabIndex = 74
        Me.lblP15.Text = "9999.9"
        Me.lblP15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName5
        '
        Me.lblName5.AutoSize = True
        Me.lblName5.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName5.Location = New System.Drawing.Point(13, 242)
        Me.lblName5.Name = "lblName5"
        Me.lblName5.Size = New System.Drawing.Size(64, 17)
        Me.lblName5.TabIndex = 73
        Me.lblName5.Text = "1 MB05B"
        '
        'lblS6
        '
        Me.lblS6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS6.Location = New System.Drawing.Point(588, 274)
        Me.lblS6.Name = "lblS6"
        Me.lblS6.Size = New System.Drawing.Size(64, 15)
        Me.lblS6.TabIndex = 92
        Me.lblS6.Text = "-9999.9"
        Me.lblS6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr6
        '
        Me.lblVr6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr6.Location = New System.Drawing.Point(518, 274)
        Me.lblVr6.Name = "lblVr6"
        Me.lblVr6.Size = New System.Drawing.Size(64, 15)
        Me.lblVr6.TabIndex = 91
        Me.lblVr6.Text = "-99.999"
        Me.lblVr6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt6
        '
        Me.lblVt6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt6.Location = New System.Drawing.Point(458, 274)
        Me.lblVt6.Name = "lblVt6"
        Me.lblVt6.Size = New System.Drawing.Size(64, 15)
        Me.lblVt6.TabIndex = 90
        Me.lblVt6.Text = "-99.999"
        Me.lblVt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs6
        '
        Me.lblZs6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs6.Location = New System.Drawing.Point(398, 274)
        Me.lblZs6.Name = "lblZs6"
        Me.lblZs6.Size = New System.Drawing.Size(56, 15)
        Me.lblZs6.TabIndex = 89
        Me.lblZs6.Text = "-99.99"
        Me.lblZs6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr6
        '
        Me.lblZr6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr6.Location = New System.Drawing.Point(337, 274)
        Me.lblZr6.Name = "lblZr6"
        Me.lblZr6.Size = New System.Drawing.Size(56, 15)
        Me.lblZr6.TabIndex = 88
        Me.lblZr6.Text = "-99.99"
        Me.lblZr6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt6
        '
        Me.LblZt6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt6.Location = New System.Drawing.Point(279, 274)
        Me.LblZt6.Name = "LblZt6"
        Me.LblZt6.Size = New System.Drawing.Size(56, 15)
        Me.LblZt6.TabIndex = 87
        Me.LblZt6.Text = "-99.99"
        Me.LblZt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_6
        '
        Me.lblP_6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_6.Location = New System.Drawing.Point(216, 274)
        Me.lblP_6.Name = "lblP_6"
        Me.lblP_6.Size = New System.Drawing.Size(56, 15)
        Me.lblP_6.TabIndex = 86
        Me.lblP_6.Text = "9999.9"
        Me.lblP_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe6
        '
        Me.lblWe6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe6.Location = New System.Drawing.Point(155, 274)
        Me.lblWe6.Name = "lblWe6"
        Me.lblWe6.Size = New System.Drawing.Size(56, 15)
        Me.lblWe6.TabIndex = 85
        Me.lblWe6.Text = "9999.9"
        Me.lblWe6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP16
        '
        Me.lblP16.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP16.Location = New System.Drawing.Point(93, 274)
        Me.lblP16.Name = "lblP16"
        Me.lblP16.Size = New System.Drawing.Size(56, 15)
        Me.lblP16.TabIndex = 84
        Me.lblP16.Text = "9999.9"
        Me.lblP16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName6
        '
        Me.lblName6.AutoSize = True
        Me.lblName6.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName6.Location = New System.Drawing.Point(13, 274)
        Me.lblName6.Name = "lblName6"
        Me.lblName6.Size = New System.Drawing.Size(64, 17)
        Me.lblName6.TabIndex = 83
        Me.lblName6.Text = "1 MB05B"
        '
        'lblS7
        '
        Me.lblS7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS7.Location = New System.Drawing.Point(588, 306)
        Me.lblS7.Name = "lblS7"
        Me.lblS7.Size = New System.Drawing.Size(64, 15)
        Me.lblS7.TabIndex = 102
        Me.lblS7.Text = "-9999.9"
        Me.lblS7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr7
        '
        Me.lblVr7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr7.Location = New System.Drawing.Point(518, 306)
        Me.lblVr7.Name = "lblVr7"
        Me.lblVr7.Size = New System.Drawing.Size(64, 15)
        Me.lblVr7.TabIndex = 101
        Me.lblVr7.Text = "-99.999"
        Me.lblVr7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt7
        '
        Me.lblVt7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt7.Location = New System.Drawing.Point(458, 306)
        Me.lblVt7.Name = "lblVt7"
        Me.lblVt7.Size = New System.Drawing.Size(64, 15)
        Me.lblVt7.TabIndex = 100
        Me.lblVt7.Text = "-99.999"
        Me.lblVt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs7
        '
        Me.lblZs7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs7.Location = New System.Drawing.Point(398, 306)
        Me.lblZs7.Name = "lblZs7"
        Me.lblZs7.Size = New System.Drawing.Size(56, 15)
        Me.lblZs7.TabIndex = 99
        Me.lblZs7.Text = "-99.99"
        Me.lblZs7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr7
        '
        Me.lblZr7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr7.Location = New System.Drawing.Point(337, 306)
        Me.lblZr7.Name = "lblZr7"
        Me.lblZr7.Size = New System.Drawing.Size(56, 15)
        Me.lblZr7.TabIndex = 98
        Me.lblZr7.Text = "-99.99"
        Me.lblZr7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt7
        '
        Me.LblZt7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt7.Location = New System.Drawing.Point(279, 306)
        Me.LblZt7.Name = "LblZt7"
        Me.LblZt7.Size = New System.Drawing.Size(56, 15)
        Me.LblZt7.TabIndex = 97
        Me.LblZt7.Text = "-99.99"
        Me.LblZt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_7
        '
        Me.lblP_7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_7.Location = New System.Drawing.Point(216, 306)
        Me.lblP_7.Name = "lblP_7"
        Me.lblP_7.Size = New System.Drawing.Size(56, 15)
        Me.lblP_7.TabIndex = 96
        Me.lblP_7.Text = "9999.9"
        Me.lblP_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe7
        '
        Me.lblWe7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe7.Location = New System.Drawing.Point(155, 306)
        Me.lblWe7.Name = "lblWe7"
        Me.lblWe7.Size = New System.Drawing.Size(56, 15)
        Me.lblWe7.TabIndex = 95
        Me.lblWe7.Text = "9999.9"
        Me.lblWe7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP17
        '
        Me.lblP17.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP17.Location = New System.Drawing.Point(93, 306)
        Me.lblP17.Name = "lblP17"
        Me.lblP17.Size = New System.Drawing.Size(56, 15)
        Me.lblP17.TabIndex = 94
        Me.lblP17.Text = "9999.9"
        Me.lblP17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName7
        '
        Me.lblName7.AutoSize = True
        Me.lblName7.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName7.Location = New System.Drawing.Point(13, 306)
        Me.lblName7.Name = "lblName7"
        Me.lblName7.Size = New System.Drawing.Size(64, 17)
        Me.lblName7.TabIndex = 93
        Me.lblName7.Text = "1 MB05B"
        '
        'lblS8
        '
        Me.lblS8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblS8.Location = New System.Drawing.Point(588, 338)
        Me.lblS8.Name = "lblS8"
        Me.lblS8.Size = New System.Drawing.Size(64, 15)
        Me.lblS8.TabIndex = 112
        Me.lblS8.Text = "-9999.9"
        Me.lblS8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVr8
        '
        Me.lblVr8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVr8.Location = New System.Drawing.Point(518, 338)
        Me.lblVr8.Name = "lblVr8"
        Me.lblVr8.Size = New System.Drawing.Size(64, 15)
        Me.lblVr8.TabIndex = 111
        Me.lblVr8.Text = "-99.999"
        Me.lblVr8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVt8
        '
        Me.lblVt8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblVt8.Location = New System.Drawing.Point(458, 338)
        Me.lblVt8.Name = "lblVt8"
        Me.lblVt8.Size = New System.Drawing.Size(64, 15)
        Me.lblVt8.TabIndex = 110
        Me.lblVt8.Text = "-99.999"
        Me.lblVt8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZs8
        '
        Me.lblZs8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZs8.Location = New System.Drawing.Point(398, 338)
        Me.lblZs8.Name = "lblZs8"
        Me.lblZs8.Size = New System.Drawing.Size(56, 15)
        Me.lblZs8.TabIndex = 109
        Me.lblZs8.Text = "-99.99"
        Me.lblZs8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZr8
        '
        Me.lblZr8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblZr8.Location = New System.Drawing.Point(337, 338)
        Me.lblZr8.Name = "lblZr8"
        Me.lblZr8.Size = New System.Drawing.Size(56, 15)
        Me.lblZr8.TabIndex = 108
        Me.lblZr8.Text = "-99.99"
        Me.lblZr8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblZt8
        '
        Me.LblZt8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.LblZt8.Location = New System.Drawing.Point(279, 338)
        Me.LblZt8.Name = "LblZt8"
        Me.LblZt8.Size = New System.Drawing.Size(56, 15)
        Me.LblZt8.TabIndex = 107
        Me.LblZt8.Text = "-99.99"
        Me.LblZt8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP_8
        '
        Me.lblP_8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP_8.Location = New System.Drawing.Point(216, 338)
        Me.lblP_8.Name = "lblP_8"
        Me.lblP_8.Size = New System.Drawing.Size(56, 15)
        Me.lblP_8.TabIndex = 106
        Me.lblP_8.Text = "9999.9"
        Me.lblP_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWe8
        '
        Me.lblWe8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblWe8.Location = New System.Drawing.Point(155, 338)
        Me.lblWe8.Name = "lblWe8"
        Me.lblWe8.Size = New System.Drawing.Size(56, 15)
        Me.lblWe8.TabIndex = 105
        Me.lblWe8.Text = "9999.9"
        Me.lblWe8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblP18
        '
        Me.lblP18.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblP18.Location = New System.Drawing.Point(93, 338)
        Me.lblP18.Name = "lblP18"
        Me.lblP18.Size = New System.Drawing.Size(56, 15)
        Me.lblP18.TabIndex = 104
        Me.lblP18.Text = "9999.9"
        Me.lblP18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblName8
        '
        Me.lblName8.AutoSize = True
        Me.lblName8.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblName8.Location = New System.Drawing.Point(13, 338)
        Me.lblName8.Name = "lblName8"
        Me.lblName8.Size = New System.Drawing.Size(64, 17)
        Me.lblName8.TabIndex = 103
        Me.lblName8.Text = "1 MB05B"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Label113.Location = New System.Drawing.Point(8, 374)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(189, 15)
        Me.Label113.TabIndex = 113
        Me.Label113.Text = "Tolerance (Absolute value)"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(280, 370)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(169, 15)
        Me.Label33.TabIndex = 114
        Me.Label33.Text = "Zs< 0.65 or 0.7 or 0.8"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(463, 370)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(114, 15)
        Me.Label34.TabIndex = 115
        Me.Label34.Text = "Vr< 0.260"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Label35.Location = New System.Drawing.Point(588, 370)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 15)
        Me.Label35.TabIndex = 116
        Me.Label35.Text = "6< S <80"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdReturn
        '
        Me.cmdReturn.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cmdReturn.Location = New System.Drawing.Point(525, 407)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.Size = New System.Drawing.Size(109, 32)
        Me.cmdReturn.TabIndex = 117
        Me.cmdReturn.Text = "Return"
        Me.cmdReturn.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cmdPrint.Location = New System.Drawing.Point(389, 407)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(109, 32)
        Me.cmdPrint.TabIndex = 118
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label31.Location = New System.Drawing.Point(592, 49)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 15)
        Me.Label31.TabIndex = 140
        Me.Label31.Text = "[times]"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label32.Location = New System.Drawing.Point(593, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 15)
        Me.Label32.TabIndex = 139
        Me.Label32.Text = "S"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani2
        '
        Me.lblTani2.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblTani2.Location = New System.Drawing.Point(216, 49)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(55, 15)
        Me.lblTani2.TabIndex = 138
        Me.lblTani2.Text = "[kgf]"
        Me.lblTani2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani1
        '
        Me.lblTani1.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblTani1.Location = New System.Drawing.Point(154, 49)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(55, 15)
        Me.lblTani1.TabIndex = 137
        Me.lblTani1.Text = "[kgf]"
        Me.lblTani1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTani0
        '
        Me.lblTani0.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.lblTani0.Location = New System.Drawing.Point(93, 49)
        Me.lblTani0.Name = "lblTani0"
        Me.lblTani0.Size = New System.Drawing.Size(55, 15)
        Me.lblTani0.TabIndex = 136
        Me.lblTani0.Text = "[kgf]"
        Me.lblTani0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label24.Location = New System.Drawing.Point(523, 49)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 15)
        Me.Label24.TabIndex = 135
        Me.Label24.Text = "[V]"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label25.Location = New System.Drawing.Point(462, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 15)
        Me.Label25.TabIndex = 134
        Me.Label25.Text = "[V]"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label26.Location = New System.Drawing.Point(523, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 15)
        Me.Label26.TabIndex = 133
        Me.Label26.Text = "Vr"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(462, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 15)
        Me.Label27.TabIndex = 132
        Me.Label27.Text = "Vt"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label21.Location = New System.Drawing.Point(399, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(55, 15)
        Me.Label21.TabIndex = 131
        Me.Label21.Text = "[mm]"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(338, 49)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 15)
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "[mm]"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(277, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(55, 15)
        Me.Label23.TabIndex = 129
        Me.Label23.Text = "[mm]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(399, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 15)
        Me.Label18.TabIndex = 128
        Me.Label18.Text = "Zs"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(338, 32)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 15)
        Me.Label19.TabIndex = 127
        Me.Label19.Text = "Zr"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(277, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(55, 15)
        Me.Label20.TabIndex = 126
        Me.Label20.Text = "Zt"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(593, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 15)
        Me.Label17.TabIndex = 125
        Me.Label17.Text = "Gain"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label16.Location = New System.Drawing.Point(461, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(116, 15)
        Me.Label16.TabIndex = 124
        Me.Label16.Text = "Sensor output"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(281, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 15)
        Me.Label15.TabIndex = 123
        Me.Label15.Text = "Stopper displacement"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(217, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 15)
        Me.Label12.TabIndex = 122
        Me.Label12.Text = "P"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(155, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 15)
        Me.Label13.TabIndex = 121
        Me.Label13.Text = "We"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label14.Location = New System.Drawing.Point(94, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 15)
        Me.Label14.TabIndex = 120
        Me.Label14.Text = "P1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Courier New", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(94, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(173, 15)
        Me.Label11.TabIndex = 119
        Me.Label11.Text = "Transmitted load"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmResult1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(662, 444)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.lblTani2)
        Me.Controls.Add(Me.lblTani1)
        Me.Controls.Add(Me.lblTani0)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.lblS8)
        Me.Controls.Add(Me.lblVr8)
        Me.Controls.Add(Me.lblVt8)
        Me.Controls.Add(Me.lblZs8)
        Me.Controls.Add(Me.lblZr8)
        Me.Controls.Add(Me.LblZt8)
        Me.Controls.Add(Me.lblP_8)
        Me.Controls.Add(Me.lblWe8)
        Me.Controls.Add(Me.lblP18)
        Me.Controls.Add(Me.lblName8)
        Me.Controls.Add(Me.lblS7)
        Me.Controls.Add(Me.lblVr7)
        Me.Controls.Add(Me.lblVt7)
        Me.Controls.Add(Me.lblZs7)
        Me.Controls.Add(Me.lblZr7)
        Me.Controls.Add(Me.LblZt7)
        Me.Controls.Add(Me.lblP_7)
        Me.Controls.Add(Me.lblWe7)
        Me.Controls.Add(Me.lblP17)
        Me.Controls.Add(Me.lblName7)
        Me.Controls.Add(Me.lblS6)
        Me.Controls.Add(Me.lblVr6)
        Me.Controls.Add(Me.lblVt6)
        Me.Controls.Add(Me.lblZs6)
        Me.Controls.Add(Me.lblZr6)
        Me.Controls.Add(Me.LblZt6)
        Me.Controls.Add(Me.lblP_6)
        Me.Controls.Add(Me.lblWe6)
        Me.Controls.Add(Me.lblP16)
        Me.Controls.Add(Me.lblName6)
        Me.Controls.Add(Me.lblS5)
        Me.Controls.Add(Me.lblVr5)
        Me.Controls.Add(Me.lblVt5)
        Me.Controls.Add(Me.lblZs5)
        Me.Controls.Add(Me.lblZr5)
        Me.Controls.Add(Me.LblZt5)
        Me.Controls.Add(Me.lblP_5)
        Me.Controls.Add(Me.lblWe5)
        Me.Controls.Add(Me.lblP15)
        Me.Controls.Add(Me.lblName5)
        Me.Controls.Add(Me.lblS4)
        Me.Controls.Add(Me.lblVr4)
        Me.Controls.Add(Me.lblVt4)
        Me.Controls.Add(Me.lblZs4)
        Me.Controls.Add(Me.lblZr4)
        Me.Controls.Add(Me.LblZt4)
        Me.Controls.Add(Me.lblP_4)
        Me.Controls.Add(Me.lblWe4)
        Me.Controls.Add(Me.lblP14)
        Me.Controls.Add(Me.lblName4)
        Me.Controls.Add(Me.lblS3)
        Me.Controls.Add(Me.lblVr3)
        Me.Controls.Add(Me.lblVt3)
        Me.Controls.Add(Me.lblZs3)
        Me.Controls.Add(Me.lblZr3)
        Me.Controls.Add(Me.LblZt3)
        Me.Controls.Add(Me.lblP_3)
        Me.Controls.Add(Me.lblWe3)
        Me.Controls.Add(Me.lblP13)
        Me.Controls.Add(Me.lblName3)
        Me.Controls.Add(Me.lblS2)
        Me.Controls.Add(Me.lblVr2)
        Me.Controls.Add(Me.lblVt2)
        Me.Controls.Add(Me.lblZs2)
        Me.Controls.Add(Me.lblZr2)
        Me.Controls.Add(Me.LblZt2)
        Me.Controls.Add(Me.lblP_2)
        Me.Controls.Add(Me.lblWe2)
        Me.Controls.Add(Me.lblP12)
        Me.Controls.Add(Me.lblName2)
        Me.Controls.Add(Me.lblS1)
        Me.Controls.Add(Me.lblVr1)
        Me.Controls.Add(Me.lblVt1)
        Me.Controls.Add(Me.lblZs1)
        Me.Controls.Add(Me.lblZr1)
        Me.Controls.Add(Me.LblZt1)
        Me.Controls.Add(Me.lblP_1)
        Me.Controls.Add(Me.lblWe1)
        Me.Controls.Add(Me.lblP11)
        Me.Controls.Add(Me.lblName1)
        Me.Controls.Add(Me.lblS0)
        Me.Controls.Add(Me.lblVr0)
        Me.Controls.Add(Me.lblVt0)
        Me.Controls.Add(Me.lblZs0)
        Me.Controls.Add(Me.lblZr0)
        Me.Controls.Add(Me.LblZt0)
        Me.Controls.Add(Me.lblP_0)
        Me.Controls.Add(Me.lblWe0)
        Me.Controls.Add(Me.lblP10)
        Me.Controls.Add(Me.lblName0)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmResult1"
        Me.Text = "Selection result 1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lblName0 As System.Windows.Forms.Label
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents rect_shp8 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp7 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents rect_shp0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lblP10 As System.Windows.Forms.Label
    Friend WithEvents lblWe0 As System.Windows.Forms.Label
    Friend WithEvents lblP_0 As System.Windows.Forms.Label
    Friend WithEvents lblZs0 As System.Windows.Forms.Label
    Friend WithEvents lblZr0 As System.Windows.Forms.Label
    Friend WithEvents LblZt0 As System.Windows.Forms.Label
    Friend WithEvents lblVr0 As System.Windows.Forms.Label
    Friend WithEvents lblVt0 As System.Windows.Forms.Label
    Friend WithEvents lblS0 As System.Windows.Forms.Label
    Friend WithEvents lblS1 As System.Windows.Forms.Label
    Friend WithEvents lblVr1 As System.Windows.Forms.Label
    Friend WithEvents lblVt1 As System.Windows.Forms.Label
    Friend WithEvents lblZs1 As System.Windows.Forms.Label
    Friend WithEvents lblZr1 As System.Windows.Forms.Label
    Friend WithEvents LblZt1 As System.Windows.Forms.Label
    Friend WithEvents lblWe1 As System.Windows.Forms.Label
    Friend WithEvents lblP11 As System.Windows.Forms.Label
    Friend WithEvents lblName1 As System.Windows.Forms.Label
    Friend WithEvents lblS2 As System.Windows.Forms.Label
    Friend WithEvents lblVr2 As System.Windows.Forms.Label
    Friend WithEvents lblVt2 As System.Windows.Forms.Label
    Friend WithEvents lblZs2 As System.Windows.Forms.Label
    Friend WithEvents lblZr2 As System.Windows.Forms.Label
    Friend WithEvents LblZt2 As System.Windows.Forms.Label
    Friend WithEvents lblP_2 As System.Windows.Forms.Label
    Friend WithEvents lblWe2 As System.Windows.Forms.Label
    Friend WithEvents lblP12 As System.Windows.Forms.Label
    Friend WithEvents lblName2 As System.Windows.Forms.Label
    Friend WithEvents lblS3 As System.Windows.Forms.Label
    Friend WithEvents lblVr3 As System.Windows.Forms.Label
    Friend WithEvents lblVt3 As System.Windows.Forms.Label
    Friend WithEvents lblZs3 As System.Windows.Forms.Label
    Friend WithEvents lblZr3 As System.Windows.Forms.Label
    Friend WithEvents LblZt3 As System.Windows.Forms.Label
    Friend WithEvents lblP_3 As System.Windows.Forms.Label
    Friend WithEvents lblWe3 As System.Windows.Forms.Label
    Friend WithEvents lblP13 As System.Windows.Forms.Label
    Friend WithEvents lblName3 As System.Windows.Forms.Label
    Friend WithEvents lblS4 As System.Windows.Forms.Label
    Friend WithEvents lblVr4 As System.Windows.Forms.Label
    Friend WithEvents lblVt4 As System.Windows.Forms.Label
    Friend WithEvents lblZs4 As System.Windows.Forms.Label
    Friend WithEvents lblZr4 As System.Windows.Forms.Label
    Friend WithEvents LblZt4 As System.Windows.Forms.Label
    Friend WithEvents lblP_4 As System.Windows.Forms.Label
    Friend WithEvents lblWe4 As System.Windows.Forms.Label
    Friend WithEvents lblP14 As System.Windows.Forms.Label
    Friend WithEvents lblName4 As System.Windows.Forms.Label
    Friend WithEvents lblS5 As System.Windows.Forms.Label
    Friend WithEvents lblVr5 As System.Windows.Forms.Label
    Friend WithEvents lblVt5 As System.Windows.Forms.Label
    Friend WithEvents lblZs5 As System.Windows.Forms.Label
    Friend WithEvents lblZr5 As System.Windows.Forms.Label
    Friend WithEvents LblZt5 As System.Windows.Forms.Label
    Friend WithEvents lblP_5 As System.Windows.Forms.Label
    Friend WithEvents lblWe5 As System.Windows.Forms.Label
    Friend WithEvents lblP15 As System.Windows.Forms.Label
    Friend WithEvents lblName5 As System.Windows.Forms.Label
    Friend WithEvents lblS6 As System.Windows.Forms.Label
    Friend WithEvents lblVr6 As System.Windows.Forms.Label
    Friend WithEvents lblVt6 As System.Windows.Forms.Label
    Friend WithEvents lblZs6 As System.Windows.Forms.Label
    Friend WithEvents lblZr6 As System.Windows.Forms.Label
    Friend WithEvents LblZt6 As System.Windows.Forms.Label
    Friend WithEvents lblP_6 As System.Windows.Forms.Label
    Friend WithEvents lblWe6 As System.Windows.Forms.Label
    Friend WithEvents lblP16 As System.Windows.Forms.Label
    Friend WithEvents lblName6 As System.Windows.Forms.Label
    Friend WithEvents lblS7 As System.Windows.Forms.Label
    Friend WithEvents lblVr7 As System.Windows.Forms.Label
    Friend WithEvents lblVt7 As System.Windows.Forms.Label
    Friend WithEvents lblZs7 As System.Windows.Forms.Label
    Friend WithEvents lblZr7 As System.Windows.Forms.Label
    Friend WithEvents LblZt7 As System.Windows.Forms.Label
    Friend WithEvents lblP_7 As System.Windows.Forms.Label
    Friend WithEvents lblWe7 As System.Windows.Forms.Label
    Friend WithEvents lblP17 As System.Windows.Forms.Label
    Friend WithEvents lblName7 As System.Windows.Forms.Label
    Friend WithEvents lblS8 As System.Windows.Forms.Label
    Friend WithEvents lblVr8 As System.Windows.Forms.Label
    Friend WithEvents lblVt8 As System.Windows.Forms.Label
    Friend WithEvents lblZs8 As System.Windows.Forms.Label
    Friend WithEvents lblZr8 As System.Windows.Forms.Label
    Friend WithEvents LblZt8 As System.Windows.Forms.Label
    Friend WithEvents lblP_8 As System.Windows.Forms.Label
    Friend WithEvents lblWe8 As System.Windows.Forms.Label
    Friend WithEvents lblP18 As System.Windows.Forms.Label
    Friend WithEvents lblName8 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmdReturn As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents lblP_1 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents lblTani0 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cToolTip As System.Windows.Forms.ToolTip
End Class
