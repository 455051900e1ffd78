' Highlights related labels in a grid when the user clicks certain labels, using nothing but each
' label's BackColor as state. Each click handler first calls ClearColors to set every label it
' lists to white, then paints a fixed set chosen by which label was clicked, so only one highlight
' is visible at a time. The labels touched here form four-label groups, numbered 2 to 10 in
' ClearColors, and each group lists positions one to four. Clicking a group-10 label shades that
' position in every group from 2 to 9. Clicking a cell in group 8 or 9 lights an orange block and
' a green block tied to that group, plus one purple label tied to the cell's position.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is a WithEvents field so that the Handles clauses below can bind to its Click
    ''' event. Removing WithEvents from a label that a handler names, Label240 to Label254 here,
    ''' stops the form from compiling. This first run holds pairs, such as Label4 with Label41 and
    ''' Label6 with Label61, that ClearColors resets side by side in its group 1.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label35 to Label40 make up ClearColors' six-label group 2, and Label42 and Label43 its group
    ''' 3. The code here only ever sets these labels to white.
    ''' </summary>
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on, the four-label runs (Label48 to Label45, Label53 to Label50 and so on) are
    ''' declared in the same descending order that ClearColors resets them. A label added to a run
    ''' can then be checked against the reset block line by line.
    ''' </summary>
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label83 belongs with Label85, Label84 and Label82 in ClearColors' group 12, but it is
    ''' declared further down among the caption labels.
    ''' </summary>
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label175 to Label167 are eight labels, skipping Label171, and make up the orange block.
    ''' Clicking Label243, Label242 or Label240 paints this block, so any change to its membership
    ''' must be made in all three handlers and in ClearColors.
    ''' </summary>
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label165 to Label162 are the four-label orange block that every handler for Label249 to
    ''' Label246 paints.
    ''' </summary>
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label159 to Label156 and Label154 to Label151 are set to white by ClearColors, but no
    ''' handler in this file gives them a color.
    ''' </summary>
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label149, Label148, Label146 and Label145 are the green block that goes with the eight-label
    ''' orange block. Label143 to Label139 further down are the green block that goes with Label165
    ''' to Label162.
    ''' </summary>
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label207 to Label204 open the grid of four-label groups that ClearColors numbers 2 to 10.
    ''' Each group lists positions one to four in that order. The handlers for Label254, Label253,
    ''' Label252 and Label251 shade positions one, two, three and four, in that order, in each of
    ''' groups 2 to 9.
    ''' </summary>
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group 8: Label244 sits at position one and has no Click handler in this file. Only Label243,
    ''' Label242 and Label240 start the orange-and-green highlight for this group.
    ''' </summary>
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group 9: all four labels have handlers. They paint the same orange and green blocks and
    ''' differ only in which purple label they light.
    ''' </summary>
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    ''' <summary>
    ''' Group 10: these four labels shade a whole position across groups 2 to 9. They are the only
    ''' labels painted SlateGray.
    ''' </summary>
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    ''' <summary>
    ''' This run interleaves three sets of labels. Label196 to Label188 are only ever reset.
    ''' Label117 to Label114 and Label137 to Label134 plus Label138 form ClearColors' groups 20 and
    ''' 22. Label186 to Label183 are the purple targets.
    ''' </summary>
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label186, Label185, Label184 and Label183 match positions one to four of groups 8 and 9: a
    ''' handler for the label at position k paints the k-th of them MediumPurple. For example,
    ''' Label248 and Label243 are both at position two, so both light Label185.
    ''' </summary>
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    ' The step buttons, the update button, the frame and the captions InitializeComponent creates.
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label

#Region "Risk highlights"

    ''' <summary>
    ''' Handles position two of group 8. ClearColors must run first because the handlers only set
    ''' colors and never undo them. Without the reset, the orange, green, purple and gray from an
    ''' earlier click would stay on screen beside this one.
    ''' </summary>
    Private Sub Label243_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label243.Click
        ClearColors()

        ' Group 8 always uses the eight-label orange block. The handlers for Label242 and Label240
        ' repeat these same eight lines.
        Label175.BackColor = Color.Orange
        Label174.BackColor = Color.Orange
        Label173.BackColor = Color.Orange
        Label172.BackColor = Color.Orange
        Label170.BackColor = Color.Orange
        Label169.BackColor = Color.Orange
        Label168.BackColor = Color.Orange
        Label167.BackColor = Color.Orange

        ' The green block for group 8, the same in all three group-8 handlers.
        Label149.BackColor = Color.Green
        Label148.BackColor = Color.Green
        Label146.BackColor = Color.Green
        Label145.BackColor = Color.Green

        ' Position two picks the second purple label, Label185.
        Label185.BackColor = Color.MediumPurple

        ' The clicked label turns LightGray, the shade the group-10 handlers use for a shaded
        ' position, which marks it as the chosen cell.
        Label243.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Position three of group 8 matches Label243's handler except that the purple target moves one
    ''' step, to Label184.
    ''' </summary>
    Private Sub Label242_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label242.Click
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

        Label184.BackColor = Color.MediumPurple

        Label242.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Position four of group 8 lights Label183. Label244 at position one has no handler, so group
    ''' 8 never lights Label186; only Label249 in group 9 does.
    ''' </summary>
    Private Sub Label240_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label240.Click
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

        Label183.BackColor = Color.MediumPurple

        Label240.BackColor = Color.LightGray
    End Sub

    ''' <summary>
    ''' Position one of group 9. Group 9 paints the four-label orange block Label165 to Label162 and
    ''' the green block Label143 to Label139 instead of group 8's blocks. Position one lights
    ''' Label186.
    ''' </summary>
    Private Sub Label249_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label249.Click
        ClearColors()

        ' This orange block is half the size of group 8's eight-label block, so a group-9 click
        ' leaves Label175 to Label167 white after the reset.
        Label165.BackColor = Color.Orange
        Label164.BackColor = Color.Orange
        Label163.BackColor = Color.Orange
        Label162.BackColor = Color.Orange


        Label143.BackColor = Color.Green
        Label142.BackColor = Color.Green
        Label140.BackColor = Color.Green
        Label139.BackColor = Color.Green

        Label186.BackColor = Color.MediumPurple

        Label249.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Position two of group 9 lights Label185, the same purple label that Label243 lights in group
    ''' 8, while the orange and green blocks differ.
    ''' </summary>
    Private Sub Label248_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label248.Click
        ClearColors()

        Label165.BackColor = Color.Orange
        Label164.BackColor = Color.Orange
        Label163.BackColor = Color.Orange
        Label162.BackColor = Color.Orange


        Label143.BackColor = Color.Green
        Label142.BackColor = Color.Green
        Label140.BackColor = Color.Green
        Label139.BackColor = Color.Green

        Label185.BackColor = Color.MediumPurple

        Label248.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Position three of group 9 lights Label184. It shares the orange and green blocks of the
    ''' other three group-9 handlers.
    ''' </summary>
    Private Sub Label247_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label247.Click
        ClearColors()

        Label165.BackColor = Color.Orange
        Label164.BackColor = Color.Orange
        Label163.BackColor = Color.Orange
        Label162.BackColor = Color.Orange


        Label143.BackColor = Color.Green
        Label142.BackColor = Color.Green
        Label140.BackColor = Color.Green
        Label139.BackColor = Color.Green

        Label184.BackColor = Color.MediumPurple

        Label247.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Position four of group 9 lights Label183. Like its neighbours, it colors itself LightGray
    ''' last, after the blocks.
    ''' </summary>
    Private Sub Label246_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label246.Click
        ClearColors()

        Label165.BackColor = Color.Orange
        Label164.BackColor = Color.Orange
        Label163.BackColor = Color.Orange
        Label162.BackColor = Color.Orange


        Label143.BackColor = Color.Green
        Label142.BackColor = Color.Green
        Label140.BackColor = Color.Green
        Label139.BackColor = Color.Green

        Label183.BackColor = Color.MediumPurple

        Label246.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' Shades position one in each of groups 2 to 9 and marks itself SlateGray. It paints no
    ''' orange, green or purple label, so after ClearColors those stay white. Label249 among the
    ''' shaded cells is itself clickable; clicking it next replaces this shading with group 9's
    ''' highlight.
    ''' </summary>
    Private Sub Label254_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label254.Click
        ClearColors()

        ' The eight labels run from group 2 to group 9 in order, one per group, each being the
        ' first label that ClearColors lists for its group.
        Label207.BackColor = Color.LightGray
        Label217.BackColor = Color.LightGray
        Label223.BackColor = Color.LightGray
        Label228.BackColor = Color.LightGray
        Label233.BackColor = Color.LightGray
        Label238.BackColor = Color.LightGray
        Label244.BackColor = Color.LightGray
        Label249.BackColor = Color.LightGray


        ' SlateGray is darker than the LightGray cells and shows which group-10 label chose the
        ' shaded position.
        Label254.BackColor = Color.SlateGray

    End Sub

    ''' <summary>
    ''' Shades position two across groups 2 to 9. Label243 and Label248 are among the shaded cells,
    ''' and they also have their own group-8 and group-9 handlers.
    ''' </summary>
    Private Sub Label253_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label253.Click
        ClearColors()

        Label206.BackColor = Color.LightGray
        Label216.BackColor = Color.LightGray
        Label222.BackColor = Color.LightGray
        Label227.BackColor = Color.LightGray
        Label232.BackColor = Color.LightGray
        Label237.BackColor = Color.LightGray
        Label243.BackColor = Color.LightGray
        Label248.BackColor = Color.LightGray


        Label253.BackColor = Color.SlateGray

    End Sub

    ''' <summary>
    ''' Shades position three across groups 2 to 9. Group 4's third label is Label220, not a
    ''' Label22x name, so the labels in each group are not numbered evenly.
    ''' </summary>
    Private Sub Label252_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label252.Click
        ClearColors()

        Label205.BackColor = Color.LightGray
        Label215.BackColor = Color.LightGray
        Label220.BackColor = Color.LightGray
        Label226.BackColor = Color.LightGray
        Label231.BackColor = Color.LightGray
        Label236.BackColor = Color.LightGray
        Label242.BackColor = Color.LightGray
        Label247.BackColor = Color.LightGray


        Label252.BackColor = Color.SlateGray

    End Sub

    ''' <summary>
    ''' Shades position four across groups 2 to 9, then marks Label251 SlateGray.
    ''' </summary>
    Private Sub Label251_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label251.Click
        ClearColors()

        Label204.BackColor = Color.LightGray
        Label214.BackColor = Color.LightGray
        Label219.BackColor = Color.LightGray
        Label225.BackColor = Color.LightGray
        Label230.BackColor = Color.LightGray
        Label235.BackColor = Color.LightGray
        Label240.BackColor = Color.LightGray
        Label246.BackColor = Color.LightGray

        Label251.BackColor = Color.SlateGray
    End Sub

    ''' <summary>
    ''' Sets BackColor to White on every label it lists. Among these is every label that a handler
    ''' in this region paints, which lets each handler start from a blank grid. It also whitens many
    ''' labels that no handler here colors, so any color on them is lost whenever a highlight is
    ''' chosen. A label that a handler begins to color must be added here as well, or its color will
    ''' survive the next click.
    ''' </summary>
    Private Sub ClearColors()
        '1
        Label4.BackColor = Color.White
        Label41.BackColor = Color.White

        Label6.BackColor = Color.White
        Label61.BackColor = Color.White

        Label8.BackColor = Color.White
        Label81.BackColor = Color.White

        Label10.BackColor = Color.White
        Label101.BackColor = Color.White

        Label12.BackColor = Color.White
        Label121.BackColor = Color.White

        Label14.BackColor = Color.White
        Label141.BackColor = Color.White

        Label16.BackColor = Color.White
        Label161.BackColor = Color.White

        Label18.BackColor = Color.White
        Label181.BackColor = Color.White

        Label20.BackColor = Color.White
        Label201.BackColor = Color.White

        Label22.BackColor = Color.White
        Label221.BackColor = Color.White

        Label24.BackColor = Color.White
        Label241.BackColor = Color.White

        Label26.BackColor = Color.White
        Label261.BackColor = Color.White

        Label28.BackColor = Color.White
        Label281.BackColor = Color.White

        '2
        Label35.BackColor = Color.White
        Label36.BackColor = Color.White
        Label37.BackColor = Color.White
        Label38.BackColor = Color.White
        Label39.BackColor = Color.White
        Label40.BackColor = Color.White

        '3
        Label42.BackColor = Color.White
        Label43.BackColor = Color.White

        '4
        Label48.BackColor = Color.White
        Label47.BackColor = Color.White
        Label46.BackColor = Color.White
        Label45.BackColor = Color.White
        '5
        Label53.BackColor = Color.White
        Label52.BackColor = Color.White
        Label51.BackColor = Color.White
        Label50.BackColor = Color.White
        '6
        Label58.BackColor = Color.White
        Label57.BackColor = Color.White
        Label56.BackColor = Color.White
        Label55.BackColor = Color.White
        '7
        Label64.BackColor = Color.White
        Label63.BackColor = Color.White
        Label62.BackColor = Color.White
        Label60.BackColor = Color.White
        '8
        Label69.BackColor = Color.White
        Label68.BackColor = Color.White
        Label67.BackColor = Color.White
        Label66.BackColor = Color.White
        '9
        Label74.BackColor = Color.White
        Label73.BackColor = Color.White
        Label72.BackColor = Color.White
        Label71.BackColor = Color.White
        '11
        Label79.BackColor = Color.White
        Label78.BackColor = Color.White
        Label77.BackColor = Color.White
        Label76.BackColor = Color.White
        '12
        Label85.BackColor = Color.White
        Label84.BackColor = Color.White
        Label83.BackColor = Color.White
        Label82.BackColor = Color.White
        '13
        Label90.BackColor = Color.White
        Label89.BackColor = Color.White
        Label88.BackColor = Color.White
        Label87.BackColor = Color.White
        '14
        Label95.BackColor = Color.White
        Label94.BackColor = Color.White
        Label93.BackColor = Color.White
        Label92.BackColor = Color.White

        Label100.BackColor = Color.White
        Label99.BackColor = Color.White
        Label98.BackColor = Color.White
        Label97.BackColor = Color.White
        '15
        Label106.BackColor = Color.White
        Label105.BackColor = Color.White
        Label104.BackColor = Color.White
        Label103.BackColor = Color.White
        '16
        Label111.BackColor = Color.White
        Label110.BackColor = Color.White
        Label109.BackColor = Color.White
        Label108.BackColor = Color.White
        '17
        Label128.BackColor = Color.White
        Label127.BackColor = Color.White
        Label126.BackColor = Color.White
        Label125.BackColor = Color.White
        '18
        Label123.BackColor = Color.White
        Label122.BackColor = Color.White
        Label120.BackColor = Color.White
        Label119.BackColor = Color.White
        '20
        Label117.BackColor = Color.White
        Label116.BackColor = Color.White
        Label115.BackColor = Color.White
        Label114.BackColor = Color.White
        '22
        Label134.BackColor = Color.White
        Label135.BackColor = Color.White
        Label136.BackColor = Color.White
        Label137.BackColor = Color.White
        Label138.BackColor = Color.White


        ' The eight-label orange block, the four-label orange block, both green blocks and the
        ' purple labels are reset here. Each list matches the labels that the handlers above
        ' assign.
        Label175.BackColor = Color.White
        Label174.BackColor = Color.White
        Label173.BackColor = Color.White
        Label172.BackColor = Color.White
        Label170.BackColor = Color.White
        Label169.BackColor = Color.White
        Label168.BackColor = Color.White
        Label167.BackColor = Color.White

        Label165.BackColor = Color.White
        Label164.BackColor = Color.White
        Label163.BackColor = Color.White
        Label162.BackColor = Color.White

        Label159.BackColor = Color.White
        Label158.BackColor = Color.White
        Label157.BackColor = Color.White
        Label156.BackColor = Color.White

        ' Label154 to Label151 are interleaved with the green labels Label149 to Label145. Each
        ' line is a separate assignment to White, so their order has no effect on the result.
        Label154.BackColor = Color.White
        Label149.BackColor = Color.White
        Label153.BackColor = Color.White
        Label148.BackColor = Color.White
        Label152.BackColor = Color.White
        Label146.BackColor = Color.White
        Label151.BackColor = Color.White
        Label145.BackColor = Color.White

        Label143.BackColor = Color.White
        Label142.BackColor = Color.White
        Label140.BackColor = Color.White
        Label139.BackColor = Color.White

        Label196.BackColor = Color.White
        Label195.BackColor = Color.White
        Label194.BackColor = Color.White
        Label193.BackColor = Color.White

        Label191.BackColor = Color.White
        Label190.BackColor = Color.White
        Label189.BackColor = Color.White
        Label188.BackColor = Color.White

        Label186.BackColor = Color.White
        Label185.BackColor = Color.White
        Label184.BackColor = Color.White
        Label183.BackColor = Color.White

        '2
        Label207.BackColor = Color.White
        Label206.BackColor = Color.White
        Label205.BackColor = Color.White
        Label204.BackColor = Color.White
        '3
        Label217.BackColor = Color.White
        Label216.BackColor = Color.White
        Label215.BackColor = Color.White
        Label214.BackColor = Color.White
        '4
        Label223.BackColor = Color.White
        Label222.BackColor = Color.White
        Label220.BackColor = Color.White
        Label219.BackColor = Color.White
        '5
        Label228.BackColor = Color.White
        Label227.BackColor = Color.White
        Label226.BackColor = Color.White
        Label225.BackColor = Color.White
        '6
        Label233.BackColor = Color.White
        Label232.BackColor = Color.White
        Label231.BackColor = Color.White
        Label230.BackColor = Color.White
        '7
        Label238.BackColor = Color.White
        Label237.BackColor = Color.White
        Label236.BackColor = Color.White
        Label235.BackColor = Color.White
        '8
        Label244.BackColor = Color.White
        Label243.BackColor = Color.White
        Label242.BackColor = Color.White
        Label240.BackColor = Color.White

        '9
        Label249.BackColor = Color.White
        Label248.BackColor = Color.White
        Label247.BackColor = Color.White
        Label246.BackColor = Color.White


        '10
        Label254.BackColor = Color.White
        Label253.BackColor = Color.White
        Label252.BackColor = Color.White
        Label251.BackColor = Color.White
    End Sub

#End Region

End Class
