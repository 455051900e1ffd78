Imports System.Drawing.Printing

Public Class PrintTests

    ''' <summary>
    ''' Runs act, which opens a modal dialog, and answers the dialog from a timer once ready(form)
    ''' says so; after 10 s it closes whatever modal window is open (a message, say), so act returns.
    ''' </summary>
    Private Shared Sub Answer(ready As Func(Of Form, Boolean), act As Action)
        Dim ticks = 0
        Using clock As New Timer With {.Interval = 100}
            AddHandler clock.Tick, Sub()
                                       ticks += 1
                                       For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal AndAlso m.Visible).ToArray()
                                           If ticks > 100 Then
                                               f.Close()
                                           ElseIf ready(f) Then
                                               clock.Stop() : Return
                                           End If
                                       Next
                                   End Sub
            clock.Start()
            act()
        End Using
    End Sub

    Private Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return DirectCast(parent.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub PreviewFromMenuAndButtonRendersTheThreePagesOfTheStudy()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.Show()
                   main.NewToolStripMenuItem.PerformClick()
                   Dim f5 = WindowsApplication1.My.MyProject.Forms.Form5
                   f5.TextBox1.Text = "LP-07" : f5.TextBox2.Text = "A. Owner" : f5.TextBox3.Text = "1 Main Street" : f5.TextBox4.Text = "B. Engineer"
                   ' Each page drawn: the study the cover reads, and whether more pages follow.
                   Dim pages As New List(Of String)
                   Dim count As PrintPageEventHandler = Sub(s, e) pages.Add(String.Join("|", StructureBuilding.Code, StructureBuilding.Name, StructureBuilding.Address, StructureBuilding.EngineerName, e.HasMorePages))
                   AddHandler main.PrintDocument1.PrintPage, count
                   Try
                       For Each item As ToolStripItem In {main.PrintPreviewToolStripMenuItem, main.PrintPreviewToolStripButton}
                           Dim before = pages.Count
                           Answer(Function(f)
                                      If Not TypeOf f Is PrintPreviewDialog OrElse pages.Count < before + 3 Then Return False
                                      f.Close()
                                      Return True
                                  End Function, AddressOf item.PerformClick)
                       Next
                   Finally
                       RemoveHandler main.PrintDocument1.PrintPage, count
                       f5.Close()
                   End Try
                   ' Three pages, the last one ending the job, for the menu and again for the button.
                   Dim study = "LP-07|A. Owner|1 Main Street|B. Engineer|"
                   Dim job = {study & "True", study & "True", study & "False"}
                   Assert.Equal(job.Concat(job), pages)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintSetupOpensOnTheDocumentsPageSettingsAndKeepsTheChoice()
        Ui.Run(Sub()
                   Dim main = Ui.MainWindow()
                   main.Show()
                   Dim shown As New List(Of Boolean)
                   Try
                       For Each landscape In {True, False}
                           Answer(Function(f)
                                      ' Mono's page-setup window, its controls found by name.
                                      If f.Text <> "Page Setup" Then Return False
                                      shown.Add(Find(Of RadioButton)(f, "radio_landscape").Checked)
                                      If landscape Then Find(Of RadioButton)(f, "radio_landscape").Checked = True
                                      Find(Of Button)(f, If(landscape, "button_ok", "button_cancel")).PerformClick()
                                      Return True
                                  End Function, AddressOf main.PrintSetupToolStripMenuItem.PerformClick)
                       Next
                       ' Portrait at first; Landscape chosen, kept in the document and shown on the next opening.
                       Assert.Equal({False, True}, shown)
                       Assert.True(main.PrintDocument1.DefaultPageSettings.Landscape)
                   Finally
                       main.PrintDocument1.DefaultPageSettings.Landscape = False
                   End Try
               End Sub)
    End Sub

End Class
