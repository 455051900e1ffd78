Imports System.Drawing

Public Class Form3Tests

    ''' <summary>
    ''' A fresh Form3 and Form4 (designer defaults) and the values Form1 and Form2 would store: one
    ''' building, no lines. ND = 0.1 Td AD Cd 10^-6 = 0.1 x 40 x 10000 x 1 x 10^-6 = 0.04.
    ''' Only L1 has losses: LA = rt Lt = 0.01 x 0.01 = 1E-4 and LB = rp hz rf Lf = rp x 1 x 0.1 x 0.1.
    ''' </summary>
    Private Sub SetStudy()
        WindowsApplication1.My.MyProject.Forms.Form3 = Nothing
        WindowsApplication1.My.MyProject.Forms.Form4 = Nothing
        WindowsApplication1.My.MyProject.Forms.Form1.ComboBox6.SelectedIndex = 3   ' High risk of fire (not explosive)
        ArrayDeclarations()
        Array.Clear(ServiceStructure, 0, ServiceStructure.Length)
        Td = 40
        StructureBuilding.AD = 10000 : StructureBuilding.AM = 0 : StructureBuilding.Cd = 1
        Loss.rt = 0.01 : Loss.rf = 0.1 : Loss.hz = 1 : Loss.HoursPeople = 8760
        Loss.Lt(1) = 0.01 : Loss.Lf(1) = 0.1
    End Sub

    <Fact>
    Public Sub ClassILpsLowersR1BelowItsLimitAndTurnsItsCellGreen()
        Ui.Run(Sub()
                   SetStudy()
                   Dim f3 = WindowsApplication1.My.MyProject.Forms.Form3
                   ' Designer defaults: no LPS (PB = 1), no SPD, no measures (PTA = PTU = 1), no fire provisions (rp = 1).
                   f3.Button5_Click(Nothing, Nothing)
                   ' RA = 0.04 x 1 x 1E-4 = 4E-6, RB = 0.04 x 1 x 0.01 = 4E-4, R1 = 404E-6 > 10E-6.
                   Assert.Equal("4", f3.LabelRA1.Text)
                   Assert.Equal("400", f3.LabelRB1.Text)
                   Assert.Equal("404", f3.LabelR1.Text)
                   Assert.Equal("10", f3.LabelRT1.Text)
                   Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), f3.LabelR1.ForeColor.ToArgb())
                   Assert.Equal(Color.FromArgb(0, 128, 0).ToArgb(), f3.LabelR4.ForeColor.ToArgb())

                   ' LPS class I: PB = 0.02 (Table B.2), so RA = 0.08E-6, RB = 8E-6, R1 = 8.08E-6 < 10E-6.
                   f3.RadioButton5.Checked = True
                   f3.Button5_Click(Nothing, Nothing)
                   Assert.False(f3.RadioButton1.Checked)
                   Assert.Equal("0.08", f3.LabelRA1.Text)
                   Assert.Equal("8", f3.LabelRB1.Text)
                   Assert.Equal("8.08", f3.LabelR1.Text)
                   Assert.Equal(Color.FromArgb(0, 128, 0).ToArgb(), f3.LabelR1.ForeColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub TickedMeasuresMultiplyAndExplosionForcesRpToOne()
        Ui.Run(Sub()
                   SetStudy()
                   Dim f3 = WindowsApplication1.My.MyProject.Forms.Form3
                   f3.Show()
                   ' Table B.1: 1 (no measures, still ticked) x 0.1 (warning notices) x 0.01 (insulation).
                   f3.CheckBox2.Checked = True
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
               End Sub)
    End Sub

    <Fact>
    Public Sub Form4UpdateShowsTheRisksForm3Shows()
        Ui.Run(Sub()
                   SetStudy()
                   Dim f3 = WindowsApplication1.My.MyProject.Forms.Form3
                   f3.RadioButton4.Checked = True
                   f3.Button5_Click(Nothing, Nothing)
                   Dim f4 = WindowsApplication1.My.MyProject.Forms.Form4
                   f4.Button5_Click(Nothing, Nothing)
                   ' LPS class II: PB = 0.05, R1 = (0.04 x 0.05 x 1E-4 + 0.04 x 0.05 x 0.01) x 1E6 = 20.2.
                   Assert.Equal("20.2", f4.Label254.Text)
                   Assert.Equal({f3.LabelR1.Text, f3.LabelR2.Text, f3.LabelR3.Text, f3.LabelR4.Text},
                                {f4.Label254.Text, f4.Label253.Text, f4.Label252.Text, f4.Label251.Text})
                   Assert.Equal(f3.LabelRB1.Text, f4.Label217.Text)
                   Assert.Equal("0.05", f4.Label20.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StepButtonsMoveBetweenScreensInTheMainWindow()
        Ui.Run(Sub()
                   SetStudy()
                   Dim main = Ui.MainWindow()
                   main.Show()
                   Dim f4 = WindowsApplication1.My.MyProject.Forms.Form4
                   f4.MdiParent = main
                   f4.Show()
                   f4.Button3.PerformClick()
                   Dim f3 = WindowsApplication1.My.MyProject.Forms.Form3
                   Assert.Same(main, f3.MdiParent)
                   Assert.True(f3.Visible)
                   f4.Close()
                   f3.Button4.PerformClick()
                   Dim again = WindowsApplication1.My.MyProject.Forms.Form4
                   Assert.NotSame(f4, again)
                   Assert.Same(main, again.MdiParent)
                   Assert.True(again.Visible)
               End Sub)
    End Sub

End Class
