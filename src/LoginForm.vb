Imports System.Data.OleDb

''' <summary>
''' The login window starts the program. A manager's name and password open ManagersForm, a
''' customer's open HomeForm; this window then hides until a logout shows it again.
''' </summary>
Public Class LoginForm
    Private con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\Users\ixlavio\source\repos\shoe store\Login shoe.accdb")

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        If txtUsername.Text = "" OrElse txtPassword.Text = "" Then
            MsgBox("Please enter your username and password.")
            Return
        End If

        ' Both tables keep the password as the hash that ManagersForm writes when it registers a
        ' manager.
        Dim hashedPassword As String = ManagersForm.HashPassword(txtPassword.Text)
        Dim isManager, isCustomer As Boolean

        Try
            con.Open()
            isManager = AccountExists("managerstable", hashedPassword)
            isCustomer = Not isManager AndAlso AccountExists("UsersTable", hashedPassword)
        Catch ex As OleDbException
            MsgBox($"Database Error: {ex.Message}")
            Return
        Finally
            con.Close()
        End Try

        If isManager Then
            ManagersForm.Show()
            Me.Hide()
        ElseIf isCustomer Then
            HomeForm.Show()
            Me.Hide()
        Else
            MsgBox("Invalid username or password.")
        End If
    End Sub

    Private Function AccountExists(table As String, hashedPassword As String) As Boolean
        Dim cmd As New OleDbCommand($"SELECT COUNT(*) FROM {table} WHERE Username = @username AND [Password] = @password", con)
        cmd.Parameters.AddWithValue("@username", txtUsername.Text)
        cmd.Parameters.AddWithValue("@password", hashedPassword)
        Return Convert.ToInt32(cmd.ExecuteScalar()) > 0
    End Function
End Class
