Imports System.IO
Imports App = WindowsApplication1.My.MyProject

''' <summary>
''' The main window's jobs, driven through its menus and tool buttons as a user would.
''' </summary>
Public Class MainWindowTests

    ' A study as the five lines of its file: line 1 the study (Form5), line 2 Form1, lines 3 and 4
    ' Form2, line 5 Form3. Its name and address begin with a quote, as typed.
    Private Shared ReadOnly StudyA As String() = {
        "LRA-07|""Aegli"" Hotel|""Villa Rosa""|A. Engineer",
        "Industrial building|Gas, water, power supply|Irreplaceable value|40|Isolated on a hilltop or a knoll|Suburban|Yes|Yes|4|Marble, ceramic|Low level of panic (<100persons)|Ordinary risk of fire|Other|2000|False|False|True|False|6|12|30|20|8|7|5|9|No",
        "Yes|10|5|3|Isolated|Buried|800|High Voltage with transformer HV/LV|Line shielded|Shield bonded to the same bonding bar as equipment|Shielded cable|False|True|False|False|Aerial|400|Line unshielded|Shield not bonded to the same bonding bar as equipment|Unshielded cable|Buried|300|Line shielded|Shield bonded to the same bonding bar as equipment|Unshielded cable, precaution to avoid loops|Aerial|200|Line unshielded|Shield not bonded to the same bonding bar as equipment|Unshielded cable, precaution to avoid large loops",
        "Yes|True|True|False|True",
        "False|False|False|False|True|False|False|False|False|True|False|False|False|True|True|False|False|False|False|True|False|False|True|False|1"}

    ' Other values: another choice in every list, and several measures ticked at once.
    Private Shared ReadOnly StudyB As String() = {
        "KX-2|Town hall|3 Square|B. Other",
        "Livestock housing|TV, telecommunication lines|No heritage value|25|Surrounded by higher objects or trees|Urban with tall buildings (>20m tall)|No|No|6|Asphalt, linoleum, wood|High level of panic (>1000persons)|Explosive atmoshpere occasionally|8760 hours (24 hours per day)|100|False|False|False|True|4|8|20|30|8|20|8|3|Yes",
        "No|12|6|4|Surrounded by higher objects or trees|Aerial|1000|Low Voltage|Lightning protective cable or wiring in protective ducts, metallic conduit or tubes|Shield not bonded to the same bonding bar as equipment|Unshielded cable|True|False|False|False|Buried cables running entrirely within a meshed earth termination|900|Line shielded|Shield bonded to the same bonding bar as equipment|Shielded cable|Aerial|800|Lightning protective cable or wiring in protective ducts, metallic conduit or tubes|Shield not bonded to the same bonding bar as equipment|Unshielded cable|Buried|700|Line shielded|Shield bonded to the same bonding bar as equipment|Shielded cable",
        "Yes|True|False|True|True",
        "False|False|False|False|False|False|True|False|False|False|False|True|False|False|False|True|False|True|False|False|True|False|False|True|2"}

    ''' <summary>
    ''' The controls behind each line of the file, in the order Save writes them
    ''' (MDIParent1.Menus.vb) and Open reads them (MDIParent1.vb).
    ''' </summary>
    Private Shared Function FileControls() As Control()()
        ' The forms are read through My.Forms on every call, so after Restart the arrays name the
        ' new default instances and not the disposed ones.
        Dim f5 = App.Forms.Form5, f1 = App.Forms.Form1, f2 = App.Forms.Form2, f3 = App.Forms.Form3
        ' There are five arrays, one per file line, holding 4, 27, 30, 5 and 25 controls. A
        ' control's place in its array is the index of its field once the line is split on "|".
        ' Enter, Screens, StudyA and StudyB all depend on this order, so a control moved here
        ' moves its field in every study.
        Return {
            New Control() {f5.TextBox1, f5.TextBox2, f5.TextBox3, f5.TextBox4},
            New Control() {f1.ListBox1, f1.ListBox2, f1.ComboBox1, f1.TextBox1, f1.ComboBox2, f1.ComboBox3, f1.ComboBox9, f1.ComboBox10, f1.TextBox11,
                           f1.ComboBox4, f1.ComboBox5, f1.ComboBox6, f1.ComboBox8, f1.TextBox10, f1.RadioButton1, f1.RadioButton2, f1.RadioButton3,
                           f1.RadioButton4, f1.TextBox2, f1.TextBox3, f1.TextBox4, f1.TextBox5, f1.TextBox6, f1.TextBox7, f1.TextBox8, f1.TextBox9, f1.ComboBox7},
            New Control() {f2.ComboBox2, f2.TextBox1, f2.TextBox2, f2.TextBox3, f2.ComboBox3, f2.ComboBox4, f2.TextBox4, f2.ComboBox5, f2.ComboBox6,
                           f2.ComboBox7, f2.ComboBox8, f2.RadioButton1, f2.RadioButton2, f2.RadioButton3, f2.RadioButton4, f2.ComboBox9, f2.TextBox5,
                           f2.ComboBox10, f2.ComboBox11, f2.ComboBox12, f2.ComboBox13, f2.TextBox6, f2.ComboBox14, f2.ComboBox15, f2.ComboBox16,
                           f2.ComboBox19, f2.TextBox10, f2.ComboBox20, f2.ComboBox21, f2.ComboBox22},
            New Control() {f2.ComboBox1, f2.CheckBox1, f2.CheckBox2, f2.CheckBox3, f2.CheckBox4},
            New Control() {f3.RadioButton1, f3.RadioButton2, f3.RadioButton3, f3.RadioButton4, f3.RadioButton5, f3.RadioButton6, f3.RadioButton7,
                           f3.RadioButton8, f3.RadioButton9, f3.RadioButton10, f3.RadioButton11, f3.RadioButton12, f3.CheckBox1, f3.CheckBox2,
                           f3.CheckBox3, f3.CheckBox4, f3.CheckBox5, f3.CheckBox6, f3.RadioButton13, f3.RadioButton14, f3.RadioButton15,
                           f3.RadioButton16, f3.RadioButton17, f3.RadioButton18, f3.ComboBox1}}
    End Function

    ' What the screens hold now, as lines of the file.
    Private Shared Function Screens() As String()
        ' A tick box or radio button, both ButtonBase, becomes CStr of Checked, "True" or "False"
        ' as the files hold it; any other control becomes its Text. Checked is late-bound through
        ' Object because ButtonBase has no Checked of its own.
        Return FileControls().Select(Function(line) String.Join("|", line.Select(
            Function(c) If(TypeOf c Is ButtonBase, CStr(CType(c, Object).Checked), c.Text)))).ToArray()
    End Function

    ''' <summary>New, OK, then the other steps by their buttons; then types and chooses the study.</summary>
    Private Shared Function Enter(main As MDIParent1, study As String()) As Form3
        ' New opens Form5, and its OK shows step 1 in the main window, as NewThenOkLeadsIntoStep1
        ' checks.
        main.NewToolStripMenuItem.PerformClick()
        App.Forms.Form5.Button1.PerformClick()
        ' Step 1's Button2 and Button3 show Form2 and Form3 before their controls are typed into,
        ' so the values land on the instances the menus will later save.
        App.Forms.Form1.Button2.PerformClick()
        App.Forms.Form1.Button3.PerformClick()
        Dim lines = FileControls()
        For i = 0 To 4
            Dim values = study(i).Split("|"c)
            For j = 0 To values.Length - 1
                Dim c As Object = lines(i)(j)
                ' Radio buttons are set in file order; a True clears the other buttons of its
                ' group, which the file holds False anyway. CBool takes only the tick fields, so
                ' text in a tick field would throw here.
                If TypeOf c Is ButtonBase Then c.Checked = CBool(values(j)) Else c.Text = values(j)
            Next
        Next
        ' Form3 is returned so the caller can press Refresh and read the risk cells.
        Return App.Forms.Form3
    End Function

    ' A restart: new screens with their designer values and an empty study.
    Private Shared Sub Restart()
        ' Setting a My.Forms entry to Nothing disposes that form, and the next read creates a new
        ' one with its designer values, so each test starts from designer defaults.
        App.Forms.Form1 = Nothing : App.Forms.Form2 = Nothing : App.Forms.Form3 = Nothing
        App.Forms.Form4 = Nothing : App.Forms.Form5 = Nothing
        ' StructureBuilding's shared fields outlive the forms, so the study's code, name, address
        ' and engineer are cleared on their own.
        StructureBuilding.Code = Nothing : StructureBuilding.Name = Nothing
        StructureBuilding.Address = Nothing : StructureBuilding.EngineerName = Nothing
    End Sub

    Private Shared Function Shown() As MDIParent1
        ' The main window is shown before any step is opened in it, so its menus and tool buttons
        ' can be clicked and its children become visible.
        Dim main = Ui.MainWindow()
        main.Show()
        Return main
    End Function

    Private Shared Function NewFile(extension As String) As String
        ' A fresh name in the temp folder for each file: "N" gives the Guid's 32 hex digits
        ' without hyphens, and the caller picks the extension, ".lmk" for studies and ".txt" or
        ' ".sh" for the rest.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & extension)
    End Function

    Private Shared Sub Open(main As MDIParent1, file As String)
        ' The answer is made before the click, as in the Save test, and is not read afterwards.
        Dim answer As New FileDialogAnswer(file)
        main.OpenToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' New shows Form5, whose boxes write straight through to StructureBuilding before OK. OK
    ''' disposes Form5 and shows step 1 inside the main window.
    ''' </summary>
    <Fact>
    Public Sub NewThenOkLeadsIntoStep1()
        Ui.Run(Sub()
                   Restart()
                   Dim main = Shown()
                   main.NewToolStripMenuItem.PerformClick()
                   Dim f5 = App.Forms.Form5
                   Assert.True(f5.Visible)
                   f5.TextBox1.Text = "LRA-07" : f5.TextBox2.Text = "Grain store"
                   f5.TextBox3.Text = "12 Mill Road" : f5.TextBox4.Text = "A. Engineer"
                   Assert.Equal({"LRA-07", "Grain store", "12 Mill Road", "A. Engineer"},
                                {StructureBuilding.Code, StructureBuilding.Name, StructureBuilding.Address, StructureBuilding.EngineerName})
                   f5.Button1.PerformClick()
                   ' Because OK disposes Form5, the next read of App.Forms.Form5 makes a new
                   ' instance.
                   Assert.True(f5.IsDisposed)
                   Assert.Same(main, App.Forms.Form1.MdiParent)
                   Assert.True(App.Forms.Form1.Visible)
                   ' Opened again, Form5 shows the study.
                   main.NewToolStripMenuItem.PerformClick()
                   ' The new Form5 fills its boxes from StructureBuilding, which still holds the
                   ' study typed above.
                   Assert.Equal("12 Mill Road", App.Forms.Form5.TextBox3.Text)
                   ' Closing disposes it, so no Form5 stays open into another test.
                   App.Forms.Form5.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' A full round trip: the typed StudyA is saved, the screens are reset, and opening the file
    ''' brings back the same fields and the same four risks.
    ''' </summary>
    <Fact>
    Public Sub SaveWritesTheStudyAndOpenBringsItBack()
        Ui.Run(Sub()
                   Restart()
                   Dim main = Shown()
                   Dim f3 = Enter(main, StudyA)
                   ' Button5 is Refresh. It must run before Save so the saved risks can be
                   ' compared after Open.
                   f3.Button5.PerformClick()
                   Dim risks = {f3.LabelR1.Text, f3.LabelR2.Text, f3.LabelR3.Text, f3.LabelR4.Text}
                   ' R2 and R3 too, from the service to the public and the heritage, which Open must bring back.
                   Assert.DoesNotContain("0", risks)
                   Dim file = NewFile(".lmk")
                   Dim answer As New FileDialogAnswer(file)
                   main.SaveToolStripMenuItem.PerformClick()
                   ' Save writes the five lines exactly as StudyA holds them, which pins
                   ' FileControls' order to the file's.
                   Assert.Equal(StudyA, IO.File.ReadAllLines(file))

                   ' A restart, and a refresh on the new screens, so other risks stand.
                   Restart()
                   ' Button5_Click is called directly on the new Form3, which is not yet shown.
                   ' Its designer defaults give an R1 other than the saved one, so the later match
                   ' can only come from Open.
                   App.Forms.Form3.Button5_Click(Nothing, Nothing)
                   Assert.NotEqual(risks(0), App.Forms.Form3.LabelR1.Text)
                   Open(main, file)
                   ' Open shows step 1 as a child of the main window.
                   Assert.Same(main, App.Forms.Form1.MdiParent)
                   Assert.True(App.Forms.Form1.Visible)
                   Assert.Equal(StudyA, Screens())
                   Assert.Equal("LRA-07", StructureBuilding.Code)
                   f3 = App.Forms.Form3
                   ' No Refresh is clicked after Open, so these labels hold risks that opening the
                   ' file computed.
                   Assert.Equal(risks, {f3.LabelR1.Text, f3.LabelR2.Text, f3.LabelR3.Text, f3.LabelR4.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenReadsAHandWrittenFile()
        Ui.Run(Sub()
                   Restart()
                   Dim main = Shown()
                   Dim file = NewFile(".lmk")
                   ' This file is written by the test, not by Save, with other choices in every
                   ' list and several measures ticked at once.
                   IO.File.WriteAllLines(file, StudyB)
                   Open(main, file)
                   ' Every field lands in its control, whatever value the screen held before.
                   Assert.Equal(StudyB, Screens())
                   Assert.Equal({"KX-2", "Town hall", "3 Square", "B. Other"},
                                {StructureBuilding.Code, StructureBuilding.Name, StructureBuilding.Address, StructureBuilding.EngineerName})
               End Sub)
    End Sub

    ''' <summary>
    ''' A file with the wrong shape is refused with a message; a file with a bad tick value is
    ''' refused, and no step is shown.
    ''' </summary>
    <Fact>
    Public Sub OpenTellsOfAFileThatIsNoStudyAndShowsNoSteps()
        Ui.Run(Sub()
                   Restart()
                   Dim main = Shown()
                   Dim file = NewFile(".txt")
                   ' More fields than a study has: nothing is read into the screens.
                   IO.File.WriteAllText(file, String.Join("|", Enumerable.Repeat("x", 120)))
                   ' The screens are taken before Open so they can be compared with the screens
                   ' after it.
                   Dim before = Screens()
                   ' The MessageAnswer is made before Open, so Open's message box is answered and
                   ' its text kept.
                   Dim message As New MessageAnswer()
                   Open(main, file)
                   Assert.Equal("File " & file & " is not a study file.", message.Text)
                   ' The screens are unchanged, so the bad file was refused before any field was
                   ' read into a control.
                   Assert.Equal(before, Screens())
                   ' Text where a study has a tick: the steps are not shown.
                   Dim spoiled = StudyB.ToArray()
                   ' StudyB's last line begins "False", 5 characters, so "False|False|..." becomes
                   ' "Yes|False|...", with text where the first tick should be.
                   spoiled(4) = "Yes" & spoiled(4).Substring(5)
                   IO.File.WriteAllLines(file, spoiled)
                   message = New MessageAnswer()
                   Open(main, file)
                   Assert.StartsWith("File " & file & " is not a study file: ", message.Text)
                   ' After Restart, Form1 is a new instance that was never shown, so not being
                   ' visible means Open stopped before showing the steps.
                   Assert.False(App.Forms.Form1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub GreekAndBackToEnglishRelabelTheStepsAndKeepTheirChoices()
        Ui.Run(Sub()
                   Restart()
                   Dim main = Shown()
                   Dim f3 = Enter(main, StudyA)
                   Dim f1 = App.Forms.Form1, f2 = App.Forms.Form2, f4 = App.Forms.Form4
                   ' The last item, not the first, in every list of both steps.
                   Dim lists = FileControls().SelectMany(Function(line) line).Where(Function(c) TypeOf c Is ComboBox AndAlso c.FindForm() IsNot f3).ToArray()
                   ' There are 30 lists: 10 on step 1's line, 19 on step 2's line, and step 2's
                   ' ComboBox1 on the fourth line. Form3's ComboBox1 is left out by the FindForm
                   ' test.
                   Assert.Equal(30, lists.Length)
                   ' The last item of each list is chosen, so a language switch that fell back to
                   ' index 0 would show in chosen().
                   For Each c As ComboBox In lists : c.SelectedIndex = c.Items.Count - 1 : Next
                   ' But an ordinary risk of fire: no risk of fire, the last item, leaves R1 at 0.
                   f1.ComboBox6.SelectedIndex = 4
                   ' These are values that are not list items: texts, radio buttons and ticks that
                   ' the relabelling must leave alone.
                   Dim kept = Function() {f1.ListBox1.Text, f1.TextBox1.Text, f1.TextBox4.Text, CStr(f1.RadioButton3.Checked),
                                          CStr(f2.RadioButton2.Checked), CStr(f2.CheckBox4.Checked), CStr(f3.RadioButton5.Checked),
                                          CStr(f3.CheckBox3.Checked), CStr(f3.RadioButton17.Checked)}
                   ' Each list's choice, with Form1's protrusion list (Yes/No in Greek, No/Yes in
                   ' English) by its meaning; then R1..R4 after Refresh.
                   Dim chosen = Function() lists.Select(Function(c As ComboBox) If(c Is f1.ComboBox9 AndAlso Module1.Language, 1 - c.SelectedIndex, c.SelectedIndex)).ToArray()
                   ' Refresh is clicked on every call, so the compared risks are computed afresh
                   ' in the current language, not left over in the labels.
                   Dim risks = Function()
                                   f3.Button5.PerformClick()
                                   Return {f3.LabelR1.Text, f3.LabelR2.Text, f3.LabelR3.Text, f3.LabelR4.Text}
                               End Function
                   ' The baseline is taken in English.
                   Dim before = kept(), choices = chosen(), calculated = risks()
                   ' A nonzero R1 keeps the later equality from passing on an all-zero study.
                   Assert.NotEqual("0", calculated(0))

                   main.GreekToolStripMenuItem.PerformClick()
                   ' Module1.Language is True while Greek is shown and False in English.
                   Assert.True(Module1.Language)
                   Assert.Equal({"Βήμα 1: Ιδιότητες κτιρίου", "Τύπος κτιρίου", "Μήκος1 (m)"}, {f1.Button1.Text, f1.Label2.Text, f1.Label19.Text})
                   Assert.Equal("Παροχή ρεύματος", f2.CheckBox1.Text)
                   Assert.Equal("Ανανέωση", f3.Button5.Text)
                   Assert.Equal("Υπολογιζόμενες τιμές ρίσκων R", f4.Label213.Text)
                   Assert.Equal({"Αναντικατάστατη", "Απομονωμένο πάνω σε ύψωμα", "Αστικό με ψηλά κτίρια (>20m ύψος)", "Ναι", "Υψηλής τάσης με μετασχηματιστή Υψηλής/Χαμηλής"},
                                {f1.ComboBox1.Text, f1.ComboBox2.Text, f1.ComboBox3.Text, f1.ComboBox9.Text, f2.ComboBox5.Text})
                   ' ComboBox9's Yes is index 1 in English and index 0 in Greek, and 1 - 0 gives
                   ' back 1, so the flip in chosen makes the two languages compare equal.
                   Assert.Equal(choices, chosen())
                   Assert.Equal(before, kept())
                   ' The risks match, so the calculation reads the choices by meaning and not by
                   ' the shown text.
                   Assert.Equal(calculated, risks())

                   ' The language already shown, once more.
                   main.GreekToolStripMenuItem.PerformClick()
                   ' Choosing the language already shown keeps every choice and risk as it was.
                   Assert.Equal(choices, chosen())
                   Assert.Equal(calculated, risks())

                   main.EnglishToolStripMenuItem.PerformClick()
                   ' Back in English, the labels and list texts return while the indexes and risks
                   ' stay the same.
                   Assert.False(Module1.Language)
                   Assert.Equal({"Step 1: Building parameters", "Type of structure"}, {f1.Button1.Text, f1.Label2.Text})
                   Assert.Equal({"Irreplaceable value", "Isolated on a hilltop or a knoll", "Urban with tall buildings (>20m tall)", "Yes"},
                                {f1.ComboBox1.Text, f1.ComboBox2.Text, f1.ComboBox3.Text, f1.ComboBox9.Text})
                   Assert.Equal(choices, chosen())
                   Assert.Equal(before, kept())
                   Assert.Equal(calculated, risks())
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewHidesAndShowsTheToolbarAndStatusBar()
        Ui.Run(Sub()
                   Dim main = Shown()
                   For Each pair In {Tuple.Create(main.ToolBarToolStripMenuItem, CType(main.ToolStrip, Control)),
                                     Tuple.Create(main.StatusBarToolStripMenuItem, CType(main.StatusStrip, Control))}
                       ' Each click toggles the bar, so two clicks leave it as it was for the next
                       ' test.
                       pair.Item1.PerformClick()
                       Assert.False(pair.Item2.Visible)
                       pair.Item1.PerformClick()
                       Assert.True(pair.Item2.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowsMenuLaysOutAndClosesTheSteps()
        Ui.Run(Sub()
                   Restart()
                   Dim main = Shown()
                   main.NewToolStripMenuItem.PerformClick()
                   ' Step 1's Button2, Button3 and Button4 open steps 2 to 4, and all four become
                   ' children of the main window.
                   App.Forms.Form5.Button1.PerformClick()
                   App.Forms.Form1.Button2.PerformClick()
                   App.Forms.Form1.Button3.PerformClick()
                   App.Forms.Form1.Button4.PerformClick()
                   Dim steps As Form() = {App.Forms.Form1, App.Forms.Form2, App.Forms.Form3, App.Forms.Form4}
                   ' The forms are compared in Name order, so the test does not depend on the
                   ' order in which MdiChildren lists them.
                   Assert.Equal(steps.OrderBy(Function(f) f.Name), main.MdiChildren.OrderBy(Function(f) f.Name))

                   main.CascadeToolStripMenuItem.PerformClick()
                   ' Each window one step further right and down than the one before.
                   Assert.Equal(4, steps.Select(Function(f) f.Left).Distinct().Count())
                   ' After Cascade, four distinct Left values and a single Left - Top mean that
                   ' each window is moved right and down by the same step.
                   Assert.Single(steps.Select(Function(f) f.Left - f.Top).Distinct())
                   main.TileVerticalToolStripMenuItem.PerformClick()
                   ' Tile Vertical puts the windows side by side: one Top and four Lefts.
                   Assert.Single(steps.Select(Function(f) f.Top).Distinct())
                   Assert.Equal(4, steps.Select(Function(f) f.Left).Distinct().Count())
                   main.TileHorizontalToolStripMenuItem.PerformClick()
                   ' Tile Horizontal stacks them: one Left and four Tops.
                   Assert.Single(steps.Select(Function(f) f.Left).Distinct())
                   Assert.Equal(4, steps.Select(Function(f) f.Top).Distinct().Count())
                   ' Mono already lines icons up on minimizing, and a minimized child's Bounds stay
                   ' those of its window, so no place can be seen to change: the icons stay icons.
                   For Each f In steps : f.WindowState = FormWindowState.Minimized : Next
                   main.ArrangeIconsToolStripMenuItem.PerformClick()
                   Assert.All(steps, Sub(f) Assert.Equal(FormWindowState.Minimized, f.WindowState))

                   ' Close All leaves no children and disposes each step.
                   main.CloseAllToolStripMenuItem.PerformClick()
                   Assert.Empty(main.MdiChildren)
                   Assert.All(steps, Sub(f) Assert.True(f.IsDisposed))
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpItemsOpenTheirWindows()
        Ui.Run(Sub()
                   Dim main = Shown()
                   ' The helper clicks the item, records whether the window it opened was visible,
                   ' then closes it, so each item is checked on its own window.
                   Dim opened = Function(item As ToolStripItem, window As Func(Of Form)) As Boolean
                                    item.PerformClick()
                                    Dim f = window()
                                    Dim seen = f.Visible
                                    f.Close()
                                    Return seen
                                End Function
                   Assert.True(opened(main.AboutToolStripMenuItem, Function() App.Forms.AboutBox1))
                   Assert.True(opened(main.SupportToolStripMenuItem, Function() App.Forms.Form7))
                   Assert.True(opened(main.BuildingToolStripMenuItem, Function() App.Forms.Form8))
                   Assert.True(opened(main.RegisterToolStripMenuItem, Function() App.Forms.Form9))
                   Assert.True(opened(main.GeneralInfoToolStripMenuItem, Function() App.Forms.Form5))
               End Sub)
    End Sub

    <Fact>
    Public Sub ContentsHandsTheShippedHelpPageToTheHelpViewer()
        Ui.Run(Sub()
                   Dim main = Shown()
                   ' Under Mono, Help.ShowHelp runs the program MONO_HELP_VIEWER names: one that
                   ' writes down what it was given.
                   Dim log = NewFile(".txt"), viewer = NewFile(".sh")
                   ' The script appends its first argument to the log, one line per call, so two
                   ' clicks should leave two lines.
                   IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & log & "'" & vbLf)
                   Process.Start("chmod", "+x " & viewer).WaitForExit()
                   ' The old value is kept and put back in Finally, so a failing click does not
                   ' leave the viewer set for other tests.
                   Dim was = Environment.GetEnvironmentVariable("MONO_HELP_VIEWER")
                   Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
                   Try
                       ' What Load sets before the licence check (MDIParent1.LoadAndPrint.vb:16), with LfPath the
                       ' program's folder: under the test host, LfPath names the host's own folder.
                       Dim folder = Path.GetDirectoryName(GetType(MDIParent1).Assembly.Location)
                       ' The namespace is set with backslashes, while the expected logged path
                       ' below is built with Path.Combine.
                       main.HelpProvider1.HelpNamespace = folder & "\common\help\HELP.htm"
                       main.ContentsToolStripMenuItem.PerformClick()
                       main.HelpToolStripButton.PerformClick()
                       ' The viewer runs as a separate process, so the log is polled up to 100
                       ' times at 100 ms, about 10 seconds, until both lines are there.
                       For i = 1 To 100
                           If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length = 2 Then Exit For
                           Threading.Thread.Sleep(100)
                       Next
                   Finally
                       Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", was)
                   End Try
                   Dim page = Path.Combine(Path.GetDirectoryName(GetType(MDIParent1).Assembly.Location), "common", "help", "HELP.htm")
                   ' The menu item and the tool button both hand over the same page, and that page
                   ' is shipped as HTML.
                   Assert.Equal({page, page}, IO.File.ReadAllLines(log))
                   Assert.Contains("<html", IO.File.ReadAllText(page), StringComparison.OrdinalIgnoreCase)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindowAndItsSteps()
        Ui.Run(Sub()
                   Dim main = Shown()
                   Dim f1 = App.Forms.Form1
                   ' Step 1 is opened as a child first, so Exit has a step to close.
                   f1.MdiParent = main
                   f1.Show()
                   main.ExitToolStripMenuItem.PerformClick()
                   ' Exit disposes the main window and, with it, its MDI child.
                   Assert.True(main.IsDisposed)
                   Assert.True(f1.IsDisposed)
               End Sub)
    End Sub

End Class

''' <summary>
''' Answers the next message box with its button, as a user would, and keeps its text. Under
''' Mono the box is a form of its own that draws its text from a private field.
''' </summary>
Friend Class MessageAnswer
    Inherits DialogAnswer
    ''' <summary>
    ''' Holds the text of the last message box answered, read by the tests after the call that
    ''' showed it.
    ''' </summary>
    Public Text As String

    ''' <summary>
    ''' Returns Nothing for any form that is not the message box form; for that form, it returns the
    ''' button to press.
    ''' </summary>
    Protected Overrides Function Fill(f As Form) As Button
        If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
        ' The text is read from the form's private msgbox_text field by reflection. The Object
        ' that GetValue returns is assigned to the String field.
        Text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        ' The first button found in the box's Controls is the one pressed.
        Return f.Controls.OfType(Of Button)().First()
    End Function
End Class
