Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.aStopwatch.My.Forms.MainForm
        End Sub
    End Class
End Namespace
