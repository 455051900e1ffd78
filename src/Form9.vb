''' <summary>
''' Registration information: the IDs the licence is keyed on. Registration itself is done with
''' the maker; this window only shows them.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "To register, send these numbers to the maker." & vbLf & vbLf & _
        "Hard Disk serial number is " & HardDiskID & vbLf & "Application ID is " & ApplicationID
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
