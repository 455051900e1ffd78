' Produces the report both as a printed document and as a PDF file. Printing runs through
' PrintDocument1's events: BeginPrint sets PageNumber to 0, and each PrintPage call draws the page
' PageNumber selects, sets HasMorePages, then advances PageNumber, so a job yields three pages.
' Language picks English or Greek text, and the cover fields come from StructureBuilding. The PDF
' export configures the shared clPDF writer, registers font ids, calls the page routines in
' sequence, defines a "Footers" object holding the page total, closes the file and resets
' clPDF.mvarPages. PDFHeader and PDFFooter draw the running header and footer in millimetre
' coordinates on A4.
Imports System.Drawing.Printing
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index of the page the next PrintPage call draws: 0 is the cover, 1 the table page, 2 the
    ''' last page. It is a field because each page is a separate event call, and PrintPage
    ''' increments it after drawing.
    ''' </summary>
    Dim PageNumber As Integer

    ''' <summary>
    ''' Called by the printing system once per page; it draws the page chosen by PageNumber and
    ''' Language, and the HasMorePages value it sets decides whether it is called again.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Static, so it keeps its value across page calls and across jobs; it is the offset into
        ' the cover text passed to Mid when measuring, and with Cnt at 0 the whole string is
        ' measured.
        Static Cnt As Integer
        Dim Charcnt As Integer
        ' Each call creates its own three fonts, and all of them are disposed at the end of the
        ' call.
        Dim mTheFont As Font = New Font("Arial", 28, FontStyle.Bold)
        Dim mTheMediumFont As Font = New Font("Arial", 14, FontStyle.Regular)
        Dim mTheSmallFont As Font = New Font("Arial", 12, FontStyle.Regular)
        Dim PrintAreaHeight As Integer
        Dim PrintAreaWidth As Integer
        Dim LeftMargin As Integer
        Dim TopMargin As Integer

        ' Isolate the default page settings within an enumeration of
        ' paper sizes to look for the PaperKind of A4.
        Dim PS As Printing.PageSettings = PrintDocument1.DefaultPageSettings
        ' Looks through the printer's paper list for A4 and assigns the first match to the default
        ' page settings. If the printer lists no A4, the paper size already set stays in use.
        For PaperIndex As Integer = 0 To PS.PrinterSettings.PaperSizes.Count - 1
            If PS.PrinterSettings.PaperSizes(PaperIndex).Kind = Printing.PaperKind.A4 Then
                PS.PaperSize = PS.PrinterSettings.PaperSizes(PaperIndex)
                Exit For ' Stop the search once A4 is discovered.
            End If
        Next

        ' Capture the printer's area definitions for the selected paper.
        PrintAreaHeight = PS.PaperSize.Height - _
            PS.Margins.Top - PS.Margins.Bottom
        ' Paper sizes and margins are in hundredths of an inch. For A4 (827 x 1169) with 100 on
        ' every margin, the printable area is 627 wide and 969 high.
        PrintAreaWidth = PS.PaperSize.Width - _
            PS.Margins.Left - PS.Margins.Right
        ' These starting values are changed later in the drawing code to step down and across the
        ' page.
        LeftMargin = PS.Margins.Left
        TopMargin = PS.Margins.Top
        PS = Nothing
        ' if the user selects Landscape Mode chosen then flip the printing area so
        ' that the right side is printed.  Remember that this process only changes the 
        ' Rectangle area of the printed page.  The orientation of the page is 
        ' changed by the PrintDocument1.DefaultPageSettings.Landscape method.
        If PrintDocument1.DefaultPageSettings.Landscape Then
            ' Swaps the two extents, so the A4 example becomes 969 wide and 627 high; the margins
            ' themselves are not swapped.
            Dim intHold As Integer = PrintAreaHeight
            PrintAreaHeight = PrintAreaWidth
            PrintAreaWidth = intHold
        End If

        ' Create the printing rectangle
        Dim PrintingRectangle As _
                        New Rectangle(LeftMargin, TopMargin, _
                        PrintAreaWidth, PrintAreaHeight)
        ' Default format, used for the cell text on the table page.
        Dim sf As StringFormat = New StringFormat()
        ' Compute the lines to be displayed per page using the basic premise
        ' that the height of the printing area will be divided
        ' by the height of the font.
        Dim LinesPerPage As Integer = _
            PrintAreaHeight / mTheMediumFont.Height
        ' Use the LineLimit flag to ensure you will only print the maximum
        ' number of lines which are available in the printing area.  Note 
        ' that the value assigned to Charcnt and Linecnt will come out of the
        ' MeasureString method.
        Dim fmt As StringFormat = _
            New StringFormat(StringFormatFlags.LineLimit)
        ' MeasureString sets this to the number of lines the measured text takes inside the given
        ' box, and the cover layout below spaces its blocks by it.
        Dim Linecnt As Integer

        ' use Charcnt to accomodate both portrait and landscape settings.  
        ' CharCnt = The Index into the String of the first character not printed
        Cnt = Cnt + Charcnt
        ' Language False gives the English pages and True the Greek ones; both branches draw at
        ' the same positions.
        If Language = False Then
            Select Case PageNumber

                ' Cover page with the title, the structure fields, the date, the signature label,
                ' a note and a footer.
                Case 0

                    Dim strFirstPage As String = "Risk management assessment according to IEC 62305-2:2010"

                    ' With LineLimit, only whole lines that fit in the box are counted, so Linecnt
                    ' becomes the number of lines the title wraps to and Charcnt the number of
                    ' characters that fit.
                    e.Graphics.MeasureString(Mid(strFirstPage, Cnt + 1), _
                                mTheFont, New SizeF(PrintAreaWidth, _
                                PrintAreaHeight), fmt, Charcnt, Linecnt)

                    ' Print the string defined above.
                    e.Graphics.DrawString(strFirstPage, mTheFont, Brushes.Black, _
                            PrintingRectangle, fmt)

                    ' Moves below the title plus two blank lines of the title font. For instance,
                    ' a two-line title with a font height of 45 moves TopMargin down by 45 * 4 =
                    ' 180.
                    TopMargin = TopMargin + mTheFont.Height * (Linecnt + 2)

                    ' The four fields separated by blank lines take seven lines, so eight
                    ' medium-font lines hold them with one line to spare.
                    Dim BlockHeight As Integer = mTheMediumFont.Height * 8
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
                    PrintAreaWidth, BlockHeight)

                    strFirstPage = "Code: " & StructureBuilding.Code & _
                    vbLf & vbLf & "Name: " & StructureBuilding.Name & vbLf & vbLf & _
                    "Address: " & StructureBuilding.Address & vbLf & vbLf & _
                    "Engineer name: " & StructureBuilding.EngineerName

                    e.Graphics.MeasureString(Mid(strFirstPage, Cnt + 1), _
                                mTheMediumFont, New SizeF(PrintAreaWidth, _
                                BlockHeight), fmt, Charcnt, Linecnt)

                    e.Graphics.DrawString(strFirstPage, mTheMediumFont, Brushes.Black, PrintingRectangle, fmt)
                    ' Skips the whole field block plus one title-font height of gap before the
                    ' date.
                    TopMargin = TopMargin + (mTheFont.Height + BlockHeight)
                    ' A fixed x of 500 puts the date and the signature label in a column to the
                    ' right of the fields.
                    LeftMargin = 500
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
PrintAreaWidth, BlockHeight)
                    ' Today is a Date, so it is converted to text in the current culture's short
                    ' date format.
                    e.Graphics.DrawString(Today, mTheSmallFont, Brushes.Black, _
            PrintingRectangle, fmt)
                    TopMargin = TopMargin + mTheFont.Height
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
PrintAreaWidth, BlockHeight)
                    e.Graphics.DrawString("Engineer signature", mTheSmallFont, Brushes.Black, _
            PrintingRectangle, fmt)
                    ' Leaves 320 units of blank space under the signature label before the note.
                    TopMargin = TopMargin + 320
                    ' Restores the left margin from the page settings, so the note uses the full
                    ' printable width again.
                    LeftMargin = PrintDocument1.DefaultPageSettings.Margins.Left
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
                           PrintAreaWidth, BlockHeight)
                    e.Graphics.DrawString("Note: This software can be used to calculate Risk Management" & _
                   " according to IEC 62305-2 standard, and does not replace the standard in any circumstance." & _
                    " One can use the standard to make Risk Management calculations.", mTheSmallFont, Brushes.Black, _
            PrintingRectangle, fmt)
                    ' The footer is placed from the page bounds, not the margins: the text sits 62
                    ' units above the bottom edge, with a gray rule one unit lower running from x
                    ' 100 to x 680.
                    e.Graphics.DrawString("DORSANOR software, version 1.1", mTheSmallFont, Brushes.Gray, 100, _
                                             e.PageBounds.Height - 62)
                    e.Graphics.DrawLine(Pens.Gray, 100, e.PageBounds.Height - 61, 680, e.PageBounds.Height - 61)
                    ' Indicate more pages are to be printed.
                    e.HasMorePages = True


                ' Table page: a shaded header bar, a shaded first row and first column, and a grid
                ' of plain cells.
                Case 1

                    ' The table starts at the top-left margin, since LeftMargin still holds the
                    ' margin read for this call.
                    TopMargin = PrintDocument1.DefaultPageSettings.Margins.Top
                    ' The header bar is 500 wide, the width of five 100-unit columns.
                    Dim Rec2 As New Rectangle(LeftMargin, TopMargin, 500, 50)
                    e.Graphics.FillRectangle(SystemBrushes.ControlLight, Rec2)
                    e.Graphics.DrawRectangle(Pens.Black, Rec2)


                    TopMargin = TopMargin + 50
                    ' First row: five shaded 100 x 40 cells drawn left to right. LeftMargin ends
                    ' 500 further right and is moved back after the loop.
                    For LnCnt As Integer = 1 To 5
                        Rec2 = New Rectangle(LeftMargin, TopMargin, 100, 40)
                        e.Graphics.FillRectangle(SystemBrushes.ControlLight, Rec2)
                        e.Graphics.DrawRectangle(Pens.Black, Rec2)
                        e.Graphics.DrawString("test", mTheMediumFont, Brushes.Black, Rec2, sf)
                        LeftMargin = LeftMargin + 100
                    Next
                    TopMargin = TopMargin + 40
                    LeftMargin = LeftMargin - (100 * 5)
                    ' First column: five shaded cells stacked downward, starting one row below the
                    ' first row, which leaves TopMargin five rows lower.
                    For LnCnt As Integer = 1 To 5
                        Rec2 = New Rectangle(LeftMargin, TopMargin, 100, 40)
                        e.Graphics.FillRectangle(SystemBrushes.ControlLight, Rec2)
                        e.Graphics.DrawRectangle(Pens.Black, Rec2)
                        e.Graphics.DrawString("Δοκιμή", mTheMediumFont, Brushes.Black, Rec2, sf)
                        TopMargin = TopMargin + 40

                    Next
                    ' Trace with top T and left L: after the column TopMargin is T + 290.
                    ' Subtracting 240 gives T + 50, and the inner loop adds 40 before each row, so
                    ' the first grid row lands at T + 90, level with the first column cell. Adding
                    ' the cell width starts the grid at L + 100.
                    LeftMargin = LeftMargin + Rec2.Width
                    TopMargin = TopMargin - (40 * 6)
                    ' Five rows of four unshaded cells fill the area to the right of the first
                    ' column and below the first row.
                    For LnCnt2 As Integer = 1 To 5
                        TopMargin = TopMargin + 40
                        For LnCnt As Integer = 1 To 4
                            Rec2 = New Rectangle(LeftMargin, TopMargin, 100, 40)
                            e.Graphics.DrawRectangle(Pens.Black, Rec2)
                            e.Graphics.DrawString("b", mTheMediumFont, Brushes.Black, Rec2, sf)
                            LeftMargin = LeftMargin + 100
                        Next
                        ' Returns to the grid's left edge before the next row.
                        LeftMargin = LeftMargin - (100 * 4)
                    Next
                    ' Requests one more call, which draws the last page.
                    e.HasMorePages = True


                ' Last page: draws three fixed labels on one line and sets HasMorePages to False,
                ' which ends the job.
                Case 2


                    e.Graphics.DrawString("33", mTheMediumFont, Brushes.Black, 100, 100)
                    e.Graphics.DrawString("33", mTheMediumFont, Brushes.Black, 250, 100)
                    e.Graphics.DrawString("33", mTheMediumFont, Brushes.Black, 320, 100)
                    e.HasMorePages = False


            End Select

        Else
            Select Case PageNumber

                ' Greek cover page; the layout and spacing match the English cover, and only the
                ' title and labels differ.
                Case 0

                    Dim strFirstPage As String = "Μελέτη αντικεραυνικής προστασίας σύμφωνα με το προτυπο IEC 62305-2:2010"
                    e.Graphics.MeasureString(Mid(strFirstPage, Cnt + 1), _
                                mTheFont, New SizeF(PrintAreaWidth, _
                                PrintAreaHeight), fmt, Charcnt, Linecnt)

                    ' Print the string defined above.
                    e.Graphics.DrawString(strFirstPage, mTheFont, Brushes.Black, _
                            PrintingRectangle, fmt)

                    TopMargin = TopMargin + mTheFont.Height * (Linecnt + 2)

                    Dim BlockHeight As Integer = mTheMediumFont.Height * 8
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
                    PrintAreaWidth, BlockHeight)

                    ' The Greek labels change the string lengths, but BlockHeight still allows
                    ' eight lines, as in the English branch.
                    strFirstPage = "Κωδικός: " & StructureBuilding.Code & _
                    vbLf & vbLf & "Ιδιοκτήτης: " & StructureBuilding.Name & vbLf & vbLf & _
                    "Διεύθυνση: " & StructureBuilding.Address & vbLf & vbLf & _
                    "Μηχανικός: " & StructureBuilding.EngineerName

                    e.Graphics.MeasureString(Mid(strFirstPage, Cnt + 1), _
                                mTheMediumFont, New SizeF(PrintAreaWidth, _
                                BlockHeight), fmt, Charcnt, Linecnt)

                    e.Graphics.DrawString(strFirstPage, mTheMediumFont, Brushes.Black, PrintingRectangle, fmt)
                    TopMargin = TopMargin + (mTheFont.Height + BlockHeight)
                    LeftMargin = 500
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
PrintAreaWidth, BlockHeight)
                    e.Graphics.DrawString(Today, mTheSmallFont, Brushes.Black, _
            PrintingRectangle, fmt)
                    TopMargin = TopMargin + mTheFont.Height
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
PrintAreaWidth, BlockHeight)
                    e.Graphics.DrawString("Υπογραφή Μηχανικού", mTheSmallFont, Brushes.Black, _
            PrintingRectangle, fmt)
                    TopMargin = TopMargin + 320
                    LeftMargin = PrintDocument1.DefaultPageSettings.Margins.Left
                    PrintingRectangle = New Rectangle(LeftMargin, TopMargin, _
                           PrintAreaWidth, BlockHeight)
                    e.Graphics.DrawString("Σημείωση: This software can be used to calculate Risk Management" & _
                   " according to IEC 62305-2 standard, and does not replace the standard in any circumstance." & _
                    " One can use the standard to make Risk Management calculations.", mTheSmallFont, Brushes.Black, _
            PrintingRectangle, fmt)
                    e.Graphics.DrawString("Πρόγραμμα DORSANOR, έκδοση 1.1", mTheSmallFont, Brushes.Gray, 100, _
                                             e.PageBounds.Height - 62)
                    e.Graphics.DrawLine(Pens.Gray, 100, e.PageBounds.Height - 61, 680, e.PageBounds.Height - 61)
                    ' Indicate more pages are to be printed.
                    e.HasMorePages = True


                ' Same table layout and cell contents as the English table page.
                Case 1

                    TopMargin = PrintDocument1.DefaultPageSettings.Margins.Top
                    Dim Rec2 As New Rectangle(LeftMargin, TopMargin, 500, 50)
                    e.Graphics.FillRectangle(SystemBrushes.ControlLight, Rec2)
                    e.Graphics.DrawRectangle(Pens.Black, Rec2)


                    TopMargin = TopMargin + 50
                    For LnCnt As Integer = 1 To 5
                        Rec2 = New Rectangle(LeftMargin, TopMargin, 100, 40)
                        e.Graphics.FillRectangle(SystemBrushes.ControlLight, Rec2)
                        e.Graphics.DrawRectangle(Pens.Black, Rec2)
                        e.Graphics.DrawString("test", mTheMediumFont, Brushes.Black, Rec2, sf)
                        LeftMargin = LeftMargin + 100
                    Next
                    TopMargin = TopMargin + 40
                    LeftMargin = LeftMargin - (100 * 5)
                    For LnCnt As Integer = 1 To 5
                        Rec2 = New Rectangle(LeftMargin, TopMargin, 100, 40)
                        e.Graphics.FillRectangle(SystemBrushes.ControlLight, Rec2)
                        e.Graphics.DrawRectangle(Pens.Black, Rec2)
                        e.Graphics.DrawString("Δοκιμή", mTheMediumFont, Brushes.Black, Rec2, sf)
                        TopMargin = TopMargin + 40
                    Next
                    LeftMargin = LeftMargin + Rec2.Width
                    TopMargin = TopMargin - (40 * 6)
                    For LnCnt2 As Integer = 1 To 5
                        TopMargin = TopMargin + 40
                        For LnCnt As Integer = 1 To 4
                            Rec2 = New Rectangle(LeftMargin, TopMargin, 100, 40)
                            e.Graphics.DrawRectangle(Pens.Black, Rec2)
                            e.Graphics.DrawString("b", mTheMediumFont, Brushes.Black, Rec2, sf)
                            LeftMargin = LeftMargin + 100
                        Next
                        LeftMargin = LeftMargin - (100 * 4)
                    Next
                    e.HasMorePages = True


                ' Same closing page as the English branch; it ends the job.
                Case 2


                    e.Graphics.DrawString("33", mTheMediumFont, Brushes.Black, 100, 100)
                    e.Graphics.DrawString("33", mTheMediumFont, Brushes.Black, 250, 100)
                    e.Graphics.DrawString("33", mTheMediumFont, Brushes.Black, 320, 100)
                    e.HasMorePages = False

            End Select
        End If

        ' Case 2 ends the job with PageNumber at 3; BeginPrint sets it to 0 again for the next job.
        PageNumber += 1
        ' The fonts are disposed here because each page call creates new ones.
        mTheFont.Dispose() : mTheMediumFont.Dispose() : mTheSmallFont.Dispose()
    End Sub

    ''' <summary>
    ''' Runs at the start of every job, including each print preview render, so every run begins at
    ''' the cover page.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        PageNumber = 0
    End Sub
    ''' <summary>
    ''' Asks for a target file and then writes the whole report through clPDF. If the dialog is
    ''' cancelled, nothing is written.
    ''' </summary>
    Private Sub ExportPDFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportPDFToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog()
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Only .pdf files are offered in the dialog.
        SaveFileDialog1.Filter = "PDF Files (*.pdf)|*.pdf"
        If SaveFileDialog1.ShowDialog(Me) = DialogResult.OK Then
            Dim strFile As String = SaveFileDialog1.FileName
            ' clPDF is shared state: its settings, fonts and page counter last between exports,
            ' which is why mvarPages is reset after the file is closed. With millimetre units, the
            ' A4 page is 210 x 297, matching the coordinates used by the page routines.
            With clPDF
                'The documents title
                .Title = "DORSANOR IEC 62305-2:2010"

                'Use millimeters
                .ScaleMode = clsPDFCreator.pdfScaleMode.pdfMillimeter

                'Use A4 as paper size
                .PaperSize = clsPDFCreator.pdfPaperSize.pdfA4

                'No margin needed
                .Margin = 0

                'Use portrait mode 
                .Orientation = clsPDFCreator.pdfPageOrientation.pdfPortrait

                'Initialize the PDF file
                .InitPDFFile(strFile)

                '********************************************
                'Add all required fonts and save their id's.
                '********************************************

                'Times New Roman is a serif font
                .LoadFont("Fnt1", "Times New Roman", clsPDFCreator.pdfFontStyle.pdfNormal)
                ' Fonts are registered after InitPDFFile and before any page, so the page routines
                ' can refer to them by the ids Fnt1 to Fnt5. Fnt2 and Fnt3 get the same Arial
                ' faces whichever Language is set.
                If Language = False Then
                    ' Arial is a sans serif font
                    .LoadFont("Fnt2", "Arial", clsPDFCreator.pdfFontStyle.pdfNormal)
                    .LoadFont("Fnt3", "Arial", clsPDFCreator.pdfFontStyle.pdfBold)
                Else
                    ' Arial is a sans serif font
                    .LoadFont("Fnt2", "Arial", clsPDFCreator.pdfFontStyle.pdfNormal)
                    .LoadFont("Fnt3", "Arial", clsPDFCreator.pdfFontStyle.pdfBold)
                End If
                ' Fnt4 is the font used for the running header and footer text.
                .LoadFont("Fnt4", "Arial", clsPDFCreator.pdfFontStyle.pdfNormal)
                .LoadFont("Fnt5", "Arial", clsPDFCreator.pdfFontStyle.pdfBold)

                'Generate pages
                Call Page0() 'Begin first page
                ' The remaining page routines run after the cover in this fixed sequence.
                Call Page1()
                Call Page2()
                Call Page3()
                Call Page4()
                Call Page5()
                Call Page6()
                Call Page7()
                Call Page8()
                Call Page9()
                Call Page10()
                ' The annex pages follow the ten numbered pages.
                Call AnnexPage1()
                Call AnnexPage2()
                Call AnnexPage3()
                Call AnnexPage4()
                Call AnnexPage5()
                Call AnnexPage6()
                ' After this last page, the Footers object is defined, so its "of" text is
                ' computed from mvarPages - 1 once every page exists. PDFFooter's DrawObject call
                ' on each page refers to that object by name, and pdfNotFirstPage keeps it off the
                ' cover.
                Call AnnexPage7()
                '
                '-- Create Header/ Footer object
                .StartObject("Footers", clsPDFCreator.pdfObjectType.pdfNotFirstPage)
                '
                '-- Footer
                .DrawText(200, 15, "of " & Trim$(.mvarPages - 1), "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
                '
                '-- End object definition
                .EndObject()


                'The Pdf file has to be closed.
                .ClosePDFFile()

            End With
            ' Resets the page counter read by PDFFooter and the Footers object, so the next export
            ' through the same clPDF counts from the start.
            clPDF.mvarPages = 0
        End If


    End Sub
    ''' <summary>
    ''' Draws the running header in millimetres: a rule from x 10 to 200 at y 280, which is 10 mm in
    ''' from each side of the 210 mm page. Above the rule, the structure name and address are
    ''' stacked at the left, and the report title is right-aligned to x 200.
    ''' </summary>
    Private Sub PDFHeader()
        'Draw a line, define start and end point
        clPDF.MoveTo(10, 280) 'set starting point
        clPDF.LineTo(200, 280, clsPDFCreator.pdfPathOptions.Stroked)

        'Draw some text

        clPDF.DrawText(16, 288, StructureBuilding.Name, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(16, 284, StructureBuilding.Address, "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(200, 285, "Risk Management assessment IEC 62305-2:2010", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)

    End Sub
    ''' <summary>
    ''' Draws the running footer: a rule at y 20, the version text at the left, and "page n" at x
    ''' 175 with n = mvarPages - 1. It then draws the shared Footers object, which supplies the
    ''' right-aligned "of" total at x 200.
    ''' </summary>
    Private Sub PDFFooter()
        'Draw line
        clPDF.MoveTo(10, 20)
        clPDF.LineTo(200, 20, clsPDFCreator.pdfPathOptions.Stroked)

        'Draw text
        clPDF.DrawText(10, 15, "DORSANOR software, version 1.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(175, 15, "page " & Trim$(clPDF.mvarPages - 1), "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawObject("Footers")

    End Sub
    ''' <summary>
    ''' Cover page. It draws its own footer rule and version text instead of calling PDFFooter, so
    ''' no page number and no Footers object appear on it.
    ''' </summary>
    Private Sub Page0()
        With clPDF

            'Begin page
            .BeginPage()

            'Page Footer
            clPDF.MoveTo(10, 20)
            clPDF.LineTo(200, 20, clsPDFCreator.pdfPathOptions.Stroked)

            'Draw text
            clPDF.DrawText(10, 15, "DORSANOR software, version 1.1", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            'Define some text
            .DrawText(105, 240, "Risk management assessment", "Fnt2", 28, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The title lines step down 15 mm from y 240, so larger y values sit higher on the
            ' page.
            .DrawText(105, 225, "according to", "Fnt2", 28, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(105, 210, "IEC 62305-2:2010", "Fnt2", 28, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Labels are right-aligned at x 62 and values left-aligned at x 70, leaving an 8 mm
            ' gap between the two columns; rows are 15 mm apart.
            .DrawText(62, 180, "Code: ", "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
            .DrawText(62, 165, "Name: ", "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
            .DrawText(62, 150, "Address: ", "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
            .DrawText(62, 135, "Engineer name: ", "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
            'Draw text (in black letters)
            .DrawText(70, 180, StructureBuilding.Code, "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(70, 165, StructureBuilding.Name, "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(70, 150, StructureBuilding.Address, "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(70, 135, StructureBuilding.EngineerName, "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            'Date and signature
            .DrawText(180, 80, Today, "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
            ' The date and the signature label are both right-aligned to x 180, 10 mm apart.
            .DrawText(180, 70, "Engineer signature", "Fnt2", 14, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)

            ' Wraps the note in 8-point text inside the area given by the four coordinates,
            ' starting at y 30, which is above the footer rule at y 20.
            .DrawMultilineText(15, 30, 190, 30, "Note: This software can be used to calculate Risk Management" & _
             " according to IEC 62305-2 standard, and does not replace the standard in any circumstance." & _
              " One can use the standard to make Risk Management calculations.", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            'Close page
            .EndPage()
        End With


    End Sub
End Class
