' clsPDFCreator: a stand-in for the report class that the report code draws through but whose
' source is missing. It is written from its callers (MDIParent1's print, export and report files:
' the export handlers, PDFHeader, PDFFooter and the page routines) and has only the members and
' enums they use. The PDF writing is handed on to PDFsharp. Coordinates are millimetres on an A4
' portrait page with y counted up from the bottom edge, as the callers assume, and font sizes are
' points. Arial is drawn with Liberation Sans and Times New Roman with Liberation Serif (the
' fonts-liberation files; same widths, and they hold Greek), embedded by PDFsharp.
' The object named with StartObject ("Footers", not on the first page) is recorded and drawn,
' when the file is closed, on each page after the first that named it with DrawObject.
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Public Class clsPDFCreator

    Public Enum pdfTextAlign
        pdfAlignLeft
        pdfCenter
        pdfAlignRight
    End Enum

    Public Enum pdfPathOptions
        Stroked
        Filled
    End Enum

    Public Enum pdfFontStyle
        pdfNormal
        pdfBold
    End Enum

    Public Enum pdfScaleMode
        pdfMillimeter
    End Enum

    Public Enum pdfPaperSize
        pdfA4
    End Enum

    Public Enum pdfPageOrientation
        pdfPortrait
    End Enum

    Public Enum pdfObjectType
        pdfNotFirstPage
    End Enum

    ' Only millimetres, A4, portrait and margin 0 are ever asked for, and those are what is drawn.
    Public Property Title As String
    Public Property ScaleMode As pdfScaleMode
    Public Property PaperSize As pdfPaperSize
    Public Property Margin As Double
    Public Property Orientation As pdfPageOrientation

    ' Pages begun in this document, so also the number of the page being drawn. The callers read
    ' it for "page n" and "of N" and set it back to 0 after ClosePDFFile.
    Public mvarPages As Integer

    Private Const PtPerMm As Double = 72 / 25.4
    Private Const PageWidthMm As Double = 210
    Private Const PageHeightMm As Double = 297
    Private Const FontFolder As String = "/usr/share/fonts/truetype/liberation/"

    Private mDoc As PdfDocument
    Private mFile As String
    Private mPage As PdfPage
    Private mGfx As XGraphics
    ' Font id -> family name and style, from LoadFont.
    Private mFonts As New Dictionary(Of String, KeyValuePair(Of String, XFontStyleEx))
    ' Named objects: their drawing, recorded between StartObject and EndObject.
    Private mObjects As New Dictionary(Of String, List(Of Action(Of XGraphics)))
    Private mRecording As List(Of Action(Of XGraphics))
    ' DrawObject calls: the page, its number and the object's name.
    Private mObjectUses As New List(Of Tuple(Of PdfPage, Integer, String))

    ' Drawing state of the page (or object) being drawn.
    Private mFill As XBrush
    Private mLineWidth As Double
    Private mDashOn As Double
    Private mDashOff As Double
    Private mPointX As Double
    Private mPointY As Double

    Shared Sub New()
        GlobalFontSettings.FontResolver = New LiberationFonts()
    End Sub

    Public Sub InitPDFFile(ByVal fileName As String)
        mFile = fileName
        mDoc = New PdfDocument()
        mPage = Nothing
        mGfx = Nothing
        mFonts.Clear()
        mObjects.Clear()
        mRecording = Nothing
        mObjectUses.Clear()
        mvarPages = 0
        ResetState()
    End Sub

    Public Sub LoadFont(ByVal fontId As String, ByVal fontName As String, ByVal style As pdfFontStyle)
        mFonts(fontId) = New KeyValuePair(Of String, XFontStyleEx)(fontName,
            If(style = pdfFontStyle.pdfBold, XFontStyleEx.Bold, XFontStyleEx.Regular))
    End Sub

    Public Sub BeginPage()
        mvarPages += 1
        mPage = mDoc.AddPage()
        mPage.Width = XUnit.FromMillimeter(PageWidthMm)
        mPage.Height = XUnit.FromMillimeter(PageHeightMm)
        mGfx = XGraphics.FromPdfPage(mPage)
        ResetState()
    End Sub

    Public Sub EndPage()
        mGfx.Dispose()
        mGfx = Nothing
    End Sub

    Public Sub MoveTo(ByVal x As Double, ByVal y As Double)
        mPointX = x
        mPointY = y
    End Sub

    Public Sub LineTo(ByVal x As Double, ByVal y As Double, ByVal options As pdfPathOptions)
        Dim pen = NewPen()
        Dim x0 = mPointX, y0 = mPointY
        Draw(Sub(g) g.DrawLine(pen, PtX(x0), PtY(y0), PtX(x), PtY(y)))
        mPointX = x
        mPointY = y
    End Sub

    ' (x, y) is the lower-left corner; radius rounds the corners.
    Public Sub Rectangle(ByVal x As Double, ByVal y As Double, ByVal w As Double, ByVal h As Double, ByVal options As pdfPathOptions, Optional ByVal radius As Double = 0)
        Dim pen As XPen = Nothing, brush As XBrush = Nothing
        PenOrBrush(options, pen, brush)
        Dim r = Math.Min(radius, Math.Min(w, h) / 2) * PtPerMm
        Draw(Sub(g)
                 If r > 0 Then
                     g.DrawRoundedRectangle(pen, brush, PtX(x), PtY(y + h), w * PtPerMm, h * PtPerMm, 2 * r, 2 * r)
                 Else
                     g.DrawRectangle(pen, brush, PtX(x), PtY(y + h), w * PtPerMm, h * PtPerMm)
                 End If
             End Sub)
    End Sub

    Public Sub DrawCircle(ByVal x As Double, ByVal y As Double, ByVal r As Double, ByVal options As pdfPathOptions)
        Dim pen As XPen = Nothing, brush As XBrush = Nothing
        PenOrBrush(options, pen, brush)
        Draw(Sub(g) g.DrawEllipse(pen, brush, PtX(x - r), PtY(y + r), 2 * r * PtPerMm, 2 * r * PtPerMm))
    End Sub

    ' color is a VB RGB value (red + 256 green + 65536 blue). It fills shapes and colours text;
    ' lines stay black.
    Public Sub SetColorFill(ByVal color As Integer)
        mFill = New XSolidBrush(XColor.FromArgb(color And &HFF, (color >> 8) And &HFF, (color >> 16) And &HFF))
    End Sub

    Public Sub SetLineWidth(ByVal width As Double)
        mLineWidth = width * PtPerMm
    End Sub

    ' Dash and gap lengths in mm; (0, 0) draws solid lines again.
    Public Sub SetDash(ByVal dashOn As Double, ByVal dashOff As Double)
        mDashOn = dashOn
        mDashOff = dashOff
    End Sub

    ' (x, y) is on the baseline; the text starts, is centred or ends at x.
    Public Sub DrawText(ByVal x As Double, ByVal y As Double, ByVal text As String, ByVal fontId As String, ByVal size As Double, ByVal align As pdfTextAlign, Optional ByVal rotation As Double = 0)
        If text = "" Then Exit Sub
        Dim font = NewFont(fontId, size)
        Dim brush = mFill
        Draw(Sub(g)
                 If rotation = 0 Then
                     g.DrawString(text, font, brush, PtX(x), PtY(y), AlignFormat(align))
                 Else
                     ' Degrees counter-clockwise; the page's own y runs downward.
                     Dim state = g.Save()
                     g.RotateAtTransform(-rotation, New XPoint(PtX(x), PtY(y)))
                     g.DrawString(text, font, brush, PtX(x), PtY(y), AlignFormat(align))
                     g.Restore(state)
                 End If
             End Sub)
    End Sub

    ' Word-wraps text at spaces to width w; the first line's baseline is y and each further line
    ' sits 0.5 mm per point of size lower. Nothing is clipped to the height h.
    Public Sub DrawMultilineText(ByVal x As Double, ByVal y As Double, ByVal w As Double, ByVal h As Double, ByVal text As String, ByVal fontId As String, ByVal size As Double, ByVal align As pdfTextAlign)
        If text = "" Then Exit Sub
        Dim font = NewFont(fontId, size)
        Dim brush = mFill
        Draw(Sub(g)
                 Dim lines As New List(Of String)
                 Dim line As String = Nothing
                 For Each word In text.Split(" "c)
                     If line Is Nothing Then
                         line = word
                     ElseIf g.MeasureString((line & " " & word).TrimEnd(), font).Width <= w * PtPerMm Then
                         line = line & " " & word
                     Else
                         lines.Add(line.TrimEnd())
                         line = If(word = "", Nothing, word)
                     End If
                 Next
                 If line IsNot Nothing Then lines.Add(line.TrimEnd())
                 For i = 0 To lines.Count - 1
                     g.DrawString(lines(i), font, brush, PtX(x), PtY(y - i * 0.5 * size), AlignFormat(align))
                 Next
             End Sub)
    End Sub

    Public Sub StartObject(ByVal name As String, ByVal objectType As pdfObjectType)
        mRecording = New List(Of Action(Of XGraphics))
        mObjects(name) = mRecording
        ResetState()
    End Sub

    Public Sub EndObject()
        mRecording = Nothing
    End Sub

    Public Sub DrawObject(ByVal name As String)
        mObjectUses.Add(Tuple.Create(mPage, mvarPages, name))
    End Sub

    Public Sub ClosePDFFile()
        ' The only object type is pdfNotFirstPage, so page 1 never shows an object.
        For Each use In mObjectUses
            If use.Item2 > 1 AndAlso mObjects.ContainsKey(use.Item3) Then
                Using g = XGraphics.FromPdfPage(use.Item1, XGraphicsPdfPageOptions.Append)
                    For Each paint In mObjects(use.Item3)
                        paint(g)
                    Next
                End Using
            End If
        Next
        mDoc.Info.Title = Title
        mDoc.Save(mFile)
        mDoc.Dispose()
        mDoc = Nothing
    End Sub

    ' Draws on the page now, or records the drawing for the object being defined.
    Private Sub Draw(ByVal paint As Action(Of XGraphics))
        If mRecording IsNot Nothing Then
            mRecording.Add(paint)
        ElseIf mGfx IsNot Nothing Then
            paint(mGfx)
        End If
    End Sub

    Private Sub ResetState()
        mFill = XBrushes.Black
        mLineWidth = 1
        mDashOn = 0
        mDashOff = 0
        mPointX = 0
        mPointY = 0
    End Sub

    Private Function NewPen() As XPen
        Dim pen As New XPen(XColors.Black, mLineWidth)
        If mDashOn > 0 OrElse mDashOff > 0 Then
            ' PDFsharp counts the pattern in line widths.
            pen.DashStyle = XDashStyle.Custom
            pen.DashPattern = New Double() {mDashOn * PtPerMm / mLineWidth, mDashOff * PtPerMm / mLineWidth}
        End If
        Return pen
    End Function

    Private Sub PenOrBrush(ByVal options As pdfPathOptions, ByRef pen As XPen, ByRef brush As XBrush)
        If options = pdfPathOptions.Filled Then
            brush = mFill
        Else
            pen = NewPen()
        End If
    End Sub

    ' An id that was never loaded draws in Arial.
    Private Function NewFont(ByVal fontId As String, ByVal size As Double) As XFont
        Dim face As KeyValuePair(Of String, XFontStyleEx) = Nothing
        If fontId Is Nothing OrElse Not mFonts.TryGetValue(fontId, face) Then
            face = New KeyValuePair(Of String, XFontStyleEx)("Arial", XFontStyleEx.Regular)
        End If
        Return New XFont(face.Key, size, face.Value)
    End Function

    Private Shared Function AlignFormat(ByVal align As pdfTextAlign) As XStringFormat
        Select Case align
            Case pdfTextAlign.pdfCenter
                Return XStringFormats.BaseLineCenter
            Case pdfTextAlign.pdfAlignRight
                Return XStringFormats.BaseLineRight
            Case Else
                Return XStringFormats.BaseLineLeft
        End Select
    End Function

    Private Shared Function PtX(ByVal x As Double) As Double
        Return x * PtPerMm
    End Function

    Private Shared Function PtY(ByVal y As Double) As Double
        Return (PageHeightMm - y) * PtPerMm
    End Function

    ' Times New Roman -> Liberation Serif, anything else (Arial) -> Liberation Sans.
    Private Class LiberationFonts
        Implements IFontResolver

        Public Function ResolveTypeface(ByVal familyName As String, ByVal isBold As Boolean, ByVal isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo(If(familyName = "Times New Roman", "LiberationSerif", "LiberationSans") &
                                        If(isBold, "-Bold", "-Regular"))
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            Return File.ReadAllBytes(FontFolder & faceName & ".ttf")
        End Function
    End Class

End Class
