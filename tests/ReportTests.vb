Imports System.Diagnostics
Imports System.IO

Public Class ReportTests

    ' A folder of this run's own: another run of the tests on the machine writes its own reports.
    Private Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "report-tests-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' A study typed in as a user does: File > New, Form5's code and name, OK into step 1, then
    ''' steps 2 and 3 and Refresh. An office building 30 x 20 x 10 m, isolated (Cd 1), rural (Ce 1),
    ''' Td 40, concrete ground (rt 0.01), no special hazard (hz 1), ordinary fire risk (rf 0.01),
    ''' people 8760 h; a gas, water or power supply to the public, an irreplaceable heritage, a
    ''' metallic structure with steel columns 5 m apart (ks1 = ks2 = 0.6); one aerial LV power line
    ''' of 1000 m, unshielded, 4 kV, unshielded wiring; LPS class III (PB 0.1), nothing else in
    ''' step 3.
    ''' </summary>
    Private Shared Function EnterStudy() As MDIParent1
        Dim main = Ui.MainWindow()
        main.Show()
        main.NewToolStripMenuItem.PerformClick()
        Dim f5 = WindowsApplication1.My.MyProject.Forms.Form5
        f5.TextBox1.Text = "ST-042"
        f5.TextBox2.Text = "Harbour office"
        f5.Button1.PerformClick()
        Dim f1 = WindowsApplication1.My.MyProject.Forms.Form1
        f1.TextBox1.Text = "40"
        f1.RadioButton1.Checked = True
        f1.TextBox2.Text = "10" : f1.TextBox3.Text = "30" : f1.TextBox4.Text = "20"
        f1.ComboBox9.SelectedItem = "No"
        f1.ComboBox2.SelectedItem = "Isolated, no other objects or trees in a distance of 3*H"
        f1.ComboBox3.SelectedItem = "Rural"
        f1.ComboBox4.SelectedItem = "Agricultural, concrete"
        f1.ComboBox5.SelectedItem = "No special hazard"
        f1.ComboBox6.SelectedItem = "Ordinary risk of fire"
        f1.ComboBox8.SelectedItem = "8760 hours (24 hours per day)"
        f1.ListBox1.Text = "Office building"
        f1.ListBox2.Text = "Gas, water, power supply"
        f1.ComboBox1.SelectedItem = "Irreplaceable value"
        f1.ComboBox7.SelectedItem = "Yes" : f1.ComboBox10.SelectedItem = "No" : f1.TextBox11.Text = "5"
        f1.Button2.PerformClick()
        Dim f2 = WindowsApplication1.My.MyProject.Forms.Form2
        f2.ComboBox1.Text = "No"
        f2.ComboBox1.Text = "Yes"
        f2.CheckBox1.Checked = True
        f2.ComboBox2.Text = "No"
        f2.ComboBox4.Text = "Aerial" : f2.TextBox4.Text = "1000"
        f2.ComboBox5.Text = "Low Voltage"
        f2.ComboBox6.Text = "Line unshielded"
        f2.ComboBox8.Text = "Unshielded cable"
        f2.RadioButton3.Checked = True
        WindowsApplication1.My.MyProject.Forms.Form3 = Nothing
        f2.Button3.PerformClick()
        Dim f3 = WindowsApplication1.My.MyProject.Forms.Form3
        f3.RadioButton3.Checked = True
        f3.Button5_Click(Nothing, Nothing)
        Return main
    End Function

    ' Clicks a report item and answers its save dialog with a new file name.
    Private Shared Function Export(item As ToolStripItem, name As String) As String
        Directory.CreateDirectory(Folder)
        Dim file = Path.Combine(Folder, name)
        IO.File.Delete(file)
        Dim answer As New FileDialogAnswer(file)
        item.PerformClick()
        Return file
    End Function

    Private Shared Function Run(tool As String, args As String) As String
        Using p = Process.Start(New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
            Return text
        End Using
    End Function

    ' The text a reader finds on one page, words joined by single spaces.
    Private Shared Function PageText(file As String, page As Integer) As String
        Dim text = Run("pdftotext", String.Format("-layout -f {0} -l {0} ""{1}"" -", page, file))
        Return String.Join(" ", text.Split({" "c, ControlChars.Lf, ControlChars.Cr}, StringSplitOptions.RemoveEmptyEntries))
    End Function

    ' What every report has: 18 pages, numbered "page 1" to "page 17" "of 17" after the cover.
    Private Shared Sub AssertWholeReport(file As String)
        Assert.Contains("Pages: 18", String.Join(" ", Run("pdfinfo", """" & file & """").Split({" "c}, StringSplitOptions.RemoveEmptyEntries)))
        Dim cover = PageText(file, 1)
        Assert.Contains("Code: ST-042", cover)
        Assert.Contains("Name: Harbour office", cover)
        Assert.DoesNotContain("page", cover)
        Assert.DoesNotContain("of 17", cover)
        For n = 2 To 18
            Assert.Contains("page " & (n - 1) & " of 17", PageText(file, n))
        Next
    End Sub

    <Fact>
    Public Sub ExportPdfWritesTheReportOfTheStudyEntered()
        Ui.Run(Sub()
                   Dim main = EnterStudy()
                   Dim file = Export(main.ExportPDFToolStripMenuItem, "export.pdf")
                   AssertWholeReport(file)

                   ' ND = 0.1 Td AD Cd 1E-6, AD = L W + 6H (L+W) + pi (3H)^2 = 600 + 3000 + 900 pi.
                   Dim ND = 0.1 * 40 * (3600 + 900 * Math.PI) * 0.000001
                   ' NM = 0.1 Td AM 1E-6, AM = 1000 (L+W) + pi 500^2.
                   Dim NM = 0.1 * 40 * (50000 + 250000 * Math.PI) * 0.000001
                   ' Line: NL = 0.1 Td 40 LL Ce Ct Ci 1E-6 = 0.16; NI = 0.1 Td 4000 LL 1E-6 = 16.
                   ' PU = PV = PTU PSPD PLD CLD = 1; PZ = PLI CLI = 0.16 (B.9, 4 kV);
                   ' PM = (ks1 ks2 ks3 ks4)^2 = (0.36/4)^2; PC = 1.
                   ' L1: LA = rt Lt = 1E-4, LB = rp hz rf Lf = 0.01 x 0.1 = 1E-3, LC = 0.
                   ' R1 = RA + RB + RU + RV = ND PB (LA + LB) + NL (LA + LB).
                   Dim R1 = ND * 0.1 * 0.0011 + 0.16 * 0.0011
                   ' L4: LA = 0, LB = 0.01 x 0.2 = 2E-3, LC = Lo = 0.01.
                   ' R4 = RB + RC + RM + RV + RW + RZ.
                   Dim R4 = ND * 0.1 * 0.002 + ND * 0.01 + NM * 0.0081 * 0.01 + 0.16 * 0.002 + 0.16 * 0.01 + 16 * 0.16 * 0.01
                   ' L2: LB = rp rf Lf = 0.01 x 0.1, LC = Lo = 0.01, as R4 with its other LB.
                   ' L3: LB = 0.01 x 0.1; R3 = RB + RV.
                   Dim R2 = ND * 0.1 * 0.001 + ND * 0.01 + NM * 0.0081 * 0.01 + 0.16 * 0.001 + 0.16 * 0.01 + 16 * 0.16 * 0.01
                   Dim R3 = ND * 0.1 * 0.001 + 0.16 * 0.001
                   ' Schedule 1 (page 1 of the report) prints one decimal, the risk table two.
                   Dim final = PageText(file, 2)
                   Assert.Contains("L1: Loss of human life 10 " & Format(R1 * 1000000.0, "#0.#"), final)
                   Assert.Contains("L2: Loss of service to the public 1000 " & Format(R2 * 1000000.0, "#0.#"), final)
                   Assert.Contains("L3: Loss of cultural heritage 100 " & Format(R3 * 1000000.0, "#0.#"), final)
                   Assert.Contains("L4: Economic loss 1000 " & Format(R4 * 1000000.0, "#0.#"), final)
                   Assert.Contains(String.Join(" ", "Total R", Format(R1 * 1000000.0, "#0.##"), Format(R2 * 1000000.0, "#0.##"), Format(R3 * 1000000.0, "#0.##"), Format(R4 * 1000000.0, "#0.##")), PageText(file, 11))

                   ' The losses of L2 and L3 and the metallic structure's shields, as printed.
                   Assert.Contains("Lf 0.1 L2: Loss of service Annex 2 D3: due to failure of internal systems Lo 0.01 L3: Cultural heritage loss D2: due to physical damage Lf 0.1", PageText(file, 8))
                   Assert.Contains("k s1 0.6 Equation (B.6)", PageText(file, 3))
                   Assert.Contains("k s2 0.6 Equation (B.6)", PageText(file, 7))
                   ' Dangerous events are counted per year; Table B.4's shielded aerial line not bonded.
                   Assert.Contains("Expected anual number of dangerous events Symbol Result Equation Equation year -1 reference", PageText(file, 9))
                   Assert.Contains("Shielded aerial line (power or TLC) 1 0.1", PageText(file, 14))

                   ' The power line is connected: its table is printed, the telecom line is not.
                   Dim services = PageText(file, 4)
                   Assert.Contains("Power supply service characteristics Input parameter", services)
                   Assert.Contains("There is no Telecommunication service", services)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintMenuAndToolButtonWriteTheWholeReportAgainWithNotesForLinesNotConnected()
        Ui.Run(Sub()
                   Dim main = EnterStudy()
                   WindowsApplication1.My.MyProject.Forms.Form2.ComboBox1.Text = "No"
                   WindowsApplication1.My.MyProject.Forms.Form3.Button5_Click(Nothing, Nothing)
                   For Each item In New ToolStripItem() {main.PrintToolStripMenuItem, main.PrintToolStripButton}
                       Dim file = Export(item, item.Name & ".pdf")
                       AssertWholeReport(file)
                       Dim power = PageText(file, 4), data = PageText(file, 5)
                       Assert.Contains("There is no Power supply service There is no Telecommunication service", power)
                       Assert.Contains("There is no Data service There is no Data service", data)
                       Assert.DoesNotContain("Input parameter", power & data)
                   Next
               End Sub)
    End Sub

End Class
