' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: the VB6-compatible
' Printer. There is no printer device: each page is drawn on an A4 portrait image at 300 dpi, and
' EndDoc writes the pages as PNG files into the folder that the environment variable
' PRINTER_OUTPUT_DIR names (by default the folder "printout" beside the program).
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.IO

Namespace Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

    Public Enum ScaleModeConstants
        vbCharacters = 4
        vbMillimeters = 6
    End Enum

    Public Class Printer
        Private Const TWIPS_PER_INCH As Double = 1440
        Private Const DPI As Integer = 300
        Private Const PAGE_WIDTH As Double = 11906       ' A4, 210 mm in twips
        Private Const PAGE_HEIGHT As Double = 16838      ' A4, 297 mm in twips

        Private ReadOnly mPages As New List(Of Bitmap)
        Private mGraphics As Graphics
        Private mScaleMode As ScaleModeConstants = ScaleModeConstants.vbCharacters
        ' The print position in twips from the top-left corner of the page.
        Private mX As Double
        Private mY As Double

        Public Property ScaleLeft As Single
        Public Property ScaleTop As Single
        Public Property FontName As String = "IPAGothic"
        Public Property FontSize As Single = 10
        Public Property FontBold As Boolean
        Public Property DrawWidth As Integer = 1
        Public Property DrawStyle As Integer

        ''' <summary>
        ''' A new scale starts with its origin at the top-left corner, as in VB6; the print position
        ''' stays on the same point of the page.
        ''' </summary>
        Public Property ScaleMode As ScaleModeConstants
            Get
                Return mScaleMode
            End Get
            Set(value As ScaleModeConstants)
                mScaleMode = value
                ScaleLeft = 0
                ScaleTop = 0
            End Set
        End Property

        ' Twips in one unit across and one unit down: a character cell is 120 by 240 twips.
        Private ReadOnly Property UnitX As Double
            Get
                Return If(mScaleMode = ScaleModeConstants.vbCharacters, 120, TWIPS_PER_INCH / 25.4)
            End Get
        End Property

        Private ReadOnly Property UnitY As Double
            Get
                Return If(mScaleMode = ScaleModeConstants.vbCharacters, 240, TWIPS_PER_INCH / 25.4)
            End Get
        End Property

        Public ReadOnly Property ScaleWidth As Single
            Get
                Return PAGE_WIDTH / UnitX
            End Get
        End Property

        Public Property CurrentX As Single
            Get
                Return mX / UnitX + ScaleLeft
            End Get
            Set(value As Single)
                mX = (value - ScaleLeft) * UnitX
            End Set
        End Property

        Public Property CurrentY As Single
            Get
                Return mY / UnitY + ScaleTop
            End Get
            Set(value As Single)
                mY = (value - ScaleTop) * UnitY
            End Set
        End Property

        Private ReadOnly Property Page As Graphics
            Get
                If mGraphics Is Nothing Then
                    Dim bmp As New Bitmap(CInt(PAGE_WIDTH * DPI / TWIPS_PER_INCH), CInt(PAGE_HEIGHT * DPI / TWIPS_PER_INCH))
                    bmp.SetResolution(DPI, DPI)
                    mPages.Add(bmp)
                    mGraphics = Graphics.FromImage(bmp)
                    mGraphics.Clear(Color.White)
                    mGraphics.SmoothingMode = SmoothingMode.AntiAlias
                End If
                Return mGraphics
            End Get
        End Property

        ' The size is given in pixels of the page, since points are taken at the screen's resolution.
        Private Function NewFont() As Font
            Return New Font(FontName, FontSize * DPI / 72, If(FontBold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
        End Function

        Private Function PixelX(x As Double) As Single
            Return (x - ScaleLeft) * UnitX * DPI / TWIPS_PER_INCH
        End Function

        Private Function PixelY(y As Double) As Single
            Return (y - ScaleTop) * UnitY * DPI / TWIPS_PER_INCH
        End Function

        Public Function TextWidth(text As String) As Single
            Using f As Font = NewFont()
                Return Page.MeasureString(text, f, PointF.Empty, StringFormat.GenericTypographic).Width * TWIPS_PER_INCH / DPI / UnitX
            End Using
        End Function

        Public Function TextHeight(text As String) As Single
            Using f As Font = NewFont()
                Return f.GetHeight(Page) * TWIPS_PER_INCH / DPI / UnitY
            End Using
        End Function

        ''' <summary>
        ''' Prints the arguments one after another at the print position and moves it past them;
        ''' SPC(n) gives n spaces.
        ''' </summary>
        Public Sub Write(ParamArray args() As Object)
            Dim text As String = ""
            For Each a As Object In args
                If TypeOf a Is SpcInfo Then
                    text &= Space(CType(a, SpcInfo).Count)
                Else
                    text &= CStr(a)
                End If
            Next
            Using f As Font = NewFont()
                Page.DrawString(text, f, Brushes.Black, PixelX(CurrentX), PixelY(CurrentY), StringFormat.GenericTypographic)
            End Using
            CurrentX += TextWidth(text)
        End Sub

        ''' <summary>
        ''' Write, then the start of the next line.
        ''' </summary>
        Public Sub Print(ParamArray args() As Object)
            Write(args)
            mX = 0
            mY += TextHeight("") * UnitY
        End Sub

        Private Function NewPen(color As Integer) As Pen
            Dim p As New Pen(ColorTranslator.FromOle(color), Math.Max(1, DrawWidth))
            Select Case DrawStyle
                Case 1 : p.DashStyle = DashStyle.Dash
                Case 2 : p.DashStyle = DashStyle.Dot
                Case 3 : p.DashStyle = DashStyle.DashDot
                Case 4 : p.DashStyle = DashStyle.DashDotDot
            End Select
            Return p
        End Function

        ''' <summary>
        ''' A line from (x1, y1) to (x2, y2), or with box the outline of the rectangle they span;
        ''' the print position moves to (x2, y2).
        ''' </summary>
        Public Sub Line(x1 As Single, y1 As Single, x2 As Single, y2 As Single, Optional color As Integer = 0, Optional box As Boolean = False)
            Using p As Pen = NewPen(color)
                If box Then
                    Page.DrawRectangle(p, Math.Min(PixelX(x1), PixelX(x2)), Math.Min(PixelY(y1), PixelY(y2)), Math.Abs(PixelX(x2) - PixelX(x1)), Math.Abs(PixelY(y2) - PixelY(y1)))
                Else
                    Page.DrawLine(p, PixelX(x1), PixelY(y1), PixelX(x2), PixelY(y2))
                End If
            End Using
            CurrentX = x2
            CurrentY = y2
        End Sub

        Public Sub Circle(x As Single, y As Single, radius As Single)
            Circle(x, y, radius, 0, 0, 2 * Math.PI)
        End Sub

        ''' <summary>
        ''' The arc of the circle from startAngle to endAngle, in radians counter-clockwise from
        ''' the positive x axis, as in VB6.
        ''' </summary>
        Public Sub Circle(x As Single, y As Single, radius As Single, color As Integer, startAngle As Single, endAngle As Single)
            Dim r As Single = PixelX(radius) - PixelX(0)
            Dim startDeg As Double = startAngle * 180 / Math.PI
            Dim sweep As Double = (endAngle - startAngle) * 180 / Math.PI
            If sweep <= 0 Then sweep += 360
            Using p As Pen = NewPen(color)
                Page.DrawArc(p, PixelX(x) - r, PixelY(y) - r, 2 * r, 2 * r, CSng(-startDeg), CSng(-sweep))
            End Using
        End Sub

        Public Sub NewPage()
            Dim g As Graphics = Page
            g.Dispose()
            mGraphics = Nothing
            mX = 0
            mY = 0
        End Sub

        ''' <summary>
        ''' Ends the print job: writes each page as a PNG file and starts over.
        ''' </summary>
        Public Sub EndDoc()
            Dim folder As String = Environment.GetEnvironmentVariable("PRINTER_OUTPUT_DIR")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "printout")
            Directory.CreateDirectory(folder)
            Dim stamp As String = Format(Now, "yyyyMMdd_HHmmss")
            For i As Integer = 0 To mPages.Count - 1
                mPages(i).Save(Path.Combine(folder, stamp & "_page" & (i + 1) & ".png"), Imaging.ImageFormat.Png)
                mPages(i).Dispose()
            Next
            mPages.Clear()
            If mGraphics IsNot Nothing Then mGraphics.Dispose()
            mGraphics = Nothing
        End Sub
    End Class

End Namespace
