Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SC550N4TVI_SHARE_RECORD.Form1
        End Sub

    End Class

End Namespace
