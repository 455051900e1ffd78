' Draws three reference pages of the PDF report on the shared clPDF writer and loads the building
' loss data that the last page prints. AnnexPage5 and AnnexPage6 lay out fixed tables of reduction
' and hazard factors using only literal text and coordinates. AnnexPage7 draws a grid of grouped
' building types and fills its rows from the StructureL records. LoadStructure2 parses a
' comma-separated file into the flat Lstring buffer and regroups it, seven fields per record, into
' StructureL, so it has to run before AnnexPage7 for that page to show the file's values. Each
' page method opens its own page, adds the common header and footer, and closes the page again.
Imports System.IO
Imports Microsoft.Office.Interop.Excel
Imports Microsoft.Office.Interop
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

#Region "Table C.3 to C.6 in Annex C of the LPS Standard"


    ''' <summary>
    ''' Draws one report page with Tables C.3, C.4 and C.5 and the fire-risk notes, built only from
    ''' literal text and coordinates; nothing is read from program state. Here y = 270 is near the
    ''' top of the page and y decreases downward, and every table spans x 20 to 200.
    ''' </summary>
    Private Sub AnnexPage5()
        With clPDF
            ' BeginPage must come first so that the header, the footer and every later drawing
            ' call land on this new page; EndPage at the end closes it.
            .BeginPage()
            PDFHeader()
            PDFFooter()
            ' The spaces after "r" in the title leave room for the subscript "t", which the next
            ' call draws at x 70, one unit lower and in a smaller size; every subscript in these
            ' tables uses the same method.
            .DrawText(20, 270, "Table C.3: Reduction factor r   as a function of the type of surface of soil or floor", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(70, 269, "t", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The box spans y 235 to 265. The rules at 259, 253, 247 and 241 divide it into five
            ' rows of 6 units each (a header and four data rows), and the verticals at 90 and 170
            ' make three columns.
            .Rectangle(20, 235, 180, 30, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(90, 265)
            .LineTo(90, 235, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(170, 265)
            .LineTo(170, 235, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 259)
            .LineTo(200, 259, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 253)
            .LineTo(200, 253, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 247)
            .LineTo(200, 247, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 241)
            .LineTo(200, 241, clsPDFCreator.pdfPathOptions.Stroked)

            ' Each cell's text sits 2 units above the rule below it; for example, the header text
            ' at 261 sits above the rule at 259.
            .DrawText(22, 261, "Type of surface", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 261, "Contact resistance (kOhm)", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 261, "r", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(187, 260, "t", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 255, "Agricultural, concrete", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 255, "<1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 255, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 249, "Marble, ceramic", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 249, "1 to 10", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 249, "0.001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 243, "Gravel, moquette, carpets", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 243, "10 to 100", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 243, "0.0001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 237, "Asphalt, linoleum, wood", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 237, ">100", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 237, "0.00001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(20, 225, "Table C.4: Reduction factor r    as a function of provisions taken to reduce the consequences of fire", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(70, 224, "p", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The box spans y 178 to 220 and has a single vertical at 170, so the description
            ' column is 150 units wide. The rows are 6, 6, 12 and 18 units tall, to fit one, one,
            ' two and three lines of text.
            .Rectangle(20, 178, 180, 42, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(170, 220)
            .LineTo(170, 178, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 214)
            .LineTo(200, 214, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 208)
            .LineTo(200, 208, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 196)
            .LineTo(200, 196, clsPDFCreator.pdfPathOptions.Stroked)

            .DrawText(22, 216, "Provisions", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 216, "r", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(187, 215, "p", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 210, "No provisions", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 210, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 204, "One of the following provisions: extinguishers, fixed manually operated extinguishing", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 198, "installations, automatic alarm installations, hydrantants, fire compartments, escape routes", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The value for a multi-line row is drawn at the row's middle: 201 lies halfway
            ' between the text lines at 204 and 198.
            .DrawText(185, 201, "0.5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 192, "One of the following provisions: fixed manually operated extinguishing installations, automatic", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 186, "alarm installations (Only if protected against overvoltages and other damages and if firemen", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 180, "can arrive in less than 10min)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' y 186 is the middle of the three text lines at 192, 186 and 180.
            .DrawText(185, 186, "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            'Annex C.5
            .DrawText(20, 170, "Table C.5: Reduction factor r   as a function of risk of fire or explosion of structure", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(70, 169, "f", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The box spans y 117 to 165. The rules at 153, 147, 135 and 129 start at x 90 rather
            ' than 20, so the first column's "Explosion" and "Fire" cells each merge three rows.
            ' The full-width rules at 159, 141 and 123 close those groups.
            .Rectangle(20, 117, 180, 48, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(90, 165)
            .LineTo(90, 117, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(170, 165)
            .LineTo(170, 117, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 159)
            .LineTo(200, 159, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(90, 153)
            .LineTo(200, 153, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(90, 147)
            .LineTo(200, 147, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 141)
            .LineTo(200, 141, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(90, 135)
            .LineTo(200, 135, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(90, 129)
            .LineTo(200, 129, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 123)
            .LineTo(200, 123, clsPDFCreator.pdfPathOptions.Stroked)


            .DrawText(22, 161, "Risk", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 161, "Amount of risk", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 161, "r", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(187, 160, "f", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter)

            ' This label is drawn at 149, the middle row of the merged band from 141 to 159;
            ' "Fire" at 131 is centred in the band from 123 to 141 in the same way.
            .DrawText(22, 149, "Explosion", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 155, "Zones 0,20 and solid explosive", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 155, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(130, 149, "Zones 1, 21", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 149, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(130, 143, "Zones 2, 22", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 143, "0.001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 131, "Fire", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 137, "High", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 137, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(130, 131, "Ordinary", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 131, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(130, 125, "Low", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 125, "0.001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 119, "Explosion or fire", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(130, 119, "None", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(185, 119, "0", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(20, 112, "Notes for risk of fire", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' The superscript "2" after "m" is placed by hand at a point that depends on where
            ' this text wraps. Changing the wording, font, size or box width therefore means
            ' moving the following DrawText as well.
            .DrawMultilineText(20, 106, 180, 12, "Structures with a high risk of fire may be assumed to be structures made of combustible materials or structures with a specific fire load lager than 800 MJ/m", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(82, 102, "2", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            ' This sentence contains two "m" units, so two hand-placed superscripts follow: one at
            ' the end of the first wrapped line and one early on the second.
            .DrawMultilineText(20, 94, 185, 12, "Structures with an ordinary risk of fire may be assumed to be structures with a specific fire load between 800 MJ/m and 400 MJ/m", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(199, 95, "2", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(43, 90, "2", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .DrawMultilineText(20, 82, 180, 12, "Structures with a low risk of fire may be assumed to be structures with a specific fire load less than 400 MJ/m , or structures containing only a small amount of combustible material", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(190, 83, "2", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            .EndPage()
        End With
    End Sub

    ''' <summary>
    ''' Draws the page holding Table C.6 with the same layout rules as the previous page: a box 180
    ''' units wide from y 212 to 266, a value column starting at x 170, and rows of 6 or 12 units
    ''' depending on whether the description takes one or two lines.
    ''' </summary>
    Private Sub AnnexPage6()
        With clPDF
            .BeginPage()
            PDFHeader()
            PDFFooter()

            'Annex C.6
            .DrawText(20, 270, "Table C.6: Factor h    increasing the relative amount of loss in presence of a special hazard", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(54, 269, "z", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .Rectangle(20, 212, 180, 54, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(170, 266)
            .LineTo(170, 212, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 260)
            .LineTo(200, 260, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 254)
            .LineTo(200, 254, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 242)
            .LineTo(200, 242, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 230)
            .LineTo(200, 230, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 224)
            .LineTo(200, 224, clsPDFCreator.pdfPathOptions.Stroked)

            .DrawText(22, 262, "Kind of special hazard", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 262, "h", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(187, 261, "z", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 256, "No special hazard", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 256, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 250, "Low level of panic (e.g. a structure limited to two floors and the number of persons not greater", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 244, "than 100)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' 247 lies halfway between the two text lines at 250 and 244; the values at 235 and
            ' 217 are centred in their two-line rows the same way.
            .DrawText(185, 247, "2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 238, "Average level of panic (e.g. structures designed for cultural or sport events with a number of", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 232, "participants between 100 and 1000 persons)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 235, "5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 226, "Difficulty of evacuation (e.g. structures with immobile persons, hospitals)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 226, "5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .DrawText(22, 220, "High level of panic (e.g. structures designed for cultural or sport events with a number of", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(22, 214, "participants - greater than 1000 persons)", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(185, 217, "10", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter)

            .EndPage()
        End With
    End Sub


    ''' <summary>
    ''' Draws the building-type table: first the fixed grid and group labels, then one row for each
    ''' StructureL record from 0 to 40. Indexing up to 40 requires StructureL to hold at least 41
    ''' records before this runs.
    ''' </summary>
    Private Sub AnnexPage7()
        Dim intRow As Integer
        Dim dblY As Double
        With clPDF
            .BeginPage()
            PDFHeader()
            PDFFooter()
            .DrawText(20, 270, "ANNEX 2 : TYPES OF BUILDINGS", "Fnt5", 14, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawText(20, 260, "Types of buildings and typical mean values of loss Lx", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft)

            ' The box spans x 20 to 200 and y 40 to 255. The divider at x 55 stops at 250, so the
            ' header row merges the group column and the type column under one heading.
            .Rectangle(20, 40, 180, 215, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(55, 40)
            .LineTo(55, 250, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(110, 40)
            ' There are six value columns, each 15 units wide, from x 110 to 200. Header and value
            ' text is centred at each column's midpoint; for example, 117.5 is the midpoint of 110
            ' to 125.
            .LineTo(110, 255, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(125, 40)
            .LineTo(125, 255, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(140, 40)
            .LineTo(140, 255, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(155, 40)
            .LineTo(155, 255, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(170, 40)
            .LineTo(170, 255, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(185, 40)
            .LineTo(185, 255, clsPDFCreator.pdfPathOptions.Stroked)

            ' Each rule lies on a row boundary: y = 250 - 5k separates row k-1 from row k. So 230
            ' closes rows 0 to 3, and 190 falls between rows 11 and 12. Changing how many records
            ' a group holds means moving these rules and the group labels below.
            .MoveTo(20, 250)
            .LineTo(200, 250, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 230)
            .LineTo(200, 230, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 225)
            .LineTo(200, 225, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 220)
            .LineTo(200, 220, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 215)
            .LineTo(200, 215, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 210)
            .LineTo(200, 210, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 205)
            .LineTo(200, 205, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 190)
            .LineTo(200, 190, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 145)
            .LineTo(200, 145, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 140)
            .LineTo(200, 140, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 130)
            .LineTo(200, 130, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 85)
            .LineTo(200, 85, clsPDFCreator.pdfPathOptions.Stroked)

            .MoveTo(20, 55)
            .LineTo(200, 55, clsPDFCreator.pdfPathOptions.Stroked)
            .DrawText(50, 251, "Type of building", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(117.5, 251, "Lt1", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(132.5, 251, "Lt4", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(147.5, 251, "Lf1", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(162.5, 251, "Lf4", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(177.5, 251, "Lo1", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            .DrawText(192.5, 251, "Lo4", "Fnt5", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            ' Group labels are placed by hand inside their bands; for example, "Religious
            ' building" sits at 141, inside the single row between 145 and 140.
            .DrawMultilineText(21, 241, 32, 20, "Bulding with risk of explosion", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 196, 32, 20, "Civil building", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 161, 32, 20, "Public entertainment", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 141, 32, 20, "Religious building", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 135, 32, 20, "Museum", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 105, 32, 20, "Industrial building", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 70, 32, 20, "Commercial", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .DrawMultilineText(21, 50, 32, 20, "Livestock housing", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            ' Rows 0 to 40 are the 41 records that LoadStructure fills. Rows step down 5 units: row 0
            ' is at 246 and row 40 at 46, just above the bottom edge at 40.
            For intRow = 0 To 40
                ' Each row's text is drawn 1 unit above that row's lower rule; row 0 at 246 sits
                ' above the rule at 245.
                dblY = 246 - (intRow * 5)
                ' The record fields go straight to DrawText, so the table shows exactly the text
                ' that was loaded into StructureL.
                .DrawText(57, dblY, StructureL(intRow).Name, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
                .DrawText(117.5, dblY, StructureL(intRow).iLt1, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
                .DrawText(132.5, dblY, StructureL(intRow).iLt4, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
                .DrawText(147.5, dblY, StructureL(intRow).iLf1, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
                .DrawText(162.5, dblY, StructureL(intRow).iLf4, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
                .DrawText(177.5, dblY, StructureL(intRow).iLo1, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
                .DrawText(192.5, dblY, StructureL(intRow).iLo4, "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfCenter)
            Next
            .DrawText(20, 30, "The above parameters are from the tables C.2, C.8, C.9 and  C.12 of EN 62305-2 standard", "Fnt4", 9, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            .EndPage()
        End With
    End Sub


#End Region

#Region "Release Excel Object"
    ''' <summary>
    ''' Releases a COM object, such as an Excel interop reference. Any exception from the release is
    ''' swallowed. The forced collection in Finally runs on both paths, so any remaining
    ''' runtime-callable wrappers can be finalized.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Reads the comma-separated file Lf.txt from the Common folder under LfPath and rebuilds the
    ''' StructureL records from it; AnnexPage7 prints these records.
    ''' </summary>
    Public Sub LoadStructure2()
        Dim strTemp As String
        Dim j As Integer = 0
        ' The Using block disposes the parser, which closes the file, even when a read throws.
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(LfPath & "\Common\Lf.txt")
            MyReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")
            Dim aryCurrentLine As String()
            Do While Not MyReader.EndOfData
                Try
                    aryCurrentLine = MyReader.ReadFields()
                    ' Fields from every line are appended to Lstring in one continuous run, so
                    ' line breaks do not mark records; only the running count j does. A line with
                    ' an extra or missing field therefore shifts every later record, and Lstring
                    ' must have room for every field in the file.
                    For Each strTemp In aryCurrentLine
                        Lstring(j) = strTemp
                        j = j + 1
                    Next
                Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                    MsgBox("Line " & ex.Message & " is invalid.  Skipping")
                End Try
            Loop
        End Using
        Dim intField As Integer
        ' Fields are regrouped seven at a time: name, then Lt1, Lt4, Lf1, Lf4, Lo1, Lo4. A final
        ' group with fewer than seven fields still reads Lstring up to intField + 6, past the last
        ' entry this call filled.
        For intField = 0 To j - 1
            If intField Mod 7 = 0 Then
                ' This line is only reached when intField is a multiple of 7, so the floating
                ' division intField / 7 is exact. For intField = 14, record 2 takes fields
                ' Lstring(14) to Lstring(20).
                StructureL(intField / 7).Name = Lstring(intField)
                StructureL(intField / 7).iLt1 = Lstring(intField + 1)
                StructureL(intField / 7).iLt4 = Lstring(intField + 2)
                StructureL(intField / 7).iLf1 = Lstring(intField + 3)
                StructureL(intField / 7).iLf4 = Lstring(intField + 4)
                StructureL(intField / 7).iLo1 = Lstring(intField + 5)
                StructureL(intField / 7).iLo4 = Lstring(intField + 6)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when a request to a fixed web address gets a response. Any exception,
    ''' including the one GetResponse raises for an HTTP error status, returns False. The call
    ''' blocks the calling thread until a response arrives or the request times out.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        Dim objResponse As System.Net.WebResponse
        Dim uristring As New Uri("http://www.dorsanor.com/")
        Dim objRequest As System.Net.WebRequest = System.Net.WebRequest.Create(uristring)
        Try
            objResponse = objRequest.GetResponse
            ' Closing the response releases the underlying connection. Only reachability matters
            ' here, so the response body is never read.
            objResponse.Close()
            objRequest = Nothing
            Return True
        Catch ex As Exception
            objRequest = Nothing
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Shows the default instance of Form9 without blocking, so the handler returns at once;
    ''' clicking again acts on that same default instance.
    ''' </summary>
    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        Form9.Show()
    End Sub

End Class
