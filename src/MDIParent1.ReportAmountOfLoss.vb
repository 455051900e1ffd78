' Draws one fixed-layout report page on the shared clPDF writer with two ruled tables. The first
' table shows amounts of loss for three damage types across four columns, read from Loss.LA, LB
' and LC at indexes 1 to 4. The second table shows damage probabilities: single values from
' Probability.PA, PB, PC and PM, and four-column rows from the PU, PV and PZ arrays at indexes 0
' to 3. Page9 only formats and places numbers it reads from Loss and Probability, so what it
' prints is whatever those objects hold when it runs. Every drawing call sits between BeginPage
' and EndPage on the same clPDF instance.
Imports System.Drawing.Printing

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form


    '' pdf page 9
    Private Sub Page9()

        ' All calls below go to the shared clPDF writer, so the order is fixed: open the page,
        ' draw everything, then close the page with EndPage. Coordinates are absolute, with y
        ' growing upward: the title at 268 sits above the first table, which spans 230 to 260.
        With clPDF

            'Starting of page
            .BeginPage()
            ' The header and footer are drawn onto the page BeginPage just opened, so these calls
            ' must follow it and come before EndPage.
            PDFHeader()
            PDFFooter()


            .DrawText(20, 268, "Amount of Loss", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Outer frame of the loss table, taken as x, y, width, height: x runs 20 to 200 and y
            ' runs 230 to 260, and the dividers below use exactly those bounds.
            .Rectangle(20, 230, 180, 30, clsPDFCreator.pdfPathOptions.Stroked, 0)

            ' Column dividers at 62, 100, 125, 150 and 175 give a label column, a symbol column,
            ' and four 25-unit value columns whose centres are 112.5, 137.5, 162.5 and 187.5.
            .MoveTo(62, 260)
            .LineTo(62, 230, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(100, 260)
            .LineTo(100, 230, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(125, 260)
            .LineTo(125, 230, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(150, 260)
            .LineTo(150, 230, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(175, 260)
            .LineTo(175, 230, clsPDFCreator.pdfPathOptions.Stroked)

            ' Row rules at 254, 248 and 242 make three 6-unit rows: the heading row and D1 and D2.
            ' The D3 row is left 12 units tall (230 to 242) so its wrapped two-line label fits.
            .MoveTo(20, 254)
            .LineTo(200, 254, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 248)
            .LineTo(200, 248, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 242)
            .LineTo(200, 242, clsPDFCreator.pdfPathOptions.Stroked)

            ' Only the heading row uses Fnt3; the data rows use Fnt2.
            .DrawMultilineText(22, 256, 40, 20, "Type of damage", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(80, 256, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(112.5, 256, "L1", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 256, "L2", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 256, "L3", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 256, "L4", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 250, "D1: people", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Subscripts are faked with two strings. The base letters are drawn at size 10, then
            ' the subscript letters at size 8, one unit lower and two units further right. The
            ' spaces inside each string line every subscript up under its L, so this row reads L
            ' with subscript A equal to L with subscript U.
            .DrawText(80, 250, "L  = L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(82, 249, "A      U", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The Loss arrays are read from index 1 to 4, one per column. The format "#0.######"
            ' always shows an integer digit and at most six decimals with trailing zeros dropped,
            ' so 0.05 prints as "0.05".
            .DrawText(112.5, 250, Format(Loss.LA(1), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 250, Format(Loss.LA(2), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 250, Format(Loss.LA(3), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 250, Format(Loss.LA(4), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(22, 244, "D2: Physical damage", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(80, 244, "L  = L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(82, 243, "B      V", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(112.5, 244, Format(Loss.LB(1), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 244, Format(Loss.LB(2), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 244, Format(Loss.LB(3), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 244, Format(Loss.LB(4), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The width of 42 makes the D3 label wrap, and the 12-unit row height above allows for
            ' that. Its value baseline is dropped to 235 to sit near the middle of that taller
            ' cell.
            .DrawMultilineText(22, 238, 42, 20, "D3: Failure of internal systems", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' One string carries four equal-linked symbols, so its subscript string needs matching
            ' spacing for C, M, W and Z to land under each L.
            .DrawText(80, 235, "L  = L  = L  = L", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(82, 234, "C      M      W      Z", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(112.5, 235, Format(Loss.LC(1), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 235, Format(Loss.LC(2), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 235, Format(Loss.LC(3), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 235, Format(Loss.LC(4), "#0.######"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(20, 204, "Probabilities of damage", "Fnt2", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)


            ' Second frame: x 20 to 200, y 130 to 195.
            .Rectangle(20, 130, 180, 65, clsPDFCreator.pdfPathOptions.Stroked, 0)

            ' The dividers at 45, 60 and 100 run the full height. Those at 125, 150 and 175 start
            ' at 188, so the "Values" heading cell spans 100 to 200 across the top row.
            .MoveTo(45, 195)
            .LineTo(45, 130, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(60, 195)
            .LineTo(60, 130, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(100, 195)
            .LineTo(100, 130, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(125, 188)
            .LineTo(125, 130, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(150, 188)
            .LineTo(150, 130, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(175, 188)
            .LineTo(175, 130, clsPDFCreator.pdfPathOptions.Stroked)

            ' Rules at 188, 170, 164, 154 and 136 run the full width and close off the row groups.
            .MoveTo(20, 188)
            .LineTo(200, 188, clsPDFCreator.pdfPathOptions.Stroked)

            ' Rules at 182, 176, 148 and 142 start at x 45, not 20, so the first column stays
            ' merged. That lets "to structure" span three rows and "to line" span three rows.
            .MoveTo(45, 182)
            .LineTo(200, 182, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(45, 176)
            .LineTo(200, 176, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 170)
            .LineTo(200, 170, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 164)
            .LineTo(200, 164, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 154)
            .LineTo(200, 154, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(45, 148)
            .LineTo(200, 148, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(45, 142)
            .LineTo(200, 142, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 136)
            .LineTo(200, 136, clsPDFCreator.pdfPathOptions.Stroked)


            ' This fill colour applies to the text drawn from here on.
            .SetColorFill(0)
            .DrawMultilineText(22, 191, 20, 20, "Flash", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(52.5, 191, "Symbol", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(62, 191, "Equation", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(150, 191, "Values", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(22, 178, "to structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Each probability symbol is a size-10 "P" centred at 52.5 with its subscript at 55,
            ' one unit lower. The equation text uses Fnt4, starts at 61, and its subscripts begin
            ' at 66.5.
            .DrawText(52.5, 184, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 183, "A", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 184, "= P     P", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 183, "TA    B", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' "#0.##" rounds to at most two decimals, so 0.456 prints as "0.46". PA, PB, PC and PM
            ' are single values and fill only the first value column.
            .DrawText(112.5, 184, Format(Probability.PA, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(52.5, 178, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 177, "B", "Fnt2", 7, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(112.5, 178, Format(Probability.PB, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(52.5, 172, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 171, "C", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 172, "= P      C", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 171, "SPD    LD", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 172, Format(Probability.PC, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawMultilineText(22, 166, 25, 20, "near structure", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(52.5, 166, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 165, "M", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 166, "= P       P", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 165, "SPD    MS", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 166, Format(Probability.PM, "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' These column headings sit in the 10-unit row from 154 to 164. They label the four
            ' value columns used by the three line rows below.
            .DrawText(112.5, 156, "Power", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 156, "Telecom", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 156, "Data1", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 156, "Data2", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The y of 144 is the middle row of the three line rows from 136 to 154, so the merged
            ' label sits roughly centred.
            .DrawMultilineText(22, 144, 25, 20, "to line", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(52.5, 150, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 149, "U", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 150, "= P     P     P    C ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 149, "TU    EB    LD     LD", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Unlike the Loss arrays above, the Probability arrays are indexed from 0, so index 0
            ' fills the first column at 112.5 and index 3 fills the last at 187.5.
            .DrawText(112.5, 150, Format(Probability.PU(0), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 150, Format(Probability.PU(1), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 150, Format(Probability.PU(2), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 150, Format(Probability.PU(3), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawText(52.5, 144, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 143, "V", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 144, "= P     P    C  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 143, "EB    LD    LD", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 144, Format(Probability.PV(0), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 144, Format(Probability.PV(1), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 144, Format(Probability.PV(2), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 144, Format(Probability.PV(3), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            .DrawText(52.5, 138, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 137, "W", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 138, "= P      P    C  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 137, "SPD   LD    LD", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(112.5, 138, Format(Probability.PV(0), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 138, Format(Probability.PV(1), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 138, Format(Probability.PV(2), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 138, Format(Probability.PV(3), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)


            .DrawMultilineText(22, 132, 25, 20, "near line", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(52.5, 132, "P", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(55, 131, "Z", "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(61, 132, "= P       P   C  ", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(66.5, 131, "SPD     Li    Li", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The last row, 130 to 136, repeats the same four-column pattern as the rows above,
            ' reading PZ at indexes 0 to 3.
            .DrawText(112.5, 132, Format(Probability.PZ(0), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(137.5, 132, Format(Probability.PZ(1), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(162.5, 132, Format(Probability.PZ(2), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(187.5, 132, Format(Probability.PZ(3), "#0.##"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' Closes the page. Any drawing added for this page has to come before this call.
            .EndPage()
        End With

    End Sub


 End Class
