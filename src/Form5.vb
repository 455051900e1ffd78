''' <summary>
''' The study's general information. Its four boxes are the study's code, name, address and
''' engineer name, which Save, Open and the report keep in StructureBuilding.
''' </summary>
Public Class Form5

    Public Sub New()
        InitializeComponent()
        ' A Form5 made again after it was closed shows the study's current values.
        TextBox1.Text = StructureBuilding.Code
        TextBox2.Text = StructureBuilding.Name
        TextBox3.Text = StructureBuilding.Address
        TextBox4.Text = StructureBuilding.EngineerName
    End Sub

    ' Open sets the boxes of a Form5 that is never shown, so the values go over on every change.
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        StructureBuilding.Code = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        StructureBuilding.Name = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        StructureBuilding.Address = TextBox3.Text
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        StructureBuilding.EngineerName = TextBox4.Text
    End Sub

    ' OK leads into step 1, as a child of the main window.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ShowStep(Form1, MDIParent1)
        Me.Close()
    End Sub

End Class
