Namespace My

    Partial Friend Class MyApplication

        ' The main window is the program's start form.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.MDIParent1
        End Sub

    End Class

End Namespace
