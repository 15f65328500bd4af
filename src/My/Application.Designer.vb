Namespace My

    ' Starts the program with the label control maintenance screen as its main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.H8402NE.mFrmH8402NE
        End Sub
    End Class
End Namespace
