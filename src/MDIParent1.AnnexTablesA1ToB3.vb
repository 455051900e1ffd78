' Draws two fixed pages of reference tables into the PDF object clPDF. Each of the two Private
' Subs opens a page, adds the shared header and footer, lays out its ruled tables by absolute
' coordinates and then closes the page. No data is read: every label and factor value is literal
' text, so these pages come out the same for every report. Each table is a stroked outer
' rectangle, a vertical rule that separates the value column, and horizontal rules between rows,
' with text set just above each row's lower rule. Y values fall as drawing moves down the page,
' from titles near 270 to the lowest boxes near 38.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form
#Region "PDF annex tables"

    ''' <summary>
    ''' Fills one page with the annex title and tables A.1 to A.4 and B.1, stacked from y 270 down
    ''' to the B.1 box that ends at y 38. Every position is a hard-coded number, so adding a row to
    ''' one table means growing its rectangle and moving every table below it.
    ''' </summary>
    Private Sub AnnexPage1()
        With clPDF
            .BeginPage()
            ' Header and footer are drawn right after BeginPage and before any table content, the
            ' same order AnnexPage2 uses.
            PDFHeader()
            PDFFooter()
            .DrawText(20, 270, "ANNEX 1 : TABLES (FROM IEC 62305-2: 2010)", "Fnt5", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            'Table A.1
            .DrawText(20, 260, "Table A.1: Structure location factor Cd", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Rectangle takes the lower-left corner and then the size. Here y 225 with height 30
            ' spans 225 to 255, and x 20 with width 180 ends at 200, which is where every row rule
            ' below stops.
            .Rectangle(20, 225, 180, 30, clsPDFCreator.pdfPathOptions.Stroked, 0)
            ' The vertical rule at x 170 splits off the value column, and values are centred at x
            ' 185, the middle of 170 to 200.
            .MoveTo(170, 255)
            .LineTo(170, 225, clsPDFCreator.pdfPathOptions.Stroked)
            ' Row rules step down 6 units from the box top, giving 249, 243, 237 and 231. The
            ' rectangle's own bottom edge closes the last row, 231 to 225.
            .MoveTo(20, 255 - (6))
            .LineTo(200, 255 - (6), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 255 - (6 * 2))
            .LineTo(200, 255 - (6 * 2), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 255 - (6 * 3))
            .LineTo(200, 255 - (6 * 3), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 255 - (6 * 4))
            .LineTo(200, 255 - (6 * 4), clsPDFCreator.pdfPathOptions.Stroked)

            ' Text baselines sit 2 units above the row's lower rule: 257 - 6 = 251 for the header
            ' row between rules 255 and 249. Fnt5 is used for header cells and Fnt4 for body rows.
            .DrawText(22, 257 - (6), "Type of damage", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 257 - (6), "Cd", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 257 - (6 * 2), "Structure surrounded by higher objects", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 257 - (6 * 2), "0.25", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 257 - (6 * 3), "Structure surrounded by objects of the same height or similar", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 257 - (6 * 3), "0.5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 257 - (6 * 4), "Isolated structure : no other object in the vicinity", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 257 - (6 * 4), "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The fifth row lands at 257 - 30 = 227, inside the bottom band from 225 to 231.
            .DrawText(22, 257 - (6 * 5), "Isolated structure on a hilltop or a knoll", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 257 - (6 * 5), "2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            'Table A.2
            .DrawText(20, 245 - 30, "Table A.2: Line installation factor Ci", "Fnt5", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The box spans 186 to 210, and the title above it is drawn at 245 - 30 = 215, 5 units
            ' over the top edge.
            .Rectangle(20, 186, 180, 24, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 210)
            .LineTo(170, 186, clsPDFCreator.pdfPathOptions.Stroked)
            ' Rules at 240 - 36 = 204, then 198 and 192, divide the 24-unit box into four 6-unit
            ' rows.
            .MoveTo(20, 240 - (6 * 6))
            .LineTo(200, 240 - (6 * 6), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 240 - (6 * 7))
            .LineTo(200, 240 - (6 * 7), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 240 - (6 * 8))
            .LineTo(200, 240 - (6 * 8), clsPDFCreator.pdfPathOptions.Stroked)

            ' The header text goes at 242 - 36 = 206, 2 above the rule at 204, matching the offset
            ' used in Table A.1.
            .DrawText(22, 242 - (6 * 6), "Routing", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 242 - (6 * 6), "Ci", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 242 - (6 * 7), "Aerial", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 242 - (6 * 7), "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 242 - (6 * 8), "Buried", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 242 - (6 * 8), "0.5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 242 - (6 * 9), "Buried cables running entirely within a meshed earth termination (5.2 of IEC 62305-4:2010)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 242 - (6 * 9), "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            'Table A.3
            .DrawText(20, 235 - (6 * 10), "Table A.3: Line type factor Ct", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The box spans 152 to 170 and holds three rows. Its vertical rule starts at 236 - 66
            ' = 170, the box top, and the row rules fall at 164 and 158.
            .Rectangle(20, 152, 180, 18, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 236 - (6 * 11))
            .LineTo(170, 152, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 230 - (6 * 11))
            .LineTo(200, 230 - (6 * 11), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 230 - (6 * 12))
            .LineTo(200, 230 - (6 * 12), clsPDFCreator.pdfPathOptions.Stroked)

            ' Baselines 166, 160 and 154 each sit 2 above the lower rule of their row.
            .DrawText(22, 232 - (6 * 11), "Installation", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 232 - (6 * 11), "Ct", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 232 - (6 * 12), "LV power, telecommunication or data line", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 232 - (6 * 12), "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 232 - (6 * 13), "HV power (with HV/LV transformer)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 232 - (6 * 13), "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            'Table A.4
            .DrawText(20, 224 - (6 * 14), "Table A.4: Line environment factor Ce", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The box spans 105 to 135 and holds five rows. The vertical rule starts at 213 - 78 =
            ' 135, and the row rules fall at 129, 123, 117 and 111.
            .Rectangle(20, 105, 180, 30, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 213 - (6 * 13))
            .LineTo(170, 105, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 207 - (6 * 13))
            .LineTo(200, 207 - (6 * 13), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 207 - (6 * 14))
            .LineTo(200, 207 - (6 * 14), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 207 - (6 * 15))
            .LineTo(200, 207 - (6 * 15), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 207 - (6 * 16))
            .LineTo(200, 207 - (6 * 16), clsPDFCreator.pdfPathOptions.Stroked)

            ' Baselines follow 209 - 6n, for example 131 for the header, which is again 2 above
            ' its rule at 129.
            .DrawText(22, 209 - (6 * 13), "Environment", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 209 - (6 * 13), "Ce", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 209 - (6 * 14), "Rural", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 209 - (6 * 14), "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 209 - (6 * 15), "Suburban", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 209 - (6 * 15), "0.5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 209 - (6 * 16), "Urban", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 209 - (6 * 16), "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 209 - (6 * 17), "Urban with tall buildings (higher than 20m)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 209 - (6 * 17), "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            'Table B.1
            .DrawText(20, 92, "Table B.1: Values of probability P     that a flash to a structure will cause shock to living beings due to", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The title string leaves blank spaces after P so this smaller "TA", set 1 unit lower,
            ' can fill the gap as a subscript at x 77. Any edit to the title text before P moves
            ' that gap, so x 77 must move with it.
            .DrawText(77, 91, "TA", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(20, 85, "dangerous touch and step voltages", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' The box spans 38 to 80, and the vertical rule starts at 44 + 36 = 80, its top edge.
            ' Rows are 6 units tall except the insulation row, 50 to 62, which holds two text
            ' lines.
            .Rectangle(20, 38, 180, 42, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 44 + (36))
            .LineTo(170, 38, clsPDFCreator.pdfPathOptions.Stroked)

            ' Rules fall at 74, 68, 62, 50 and 44. None is drawn at 56, which keeps the two-line
            ' insulation cell whole.
            .MoveTo(20, 74)
            .LineTo(200, 74, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 68)
            .LineTo(200, 68, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 62)
            .LineTo(200, 62, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 50)
            .LineTo(200, 50, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 44)
            .LineTo(200, 44, clsPDFCreator.pdfPathOptions.Stroked)

            .DrawText(22, 76, "Additional protection measures", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 76, "P", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Subscript of the header P: size 8, 3 units right of the P at 185 and 1 unit lower.
            .DrawText(188, 75, "TA", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 70, "No protection measures", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 70, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 64, "Warning notices", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 64, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 58, "Electrical Insulation (e.g. at least 3mm cross-linked polyethylene) of exposed parts (e.g.", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 52, "down conductors)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The value is placed at 55, between the two label lines at 58 and 52, so it sits
            ' mid-row in the double-height cell.
            .DrawText(185, 55, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 46, "Effective soil equipotentialization", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 46, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 40, "Physical restrictions or building framework used as a down conductor system", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 40, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' EndPage pairs with the BeginPage at the top of this method.
            .EndPage()
        End With
    End Sub

    ''' <summary>
    ''' Fills the following page with tables B.2 and B.3, using the same calls and layout
    ''' conventions as AnnexPage1. B.2 runs from its title at 270 down to its box bottom at 193, and
    ''' B.3 runs from 185 down to 114.
    ''' </summary>
    Private Sub AnnexPage2()
        With clPDF
            .BeginPage()
            PDFHeader()
            PDFFooter()
            'Table B.2
            .DrawText(20, 270, "Table B.2: Values of probability P   depending on the protection measures to reduce physical damage", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The title leaves spaces after P for this smaller "B", set 1 unit lower at x 77, to
            ' act as a subscript.
            .DrawText(77, 269, "B", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)


            ' The box spans 193 to 265 and is 72 units tall. The rule at x 140 runs only from 265
            ' down to 193 + 36 = 229, because the Class of LPS column exists just for the top six
            ' rows. The rule at x 170 runs the full height.
            .Rectangle(20, 193, 180, 72, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(140, 229 + (6 * 6))
            .LineTo(140, 193 + (6 * 6), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(170, 229 + (6 * 6))
            .LineTo(170, 193, clsPDFCreator.pdfPathOptions.Stroked)

            ' Rules at 259 and 253 span the full width, closing the header row and the unprotected
            ' row.
            .MoveTo(20, 247 + (6 * 2))
            .LineTo(200, 247 + (6 * 2), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 247 + (6 * 1))
            .LineTo(200, 247 + (6 * 1), clsPDFCreator.pdfPathOptions.Stroked)
            ' Rules at 247, 241 and 235 start at x 140, not 20. This keeps the protected-structure
            ' label as one merged cell while the class and value columns get one row each for IV,
            ' III, II and I.
            .MoveTo(140, 247)
            .LineTo(200, 247, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(140, 247 - (6 * 1))
            .LineTo(200, 247 - (6 * 1), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(140, 247 - (6 * 2))
            .LineTo(200, 247 - (6 * 2), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 247 - (6 * 3))
            .LineTo(200, 247 - (6 * 3), clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 247 - (6 * 5))
            .LineTo(200, 247 - (6 * 5), clsPDFCreator.pdfPathOptions.Stroked)

            .DrawText(22, 249 + (6 * 2), "Additional protection measures", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(155, 249 + (6 * 2), "Class of LPS", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 249 + (6 * 2), "P", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187, 249 + (6 * 2) - 1, "B", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 249 + (6 * 1), "Structure not protected by LPS", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(155, 249 + (6 * 1), "-", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 249 + (6 * 1), "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The merged label is placed at y 240, near the middle of 253 to 229, instead of on
            ' the 249 - 6n grid the class rows use.
            .DrawText(22, 240, "Structure protected by LPS", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(155, 249 - (6 * 0), "IV", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 249 - (6 * 0), "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(155, 249 - (6 * 1), "III", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 249 - (6 * 1), "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(155, 249 - (6 * 2), "II", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 249 - (6 * 2), "0.05", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(155, 249 - (6 * 3), "I", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 249 - (6 * 3), "0.02", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 249 - (6 * 4), "Structure with an air termination system conforming to LPS I and a continuous metal or", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 249 - (6 * 5), "reinforced concrete framework acting as a natural down conductor system", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 249 - (6 * 4) - 3, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 249 - (6 * 6), "Structure with a metal roof and an air termination system possibly including natural", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 249 - (6 * 7), "components, with complete protection of any roof installations against direct lightning strikes", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 249 - (6 * 8), "and a continuous metal or reinforced concrete framework acting as a natural down conductor", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 249 - (6 * 9), "system", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' In the same way, 249 - 42 - 3 = 204 falls between the second and third of the four
            ' label lines (213, 207, 201, 195).
            .DrawText(185, 249 - (6 * 7) - 3, "0.001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            'Table B.3
            .DrawText(20, 185, "Table B.3: Value of probability P        as a function of LPL for which SPDs are designed", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' This "SPD" at x 75 fills the gap left after P in the title string. It is set 1 unit
            ' lower and at size 10 against the title's 11.
            .DrawText(75, 184, "SPD", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' The box spans 114 to 180, and the vertical rule runs its full height down from 114 +
            ' 66.
            .Rectangle(20, 114, 180, 66, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 114 + (66))
            .LineTo(170, 114, clsPDFCreator.pdfPathOptions.Stroked)

            ' Rules from 174 to 150 make five 6-unit rows. The 36-unit band from 150 down to 114
            ' is left as a single cell for the six-line note.
            .MoveTo(20, 174)
            .LineTo(200, 174, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 168)
            .LineTo(200, 168, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 162)
            .LineTo(200, 162, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 156)
            .LineTo(200, 156, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 150)
            .LineTo(200, 150, clsPDFCreator.pdfPathOptions.Stroked)

            .DrawText(22, 176, "LPL", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 176, "P", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(189, 175, "SPD", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 170, "No coordinated SPD system", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 170, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 164, "III-IV", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 164, "0.05", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 158, "II", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 158, "0.02", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 152, "I", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 152, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 146, "The values of P       may be reduced for SPDs having better characteristics (higher nominal", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Subscript on the first note line: x 22 + 24 places it after the "P" and the padding
            ' spaces that follow it in the string.
            .DrawText(22 + 24, 146 - 1, "SPD", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 140, "current In, lower protective level Up etc) compared with the requirements defined for LPL I at", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 134, "the relevant installation locations (see table A.3 of IEC 62305-1:2010 for information on", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 128, "lightning current probabilities, and Annex E of IEC 62305-1:2010 and Annex D of", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 122, "IEC62305-4:2010 for lightning current sharing). The same annexes may be used for spds", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 116, "having higher probabilities P", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Same subscript trick on the last note line, shifted to x 22 + 44 to follow that
            ' line's closing "P".
            .DrawText(22 + 44, 116 - 1, "SPD", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' The range value is split over three lines at 137, 131 and 125, centred on the note
            ' cell's middle at (150 + 114) / 2 = 132.
            .DrawText(185, 137, "0.001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 131, "to", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(185, 125, "0.0005", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' EndPage pairs with the BeginPage that opened this page.
            .EndPage()
        End With
    End Sub

#End Region
End Class
