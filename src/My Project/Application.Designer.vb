Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QsoLog.Login
        End Sub
    End Class
End Namespace
