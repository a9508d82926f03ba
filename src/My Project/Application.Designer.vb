Namespace My

    'Tells My.Application which form the installer starts with; closing it ends the program.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RB_Chat_Installer.Form1
        End Sub
    End Class
End Namespace
