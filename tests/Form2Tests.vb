Public Class Form2Tests

    ' Per line: LineLength, Ci, Ct, Ce, Cd, Length, Width, Height, CLD, CLI, PLD, PLI, Uw, ks4, ks3.
    Private Shared Function Line(i As Integer) As Double()
        With ServiceStructure(i)
            Return New Double() {.LineLength, .Ci, .Ct, .Ce, .Cd, .Length, .Width, .Height,
                                 Probability.CLD(i), Probability.CLI(i), Probability.PLD(i), Probability.PLI(i),
                                 Probability.Uw(i), Probability.ks4(i), Probability.ks3(i)}
        End With
    End Function

    <Fact>
    Public Sub StoreInputsWritesTickedLinesFromTheAnnexTablesAndZeroesTheOthers()
        Ui.Run(Sub()
                   Dim f = WindowsApplication1.My.MyProject.Forms.Form2
                   ' As the file-open path does it: a form never shown, combo boxes set by .Text.
                   Assert.False(f.Created)
                   f.ComboBox2.Text = "Yes" : f.TextBox1.Text = "10" : f.TextBox2.Text = "5" : f.TextBox3.Text = "3"
                   f.ComboBox3.Text = "Isolated"
                   f.ComboBox4.Text = "Buried" : f.TextBox4.Text = "1000"
                   f.ComboBox5.Text = "High Voltage with transformer HV/LV"
                   f.ComboBox6.Text = "Line shielded"
                   f.ComboBox7.Text = "Shield bonded to the same bonding bar as equipment"
                   f.ComboBox8.Text = "Shielded cable"
                   f.RadioButton1.Checked = False : f.RadioButton2.Checked = False
                   f.RadioButton3.Checked = True : f.RadioButton4.Checked = False
                   f.ComboBox9.Text = "Buried" : f.TextBox5.Text = "500" : f.ComboBox10.Text = "Line shielded"
                   f.ComboBox11.Text = "Shield not bonded to the same bonding bar as equipment"
                   f.ComboBox12.Text = "Unshielded cable, precaution to avoid large loops"
                   f.ComboBox13.Text = "Aerial" : f.TextBox6.Text = "200"
                   f.ComboBox14.Text = "Lightning protective cable or wiring in protective ducts, metallic conduit or tubes"
                   f.ComboBox15.Text = "Shield bonded to the same bonding bar as equipment"
                   f.ComboBox16.Text = "Unshielded cable, precaution to avoid loops"
                   f.ComboBox19.Text = "Aerial" : f.TextBox10.Text = "300" : f.ComboBox20.Text = "Line unshielded"
                   f.ComboBox22.Text = "Unshielded cable"
                   f.ComboBox1.Text = "Yes"
                   f.CheckBox1.Checked = True : f.CheckBox2.Checked = True : f.CheckBox3.Checked = True
                   f.CheckBox4.Checked = False
                   ' Form1.StoreInputs has run before (Suburban, Ce = 0.5); Data2 holds stale values.
                   For i = 0 To 3 : ServiceStructure(i).Ce = 0.5 : Next
                   ServiceStructure(3).LineLength = 300 : ServiceStructure(3).Ci = 1 : ServiceStructure(3).Ct = 1
                   Probability.CLD(3) = 1 : Probability.CLI(3) = 1 : Probability.PLD(3) = 1 : Probability.PLI(3) = 0.08
                   Probability.Uw(3) = 4 : Probability.ks4(3) = 0.25 : Probability.ks3(3) = 1

                   f.StoreInputs()

                   ' Power: A.2 buried 0.5, A.3 HV 0.2, A.1 isolated 1, B.4 shielded bonded 1/0,
                   ' B.8 (1-5 Ohm/km, 4 kV) 0.3, B.9 power 4 kV 0.16, ks4 = 1/4, B.5 shielded 0.0001.
                   Assert.Equal(New Double() {1000, 0.5, 0.2, 0.5, 1, 10, 5, 3, 1, 0, 0.3, 0.16, 4, 0.25, 0.0001}, Line(0))
                   ' Telecom: B.4 shielded buried not bonded 1/0.3, B.8 not bonded 1, B.9 TLC 0.08, B.5 0.2.
                   Assert.Equal(New Double() {500, 0.5, 1, 0.5, 0, 0, 0, 0, 1, 0.3, 1, 0.08, 4, 0.25, 0.2}, Line(1))
                   ' Data1: A.2 aerial 1, B.4 LP cable 0/0, B.8 (5-20 Ohm/km, 4 kV) 0.9, B.5 0.01.
                   Assert.Equal(New Double() {200, 1, 1, 0.5, 0, 0, 0, 0, 0, 0, 0.9, 0.08, 4, 0.25, 0.01}, Line(2))
                   ' Data2 not ticked: the zero set, whatever its controls hold.
                   Assert.Equal(New Double(14) {}, Line(3))
                   ' The telecom line aerial: A.2 Ci 1, B.4 shielded aerial not bonded 1/0.1.
                   f.ComboBox9.Text = "Aerial"
                   f.StoreInputs()
                   Assert.Equal({1, 1, 0.1}, {ServiceStructure(1).Ci, Probability.CLD(1), Probability.CLI(1)})
               End Sub)
    End Sub

    <Fact>
    Public Sub NoClearsTheServiceBoxes()
        Ui.Run(Sub()
                   Dim f = WindowsApplication1.My.MyProject.Forms.Form2
                   f.ComboBox1.Text = "Yes"
                   Assert.True(f.GroupBox1.Enabled)
                   f.CheckBox1.Checked = True : f.CheckBox4.Checked = True
                   Assert.True(f.GroupBox3.Enabled And f.GroupBox10.Enabled)

                   f.ComboBox1.Text = "No"

                   Assert.False(f.CheckBox1.Checked Or f.CheckBox2.Checked Or f.CheckBox3.Checked Or f.CheckBox4.Checked)
                   Assert.False(f.GroupBox1.Enabled Or f.GroupBox3.Enabled Or f.GroupBox10.Enabled)
               End Sub)
    End Sub

End Class
