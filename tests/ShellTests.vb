''' <summary>
''' Checks on the shared UI thread that the main window is an MDI container with six top menus, a
''' Greek-then-English language submenu and eight toolbar items, and that a new about box shows its
''' title, version and logo.
''' </summary>
Public Class ShellTests

    <Fact>
    Public Sub MainWindowIsBuiltWithItsMenus()
        Ui.Run(Sub()
                   ' MainWindow takes off the Load handler, so showing the window skips the
                   ' licence check that would end the program.
                   Dim main = Ui.MainWindow()
                   main.Show()
                   Assert.True(main.IsMdiContainer)
                   Dim captions = main.MenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()
                   ' Captions are compared as stored, with their "&" mnemonic markers.
                   Assert.Equal({"&File", "&Edit", "&View", "&Tools", "&Windows", "&Help"}, captions)
                   Assert.Equal({main.GreekToolStripMenuItem, main.EnglishToolStripMenuItem}, main.LanguageToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)())
                   Assert.Equal(8, main.ToolStrip.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxOpensWithTitleAndVersion()
        Ui.Run(Sub()
                   ' A new instance rather than the default one, so Using disposes only this box.
                   Using about As New AboutBox1()
                       about.Show()
                       Assert.Equal("About Risk management assessment according to IEC 62305-2:2010", about.Text)
                       Assert.Equal("Version 1.1.0.0", about.LabelVersion.Text)
                       Assert.NotNull(about.LogoPictureBox.Image)
                   End Using
               End Sub)
    End Sub

End Class
