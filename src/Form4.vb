' Shows a summary report of a calculation whose values already sit in shared modules
' (StructureBuilding, Loss, Probability, DangerousEvents, RiskComponents, Risk, ServiceStructure)
' and in controls on the Form1 and Form3 default instances. Button5_Click copies those values into
' labels, mostly in pairs: one label holds the value and the label with the same number plus a
' trailing 1 holds the input text or choice it came from. It only reads and never recomputes, so
' the modules must be filled before it runs. Clicking a result label calls ClearColors and then
' colours that result and the labels it was derived from. Button1 to Button3 move to the other
' steps through ShowStep.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every value is read at click time, so clicking again after the inputs change refreshes the
    ''' whole report. Values assigned straight to Text are converted to strings implicitly with
    ''' default formatting. Values passed through Format get a fixed pattern instead.
    ''' </summary>
    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label4.Text = Td
        Label41.Text = Form1.Label5.Text
        Label6.Text = StructureBuilding.Cd
        Label61.Text = Form1.ComboBox2.Text
        Label8.Text = Loss.hz
        ' The caption of a Form1 label and the current combo box text are joined as "caption:
        ' choice". For example, caption "A" and choice "B" give "A: B".
        Label81.Text = Form1.Label9.Text + ": " + Form1.ComboBox5.Text
        Label10.Text = Loss.rf
        Label101.Text = Form1.Label10.Text + ": " + Form1.ComboBox6.Text
        Label12.Text = Loss.rt
        Label121.Text = Form1.Label8.Text + ": " + Form1.ComboBox4.Text

        ' The With block only shortens the .RadioButtonN references to Form3. Labels written
        ' without a leading dot still belong to this form.
        With Form3
            Label14.Text = Loss.rp
            ' The checks run in order, so the last checked button in the list wins. If none is
            ' checked, Label141 keeps whatever text it had before.
            If .RadioButton16.Checked Then Label141.Text = .RadioButton16.Text
            If .RadioButton17.Checked Then Label141.Text = .RadioButton17.Text
            If .RadioButton18.Checked Then Label141.Text = .RadioButton18.Text
            ' The "#.#" pattern allows at most one decimal and forces no leading digit, unlike the
            ' "#0.###" pattern used for ks4 further down.
            Label16.Text = Format(StructureBuilding.AD, "#.#")
            Label161.Text = Form1.Label13.Text
            Label18.Text = Format(StructureBuilding.AM, "#.#")
            Label181.Text = Form1.Label14.Text
            Label20.Text = Probability.PB
            ' RadioButton1 to RadioButton7 are tested again below to fill Label281, so Label201
            ' and Label281 always describe the same selection.
            If .RadioButton1.Checked Then Label201.Text = .RadioButton1.Text
            If .RadioButton2.Checked Then Label201.Text = .RadioButton2.Text
            If .RadioButton3.Checked Then Label201.Text = .RadioButton3.Text
            If .RadioButton4.Checked Then Label201.Text = .RadioButton4.Text
            If .RadioButton5.Checked Then Label201.Text = .RadioButton5.Text
            If .RadioButton6.Checked Then Label201.Text = .RadioButton6.Text
            If .RadioButton7.Checked Then Label201.Text = .RadioButton7.Text
            Label22.Text = Probability.PSPD
            If .RadioButton8.Checked Then Label221.Text = .RadioButton8.Text
            If .RadioButton9.Checked Then Label221.Text = .RadioButton9.Text
            If .RadioButton10.Checked Then Label221.Text = .RadioButton10.Text
            If .RadioButton11.Checked Then Label221.Text = .RadioButton11.Text
            If .RadioButton12.Checked Then Label221.Text = .RadioButton12.Text
            Label24.Text = Probability.PTA
            ' This row and the next use fixed text instead of control text, because the value
            ' comes from a later section rather than from one selected option.
            Label241.Text = "Refer to step 3, section 3"
            Label26.Text = Probability.PTU
            Label261.Text = "Refer to step 3, section 4"
            Label28.Text = Probability.ks1
            ' Each checked button maps to its own sentence, except RadioButton5, 6 and 7, which
            ' all produce the same text.
            If .RadioButton1.Checked Then Label281.Text = "There is no LPS"
            If .RadioButton2.Checked Then Label281.Text = "Class of LPS is IV. w1=w2=20m"
            If .RadioButton3.Checked Then Label281.Text = "Class of LPS is III. w1=w2=15m"
            If .RadioButton4.Checked Then Label281.Text = "Class of LPS is II. w1=w2=10m"
            If .RadioButton5.Checked Then Label281.Text = "Class of LPS is I. w1=w2=10m"
            If .RadioButton6.Checked Then Label281.Text = "Class of LPS is I. w1=w2=10m"
            If .RadioButton7.Checked Then Label281.Text = "Class of LPS is I. w1=w2=10m"
        End With

        ' ServiceStructure indices 0 to 3 fill four columns. In this first block the label numbers
        ' rise with the index (Label35 to Label38). In most blocks below they fall (Label48 for
        ' index 0 down to Label45 for index 3). The Label175 to Label172 click handlers rely on
        ' this label-to-index mapping.
        Label35.Text = ServiceStructure(0).Cd
        Label36.Text = ServiceStructure(1).Cd
        Label37.Text = ServiceStructure(2).Cd
        Label38.Text = ServiceStructure(3).Cd
        Label39.Text = ServiceStructure(0).Ce
        Label40.Text = ServiceStructure(1).Ce
        Label42.Text = ServiceStructure(2).Ce
        Label43.Text = ServiceStructure(3).Ce
        Label48.Text = ServiceStructure(0).Ci
        Label47.Text = ServiceStructure(1).Ci
        Label46.Text = ServiceStructure(2).Ci
        Label45.Text = ServiceStructure(3).Ci
        Label53.Text = ServiceStructure(0).Ct
        Label52.Text = ServiceStructure(1).Ct
        Label51.Text = ServiceStructure(2).Ct
        Label50.Text = ServiceStructure(3).Ct
        Label58.Text = ServiceStructure(0).LineLength
        Label57.Text = ServiceStructure(1).LineLength
        Label56.Text = ServiceStructure(2).LineLength
        Label55.Text = ServiceStructure(3).LineLength
        ' The Probability arrays are read at 0 to 3, in the same column order as ServiceStructure.
        Label64.Text = Probability.CLD(0)
        Label63.Text = Probability.CLD(1)
        Label62.Text = Probability.CLD(2)
        Label60.Text = Probability.CLD(3)
        Label69.Text = Probability.CLI(0)
        Label68.Text = Probability.CLI(1)
        Label67.Text = Probability.CLI(2)
        Label66.Text = Probability.CLI(3)
        Label74.Text = Probability.PLD(0)
        Label73.Text = Probability.PLD(1)
        Label72.Text = Probability.PLD(2)
        Label71.Text = Probability.PLD(3)
        Label79.Text = Probability.PLI(0)
        Label78.Text = Probability.PLI(1)
        Label77.Text = Probability.PLI(2)
        Label76.Text = Probability.PLI(3)
        Label85.Text = Probability.Uw(0)
        Label84.Text = Probability.Uw(1)
        Label83.Text = Probability.Uw(2)
        Label82.Text = Probability.Uw(3)
        Label90.Text = Probability.ks3(0)
        Label89.Text = Probability.ks3(1)
        Label88.Text = Probability.ks3(2)
        Label87.Text = Probability.ks3(3)
        ' "#0.###" keeps at least one integer digit and up to three decimals. For example, 0.1234
        ' shows as 0.123 and 0.0004 shows as 0.
        Label95.Text = Format(Probability.ks4(0), "#0.###")
        Label94.Text = Format(Probability.ks4(1), "#0.###")
        Label93.Text = Format(Probability.ks4(2), "#0.###")
        Label92.Text = Format(Probability.ks4(3), "#0.###")
        Label100.Text = ServiceStructure(0).AD
        Label99.Text = ServiceStructure(1).AD
        Label98.Text = ServiceStructure(2).AD
        Label97.Text = ServiceStructure(3).AD
        Label106.Text = ServiceStructure(0).AL
        Label105.Text = ServiceStructure(1).AL
        Label104.Text = ServiceStructure(2).AL
        Label103.Text = ServiceStructure(3).AL

        ' Zero is handled separately so the cell shows a plain 0 rather than "0 x10E6". Otherwise
        ' the value is divided by 10 ^ 6, a Double operation, and the suffix is appended. For
        ' example, 2,500,000 becomes "2.5 x10E6". The Else branch assigns the Integer 0, which is
        ' converted implicitly to "0".
        If ServiceStructure(0).AI <> 0 Then
            Label111.Text = (ServiceStructure(0).AI / 10 ^ 6) & " x10E6"
        Else : Label111.Text = 0
        End If
        If ServiceStructure(1).AI <> 0 Then
            Label110.Text = (ServiceStructure(1).AI / 10 ^ 6) & " x10E6"
        Else
            Label110.Text = 0
        End If
        If ServiceStructure(2).AI <> 0 Then
            Label109.Text = (ServiceStructure(2).AI / 10 ^ 6) & " x10E6"
        Else : Label109.Text = 0
        End If
        If ServiceStructure(3).AI <> 0 Then : Label108.Text = (ServiceStructure(3).AI / 10 ^ 6) & " x10E6"
        Else : Label108.Text = 0
        End If

        ' The Loss arrays are read at indices 1 to 4, not 0 to 3 like the ServiceStructure and
        ' Probability arrays above.
        Label128.Text = Loss.Lt(1)
        Label127.Text = Loss.Lt(2)
        Label126.Text = Loss.Lt(3)
        Label125.Text = Loss.Lt(4)
        Label123.Text = Loss.Lf(1)
        Label122.Text = Loss.Lf(2)
        Label120.Text = Loss.Lf(3)
        Label119.Text = Loss.Lf(4)
        Label117.Text = Loss.Lo(1)
        Label116.Text = Loss.Lo(2)
        Label115.Text = Loss.Lo(3)
        Label114.Text = Loss.Lo(4)
        ' These lines carry their full description inside the label text, so they have no paired
        ' label. "#0.#####" shows up to five decimals.
        Label134.Text = "Number of dangerous events due to flashes to a structure: ND = " + Format(DangerousEvents.ND, "#0.#####")
        Label135.Text = "Number of dangerous events due to flashes near a structure: NM = " + Format(DangerousEvents.NM, "#0.#####")
        ' Up to seven decimals are shown here because these values can be much smaller than the
        ' event counts above.
        Label136.Text = "Probability PA = " + Format(Probability.PA, "#0.#######")
        Label137.Text = "Probability PC = " + Format(Probability.PC, "#0.#######")
        Label138.Text = "Probability PM = " + Format(Probability.PM, "#0.#######")
        ' DangerousEvents arrays follow the 0 to 3 column order of ServiceStructure, with label
        ' numbers falling as the index rises.
        Label175.Text = DangerousEvents.NDa(0)
        Label174.Text = DangerousEvents.NDa(1)
        Label173.Text = DangerousEvents.NDa(2)
        Label172.Text = DangerousEvents.NDa(3)
        Label170.Text = DangerousEvents.NL(0)
        Label169.Text = DangerousEvents.NL(1)
        Label168.Text = DangerousEvents.NL(2)
        Label167.Text = DangerousEvents.NL(3)
        Label165.Text = DangerousEvents.Ni(0)
        Label164.Text = DangerousEvents.Ni(1)
        Label163.Text = DangerousEvents.Ni(2)
        Label162.Text = DangerousEvents.Ni(3)
        Label159.Text = Probability.PU(0)
        Label158.Text = Probability.PU(1)
        Label157.Text = Probability.PU(2)
        Label156.Text = Probability.PU(3)
        ' Each PV value is written to two labels, one from each of two label sets (Label154 and
        ' Label149 both show index 0).
        Label154.Text = Probability.PV(0)
        Label149.Text = Probability.PV(0)
        Label153.Text = Probability.PV(1)
        Label148.Text = Probability.PV(1)
        Label152.Text = Probability.PV(2)
        Label146.Text = Probability.PV(2)
        Label151.Text = Probability.PV(3)
        Label145.Text = Probability.PV(3)
        Label143.Text = Probability.PZ(0)
        Label142.Text = Probability.PZ(1)
        Label140.Text = Probability.PZ(2)
        Label139.Text = Probability.PZ(3)
        ' Loss values for indices 1 to 4 are formatted with up to six or seven decimals, with at
        ' least one integer digit.
        Label196.Text = Format(Loss.LA(1), "#0.#######")
        Label195.Text = Format(Loss.LA(2), "#0.######")
        Label194.Text = Format(Loss.LA(3), "#0.######")
        Label193.Text = Format(Loss.LA(4), "#0.######")
        Label191.Text = Format(Loss.LB(1), "#0.######")
        Label190.Text = Format(Loss.LB(2), "#0.######")
        Label189.Text = Format(Loss.LB(3), "#0.######")
        Label188.Text = Format(Loss.LB(4), "#0.######")
        Label186.Text = Format(Loss.LC(1), "#0.######")
        Label185.Text = Format(Loss.LC(2), "#0.######")
        Label184.Text = Format(Loss.LC(3), "#0.######")
        Label183.Text = Format(Loss.LC(4), "#0.######")
        ' The & operator converts HoursPeople to text, so no Format call is needed.
        Label257.Text = "People are present tz= " & Loss.HoursPeople & " hours/year"

        ' Risk values are multiplied by 10 ^ 6 and shown with two decimals. For example, 3.2E-7
        ' becomes 0.32 and 1.234E-5 becomes 12.34. Anything below 5E-9 rounds to 0.
        Label207.Text = Format(RiskComponents.RA(1) * 10 ^ 6, "#0.##")
        Label206.Text = Format(RiskComponents.RA(2) * 10 ^ 6, "#0.##")
        Label205.Text = Format(RiskComponents.RA(3) * 10 ^ 6, "#0.##")
        Label204.Text = Format(RiskComponents.RA(4) * 10 ^ 6, "#0.##")
        Label217.Text = Format(RiskComponents.RB(1) * 10 ^ 6, "#0.##")
        Label216.Text = Format(RiskComponents.RB(2) * 10 ^ 6, "#0.##")
        Label215.Text = Format(RiskComponents.RB(3) * 10 ^ 6, "#0.##")
        Label214.Text = Format(RiskComponents.RB(4) * 10 ^ 6, "#0.##")
        Label223.Text = Format(RiskComponents.RC(1) * 10 ^ 6, "#0.##")
        Label222.Text = Format(RiskComponents.RC(2) * 10 ^ 6, "#0.##")
        Label220.Text = Format(RiskComponents.RC(3) * 10 ^ 6, "#0.##")
        Label219.Text = Format(RiskComponents.RC(4) * 10 ^ 6, "#0.##")
        Label228.Text = Format(RiskComponents.RM(1) * 10 ^ 6, "#0.##")
        Label227.Text = Format(RiskComponents.RM(2) * 10 ^ 6, "#0.##")
        Label226.Text = Format(RiskComponents.RM(3) * 10 ^ 6, "#0.##")
        Label225.Text = Format(RiskComponents.RM(4) * 10 ^ 6, "#0.##")
        Label233.Text = Format(RiskComponents.RUtot(1) * 10 ^ 6, "#0.##")
        Label232.Text = Format(RiskComponents.RUtot(2) * 10 ^ 6, "#0.##")
        Label231.Text = Format(RiskComponents.RUtot(3) * 10 ^ 6, "#0.##")
        Label230.Text = Format(RiskComponents.RUtot(4) * 10 ^ 6, "#0.##")
        Label238.Text = Format(RiskComponents.RVtot(1) * 10 ^ 6, "#0.##")
        Label237.Text = Format(RiskComponents.RVtot(2) * 10 ^ 6, "#0.##")
        Label236.Text = Format(RiskComponents.RVtot(3) * 10 ^ 6, "#0.##")
        Label235.Text = Format(RiskComponents.RVtot(4) * 10 ^ 6, "#0.##")
        Label244.Text = Format(RiskComponents.RWtot(1) * 10 ^ 6, "#0.##")
        Label243.Text = Format(RiskComponents.RWtot(2) * 10 ^ 6, "#0.##")
        Label242.Text = Format(RiskComponents.RWtot(3) * 10 ^ 6, "#0.##")
        Label240.Text = Format(RiskComponents.RWtot(4) * 10 ^ 6, "#0.##")
        Label249.Text = Format(RiskComponents.RZtot(1) * 10 ^ 6, "#0.##")
        Label248.Text = Format(RiskComponents.RZtot(2) * 10 ^ 6, "#0.##")
        Label247.Text = Format(RiskComponents.RZtot(3) * 10 ^ 6, "#0.##")
        Label246.Text = Format(RiskComponents.RZtot(4) * 10 ^ 6, "#0.##")
        ' The totals use the same 10 ^ 6 scaling and two-decimal pattern as the component rows, so
        ' they can be compared directly.
        Label254.Text = Format(Risk.R1 * 10 ^ 6, "#0.##")
        Label253.Text = Format(Risk.R2 * 10 ^ 6, "#0.##")
        Label252.Text = Format(Risk.R3 * 10 ^ 6, "#0.##")
        Label251.Text = Format(Risk.R4 * 10 ^ 6, "#0.##")
    End Sub

    ''' <summary>
    ''' ClearColors runs before the new colours are set, so the colours assigned below are the ones
    ''' that remain on these labels. Yellow marks the input rows and orange marks the clicked
    ''' result.
    ''' </summary>
    Private Sub Label134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label6.BackColor = Color.Yellow
        Label61.BackColor = Color.Yellow
        ' Both the value label and its paired description label (Label16 and Label161) are
        ' highlighted, so the whole input row stands out.
        Label16.BackColor = Color.Yellow
        Label161.BackColor = Color.Yellow
        Label134.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Only the Td row and the AM row are marked here, unlike Label134, which also marks the Cd
    ''' row.
    ''' </summary>
    Private Sub Label135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label135.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label18.BackColor = Color.Yellow
        Label181.BackColor = Color.Yellow
        Label135.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Probability results use green-yellow for inputs and green for the clicked label, keeping
    ''' them apart from the yellow and orange used for event counts.
    ''' </summary>
    Private Sub Label136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label136.Click
        ClearColors()
        Label20.BackColor = Color.GreenYellow
        Label201.BackColor = Color.GreenYellow
        Label24.BackColor = Color.GreenYellow
        Label241.BackColor = Color.GreenYellow
        Label136.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' All four CLD cells are marked, because the single value in Label137 is linked to every
    ''' column.
    ''' </summary>
    Private Sub Label137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label137.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label64.BackColor = Color.GreenYellow
        Label63.BackColor = Color.GreenYellow
        Label62.BackColor = Color.GreenYellow
        Label60.BackColor = Color.GreenYellow
        Label137.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' The ks1 row and all four ks3 and ks4 cells are marked together with the PSPD row. Each ks3
    ''' and ks4 cell keeps the label number the fill code gave its column index.
    ''' </summary>
    Private Sub Label138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label138.Click
        ClearColors()
        Label22.BackColor = Color.GreenYellow
        Label221.BackColor = Color.GreenYellow
        Label28.BackColor = Color.GreenYellow
        Label281.BackColor = Color.GreenYellow
        Label87.BackColor = Color.GreenYellow
        Label88.BackColor = Color.GreenYellow
        Label89.BackColor = Color.GreenYellow
        Label90.BackColor = Color.GreenYellow
        Label92.BackColor = Color.GreenYellow
        Label93.BackColor = Color.GreenYellow
        Label94.BackColor = Color.GreenYellow
        Label95.BackColor = Color.GreenYellow
        Label138.BackColor = Color.Green
    End Sub

    ''' <summary>
    ''' This handler marks column index 0: Label35 (Cd(0)), Label53 (Ct(0)) and Label100 (AD(0)).
    ''' Label174, Label173 and Label172 repeat the pattern for indices 1, 2 and 3, matching the
    ''' label numbering used in Button5_Click.
    ''' </summary>
    Private Sub Label175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label175.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label35.BackColor = Color.Yellow
        Label53.BackColor = Color.Yellow
        Label100.BackColor = Color.Yellow
        Label175.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Column index 1: Label36, Label52 and Label99 are the ServiceStructure(1) cells.
    ''' </summary>
    Private Sub Label174_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label174.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label36.BackColor = Color.Yellow
        Label52.BackColor = Color.Yellow
        Label99.BackColor = Color.Yellow
        Label174.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Column index 2: Label37, Label51 and Label98 are the ServiceStructure(2) cells.
    ''' </summary>
    Private Sub Label173_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label173.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label37.BackColor = Color.Yellow
        Label51.BackColor = Color.Yellow
        Label98.BackColor = Color.Yellow
        Label173.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' Column index 3: Label38, Label50 and Label97 are the ServiceStructure(3) cells.
    ''' </summary>
    Private Sub Label172_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label172.Click
        ClearColors()
        Label4.BackColor = Color.Yellow
        Label41.BackColor = Color.Yellow
        Label38.BackColor = Color.Yellow
        Label50.BackColor = Color.Yellow
        Label97.BackColor = Color.Yellow
        Label172.BackColor = Color.Orange
    End Sub

    ''' <summary>
    ''' The step buttons open the other steps in the same main window. Button4 is this step and stays
    ''' disabled in the designer.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Form1 is the default instance, the same one Button5_Click reads its labels and combo
        ' boxes from, so edits made there appear here after Button5 is clicked again.
        ShowStep(Form1, Me.MdiParent)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Form2 is passed as its default instance together with this form's MDI parent.
        ShowStep(Form2, Me.MdiParent)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form3 is the default instance whose radio buttons fill the choice labels in
        ' Button5_Click. A changed selection appears in the report only after Button5 is clicked
        ' again.
        ShowStep(Form3, Me.MdiParent)
    End Sub

End Class
