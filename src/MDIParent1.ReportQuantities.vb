' Draws one report page that lists the collection areas and the expected annual number of
' dangerous events for the structure and for four service lines. Page8 works on the shared clPDF
' writer between BeginPage and EndPage, adds the common header and footer, then draws two tables
' of the same shape: a stroked outline, separate grid rules, and then text placed at fixed
' offsets. Values come from StructureBuilding, ServiceStructure(0) to (3) and DangerousEvents.
' They are only read here, so they must already hold computed results when the page is drawn.
' Indexes 0 to 3 map to the power, T/C, data and gas rows.
Imports System.Security.Cryptography
Imports WindowsApplication1.clsPDFCreator
Imports adrManager
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Coordinates run x from the left and y up the page. The titles sit at y 270 and 257, the
    ''' first table spans y 250 down to 154, and the second spans 140 down to 44. Each table has a
    ''' 12-unit header row and fourteen 6-unit data rows (12 + 14 * 6 = 96). Every position is
    ''' written as the table top minus an offset, so moving a table means changing its top constant
    ''' throughout and also its rectangle.
    ''' </summary>
    Private Sub Page8()
        'PDF Page 8
        '---------------------------------------------
        With clPDF

            ' Every drawing call below goes to the page opened here, and EndPage at the end closes
            ' it, so all content for this page must stay between the two calls.
            .BeginPage()
            ' The header and footer are drawn right after the page opens, on the same clPDF page
            ' and before either table.
            Call PDFHeader()
            Call PDFFooter()

            ' The title and subtitle are left aligned at x 20, the same left edge the tables use.
            .DrawText(20, 270, "Calculation of relevant quantities", "Fnt3", 14, pdfTextAlign.pdfAlignLeft)
            .DrawText(20, 257, "Collection areas of structure and lines", "Fnt2", 11, pdfTextAlign.pdfAlignLeft)

            ' Read as x, y, width and height: 20 + 160 = 180 gives a right edge of 200, and 36 +
            ' 60 = 96 gives a top of 154 + 96 = 250. Every grid rule below starts or ends on those
            ' edges, so keep them in step if the table is resized.
            .Rectangle(20, 154, 20 + 160, 36 + 60, pdfPathOptions.Stroked)

            ' Vertical dividers at x 50, 70, 100 and 130 split the table into columns for the line
            ' label, symbol, result, equation reference and equation. Text below is centred at 60,
            ' 85 and 115, the midpoints of the middle three columns, and the equation is left
            ' aligned at 132.
            .MoveTo(50, 250)
            .LineTo(50, 154, pdfPathOptions.Stroked)
            .MoveTo(70, 250)
            .LineTo(70, 154, pdfPathOptions.Stroked)
            .MoveTo(100, 250)
            .LineTo(100, 154, pdfPathOptions.Stroked)
            .MoveTo(130, 250)
            .LineTo(130, 154, pdfPathOptions.Stroked)

            ' Rules are measured down from the top at 250. The first, at 238, closes the 12-unit
            ' header row, and the rest follow every 6 units. Rules starting at x 20 cross the
            ' label column and start a new group. Rules starting at x 50 leave the label column
            ' open so that one label spans its group: Structure covers two rows (238 to 226) and
            ' each line type covers three (18 units).
            .MoveTo(20, 250 - 12)
            .LineTo(200, 250 - 12, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 18)
            .LineTo(200, 250 - 18, pdfPathOptions.Stroked)
            .MoveTo(20, 250 - 24)
            .LineTo(200, 250 - 24, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 30)
            .LineTo(200, 250 - 30, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 36)
            .LineTo(200, 250 - 36, pdfPathOptions.Stroked)
            .MoveTo(20, 250 - 42)
            .LineTo(200, 250 - 42, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 48)
            .LineTo(200, 250 - 48, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 54)
            .LineTo(200, 250 - 54, pdfPathOptions.Stroked)

            ' The data line group starts with the full-width rule at 190, then rules from x 50 at
            ' 184 and 178.
            .MoveTo(20, 250 - 60)
            .LineTo(200, 250 - 60, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 66)
            .LineTo(200, 250 - 66, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 72)
            .LineTo(200, 250 - 72, pdfPathOptions.Stroked)

            ' The gas line group's last row closes on the rectangle's bottom edge at 154, so no
            ' rule is drawn there.
            .MoveTo(20, 250 - 78)
            .LineTo(200, 250 - 78, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 84)
            .LineTo(200, 250 - 84, pdfPathOptions.Stroked)
            .MoveTo(50, 250 - 90)
            .LineTo(200, 250 - 90, pdfPathOptions.Stroked)

            ' The fill colour is set once, after the grid and before any text, so all text that
            ' follows is drawn with it.
            .SetColorFill(0)


            ' Header text uses baseline 246, 4 below the top, inside the 250 to 238 header row;
            ' header cells use Fnt3 and body cells use Fnt2.
            .DrawText(60, 250 - 4, "Symbol", "Fnt3", 10, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 4, "Result", "Fnt3", 10, pdfTextAlign.pdfCenter)
            ' The unit is built from two calls: m in size 9 at 10 below the top, and 2 in size 8
            ' one unit higher and three to the right, so it reads as m squared. Subscripts use the
            ' same trick the other way: a smaller letter drawn one unit lower and a few units
            ' right of the main symbol.
            .DrawText(85, 250 - 10, "m", "Fnt2", 9, pdfTextAlign.pdfCenter)
            .DrawText(88, 250 - 9, "2", "Fnt2", 8, pdfTextAlign.pdfCenter)
            ' A 30-unit width matches the 100 to 130 column, so the two-word heading wraps inside
            ' its cell.
            .DrawMultilineText(115, 250 - 4, 30, 20, "Equation reference", "Fnt3", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 4, "Equation", "Fnt3", 10, pdfTextAlign.pdfAlignLeft)
            ' Group labels sit lower than row text so they fall near the middle of their group: 7
            ' below the top of the two-row Structure group and 10 below the top of each three-row
            ' group.
            .DrawText(22, 250 - 12 - 7, "Structure", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            ' Each data row uses baseline rowTop - 4 with its subscript at rowTop - 5. For the
            ' first row the top is 238, so the symbol lands at 234 and its subscript at 233.
            .DrawText(60, 250 - 12 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 250 - 12 - 5, "D", "Fnt2", 8, pdfTextAlign.pdfCenter)
            ' The "#.#" format rounds to one decimal and adds no leading zero, so an area of
            ' 1234.56 prints as 1234.6 and 0.46 prints as .5.
            .DrawText(85, 250 - 12 - 4, Format(StructureBuilding.AD, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 12 - 4, "(A.2)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' The equation is plain Fnt4 text. The exponent 2 is a separate size-8 string drawn 46
            ' units to the right and one unit higher, so if this text or its font changes, the
            ' offset must be worked out again by hand.
            .DrawText(132, 250 - 12 - 4, "=L W+2 (3 H) (L+W)+pi (3 H)", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(132 + 46, 250 - 12 - 3, "2", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 18 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 250 - 18 - 5, "M", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 18 - 4, Format(StructureBuilding.AM, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 18 - 4, "(A.7)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' This equation string is shorter, so its exponent sits 33 units right of the start
            ' rather than 46.
            .DrawText(132, 250 - 18 - 4, "=2*500 (L W)+pi 500", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(132 + 33, 250 - 18 - 3, "2", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            ' All three power line rows read ServiceStructure(0): AD, AL and AI in turn, each
            ' beside its own equation reference.
            .DrawText(22, 250 - 24 - 10, "Power line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 24 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 2, 250 - 24 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            ' The line rows reuse the structure row's equation and reference, but they take their
            ' value from the line's own ServiceStructure entry, not from StructureBuilding.
            .DrawText(85, 250 - 24 - 4, Format(ServiceStructure(0).AD, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 24 - 4, "(A.2)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 24 - 4, "=L W+2 (3 H) (L+W)+pi (3 H)", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(132 + 46, 250 - 24 - 3, "2", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 30 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 30 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 30 - 4, Format(ServiceStructure(0).AL, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 30 - 4, "(A.9)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 30 - 4, "=40 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 36 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 36 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 36 - 4, Format(ServiceStructure(0).AI, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 36 - 4, "(A.11)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 36 - 4, "=4000 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            ' The T/C line group reads ServiceStructure(1); its layout repeats the power line
            ' group 18 units lower.
            .DrawText(22, 250 - 42 - 10, "T/C line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 42 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 250 - 42 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 42 - 4, Format(ServiceStructure(1).AD, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 42 - 4, "(A.2)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 42 - 4, "=L W+2 (3 H) (L+W)+pi (3 H)", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(132 + 46, 250 - 42 - 3, "2", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 48 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 48 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 48 - 4, Format(ServiceStructure(1).AL, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 48 - 4, "(A.9)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 48 - 4, "=40 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 54 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 54 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 54 - 4, Format(ServiceStructure(1).AI, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 54 - 4, "(A.11)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 54 - 4, "=4000 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            ' The data line group reads ServiceStructure(2) and starts at 250 - 60 = 190.
            .DrawText(22, 250 - 60 - 10, "Data line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 60 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 250 - 60 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 60 - 4, Format(ServiceStructure(2).AD, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 60 - 4, "(A.2)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 60 - 4, "=L W+2 (3 H) (L+W)+pi (3 H)", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(132 + 46, 250 - 60 - 3, "2", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 66 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 66 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 66 - 4, Format(ServiceStructure(2).AL, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 66 - 4, "(A.9)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 66 - 4, "=40 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 72 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 72 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 72 - 4, Format(ServiceStructure(2).AI, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 72 - 4, "(A.11)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 72 - 4, "=4000 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            ' The gas line group reads ServiceStructure(3) and fills the last three rows down to
            ' 154.
            .DrawText(22, 250 - 78 - 10, "Gas line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 78 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 250 - 78 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 78 - 4, Format(ServiceStructure(3).AD, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 78 - 4, "(A.2)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 78 - 4, "=L W+2 (3 H) (L+W)+pi (3 H)", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(132 + 46, 250 - 78 - 3, "2", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 84 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 84 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 84 - 4, Format(ServiceStructure(3).AL, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 84 - 4, "(A.9)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 84 - 4, "=40 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 250 - 90 - 4, "A", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(62, 250 - 90 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 250 - 90 - 4, Format(ServiceStructure(3).AI, "#.#"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 250 - 90 - 4, "(A.11)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 250 - 90 - 4, "=4000 L", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)

            ' The second title sits at 250 - 104 = 146, six units above the second table's top at
            ' 140.
            .DrawText(20, 250 - 104, "Expected anual number of dangerous events", "Fnt2", 11, pdfTextAlign.pdfAlignLeft)

            ' This table has the same shape as the first, moved down 110 units: bottom 44 plus
            ' height 96 puts its top at 140. Every rule and text position below is the first
            ' table's offset applied to 140 instead of 250.
            .Rectangle(20, 44, 20 + 160, 36 + 60, pdfPathOptions.Stroked)

            .MoveTo(50, 140)
            .LineTo(50, 44, pdfPathOptions.Stroked)
            .MoveTo(70, 140)
            .LineTo(70, 44, pdfPathOptions.Stroked)
            .MoveTo(100, 140)
            .LineTo(100, 44, pdfPathOptions.Stroked)
            .MoveTo(130, 140)
            .LineTo(130, 44, pdfPathOptions.Stroked)

            .MoveTo(20, 140 - 12)
            .LineTo(200, 140 - 12, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 18)
            .LineTo(200, 140 - 18, pdfPathOptions.Stroked)
            .MoveTo(20, 140 - 24)
            .LineTo(200, 140 - 24, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 30)
            .LineTo(200, 140 - 30, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 36)
            .LineTo(200, 140 - 36, pdfPathOptions.Stroked)
            .MoveTo(20, 140 - 42)
            .LineTo(200, 140 - 42, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 48)
            .LineTo(200, 140 - 48, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 54)
            .LineTo(200, 140 - 54, pdfPathOptions.Stroked)

            .MoveTo(20, 140 - 60)
            .LineTo(200, 140 - 60, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 66)
            .LineTo(200, 140 - 66, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 72)
            .LineTo(200, 140 - 72, pdfPathOptions.Stroked)

            .MoveTo(20, 140 - 78)
            .LineTo(200, 140 - 78, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 84)
            .LineTo(200, 140 - 84, pdfPathOptions.Stroked)
            .MoveTo(50, 140 - 90)
            .LineTo(200, 140 - 90, pdfPathOptions.Stroked)

            .SetColorFill(0)


            .DrawText(60, 140 - 4, "Symbol", "Fnt3", 10, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 4, "Result", "Fnt3", 10, pdfTextAlign.pdfCenter)
            ' The year to the power -1 unit is built like the m squared unit: the base text in
            ' size 9 and the exponent one unit higher and a few units right in size 8.
            .DrawText(84, 140 - 10, "year", "Fnt2", 9, pdfTextAlign.pdfCenter)
            .DrawText(89, 140 - 9, "-1", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawMultilineText(115, 140 - 4, 30, 20, "Equation reference", "Fnt3", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 4, "Equation", "Fnt3", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 140 - 12 - 7, "Structure", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 12 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 12 - 5, "D", "Fnt2", 8, pdfTextAlign.pdfCenter)
            ' The "#0.##" format keeps at least one integer digit and up to two decimals: 0.126
            ' prints as 0.13, 3.5 prints as 3.5, and 0.004 prints as 0. Very small rates therefore
            ' show as 0 in the report.
            .DrawText(85, 140 - 12 - 4, Format(DangerousEvents.ND, "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 12 - 4, "(A.4)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' Spaces in the size-10 string leave gaps for the subscripts g, D and d, drawn from x
            ' 137 in size 8 one unit lower. The exponent -6 goes at x 156, just after the 10. The
            ' three strings are aligned only by these hand-set positions.
            .DrawText(132, 140 - 12 - 4, "=N   A    C   10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 12 - 5, "g     D     d", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(156, 140 - 12 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 18 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 18 - 5, "M", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 18 - 4, Format(DangerousEvents.NM, "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 18 - 4, "(A.6)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' This equation is shorter, so its subscripts are g and M and its exponent moves left
            ' to x 150.
            .DrawText(132, 140 - 18 - 4, "=N   A    10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 18 - 5, "g     M", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(150, 140 - 18 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)

            ' The line rows read the DangerousEvents arrays NDa, NL and Ni at the same index the
            ' first table used for ServiceStructure: 0 power, 1 T/C, 2 data, 3 gas.
            .DrawText(22, 140 - 24 - 10, "Power line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 24 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 140 - 24 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 24 - 4, Format(DangerousEvents.NDa(0), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 24 - 4, "(A.5)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' This equation has one more factor than the structure row's, so its exponent moves
            ' right to x 160. The subscript string lines up Dj, dj and t under the gaps.
            .DrawText(132, 140 - 24 - 4, "=N   A    C   C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 24 - 5, "g     Dj    dj     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(160, 140 - 24 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 30 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 30 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 30 - 4, Format(DangerousEvents.NL(0), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 30 - 4, "(A.8)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' With three factors after A, this equation is the widest, so its exponent sits at x
            ' 164.
            .DrawText(132, 140 - 30 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 30 - 5, "g     L     i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 30 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 36 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 36 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 36 - 4, Format(DangerousEvents.Ni(0), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 36 - 4, "(A.10)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 36 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 36 - 5, "g     i      i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 36 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)

            ' The T/C line group uses index 1 of NDa, NL and Ni, 18 units below the power line
            ' group.
            .DrawText(22, 140 - 42 - 10, "T/C line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 42 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 140 - 42 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 42 - 4, Format(DangerousEvents.NDa(1), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 42 - 4, "(A.5)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 42 - 4, "=N   A    C   C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 42 - 5, "g     Dj    dj     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(160, 140 - 42 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 48 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 48 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 48 - 4, Format(DangerousEvents.NL(1), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 48 - 4, "(A.8)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 48 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 48 - 5, "g     L     i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 48 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 54 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 54 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 54 - 4, Format(DangerousEvents.Ni(1), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 54 - 4, "(A.10)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 54 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 54 - 5, "g     i      i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 54 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)

            ' The data line group uses index 2 and starts at 140 - 60 = 80.
            .DrawText(22, 140 - 60 - 10, "Data line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 60 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 140 - 60 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 60 - 4, Format(DangerousEvents.NDa(2), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 60 - 4, "(A.5)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 60 - 4, "=N   A    C   C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 60 - 5, "g     Dj    dj     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(160, 140 - 60 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 66 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 66 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 66 - 4, Format(DangerousEvents.NL(2), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 66 - 4, "(A.8)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 66 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 66 - 5, "g     L     i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 66 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 72 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 72 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 72 - 4, Format(DangerousEvents.Ni(2), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 72 - 4, "(A.10)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 72 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 72 - 5, "g     i      i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 72 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)

            ' The gas line group uses index 3 and ends on the rectangle's bottom edge at 44.
            .DrawText(22, 140 - 78 - 10, "Gas line", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 78 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(60 + 3, 140 - 78 - 5, "Dj", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 78 - 4, Format(DangerousEvents.NDa(3), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 78 - 4, "(A.5)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 78 - 4, "=N   A    C   C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 78 - 5, "g     Dj    dj     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(160, 140 - 78 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 84 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 84 - 5, "L", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 84 - 4, Format(DangerousEvents.NL(3), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 84 - 4, "(A.8)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 84 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 84 - 5, "g     L     i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 84 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(60, 140 - 90 - 4, "N", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(63, 140 - 90 - 5, "i", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(85, 140 - 90 - 4, Format(DangerousEvents.Ni(3), "#0.##"), "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(115, 140 - 90 - 4, "(A.10)", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(132, 140 - 90 - 4, "=N   A   C   C  C  10", "Fnt4", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(137, 140 - 90 - 5, "g     i      i     e     t", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            .DrawText(164, 140 - 90 - 3, "-6", "Fnt4", 8, pdfTextAlign.pdfAlignLeft)
            ' This closes the page opened by BeginPage, so anything drawn for this page must come
            ' before this call.
            .EndPage()

        End With
    End Sub
End Class
