Namespace My

    Partial Friend Class MyApplication

        ''' <summary>The program starts with the main window A.</summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.GARNOVO.A
        End Sub
    End Class

End Namespace
