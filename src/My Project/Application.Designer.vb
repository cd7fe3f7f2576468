Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The main window is FormMain's default instance, the one that Form2 and the label dialogs
        ''' write into.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ezBates_SE_6._2_Demo.FormMain
        End Sub
    End Class
End Namespace
