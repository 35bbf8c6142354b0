Namespace My

    Partial Friend Class MyApplication

        ' The main window is My.Forms' default instance of Form1, which wykres and the Połącz
        ' handler reach by its name.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.autoscanner.Form1
        End Sub
    End Class
End Namespace
