Imports System.Diagnostics
Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub StartCommandEndsTheProgramThroughTheLicenceCheck()
        Ui.Run(Sub()
                   ' The program's build output: tests/bin/<config>/<tfm> here, src/bin/<config>/<tfm> there.
                   Dim here As New DirectoryInfo(Path.GetDirectoryName(GetType(StartTests).Assembly.Location))
                   Dim exe = Path.Combine(here.Parent.Parent.Parent.Parent.FullName, "src", "bin", here.Parent.Name, here.Name, "WindowsApplication1.exe")
                   Dim start As New ProcessStartInfo("mono", """" & exe & """") With {
                       .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
                   start.EnvironmentVariables("MONO_IOMAP") = "all"
                   Using p = Process.Start(start)
                       Dim err = p.StandardError.ReadToEndAsync()
                       p.StandardOutput.ReadToEndAsync()
                       ' No licence file (common\arrow.gif): Load's check ends the program, so no window stays open.
                       Dim ended = p.WaitForExit(30000)
                       If Not ended Then p.Kill()
                       Assert.True(ended, "the program still runs: a window stayed open")
                       Assert.Equal(0, p.ExitCode)
                       ' Xlib may warn on stderr ("Could not set X locale modifiers"); no exception may show there.
                       Assert.DoesNotContain("Exception", err.Result)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheSerialTheCheckReads()
        Ui.Run(Sub()
                   ' The check's own call, as Load makes it for "c:\".
                   Dim args As Object() = {"c:\", Space(1024), 1024, 0, 0, 0, Space(1024), 1024}
                   Dim volume = GetType(MDIParent1).GetMethod("GetVolumeInformation", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                   Assert.Equal(1, volume.Invoke(Nothing, args))
                   HardDiskID = args(3)
                   Dim main = Ui.MainWindow()
                   main.Show()
                   main.AboutToolStripMenuItem.PerformClick()
                   Dim about = WindowsApplication1.My.MyProject.Forms.AboutBox1
                   Try
                       Assert.Contains(vbCrLf & "Hard Disk serial number is " & HardDiskID & vbCrLf, about.TextBoxDescription.Text)
                   Finally
                       about.Close()
                   End Try
               End Sub)
    End Sub

End Class
