' Builds the first page of the risk assessment PDF report through the shared clPDF writer from the
' current state of Form3's option controls and the Risk and RToler values. Page1 opens the page
' and lets PDFHeader and PDFFooter draw first. It then lays out five numbered sections of choices
' from top to bottom, with y falling down the page, highlighting selected options and greying the
' rest. It ends with a table of calculated against tolerable risk for four loss types and closes
' the page. The fill colour set by SetColorFill carries over from one drawing call to the next, so
' the order of colour changes matters throughout.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Draws the whole page in a single pass. It reads Form3's controls directly, so the page
    ''' reflects whatever those controls hold at the moment of the call. Every drawing call between
    ''' BeginPage and EndPage lands on this one page.
    ''' </summary>
    Private Sub Page1()
        ' Grey level used for all three RGB channels of a selected row's background band. At 240
        ' of 255 it gives a pale grey, so the black label drawn over it stays readable.
        Dim HighlightGrey As Integer
        HighlightGrey = 240
        With clPDF
            ' Opens the page that every call up to EndPage draws on. The header and footer are
            ' drawn before any body content.
            .BeginPage()
            PDFHeader()
            PDFFooter()
            ' The two title lines are centred on x = 100. Coordinates run bottom-up, so y 265 is
            ' near the top of the page and the results table at y 26 to 56 sits near the bottom.
            .DrawText(100, 265, "RESULTS OF RISK MANAGEMENT ASSESSMENT", "Fnt3", 14, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(100, 256, "Schedule 1: Final", "Fnt3", 14, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' Each section heading starts at x 18. Its option rows follow 4 units apart, each with
            ' a marker at (16, y) and a label starting at (20, y - 1).
            .DrawText(18, 248, "1. Design of Lightning Protection System (LPS)", "Fnt3", 12, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Every option row follows this pattern. An unselected row gets a thin hollow ring
            ' (radius 0.5) and a small 8-point Fnt2 label in dark grey RGB(80,80,80), so it
            ' recedes visually. The label is the control's own Text, so rewording an option on
            ' Form3 changes the report wording.
            If Form3.RadioButton1.Checked = False Then
                .DrawCircle(16, 243, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                ' Fill colour also sets the text colour here, which is why the grey is applied
                ' just before the label.
                .DrawText(20, 242, Form3.RadioButton1.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                ' A selected row gets a highlight band from x 14, 185 wide, centred on its marker.
                ' For RadioButton1 the marker is at y 243, so the band spans 240.5 to 245.5
                ' (height 5) and the label baseline at 242 falls inside it.
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 240.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                ' Fill goes back to 0 after the band is painted, so the outline, dot and label
                ' that follow are not drawn in the highlight grey. Without this reset the label
                ' would nearly vanish against the band.
                .SetColorFill(0)
                .Rectangle(14, 240.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                ' A larger filled dot (radius 0.8) marks the selection, where unselected rows show
                ' a hollow 0.5 ring.
                .DrawCircle(16, 243, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                ' Selected labels use Fnt3 at 10 points against Fnt2 at 8 for unselected ones, the
                ' same pairing used on every row of the page.
                .DrawText(20, 242, Form3.RadioButton1.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            ' The next rows of this section repeat the pattern, each shifted 4 units lower. Bands
            ' are 5 high but rows are 4 apart, so two adjacent selected bands overlap by 1 unit.
            If Form3.RadioButton2.Checked = False Then
                .DrawCircle(16, 239, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 238, Form3.RadioButton2.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 236.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 236.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 239, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 238, Form3.RadioButton2.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton3.Checked = False Then
                .DrawCircle(16, 235, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 234, Form3.RadioButton3.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 232.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 232.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 235, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 234, Form3.RadioButton3.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton4.Checked = False Then
                .DrawCircle(16, 231, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 230, Form3.RadioButton4.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 228.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 228.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 231, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 230, Form3.RadioButton4.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton5.Checked = False Then
                .DrawCircle(16, 227, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 226, Form3.RadioButton5.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 224.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 224.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 227, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 226, Form3.RadioButton5.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            ' RadioButton6's label is drawn with the multiline call from the same start point as
            ' the single-line rows. Its slot is taller, so the next row starts 8 units down at y
            ' 215 instead of 4.
            If Form3.RadioButton6.Checked = False Then
                .DrawCircle(16, 223, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawMultilineText(20, 222, 180, 10, Form3.RadioButton6.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                ' The band for this row is a fixed 8.5 high (216.5 to 225). It does not adapt to
                ' how many lines the text actually takes, so lengthening this label on Form3 can
                ' make it run past the band.
                .Rectangle(14, 216.5, 185, 8.5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 216.5, 185, 8.5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 223, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawMultilineText(20, 222, 180, 10, Form3.RadioButton6.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            End If
            ' RadioButton7 gets the tallest slot in this section. Its band is 15 high, from 202.5
            ' to 217.5, and it finishes above the section 2 heading at y 198.
            If Form3.RadioButton7.Checked = False Then
                .DrawCircle(16, 215, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawMultilineText(20, 214, 180, 10, Form3.RadioButton7.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 202.5, 185, 15, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 202.5, 185, 15, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 215, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawMultilineText(20, 214, 180, 10, Form3.RadioButton7.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            End If
            ' Restores fill 0 so the heading is not drawn in the colour left by the last row. That
            ' colour is RGB(80,80,80) when the row was unselected and 0 when it was selected.
            .SetColorFill(0)
            .DrawText(18, 198, "2. Design of Surge Protective Device (SPD) system", "Fnt3", 12, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Section 2 uses the same row layout, starting with a marker at y 193 and stepping
            ' down by 4.
            If Form3.RadioButton8.Checked = False Then
                .DrawCircle(16, 193, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 192, Form3.RadioButton8.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 190.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 190.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 193, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 192, Form3.RadioButton8.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton9.Checked = False Then
                .DrawCircle(16, 189, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 188, Form3.RadioButton9.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 186.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 186.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 189, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 188, Form3.RadioButton9.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton10.Checked = False Then
                .DrawCircle(16, 185, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 184, Form3.RadioButton10.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 182.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 182.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 185, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 184, Form3.RadioButton10.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton11.Checked = False Then
                .DrawCircle(16, 181, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 180, Form3.RadioButton11.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 178.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 178.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 181, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 180, Form3.RadioButton11.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            ' The last row of section 2 uses the multiline call like RadioButton6, with an
            ' 8.5-high band from 170.5 to 179 when selected.
            If Form3.RadioButton12.Checked = False Then
                .DrawCircle(16, 177, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawMultilineText(20, 176, 180, 10, Form3.RadioButton12.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 170.5, 185, 8.5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 170.5, 185, 8.5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 177, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawMultilineText(20, 176, 180, 10, Form3.RadioButton12.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            End If
            ' Same fill reset before the section 3 heading at y 164.
            .SetColorFill(0)
            .DrawText(18, 164, "3. Protection measures against dangerous touch and step voltages", "Fnt3", 12, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Section 3 is built from check boxes rather than radio buttons, so any number of its
            ' six rows can be highlighted at once. Their bands are 4.8 high instead of 5. For
            ' CheckBox1 the band runs from 156.5 to 161.3, so adjacent selected bands overlap by
            ' 0.8 rather than 1.
            If Form3.CheckBox1.Checked = False Then
                .DrawCircle(16, 159, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 158, Form3.CheckBox1.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 156.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 156.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 159, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 158, Form3.CheckBox1.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.CheckBox2.Checked = False Then
                .DrawCircle(16, 155, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 154, Form3.CheckBox2.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 152.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 152.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 155, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 154, Form3.CheckBox2.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.CheckBox3.Checked = False Then
                .DrawCircle(16, 151, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 150, Form3.CheckBox3.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 148.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 148.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 151, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 150, Form3.CheckBox3.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.CheckBox4.Checked = False Then
                .DrawCircle(16, 147, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 146, Form3.CheckBox4.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 144.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 144.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 147, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 146, Form3.CheckBox4.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.CheckBox5.Checked = False Then
                .DrawCircle(16, 143, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 142, Form3.CheckBox5.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 140.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 140.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 143, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 142, Form3.CheckBox5.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.CheckBox6.Checked = False Then
                .DrawCircle(16, 139, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 138, Form3.CheckBox6.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 136.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 136.5, 185, 4.8, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 139, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 138, Form3.CheckBox6.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            ' Fill reset before the section 4 heading. The heading sits 10 units below section 3's
            ' last marker at 139 instead of the usual 5.
            .SetColorFill(0)
            ' This heading is a single left-aligned DrawText call at 12 points and is not wrapped.
            .DrawText(18, 128, "4. Protection measures to entering lines due to dangerous touch voltages to living beings", "Fnt3", 12, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' Section 4 goes back to radio-button rows, with the first marker at y 123.
            If Form3.RadioButton13.Checked = False Then
                .DrawCircle(16, 123, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 122, Form3.RadioButton13.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 120.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 120.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 123, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 122, Form3.RadioButton13.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton14.Checked = False Then
                .DrawCircle(16, 119, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 118, Form3.RadioButton14.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 116.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 116.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 119, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 118, Form3.RadioButton14.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            If Form3.RadioButton15.Checked = False Then
                .DrawCircle(16, 115, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 114, Form3.RadioButton15.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 112.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 112.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 115, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 114, Form3.RadioButton15.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            ' Fill reset before the section 5 heading at y 106.
            .SetColorFill(0)
            .DrawText(18, 106, "5. Protection measures to reduce the consequences of fire", "Fnt3", 12, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            If Form3.RadioButton16.Checked = False Then
                .DrawCircle(16, 101, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawText(20, 100, Form3.RadioButton16.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 98.5, 185, 5, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 98.5, 185, 5, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 101, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawText(20, 100, Form3.RadioButton16.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            End If
            ' RadioButton17 and RadioButton18 both use multiline labels with 15-high bands and
            ' markers 14 apart (97 and 83). Their selected bands, 84.5 to 99.5 and 70.5 to 85.5,
            ' overlap by 1, the same overlap as the single-line rows.
            If Form3.RadioButton17.Checked = False Then
                .DrawCircle(16, 97, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawMultilineText(20, 96, 180, 10, Form3.RadioButton17.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 84.5, 185, 15, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 84.5, 185, 15, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 97, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawMultilineText(20, 96, 180, 10, Form3.RadioButton17.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            End If
            If Form3.RadioButton18.Checked = False Then
                .DrawCircle(16, 83, 0.5, clsPDFCreator.pdfPathOptions.Stroked)
                .SetColorFill(RGB(80, 80, 80))
                .DrawMultilineText(20, 82, 180, 10, Form3.RadioButton18.Text, "Fnt2", 8, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            Else
                .SetColorFill(RGB(HighlightGrey, HighlightGrey, HighlightGrey))
                .Rectangle(14, 70.5, 185, 15, clsPDFCreator.pdfPathOptions.Filled, 0)
                .SetColorFill(0)
                .Rectangle(14, 70.5, 185, 15, clsPDFCreator.pdfPathOptions.Stroked, 0)
                .DrawCircle(16, 83, 0.8, clsPDFCreator.pdfPathOptions.Filled)
                .DrawMultilineText(20, 82, 180, 10, Form3.RadioButton18.Text, "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft)
            End If
            ' Fill reset before the closing statement and table, because the last option row may
            ' have left the fill at RGB(80,80,80).
            .SetColorFill(0)
            ' This sentence is printed whatever the risk values are. Only the colours in the table
            ' below show whether each calculated risk exceeds its tolerable value.
            .DrawText(20, 60, "With the above protection measures all calcutated risks are lower than tolerable (*10E-6)", "Fnt3", 12, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            ' The table frame runs from x 20 to 200 and y 26 to 56. The verticals at 80 and 140
            ' split it into a 60-wide label column and two 60-wide value columns.
            .Rectangle(20, 26, 180, 30, clsPDFCreator.pdfPathOptions.Stroked, 0)
            .MoveTo(80, 56) : .LineTo(80, 26, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(140, 56) : .LineTo(140, 26, clsPDFCreator.pdfPathOptions.Stroked)
            ' Horizontal rules every 6 units (50, 44, 38, 32) divide the frame into one header row
            ' above four loss rows.
            .MoveTo(20, 50) : .LineTo(200, 50, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 44) : .LineTo(200, 44, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 38) : .LineTo(200, 38, clsPDFCreator.pdfPathOptions.Stroked)
            .MoveTo(20, 32) : .LineTo(200, 32, clsPDFCreator.pdfPathOptions.Stroked)
            ' Each text baseline sits 2 units above its row's lower rule, for example 52 in the 50
            ' to 56 header row. The value columns are centred on 110 = (80 + 140) / 2 and 170 =
            ' (140 + 200) / 2.
            .DrawText(22, 52, "Type of loss", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(110, 52, "Tolerable risk (R tolerable)", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(170, 52, "Calculated risk (R calculated)", "Fnt3", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' The row order L1 to L4 matches RToler indices 1 to 4 and Risk fields R1 to R4 below.
            ' Reordering these labels without moving the value rows would pair each label with the
            ' wrong figures.
            .DrawText(22, 46, "L1: Loss of human life", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 40, "L2: Loss of service to the public", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 34, "L3: Loss of cultural heritage", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)
            .DrawText(22, 28, "L4: Economic loss", "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfAlignLeft, 0)

            ' Each calculated value is red when it exceeds the tolerable value at the same index
            ' and green RGB(0,128,0) otherwise. A value exactly equal to its limit therefore shows
            ' green. RToler is only read at indices 1 to 4 here.
            If Risk.R1 > RToler(1) Then .SetColorFill(RGB(255, 0, 0)) Else .SetColorFill(RGB(0, 128, 0))
            ' Multiplying by 1,000,000 expresses the risk in units of 10^-6, matching the sentence
            ' above the table. The #0.# format keeps at least one integer digit and at most one
            ' decimal. For example, R1 = 2.34E-6 prints as 2.3, and 0.04E-6 prints as 0.
            .DrawText(170, 46, Format(Risk.R1 * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            If Risk.R2 > RToler(2) Then .SetColorFill(RGB(255, 0, 0)) Else .SetColorFill(RGB(0, 128, 0))
            .DrawText(170, 40, Format(Risk.R2 * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            If Risk.R3 > RToler(3) Then .SetColorFill(RGB(255, 0, 0)) Else .SetColorFill(RGB(0, 128, 0))
            .DrawText(170, 34, Format(Risk.R3 * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            ' The colour set here stays active after the R4 value is drawn, which is why the next
            ' step resets it.
            If Risk.R4 > RToler(4) Then .SetColorFill(RGB(255, 0, 0)) Else .SetColorFill(RGB(0, 128, 0))
            .DrawText(170, 28, Format(Risk.R4 * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' Sets the fill back to black so the tolerable column does not inherit the red or
            ' green left by the R4 row.
            .SetColorFill(RGB(0, 0, 0))
            ' Tolerable limits use the same scaling and format as the calculated column, so the
            ' two figures on each row can be compared directly.
            .DrawText(110, 46, Format(RToler(1) * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(110, 40, Format(RToler(2) * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(110, 34, Format(RToler(3) * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)
            .DrawText(110, 28, Format(RToler(4) * 1000000, "#0.#"), "Fnt2", 10, clsPDFCreator.pdfTextAlign.pdfCenter, 0)

            ' Closes the page opened by BeginPage. Any further drawing for the report has to go on
            ' a new page.
            .EndPage()
        End With
    End Sub
End Class
