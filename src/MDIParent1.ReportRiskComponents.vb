' Draws one report page as a PDF table of risk components: for each of the four loss columns L1 to
' L4 it shows each damage-type component risk, the total risk and the tolerable risk. All drawing
' goes through the shared clPDF object between BeginPage and EndPage. Values are read as they
' stand from RiskComponents, Risk and RToler, so those must be filled before this runs. Every
' value is multiplied by 1,000,000 to match the "x 10^6" headers. Each total is coloured red when
' it exceeds its tolerable value and green otherwise.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the page in a fixed order: open the page, add header and footer, draw the grid, write
    ''' headings and row labels, print the values, then close the page. The y coordinates fall down
    ''' the page: the title is at 266, the subtitle at 257 and the table spans y 250 down to 178.
    ''' </summary>
    Private Sub Page10()

        With clPDF
            ' Every drawing call below needs the page opened here; the EndPage at the end closes
            ' it.
            .BeginPage()
            ' The header and footer go onto the page just opened, before the table content.
            PDFHeader()
            PDFFooter()
            .DrawText(20, 266, "Risk components", "Fnt3", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(20, 257, "Risks calculation", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' The outer frame matches the grid lines: x from 20 to 200 and y from 178 to 250.
            .Rectangle(20, 178, 180, 72, clsPDFCreator.pdfPathOptions.Stroked, 0)
            ' The vertical dividers at x 45, 60, 100, 125, 150 and 175 give the damage type
            ' (20-45), the symbol (45-60), the equation (60-100) and four 25-wide value columns
            ' for L1 to L4. The value centres 112.5, 137.5, 162.5 and 187.5 are the midpoints of
            ' those columns, e.g. (100+125)/2 = 112.5.
            .MoveTo(45, 250)
            .LineTo(45, 178, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(60, 250)
            .LineTo(60, 178, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(100, 250)
            .LineTo(100, 178, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(125, 250)
            .LineTo(125, 178, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(150, 250)
            .LineTo(150, 178, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(175, 250)
            .LineTo(175, 178, clsPDFCreator.pdfPathOptions.Stroked)
            ' Horizontal lines run every 6 units from 238 down to 184. Lines from x 20 cross the
            ' full width and close a damage-type group. Lines from x 45 leave the first column
            ' open, so one label spans several rows: D1 covers 238-226, D2 covers 226-214 and D3
            ' covers 214-190 with four rows. Total then sits at 190-184 and Tolerable at 184-178.
            .MoveTo(20, 238)
            .LineTo(200, 238, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(45, 232)
            .LineTo(200, 232, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 226)
            .LineTo(200, 226, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(45, 220)
            .LineTo(200, 220, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 214)
            .LineTo(200, 214, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(45, 208)
            .LineTo(200, 208, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(45, 202)
            .LineTo(200, 202, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(45, 196)
            .LineTo(200, 196, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 190)
            .LineTo(200, 190, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 184)
            .LineTo(200, 184, clsPDFCreator.pdfPathOptions.Stroked)
            ' Sets black fill, which is used as the text colour for the headings and component
            ' rows.
            .SetColorFill(0)

            ' Heading texts sit at y 246, inside the top band between 250 and 238. The symbol
            ' heading is centred at 52.5, the middle of 45-60.
            .DrawMultilineText(22, 246, 20, 20, "Type of damage", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(52.5, 246, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(62, 246, "Equation", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(102, 246, "L1", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(127, 246, "L2", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(152, 246, "L3", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(177, 246, "L4", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Each "6" is smaller and drawn 1 unit higher, 13 units right of its "R x 10" text, so
            ' it reads as a superscript and the unit label shows as "x 10^6".
            .DrawText(102, 240, "R1 x 10", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(115, 241, "6", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(127, 240, "R2 x 10", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(140, 241, "6", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(152, 240, "R3 x 10", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(165, 241, "6", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(177, 240, "R4 x 10", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(190, 241, "6", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Each row pairs a 10-point "R" with an 8-point letter 1 unit lower as its subscript.
            ' Each equation is also drawn in two passes: the 8-point second string puts subscripts
            ' into the gaps left in the 10-point line above it.
            .DrawText(22, 231, "D1: people", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(52.5, 234, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 233, "A", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 234, "= N   P   L  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(67, 233, "D    A     A", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Array index 1 to 4 maps to columns L1 to L4. The value is scaled by 1,000,000 and
            ' formatted "#0.##", so at most two decimals are shown, e.g. RA(1) = 1.234E-06 prints
            ' as "1.23".
            .DrawText(112.5, 234, Format(RiskComponents.RA(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 234, Format(RiskComponents.RA(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 234, Format(RiskComponents.RA(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 234, Format(RiskComponents.RA(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(52.5, 228, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 227, "U", "Fnt2", 7, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 228, "= Sum[(N  +N   ) P   L   ] ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(76, 227, "Li     Dji      Ui   Ui", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' This row shows a Sum equation, and RUtot is printed exactly as stored. No summing is
            ' done on this page.
            .DrawText(112.5, 228, Format(RiskComponents.RUtot(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 228, Format(RiskComponents.RUtot(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 228, Format(RiskComponents.RUtot(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 228, Format(RiskComponents.RUtot(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' Multiline text lets the longer damage-type name wrap inside the first column, which
            ' is only 25 units wide but spans two rows here.
            .DrawMultilineText(22, 221, 25, 20, "D2: Physical damage", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(52.5, 222, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 221, "B", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 222, "= N   P   L  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(67, 221, "D    B     B", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 222, Format(RiskComponents.RB(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 222, Format(RiskComponents.RB(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 222, Format(RiskComponents.RB(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 222, Format(RiskComponents.RB(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(52.5, 216, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 215, "V", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 216, "= Sum[(N  +N   ) P   L   ] ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(76, 215, "Li     Dji      Vi   Vi", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 216, Format(RiskComponents.RVtot(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 216, Format(RiskComponents.RVtot(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 216, Format(RiskComponents.RVtot(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 216, Format(RiskComponents.RVtot(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The D3 label sits lower (207) than the first of its rows because its group spans the
            ' four rows RC, RM, RW and RZ, from 214 down to 190.
            .DrawMultilineText(22, 207, 25, 20, "D3: Failure of internal systems", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawText(52.5, 210, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 209, "C", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 210, "= N   P   L  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(67, 209, "D    C    C", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 210, Format(RiskComponents.RC(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 210, Format(RiskComponents.RC(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 210, Format(RiskComponents.RC(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 210, Format(RiskComponents.RC(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The RM equation line uses the same product shape as RA, RB and RC, but with M
            ' subscripts in every term.
            .DrawText(52.5, 204, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 203, "M", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 204, "= N   P   L  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(67, 203, "M   M    M", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 204, Format(RiskComponents.RM(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 204, Format(RiskComponents.RM(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 204, Format(RiskComponents.RM(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 204, Format(RiskComponents.RM(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' RW follows the same summed layout as RU and RV, with W subscripts on the probability
            ' and loss terms.
            .DrawText(52.5, 198, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 197, "W", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 198, "= Sum[(N  +N   ) P   L   ] ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(76, 197, "Li     Dji     Wi   Wi", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 198, Format(RiskComponents.RWtot(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 198, Format(RiskComponents.RWtot(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 198, Format(RiskComponents.RWtot(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 198, Format(RiskComponents.RWtot(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(52.5, 192, "R", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 191, "Z", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Unlike the RU, RV and RW rows, the RZ equation has a single frequency term inside
            ' the sum, so its subscript line starts at x 75 with different spacing.
            .DrawText(61, 192, "= Sum[N   P   L    ] ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(75, 191, "ii     Zi    Zi", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 192, Format(RiskComponents.RZtot(1) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 192, Format(RiskComponents.RZtot(2) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 192, Format(RiskComponents.RZtot(3) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 192, Format(RiskComponents.RZtot(4) * 1000000, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' The Total row uses the bold heading font so it stands apart from the component rows
            ' above it.
            .DrawText(22, 186, "Total", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(52.5, 186, "R", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The colour is chosen for each column just before its value is drawn. The test is
            ' strict, so a total equal to its tolerable value is shown green. For example, a total
            ' of 12 against a tolerable value of 10 (both x 10^-6) is shown red.
            If Risk.R1 > RToler(1) Then
                .SetColorFill(RGB(255, 0, 0))
            Else
                .SetColorFill(RGB(0, 128, 0))
            End If
            ' The colour set just above applies to this value.
            .DrawText(112.5, 186, Format(Risk.R1 * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The same check repeats for L2 against RToler(2).
            If Risk.R2 > RToler(2) Then
                .SetColorFill(RGB(255, 0, 0))
            Else
                .SetColorFill(RGB(0, 128, 0))
            End If
            .DrawText(137.5, 186, Format(Risk.R2 * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The same check repeats for L3 against RToler(3).
            If Risk.R3 > RToler(3) Then
                .SetColorFill(RGB(255, 0, 0))
            Else
                .SetColorFill(RGB(0, 128, 0))
            End If
            .DrawText(162.5, 186, Format(Risk.R3 * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The same check repeats for L4 against RToler(4).
            If Risk.R4 > RToler(4) Then
                .SetColorFill(RGB(255, 0, 0))
            Else
                .SetColorFill(RGB(0, 128, 0))
            End If
            .DrawText(187.5, 186, Format(Risk.R4 * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' Resets the fill to black. Without this, the Tolerable row would inherit the red or
            ' green left by the last total.
            .SetColorFill(RGB(0, 0, 0))
            .DrawText(22, 180, "Tolerable", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(52.5, 180, "R", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 179, "T", "Fnt3", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Tolerable values use the same 1,000,000 scale and the same columns as the totals
            ' above, so each pair can be compared directly down a column.
            .DrawText(112.5, 180, Format(RToler(1) * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 180, Format(RToler(2) * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 180, Format(RToler(3) * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 180, Format(RToler(4) * 1000000, "#0.##"), "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            ' Closes the page opened by BeginPage, after which no further drawing belongs to this
            ' page.
            .EndPage()
        End With
    End Sub
End Class
