Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main form is the default instance Form1, the one that form2 reaches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.Form1
        End Sub
    End Class
End Namespace
