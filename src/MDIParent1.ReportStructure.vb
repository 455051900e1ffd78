' Builds the second page of the PDF report, which shows the structure's characteristics as a
' bordered five-column table followed by assumption notes. Page2 opens a page on the shared clPDF
' object, adds the common header and footer, draws the grid lines, then fills each row from the
' building data, the probability results and the current selections on Form1 and Form3. It must
' run after those values are set, and the page is closed with EndPage before the method returns.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub Page2()
        ' BeginPage comes first so that the header, footer and every drawing call below land on
        ' this new page.
        clPDF.BeginPage()
        PDFHeader()
        PDFFooter()
        clPDF.DrawText(20, 270, "Structure characteristics", "Fnt3", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(20, 264, "Selected type of building: " & StructureBuilding.StructureType, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(20, 258, "All data in the following pages are from the final schedule", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(20, 252, "Environment and global structure characteristics", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        ' The table border spans x 20 to 200 and y 150 to 250, and y grows upward, since the title
        ' at 270 sits above it. The vertical lines at 60, 130, 150 and 170 make the parameter,
        ' comment, symbol, value and reference columns.
        clPDF.Rectangle(20, 150, 180, 100, clsPDFCreator.pdfPathOptions.Stroked, 0)
        clPDF.MoveTo(60, 250)
        clPDF.LineTo(60, 150, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(130, 250)
        clPDF.LineTo(130, 150, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(150, 250)
        clPDF.LineTo(150, 150, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(170, 250)
        clPDF.LineTo(170, 150, clsPDFCreator.pdfPathOptions.Stroked)
        ' Row bands from the top are: header 250–244, flash density 244–238, dimensions 238–232,
        ' location factor 232–220, bonding 220–190, LPS 190–156 and spatial shield 156–150. Taller
        ' bands leave room for wrapped text, so moving a line means moving that row's text too.
        clPDF.MoveTo(20, 244)
        clPDF.LineTo(200, 244, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 238)
        clPDF.LineTo(200, 238, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 232)
        clPDF.LineTo(200, 232, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 220)
        clPDF.LineTo(200, 220, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 190)
        clPDF.LineTo(200, 190, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 156)
        clPDF.LineTo(200, 156, clsPDFCreator.pdfPathOptions.Stroked)

        ' The fill colour is set here, after the lines are stroked and before any table text is
        ' drawn.
        clPDF.SetColorFill(0)

        clPDF.DrawText(22, 246, "Input parameter", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(62, 246, "Comment", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(140, 246, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(160, 246, "Value", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(172, 246, "Reference", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 240, "Ground flash density", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(62, 240, "1/km  /year", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The smaller "2" is raised one unit above the baseline at 240 to form the km squared
        ' exponent.
        clPDF.DrawText(70, 241, "2", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(140, 240, "N", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' Subscripts are drawn at size 8, about three units right of the symbol and one unit
        ' lower, so N at (140,240) and G at (143,239) read as N with subscript G. The same pattern
        ' is used for C_D, P_EB, P_B and k_s1.
        clPDF.DrawText(143, 239, "G", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The printed value is one tenth of Td, for example 25 gives 2.5, written with the current
        ' culture's decimal separator.
        clPDF.DrawText(160, 240, 0.1 * Td, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(172, 240, "Equation (A.1)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 234, "Structure dimensions", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(62, 234, "m x m x m", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(140, 234, "L x W x H", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The three dimensions are joined with "x", for example 20, 10 and 8 give "20x10x8", which
        ' is centred in the value column at x 160.
        clPDF.DrawText(160, 234, StructureBuilding.Length & "x" & StructureBuilding.Width & "x" & StructureBuilding.Height, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

        clPDF.DrawText(22, 225, "Structure location factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The location description is the raw combo box text, wrapped into a box 59 wide and 20
        ' high so that it stays inside the 232–220 band.
        clPDF.DrawMultilineText(62, 228, 59, 20, Form1.ComboBox2.Text, "Fnt2", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
        clPDF.DrawText(140, 225, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(143, 224, "D", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(160, 225, StructureBuilding.Cd, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(172, 225, "Table A.1", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        clPDF.DrawText(22, 204, "Equipotential bonding", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        ' Each checked button overwrites Protection, so if more than one were checked, the last
        ' one in this order would win. If none is checked, the comment cell stays blank.
        Dim Protection As String = ""
        With Form3
            If .RadioButton8.Checked = True Then Protection = .RadioButton8.Text
            If .RadioButton9.Checked = True Then Protection = .RadioButton9.Text
            If .RadioButton10.Checked = True Then Protection = .RadioButton10.Text
            If .RadioButton11.Checked = True Then Protection = .RadioButton11.Text
            If .RadioButton12.Checked = True Then Protection = .RadioButton12.Text
        End With

        clPDF.DrawMultilineText(62, 216, 60, 20, Protection, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
        clPDF.DrawText(140, 204, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(143, 203, "EB", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(160, 204, Probability.PSPD, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(172, 204, "Table B.7", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        clPDF.DrawMultilineText(22, 174, 38, 30, "Lightning protection system (LPS)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

        ' Protection is reused here, and the checks run in the same last-one-wins order over
        ' buttons 1 to 7.
        With Form3
            If .RadioButton1.Checked = True Then Protection = .RadioButton1.Text
            If .RadioButton2.Checked = True Then Protection = .RadioButton2.Text
            If .RadioButton3.Checked = True Then Protection = .RadioButton3.Text
            If .RadioButton4.Checked = True Then Protection = .RadioButton4.Text
            If .RadioButton5.Checked = True Then Protection = .RadioButton5.Text
            If .RadioButton6.Checked = True Then Protection = .RadioButton6.Text
            If .RadioButton7.Checked = True Then Protection = .RadioButton7.Text
        End With

        clPDF.DrawMultilineText(62, 186, 60, 20, Protection, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
        clPDF.DrawText(140, 174, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(142, 173, "B", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The numeric values go straight to DrawText, so their text form comes from the implicit
        ' conversion to string.
        clPDF.DrawText(160, 174, Probability.PB, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(172, 174, "Table B.2", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        clPDF.DrawText(22, 152, "External spatial shield", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(62, 152, "Screening effectivenss", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(140, 152, "k", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(143, 151, "s1", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(160, 152, Probability.ks1, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(172, 152, "Equation (B.6)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        'Assumption
        clPDF.DrawMultilineText(20, 140, 180, 20, Assumption(0), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
        clPDF.DrawText(20, 122, Assumption(1), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(20, 116, Assumption(2), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawMultilineText(20, 110, 180, 20, Assumption(3), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
        clPDF.DrawMultilineText(20, 98, 180, 20, Assumption(4), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
        ' EndPage closes the page opened by BeginPage at the top of this method.
        clPDF.EndPage()
    End Sub

End Class
