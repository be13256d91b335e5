Namespace My

    ' The program opens on the main menu.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Advertising.FormUtama
        End Sub
    End Class

End Namespace
