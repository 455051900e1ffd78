' Builds one page of the PDF report that tabulates the characteristics of two data services, each
' drawn only when its checkbox on Form2 is ticked. Page4 opens a page on the shared clPDF creator
' and stamps the header and footer through PDFHeader and PDFFooter. It then draws two identically
' laid-out grids at fixed vertical origins 260 and 160. The grids are filled from ServiceStructure
' entries 2 and 3, the Probability arrays at the same indices, and combo box text on Form1 and
' Form2. Page4 only reads those values, so they should be filled before it runs. BeginPage and
' EndPage bracket all drawing, and both branches of each block fall through to the single EndPage.
Partial Public Class MDIParent1
    Inherits Form

#Region "PDF Report"

    ''' <summary>
    ''' Draws one report page from two fixed-position blocks; y is the local top reference of the
    ''' current block, and every coordinate in a block is an offset subtracted from it, so smaller y
    ''' values land lower on the page.
    ''' </summary>
    Private Sub Page4()
        'Services characteristics
        Dim y As Single
        ' Every leading-dot call targets clPDF, so that object must already be set up as a PDF
        ' creator before Page4 is called.
        With clPDF
            ' The page must be opened before anything is drawn on it; header and footer are
            ' stamped first so they sit on this page like on the others.
            .BeginPage()
            PDFHeader()
            PDFFooter()
            ' Page title at 270 sits above the first block, whose highest element is its heading
            ' at y - 3 = 257.
            .DrawText(20, 270, "Services characteristics", "Fnt3", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' First block origin. With y = 260 its heading lands at 257, the grid spans 250 down
            ' to 172, and the footnote sits at 168. Moving the whole block only needs this value
            ' changed.
            y = 260

            'Event: If Data1 service is used
            If Form2.CheckBox3.Checked = True Then
                ' The heading is drawn whether or not the grid follows; only its text differs
                ' between the two branches.
                .DrawText(20, y - 3, "Data1 service characteristics", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                'Draw table 1
                .Rectangle(20, y - 88, 180, 78, clsPDFCreator.pdfPathOptions.Stroked, 0)
                ' The outer rectangle runs from x 20 to 200 and from y - 88 up to y - 10, 78 units
                ' high. These vertical rules at 60, 130, 150 and 170 split it into the parameter,
                ' comment, symbol, value and reference columns.
                .MoveTo(60, y - 10)
                .LineTo(60, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(130, y - 10)
                .LineTo(130, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(150, y - 10)
                .LineTo(150, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(170, y - 10)
                .LineTo(170, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                ' Horizontal rules every 6 units, starting at y - 16, separate the header band and
                ' the single-height rows that follow.
                .MoveTo(20, y - 16)
                .LineTo(200, y - 16, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 22)
                .LineTo(200, y - 22, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 28)
                .LineTo(200, y - 28, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 34)
                .LineTo(200, y - 34, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 40)
                .LineTo(200, y - 40, clsPDFCreator.pdfPathOptions.Stroked)
                ' This rule spans only x 130 to 170, so it splits the symbol and value cells of
                ' the line-shielding row into two sub-rows. The parameter, comment and reference
                ' cells stay merged from y - 40 to y - 52, which is why their text is placed at y
                ' - 47.
                .MoveTo(130, y - 46)
                .LineTo(170, y - 46, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 52)
                .LineTo(200, y - 52, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 58)
                .LineTo(200, y - 58, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 64)
                .LineTo(200, y - 64, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 70)
                .LineTo(200, y - 70, clsPDFCreator.pdfPathOptions.Stroked)
                ' The rules at y - 76 and y - 82 span only x 130 to 200. The result rows therefore
                ' get their own symbol, value and reference cells, while the parameter and comment
                ' cells stay merged from y - 70 down to y - 88.
                .MoveTo(130, y - 76)
                .LineTo(200, y - 76, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(130, y - 82)
                .LineTo(200, y - 82, clsPDFCreator.pdfPathOptions.Stroked)

                ' The fill colour is set once, before the first text call, so all text in this
                ' block is drawn with it rather than with whatever fill was left from the header
                ' or footer.
                .SetColorFill(0)
                ' Header text uses Fnt3 and body text Fnt2. Each text baseline sits 2 units above
                ' the lower rule of its band; for example, the header band y - 10 to y - 16 gets
                ' its text at y - 14.
                .DrawText(22, y - 14, "Input parameter", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(62, y - 14, "Comment", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                ' Symbol and value entries are centred at 140 and 160, the midpoints of the
                ' 130–150 and 150–170 columns. Parameter, comment and reference text is
                ' left-aligned 2 units inside its column's left rule.
                .DrawText(140, y - 14, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 14, "Value", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 14, "Reference", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 20, "Line length", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(62, y - 20, "(m)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                ' Subscripted symbols are built from two calls. The letter is drawn at size 10,
                ' then the subscript at size 8, one unit lower and shifted right; for example, "L"
                ' at (140, y - 20) is followed by "line" at (143, y - 21). The shift is 2 units
                ' for one-letter subscripts and 3 for longer ones.
                .DrawText(140, y - 20, "L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 21, "line", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                ' Index 2 of ServiceStructure, and of every Probability array below, holds the
                ' data for this first block; the second block uses index 3 throughout.
                .DrawText(160, y - 20, ServiceStructure(2).LineLength, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

                .DrawText(22, y - 26, "Installation factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                ' The comment cell shows the current text of Form2.ComboBox13 next to the Ci
                ' value, so the printed text tracks whatever that control holds when the page is
                ' drawn.
                .DrawText(62, y - 26, Form2.ComboBox13.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(140, y - 26, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(142, y - 27, "i", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 26, ServiceStructure(2).Ci, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 26, "Table A.2", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 32, "Linetype factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                ' The multiline call boxes the text 58 units wide, from x 62 up to 120, inside the
                ' 60–130 column, and 20 high. Longer combo text can then wrap instead of running
                ' into the symbol column.
                .DrawMultilineText(62, y - 32, 58, 20, "Low voltage", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 32, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(142, y - 33, "t", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 32, ServiceStructure(2).Ct, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 32, "Table A.3", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 38, "Environmental factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                ' The environmental comment comes from Form1.ComboBox3 and is printed identically
                ' in both blocks, while the Ce value is read per service.
                .DrawMultilineText(62, y - 38, 58, 20, Form1.ComboBox3.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 38, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(142, y - 39, "e", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 38, ServiceStructure(2).Ce, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 38, "Table A.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 47, "Line shielding", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                ' The shielding row carries two symbols: CLD on the upper sub-row at y - 44 and
                ' CLi on the lower at y - 50, matching the partial rule at y - 46. The comment
                ' text starts at the upper sub-row.
                .DrawMultilineText(62, y - 44, 58, 20, Form2.ComboBox14.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 44, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 45, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 44, Probability.CLD(2), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(140, y - 50, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 51, "Li", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 50, Probability.CLI(2), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 47, "Table B.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                ' In this block the adjacent-structure row prints units and symbol only; its value
                ' cell is left empty.
                .DrawText(22, y - 56, "Adjacent structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 56, 58, 20, "m x m x m", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 56, "Lj x Wj x Hj", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

                ' This block prints a fixed comment and a literal 0 in the value cell instead of
                ' reading a ServiceStructure field; the second block reads Cd and prints no
                ' comment.
                .DrawText(22, y - 62, "Location factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 62, 58, 20, "No adjacent structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 62, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 63, "dj", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 62, 0, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 62, "Table A.1", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 68, "Withstand voltage (KV)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 68, 58, 20, "Internal systems", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 68, "U", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 69, "W", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 68, Probability.Uw(2), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

                ' The label is placed at y - 80, the middle of the merged comment cell that spans
                ' y - 70 to y - 88, so it lines up with the middle result row.
                .DrawText(62, y - 80, "Resulting parameters", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(140, y - 74, "k", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 75, "s4", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                ' Only ks4 is formatted here. The pattern "#0.##" keeps at least one integer digit
                ' and at most two decimals, so 0.456 prints as "0.46", 1.5 as "1.5" and 2 as "2".
                ' The other values are passed through as they stand.
                .DrawText(160, y - 74, Format(Probability.ks4(2), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 74, "Equation (B.7)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(140, y - 80, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 81, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 80, Probability.PLD(2), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 80, "Table B.8", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(140, y - 86, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 87, "LI", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 86, Probability.PLI(2), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 86, "Table B.9", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                ' The footnote sits at y - 92, just below the table's bottom edge at y - 88.
                .DrawText(22, y - 92, "It is assumed that the shield resistance of the line is 5 Ohm/km", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                ' Without the service only this line is drawn, and the rest of the band stays
                ' blank; the second block still starts at its fixed origin.
                .DrawText(20, y - 3, "There is no Data service", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If

            ' Second block origin, 100 units below the first. The first block's lowest text is at
            ' 168, so this block's heading at 157 and grid from 150 down to 72 do not overlap it.
            ' The footnote lands at 68.
            y = 160

            'Event: If Data2 service is used
            If Form2.CheckBox4.Checked = True Then
                ' This block repeats the first block's layout line for line, reading index 3 and
                ' ComboBox19/ComboBox20 instead. Layout changes have to be made in both blocks to
                ' keep them aligned.
                .DrawText(20, y - 3, "Data2 service characteristics", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                'Draw table 2
                .Rectangle(20, y - 88, 180, 78, clsPDFCreator.pdfPathOptions.Stroked, 0)
                ' Same grid as the first block, offset from the new y: column rules at 60, 130,
                ' 150 and 170, with partial rules at y - 46, y - 76 and y - 82.
                .MoveTo(60, y - 10)
                .LineTo(60, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(130, y - 10)
                .LineTo(130, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(150, y - 10)
                .LineTo(150, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(170, y - 10)
                .LineTo(170, y - 88, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 16)
                .LineTo(200, y - 16, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 22)
                .LineTo(200, y - 22, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 28)
                .LineTo(200, y - 28, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 34)
                .LineTo(200, y - 34, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 40)
                .LineTo(200, y - 40, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(130, y - 46)
                .LineTo(170, y - 46, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 52)
                .LineTo(200, y - 52, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 58)
                .LineTo(200, y - 58, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 64)
                .LineTo(200, y - 64, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(20, y - 70)
                .LineTo(200, y - 70, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(130, y - 76)
                .LineTo(200, y - 76, clsPDFCreator.pdfPathOptions.Stroked)
                .MoveTo(130, y - 82)
                .LineTo(200, y - 82, clsPDFCreator.pdfPathOptions.Stroked)

                .SetColorFill(0)
                .DrawText(22, y - 14, "Input parameter", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(62, y - 14, "Comment", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(140, y - 14, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 14, "Value", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 14, "Reference", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 20, "Line length", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(62, y - 20, "(m)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(140, y - 20, "L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 21, "line", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 20, ServiceStructure(3).LineLength, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

                .DrawText(22, y - 26, "Installation factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(62, y - 26, Form2.ComboBox19.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(140, y - 26, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(142, y - 27, "i", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 26, ServiceStructure(3).Ci, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 26, "Table A.2", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 32, "Linetype factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 32, 58, 20, "Low voltage", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 32, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(142, y - 33, "t", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 32, ServiceStructure(3).Ct, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 32, "Table A.3", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 38, "Environmental factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 38, 58, 20, Form1.ComboBox3.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 38, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(142, y - 39, "e", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 38, ServiceStructure(3).Ce, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 38, "Table A.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 47, "Line shielding", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 44, 58, 20, Form2.ComboBox20.Text, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 44, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 45, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 44, Probability.CLD(3), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(140, y - 50, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 51, "Li", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 50, Probability.CLI(3), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 47, "Table B.4", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 56, "Adjacent structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 56, 58, 20, "m x m x m", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 56, "Lj x Wj x Hj", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                ' Unlike the first block, the value cell joins the three dimensions with "x". For
                ' example, length 20, width 10 and height 5 print as "20x10x5", centred at 160 in
                ' a 20-unit-wide column, so long values can spill past it.
                .DrawText(160, y - 56, ServiceStructure(3).Length & "x" & ServiceStructure(3).Width & "x" & ServiceStructure(3).Height, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

                ' This row has no comment-column text; its value is read from
                ' ServiceStructure(3).Cd.
                .DrawText(22, y - 62, "Location factor", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawText(140, y - 62, "C", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 63, "dj", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 62, ServiceStructure(3).Cd, "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 62, "Table A.1", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(22, y - 68, "Withstand voltage (KV)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
                .DrawMultilineText(62, y - 68, 58, 20, "Internal systems", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(140, y - 68, "U", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 69, "W", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 68, Probability.Uw(3), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

                .DrawText(62, y - 80, "Resulting parameters", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(140, y - 74, "k", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 75, "s4", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                ' Same "#0.##" formatting as the first block, applied to the index-3 value.
                .DrawText(160, y - 74, Format(Probability.ks4(3), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 74, "Equation (B.7)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(140, y - 80, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 81, "LD", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 80, Probability.PLD(3), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 80, "Table B.8", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                .DrawText(140, y - 86, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(143, y - 87, "LI", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(160, y - 86, Probability.PLI(3), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
                .DrawText(172, y - 86, "Table B.9", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

                ' Footnote again at y - 92, here 68 on the page.
                .DrawText(22, y - 92, "It is assumed that the shield resistance of the line is 5 Ohm/km", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                ' The message text is the same as the first block's, so the printed page does not
                ' say which service is absent.
                .DrawText(20, y - 3, "There is no Data service", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If

            ' Closes the page opened at the start; both checkbox branches of both blocks reach
            ' this call, so the BeginPage/EndPage pair is always balanced.
            .EndPage()
        End With
    End Sub

#End Region

End Class
