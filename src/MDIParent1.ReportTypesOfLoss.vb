' Draws one report page of the loss-type summary: a ruled table listing loss values for four loss
' types, followed by two assumption paragraphs. All drawing goes through the shared clPDF object
' between BeginPage and EndPage, with the common header and footer drawn first. Cell values come
' from the Loss object, whose arrays are indexed 1 to 4 by loss type, and from entries 5 and 6 of
' Assumption.
Imports WindowsApplication1.clsPDFCreator

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub Page7()
        With clPDF
            ' Every drawing call below must stay between this BeginPage and the EndPage at the
            ' end, so that each call to Page7 adds exactly one page.
            .BeginPage()

            PDFHeader()

            PDFFooter()

            '************************************************************************
            .DrawText(20, 260, "Type of loss", "Fnt3", 14, pdfTextAlign.pdfAlignLeft)
            '
            .Rectangle(20, 190, 180, 60, pdfPathOptions.Stroked)

            ' Y decreases down the page: the title at 260 sits above the table top at 250. These
            ' vertical rules split the table's 20 to 200 width into five columns: parameter 20-65,
            ' comment 65-130, symbol 130-150, value 150-170 and reference 170-200.
            .MoveTo(65, 250)
            .LineTo(65, 190, pdfPathOptions.Stroked)
            .MoveTo(130, 250)
            .LineTo(130, 190, pdfPathOptions.Stroked)
            .MoveTo(150, 250)
            .LineTo(150, 190, pdfPathOptions.Stroked)
            .MoveTo(170, 250)
            .LineTo(170, 190, pdfPathOptions.Stroked)

            ' Rules fall every 6 units from 244 down to 196. Rules from 20 to 200 (244, 220, 208,
            ' 202) close a loss-type group. Rules starting at 65 split rows inside a group. Rules
            ' ending at 170 leave the reference cell merged across those rows.
            .MoveTo(20, 244)
            .LineTo(200, 244, pdfPathOptions.Stroked)
            .MoveTo(65, 238)
            .LineTo(200, 238, pdfPathOptions.Stroked)
            .MoveTo(65, 232)
            .LineTo(170, 232, pdfPathOptions.Stroked)
            .MoveTo(65, 226)
            .LineTo(170, 226, pdfPathOptions.Stroked)
            .MoveTo(20, 220)
            .LineTo(200, 220, pdfPathOptions.Stroked)
            .MoveTo(65, 214)
            .LineTo(170, 214, pdfPathOptions.Stroked)
            .MoveTo(20, 208)
            .LineTo(200, 208, pdfPathOptions.Stroked)
            .MoveTo(20, 202)
            .LineTo(200, 202, pdfPathOptions.Stroked)
            .MoveTo(65, 196)
            .LineTo(170, 196, pdfPathOptions.Stroked)

            ' Text is drawn with the fill colour set here, while the rules above are only stroked.
            .SetColorFill(0)
            .DrawText(22, 246, "Input parameter", "Fnt3", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(67, 246, "Comment", "Fnt3", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 246, "Symbol", "Fnt3", 10, pdfTextAlign.pdfCenter)
            .DrawText(160, 246, "Value", "Fnt3", 10, pdfTextAlign.pdfCenter)
            .DrawText(172, 246, "Reference", "Fnt3", 10, pdfTextAlign.pdfAlignLeft)

            ' A group label sits near the vertical middle of its rows: L1 spans 244 to 220, so its
            ' label is at 231.
            .DrawText(22, 231, "L1: Loss of human life", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            ' Row text sits 2 units above the row's lower rule, so the row from 244 to 238 has its
            ' text at 240. Symbol and value text is centred at 140 and 160, the middles of their
            ' columns.
            .DrawText(67, 240, "Special hazard", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 240, "h", "Fnt2", 10, pdfTextAlign.pdfCenter)
            ' A subscript is drawn 2 units right of its letter and 1 unit lower, at size 8, so the
            ' symbol reads as h with subscript z.
            .DrawText(142, 239, "z", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 240, Loss.hz, "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(172, 240, "Table C.6", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)

            .DrawText(67, 234, "D1: due to touch & step voltage", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 234, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 233, "T", "Fnt2", 8, pdfTextAlign.pdfCenter)
            ' The array index is the loss type, so L1 reads index 1 and the later groups read 2, 3
            ' and 4. Lt is read only for L1, and Lo is not read for L3.
            .DrawText(160, 234, Loss.Lt(1), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(67, 228, "D2: due to physical damage", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 228, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 227, "f", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 228, Loss.Lf(1), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(67, 222, "D3: due to failure of internal systems", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 222, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 221, "o", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 222, Loss.Lo(1), "Fnt2", 10, pdfTextAlign.pdfCenter)

            ' A single reference at 228 covers the D1 to D3 rows, because the rules at 232 and 226
            ' stop at 170.
            .DrawText(172, 228, "Annex 2", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            '
            .DrawText(22, 213, "L2: Loss of service", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(67, 216, "D2: due to physical damage", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 216, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 215, "f", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 216, Loss.Lf(2), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(67, 210, "D3: due to failure of internal systems", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 210, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 209, "o", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 210, Loss.Lo(2), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(172, 213, "Annex 2", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            '
            .DrawText(22, 204, "L3: Cultural heritage loss", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(67, 204, "D2: due to physical damage", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 204, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 203, "f", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 204, Loss.Lf(3), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(172, 204, "Annex 2", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            '
            .DrawText(22, 195, "L4: Economic loss", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(67, 198, "D2: due to physical damage", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 198, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 197, "f", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 198, Loss.Lf(4), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(67, 192, "D3: due to failure of internal systems", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawText(140, 192, "L", "Fnt2", 10, pdfTextAlign.pdfCenter)
            .DrawText(142, 191, "o", "Fnt2", 8, pdfTextAlign.pdfCenter)
            .DrawText(160, 192, Loss.Lo(4), "Fnt2", 10, pdfTextAlign.pdfCenter)

            .DrawText(172, 195, "Annex 2", "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            '
            .DrawMultilineText(20, 180, 180, 20, Assumption(5), "Fnt2", 10, pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(20, 168, 180, 20, Assumption(6), "Fnt2", 10, pdfTextAlign.pdfAlignLeft)

            ' Closes the page opened by BeginPage above.
            .EndPage()
        End With
    End Sub

End Class
