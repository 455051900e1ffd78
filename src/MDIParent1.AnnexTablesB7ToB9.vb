' Draws one fixed annex page of a PDF report holding three ruled tables of probability values,
' labelled B.7, B.8 and B.9. Every coordinate, label and value is written in the code, so the page
' never depends on user input. The only shared state is the class-level clPDF writer, which must
' already hold an open document. Inside the method, the page is opened first, the common header
' and footer are drawn, then each table's title, frame, rules and cell text follow from the top of
' the page downward, and the page is closed last.
Imports System
Imports System.Net.Mail
Imports System.Web.HttpUtility
Imports Microsoft.VisualBasic.FileIO
Imports System.IO.Compression


Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the fourth annex page from start to finish in one call. Each table is built the same
    ''' way: a stroked frame, then column and row rules, then text placed a few units above each
    ''' rule so it sits inside its cell.
    ''' </summary>
    Private Sub AnnexPage4()
        ' clPDF must already hold an open document before this runs.
        clPDF.BeginPage()
        ' The header and footer come right after BeginPage so they land on this page. Any drawing
        ' done before BeginPage would have no page to go on.
        PDFHeader()
        PDFFooter()
        ' The run of spaces after "P" leaves a gap for the subscript drawn next. The table title
        ' uses size 11, and the cell text below uses size 10.
        clPDF.DrawText(20, 270, "Table B.7: Value of probability P      as a function of LPL for which SPDs are designed", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The subscript is drawn one unit lower and one point smaller than the title, at an x
        ' chosen to fall into the gap in the title string. If the title wording changes, this x
        ' must be moved by hand.
        clPDF.DrawText(75, 269, "EB", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The frame runs from x 20 to 200 and from y 199 up to 265, since 199 + 66 = 265. The
        ' vertical rule and the text positions below assume those edges, so the rectangle's last
        ' two values seem to be width and height.
        clPDF.Rectangle(20, 199, 180, 66, clsPDFCreator.pdfPathOptions.Stroked, 0)
        ' This single column rule at x 170 splits the level column from the probability column
        ' across the whole table height.
        clPDF.MoveTo(170, 265)
        clPDF.LineTo(170, 199, clsPDFCreator.pdfPathOptions.Stroked)
        ' The five horizontal rules sit 6 units apart, from 259 down to 235. Each row's text
        ' baseline is 2 units above its lower rule, for example 261 above 259.
        clPDF.MoveTo(20, 259)
        clPDF.LineTo(200, 259, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 253)
        clPDF.LineTo(200, 253, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 247)
        clPDF.LineTo(200, 247, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 241)
        clPDF.LineTo(200, 241, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 235)
        clPDF.LineTo(200, 235, clsPDFCreator.pdfPathOptions.Stroked)
        ' Header cells use Fnt5 and body cells use Fnt4, so the header row is set in a different
        ' font.
        clPDF.DrawText(22, 261, "LPL", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(185, 261, "P", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The subscript pattern is repeated here at size 8: the baseline is one unit lower and the
        ' x sits just right of the centred "P" at 185.
        clPDF.DrawText(188, 260, "EB", "Fnt5", 8, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' Column values are centred on x 185, which is the middle of the 170..200 column.
        clPDF.DrawText(22, 255, "No SPD", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(185, 255, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(22, 249, "III-IV", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(185, 249, "0.05", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(22, 243, "II", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(185, 243, "0.02", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(22, 237, "I", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(185, 237, "0.01", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The last cell spans y 199..235 with no inner rules. It holds six wrapped text lines at
        ' 6-unit steps, from 231 down to 201, so adding a line would need a taller frame.
        clPDF.DrawText(22, 231, "The values of P     may be reduced for SPDs having better characteristics (higher nominal", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(46, 230, "EB", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 225, "current In, lower protective level Up etc) compared with the requirements defined for LPL I at", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 219, "the relevant installation locations (see table A.3 of IEC 62305-1:2010 for information on", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 213, "lightning current probabilities, and Annex E of IEC 62305-1:2010 and Annex D of", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 207, "IEC62305-4:2010 for lightning current sharing). The same annexes may be used for spds", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(22, 201, "having higher probabilities P", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(66, 200, "EB", "Fnt4", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The range value is placed at 222, 216 and 210 so it sits roughly level with the middle
        ' of the wrapped note on the left.
        clPDF.DrawText(185, 222, "0.005", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(185, 216, "to", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(185, 210, "0.001", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The "P" gap and the x 84 subscript work the same way as in the B.7 title. This title
        ' wraps onto a second line at y 183.
        clPDF.DrawText(20, 190, "Table B.8: Values of the probability P      of the cable screen and the impulse withstand voltage Uw of", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(84, 189, "LD", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(20, 183, "the equipment", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The frame spans y 126 up to 180. The outer columns at x 40 and 125 run its full height,
        ' so the first two header cells are merged down to y 168.
        clPDF.Rectangle(20, 126, 180, 54, clsPDFCreator.pdfPathOptions.Stroked, 0)
        ' These two full-height rules separate the line type, the routing description and the
        ' voltage area.
        clPDF.MoveTo(40, 180)
        clPDF.LineTo(40, 126, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(125, 180)
        clPDF.LineTo(125, 126, clsPDFCreator.pdfPathOptions.Stroked)
        ' The voltage sub-columns start at 174, not 180, so the label "Withstand voltage Uw in KV"
        ' can span all of 125..200 above them.
        clPDF.MoveTo(140, 174)
        clPDF.LineTo(140, 126, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(155, 174)
        clPDF.LineTo(155, 126, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(170, 174)
        clPDF.LineTo(170, 126, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(185, 174)
        clPDF.LineTo(185, 126, clsPDFCreator.pdfPathOptions.Stroked)
        ' This rule at x 80 only runs from 150 down, which splits off the Rs column for the
        ' shielded rows alone.
        clPDF.MoveTo(80, 150)
        clPDF.LineTo(80, 126, clsPDFCreator.pdfPathOptions.Stroked)
        ' This partial rule closes the spanning voltage label's band. It starts at x 125 so it
        ' does not cut through the merged header cells.
        clPDF.MoveTo(125, 174)
        clPDF.LineTo(200, 174, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 168)
        clPDF.LineTo(200, 168, clsPDFCreator.pdfPathOptions.Stroked)
        ' The rule starts at x 40 so the line type cell at the left stays merged over all body
        ' rows.
        clPDF.MoveTo(40, 150)
        clPDF.LineTo(200, 150, clsPDFCreator.pdfPathOptions.Stroked)
        ' These rules start at x 80, so the "Shielded aerial or buried" description at the left
        ' stays one merged cell across the three Rs rows.
        clPDF.MoveTo(80, 142)
        clPDF.LineTo(200, 142, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(80, 134)
        clPDF.LineTo(200, 134, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.DrawText(22, 173, "Line type", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(42, 173, "Routing, shielding and bonding conditions", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' x 162.5 is the middle of 125..200, which centres the label over all five voltage
        ' columns.
        clPDF.DrawText(162.5, 176, "Withstand voltage Uw in KV", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' Each voltage heading is centred at the midpoint of its 15-unit column, for example (125
        ' + 140) / 2 = 132.5.
        clPDF.DrawText(132.5, 170, "1", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(147.5, 170, "1.5", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(162.5, 170, "2.5", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(177.5, 170, "4", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(192.5, 170, "6", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' These three lines are centred at x 30, the middle of the 20..40 column. They sit in the
        ' merged cell from 126 to 168.
        clPDF.DrawText(30, 152, "Power lines", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(30, 146, "or telecom", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(30, 140, "lines", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The first body row spans 150..168, which is 18 units tall, to hold three text lines at
        ' 164, 158 and 152.
        clPDF.DrawText(42, 164, "Aerial or buried line, unshielded or shielded whose", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(42, 158, "shield is not bonded to the same bonding bar as", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(42, 152, "equipment", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(132.5, 158, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(147.5, 158, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(162.5, 158, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(177.5, 158, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(192.5, 158, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' This description starts at x 41 instead of 42, so it sits one unit left of the text in
        ' the row above.
        clPDF.DrawText(41, 146, "Shielded aerial or buried", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(41, 140, "whose shield bonded to", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(41, 134, "the same bonding bar", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(41, 128, "as equipment", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' Each Rs label sits 3 units above its row's lower rule (145 above 142, 137 above 134, 129
        ' above 126). The first label starts one unit further left than the other two.
        clPDF.DrawText(81, 145, "5 Ohm/km<Rs<20 Ohm/km", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(82, 137, "1 Ohm/km<Rs<5 Ohm/km", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(82, 129, "Rs<1 Ohm/km", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(132.5, 145, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(147.5, 145, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(162.5, 145, "0.95", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(177.5, 145, "0.9", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(192.5, 145, "0.8", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(132.5, 137, "0.9", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(147.5, 137, "0.8", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(162.5, 137, "0.6", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(177.5, 137, "0.3", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(192.5, 137, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(132.5, 129, "0.6", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(147.5, 129, "0.4", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(162.5, 129, "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(177.5, 129, "0.04", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(192.5, 129, "0.02", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' The title uses the same subscript gap technique, with "LI" drawn at x 84 on the next
        ' line.
        clPDF.DrawText(20, 117, "Table B.9: Values of the probability P    depending on the line type and the impulse withstand voltage", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(84, 116, "LI", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(20, 110, "Uw of the equipment", "Fnt4", 11, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' The frame spans y 81 up to 105 and has three 6-unit bands: header, column headings and
        ' two data rows.
        clPDF.Rectangle(20, 81, 180, 24, clsPDFCreator.pdfPathOptions.Stroked, 0)
        ' Only the line type divider at x 50 runs the full height. The other column rules start at
        ' 99, below the spanning voltage label.
        clPDF.MoveTo(50, 105)
        clPDF.LineTo(50, 81, clsPDFCreator.pdfPathOptions.Stroked)
        ' The five voltage columns are each 30 units wide, from 50 to 200. Their text is centred
        ' at 65, 95, 125, 155 and 185.
        clPDF.MoveTo(80, 99)
        clPDF.LineTo(80, 81, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(110, 99)
        clPDF.LineTo(110, 81, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(140, 99)
        clPDF.LineTo(140, 81, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(170, 99)
        clPDF.LineTo(170, 81, clsPDFCreator.pdfPathOptions.Stroked)

        ' This rule starts at x 50, not 20, so "Line type" stays merged over both header bands.
        clPDF.MoveTo(50, 99)
        clPDF.LineTo(200, 99, clsPDFCreator.pdfPathOptions.Stroked)
        ' These full-width rules mark the upper edges of the two data rows.
        clPDF.MoveTo(20, 93)
        clPDF.LineTo(200, 93, clsPDFCreator.pdfPathOptions.Stroked)
        clPDF.MoveTo(20, 87)
        clPDF.LineTo(200, 87, clsPDFCreator.pdfPathOptions.Stroked)

        ' y 96 sits inside the merged 93..105 header cell.
        clPDF.DrawText(22, 96, "Line type", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        ' x 125 is the midpoint of 50..200, so the label is centred over every voltage column.
        clPDF.DrawText(125, 101, "Withstand voltage Uw in KV", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(65, 95, "1", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(95, 95, "1.5", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(125, 95, "2.5", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(155, 95, "4", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(185, 95, "6", "Fnt5", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        ' Row labels are left-aligned at x 22, while the values beside them are centred on the
        ' column midpoints shown in the heading row.
        clPDF.DrawText(22, 89, "Power lines", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(65, 89, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(95, 89, "0.6", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(125, 89, "0.3", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(155, 89, "0.16", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(185, 89, "0.1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(22, 83, "TLC lines", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
        clPDF.DrawText(65, 83, "1", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(95, 83, "0.5", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(125, 83, "0.2", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(155, 83, "0.08", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
        clPDF.DrawText(185, 83, "0.04", "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

        ' EndPage closes the page opened at the top. The caller must not draw on it after this
        ' returns.
        clPDF.EndPage()
    End Sub

End Class
