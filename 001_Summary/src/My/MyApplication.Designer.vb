Namespace My

    Partial Friend Class MyApplication
        ' The start form: the compiler's My.Application opens it.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = New Global.Summary.FormMain()
        End Sub
    End Class
End Namespace
