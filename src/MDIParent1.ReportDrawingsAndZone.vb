' Builds two pages of the PDF report through the shared clPDF object. Page5 draws a schematic of
' the collection areas of the structure and of an adjacent structure. Page6 draws a ruled table of
' factors, filling it from Form1, Form2 and Form3 controls and from values held in Loss and
' Probability. Each page calls BeginPage, then PDFHeader and PDFFooter, then its own drawing, then
' EndPage, so a page's content must stay between that BeginPage and EndPage. Drawing state such as
' fill colour, dash pattern and line width persists between calls, so the order of the state calls
' decides how each shape looks.
Imports System.Drawing.Printing

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form
#Region "pdf"


    ''' <summary>
    ''' Draws the collection-area schematic. Coordinates grow upward: the title sits at y=270 above
    ''' labels at y=90. Rectangle takes x, y, width and height, so the structure box at (72.5, 100)
    ''' with width 95 and height 160 spans x 72.5 to 167.5 and y 100 to 260.
    ''' </summary>
    Private Sub Page5()           'structure
        With clPDF

            .BeginPage()

            Call PDFHeader()

            Call PDFFooter()

            ' The title is centred on x=100, which is near the middle of the 20 to 200 span used
            ' by the tables on the next page.
            .DrawText(100.0!, 270.0!, "General drawings of building collection areas", "Fnt3", 14.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(60.0!, 90.0!, "Structure", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 90.0!, "Adjacent structure", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .SetLineWidth(0.3!)
            .SetColorFill(RGB(255, 255, 0))
            ' The box is filled first with the dash pattern still solid, and only then is the dash
            ' turned on for the outline. Reordering these calls would change which parts come out
            ' dashed.
            .Rectangle(72.5!, 100.0!, 95.0!, 160.0!, clsPDFCreator.pdfPathOptions.Filled)
            .SetDash(3.0!, 3.0!)

            ' RGB(0,0,0) equals 0, so passing 0 selects black for the outline stroked over the
            ' yellow fill.
            .SetColorFill(0)
            .Rectangle(72.5!, 100.0!, 95.0!, 160.0!, clsPDFCreator.pdfPathOptions.Stroked)

            'adjacent structure circ
            If Form1.RadioButton2.Checked = True Then
                .SetColorFill(RGB(120, 180, 10))
                ' The outer circle is centred at (55, 180) with radius 47.5, so it spans x 7.5 to
                ' 102.5 and overlaps the structure box, which starts at x=72.5.
                .DrawCircle(55.0!, 180.0!, 47.5!, clsPDFCreator.pdfPathOptions.Filled)
                ' The dash is turned off before the two inner rings (radius 17.5 and 7.5) so their
                ' outlines are solid. It is restored on the later SetDash line so that only the
                ' outer circle's outline is dashed.
                .SetDash(0.0!, 0.0!)
                .SetColorFill(RGB(120, 220, 0))
                .DrawCircle(55.0!, 180.0!, 17.5!, clsPDFCreator.pdfPathOptions.Filled)
                .SetColorFill(0)
                .DrawCircle(55.0!, 180.0!, 17.5!, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(120, 220, 0))
                .DrawCircle(55.0!, 180.0!, 7.5!, clsPDFCreator.pdfPathOptions.Filled)
                .SetColorFill(0)
                .DrawCircle(55.0!, 180.0!, 7.5!, clsPDFCreator.pdfPathOptions.Stroked)
                .SetDash(3.0!, 3.0!)
                .SetColorFill(0)
                .DrawCircle(55.0!, 180.0!, 47.5!, clsPDFCreator.pdfPathOptions.Stroked)
            Else
                'adjacent structure rec
                .SetColorFill(RGB(120, 180, 10))
                ' The outer rectangle spans x 17.5 to 112.5 and y 130 to 230. The sixth argument
                ' is 30 here, 10 for the middle box and 0 for the inner box.
                .Rectangle(17.5!, 130.0!, 95, 100.0!, clsPDFCreator.pdfPathOptions.Filled, 30.0!)
                .SetDash(0.0!, 0.0!)
                .SetColorFill(RGB(120, 220, 0))
                ' The middle box (47.5 to 82.5 by 160 to 200) and the inner box (57.5 to 72.5 by
                ' 170 to 190) are both centred on (65, 180). That centre is where the labels below
                ' are placed.
                .Rectangle(47.5!, 160.0!, 35.0!, 40.0!, clsPDFCreator.pdfPathOptions.Filled, 10.0!)
                .SetColorFill(0)
                .Rectangle(47.5!, 160.0!, 35.0!, 40.0!, clsPDFCreator.pdfPathOptions.Stroked, 10.0!)
                .SetColorFill(RGB(120, 220, 0))
                .Rectangle(57.5!, 170.0!, 15.0!, 20.0!, clsPDFCreator.pdfPathOptions.Filled, 0.0!)
                .SetColorFill(0)
                .Rectangle(57.5!, 170.0!, 15.0!, 20.0!, clsPDFCreator.pdfPathOptions.Stroked, 0.0!)
                .SetDash(3.0!, 3.0!)
                .SetColorFill(0)
                .Rectangle(17.5!, 130.0!, 95.0!, 100.0!, clsPDFCreator.pdfPathOptions.Stroked, 30.0!)


            End If
            ' Both branches leave the dash at 3/3, so it is reset here. Without the reset, the
            ' right-hand nested boxes would be dashed.
            .SetDash(0.0!, 0.0!)
            .SetColorFill(RGB(120, 220, 0))
            ' This second pair of nested boxes mirrors the left one. The middle box starts at
            ' 157.5 with width 35, and the inner box starts at 167.5 with width 15, so both are
            ' centred on x=175, the x used by the right-hand labels.
            .Rectangle(157.5!, 160.0!, 35.0!, 40.0!, clsPDFCreator.pdfPathOptions.Filled, 10.0!)
            .SetColorFill(0)
            .Rectangle(157.5!, 160.0!, 35.0!, 40.0!, clsPDFCreator.pdfPathOptions.Stroked, 10.0!)
            .SetColorFill(RGB(120, 220, 0))
            .Rectangle(167.5!, 170.0!, 15.0!, 20.0!, clsPDFCreator.pdfPathOptions.Filled, 0.0!)
            .SetColorFill(0)
            .Rectangle(167.5!, 170.0!, 15.0!, 20.0!, clsPDFCreator.pdfPathOptions.Stroked, 0.0!)

            ' A strip 10 high, from y 175 to 185, runs across the full structure width (72.5 to
            ' 167.5). It is then outlined and split by a centre line at y=180 drawn with the
            ' thicker 0.5 width.
            .SetColorFill(RGB(220, 220, 0))
            .Rectangle(72.5!, 175.0!, 95, 10.0!, clsPDFCreator.pdfPathOptions.Filled)

            .SetColorFill(0)
            .Rectangle(72.5!, 175.0!, 95, 10.0!, clsPDFCreator.pdfPathOptions.Stroked)


            .SetLineWidth(0.5!)
            .MoveTo(72.5!, 180.0!)
            .LineTo(167.5!, 180.0!, clsPDFCreator.pdfPathOptions.Stroked)
            ' Each symbol with a subscript is built from two calls. The main letter is drawn at
            ' size 10, and the subscript is drawn at size 8 about 3 units to the right and 1 unit
            ' lower. For example, "A" is at (65, 192) and "D" is at (68, 191).
            .DrawText(65.0!, 180.0!, "L x W x H", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(65.0!, 192.0!, "A", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(68.0!, 191.0!, "D", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(65.0!, 210.0!, "A", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(68.0!, 209.0!, "M", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(110.0!, 240.0!, "A", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(112.0!, 239.0!, "i", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(100.0!, 182.0!, "A", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(103.0!, 181.0!, "L", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)

            ' These are the same labels for the right-hand group, centred on x=175 to match its
            ' boxes.
            .DrawText(175.0!, 180.0!, "L x W x H", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(175.0!, 192.0!, "A", "Fnt1", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(178.0!, 191.0!, "dj", "Fnt1", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .EndPage()
        End With
    End Sub
    ''' <summary>
    ''' Draws the table of factors that apply inside the building. Vertical rules at x=60, 130, 150
    ''' and 170 split the 20 to 200 frame into five columns: parameter, comment, symbol (centred at
    ''' 140), value (centred at 160) and reference (from 172).
    ''' </summary>
    Private Sub Page6()       'valid factors for zone (inside building)
        ' txt collects the comment text for each row in turn. The checkbox row appends to it, and
        ' each radio-button row assigns to it only when a listed button is checked.
        Dim txt As String = ""
        With clPDF
            .BeginPage()

            Call PDFHeader()
            Call PDFFooter()
            .DrawText(20.0!, 270.0!, "Valid factors", "Fnt3", 14.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawText(20.0!, 257.0!, "Factors valid for zone (inside building)", "Fnt2", 11.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            ' The frame spans y 70 to 250. The header row lies between 250 and the rule at 244.
            .Rectangle(20.0!, 70.0!, 180.0!, 180.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(60.0!, 250.0!)
            .LineTo(60.0!, 70.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(130.0!, 250.0!)
            .LineTo(130.0!, 70.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(150.0!, 250.0!)
            .LineTo(150.0!, 70.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(170.0!, 250.0!)
            .LineTo(170.0!, 70.0!, clsPDFCreator.pdfPathOptions.Stroked)

            ' This short rule at x=40 runs only from 118 down to 70. It splits the parameter
            ' column of the four internal wiring rows into a service name (20 to 40) and "Internal
            ' wiring" (40 to 60).
            .MoveTo(40.0!, 118.0!)
            .LineTo(40.0!, 70.0!, clsPDFCreator.pdfPathOptions.Stroked)

            ' The horizontal rules set the row bands: 244 to 238 for floor type, 238 to 208 and
            ' 208 to 190 for the two shock rows, 190 to 184 for fire risk, 184 to 148 for fire
            ' protection, 148 to 142 for the shield, 142 to 118 for SPD, and 12-unit bands from
            ' 118 down to 70 for the four wiring rows.
            .MoveTo(20.0!, 244.0!)
            .LineTo(200.0!, 244.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20.0!, 238.0!)
            .LineTo(200.0!, 238.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20.0!, 208.0!)
            .LineTo(200.0!, 208.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20.0!, 190.0!)
            .LineTo(200.0!, 190.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20.0!, 184.0!)
            .LineTo(200.0!, 184.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20.0!, 148.0!)
            .LineTo(200.0!, 148.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20.0!, 142.0!)
            .LineTo(200.0!, 142.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20.0!, 118.0!)
            .LineTo(200.0!, 118.0!, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20.0!, 106.0!)
            .LineTo(200.0!, 106.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20.0!, 94.0!)
            .LineTo(200.0!, 94.0!, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20.0!, 82.0!)
            .LineTo(200.0!, 82.0!, clsPDFCreator.pdfPathOptions.Stroked)
            ' The colour is set to black before any text so all table text is drawn in black.
            .SetColorFill(0)
            .DrawText(22.0!, 246.0!, "Input parameter", "Fnt3", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(62.0!, 246.0!, "Comment", "Fnt3", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 246.0!, "Symbol", "Fnt3", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 246.0!, "Value", "Fnt3", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 246.0!, "Reference", "Fnt3", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22.0!, 240.0!, "Type of floor", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(62.0!, 240.0!, Form1.ComboBox4.Text, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The subscript pattern from the previous page is used here too. For example, "r" is
            ' drawn at x=140 size 10, and "t" is drawn at x=142, one unit lower, at size 8.
            .DrawText(140.0!, 240.0!, "r", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(142.0!, 239.0!, "t", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 240.0!, Loss.rt, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 240.0!, "Table C.3", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' DrawMultilineText takes a box after the position. A width of 39 starting at 21 ends
            ' at 60, which keeps the wrapped label inside the parameter column.
            .DrawMultilineText(21.0!, 228.0!, 39.0!, 20.0!, "Protection against shock (flash to structure)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            With Form3
                If .CheckBox1.Checked = True Then txt = .CheckBox1.Text
                ' Each further checked box appends its own text followed by ". ". For example, if
                ' boxes 2 and 4 are the only ones checked, txt becomes "<text2>. <text4>. ".
                If .CheckBox2.Checked = True Then txt = txt & .CheckBox2.Text & ". "
                If .CheckBox3.Checked = True Then txt = txt & .CheckBox3.Text & ". "
                If .CheckBox4.Checked = True Then txt = txt & .CheckBox4.Text & ". "
                If .CheckBox5.Checked = True Then txt = txt & .CheckBox5.Text & ". "
                If .CheckBox6.Checked = True Then txt = txt & .CheckBox6.Text & ". "
            End With
            ' The comment box starts at 61 and is 68 wide, so it ends at 129, just inside the rule
            ' at 130.
            .DrawMultilineText(61.0!, 234.0!, 68.0!, 30.0!, txt, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 226.0!, "P", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 225.0!, "TA", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 226.0!, Probability.PTA, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 226.0!, "Table B.1", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21.0!, 204.0!, 39.0!, 20.0!, "Protection against shock (flash to line)", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            With Form3
                ' Each checked button in the list replaces txt, so after this block txt holds the
                ' text of the last checked one.
                If .RadioButton13.Checked = True Then txt = .RadioButton13.Text
                If .RadioButton14.Checked = True Then txt = .RadioButton14.Text
                If .RadioButton15.Checked = True Then txt = .RadioButton15.Text
            End With
            .DrawMultilineText(61.0!, 204.0!, 68.0!, 30.0!, txt, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 198.0!, "P", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 197.0!, "TU", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 198.0!, Probability.PTU, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 198.0!, "Table B.6", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawText(22.0!, 186.0!, "Risk of fire", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(61.0!, 186.0!, Form1.ComboBox6.Text, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 186.0!, "r", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(142.0!, 185.0!, "f", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 186.0!, Loss.rf, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 186.0!, "Table C.5", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22.0!, 168.0!, "Fire protection", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            With Form3
                ' These buttons fill the fire-protection comment. The same last-checked-wins rule
                ' applies.
                If .RadioButton16.Checked = True Then txt = .RadioButton16.Text
                If .RadioButton17.Checked = True Then txt = .RadioButton17.Text
                If .RadioButton18.Checked = True Then txt = .RadioButton18.Text
            End With
            .DrawMultilineText(61.0!, 180.0!, 68.0!, 30.0!, txt, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 168.0!, "r", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(142.0!, 167.0!, "p", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 168.0!, Loss.rp, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 168.0!, "Table C.4", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22.0!, 144.0!, "Internal spatial shield", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The width of 58 stops this wrapped comment at x=120, well short of the symbol
            ' column.
            .DrawMultilineText(62.0!, 144.0!, 58.0!, 20.0!, "Screening effectiveness", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 144.0!, "k", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 143.0!, "s2", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 144.0!, Probability.ks2, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 144.0!, "Equation (B.6)", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22.0!, 132.0!, "SPD", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            With Form3
                ' Five buttons select the SPD comment. The last checked one in this list sets txt.
                If .RadioButton8.Checked = True Then txt = .RadioButton8.Text
                If .RadioButton9.Checked = True Then txt = .RadioButton9.Text
                If .RadioButton10.Checked = True Then txt = .RadioButton10.Text
                If .RadioButton11.Checked = True Then txt = .RadioButton11.Text
                If .RadioButton12.Checked = True Then txt = .RadioButton12.Text
            End With
            .DrawMultilineText(61.0!, 138.0!, 68.0!, 30.0!, txt, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 132.0!, "P", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(144.0!, 131.0!, "SPD", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 132.0!, Probability.PSPD, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 132.0!, "Table B.3", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawMultilineText(22.0!, 114.0!, 18.0!, 20.0!, "Power supply", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(42.0!, 114.0!, 20.0!, 20.0!, "Internal wiring", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(62.0!, 114.0!, 58.0!, 20.0!, Form2.ComboBox8.Text, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 111.0!, "k", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 110.0!, "s3", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            ' Probability.ks3 is read by index in row order: 0 for power, 1 for T/C, 2 for data
            ' and 3 for gas. Each index is paired with its own Form2 combo box in the comment
            ' column.
            .DrawText(160.0!, 111.0!, Probability.ks3(0), "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 111.0!, "Table B.5", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawMultilineText(22.0!, 102.0!, 18.0!, 20.0!, "T/C service", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(42.0!, 102.0!, 20.0!, 20.0!, "Internal wiring", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(62.0!, 102.0!, 58.0!, 20.0!, Form2.ComboBox12.Text, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 99.0!, "k", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 98.0!, "s3", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 99.0!, Probability.ks3(1), "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 99.0!, "Table B.5", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawMultilineText(22.0!, 90.0!, 18.0!, 20.0!, "Data service", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(42.0!, 90.0!, 20.0!, 20.0!, "Internal wiring", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(62.0!, 90.0!, 58.0!, 20.0!, Form2.ComboBox16.Text, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 87.0!, "k", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 86.0!, "s3", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 87.0!, Probability.ks3(2), "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 87.0!, "Table B.5", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawMultilineText(22.0!, 78.0!, 18.0!, 20.0!, "Gas service", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(42.0!, 78.0!, 20.0!, 20.0!, "Internal wiring", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(62.0!, 78.0!, 58.0!, 20.0!, Form2.ComboBox22.Text, "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(140.0!, 74.0!, "k", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(143.0!, 73.0!, "s3", "Fnt2", 8.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(160.0!, 74.0!, Probability.ks3(3), "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(172.0!, 74.0!, "Table B.5", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' This fixed note sits at y=60, below the table frame's bottom edge at 70.
            .DrawText(22.0!, 60.0!, "It is assumed that there are no warning notices near the entering lines", "Fnt2", 10.0!, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            ' This call ends the page. Everything this routine draws must come before it.
            .EndPage()
        End With

    End Sub

#End Region
End Class
