' Acts as the MDI main window. Its new-file commands show Form5. Its open command reads a
' pipe-delimited study file and spreads the values over the default instances of Form5, Form1,
' Form2 and Form3. All fields in the file, across every line, are flattened into one positional
' array, and each index is tied to one control, so the order in which the file is written is its
' only schema. After loading, Form1 is shown as a child of this window, and the Button5_Click
' handlers of Form3 and Form4 are run on the filled controls.
Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events.
    ''' </summary>
    Friend WithEvents GreekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudyInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuildingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog

    ''' <summary>
    ''' Bound to three commands; each shows the shared default instance of Form5, so repeated clicks
    ''' bring back the same window instead of opening new ones.
    ''' </summary>
    Private Sub ShowNewForm(
    ByVal sender As Object, ByVal e As EventArgs) _
    Handles NewToolStripButton.Click, _
    NewToolStripMenuItem.Click, _
    NewWindowToolStripMenuItem.Click
        Form5.Show()
    End Sub
    ''' <summary>
    ''' Reads the chosen file in full before touching any control, so a file too long for fields()
    ''' changes nothing. It then fills the screens, shows Form1 and runs Button5_Click on Form3 and
    ''' Form4.
    ''' </summary>
    Private Sub OpenFile(
    ByVal sender As Object, ByVal e As EventArgs) _
    Handles OpenToolStripButton.Click, OpenToolStripMenuItem.Click
        ' Holds indices 0 to 100. The file's field order alone decides which control gets which
        ' value; only 0 to 90 are read below. Object, not String: a field that a skipped line
        ' leaves unset is Nothing, which Checked takes as False (a Nothing String would throw).
        Dim fields(100) As Object
        'opens a file explorer dialog box which allows the user to choose a file
        Dim OFD As OpenFileDialog = New OpenFileDialog()
        OFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Two filter entries: the first, .lmk, is selected by default, and the second lets any
        ' file be picked, which the checks further down must then reject.
        OFD.Filter = "Dorsanor Files (*.lmk)|*.lmk|All Files (*.*)|*.*"

        ' Cancelling the dialog leaves every form untouched.
        If OFD.ShowDialog(Me) = DialogResult.OK Then

            Dim strFilePath As String = OFD.FileName

            ' Using disposes the parser, and so closes the file, also when Exit Sub leaves from
            ' inside it.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(strFilePath)
                MyReader.TextFieldType = FieldType.Delimited
                MyReader.SetDelimiters("|")
                ' Quote characters get no special meaning, so they stay part of a field's text,
                ' and a pipe inside quotes still splits the field.
                MyReader.HasFieldsEnclosedInQuotes = False
                Dim field As String
                Dim lineFields As String()

                ' counter is not reset per line, so the file's lines are joined into one sequence.
                ' Example: lines A|B|C and D|E give fields(0..4) = A, B, C, D, E, so fields(3) is
                ' D.
                Dim counter As Integer = 0
                While Not MyReader.EndOfData
                    Try
                        lineFields = MyReader.ReadFields()
                        For Each field In lineFields

                            fields(counter) = field
                            counter = counter + 1
                        Next

                    Catch ex As MalformedLineException
                        ' The bad line's fields are not stored and counter does not move, so every
                        ' later value lands at a lower index than the file intends.
                        MsgBox("Line " & ex.Message & " is invalid.  Skipping")
                    Catch ex As IndexOutOfRangeException
                        ' More fields than fields() holds: not a study file, and nothing is changed.
                        MsgBox("File " & strFilePath & " is not a study file.")
                        Exit Sub
                    End Try

                End While
            End Using

            Try
                ' A field the file never reached is Nothing, and assigning it to Text shows an
                ' empty box. Fields 4 and 5 are skipped here and applied to Form1's list boxes
                ' after it is shown.
                Form5.TextBox1.Text = fields(0) 'Code
                Form5.TextBox2.Text = fields(1)   'Name
                Form5.TextBox3.Text = fields(2) 'Address
                Form5.TextBox4.Text = fields(3) 'Engineer name

                ' Form1's combo boxes are set through SelectedItem, so the value is matched
                ' against their item lists.
                Form1.ComboBox1.SelectedItem = fields(6)
                Form1.TextBox1.Text = fields(7)
                Form1.ComboBox2.SelectedItem = fields(8)
                Form1.ComboBox3.SelectedItem = fields(9)
                Form1.ComboBox9.SelectedItem = fields(10)
                Form1.ComboBox10.SelectedItem = fields(11)
                Form1.TextBox11.Text = fields(12)
                Form1.ComboBox4.SelectedItem = fields(13)
                Form1.ComboBox5.SelectedItem = fields(14)
                Form1.ComboBox6.SelectedItem = fields(15)
                Form1.ComboBox8.SelectedItem = fields(16)
                Form1.TextBox10.Text = fields(17)
                ' Checked takes an implicit conversion to Boolean, so these fields must hold True,
                ' False, a number or nothing.
                Form1.RadioButton1.Checked = fields(18)
                Form1.RadioButton2.Checked = fields(19)
                Form1.RadioButton3.Checked = fields(20)
                Form1.RadioButton4.Checked = fields(21)
                Form1.TextBox2.Text = fields(22)
                Form1.TextBox3.Text = fields(23)
                Form1.TextBox4.Text = fields(24)
                Form1.TextBox5.Text = fields(25)
                Form1.TextBox6.Text = fields(26)
                Form1.TextBox7.Text = fields(27)
                Form1.TextBox8.Text = fields(28)
                Form1.TextBox9.Text = fields(29)
                Form1.ComboBox7.SelectedItem = fields(30)

                ' From here on, combo box values go through Text, so any string is accepted even
                ' if it is not one of the list's items.
                Form2.ComboBox2.Text = fields(31)
                Form2.TextBox1.Text = fields(32)
                Form2.TextBox2.Text = fields(33)
                Form2.TextBox3.Text = fields(34)
                Form2.ComboBox3.Text = fields(35)
                Form2.ComboBox4.Text = fields(36)
                Form2.TextBox4.Text = fields(37)
                Form2.ComboBox5.Text = fields(38)
                Form2.ComboBox6.Text = fields(39)
                Form2.ComboBox7.Text = fields(40)
                Form2.ComboBox8.Text = fields(41)
                Form2.RadioButton1.Checked = fields(42)
                Form2.RadioButton2.Checked = fields(43)
                Form2.RadioButton3.Checked = fields(44)
                Form2.RadioButton4.Checked = fields(45)
                Form2.ComboBox9.Text = fields(46)
                Form2.TextBox5.Text = fields(47)
                Form2.ComboBox10.Text = fields(48)
                Form2.ComboBox11.Text = fields(49)
                Form2.ComboBox12.Text = fields(50)
                Form2.ComboBox13.Text = fields(51)
                Form2.TextBox6.Text = fields(52)
                Form2.ComboBox14.Text = fields(53)
                Form2.ComboBox15.Text = fields(54)
                Form2.ComboBox16.Text = fields(55)
                Form2.ComboBox19.Text = fields(56)
                Form2.TextBox10.Text = fields(57)
                Form2.ComboBox20.Text = fields(58)
                Form2.ComboBox21.Text = fields(59)
                Form2.ComboBox22.Text = fields(60)
                Form2.ComboBox1.Text = fields(61)
                Form2.CheckBox1.Checked = fields(62)
                Form2.CheckBox2.Checked = fields(63)
                Form2.CheckBox3.Checked = fields(64)
                Form2.CheckBox4.Checked = fields(65)

                Form3.RadioButton1.Checked = fields(66)
                Form3.RadioButton2.Checked = fields(67)
                Form3.RadioButton3.Checked = fields(68)
                Form3.RadioButton4.Checked = fields(69)
                Form3.RadioButton5.Checked = fields(70)
                Form3.RadioButton6.Checked = fields(71)
                Form3.RadioButton7.Checked = fields(72)
                Form3.RadioButton8.Checked = fields(73)
                Form3.RadioButton9.Checked = fields(74)
                Form3.RadioButton10.Checked = fields(75)
                Form3.RadioButton11.Checked = fields(76)
                Form3.RadioButton12.Checked = fields(77)
                Form3.CheckBox1.Checked = fields(78)
                Form3.CheckBox2.Checked = fields(79)
                Form3.CheckBox3.Checked = fields(80)
                Form3.CheckBox4.Checked = fields(81)
                Form3.CheckBox5.Checked = fields(82)
                Form3.CheckBox6.Checked = fields(83)
                Form3.RadioButton13.Checked = fields(84)
                Form3.RadioButton14.Checked = fields(85)
                Form3.RadioButton15.Checked = fields(86)
                Form3.RadioButton16.Checked = fields(87)
                Form3.RadioButton17.Checked = fields(88)
                Form3.RadioButton18.Checked = fields(89)
                Form3.ComboBox1.Text = fields(90)
            Catch ex As InvalidCastException
                ' A check field that holds other text: not a study file. The screens are left
                ' as far as they were filled, and are not shown or recalculated.
                MsgBox("File " & strFilePath & " is not a study file: " & ex.Message)
                Exit Sub
            End Try

            ' Only Form1 is made a child of this window and shown; Form2, Form3 and Form5 receive
            ' values but are not shown here.
            Form1.MdiParent = Me
            Form1.Show()

            ' Setting Text on a ListBox selects the item with that text. These two are set after
            ' Show and outside the Try, so an invalid-cast exit above never reaches them.
            Form1.ListBox1.Text = fields(4)
            Form1.ListBox2.Text = fields(5)

            ' Called last so these handlers see the values loaded above; sender and e are passed
            ' through from the menu click.
            Form3.Button5_Click(sender, e)
            Form4.Button5_Click(sender, e)

        End If
    End Sub

End Class
