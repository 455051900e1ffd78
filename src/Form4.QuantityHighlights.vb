' Highlights related labels on the form when one of them is clicked, by setting BackColor on fixed
' sets of Label controls. Every handler follows the same order: it calls ClearColors, colors the
' related labels in a light shade, then colors the clicked label in a stronger shade. There are
' four families of handlers. Yellow partners go with an orange clicked label, green-yellow
' partners with a green clicked label, and magenta partners with a medium-purple clicked label. In
' the fourth family the clicked label turns light gray and marks other clickable labels in their
' own selected colors. The handlers keep no state apart from the labels' BackColor values.
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class Form4
    Inherits Form


    ''' <summary>
    ''' One of eight handlers (Label170 to Label167 and Label165 to Label162) in the yellow family.
    ''' Each one lights Label4 and Label41, then a triple of labels picked by position in its row of
    ''' four, then one label that no other handler lights. For example, Label170 and Label165 light
    ''' the same triple (39, 48, 53) and differ only in their last label, 106 against 111.
    ''' </summary>
    Private Sub Label170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label170.Click
        ' Each handler calls ClearColors before any assignment. Whatever ClearColors resets is
        ' therefore reset before this handler's colors are applied, not on top of them. Moving the
        ' call below the assignments would run it after the new highlight is set.
        ClearColors()
        ' Label4 and Label41 are lit by all eight yellow-family handlers, so they stay yellow
        ' whichever of those labels is clicked.
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        ' The triple follows the column position. Label170 and Label165 use 39/48/53, Label169 and
        ' Label164 use 40/47/52, Label168 and Label163 use 42/46/51, and Label167 and Label162 use
        ' 43/45/50.
        Label39.BackColor = Color.Yellow
        Label48.BackColor = Color.Yellow
        Label53.BackColor = Color.Yellow
        ' The last yellow label is unique to each handler. Label170 to Label167 light 106, 105,
        ' 104 and 103, and Label165 to Label162 light 111, 110, 109 and 108.
        Label106.BackColor = Color.Yellow

        ' The clicked label is set to Orange rather than Yellow so it stands apart from the labels
        ' it lit. The light-gray handlers near the end set this same label to the same Orange when
        ' they mark it.
        Label170.BackColor = Color.Orange
    End Sub

    Private Sub Label169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label169.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label40.BackColor = Color.Yellow
        Label47.BackColor = Color.Yellow
        Label52.BackColor = Color.Yellow
        Label105.BackColor = Color.Yellow

        Label169.BackColor = Color.Orange
    End Sub

    Private Sub Label168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label168.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label42.BackColor = Color.Yellow
        Label46.BackColor = Color.Yellow
        Label51.BackColor = Color.Yellow
        Label104.BackColor = Color.Yellow

        Label168.BackColor = Color.Orange
    End Sub

    Private Sub Label167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label167.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label43.BackColor = Color.Yellow
        Label45.BackColor = Color.Yellow
        Label50.BackColor = Color.Yellow
        Label103.BackColor = Color.Yellow

        Label167.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Second row of the yellow family. It repeats the first row's shared pair and triples, and
    ''' only the final yellow label changes.
    ''' </summary>
    Private Sub Label165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label165.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label39.BackColor = Color.Yellow
        Label48.BackColor = Color.Yellow
        Label53.BackColor = Color.Yellow
        Label111.BackColor = Color.Yellow

        Label165.BackColor = Color.Orange
    End Sub

    Private Sub Label164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label164.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label40.BackColor = Color.Yellow
        Label47.BackColor = Color.Yellow
        Label52.BackColor = Color.Yellow
        Label110.BackColor = Color.Yellow

        Label164.BackColor = Color.Orange
    End Sub

    Private Sub Label163_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label163.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label42.BackColor = Color.Yellow
        Label46.BackColor = Color.Yellow
        Label51.BackColor = Color.Yellow
        Label109.BackColor = Color.Yellow

        Label163.BackColor = Color.Orange
    End Sub

    Private Sub Label162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label162.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label43.BackColor = Color.Yellow
        Label45.BackColor = Color.Yellow
        Label50.BackColor = Color.Yellow
        Label108.BackColor = Color.Yellow

        Label162.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Green-yellow family. Label159 to Label156 light Label22, Label221, Label26 and Label261,
    ''' plus one pair of labels, and then turn the clicked label Green. The pairs are 64/74 for
    ''' Label159, 63/73 for Label158, 62/72 for Label157 and 60/71 for Label156.
    ''' </summary>
    Private Sub Label159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label159.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        ' Label26 and Label261 are lit only by Label159 to Label156. The handlers for Label154 to
        ' Label151 and Label149 to Label145 leave them out.
        Label26.BackColor = Color.GreenYellow
        Label261.BackColor = Color.GreenYellow
        Label64.BackColor = Color.GreenYellow
        Label74.BackColor = Color.GreenYellow

        Label159.BackColor = Color.Green
    End Sub

    Private Sub Label158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label158.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label26.BackColor = Color.GreenYellow
        Label261.BackColor = Color.GreenYellow
        Label63.BackColor = Color.GreenYellow
        Label73.BackColor = Color.GreenYellow

        Label158.BackColor = Color.Green
    End Sub

    Private Sub Label157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label157.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label26.BackColor = Color.GreenYellow
        Label261.BackColor = Color.GreenYellow
        Label62.BackColor = Color.GreenYellow
        Label72.BackColor = Color.GreenYellow

        Label157.BackColor = Color.Green
    End Sub

    Private Sub Label156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label156.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label26.BackColor = Color.GreenYellow
        Label261.BackColor = Color.GreenYellow
        Label60.BackColor = Color.GreenYellow
        Label71.BackColor = Color.GreenYellow

        Label156.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' Label154, Label153, Label152 and Label151 light the same pairs as Label159 to Label156
    ''' (64/74, 63/73, 62/72, 60/71), but without Label26 and Label261.
    ''' </summary>
    Private Sub Label154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label154.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label64.BackColor = Color.GreenYellow
        Label74.BackColor = Color.GreenYellow

        Label154.BackColor = Color.Green
    End Sub

    Private Sub Label153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label153.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label63.BackColor = Color.GreenYellow
        Label73.BackColor = Color.GreenYellow

        Label153.BackColor = Color.Green
    End Sub

    Private Sub Label152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label152.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label62.BackColor = Color.GreenYellow
        Label72.BackColor = Color.GreenYellow

        Label152.BackColor = Color.Green
    End Sub

    Private Sub Label151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label151.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label60.BackColor = Color.GreenYellow
        Label71.BackColor = Color.GreenYellow

        Label151.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' Label149, Label148, Label146 and Label145 light exactly the same labels as Label154,
    ''' Label153, Label152 and Label151 in that order. Only the label turned Green differs.
    ''' </summary>
    Private Sub Label149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label149.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label64.BackColor = Color.GreenYellow
        Label74.BackColor = Color.GreenYellow

        Label149.BackColor = Color.Green
    End Sub

    Private Sub Label148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label148.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label63.BackColor = Color.GreenYellow
        Label73.BackColor = Color.GreenYellow

        Label148.BackColor = Color.Green
    End Sub

    Private Sub Label146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label146.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label62.BackColor = Color.GreenYellow
        Label72.BackColor = Color.GreenYellow

        Label146.BackColor = Color.Green
    End Sub

    Private Sub Label145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label145.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label60.BackColor = Color.GreenYellow
        Label71.BackColor = Color.GreenYellow

        Label145.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' Label143, Label142, Label140 and Label139 keep Label22 and Label221 but use pairs that no
    ''' other handler here lights: 69/79, 68/78, 67/77 and 66/76.
    ''' </summary>
    Private Sub Label143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label143.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label69.BackColor = Color.GreenYellow
        Label79.BackColor = Color.GreenYellow

        Label143.BackColor = Color.Green
    End Sub

    Private Sub Label142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label142.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label68.BackColor = Color.GreenYellow
        Label78.BackColor = Color.GreenYellow

        Label142.BackColor = Color.Green
    End Sub

    Private Sub Label140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label140.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label67.BackColor = Color.GreenYellow
        Label77.BackColor = Color.GreenYellow

        Label140.BackColor = Color.Green
    End Sub

    Private Sub Label139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label139.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label66.BackColor = Color.GreenYellow
        Label76.BackColor = Color.GreenYellow

        Label139.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' Magenta family. Label196 to Label193 light Label12 and Label121, plus one label of their own
    ''' (128, 127, 126, 125), and then turn the clicked label MediumPurple.
    ''' </summary>
    Private Sub Label196_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label196.Click
        ClearColors()
        Label12.BackColor = Color.Magenta
        Label121.BackColor = Color.Magenta
        Label128.BackColor = Color.Magenta

        Label196.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label195_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label195.Click
        ClearColors()
        Label12.BackColor = Color.Magenta
        Label121.BackColor = Color.Magenta
        Label127.BackColor = Color.Magenta

        Label195.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label194_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label194.Click
        ClearColors()
        Label12.BackColor = Color.Magenta
        Label121.BackColor = Color.Magenta
        Label126.BackColor = Color.Magenta

        Label194.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label193_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label193.Click
        ClearColors()
        Label12.BackColor = Color.Magenta
        Label121.BackColor = Color.Magenta
        Label125.BackColor = Color.Magenta

        Label193.BackColor = Color.MediumPurple
    End Sub

    ''' <summary>
    ''' Label191 and Label188 light Label8 and Label81 on top of the Label10/101/14/141 core, while
    ''' Label190 and Label189 light only the core. Each handler adds its own last label: 123 for
    ''' Label191, 122 for Label190, 120 for Label189 and 119 for Label188.
    ''' </summary>
    Private Sub Label191_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label191.Click
        ClearColors()
        Label8.BackColor = Color.Magenta
        Label81.BackColor = Color.Magenta
        Label10.BackColor = Color.Magenta
        Label101.BackColor = Color.Magenta
        Label14.BackColor = Color.Magenta
        Label141.BackColor = Color.Magenta
        Label123.BackColor = Color.Magenta

        Label191.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label190_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label190.Click
        ClearColors()
        Label10.BackColor = Color.Magenta
        Label101.BackColor = Color.Magenta
        Label14.BackColor = Color.Magenta
        Label141.BackColor = Color.Magenta
        Label122.BackColor = Color.Magenta

        Label190.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label189_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label189.Click
        ClearColors()
        Label10.BackColor = Color.Magenta
        Label101.BackColor = Color.Magenta
        Label14.BackColor = Color.Magenta
        Label141.BackColor = Color.Magenta
        Label120.BackColor = Color.Magenta

        Label189.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label188.Click
        ClearColors()
        Label8.BackColor = Color.Magenta
        Label81.BackColor = Color.Magenta
        Label10.BackColor = Color.Magenta
        Label101.BackColor = Color.Magenta
        Label14.BackColor = Color.Magenta
        Label141.BackColor = Color.Magenta
        Label119.BackColor = Color.Magenta

        Label188.BackColor = Color.MediumPurple
    End Sub

    ''' <summary>
    ''' Label186 to Label183 light a single partner each: 117, 116, 115 and 114. Apart from the
    ''' clicked label, this is the smallest highlight in the file.
    ''' </summary>
    Private Sub Label186_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label186.Click
        ClearColors()
        Label117.BackColor = Color.Magenta

        Label186.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label185_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label185.Click
        ClearColors()
        Label116.BackColor = Color.Magenta

        Label185.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label184_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label184.Click
        ClearColors()
        Label115.BackColor = Color.Magenta

        Label184.BackColor = Color.MediumPurple
    End Sub

    Private Sub Label183_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label183.Click
        ClearColors()
        Label114.BackColor = Color.Magenta

        Label183.BackColor = Color.MediumPurple
    End Sub

    ''' <summary>
    ''' Light-gray family. Each handler gives other clickable labels the same colors those labels
    ''' give themselves when clicked: Orange, Green or MediumPurple. Setting BackColor from code
    ''' does not raise Click, so those labels' own partners are not lit. For example, Label196 turns
    ''' MediumPurple here, but Label12, Label121 and Label128 stay as ClearColors left them.
    ''' </summary>
    Private Sub Label207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label207.Click
        ' ClearColors runs first here too, so the marks set below are not followed by another
        ' reset within this handler.
        ClearColors()
        ' Label134 is the orange mark for Label207 to Label204, Label217 to Label214, and Label223
        ' to Label219. Label228 to Label225 use Label135 instead.
        Label134.BackColor = Color.Orange
        ' The green mark depends on the block. It is Label136 for Label207 to Label204, the pair
        ' Label20 and Label201 for Label217 to Label214, Label137 for Label223 to Label219, and
        ' Label138 for Label228 to Label225.
        Label136.BackColor = Color.Green
        ' The purple mark follows the order of the handlers. Label207, 206, 205 and 204 mark
        ' Label196, 195, 194 and 193.
        Label196.BackColor = Color.MediumPurple

        Label207.BackColor = Color.LightGray
    End Sub

    Private Sub Label206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label206.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label136.BackColor = Color.Green
        Label195.BackColor = Color.MediumPurple

        Label206.BackColor = Color.LightGray
    End Sub

    Private Sub Label205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label205.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label136.BackColor = Color.Green
        Label194.BackColor = Color.MediumPurple

        Label205.BackColor = Color.LightGray
    End Sub

    Private Sub Label204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label204.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label136.BackColor = Color.Green
        Label193.BackColor = Color.MediumPurple

        Label204.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Label217, 216, 215 and 214 mark Label191, 190, 189 and 188 in purple. These are the
    ''' magenta-family labels whose partners include Label10, Label101, Label14 and Label141.
    ''' </summary>
    Private Sub Label217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label217.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label20.BackColor = Color.Green
        Label201.BackColor = Color.Green

        Label191.BackColor = Color.MediumPurple

        Label217.BackColor = Color.LightGray
    End Sub

    Private Sub Label216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label216.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label20.BackColor = Color.Green
        Label201.BackColor = Color.Green

        Label190.BackColor = Color.MediumPurple

        Label216.BackColor = Color.LightGray
    End Sub

    Private Sub Label215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label215.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label20.BackColor = Color.Green
        Label201.BackColor = Color.Green

        Label189.BackColor = Color.MediumPurple

        Label215.BackColor = Color.LightGray
    End Sub

    Private Sub Label214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label214.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label20.BackColor = Color.Green
        Label201.BackColor = Color.Green

        Label188.BackColor = Color.MediumPurple

        Label214.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Label223, 222, 220 and 219 mark Label186, 185, 184 and 183 in purple, together with Label134
    ''' and Label137.
    ''' </summary>
    Private Sub Label223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label223.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label137.BackColor = Color.Green

        Label186.BackColor = Color.MediumPurple
        Label223.BackColor = Color.LightGray
    End Sub

    Private Sub Label222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label222.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label137.BackColor = Color.Green

        Label185.BackColor = Color.MediumPurple
        Label222.BackColor = Color.LightGray
    End Sub

    Private Sub Label220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label220.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label137.BackColor = Color.Green

        Label184.BackColor = Color.MediumPurple
        Label220.BackColor = Color.LightGray
    End Sub

    Private Sub Label219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label219.Click
        ClearColors()
        Label134.BackColor = Color.Orange
        Label137.BackColor = Color.Green

        Label183.BackColor = Color.MediumPurple
        Label219.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Label228 to Label225 mark the same purple labels as Label223 to Label219 (186 to 183). They
    ''' differ only in using Label135 and Label138 for the orange and green marks.
    ''' </summary>
    Private Sub Label228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label228.Click
        ClearColors()
        Label135.BackColor = Color.Orange
        Label138.BackColor = Color.Green

        Label186.BackColor = Color.MediumPurple
        Label228.BackColor = Color.LightGray
    End Sub

    Private Sub Label227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label227.Click
        ClearColors()
        Label135.BackColor = Color.Orange
        Label138.BackColor = Color.Green

        Label185.BackColor = Color.MediumPurple
        Label227.BackColor = Color.LightGray
    End Sub

    Private Sub Label226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label226.Click
        ClearColors()
        Label135.BackColor = Color.Orange
        Label138.BackColor = Color.Green

        Label184.BackColor = Color.MediumPurple
        Label226.BackColor = Color.LightGray
    End Sub

    Private Sub Label225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label225.Click
        ClearColors()
        Label135.BackColor = Color.Orange
        Label138.BackColor = Color.Green

        Label183.BackColor = Color.MediumPurple
        Label225.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Label233 to Label230 mark all eight orange labels listed, the green Label159 to Label156,
    ''' and one purple label. Label170 to Label167 change only their own color, so Label4, Label41
    ''' and their other yellow partners are not lit.
    ''' </summary>
    Private Sub Label233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label233.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label159.BackColor = Color.Green
        Label158.BackColor = Color.Green
        Label157.BackColor = Color.Green
        Label156.BackColor = Color.Green

        ' Only this purple mark differs among Label233 to Label230: Label233 marks 196, Label232
        ' marks 195, Label231 marks 194 and Label230 marks 193.
        Label196.BackColor = Color.MediumPurple
        Label233.BackColor = Color.LightGray
    End Sub

    Private Sub Label232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label232.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label159.BackColor = Color.Green
        Label158.BackColor = Color.Green
        Label157.BackColor = Color.Green
        Label156.BackColor = Color.Green

        Label195.BackColor = Color.MediumPurple
        Label232.BackColor = Color.LightGray
    End Sub

    Private Sub Label231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label231.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label159.BackColor = Color.Green
        Label158.BackColor = Color.Green
        Label157.BackColor = Color.Green
        Label156.BackColor = Color.Green

        Label194.BackColor = Color.MediumPurple
        Label231.BackColor = Color.LightGray
    End Sub

    Private Sub Label230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label230.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label159.BackColor = Color.Green
        Label158.BackColor = Color.Green
        Label157.BackColor = Color.Green
        Label156.BackColor = Color.Green

        Label193.BackColor = Color.MediumPurple
        Label230.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Label238 to Label235 keep the same eight orange marks but switch the green marks to Label154
    ''' to Label151. The purple marks become Label191 to Label188, in handler order.
    ''' </summary>
    Private Sub Label238_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label238.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label154.BackColor = Color.Green
        Label153.BackColor = Color.Green
        Label152.BackColor = Color.Green
        Label151.BackColor = Color.Green

        Label191.BackColor = Color.MediumPurple
        Label238.BackColor = Color.LightGray
    End Sub

    Private Sub Label237_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label237.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label154.BackColor = Color.Green
        Label153.BackColor = Color.Green
        Label152.BackColor = Color.Green
        Label151.BackColor = Color.Green

        Label190.BackColor = Color.MediumPurple
        Label237.BackColor = Color.LightGray
    End Sub

    Private Sub Label236_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label236.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label154.BackColor = Color.Green
        Label153.BackColor = Color.Green
        Label152.BackColor = Color.Green
        Label151.BackColor = Color.Green

        Label189.BackColor = Color.MediumPurple
        Label236.BackColor = Color.LightGray
    End Sub

    Private Sub Label235_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label235.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label154.BackColor = Color.Green
        Label153.BackColor = Color.Green
        Label152.BackColor = Color.Green
        Label151.BackColor = Color.Green

        Label188.BackColor = Color.MediumPurple
        Label235.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Label244 keeps the eight orange marks. Its green marks are the Label149, Label148, Label146
    ''' and Label145 block, and its purple mark is Label186.
    ''' </summary>
    Private Sub Label244_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label244.Click
        ClearColors()
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        Label149.BackColor = Color.Green
        Label148.BackColor = Color.Green
        Label146.BackColor = Color.Green
        Label145.BackColor = Color.Green

        Label186.BackColor = Color.MediumPurple
        ' The clicked label turns LightGray, a color that only the clicked label of a
        ' light-gray-family handler receives. This keeps it distinct from the orange, green and
        ' purple marks it places on other labels.
        Label244.BackColor = Color.LightGray

    End Sub

End Class
