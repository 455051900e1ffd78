''' <summary>
''' Step 2: the services connected to the structure. Index 0 is the power line, 1 the telecom
''' line, 2 Data1 and 3 Data2, as in ServiceStructure and the Probability arrays. The file-open
''' path fills this form through its default instance without showing it, and sets the combo
''' boxes through .Text, so every input is read back from .Text or .Checked, never from
''' SelectedIndex.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' No clears the four service boxes, so the report, which decides each service from its box
    ''' alone, never prints a service that the calculation leaves out. With no choice (an empty
    ''' list after a relabel, for example) the boxes keep their state.
    ''' </summary>
    Private Sub ComboBox1_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox1.TextChanged
        Select Case Choice(ComboBox1)
            Case 0
                CheckBox1.Checked = False
                CheckBox2.Checked = False
                CheckBox3.Checked = False
                CheckBox4.Checked = False
                GroupBox1.Enabled = False
            Case 1
                GroupBox1.Enabled = True
            Case Else
                GroupBox1.Enabled = False
        End Select
    End Sub

    ' Each box opens the groups of its own tab. The tabs stay visible, as Form4 and the report
    ' show all four columns anyway.
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        GroupBox2.Enabled = CheckBox1.Checked
        GroupBox3.Enabled = CheckBox1.Checked
        GroupBox4.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        GroupBox6.Enabled = CheckBox2.Checked
        GroupBox5.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        GroupBox8.Enabled = CheckBox3.Checked
        GroupBox7.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        GroupBox10.Enabled = CheckBox4.Checked
        GroupBox11.Enabled = CheckBox4.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ShowStep(Form1, Me.MdiParent)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ShowStep(Form3, Me.MdiParent)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ShowStep(Form4, Me.MdiParent)
    End Sub

    ''' <summary>
    ''' The list position of the combo box's text, in either language, or -1 for no choice.
    ''' </summary>
    Private Function Choice(ByVal cb As ComboBox) As Integer
        Return cb.FindStringExact(cb.Text)
    End Function

    ''' <summary>
    ''' The factor printed for the chosen list position, or 0 when nothing is chosen.
    ''' </summary>
    Private Function Factor(ByVal cb As ComboBox, ByVal ParamArray values() As Double) As Double
        Dim n As Integer = Choice(cb)
        If n < 0 Then Return 0
        Return values(n)
    End Function

    ''' <summary>
    ''' Writes this step's inputs into ServiceStructure(0..3) and the per-line Probability arrays,
    ''' with the values of the annex tables. Form3's Refresh calls it after Form1.StoreInputs,
    ''' which writes Ce for all four lines, and before ParameterN. A line whose box is not ticked
    ''' is written as all zeros (Ce included), so it adds nothing to any risk component.
    ''' </summary>
    Public Sub StoreInputs()
        Dim Ticked() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4}
        Dim Installation() As ComboBox = {ComboBox4, ComboBox9, ComboBox13, ComboBox19}
        Dim LineLength() As TextBox = {TextBox4, TextBox5, TextBox6, TextBox10}
        Dim Shielding() As ComboBox = {ComboBox6, ComboBox10, ComboBox14, ComboBox20}
        Dim Bonding() As ComboBox = {ComboBox7, ComboBox11, ComboBox15, ComboBox21}
        Dim Wiring() As ComboBox = {ComboBox8, ComboBox12, ComboBox16, ComboBox22}

        ' Columns 1.5, 2.5, 4 and 6 kV of tables B.8 and B.9. Power lines take the B.8 row for
        ' 1 to 5 Ohm/km (Label38); telecom and data lines, assumed at 5 Ohm/km, the row for 5 to
        ' 20 Ohm/km, and the B.9 row for TLC lines.
        Dim UwKV() As Double = {1.5, 2.5, 4, 6}
        Dim PLDPower() As Double = {0.8, 0.6, 0.3, 0.1}
        Dim PLDLine() As Double = {1, 0.95, 0.9, 0.8}
        Dim PLIPower() As Double = {0.6, 0.3, 0.16, 0.1}
        Dim PLILine() As Double = {0.5, 0.2, 0.08, 0.04}

        ' One withstand voltage for every line; -1 when no button is checked.
        Dim u As Integer = -1
        If RadioButton1.Checked Then u = 0
        If RadioButton2.Checked Then u = 1
        If RadioButton3.Checked Then u = 2
        If RadioButton4.Checked Then u = 3

        Dim I, s, b As Integer
        For I = 0 To 3
            If Not Ticked(I).Checked Then
                ServiceStructure(I).Length = 0
                ServiceStructure(I).Width = 0
                ServiceStructure(I).Height = 0
                ServiceStructure(I).LineLength = 0
                ServiceStructure(I).Cd = 0
                ServiceStructure(I).Ct = 0
                ServiceStructure(I).Ce = 0
                ServiceStructure(I).Ci = 0
                Probability.CLD(I) = 0
                Probability.CLI(I) = 0
                Probability.PLD(I) = 0
                Probability.PLI(I) = 0
                Probability.ks3(I) = 0
                Probability.ks4(I) = 0
                Probability.Uw(I) = 0
                Continue For
            End If

            ' Ce is left as Form1.StoreInputs wrote it.
            ServiceStructure(I).LineLength = Val(LineLength(I).Text)
            ServiceStructure(I).Ci = Factor(Installation(I), 1, 0.5, 0.01)
            ' Table A.3: only the power tab has a line type list. The other lines are "LV power,
            ' telecommunication or data line".
            If I = 0 Then
                ServiceStructure(I).Ct = Factor(ComboBox5, 1, 0.2)
            Else
                ServiceStructure(I).Ct = 1
            End If
            ' Only the power tab has an adjacent structure; its Cd follows table A.1.
            If I = 0 AndAlso Choice(ComboBox2) = 1 Then
                ServiceStructure(I).Length = Val(TextBox1.Text)
                ServiceStructure(I).Width = Val(TextBox2.Text)
                ServiceStructure(I).Height = Val(TextBox3.Text)
                ServiceStructure(I).Cd = Factor(ComboBox3, 0.25, 0.5, 1, 2)
            Else
                ServiceStructure(I).Length = 0
                ServiceStructure(I).Width = 0
                ServiceStructure(I).Height = 0
                ServiceStructure(I).Cd = 0
            End If

            ' Table B.4. A shielded line not bonded gives CLI = 0.3 when buried and 0.1 when
            ' aerial. Lightning protective cable or conduit gives 0 and 0.
            s = Choice(Shielding(I))
            b = Choice(Bonding(I))
            Select Case s
                Case 0
                    Probability.CLD(I) = 1
                    Probability.CLI(I) = 1
                Case 1
                    Probability.CLD(I) = 1
                    If b = 0 Then Probability.CLI(I) = Factor(Installation(I), 0.1, 0.3, 0.3) Else Probability.CLI(I) = 0
                Case Else
                    Probability.CLD(I) = 0
                    Probability.CLI(I) = 0
            End Select

            ' ks4 = 1/Uw is equation (B.7). PLD is 1 for an unshielded line or a shield not bonded
            ' to the equipment's bonding bar, and otherwise follows the shield resistance row.
            If u < 0 Then
                Probability.Uw(I) = 0
                Probability.ks4(I) = 0
                Probability.PLD(I) = 0
                Probability.PLI(I) = 0
            Else
                Probability.Uw(I) = UwKV(u)
                Probability.ks4(I) = 1 / UwKV(u)
                If s = 0 Or b = 0 Then
                    Probability.PLD(I) = 1
                ElseIf s > 0 And b = 1 Then
                    If I = 0 Then Probability.PLD(I) = PLDPower(u) Else Probability.PLD(I) = PLDLine(u)
                Else
                    Probability.PLD(I) = 0
                End If
                If I = 0 Then Probability.PLI(I) = PLIPower(u) Else Probability.PLI(I) = PLILine(u)
            End If

            ' Table B.5
            Probability.ks3(I) = Factor(Wiring(I), 1, 0.2, 0.01, 0.0001)
        Next I
    End Sub

End Class
