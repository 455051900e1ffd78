' Handles the menu and toolbar commands of the MDI parent window: saving, closing, child-window
' layout, bar visibility and opening help and info forms. Saving gathers the current control
' values from the default instances of Form1, Form2 and Form3, plus fields of StructureBuilding,
' into one pipe-delimited text file of five lines. The other handlers each act alone on the parent
' window, its MDI children or another form.
Imports System.Web.UI.WebControls
Imports System.Web.UI.Design
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.IO
Imports System.Media 
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms 

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

#Region " MenuFile "

    ''' <summary>
    ''' Save, Save As and the toolbar save button all run this handler, so each one asks for a file
    ''' name with no remembered path.
    ''' </summary>
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click, SaveToolStripMenuItem.Click, SaveAsToolStripMenuItem.Click

        Dim saveFile1 As New SaveFileDialog()
        Dim myStream As Stream

        ' The dialog opens in the user's Documents folder.
        saveFile1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        ' The first filter entry (*.lmk) is the default, so a name typed without an extension gets
        ' .lmk appended.
        saveFile1.Filter = "Dorsanor Files (*.lmk)|*.lmk|All Files (*.*)|*.*"

        ' Only OK writes anything; Cancel or closing the dialog leaves the disk untouched.
        If saveFile1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

            ' OpenFile creates the chosen file or overwrites it, so old content is replaced and
            ' never appended to.
            myStream = saveFile1.OpenFile()
            If (myStream IsNot Nothing) Then
                ' Code to write the stream goes here
                Dim myWriter As StreamWriter = New StreamWriter(myStream)

                ' Line one holds the StructureBuilding record: four fields. Field position is the
                ' file format, so any reader must split on the pipe and take values by index;
                ' reordering, adding or removing a value on any of these lines changes that
                ' format.
                myWriter.WriteLine(StructureBuilding.Code & "|" & _
                                   StructureBuilding.Name & "|" & _
                                   StructureBuilding.Address & "|" & _
                                   StructureBuilding.EngineerName)

                ' Line two holds 27 Form1 fields. Referring to Form1 uses its default instance, so
                ' a form never opened is created here and gives its initial control values. A
                ' ListBox's Text is the text of its selected item, and a Boolean joined with &
                ' becomes "True" or "False".
                myWriter.WriteLine(Form1.ListBox1.Text & "|" & Form1.ListBox2.Text & "|" & Form1.ComboBox1.Text & "|" & _
                                   Form1.TextBox1.Text & "|" & Form1.ComboBox2.Text & "|" & Form1.ComboBox3.Text & "|" & _
                                   Form1.ComboBox9.Text & "|" & Form1.ComboBox10.Text & "|" & Form1.TextBox11.Text & "|" & _
                                   Form1.ComboBox4.Text & "|" & Form1.ComboBox5.Text & "|" & Form1.ComboBox6.Text & "|" & _
                                   Form1.ComboBox8.Text & "|" & Form1.TextBox10.Text & "|" & Form1.RadioButton1.Checked & "|" & _
                                   Form1.RadioButton2.Checked & "|" & Form1.RadioButton3.Checked & "|" & Form1.RadioButton4.Checked & "|" & _
                                   Form1.TextBox2.Text & "|" & Form1.TextBox3.Text & "|" & Form1.TextBox4.Text & "|" & _
                                   Form1.TextBox5.Text & "|" & Form1.TextBox6.Text & "|" & Form1.TextBox7.Text & "|" & _
                                   Form1.TextBox8.Text & "|" & Form1.TextBox9.Text & "|" & Form1.ComboBox7.Text)

                ' Line three holds 30 Form2 fields in this exact order, for example ComboBox2
                ' first and ComboBox22 last; ComboBox17 and ComboBox18 are not included.
                myWriter.WriteLine(Form2.ComboBox2.Text & "|" & Form2.TextBox1.Text & "|" & Form2.TextBox2.Text & "|" & _
                                   Form2.TextBox3.Text & "|" & Form2.ComboBox3.Text & "|" & Form2.ComboBox4.Text & "|" & _
                                   Form2.TextBox4.Text & "|" & Form2.ComboBox5.Text & "|" & Form2.ComboBox6.Text & "|" & _
                                   Form2.ComboBox7.Text & "|" & Form2.ComboBox8.Text & "|" & Form2.RadioButton1.Checked & "|" & _
                                   Form2.RadioButton2.Checked & "|" & Form2.RadioButton3.Checked & "|" & Form2.RadioButton4.Checked & "|" & _
                                   Form2.ComboBox9.Text & "|" & Form2.TextBox5.Text & "|" & Form2.ComboBox10.Text & "|" & _
                                   Form2.ComboBox11.Text & "|" & Form2.ComboBox12.Text & "|" & Form2.ComboBox13.Text & "|" & _
                                   Form2.TextBox6.Text & "|" & Form2.ComboBox14.Text & "|" & Form2.ComboBox15.Text & "|" & _
                                   Form2.ComboBox16.Text & "|" & Form2.ComboBox19.Text & "|" & Form2.TextBox10.Text & "|" & _
                                   Form2.ComboBox20.Text & "|" & Form2.ComboBox21.Text & "|" & Form2.ComboBox22.Text)

                ' Line four holds Form2's ComboBox1 followed by four check-box states, 5 fields in
                ' all.
                myWriter.WriteLine(Form2.ComboBox1.Text & "|" & Form2.CheckBox1.Checked & "|" & Form2.CheckBox2.Checked & "|" & _
                                   Form2.CheckBox3.Checked & "|" & Form2.CheckBox4.Checked)

                ' Line five holds 25 Form3 fields: RadioButton1 to 12, CheckBox1 to 6,
                ' RadioButton13 to 18, then ComboBox1.
                myWriter.WriteLine(Form3.RadioButton1.Checked & "|" & Form3.RadioButton2.Checked & "|" & Form3.RadioButton3.Checked & "|" & _
                                   Form3.RadioButton4.Checked & "|" & Form3.RadioButton5.Checked & "|" & Form3.RadioButton6.Checked & "|" & _
                                   Form3.RadioButton7.Checked & "|" & Form3.RadioButton8.Checked & "|" & Form3.RadioButton9.Checked & "|" & _
                                   Form3.RadioButton10.Checked & "|" & Form3.RadioButton11.Checked & "|" & Form3.RadioButton12.Checked & "|" & _
                                   Form3.CheckBox1.Checked & "|" & Form3.CheckBox2.Checked & "|" & Form3.CheckBox3.Checked & "|" & Form3.CheckBox4.Checked & "|" & _
                                   Form3.CheckBox5.Checked & "|" & Form3.CheckBox6.Checked & "|" & Form3.RadioButton13.Checked & "|" & Form3.RadioButton14.Checked & "|" & _
                                   Form3.RadioButton15.Checked & "|" & Form3.RadioButton16.Checked & "|" & Form3.RadioButton17.Checked & "|" & Form3.RadioButton18.Checked & "|" & _
                                   Form3.ComboBox1.Text)

                ' Closing the writer flushes its buffered text to the file; skipping it could
                ' leave the file empty or cut short. It also closes the stream beneath it.
                myWriter.Close()
                myStream.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Closing the MDI parent also closes its open MDI children.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

#End Region

#Region " MenuEdit "

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ' nothing 
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' nothing 
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        ' nothing 
    End Sub

#End Region

#Region " MenuWindow "

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Toolbar visibility follows the menu item's Checked value as it stands when the click is
        ' handled.
        Me.ToolStrip.Visible = Me.ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        ' Status bar visibility follows the menu item's Checked value in the same way.
        Me.StatusStrip.Visible = Me.StatusBarToolStripMenuItem.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        ' LayoutMdi moves only MDI child windows inside the parent's client area; other forms are
        ' left as they are.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        ' ArrangeIcons lines up only minimized MDI children.
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click

        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' MdiChildren hands back an array built at the time of the call, so closing children
            ' during the loop does not disturb the loop.
            ChildForm.Close()
        Next

    End Sub

#End Region

#Region " MenuHelp "

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens the default instance without blocking; if that instance was closed earlier, a
        ' new one is created.
        AboutBox1.Show()
    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        Form7.Show()
    End Sub

    Private Sub GeneralInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralInfoToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub BuildingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildingToolStripMenuItem.Click
        Form8.Show()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click, HelpToolStripButton.Click
        ' Opens whatever help file or URL HelpProvider1's HelpNamespace holds, with this form as
        ' the help window's parent.
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

#End Region

End Class
