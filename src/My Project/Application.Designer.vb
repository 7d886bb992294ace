Namespace My

    'Names the form that My.Application opens when the program starts.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.NewSS.Form1
        End Sub
    End Class
End Namespace
