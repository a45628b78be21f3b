' Stand-in for the Visual Basic Power Packs VB6 Printer (not served by any package registry). The
' printer is a device, so each page is drawn on a white A4 bitmap and EndDoc saves the pages as
' PNG files, printer_page_1.png, printer_page_2.png and so on, in the system temp folder.

Imports System.Drawing.Drawing2D
Imports System.IO

Namespace Printing.Compatibility.VB6

    ''' <summary>
    ''' Draws onto fixed A4 bitmaps at 150 dots per inch and tracks the current point in twips
    ''' through factors that ScaleMode sets, whereas the VB6 Printer takes its page size and
    ''' resolution from the printer driver.
    ''' </summary>
    Public Class Printer
        Private Const DPI As Single = 150
        Private Const PAGE_WIDTH As Single = 210 / 25.4 * 1440  ' A4, in twips
        Private Const PAGE_HEIGHT As Single = 297 / 25.4 * 1440

        Private ReadOnly m_Pages As New List(Of Bitmap)
        Private m_Graphics As Graphics
        Private m_ScaleMode As Integer = 1
        Private m_UnitX As Single = 1       ' twips per unit across
        Private m_UnitY As Single = 1       ' twips per unit down
        Private m_X As Single               ' current point, in twips from the page corner
        Private m_Y As Single

        Public Property ScaleLeft As Single
        Public Property ScaleTop As Single
        Public Property FontName As String = "DejaVu Sans Mono"
        Public Property FontSize As Single = 10
        Public Property FontBold As Boolean
        Public Property DrawStyle As Integer
        Public Property DrawWidth As Integer = 1

        Public Sub New()
            NewPage()
        End Sub

        ''' <summary>1 twips, 4 characters of 120 by 240 twips, 6 millimetres.</summary>
        Public Property ScaleMode As Integer
            Get
                Return m_ScaleMode
            End Get
            Set(value As Integer)
                m_ScaleMode = value
                Select Case value
                    Case 4
                        m_UnitX = 120
                        m_UnitY = 240
                    Case 6
                        m_UnitX = 1440 / 25.4F
                        m_UnitY = m_UnitX
                    ' Other modes, including VB6's points, pixels, inches and centimetres, fall
                    ' back to twips here.
                    Case Else
                        m_UnitX = 1
                        m_UnitY = 1
                End Select
                ScaleLeft = 0
                ScaleTop = 0
            End Set
        End Property

        Public ReadOnly Property ScaleWidth As Single
            Get
                Return PAGE_WIDTH / m_UnitX
            End Get
        End Property

        Public Property CurrentX As Single
            Get
                Return m_X / m_UnitX + ScaleLeft
            End Get
            Set(value As Single)
                m_X = (value - ScaleLeft) * m_UnitX
            End Set
        End Property

        Public Property CurrentY As Single
            Get
                Return m_Y / m_UnitY + ScaleTop
            End Get
            Set(value As Single)
                m_Y = (value - ScaleTop) * m_UnitY
            End Set
        End Property

        Private Function PixelX(x As Single) As Single
            Return (x - ScaleLeft) * m_UnitX * DPI / 1440
        End Function

        Private Function PixelY(y As Single) As Single
            Return (y - ScaleTop) * m_UnitY * DPI / 1440
        End Function

        Private Function CurrentFont() As Font
            Return New Font(FontName, FontSize, If(FontBold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Point)
        End Function

        Private Function TextFormat() As StringFormat
            Dim f As StringFormat = CType(StringFormat.GenericTypographic.Clone(), StringFormat)
            f.FormatFlags = f.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces
            Return f
        End Function

        Private Function LinePen(color As Integer) As Pen
            Dim p As New Pen(If(color = -1, Drawing.Color.Black, ColorTranslator.FromOle(color)), Math.Max(1.0F, DrawWidth * DPI / 600))
            ' Styles 4 to 6 draw solid lines here, whereas in VB6 style 5 draws nothing.
            Select Case DrawStyle
                Case 1
                    p.DashStyle = DashStyle.Dash
                Case 2
                    p.DashStyle = DashStyle.Dot
                Case 3
                    p.DashStyle = DashStyle.DashDot
            End Select
            Return p
        End Function

        Public Function TextWidth(text As String) As Single
            Using f As Font = CurrentFont(), sf As StringFormat = TextFormat()
                Return m_Graphics.MeasureString(text, f, New PointF(0, 0), sf).Width * 1440 / DPI / m_UnitX
            End Using
        End Function

        ''' <summary>
        ''' The text argument is ignored, so a string with line breaks measures as one line, whereas
        ''' VB6 adds up the height of every line.
        ''' </summary>
        Public Function TextHeight(text As String) As Single
            Using f As Font = CurrentFont()
                Return f.GetHeight(DPI) * 1440 / DPI / m_UnitY
            End Using
        End Function

        ''' <summary>Draws the items one after another from the current point and stays after them.</summary>
        Public Sub Write(ParamArray items As Object())
            Dim text As String = ""
            For Each item As Object In items
                If TypeOf item Is SpcInfo Then
                    text &= Space(CType(item, SpcInfo).Count)
                Else
                    text &= CStr(item)
                End If
            Next
            ' Leading spaces are skipped by the drawing, so the text is moved past them instead.
            Dim lead As Single = TextWidth(Space(text.Length - text.TrimStart(" "c).Length)) * m_UnitX
            Using f As Font = CurrentFont(), sf As StringFormat = TextFormat(), b As New SolidBrush(Color.Black)
                m_Graphics.DrawString(text.TrimStart(" "c), f, b, (m_X + lead) * DPI / 1440, m_Y * DPI / 1440, sf)
            End Using
            CurrentX += TextWidth(text)
        End Sub

        ''' <summary>As Write, then goes to the start of the next line.</summary>
        Public Sub Print(ParamArray items As Object())
            Write(items)
            m_Y += TextHeight("") * m_UnitY
            m_X = 0
        End Sub

        Public Sub Line(x1 As Single, y1 As Single, x2 As Single, y2 As Single, Optional color As Integer = -1, Optional box As Boolean = False)
            Using p As Pen = LinePen(color)
                If box Then
                    m_Graphics.DrawRectangle(p, Math.Min(PixelX(x1), PixelX(x2)), Math.Min(PixelY(y1), PixelY(y2)), Math.Abs(PixelX(x2) - PixelX(x1)), Math.Abs(PixelY(y2) - PixelY(y1)))
                Else
                    m_Graphics.DrawLine(p, PixelX(x1), PixelY(y1), PixelX(x2), PixelY(y2))
                End If
            End Using
            CurrentX = x2
            CurrentY = y2
        End Sub

        ''' <summary>Angles in radians, counter-clockwise from three o'clock; an end below its start wraps round.</summary>
        Public Sub Circle(x As Single, y As Single, radius As Single, Optional color As Integer = -1, Optional startAngle As Single = 0, Optional endAngle As Single = 2 * Math.PI, Optional aspect As Single = 1)
            ' Negative angles are drawn as they are given, whereas VB6 uses their absolute value
            ' and adds a radius line to the centre.
            Dim sweep As Double = endAngle - startAngle
            If sweep <= 0 Then sweep += 2 * Math.PI
            Dim rx As Single = radius * m_UnitX * DPI / 1440
            ' The radius is always the horizontal axis here, whereas VB6 applies it vertically
            ' when aspect exceeds 1.
            Dim ry As Single = rx * aspect
            Using p As Pen = LinePen(color)
                m_Graphics.DrawArc(p, PixelX(x) - rx, PixelY(y) - ry, 2 * rx, 2 * ry, CSng(-startAngle * 180 / Math.PI), CSng(-sweep * 180 / Math.PI))
            End Using
            CurrentX = x
            CurrentY = y
        End Sub

        Public Sub NewPage()
            Dim page As New Bitmap(CInt(PAGE_WIDTH * DPI / 1440), CInt(PAGE_HEIGHT * DPI / 1440))
            page.SetResolution(DPI, DPI)
            If m_Graphics IsNot Nothing Then m_Graphics.Dispose()
            m_Graphics = Graphics.FromImage(page)
            m_Graphics.Clear(Color.White)
            m_Pages.Add(page)
            m_X = 0
            m_Y = 0
        End Sub

        Public Sub EndDoc()
            m_Graphics.Dispose()
            For i As Integer = 0 To m_Pages.Count - 1
                m_Pages(i).Save(Path.Combine(Path.GetTempPath(), "printer_page_" & (i + 1) & ".png"), Imaging.ImageFormat.Png)
                m_Pages(i).Dispose()
            Next
            m_Pages.Clear()
        End Sub
    End Class

End Namespace
