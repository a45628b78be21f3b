' Renders a sensor selection report onto a VB6-compatible Printer object. PrtResult1 draws the
' entered conditions and a per-sensor result grid, PrtResult2 draws a second grid of derived
' values, and PrtImage draws an installation sketch turned by the entered angles. All three read
' shared state rather than parameters: text from controls on frmInput, the g_InData record, the
' per-sensor arrays such as g_Ft, g_F1 and g_PB, and flags such as g_Type and g_Tani, which the
' caller must fill beforehand. The two table pages work in character units and place every text at
' an absolute CurrentX/CurrentY, while PrtImage switches to millimetres and moves the scale
' origin. None of the three starts or ends a page or document, so page breaks and EndDoc belong to
' the caller, and any runtime error jumps to a handler that shows a message and abandons the rest
' of that drawing.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Module modPrint

	''' <summary>
	''' Draws the first result page from top to bottom: the header with title and rule, the
	''' customer/order/manager/date/charge block, the left-half list of entered conditions, then the
	''' boxed result grid from y 34 and a footnote with limits. Positions are character cells
	''' (ScaleMode 4), so the usable width runs from 10 to ScaleWidth-10. Print advances CurrentY by
	''' one line and Write leaves it unchanged, and the rules drawn under printed rows rely on that
	''' difference.
	''' </summary>
	Public Sub PrtResult1(ByRef ap_printer As Printer)
		Dim i As Integer
		Dim RetStr, StrTmp As String
		Dim LRM, LR1, RM1 As Integer
		Dim LabelWidth As Double
		Dim Value2 As Double
        Dim RowCnt As Integer
        Dim Yst As Double
        Dim Rot As Integer

        ' Any error inside the With block jumps to the handler at the end, which only shows a
        ' message; whatever was already drawn on the page stays there.
        On Error GoTo PrtResult1_error

        With ap_printer
            .ScaleMode = 4      ' Characters

            ' LRM is the margin in character cells on both sides, and every grid x below is an
            ' offset from it; for example, the grid box spans LRM to LRM+80.
            LRM = 10            'Left and Right Margin

            '----------------------------------------------------------------
            '   Printing Title
            '----------------------------------------------------------------
            .FontName = My.Resources.res_print_font
            .FontSize = 16
            .DrawStyle = 0
            .FontBold = True

            RetStr = My.Resources.res_print_001    ''Result Print 20161209
            ' Centring subtracts half the text width from the page centre, e.g. ScaleWidth 100 and
            ' a title 24 cells wide give CurrentX 38.
            LabelWidth = .TextWidth(RetStr) / 2
            .CurrentX = .ScaleWidth / 2 - LabelWidth
            .CurrentY = 2
            ' Print ends the line, so CurrentY now sits one 16-point line lower and the rule drawn
            ' next lies under the title.
            .Print(RetStr)

            .FontBold = False
            LR1 = LRM
            RM1 = .ScaleWidth - LRM
            .DrawWidth = 4
            ' LR1 and RM1 hold a rule's start and end x; they are reassigned section by section
            ' below, so treat them as scratch values rather than settings.
            .Line(LR1, .CurrentY, RM1, .CurrentY)

            .FontSize = 9
            ' The small header lines at y 1 and 2 are written after the title rule because that
            ' rule reads the CurrentY left by the title's Print; writing them earlier would move
            ' the rule.
            .CurrentX = LRM + My.Resources.res_print_offset_001   ''20161209
            .CurrentY = 1
            .Print(My.Resources.res_print_002)      ''20161209

            .FontSize = 9
            .CurrentX = LRM + My.Resources.res_print_offset_001   ''20161209
            .CurrentY = 2
            .Print(APP_VER)


            '----------------------------------------------------------------
            '   Printing Calculation Title
            '----------------------------------------------------------------

            RetStr = My.Resources.res_print_003    ''Result Print 20161209

            ' Customer Name = 1
            .FontBold = False

            .FontSize = My.Resources.res_print_font_size_customer    '' 20161209
            .CurrentX = LRM
            .CurrentY = 5
            ' Write keeps the cursor on the same line so the customer value can follow the label;
            ' the bold switched on next stays on for the rest of this block.
            .Write(RetStr, SPC(2))

            ' Header values are read straight from the frmInput text boxes at print time, not from
            ' g_InData.
            StrTmp = frmInput.txtFNmame.Text

            .FontBold = True

            .FontSize = My.Resources.res_print_font_size_customer  '' 20161209
            .Write(StrTmp)

            ' Order No = 3
            RetStr = My.Resources.res_print_005     ''' Result Print 20161209
            StrTmp = frmInput.txtOrderNo.Text
            ' Right-aligns label plus value against the right margin: x = ScaleWidth - 10 - both
            ' widths - 2, measured in the current bold font, e.g. 100 - 10 - 8 - 6 - 2 = 74.
            .CurrentX = .ScaleWidth - LRM - .TextWidth(RetStr) - .TextWidth(StrTmp) - 2
            .Print(RetStr, SPC(1), StrTmp)

            ' Drawn at the CurrentY left by the Print above, i.e. on the line just below the
            ' customer row.
            .Line(LR1, .CurrentY, RM1, .CurrentY)

            ' Manager Name = 2
            RetStr = My.Resources.res_print_006    ''' Result Print 20161209
            StrTmp = frmInput.txtMName.Text
            .CurrentX = LRM
            .CurrentY = 8
            .Write(RetStr, SPC(2), StrTmp)

            ' Date = 4
            RetStr = My.Resources.res_print_007      ''' Result Print 20161209
            StrTmp = frmInput.txtDate.Text
            ' Places the date label so that its right edge meets the page centre, with the value
            ' following to its right.
            .CurrentX = .ScaleWidth / 2 - .TextWidth(RetStr)
            .Write(RetStr, SPC(2), StrTmp)

            ' Charge Name = 5
            RetStr = My.Resources.res_print_008   ''' Result Print 20161209
            StrTmp = frmInput.txtName.Text

            ' The +3 covers the two spaces from SPC(2) plus one cell of slack, so the value ends
            ' just inside the right margin.
            LabelWidth = .TextWidth(RetStr) + .TextWidth(StrTmp) + 3
            .CurrentX = .ScaleWidth - LabelWidth - LRM
            .Print(RetStr, SPC(2), StrTmp)

            .Line(LR1, .CurrentY, RM1, .CurrentY)

            ' Sensor model No = 6
            RetStr = My.Resources.res_print_009     ' .Sensor Data
            ' Section heading row at y 10: the first text starts at the margin and the second at
            ' the page centre.
            .CurrentX = LRM
            .CurrentY = 10
            .Write(RetStr)

            RetStr = My.Resources.res_print_010      ''' Result Print 20161209
            .CurrentX = .ScaleWidth / 2
            .Print(RetStr)

            RM1 = .ScaleWidth / 2 - 5
            ' Rot is the gap in cells between the page centre and the right edge of the values in
            ' the condition list; every value below is right-aligned to ScaleWidth/2 - Rot.
            Rot = 3
            .FontSize = My.Resources.res_print_font_size_type

            LR1 = LRM
            RM1 = .ScaleWidth / 2 - Rot
            .DrawWidth = 1

            ' Sensor Type = 9
            LR1 = LRM
            ' The frame caption serves as the row label, and g_Type chooses the value text.
            RetStr = frmInput.frType.Text

            ' Only g_Type 0, 1 and 2 assign StrTmp here; with any other value StrTmp still holds
            ' the charge name read above.
            Select Case g_Type
                Case 0                  ''20140403 FR750-2
                    StrTmp = My.Resources.res_print_011   ''Result Print 20161209
                Case 1                  ''20140403 fr950-3
                    StrTmp = My.Resources.res_print_012  ''Result Print 20161209
                    '' 20150817 start
                Case 2                  ''20170804 FR800L-4
                    StrTmp = My.Resources.res_print_053   ''' Result Print 20161209
                    '' 20150817 end
            End Select


            .CurrentX = LRM
            .CurrentY = 12
            .Write(RetStr)

            ' Right alignment: x is the centre minus the text's own width minus Rot, so a longer
            ' text starts further left and all texts end at the same column.
            .CurrentX = .ScaleWidth / 2 - .TextWidth(StrTmp) - Rot
            .Print(StrTmp)

            .Line(LR1, .CurrentY, RM1, .CurrentY)

            ' Element Full form
            RetStr = frmInput.frFurclum.Text
            ' Only the first option button is tested, so the second text prints whenever that
            ' button is not checked, including when neither button is checked.
            If frmInput.opFulcrum(0).Checked = True Then
                StrTmp = My.Resources.res_print_013     ''' Result Print 20161209
            Else
                StrTmp = My.Resources.res_print_014  ''' Result Print 20161209
            End If
            .CurrentX = LRM
            ' The extra half cell after Print's line feed spaces each condition row, so the rule
            ' under the previous row does not touch the next text.
            .CurrentY = .CurrentY + 0.5
            .Write(RetStr)
            .CurrentX = .ScaleWidth / 2 - .TextWidth(StrTmp) - Rot
            .Print(StrTmp)
            .Line(LR1, .CurrentY, RM1, .CurrentY)

            ' Element Input section
            For i = 0 To 9
                .CurrentX = LRM
                .CurrentY = .CurrentY + 0.5
                .Write(frmInput.lblTitle(i).Text)

                RetStr = frmInput.txtInput(i).Text
                StrTmp = frmInput.lblTani(i).Text
                ' The value's right edge is 12 cells left of centre and the unit's right edge is
                ' Rot cells left of centre, so each row reads label, value, unit within the left
                ' half.
                .CurrentX = .ScaleWidth / 2 - .TextWidth(RetStr) - 12
                .Write(RetStr)
                .CurrentX = .ScaleWidth / 2 - .TextWidth(StrTmp) - Rot
                .Print(StrTmp)
                LR1 = LRM
                RM1 = .ScaleWidth / 2 - Rot
                .Line(LR1, .CurrentY, RM1, .CurrentY)
            Next i

            ' Element Method
            RetStr = frmInput.frMethod1.Text
            ' Values 0 to 3 each pick their own text; any other value, including a negative one,
            ' falls to the last resource.
            If g_InData.method = 0 Then
                StrTmp = My.Resources.res_print_015    ''' Result Print 20161209
            ElseIf g_InData.method = 1 Then
                StrTmp = My.Resources.res_print_016    ''' Result Print 20161209
            ElseIf g_InData.method = 2 Then
                StrTmp = My.Resources.res_print_017    ''' Result Print 20161209
            ElseIf g_InData.method = 3 Then
                StrTmp = My.Resources.res_print_018  ''' Result print 20161209
            Else
                StrTmp = My.Resources.res_print_019
            End If
            .CurrentX = LRM
            .CurrentY = .CurrentY + 0.5
            .Write(RetStr)
            .CurrentX = .ScaleWidth / 2 - .TextWidth(StrTmp) - Rot
            .Print(StrTmp)
            LR1 = LRM
            RM1 = .ScaleWidth / 2 - Rot
            .Line(LR1, .CurrentY, RM1, .CurrentY)

            ' Element Controller
            RetStr = frmInput.frController.Text
            ' Only the value 1 selects the second option's caption; every other value prints the
            ' first.
            If g_InData.controller = 1 Then
                StrTmp = frmInput.opController(1).Text
            Else
                StrTmp = frmInput.opController(0).Text
            End If
            .CurrentX = LRM
            .CurrentY = .CurrentY + 0.5
            .Write(RetStr)
            .CurrentX = .ScaleWidth / 2 - .TextWidth(StrTmp) - Rot
            .Print(StrTmp)
            LR1 = LRM
            RM1 = .ScaleWidth / 2 - Rot
            .Line(LR1, .CurrentY, RM1, .CurrentY)

            '----------------------------------------------------------------
            '   Printing Value
            '----------------------------------------------------------------
            .FontSize = 16
            .FontBold = True

            '----------------------------------------------------------------
            '   Printing Title 3：Sensor Selection Result 
            '----------------------------------------------------------------

            .CurrentY = 34
            ' The title is placed at a fixed y of 34 rather than following CurrentY, so the grid's
            ' position does not depend on where the condition list ended.
            RetStr = My.Resources.res_print_020       ''Result Print 20161209
            LabelWidth = .TextWidth(RetStr) / 2
            .CurrentX = .ScaleWidth / 2 - LabelWidth
            .Write(RetStr)
            '----------------------------------------------------------------
            '   return line and print the line
            '----------------------------------------------------------------
            .CurrentX = LRM
            ' Write did not advance CurrentY, so adding half the title height puts the rule
            ' through the middle of the title line. The two segments stop 2 cells short of the
            ' text on each side, e.g. centre 50 and half-width 8 leave a gap from 40 to 60.
            .CurrentY = .CurrentY + (.TextHeight(RetStr) / 2)
            .DrawWidth = 6
            .Line(.CurrentX, .CurrentY, .ScaleWidth / 2 - LabelWidth - 2, .CurrentY)
            .Line(.ScaleWidth / 2 + LabelWidth + 2, .CurrentY, .ScaleWidth - LRM, .CurrentY)

            '----------------------------------------------------------------
            '   Printing Selected Sensor
            '----------------------------------------------------------------
            .DrawWidth = 4
            ' Yst is the bottom of the grid box: 59.5 normally, and two cells higher when g_Type
            ' is 2 because that type has one row fewer.
            Yst = 59.5
            If g_Type = 2 Then Yst = Yst - 2
            ' The trailing 0 and True make Line draw a black rectangle from (LRM, 36.5) to
            ' (LRM+80, Yst) instead of a diagonal.
            .Line(LRM, 36.5, LRM + 80, Yst, 0, True)

            ' Thick dividers at 10, 34, 55 and 71 split the box into column groups and run from
            ' the top. The thin ones at 18, 26, 41, 48 and 63 start at 38.5, below the
            ' group-heading row. Data is written one cell right of each divider, e.g. Ft at LRM+11
            ' inside the 10 to 18 cell.
            .DrawWidth = 2
            .Line(LRM + 10, 36.5, LRM + 10, Yst)
            .Line(LRM + 34, 36.5, LRM + 34, Yst)

            .Line(LRM + 55, 36.5, LRM + 55, Yst)
            .Line(LRM + 71, 36.5, LRM + 71, Yst)

            .DrawWidth = 1
            .Line(LRM + 18, 38.5, LRM + 18, Yst)
            .Line(LRM + 26, 38.5, LRM + 26, Yst)

            .Line(LRM + 41, 38.5, LRM + 41, Yst)
            .Line(LRM + 48, 38.5, LRM + 48, Yst)

            .Line(LRM + 63, 38.5, LRM + 63, Yst)

            .DrawWidth = 2
            ' Separates the group headings at y 37 from the sub-headings and units at y 39 and 40;
            ' it starts at LRM+10, so the name column stays one tall cell.
            .Line(LRM + 10, 38.5, LRM + 80, 38.5)

            '**** 20160622
            'Yst なので row の数
            'sensor data のrow の数
            RowCnt = 8
            ' Row rules sit at 41.5 + 2i for i = 0 to RowCnt. With RowCnt 8 that gives nine rules
            ' from 41.5 to 57.5, and with 7 it gives eight rules up to 55.5; in both cases the box
            ' edge at Yst closes the last row.
            If g_Type = 2 Then RowCnt = 7
            For i = 0 To RowCnt
                .Line(LRM, 41.5 + i * 2, LRM + 80, 41.5 + i * 2)
            Next i

            .FontSize = My.Resources.res_print_font_size_title      ''20161209
            .FontBold = False
            .CurrentY = 37
            ' Header x positions come from resources rather than constants, so each text can be
            ' placed to suit its own width; like the grid coordinates, they are added to LRM.
            .CurrentX = LRM + My.Resources.res_print_offset_002   ''20161209
            .Write(My.Resources.res_print_021)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_003   ''20161209
            .Write(My.Resources.res_print_022)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_004   ''20161209
            .Write(My.Resources.res_print_023)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_005   ''20161209
            .Write(My.Resources.res_print_024)      ''Result Print 20161209

            .CurrentY = 39
            .CurrentX = LRM + My.Resources.res_print_offset_006  ''20161209
            .Write(My.Resources.res_print_025)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_007   ''20161209
            .Write(My.Resources.res_print_026)     '' Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_008    ''20161209
            .Write(My.Resources.res_print_027)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_009    ''20161209
            .Write(My.Resources.res_print_028)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_010  ''20161209
            .Write(My.Resources.res_print_029)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_011  ''20161209
            .Write(My.Resources.res_print_030)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_012  ''20161209
            .Write(My.Resources.res_print_031)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_013   ''20161209
            .Write(My.Resources.res_print_032)      ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_014  ''20161209
            .Write("S")

            .CurrentY = 40
            ' g_Tani selects the force unit and also a separate set of x offsets, since the two
            ' unit strings can differ in width; the length, voltage and last units print the same
            ' either way.
            If g_Tani = 0 Then
                .CurrentX = LRM + My.Resources.res_print_offset_015     ''20161209
                .Write("[" & My.Resources.res_unit_kgf & "]")   ''20161209
                .CurrentX = LRM + My.Resources.res_print_offset_016    ''20161209
                .Write("[" & My.Resources.res_unit_kgf & "]")   ''20161209
                .CurrentX = LRM + My.Resources.res_print_offset_017    ''20161209
                .Write("[" & My.Resources.res_unit_kgf & "]")   ''20161209
            Else
                .CurrentX = LRM + My.Resources.res_print_offset_018    ''20161209
                .Write("[" & My.Resources.res_unit_n & "]")     ''20161209
                .CurrentX = LRM + My.Resources.res_print_offset_019    ''20161209
                .Write("[" & My.Resources.res_unit_n & "]")     ''20161209
                .CurrentX = LRM + My.Resources.res_print_offset_020    ''20161209
                .Write("[" & My.Resources.res_unit_n & "]")     ''20161209
            End If

            .CurrentX = LRM + My.Resources.res_print_offset_021    ''20161209
            .Write("[" & My.Resources.res_unit_mm & "]")    ''20161209
            .CurrentX = LRM + My.Resources.res_print_offset_022     ''20161209
            .Write("[" & My.Resources.res_unit_mm & "]")    ''20161209
            .CurrentX = LRM + My.Resources.res_print_offset_023     ''20161209
            .Write("[" & My.Resources.res_unit_mm & "]")    ''20161209
            .CurrentX = LRM + My.Resources.res_print_offset_024     ''20161209
            .Write("[" & My.Resources.res_unit_v & "]")     ''20161209
            .CurrentX = LRM + My.Resources.res_print_offset_025     ''20161209
            .Write("[" & My.Resources.res_unit_v & "]")     ''20161209
            .CurrentX = LRM + My.Resources.res_print_offset_026     ''20161209
            .Write("[" & My.Resources.res_unit_t & "]")     ''20161209

            '**** 20160622
            RowCnt = SENSNUM
            ' The number of data rows is SENSNUM normally and 8 when g_Type is 2, matching the row
            ' rules drawn above; g_SensData(g_Type).SensName and the g_ result arrays must hold at
            ' least that many entries.
            If g_Type = 2 Then RowCnt = 8

            For i = 0 To RowCnt - 1
                .CurrentY = 42 + i * 2
                ' Str(i + 1) carries a leading sign space and Right$(..., 1) keeps only its last
                ' digit, e.g. i = 2 gives "3", then a space, then the sensor name.
                RetStr = Microsoft.VisualBasic.Right$(Str(i + 1), 1) & " " & g_SensData(g_Type).SensName(i) '.Sensor Name
                .CurrentX = LRM + 1
                .CurrentY = 42 + i * 2
                .Write(RetStr)

                ' Each number is right-aligned in a fixed width by padding with spaces and keeping
                ' the rightmost characters: 12.34 with "0.0" becomes "12.3", padded to "   12.3"
                ' and cut to "  12.3". A text longer than the width loses its leading characters
                ' instead.
                .CurrentX = LRM + 11
                ' When g_Tani is 1, the force is multiplied by KNCONV and shown as a whole number
                ' in 5 characters; otherwise it is shown with one decimal in 6 characters.
                If g_Tani = 1 Then
                    RetStr = Microsoft.VisualBasic.Right$("    " & Format(g_Ft(i) * KNCONV, "0"), 5)
                Else
                    RetStr = Microsoft.VisualBasic.Right$("   " & Format(g_Ft(i), "0.0"), 6)
                End If
                .Write(RetStr)               '.Ft

                .CurrentX = LRM + 19
                If g_Tani = 1 Then
                    RetStr = Microsoft.VisualBasic.Right$("    " & Format(g_Fr(i) * KNCONV, "0"), 5)
                Else
                    RetStr = Microsoft.VisualBasic.Right$("   " & Format(g_Fr(i), "0.0"), 6)
                End If
                .Write(RetStr)              '.Fr

                .CurrentX = LRM + 27
                If g_Tani = 1 Then
                    RetStr = Microsoft.VisualBasic.Right$("    " & Format(g_P(i) * KNCONV, "0"), 5)
                Else
                    RetStr = Microsoft.VisualBasic.Right$("   " & Format(g_P(i), "0.0"), 6)
                End If
                .Write(RetStr)               '.P

                .CurrentX = LRM + 35
                ' Zt, Zr and Zs use two decimals in 5 characters, e.g. 1.5 prints as " 1.50".
                RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_Zt(i), "0.00"), 5)
                .Write(RetStr)              '.Zt

                .CurrentX = LRM + 42
                RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_Zr(i), "0.00"), 5)
                .Write(RetStr)              '.Zr

                .CurrentX = LRM + 49
                RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_Zs(i), "0.00"), 5)
                .Write(RetStr)              '.Zs

                .CurrentX = LRM + 56
                ' g_Vt and g_Vr are divided by 1000 before formatting, e.g. 1234 prints as "1.234"
                ' in a 6-character field.
                RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_Vt(i) / 1000, "0.000"), 6)
                .Write(RetStr)              '.Vt

                .CurrentX = LRM + 64
                RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_Vr(i) / 1000, "0.000"), 6)
                .Write(RetStr)              '.Vr

                .CurrentX = LRM + 73
                ' S gets one decimal, right-aligned in 5 characters from the LRM+73 cell start.
                RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_S(i), "0.0"), 5)
                .Write(RetStr)              '.S

            Next i


            ' This second pass over the same rows runs after the text, so the marks lie on top of
            ' it. Value2 is the top rule of row i (41.5 + 2i), and each cross spans one cell from
            ' that rule down to the next rule two units below.
            For i = 0 To RowCnt - 1
                Value2 = 41.5 + i * 2

                ' When SensCheckSub returns False for a given third argument, the matching cell
                ' gets a cross: 4 marks 41 to 48, 5 marks 48 to 55, 7 marks 63 to 71, 8 marks 71
                ' to 80, 2 marks 2 to 9 in the name column and 0 marks 10 to 18.
                If SensCheckSub(0, i, 4) = False Then
                    .Line(LRM + 41, Value2, LRM + 48, Value2 + 2)
                    .Line(LRM + 41, Value2 + 2, LRM + 48, Value2)
                End If

                If SensCheckSub(0, i, 5) = False Then
                    .Line(LRM + 48, Value2, LRM + 55, Value2 + 2)
                    .Line(LRM + 48, Value2 + 2, LRM + 55, Value2)
                End If

                If SensCheckSub(0, i, 7) = False Then
                    .Line(LRM + 63, Value2, LRM + 71, Value2 + 2)
                    .Line(LRM + 63, Value2 + 2, LRM + 71, Value2)
                End If

                '' '' 20150817 start
                If SensCheckSub(0, i, 8) = False Then
                    .Line(LRM + 71, Value2, LRM + 80, Value2 + 2)
                    .Line(LRM + 71, Value2 + 2, LRM + 80, Value2)
                End If
                '' '' 20150817 end

                If SensCheckSub(0, i, 2) = False Then
                    .Line(LRM + 2, Value2, LRM + 9, Value2 + 2)
                    .Line(LRM + 2, Value2 + 2, LRM + 9, Value2)
                End If

                If SensCheckSub(0, i, 0) = False Then
                    .Line(LRM + 10, Value2, LRM + 18, Value2 + 2)
                    .Line(LRM + 10, Value2 + 2, LRM + 18, Value2)
                End If

                'Elements Part Number
                If SensCheck(0, i) Then
                    ' A row for which SensCheck returns True is framed by a rectangle inset half a
                    ' unit inside its cell rules, drawn as four separate lines.
                    .Line(LRM + 0.5, Value2 + 0.5, LRM + 80 - 0.5, Value2 + 0.5)
                    .Line(LRM + 0.5, Value2 + 1.5, LRM + 80 - 0.5, Value2 + 1.5)
                    .Line(LRM + 0.5, Value2 + 0.5, LRM + 0.5, Value2 + 1.5)
                    .Line(LRM + 80 - 0.5, Value2 + 0.5, LRM + 80 - 0.5, Value2 + 1.5)
                End If
            Next i


            '----------------------------------------------------------------
            '   Printing Sensor Quantity and length of cable 1&2
            '----------------------------------------------------------------
            Yst = 60
            ' The footnote starts right under the grid and follows the same two-unit shift for
            ' g_Type 2 as the box bottom.
            If g_Type = 2 Then Yst = 58
            .FontBold = False
            .FontSize = 9
            .CurrentX = LRM + 2
            .CurrentY = Yst
            .Write(My.Resources.res_print_033)      ''Result Print 20161209
            .CurrentX = LRM + My.Resources.res_print_offset_027   ''20161209
            .CurrentY = Yst
            .Write(My.Resources.res_check_003 & " 0.65 or 0.7 or 0.8")      ''Result Print 20161209
            .CurrentX = LRM + My.Resources.res_print_offset_029   ''20161209
            .CurrentY = Yst
            'Vr check is ok ?
            RetStr = My.Resources.res_check_001 & Format(g_Limit_Vr_Max / 1000, "0.000") & "  " & Format(g_Limit_S_Min, "0") & My.Resources.res_check_002 & Format(g_Limit_S_Max, "0")      ''Result Print 20161209
            ' The limit text is built from the shared limits: g_Limit_Vr_Max is divided by 1000
            ' and shown with three decimals, and the S limits are shown as whole numbers, e.g.
            ' 2500, 10 and 90 give "2.500", "10" and "90" joined with the resource texts.
            .Write(RetStr)

        End With
        ' Exit Sub keeps the normal path from falling into the error handler below.
        Exit Sub
PrtResult1_error:
        MsgBox(My.Resources.res_msg_005)  ' "   An unexpected error has occurred"

    End Sub

    ''' <summary>
    ''' Draws the second result page: a centred title with a split rule, the same small header lines
    ''' as the first page, and a boxed grid 77 cells wide with two header rows. Each sensor row
    ''' shows g_F1, g_F2 and g_F3, their ratios, g_E and g_PB, followed by crosses for flagged cells
    ''' and a footnote. It uses the same character units and margin as PrtResult1 and places every
    ''' text with Write at absolute positions.
    ''' </summary>
    Public Sub PrtResult2(ByRef ap_printer As Printer)
        Dim i, LRM As Integer
        Dim RetStr As String
        Dim LabelWidth As Double
        Dim Value2 As Double
        Dim RowCnt As Integer
        Dim FSz As Integer
        Dim Yst As Double

        On Error GoTo PrtResult2_error

        With ap_printer
            .ScaleMode = 4      ' Characters

            '----------------------------------------------------------------
            '   Printing Selected Sensor
            '----------------------------------------------------------------
            LRM = 10            'Left and Right Margin

            .FontName = My.Resources.res_print_font
            .FontSize = My.Resources.res_print_font_size_customer    '' 20161209
            .DrawStyle = 0      'Solid
            .FontSize = 16
            .FontBold = True

            .CurrentY = 2
            RetStr = My.Resources.res_print_034    ''' Result Print 20161209
            LabelWidth = .TextWidth(RetStr) / 2
            .CurrentX = .ScaleWidth / 2 - LabelWidth
            .Write(RetStr)

            .CurrentX = LRM
            ' Uses the same split-rule construction as the result title on the first page: the
            ' rule passes through the middle of the title with a 2-cell gap on each side.
            .CurrentY = .CurrentY + (.TextHeight(RetStr) / 2)
            .DrawWidth = 6
            .Line(.CurrentX, .CurrentY, .ScaleWidth / 2 - LabelWidth - 2, .CurrentY)
            .Line(.ScaleWidth / 2 + LabelWidth + 2, .CurrentY, .ScaleWidth - LRM, .CurrentY)

            .FontBold = False
            .FontSize = 9
            .CurrentX = LRM + My.Resources.res_print_offset_001   ''20161209
            .CurrentY = 1
            .Write(My.Resources.res_print_002)      ''20161209

            .FontSize = 9
            .CurrentX = LRM + My.Resources.res_print_offset_001   ''20161209
            .CurrentY = 2
            .Write(APP_VER)

            'Header Print

            ' LR                         LRM + 10                         22.5 LRM + 42     52 LRM + 56 LRM + 68
            ' |                              |                           | |                |    |      |
            ' Sensor name   Filter   Ft    Fr     P    Fr/Ft    P/Ft    Tension   Tension       s/Ft-d s/Fr-d
            '              1/Is     kgf   kgf  mm/v   ????     ????      mm      AW/m         kgf  kgf


            .FontBold = True
            ' Print the border
            Yst = 27.5
            ' The box bottom is 27.5, or 25.5 when g_Type is 2, which has one row fewer; rows are
            ' 2 units tall and start at 9.5.
            If g_Type = 2 Then Yst = Yst - 2
            .DrawWidth = 4
            .Line(LRM, 4.5, LRM + 77, Yst, 0, True)

            ' Print the line
            .DrawWidth = 2
            ' Thick dividers at 10, 21.5, 42, 56 and 68 bound the column groups. Thin ones at 32
            ' and 49 start at 7, under the two-column group headings, and the horizontal at 7 from
            ' 21.5 to 77 separates those headings from the second header row.
            .Line(LRM + 10, 4.5, LRM + 10, Yst)         '' Sensor name
            .Line(LRM + 21.5, 4.5, LRM + 21.5, Yst)      '' Filter
            .Line(LRM + 42, 4.5, LRM + 42, Yst)         '' FT
            .Line(LRM + 56, 4.5, LRM + 56, Yst)          '' P
            .Line(LRM + 68, 4.5, LRM + 68, Yst)          '' v

            .DrawWidth = 1
            .Line(LRM + 32, 7, LRM + 32, Yst)          '' Ft/Fr
            .Line(LRM + 49, 7, LRM + 49, Yst)          '' p/FT

            .DrawWidth = 4
            ' Print the border
            .Line(LRM, 4.5, LRM + 77, Yst, 0, True)

            .DrawWidth = 1
            .Line(LRM + 21.5, 7, LRM + 77, 7)

            .DrawWidth = 2
            '**** 20160622
            ' Print the horizontal line of sensor
            RowCnt = 8
            If g_Type = 2 Then RowCnt = 7

            ' Row rules sit at 9.5 + 2i for i = 0 to RowCnt: nine rules up to 25.5, or eight up to
            ' 23.5 when g_Type is 2.
            For i = 0 To RowCnt
                .Line(LRM, 9.5 + (i * 2), LRM + 77, 9.5 + (i * 2))
            Next i

            .FontSize = My.Resources.res_print_font_size_title     ''20161209
            .FontBold = False
            .CurrentY = 5.5
            .CurrentX = LRM + My.Resources.res_print_offset_030   ''20161209
            ' Parameter name
            .Write(My.Resources.res_print_035)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_031    ''20161209
            .Write(My.Resources.res_print_036)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_032   ''20161209
            .Write(My.Resources.res_print_037)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_033    ''20161209
            .Write(My.Resources.res_print_038)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_034   ''20161209
            .Write(My.Resources.res_print_039)  ''Result Print 20161209


            .CurrentY = 7.5
            .CurrentX = LRM + My.Resources.res_print_offset_035   ''20161209
            .Write(My.Resources.res_print_040)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_036  ''20161209
            .Write(My.Resources.res_print_041)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_037  ''20161209
            .Write(My.Resources.res_print_042)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_038  ''20161209
            .Write(My.Resources.res_print_043)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_039   ''20161209
            ' The last sub-heading depends on g_Tani, matching the scaling used for the PB column
            ' below.
            If g_Tani = 0 Then
                .Write(My.Resources.res_print_044)  ''Result Print 20161209
            Else
                .Write(My.Resources.res_print_045)  ''Result Print 20161209
            End If

            ' The glyphs below need the Symbol font. The current size is saved in FSz and restored
            ' together with the resource font afterwards, otherwise the remaining headers would
            ' also print in Symbol.
            FSz = .FontSize
            .FontName = "Symbol"
            .FontSize = 10
            ' The symbols are lifted 0.2 cells and placed about a cell left or right of the
            ' offsets used for the neighbouring sub-headings, so they sit beside those texts on
            ' the same row.
            .CurrentY = .CurrentY - 0.2

            .CurrentX = LRM + My.Resources.res_print_offset_038 - 0.8
            .Write(My.Resources.res_print_symbol_0)  '' Epsilon
            .CurrentX = LRM + My.Resources.res_print_offset_038 + 1.2
            .Write(My.Resources.res_print_symbol_1)  ''back slash
            .CurrentX = LRM + My.Resources.res_print_offset_039 - 0.8
            .Write(My.Resources.res_print_symbol_2)  ''Sigma

            .FontSize = FSz
            .FontName = My.Resources.res_print_font

            ' The headings for the last two groups are split over y 7.2 and 8.2, instead of using
            ' the single row at 7.5.
            .CurrentY = 7.2
            .CurrentX = LRM + My.Resources.res_print_offset_040    ''20161209
            .Write(My.Resources.res_print_046)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_041   ''20161209
            .Write(My.Resources.res_print_047)  ''Result Print 20161209


            .CurrentY = 8.2
            .CurrentX = LRM + My.Resources.res_print_offset_042   ''20161209
            .Write(My.Resources.res_print_048)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_043  ''20161209
            .Write(My.Resources.res_print_049)  ''Result Print 20161209

            .FontSize = My.Resources.res_print_font_size_title    ''20161209

            '**** 20160622
            RowCnt = SENSNUM
            If g_Type = 2 Then RowCnt = 8
            ' Rows use the same count rule as the grid lines, SENSNUM or 8 for g_Type 2; text is
            ' written at 10 + 2i, half a unit below each row rule.
            For i = 0 To RowCnt - 1
                .CurrentY = 42 + i * 2

                RetStr = Microsoft.VisualBasic.Right$(Str(i + 1), 1) & " " & g_SensData(g_Type).SensName(i)  '.Sensor Name
                .CurrentX = LRM + 1
                .CurrentY = 10 + (i * 2)
                .Write(RetStr)

                .CurrentX = LRM + 13
                ' F1, F2 and F3 use one decimal, right-aligned in 5 characters, e.g. 7.4 becomes "
                ' 7.4"; a value of 1000 or more loses its leading digits.
                RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_F1(i), "0.0"), 5)       ' F1 pt
                .Write(RetStr)

                .CurrentX = LRM + 24
                RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_F2(i), "0.0"), 5)       ' F2 fd
                .Write(RetStr)

                .CurrentX = LRM + 34
                RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_F3(i), "0.0"), 5)       ' F3 fr
                .Write(RetStr)

                .CurrentX = LRM + 43
                ' This ratio is guarded: a zero g_F2 prints " 0.00" instead of dividing, while F1
                ' 12.0 and F2 4.0 give " 3.00".
                If g_F2(i) <> 0 Then
                    RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_F1(i) / g_F2(i), "0.00"), 5)       ' Ft/Fr
                Else
                    RetStr = " 0.00"
                End If
                .Write(RetStr)

                .CurrentX = LRM + 50
                ' The F1/F3 ratio has the same guard, so a zero g_F3 prints " 0.00".
                If g_F3(i) <> 0 Then
                    RetStr = Microsoft.VisualBasic.Right$(" " & Format(g_F1(i) / g_F3(i), "0.00"), 5)       ' p/FT
                Else
                    RetStr = " 0.00"
                End If
                .Write(RetStr)

                .CurrentX = LRM + 60
                RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_E(i), "0.00"), 6)    ''' Result Print 20161209
                .Write(RetStr)

                .CurrentX = LRM + 69
                ' When g_Tani is 1, PB is multiplied by KNCONV and shown with one decimal;
                ' otherwise it gets two decimals, and both forms are 5 characters wide.
                If g_Tani = 1 Then
                    RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_PB(i) * KNCONV, "0.0"), 5)                    ' PB
                Else
                    RetStr = Microsoft.VisualBasic.Right$("  " & Format(g_PB(i), "0.00"), 5)                   ' PB
                End If
                .Write(RetStr)
            Next i

            ' Drawn after the text so the crosses overlay it; Value2 is the row's top rule.
            For i = 0 To RowCnt - 1
                Value2 = 9.5 + (i * 2)

                ' A False from SensCheckSub(1, i, 3) crosses the 42 to 49 cell and one from index
                ' 4 crosses the 49 to 56 cell, the two ratio columns.
                If SensCheckSub(1, i, 3) = False Then
                    .Line(LRM + 42, Value2, LRM + 49, Value2 + 2)
                    .Line(LRM + 42, Value2 + 2, LRM + 49, Value2)
                End If
                If SensCheckSub(1, i, 4) = False Then
                    .Line(LRM + 49, Value2, LRM + 56, Value2 + 2)
                    .Line(LRM + 49, Value2 + 2, LRM + 56, Value2)
                End If

                'Elements Part Number
                If SensCheck(1, i) = True Then
                    ' Rows for which SensCheck(1, i) is True get an inset frame half a unit inside
                    ' the row, as on the first page but 77 wide.
                    .Line(LRM + 0.5, Value2 + 0.5, LRM + 77 - 0.5, Value2 + 0.5)
                    .Line(LRM + 0.5, Value2 + 1.5, LRM + 77 - 0.5, Value2 + 1.5)
                    .Line(LRM + 0.5, Value2 + 0.5, LRM + 0.5, Value2 + 1.5)
                    .Line(LRM + 77 - 0.5, Value2 + 0.5, LRM + 77 - 0.5, Value2 + 1.5)
                End If

            Next i

            .FontBold = False
            .FontSize = 9
            ' The footnote goes at 28, or 26 for g_Type 2, directly under the box.
            Yst = 28
            If g_Type = 2 Then Yst = Yst - 2

            .CurrentY = Yst
            .CurrentX = LRM + My.Resources.res_print_offset_044    ''20161209
            .Write(My.Resources.res_print_051)  ''Result Print 20161209

            .CurrentX = LRM + My.Resources.res_print_offset_045    ''20161209
            .Write(My.Resources.res_check_004)   ''Result Print 20161209
        End With
        Exit Sub
PrtResult2_error:
        MsgBox(My.Resources.res_msg_005)   ' "   An unexpected error has occurred"
    End Sub

    ''' <summary>
    ''' Draws an installation sketch in millimetres. It shows a square frame, the grasp body and two
    ''' small bends turned by gamma, and a ring shifted along the turned axis by half of L. It also
    ''' draws dashed axes, two lines set by alpha and beta with an arrow between them, and dotted
    ''' quarter arcs. The fulcrum value in g_InData mirrors the sketch by negating gamma and L and
    ''' swapping alpha and beta; all lengths are fixed constants.
    ''' </summary>
    Public Sub PrtImage(ByRef ap_printer As Printer)

        On Error GoTo PrtImage_error

        With ap_printer

            '---------------------------------------------'
            '   Input all values                          '
            '---------------------------------------------'
            Dim alpha, beta, gamma As Integer
            Dim L As Double
            Dim OrgH As Double
            'AC
            Dim AC_Length As Integer
            Dim AC_Width As Integer
            Dim AC_Width_Bend As Integer
            Dim AC_Height_Bend As Integer
            Dim AC_Height_Block As Integer
            Dim AC_Height_H As Integer
            Dim AC_l_AB As Integer
            Dim ACO_Width_Bend As Integer
            'Block,
            Dim AC_BLOCKShortSide As Integer
            'SHAFT,
            Dim AC_Shaft_Rate As Double
            Dim AC_Shaft_Dia As Double
            Dim AC_Shaft_Height As Integer
            'BASE,
            Dim AC_BaseLength_O2 As Integer
            'Output Calclation,
            Dim AC_O1X As Integer
            Dim AC_LopeLen As Integer
            Dim AC_O2X As Integer
            Dim AC_ArrowLen As Integer

            Dim Al_X, Sh_X As Integer
            Dim Bxx, Byy As Integer
            Dim P1x, P1y, P2x, P2y As Double
            Dim rad As Double

            ' Converts degrees to radians, both for Math.Sin/Cos and for the arc angles passed to
            ' Circle.
            rad = g_PI / 180

            alpha = g_InData.alpha
            beta = g_InData.beta
            gamma = g_InData.gamma
            L = g_InData.L

            '----------------------------------------------------------------
            '   Printing Sensor Installtion Image
            '----------------------------------------------------------------
            AC_Length = 80
            AC_Width = 20
            AC_Width_Bend = 24
            AC_Height_Bend = 10
            AC_Height_Block = 4
            AC_Height_H = 7
            AC_l_AB = 4
            ' Integer arithmetic: ACO_Width_Bend = 7 + 4/2 = 9 and AC_BLOCKShortSide = 4 - 4/2 = 2
            ' mm.
            ACO_Width_Bend = AC_Height_H + AC_Height_Block / 2
            'Block,
            AC_BLOCKShortSide = AC_l_AB - AC_Height_Block / 2
            'SHAFT,
            AC_Shaft_Rate = 0.5
            AC_Shaft_Dia = 10
            'Output Calclation,
            AC_O1X = 10
            AC_LopeLen = 20
            AC_O2X = 18
            AC_ArrowLen = 3
            AC_Shaft_Height = 26
            ' 26 - 2 = 24 mm, the radius of the inner dotted arcs drawn at the end, just inside
            ' the 26 mm ones.
            AC_BaseLength_O2 = AC_Shaft_Height - 2

            ' The centre point is taken in whatever scale is in use when the sub is called, since
            ' ScaleMode only changes on the next lines; that position then becomes the new origin.
            .CurrentX = .ScaleWidth / 2
            .CurrentY = 12

            ' After the switch to millimetres, setting ScaleLeft and ScaleTop to the negated
            ' current position makes that position coordinate (0, 0), so the drawing that follows
            ' works in offsets from it.
            .ScaleMode = 6 ' Millimeter
            .ScaleLeft = -.CurrentX
            .ScaleTop = -.CurrentY

            '------------------------------------------'
            ' Shaft spaces                             '
            '------------------------------------------'
            .DrawWidth = 8
            ' Draws an 80 mm square with its corner at the origin, then moves the origin back 40
            ' mm in x and y so that (0, 0) becomes the square's centre; everything after is drawn
            ' around that centre.
            .Line((0), (0), (AC_Length), (AC_Length), 0, True)
            .ScaleLeft = .ScaleLeft - (AC_Length / 2)
            .ScaleTop = .ScaleTop - (AC_Length / 2)

            'Bending
            .DrawWidth = 2
            ' Each point is a local point (across, along) turned by gamma: x = along·sin g +
            ' across·cos g and y = along·cos g − across·sin g. With gamma 0, the first bend runs
            ' from (7, 24) to (11, 24). The Else branch negates gamma and L and uses −across,
            ' drawing the mirror image for the other fulcrum.
            If g_InData.fulcrum = 0 Then
                'Left to grasp the Block
                P1x = (AC_Width + AC_l_AB) * Math.Sin(gamma * rad) + AC_Height_H * Math.Cos(gamma * rad)
                P1y = (AC_Width + AC_l_AB) * Math.Cos(gamma * rad) - AC_Height_H * Math.Sin(gamma * rad)
                P2x = (AC_Width + AC_l_AB) * Math.Sin(gamma * rad) + (AC_Height_H + AC_Height_Block) * Math.Cos(gamma * rad)
                P2y = (AC_Width + AC_l_AB) * Math.Cos(gamma * rad) - (AC_Height_H + AC_Height_Block) * Math.Sin(gamma * rad)
                .Line(P1x, P1y, P2x, P2y)

                'Left to grasp the Base
                P1x = (AC_Width + AC_BLOCKShortSide) * Math.Sin(gamma * rad) + ACO_Width_Bend * Math.Cos(gamma * rad)
                P1y = (AC_Width + AC_BLOCKShortSide) * Math.Cos(gamma * rad) - ACO_Width_Bend * Math.Sin(gamma * rad)
                P2x = (AC_Width + AC_BLOCKShortSide + AC_Height_Block) * Math.Sin(gamma * rad) + ACO_Width_Bend * Math.Cos(gamma * rad)
                P2y = (AC_Width + AC_BLOCKShortSide + AC_Height_Block) * Math.Cos(gamma * rad) - ACO_Width_Bend * Math.Sin(gamma * rad)
                .Line(P1x, P1y, P2x, P2y)
            Else
                ' gamma and L stay negated for the rest of the sub, so the body, ring and axes
                ' below are mirrored as well.
                gamma = -1 * gamma
                L = -1 * L

                'Left to grasp the Block
                P1x = (AC_Width + AC_l_AB) * Math.Sin(gamma * rad) - AC_Height_H * Math.Cos(gamma * rad)
                P1y = (AC_Width + AC_l_AB) * Math.Cos(gamma * rad) + AC_Height_H * Math.Sin(gamma * rad)
                P2x = (AC_Width + AC_l_AB) * Math.Sin(gamma * rad) - (AC_Height_H + AC_Height_Block) * Math.Cos(gamma * rad)
                P2y = (AC_Width + AC_l_AB) * Math.Cos(gamma * rad) + (AC_Height_H + AC_Height_Block) * Math.Sin(gamma * rad)
                .Line(P1x, P1y, P2x, P2y)

                'Left to grasp the Base
                P1x = (AC_Width + AC_BLOCKShortSide) * Math.Sin(gamma * rad) - ACO_Width_Bend * Math.Cos(gamma * rad)
                P1y = (AC_Width + AC_BLOCKShortSide) * Math.Cos(gamma * rad) + ACO_Width_Bend * Math.Sin(gamma * rad)
                P2x = (AC_Width + AC_BLOCKShortSide + AC_Height_Block) * Math.Sin(gamma * rad) - ACO_Width_Bend * Math.Cos(gamma * rad)
                P2y = (AC_Width + AC_BLOCKShortSide + AC_Height_Block) * Math.Cos(gamma * rad) + ACO_Width_Bend * Math.Sin(gamma * rad)
                .Line(P1x, P1y, P2x, P2y)
            End If

            '2003/09/30 Append
            .DrawWidth = 4

            '-- Body of the grasp
            P1x = (AC_Width) * Math.Sin(gamma * rad) - AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P1y = (AC_Width) * Math.Cos(gamma * rad) + AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            P2x = (AC_Width) * Math.Sin(gamma * rad) + AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P2y = (AC_Width) * Math.Cos(gamma * rad) - AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)
            P1x = (AC_Width + AC_Height_Bend) * Math.Sin(gamma * rad) - AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P1y = (AC_Width + AC_Height_Bend) * Math.Cos(gamma * rad) + AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            P2x = (AC_Width + AC_Height_Bend) * Math.Sin(gamma * rad) + AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P2y = (AC_Width + AC_Height_Bend) * Math.Cos(gamma * rad) - AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            P1x = (AC_Width) * Math.Sin(gamma * rad) - AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P1y = (AC_Width) * Math.Cos(gamma * rad) + AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            P2x = (AC_Width + AC_Height_Bend) * Math.Sin(gamma * rad) - AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P2y = (AC_Width + AC_Height_Bend) * Math.Cos(gamma * rad) + AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            P1x = (AC_Width) * Math.Sin(gamma * rad) + AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P1y = (AC_Width) * Math.Cos(gamma * rad) - AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            P2x = (AC_Width + AC_Height_Bend) * Math.Sin(gamma * rad) + AC_Width_Bend / 2 * Math.Cos(gamma * rad)
            P2y = (AC_Width + AC_Height_Bend) * Math.Cos(gamma * rad) - AC_Width_Bend / 2 * Math.Sin(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            P1x = (AC_Width + AC_Height_Bend) * Math.Sin(gamma * rad) - (AC_Width_Bend / 2 + 6) * Math.Cos(gamma * rad)
            P1y = (AC_Width + AC_Height_Bend) * Math.Cos(gamma * rad) + (AC_Width_Bend / 2 + 6) * Math.Sin(gamma * rad)
            P2x = (AC_Width + AC_Height_Bend) * Math.Sin(gamma * rad) + (AC_Width_Bend / 2 + 6) * Math.Cos(gamma * rad)
            P2y = (AC_Width + AC_Height_Bend) * Math.Cos(gamma * rad) - (AC_Width_Bend / 2 + 6) * Math.Sin(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            '------------------------------------------'
            ' Output Ring                             '
            '------------------------------------------'
            ' Get a centre of ring
            OrgH = AC_Shaft_Rate * L
            ' OrgH is half of L clamped to ±10 mm, e.g. L 30 gives 15 and then 10, while L −8
            ' gives −4.
            If OrgH > AC_Shaft_Dia Then

                OrgH = AC_Shaft_Dia

            ElseIf OrgH < -AC_Shaft_Dia Then

                OrgH = -AC_Shaft_Dia

            End If

            ' The ring centre lies on the turned across-axis. Bxx and Byy are Integer, so the
            ' offset is rounded to whole millimetres, e.g. OrgH 4 at gamma 30 gives −3.46, stored
            ' as −3, and 2.
            Bxx = -OrgH * Math.Cos(gamma * rad)

            Byy = OrgH * Math.Sin(gamma * rad)

            ' Draws a 10 mm radius circle at the ring centre; the trailing 1 is the aspect ratio,
            ' which makes it a true circle.
            .Circle(Bxx, Byy, AC_O1X, , , , 1)

            '------------------------------------------'
            ' Horizon and Vertical Line'
            '------------------------------------------'
            .DrawWidth = 1
            .DrawStyle = 1 ' Dash
            ' Draws a dashed vertical through the ring centre spanning the square, then a dashed
            ' line through the square's centre along the turned across-axis from −40 to 40 mm.
            P1x = Bxx : P1y = (0 - AC_Length) / 2 : P2x = Bxx : P2y = AC_Length / 2
            .Line(P1x, P1y, P2x, P2y)

            P1x = (-40) * Math.Cos(gamma * rad) : P1y = 40 * Math.Sin(gamma * rad) : P2x = 40 * Math.Cos(gamma * rad) : P2y = (-40) * Math.Sin(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            .DrawStyle = 3 ' Dash-Dot
            ' Dash-dot line along the turned along-axis through the square's centre.
            P1x = (-40) * Math.Sin(gamma * rad) : P1y = (-40) * Math.Cos(gamma * rad) : P2x = 40 * Math.Sin(gamma * rad) : P2y = 40 * Math.Cos(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            '-- Revision 2). New Image Layout
            .ScaleLeft = .ScaleLeft - Bxx : .ScaleTop = .ScaleTop - Byy

            ' The origin has just been shifted by (Bxx, Byy), so this dashed copy of the
            ' along-axis and everything after it is drawn around the ring centre.
            .DrawStyle = 1 ' Dash
            P1x = (-40) * Math.Sin(gamma * rad) : P1y = (-40) * Math.Cos(gamma * rad) : P2x = 40 * Math.Sin(gamma * rad) : P2y = 40 * Math.Cos(gamma * rad)
            .Line(P1x, P1y, P2x, P2y)

            .DrawStyle = 0 ' Solid

            '------------------------------------------'
            ' Angles of two               '
            '------------------------------------------'
            '-- Line width
            .DrawWidth = 4
            ' Al_X and Sh_X are the angles for the upper and lower lines; the other fulcrum swaps
            ' alpha and beta so that the mirrored sketch keeps each angle on its own side.
            If g_InData.fulcrum = 0 Then
                Al_X = alpha
                Sh_X = beta
            Else
                Al_X = beta
                Sh_X = alpha
            End If

            ' When alpha + beta reaches 180 or more, the lines start from the opposite sides of
            ' the ring and the arrow along the bisector points the other way than in the Else
            ' branch.
            If alpha + beta >= 180 Then
                '-- upper lope
                P1x = -1 * AC_O1X * Math.Cos(Al_X * rad)
                P1y = AC_O1X * Math.Sin(Al_X * rad)
                P2x = P1x + AC_LopeLen * Math.Sin(Al_X * rad)
                P2y = P1y + AC_LopeLen * Math.Cos(Al_X * rad)
                .Line(P1x, P1y, P2x, P2y)

                '-- lower lope
                P1x = AC_O1X * Math.Cos(Sh_X * rad)
                P1y = AC_O1X * Math.Sin(Sh_X * rad)
                P2x = P1x - AC_LopeLen * Math.Sin(Sh_X * rad)
                P2y = P1y + AC_LopeLen * Math.Cos(Sh_X * rad)
                .Line(P1x, P1y, P2x, P2y)
                ' After the angle range over 180 ' the shape of lope is opposite

                'Arc
                P1x = 0
                P1y = 0
                P2x = -1 * AC_O2X * Math.Sin((Al_X - Sh_X) / 2 * rad)
                P2y = -1 * AC_O2X * Math.Cos((Al_X - Sh_X) / 2 * rad)
                .Line(P1x, P1y, P2x, P2y)
                P1x = P2x
                P1y = P2y
                P2x = P1x - 1 * AC_ArrowLen * Math.Sin(((-(Al_X - Sh_X)) / 2 + 45) * rad)
                P2y = P1y + AC_ArrowLen * Math.Cos(((-(Al_X - Sh_X)) / 2 + 45) * rad)
                .Line(P1x, P1y, P2x, P2y)
                P2x = P1x + AC_ArrowLen * Math.Sin(((Al_X - Sh_X) / 2 + 45) * rad)
                P2y = P1y + AC_ArrowLen * Math.Cos(((Al_X - Sh_X) / 2 + 45) * rad)
                .Line(P1x, P1y, P2x, P2y)

            Else
                '-- upper lope
                P1x = AC_O1X * Math.Cos(Al_X * rad)
                P1y = -1 * AC_O1X * Math.Sin(Al_X * rad)
                P2x = P1x + AC_LopeLen * Math.Sin(Al_X * rad)
                P2y = P1y + AC_LopeLen * Math.Cos(Al_X * rad)
                .Line(P1x, P1y, P2x, P2y)

                '-- lower lope
                P1x = -1 * AC_O1X * Math.Cos(Sh_X * rad)
                P1y = -1 * AC_O1X * Math.Sin(Sh_X * rad)
                P2x = P1x - AC_LopeLen * Math.Sin(Sh_X * rad)
                P2y = P1y + AC_LopeLen * Math.Cos(Sh_X * rad)
                .Line(P1x, P1y, P2x, P2y)

                'Arc
                P1x = 0
                P1y = 0
                ' Example with Al_X = Sh_X: the shaft ends at (0, 18) and the strokes end near
                ' (−2.1, 15.9) and (2.1, 15.9), forming an arrowhead that points away from the
                ' centre.
                P2x = AC_O2X * Math.Sin((Al_X - Sh_X) / 2 * rad)
                P2y = AC_O2X * Math.Cos((Al_X - Sh_X) / 2 * rad)
                .Line(P1x, P1y, P2x, P2y)
                P1x = P2x
                P1y = P2y
                P2x = P1x - AC_ArrowLen * Math.Sin(((Al_X - Sh_X) / 2 + 45) * rad)
                P2y = P1y - AC_ArrowLen * Math.Cos(((Al_X - Sh_X) / 2 + 45) * rad)
                .Line(P1x, P1y, P2x, P2y)
                P2x = P1x + AC_ArrowLen * Math.Sin(((-(Al_X - Sh_X)) / 2 + 45) * rad)
                P2y = P1y - AC_ArrowLen * Math.Cos(((-(Al_X - Sh_X)) / 2 + 45) * rad)
                .Line(P1x, P1y, P2x, P2y)
            End If

            ' Reduces gamma to 0–359 so the start and end angles below stay non-negative, because
            ' Circle treats a negative angle as a request to also draw a radius to that point. For
            ' example, gamma −30 becomes 330 and the first arc then runs from 150° to 240°.
            While gamma >= 360
                gamma = gamma - 360
            End While
            While gamma < 0
                gamma = gamma + 360
            End While

            '-- Line width
            .DrawWidth = 1

            '-- angle style
            .DrawStyle = 2 ' Dot

            ' Dotted quarter arcs at radii 26 and 24 mm around the current origin, in opposite
            ' quadrants: 180–270° and 0–90° for fulcrum 0, otherwise 270–360° and 90–180°, all
            ' turned by gamma.
            If g_InData.fulcrum = 0 Then
                .Circle(0, 0, AC_Shaft_Height, 0, ((180 + gamma) Mod 360) * rad, ((270 + gamma) Mod 360) * rad, 1)
                .Circle(0, 0, AC_BaseLength_O2, 0, ((180 + gamma) Mod 360) * rad, ((270 + gamma) Mod 360) * rad, 1)
                .Circle(0, 0, AC_Shaft_Height, 0, ((0 + gamma) Mod 360) * rad, ((90 + gamma) Mod 360) * rad, 1)
                .Circle(0, 0, AC_BaseLength_O2, 0, ((0 + gamma) Mod 360) * rad, ((90 + gamma) Mod 360) * rad, 1)
            Else
                .Circle(0, 0, AC_Shaft_Height, 0, ((270 + gamma) Mod 360) * rad, ((360 + gamma) Mod 360) * rad, 1)
                .Circle(0, 0, AC_BaseLength_O2, 0, ((270 + gamma) Mod 360) * rad, ((360 + gamma) Mod 360) * rad, 1)
                .Circle(0, 0, AC_Shaft_Height, 0, ((90 + gamma) Mod 360) * rad, ((180 + gamma) Mod 360) * rad, 1)
                .Circle(0, 0, AC_BaseLength_O2, 0, ((90 + gamma) Mod 360) * rad, ((180 + gamma) Mod 360) * rad, 1)
            End If
        End With
        ' On either exit the millimetre scale and the shifted origin stay set on the Printer,
        ' since nothing here restores them.
        Exit Sub
PrtImage_error:

        ' Any error in the sketch only shows this message, and the page keeps whatever was drawn
        ' up to that point.
        MsgBox(My.Resources.res_msg_005)   ' "   An unexpected error has occurred"

    End Sub

End Module
