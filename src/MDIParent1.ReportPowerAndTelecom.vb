' Draws one page of a PDF report through the shared clPDF writer. After opening the page and
' placing the header and footer, it writes a section title and then two tables at fixed positions:
' the power supply service first, then the telecommunication service. Each table is drawn only
' when its Form2 check box is ticked; otherwise a single sentence takes its place. Table cells are
' filled from the ServiceStructure and Probability arrays (index 0 for power, index 1 for telecom)
' and from the selected text of combo boxes on Form1 and Form2. Those arrays and controls must
' already hold their values, since the method only reads them.
Imports System
Imports System.Drawing
Imports System.Math
Imports Microsoft.VisualBasic
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Globalization.CultureInfo
Imports System.Security.Cryptography
Imports System.Drawing.Printing

Partial Public Class MDIParent1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every position here is an absolute page coordinate, with lower y values further down the
    ''' page. Each table is laid out as fixed offsets below its own Ytab anchor, so no position is
    ''' computed from the size of earlier content.
    ''' </summary>
    Private Sub Page3()
        'Starting the PDF page
        clPDF.BeginPage()


        ' Vertical anchor of the table being drawn: 260 for power and 160 for telecom. Every rule,
        ' cell and caption of a table is placed at Ytab minus a fixed offset, so moving a table
        ' means changing only this value.
        Dim Ytab As Single

        'Reserving the header/footer
        PDFHeader()
        PDFFooter()

        ' The section title sits at 270, which is 10 above the power anchor, so it clears that
        ' table's caption drawn at Ytab - 3 = 257.
        clPDF.DrawText(20, 270, "Services characteristics", "Fnt3", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

        ' With Ytab = 260 the power frame spans y 172 to 250 and its footnote lands at 168, above
        ' the telecom caption at 157. Narrowing the 100-unit gap between the two anchors would
        ' make them overlap.
        Ytab = 260

        ' The whole power table depends on this check box. When it is clear, only a one-line
        ' notice is written, and the space down to the telecom anchor is left empty rather than
        ' reclaimed.
        If Form2.CheckBox1.Checked = True Then
            clPDF.DrawText(20, Ytab - 3, "Power supply service characteristics", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Outer frame given by its lower-left corner and size: width 180 and height 78 put it
            ' from x 20 to 200 and from Ytab - 88 up to Ytab - 10, the same top the vertical rules
            ' start from.
            clPDF.Rectangle(20, Ytab - 88, 180, 78, clsPDFCreator.pdfPathOptions.Stroked, 0)

            ' The four vertical rules at x 60, 130, 150 and 170 split the frame into five columns:
            ' parameter (20 to 60), comment (60 to 130), symbol (130 to 150), value (150 to 170)
            ' and reference (170 to 200). The text positions below (22, 62, centred 140, centred
            ' 160, 172) depend on these boundaries.
            clPDF.MoveTo(60, Ytab - 10)
            clPDF.LineTo(60, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(130, Ytab - 10)
            clPDF.LineTo(130, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(150, Ytab - 10)
            clPDF.LineTo(150, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(170, Ytab - 10)
            clPDF.LineTo(170, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            ' Full-width rules every 6 units from Ytab - 16 close the header row and each data
            ' row. Row text is drawn 2 units above the rule beneath it; for example, text at Ytab
            ' - 20 sits above the rule at Ytab - 22.
            clPDF.MoveTo(20, Ytab - 16)
            clPDF.LineTo(200, Ytab - 16, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 22)
            clPDF.LineTo(200, Ytab - 22, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 28)
            clPDF.LineTo(200, Ytab - 28, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 34)
            clPDF.LineTo(200, Ytab - 34, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 40)
            clPDF.LineTo(200, Ytab - 40, clsPDFCreator.pdfPathOptions.Stroked)

            ' This rule spans only the symbol and value columns. It splits the line shielding row
            ' into a CLD sub-row and a CLI sub-row while its parameter, comment and reference
            ' cells stay merged, which is why those captions are lowered to Ytab - 47, near the
            ' middle of Ytab - 40 to Ytab - 52.
            clPDF.MoveTo(130, Ytab - 46)
            clPDF.LineTo(170, Ytab - 46, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 52)
            clPDF.LineTo(200, Ytab - 52, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 58)
            clPDF.LineTo(200, Ytab - 58, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 64)
            clPDF.LineTo(200, Ytab - 64, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 70)
            clPDF.LineTo(200, Ytab - 70, clsPDFCreator.pdfPathOptions.Stroked)

            ' From here the rules start at x 130, leaving the parameter and comment columns open.
            ' The resulting-parameters caption therefore spans the last three rows (ks4, PLD,
            ' PLI), while the reference column keeps a separate cell for each.
            clPDF.MoveTo(130, Ytab - 76)
            clPDF.LineTo(200, Ytab - 76, clsPDFCreator.pdfPathOptions.Stroked)


            clPDF.MoveTo(130, Ytab - 82)
            clPDF.LineTo(200, Ytab - 82, clsPDFCreator.pdfPathOptions.Stroked)

            ' The fill colour is set to 0 once, before the first cell text. The header row then
            ' uses Fnt3 and all data rows use Fnt2.
            clPDF.SetColorFill(0)
            clPDF.DrawText(22, Ytab - 14, "Input parameter", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(62, Ytab - 14, "Comment", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(140, Ytab - 14, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 14, "Value", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 14, "Reference", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 20, "Line length", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(62, Ytab - 20, "(m)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Each symbol takes two calls: the main letter at size 10 centred on x 140, then its
            ' subscript at size 8, placed 1 unit lower and 2 or 3 units to the right. For example,
            ' L at (140, Ytab - 20) with "line" at (143, Ytab - 21).
            clPDF.DrawText(140, Ytab - 20, "L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 21, "line", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Values come from ServiceStructure(0), the power entry; the telecom table reads the
            ' same fields from index 1.
            clPDF.DrawText(160, Ytab - 20, ServiceStructure(0).LineLength, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(22, Ytab - 26, "Installation factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The comment column shows the selected combo box text, while the value column shows
            ' the stored Ci. Nothing here checks that the two agree.
            clPDF.DrawText(62, Ytab - 26, Form2.ComboBox4.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 26, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(142, Ytab - 27, "i", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 26, ServiceStructure(0).Ci, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 26, "Table A.2", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 32, "Linetype factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Longer comments use DrawMultilineText with a 58-wide, 20-high box starting at x 62,
            ' which keeps wrapped text inside the comment column that ends at x 130.
            clPDF.DrawMultilineText(62, Ytab - 32, 58, 20, Form2.ComboBox5.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            clPDF.DrawText(140, Ytab - 32, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(142, Ytab - 33, "t", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 32, ServiceStructure(0).Ct, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 32, "Table A.3", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 38, "Environmental factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The environmental comment is read from Form1, not Form2, and both tables use this
            ' same control, so both services show identical environment text.
            clPDF.DrawMultilineText(62, Ytab - 38, 58, 20, Form1.ComboBox3.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            clPDF.DrawText(140, Ytab - 38, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(142, Ytab - 39, "e", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 38, ServiceStructure(0).Ce, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 38, "Table A.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 47, "Line shielding", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The shielding comment sits at Ytab - 44, level with the CLD sub-row, while the
            ' parameter name and the Table B.4 reference straddle both sub-rows at Ytab - 47.
            clPDF.DrawMultilineText(62, Ytab - 44, 58, 20, Form2.ComboBox6.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            clPDF.DrawText(140, Ytab - 44, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 45, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' CLD and CLI use Probability index 0, matching ServiceStructure(0), so every value in
            ' this table describes the same service.
            clPDF.DrawText(160, Ytab - 44, Probability.CLD(0), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(140, Ytab - 50, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 51, "Li", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 50, Probability.CLI(0), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(172, Ytab - 47, "Table B.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 56, "Adjacent structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 56, 58, 20, "m x m x m", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            clPDF.DrawText(140, Ytab - 56, "Lj x Wj x Hj", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The dimensions are joined with "x", so a length of 10, width of 20 and height of 5
            ' print as 10x20x5 in the value cell.
            clPDF.DrawText(160, Ytab - 56, ServiceStructure(0).Length & "x" & ServiceStructure(0).Width & "x" & ServiceStructure(0).Height, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(22, Ytab - 62, "Location factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 62, 58, 20, Form2.ComboBox3.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            clPDF.DrawText(140, Ytab - 62, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 63, "dj", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 62, ServiceStructure(0).Cd, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 62, "Table A.1", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 68, "Withstand voltage (KV)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 68, 58, 20, "Internal systems", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            clPDF.DrawText(140, Ytab - 68, "U", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 69, "W", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Uw is printed as stored; the kV unit appears only in the parameter label.
            clPDF.DrawText(160, Ytab - 68, Probability.Uw(0), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The caption is placed at Ytab - 80, the middle of the three result rows, so it
            ' labels the group running from Ytab - 70 to Ytab - 88.
            clPDF.DrawText(62, Ytab - 80, "Resulting parameters", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(140, Ytab - 74, "k", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 75, "s4", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Only ks4 passes through Format. The pattern "#0.##" keeps at least one integer digit
            ' and at most two decimals, so 0.333 prints as 0.33, 1.5 as 1.5 and 2 as 2. The other
            ' values go to DrawText unformatted.
            clPDF.DrawText(160, Ytab - 74, Format(Probability.ks4(0), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 74, "Equation (B.7)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 80, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 81, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 80, Probability.PLD(0), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 80, "Table B.8", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 86, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 87, "LI", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 86, Probability.PLI(0), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 86, "Table B.9", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' The footnote sits at Ytab - 92, 4 units below the frame's bottom edge at Ytab - 88,
            ' and is fixed text independent of any form input.
            clPDF.DrawText(22, Ytab - 92, "It is assumed that the shield resistance of a buried High Voltage (HV) line is between 1 Ohm/km and 5 Ohm/km", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)


        Else
            ' The notice is drawn at the caption's position, Ytab - 3, so it takes the caption's
            ' place.
            clPDF.DrawText(20, Ytab - 3, "There is no Power supply service", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        End If

        ' The telecom table repeats the power table's grid offsets exactly; only the anchor, the
        ' data index and some cell contents differ. Any layout change has to be made in both
        ' blocks.
        Ytab = 160

        ' This check box is independent of the power one, so either table, both or neither may
        ' appear.
        If Form2.CheckBox2.Checked = True Then
            clPDF.DrawText(20, Ytab - 3, "Telecommunication service characteristics", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.Rectangle(20, Ytab - 88, 180, 78, clsPDFCreator.pdfPathOptions.Stroked, 0)

            clPDF.MoveTo(60, Ytab - 10)
            clPDF.LineTo(60, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(130, Ytab - 10)
            clPDF.LineTo(130, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(150, Ytab - 10)
            clPDF.LineTo(150, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(170, Ytab - 10)
            clPDF.LineTo(170, Ytab - 88, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 16)
            clPDF.LineTo(200, Ytab - 16, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 22)
            clPDF.LineTo(200, Ytab - 22, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 28)
            clPDF.LineTo(200, Ytab - 28, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 34)
            clPDF.LineTo(200, Ytab - 34, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 40)
            clPDF.LineTo(200, Ytab - 40, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(130, Ytab - 46)
            clPDF.LineTo(170, Ytab - 46, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 52)
            clPDF.LineTo(200, Ytab - 52, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 58)
            clPDF.LineTo(200, Ytab - 58, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 64)
            clPDF.LineTo(200, Ytab - 64, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(20, Ytab - 70)
            clPDF.LineTo(200, Ytab - 70, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(130, Ytab - 76)
            clPDF.LineTo(200, Ytab - 76, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.MoveTo(130, Ytab - 82)
            clPDF.LineTo(200, Ytab - 82, clsPDFCreator.pdfPathOptions.Stroked)

            clPDF.SetColorFill(0)
            clPDF.DrawText(22, Ytab - 14, "Input parameter", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(62, Ytab - 14, "Comment", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(140, Ytab - 14, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 14, "Value", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 14, "Reference", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 20, "Line length", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(62, Ytab - 20, "(m)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 20, "L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 21, "line", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Reads ServiceStructure(1), the telecom entry, for this and the later Ci, Ct and Ce
            ' values.
            clPDF.DrawText(160, Ytab - 20, ServiceStructure(1).LineLength, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(22, Ytab - 26, "Installation factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(62, Ytab - 26, Form2.ComboBox9.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 26, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(142, Ytab - 27, "i", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 26, ServiceStructure(1).Ci, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 26, "Table A.2", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 32, "Linetype factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Unlike the power table, the line type comment here is fixed text rather than a combo
            ' box selection, while the Ct value is still read from ServiceStructure(1).
            clPDF.DrawMultilineText(62, Ytab - 32, 58, 20, "Low voltage", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            clPDF.DrawText(140, Ytab - 32, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(142, Ytab - 33, "t", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 32, ServiceStructure(1).Ct, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 32, "Table A.3", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 38, "Environmental factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 38, 58, 20, Form1.ComboBox3.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            clPDF.DrawText(140, Ytab - 38, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(142, Ytab - 39, "e", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 38, ServiceStructure(1).Ce, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 38, "Table A.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 47, "Line shielding", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 44, 58, 20, Form2.ComboBox10.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            clPDF.DrawText(140, Ytab - 44, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 45, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 44, Probability.CLD(1), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(140, Ytab - 50, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 51, "Li", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 50, Probability.CLI(1), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(172, Ytab - 47, "Table B.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 56, "Adjacent structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 56, 58, 20, "m x m x m", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' No dimensions are written for the telecom adjacent structure, so this row's value
            ' cell stays empty.
            clPDF.DrawText(140, Ytab - 56, "Lj x Wj x Hj", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(22, Ytab - 62, "Location factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The location factor row is fixed: the comment always reads "No adjacent structure"
            ' and the value cell shows a literal 0, independent of ServiceStructure(1).
            clPDF.DrawMultilineText(62, Ytab - 62, 58, 20, "No adjacent structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            clPDF.DrawText(140, Ytab - 62, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 63, "dj", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 62, 0, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 62, "Table A.1", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(22, Ytab - 68, "Withstand voltage (KV)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawMultilineText(62, Ytab - 68, 58, 20, "Internal systems", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            clPDF.DrawText(140, Ytab - 68, "U", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 69, "W", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Uw, ks4, PLD and PLI below are read from index 1 of the Probability arrays, the same
            ' slot as the telecom CLD and CLI above.
            clPDF.DrawText(160, Ytab - 68, Probability.Uw(1), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            clPDF.DrawText(62, Ytab - 80, "Resulting parameters", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            clPDF.DrawText(140, Ytab - 74, "k", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 75, "s4", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 74, Format(Probability.ks4(1), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 74, "Equation (B.7)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 80, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 81, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 80, Probability.PLD(1), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 80, "Table B.8", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            clPDF.DrawText(140, Ytab - 86, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(143, Ytab - 87, "LI", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(160, Ytab - 86, Probability.PLI(1), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            clPDF.DrawText(172, Ytab - 86, "Table B.9", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' The telecom footnote, again 4 units below the frame, states a single fixed shield
            ' resistance instead of the power table's range.
            clPDF.DrawText(22, Ytab - 92, "It is assumed that the shield resistance of the line is 5 Ohm/km", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        Else
            ' The notice is drawn at the telecom caption's position, and nothing else of this
            ' section is drawn before the page is closed.
            clPDF.DrawText(20, Ytab - 3, "There is no Telecommunication service", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        End If

        'Finalizing the page
        clPDF.EndPage()

    End Sub



End Class
