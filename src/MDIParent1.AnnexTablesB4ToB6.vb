' Renders one fixed page of the report's PDF annex: three reference tables (B.4, B.5, B.6) of
' factor and probability values, drawn as ruled grids with text through the shared clPDF writer.
' Nothing is computed or read from the program's inputs, and every label, value and coordinate is
' a literal. Changing a table therefore means editing both the text positions and the ruling lines
' so they stay aligned. The page is built in order: open the page, draw the header and footer,
' draw the tables, then close the page. Later rows use smaller y values, so y grows upward on the
' page.
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports System.Math
Imports System.text
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters and returns nothing; it writes to whatever document clPDF holds when
    ''' called, so its place among the other pages depends on when the caller invokes it.
    ''' </summary>
    Private Sub AnnexPage3()

        With clPDF
            ' All drawing sits between BeginPage and EndPage, with the shared header and footer
            ' drawn before any table content.
            .BeginPage()
            PDFHeader()
            PDFFooter()

            ' The runs of spaces after each C leave gaps for the subscripts LD and LI, which the
            ' next two calls draw one unit lower and one size smaller. Moving this caption or
            ' changing its font size shifts where the gaps fall, so the subscript x positions (72
            ' and 89) would need retuning with it.
            .DrawText(20, 270, "Table B.4: Values of factors C      and C     depending on shielding, grounding and isolation conditions", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(72, 269, "LD", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(89, 269, "LI", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Table B.4 outer frame spans x 20 to 200 and y 163 to 265. The verticals at 90, 160
            ' and 180 split it into four columns: line type, connection, C LD and C LI.
            .Rectangle(20, 163, 180, 102, clsPDFCreator.pdfPathOptions.Stroked, 0)


            .MoveTo(90, 265)
            .LineTo(90, 163, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(160, 265)
            .LineTo(160, 163, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(180, 265)
            .LineTo(180, 163, clsPDFCreator.pdfPathOptions.Stroked)

            ' Row rules: the header band is 265 to 259. Single-line rows are 6 high (259-253,
            ' 253-247, 247-241), two-line rows are 12 high (241-229, 229-217, 217-205), and the
            ' three-line row is 18 high (205-187). Two more 12-high rows follow (187-175,
            ' 175-163).
            .MoveTo(20, 259)
            .LineTo(200, 259, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 253)
            .LineTo(200, 253, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 247)
            .LineTo(200, 247, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 241)
            .LineTo(200, 241, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 229)
            .LineTo(200, 229, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 217)
            .LineTo(200, 217, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 205)
            .LineTo(200, 205, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 187)
            .LineTo(200, 187, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 175)
            .LineTo(200, 175, clsPDFCreator.pdfPathOptions.Stroked)

            ' Header text sits 2 above the row's lower rule (259+2=261). Column symbols are
            ' centred at column midpoints: 170 between 160 and 180, and 190 between 180 and 200.
            ' Each subscript is drawn at size 8, 3 to the right and 1 lower.
            .DrawText(22, 261, "External linetype", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 261, "Connection at entrance", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 261, "C", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(173, 260, "LD", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 261, "C", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(193, 260, "LI", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' Single-line rows follow the same baseline rule: 255 in the 259-253 row, 249 in
            ' 253-247 and 243 in 247-241.
            .DrawText(22, 255, "Aerial line unshielded", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(92, 255, "Undefined", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(170, 255, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(190, 255, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(22, 249, "Buried line unshielded", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(92, 249, "Undefined", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 249, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 249, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(22, 243, "Multi grounded neutral power line", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(92, 243, "None", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 243, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 243, "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(22, 234, "Shielded buried line (power or TLC)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(92, 237, "Shield not bonded to the same bonding", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 231, "bar as equipment", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 234, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 234, "0.3", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(22, 222, "Shielded aerial line (power or TLC)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 225, "Shield not bonded to the same bonding", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 219, "bar as equipment", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 222, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 222, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(22, 210, "Shielded buried line (power or TLC)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(92, 213, "Shield bonded to the same bonding", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 207, "bar as equipment", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(170, 210, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 210, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' The three-line label fills the 205-187 row at 201, 195 and 189. The factor values
            ' use the middle baseline 195, while the connection text uses only the upper two
            ' lines.
            .DrawText(22, 201, "Lightning protective cable or wiring in", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 195, "lightning protective cable ducts, metallic", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 189, "conduit, or metallic tubes", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)


            .DrawText(92, 201, "Shield bonded to the same bonding", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 195, "bar as equipment", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 195, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 195, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' The last two B.4 rows repeat the two-line pattern. The 187-175 row is centred at 180
            ' with lines at 183 and 177, and the 175-163 row is centred at 168 with lines at 171
            ' and 165.
            .DrawText(22, 180, "(No external line)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 183, "No connection to external lines", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 177, "(stand-alone systems)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 180, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 180, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 168, "Any type", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 171, "Isolating interface according to IEC", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(92, 165, "62305-4", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(170, 168, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(190, 168, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' Table B.5 reuses the subscript gap: the spaces after k hold S3, drawn at x 67 one
            ' unit lower. Its frame spans y 120 to 150 with a single vertical at 170, giving a
            ' wide description column and a value column centred at 185, the midpoint of 170 and
            ' 200.
            .DrawText(20, 155, "Table B.5: Value of factor k     depending on internal wiring", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(67, 154, "S3", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .Rectangle(20, 120, 180, 30, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 150)
            .LineTo(170, 120, clsPDFCreator.pdfPathOptions.Stroked)
            ' Four rules at 6-unit steps make five equal rows: a header from 150 to 144 and four
            ' data rows down to 120. Adding a row means growing the rectangle by 6 and lowering
            ' its bottom, or the new row falls outside the frame.
            .MoveTo(20, 144)
            .LineTo(200, 144, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 138)
            .LineTo(200, 138, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 132)
            .LineTo(200, 132, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 126)
            .LineTo(200, 126, clsPDFCreator.pdfPathOptions.Stroked)
            .DrawText(22, 146, "Type of internal wiring", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 146, "k", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(188, 145, "S3", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Data text sits 2 above each row's lower rule, from 140 in the 144-138 row down to
            ' 122 in the 126-120 row. The code does no wrapping, so a longer description would
            ' need a manual split like those in Table B.4.
            .DrawText(22, 140, "Unshielded cable - no routing precautions in order to avoid loops", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 140, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 134, "Unshielded cable - routing precautions in order to avoid large loops", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 134, "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 128, "Unshielded cable - routing precautions in order to avoid loops", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 128, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(22, 122, "Shielded cables and cables running in metal conduits", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 122, "0.0001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' The caption is split by hand over two baselines 6 apart (110 and 104). The TU
            ' subscript at x 77, y 109 fills the gap after P on the first line.
            .DrawText(20, 110, "Table B.6: Values of probability P      that a flash to an entering line will cause shock to living beings due", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(20, 104, "to dangerous touch voltages", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            .DrawText(77, 109, "TU", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Same geometry as Table B.5, shifted down 50: frame from 70 to 100, divider at 170,
            ' rules at 94, 88, 82 and 76, and values centred at 185.
            .Rectangle(20, 70, 180, 30, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(170, 100)
            .LineTo(170, 70, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 94)
            .LineTo(200, 94, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 88)
            .LineTo(200, 88, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 82)
            .LineTo(200, 82, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 76)
            .LineTo(200, 76, clsPDFCreator.pdfPathOptions.Stroked)

            .DrawText(22, 96, "Protection measures", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 96, "P", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(188, 95, "TU", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' Each label and its value share the baseline 2 above the row's lower rule, e.g. 90
            ' for the 94-88 row.
            .DrawText(22, 90, "No protection measures", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 90, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 84, "Warning notices", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 84, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 78, "Electrical Insulation", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 78, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 72, "Physical restrictions", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(185, 72, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' Closes the page opened by BeginPage at the start of the block.
            .EndPage()
        End With

    End Sub


End Class
