Namespace My

    ' The application framework starts the program on the login window, and ends it when that
    ' window closes.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.shoe_store.LoginForm
        End Sub
    End Class
End Namespace
