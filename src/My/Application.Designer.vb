Namespace My

    ''' <summary>
    ''' The compiler supplies the rest of MyApplication; this part names the main form, and the
    ''' program ends when it closes.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SelviTor.Form1
        End Sub
    End Class
End Namespace
