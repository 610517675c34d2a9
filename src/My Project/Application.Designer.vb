Namespace My

    'Starts the program through the Visual Basic application framework with Form1 as the main window.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Fly_Hesap_Makine.Form1
        End Sub
    End Class
End Namespace
