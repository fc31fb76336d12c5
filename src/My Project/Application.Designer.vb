Namespace My

    Partial Friend Class MyApplication

        'Opens Form1 as the main window when the program starts.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Chrome_App_Creator.Form1
        End Sub
    End Class
End Namespace
