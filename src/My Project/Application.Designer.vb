Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Program_Exercise.Login
        End Sub
    End Class
End Namespace
