''' <summary>
''' The study's building, as the report prints it on its structure page.
''' </summary>
Public Class Form8

    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Selected type of building: " & StructureBuilding.StructureType & vbLf & vbLf & _
        "Structure dimensions (L x W x H): " & StructureBuilding.Length & "x" & StructureBuilding.Width & "x" & StructureBuilding.Height & " m" & vbLf & vbLf & _
        "Structure location factor CD: " & StructureBuilding.Cd
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
