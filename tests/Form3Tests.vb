Imports System.Drawing

Public Class Form3Tests

    ''' <summary>
    ''' Fresh step screens, with steps 1 and 2 filled as a user would: a hotel and two lines.
    ''' Step 3 keeps its designer defaults (no LPS, no SPD, no measures, no fire provisions).
    ''' </summary>
    Private Shared Function Study() As Form3
        Dim forms = WindowsApplication1.My.MyProject.Forms
        Dim f1 = forms.Form1
        f1.Show()                                                                ' Load lists the building types
        f1.TextBox1.Text = "40"                                                  ' Td
        f1.ComboBox2.SelectedIndex = 2                                           ' isolated: Cd = 1 (A.1)
        f1.ComboBox3.SelectedItem = "Urban with tall buildings (>20m tall)"     ' Ce = 0.01 (A.4)
        f1.ComboBox4.SelectedItem = "Agricultural, concrete"                     ' rt = 0.01 (C.3)
        f1.ComboBox5.SelectedItem = "No special hazard"                          ' hz = 1 (C.6)
        f1.ComboBox6.SelectedItem = "High risk of fire"                          ' rf = 0.1 (C.5)
        f1.ComboBox8.SelectedItem = "4380 hours (12 hours per day)"              ' tz / 8760 = 0.5
        f1.ListBox1.SelectedItem = "Hotel"                                       ' Lt 0.01/0, Lf 0.1/0.2, Lo 0/0.01 (L1/L4)
        f1.ComboBox9.SelectedItem = "No"
        f1.RadioButton1.Checked = True
        f1.TextBox2.Text = "5" : f1.TextBox3.Text = "20" : f1.TextBox4.Text = "10"   ' H, L, W
        Dim f2 = forms.Form2
        f2.ComboBox1.Text = "Yes" : f2.CheckBox1.Checked = True : f2.CheckBox2.Checked = True
        f2.RadioButton2.Checked = True                                           ' Uw = 2.5 kV, ks4 = 0.4
        ' Power: aerial (Ci 1), LV (Ct 1), no adjacent structure, 500 m, unshielded: CLD = CLI = PLD = 1,
        ' PLI = 0.3 (B.9), ks3 = 1 (B.5).
        f2.ComboBox4.Text = "Aerial" : f2.ComboBox5.Text = "Low Voltage" : f2.ComboBox2.Text = "No"
        f2.TextBox4.Text = "500" : f2.ComboBox6.Text = "Line unshielded" : f2.ComboBox8.Text = "Unshielded cable"
        ' Telecom: buried (Ci 0.5), 500 m, shielded and bonded: CLD 1, CLI 0 (B.4), PLD 0.95 (B.8),
        ' PLI 0.2 (B.9), ks3 = 0.2 (B.5).
        f2.ComboBox9.Text = "Buried" : f2.TextBox5.Text = "500" : f2.ComboBox10.Text = "Line shielded"
        f2.ComboBox11.Text = "Shield bonded to the same bonding bar as equipment"
        f2.ComboBox12.Text = "Unshielded cable, precaution to avoid large loops"
        ' Data1 filled in but not ticked: it must add nothing, so the numbers below hold two lines.
        f2.ComboBox13.Text = "Aerial" : f2.TextBox6.Text = "2000"
        f2.ComboBox14.Text = "Line unshielded" : f2.ComboBox16.Text = "Unshielded cable"
        Return forms.Form3
    End Function

    ' The study by hand. 0.1 Td 10^-6 = 4E-6; AD (A.2) = 20x10 + 2x15x30 + pi 15^2, AM (A.7).
    Private Shared ReadOnly ND As Double = 4.0E-6 * (200 + 900 + Math.PI * 225)
    Private Shared ReadOnly NM As Double = 4.0E-6 * (1000 * 30 + Math.PI * 500 ^ 2)
    ' NL = 4E-6 x 40 x 500 m x Ce 0.01 x Ci: power 8E-4, telecom 4E-4 (no far-end structure, NDa = 0);
    ' sum of NL PV with PV = PLD CLD = 1 and 0.95 (PSPD 1).
    Private Shared ReadOnly NPV As Double = 0.0008 * 1 + 0.0004 * 0.95
    ' Ni = 4E-6 x 4000 x 500 x 0.01 x Ci: power 0.08 (PZ = PLI CLI = 0.3), telecom 0.04 (PZ = 0).
    Private Shared ReadOnly NPZ As Double = 0.08 * 0.3
    ' PM = 1 - prod(1 - (ks1 ks2 ks3 ks4)^2) = 1 - (1 - 0.4^2)(1 - (0.2 x 0.4)^2).
    Private Shared ReadOnly PM As Double = 1 - (1 - 0.16) * (1 - 0.0064)
    ' L1 (x tz 0.5): LA = rt Lt = 0.01 x 0.01 x 0.5, LB = rp hz rf Lf = 1 x 1 x 0.1 x 0.1 x 0.5, LC = 0.
    ' L4: LA = 0.01 x 0, LB = 1 x 1 x 0.1 x 0.2, LC = 0.01. No service to the public and no
    ' heritage value: L2 and L3 have no loss values.
    Private Const LA1 As Double = 0.00005, LB1 As Double = 0.005, LB4 As Double = 0.02, LC4 As Double = 0.01

    ''' <summary>A risk as the cells show it: x 10^6, "#0.##".</summary>
    Private Shared Function Cell(risk As Double) As String
        Return Format(risk * 10 ^ 6, "#0.##")
    End Function

    Private Shared Function Text(f As Form, name As String) As String
        Return f.Controls.Find(name, True)(0).Text
    End Function

    Private Shared ReadOnly Red As Integer = Color.FromArgb(255, 0, 0).ToArgb()
    Private Shared ReadOnly Green As Integer = Color.FromArgb(0, 128, 0).ToArgb()

    <Fact>
    Public Sub RefreshShowsTheRisksOfTheThreeStepsAndForm4ShowsTheSame()
        Ui.Run(Sub()
                   Dim f3 = Study()
                   f3.Button5_Click(Nothing, Nothing)
                   ' PA = PB = PC = 1. R1 = RA + RB + RU + RV (LC1 = 0); R4 = RB + RC + RM + RV + RW + RZ (LA4 = 0).
                   Dim R1 = ND * (LA1 + LB1) + NPV * (LA1 + LB1)
                   Dim R4 = ND * LB4 + ND * LC4 + NM * PM * LC4 + NPV * (LB4 + LC4) + NPZ * LC4
                   Assert.Equal({Cell(R1), "0", "0", Cell(R4)}, {f3.LabelR1.Text, f3.LabelR2.Text, f3.LabelR3.Text, f3.LabelR4.Text})
                   Assert.Equal("42.46", f3.LabelR1.Text)
                   Assert.Equal({Cell(ND * LA1), Cell(ND * LB1), Cell(NPV * LA1), Cell(NPV * LB1)},
                                {f3.LabelRA1.Text, f3.LabelRB1.Text, f3.LabelRU1.Text, f3.LabelRV1.Text})
                   Assert.Equal({Cell(ND * LB4), Cell(ND * LC4), Cell(NM * PM * LC4), Cell(NPV * LB4), Cell(NPV * LC4), Cell(NPZ * LC4)},
                                {f3.LabelRB4.Text, f3.LabelRC4.Text, f3.LabelRM4.Text, f3.LabelRV4.Text, f3.LabelRW4.Text, f3.LabelRZ4.Text})
                   ' R1 above 10E-6 and R4 above 1000E-6 are red; R2 = R3 = 0 are green.
                   Assert.Equal({Red, Green, Green, Red}, {f3.LabelR1.ForeColor.ToArgb(), f3.LabelR2.ForeColor.ToArgb(), f3.LabelR3.ForeColor.ToArgb(), f3.LabelR4.ForeColor.ToArgb()})
                   Assert.Equal({"10", "1000", "100", "1000"}, {f3.LabelRT1.Text, f3.LabelRT2.Text, f3.LabelRT3.Text, f3.LabelRT4.Text})

                   Dim f4 = WindowsApplication1.My.MyProject.Forms.Form4
                   f4.Button5_Click(Nothing, Nothing)
                   ' Every risk cell of Form4 shows what Form3's cell shows, components row by row, then R.
                   Dim f4Cells = {207, 206, 205, 204, 217, 216, 215, 214, 223, 222, 220, 219, 228, 227, 226, 225,
                                  233, 232, 231, 230, 238, 237, 236, 235, 244, 243, 242, 240, 249, 248, 247, 246, 254, 253, 252, 251}
                   Dim f3Cells = From c In {"A", "B", "C", "M", "U", "V", "W", "Z", ""} From k In {1, 2, 3, 4} Select "LabelR" & c & k
                   Assert.Equal(f3Cells.Select(Function(n) Text(f3, n)), f4Cells.Select(Function(n) Text(f4, "Label" & n)))
                   ' The building's factors, with their source texts.
                   Assert.Equal({"40", "Thunderstorm days per year", "1", "1", "0.1", "0.01", "1", "1806.9", "815398.2"},
                                {f4.Label4.Text, f4.Label41.Text, f4.Label6.Text, f4.Label8.Text, f4.Label10.Text, f4.Label12.Text, f4.Label14.Text, f4.Label16.Text, f4.Label18.Text})
                   Assert.Equal("Risk of fire or explosion of structure: High risk of fire", f4.Label101.Text)
                   ' The measures of step 3: PB, PSPD, PTA, PTU, ks1.
                   Assert.Equal({"1", "No LPS System", "1", "1", "1", "1", "There is no LPS", "No provisions"},
                                {f4.Label20.Text, f4.Label201.Text, f4.Label22.Text, f4.Label24.Text, f4.Label26.Text, f4.Label28.Text, f4.Label281.Text, f4.Label141.Text})
                   ' Per line (power, telecom, Data1 unticked): Ce, Ci, length, CLD, CLI, PLD, PLI, Uw, ks3, ks4.
                   Assert.Equal({"0.01", "0.01", "0", "1", "0.5", "0", "500", "500", "0", "1", "1", "1", "0", "1", "0.95", "0.3", "0.2", "2.5", "2.5", "1", "0.2", "0.4", "0.4", "0"},
                                {f4.Label39.Text, f4.Label40.Text, f4.Label42.Text, f4.Label48.Text, f4.Label47.Text, f4.Label46.Text, f4.Label58.Text, f4.Label57.Text, f4.Label56.Text,
                                 f4.Label64.Text, f4.Label63.Text, f4.Label69.Text, f4.Label68.Text, f4.Label74.Text, f4.Label73.Text, f4.Label79.Text, f4.Label78.Text,
                                 f4.Label85.Text, f4.Label84.Text, f4.Label90.Text, f4.Label89.Text, f4.Label95.Text, f4.Label94.Text, f4.Label93.Text})
                   ' Losses and events: Lt1, Lf1, Lf4, Lo4, LA1, LB1, LC4, tz, ND, NM, PM.
                   Assert.Equal({"0.01", "0.1", "0.2", "0.01", "0.00005", "0.005", "0.01", "People are present tz= 4380 hours/year"},
                                {f4.Label128.Text, f4.Label123.Text, f4.Label119.Text, f4.Label114.Text, f4.Label196.Text, f4.Label191.Text, f4.Label183.Text, f4.Label257.Text})
                   Assert.EndsWith("ND = " & Format(ND, "#0.#####"), f4.Label134.Text)
                   Assert.EndsWith("NM = " & Format(NM, "#0.#####"), f4.Label135.Text)
                   Assert.Equal("Probability PM = 0.165376", f4.Label138.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ASpecialHazardRaisesTheLossOfHumanLifeAlone()
        Ui.Run(Sub()
                   Dim f3 = Study()
                   WindowsApplication1.My.MyProject.Forms.Form1.ComboBox5.SelectedItem = "High level of panic (>1000persons)"   ' hz = 10 (C.6)
                   f3.Button5_Click(Nothing, Nothing)
                   ' LB of L1 is 10 times larger; LB of L4, an economic loss, takes no hz.
                   Assert.Equal({Cell(ND * 10 * LB1), Cell(NPV * 10 * LB1), Cell(ND * LB4), Cell(NPV * LB4)},
                                {f3.LabelRB1.Text, f3.LabelRV1.Text, f3.LabelRB4.Text, f3.LabelRV4.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ServiceToThePublicAndHeritageGiveR2AndR3()
        Ui.Run(Sub()
                   Dim f3 = Study()
                   Dim f1 = WindowsApplication1.My.MyProject.Forms.Form1
                   f1.ListBox2.SelectedItem = "Gas, water, power supply"                ' Lf 0.1, Lo 0.01 (C.8)
                   f1.ComboBox1.SelectedItem = "Irreplaceable value"                    ' Lf 0.1 (C.10)
                   f3.Button5_Click(Nothing, Nothing)
                   ' L2: LB = rp rf Lf = 0.1 x 0.1, LC = Lo = 0.01; R2 = RB + RC + RM + RV + RW + RZ.
                   ' L3: LB = 0.1 x 0.1; R3 = RB + RV.
                   Dim R2 = ND * 0.01 + ND * 0.01 + NM * PM * 0.01 + NPV * (0.01 + 0.01) + NPZ * 0.01
                   Dim R3 = ND * 0.01 + NPV * 0.01
                   Assert.Equal({Cell(R2), Cell(R3)}, {f3.LabelR2.Text, f3.LabelR3.Text})
                   Assert.Equal("84.07", f3.LabelR3.Text)
                   ' R2 above 1000E-6 is red, R3 below 100E-6 green.
                   Assert.Equal({Red, Green}, {f3.LabelR2.ForeColor.ToArgb(), f3.LabelR3.ForeColor.ToArgb()})
                   Dim f4 = WindowsApplication1.My.MyProject.Forms.Form4
                   f4.Button5_Click(Nothing, Nothing)
                   Assert.Equal({"0.1", "0.01", "0.1", Cell(R2), Cell(R3)}, {f4.Label122.Text, f4.Label116.Text, f4.Label120.Text, f4.Label253.Text, f4.Label252.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub MetallicStructureShieldsBetweenItsColumnsAndLowersPMR1AndR4()
        Ui.Run(Sub()
                   Dim f3 = Study()
                   Dim f1 = WindowsApplication1.My.MyProject.Forms.Form1
                   Dim f4 = WindowsApplication1.My.MyProject.Forms.Form4
                   ' A building with LC1 > 0, so that RM counts in R1: LC1 = Lo tz = 0.01 x 0.5;
                   ' L4: LB = rf Lf = 0.1 x 1, LC = 0.1 (Annex 2).
                   f1.ListBox1.SelectedItem = "Fuel station (risk of explosion)"
                   Dim R1 = Function(p As Double) (ND + NPV) * (LA1 + LB1 + 0.005) + NM * p * 0.005 + NPZ * 0.005
                   Dim R4 = Function(p As Double) (ND + NPV) * 0.2 + NM * p * 0.1 + NPZ * 0.1
                   f1.ComboBox7.SelectedItem = "No"
                   f1.TextBox11.Text = "5"
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.Equal({Cell(R1(PM)), Cell(R4(PM))}, {f3.LabelR1.Text, f3.LabelR4.Text})

                   ' Metallic, columns 5 m apart: ks1 = ks2 = 0.12 x 5 = 0.6 (B.6).
                   f1.ComboBox7.SelectedItem = "Yes"
                   f1.ComboBox10.SelectedItem = "No"
                   f3.Button5_Click(Nothing, Nothing)
                   Dim shielded = 1 - (1 - (0.36 * 0.4) ^ 2) * (1 - (0.36 * 0.08) ^ 2)
                   Assert.Equal({Cell(R1(shielded)), Cell(R4(shielded))}, {f3.LabelR1.Text, f3.LabelR4.Text})
                   Assert.True(R1(shielded) < R1(PM) And R4(shielded) < R4(PM))
                   f4.Button5_Click(Nothing, Nothing)
                   Assert.Equal({"0.6", "Probability PM = " & Format(shielded, "#0.#######")}, {f4.Label28.Text, f4.Label138.Text})

                   ' A continuous metal shield: 0.0001 (B.5), whatever the columns.
                   f1.ComboBox10.SelectedItem = "Yes"
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.Equal({0.0001, 0.0001}, {Probability.ks1, Probability.ks2})
               End Sub)
    End Sub

    <Fact>
    Public Sub ClassILpsLowersR1BelowItsLimitAndTurnsItsCellGreen()
        Ui.Run(Sub()
                   Dim f3 = Study()
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.Equal(Red, f3.LabelR1.ForeColor.ToArgb())
                   ' LPS class I: PB = 0.02 (Table B.2), PA = PTA PB = 0.02. Only RA and RB fall:
                   ' R1 = 0.02 ND (LA1 + LB1) + RU + RV = 6.69E-6 < 10E-6.
                   f3.RadioButton5.Checked = True
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.False(f3.RadioButton1.Checked)
                   Assert.Equal(Cell(0.02 * ND * (LA1 + LB1) + NPV * (LA1 + LB1)), f3.LabelR1.Text)
                   Assert.Equal("6.69", f3.LabelR1.Text)
                   Assert.Equal(Green, f3.LabelR1.ForeColor.ToArgb())
                   ' R4 loses 0.98 of its RB but RM keeps it above 1000E-6: still red.
                   Assert.Equal(Cell(ND * 0.02 * LB4 + ND * LC4 + NM * PM * LC4 + NPV * (LB4 + LC4) + NPZ * LC4), f3.LabelR4.Text)
                   Assert.Equal(Red, f3.LabelR4.ForeColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub TickedMeasuresMultiplyAndExplosionForcesRpToOne()
        Ui.Run(Sub()
                   Dim f3 = Study()
                   f3.Show()
                   ' Table B.1: 0.1 (warning notices) x 0.01 (insulation). A measure clears "No protection measures".
                   Assert.True(f3.CheckBox1.Checked)
                   f3.CheckBox2.Checked = True
                   Assert.False(f3.CheckBox1.Checked)
                   f3.CheckBox3.Checked = True
                   ' Table C.4: automatic installations, rp = 0.2. Setting it must not clear the LPS or SPD choice.
                   f3.RadioButton18.Checked = True
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.Equal(0.001, Probability.PTA, 12)
                   Assert.Equal(0.2, Loss.rp, 12)
                   Assert.True(f3.RadioButton1.Checked And f3.RadioButton8.Checked And f3.RadioButton13.Checked)
                   Assert.False(f3.Label14.Visible)

                   ' An explosive atmosphere (first item of Form1's fire list) gives rp = 1 whatever the provision.
                   WindowsApplication1.My.MyProject.Forms.Form1.ComboBox6.SelectedIndex = 0
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.Equal(1.0, Loss.rp)
                   Assert.True(f3.Label14.Visible)
                   Assert.True(f3.RadioButton18.Checked)

                   ' "No protection measures" clears the measures again: PTA = 1.
                   f3.CheckBox1.Checked = True
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.False(f3.CheckBox2.Checked Or f3.CheckBox3.Checked)
                   Assert.Equal(1.0, Probability.PTA)
               End Sub)
    End Sub

    <Fact>
    Public Sub StepButtonsMoveBetweenTheFourScreensInTheMainWindow()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.Show()
                   Dim forms = WindowsApplication1.My.MyProject.Forms
                   forms.Form1.MdiParent = main
                   forms.Form1.Show()
                   Dim screens As Func(Of Form)() = {Function() forms.Form1, Function() forms.Form2, Function() forms.Form3, Function() forms.Form4}
                   ' Each screen's Button1..4 shows step 1..4 in front, as a child of the main window; its own is disabled.
                   For i = 0 To 3
                       Dim from = screens(i)()
                       For j = 0 To 3
                           Dim b = DirectCast(from.Controls.Find("Button" & (j + 1), True)(0), Button)
                           If i = j Then
                               Assert.False(b.Enabled)
                           Else
                               b.PerformClick()
                               Dim shown = screens(j)()
                               Assert.True(shown.Visible And shown.MdiParent Is main, from.Name & " -> " & shown.Name)
                               Assert.Same(shown, shown.Parent.Controls(0))
                           End If
                       Next
                   Next
                   ' A closed step is opened anew.
                   Dim f4 = forms.Form4
                   f4.Close()
                   forms.Form3.Button4.PerformClick()
                   Assert.NotSame(f4, forms.Form4)
                   Assert.True(forms.Form4.Visible And forms.Form4.MdiParent Is main)
               End Sub)
    End Sub

End Class
