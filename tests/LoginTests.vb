Imports shoe_store

<Collection("Forms")>
Public Class LoginTests
    Inherits ShopTest

    <Fact>
    Public Sub CustomerReachesHomeGreetedByName()
        ' An empty list means no message box appeared.
        Assert.Empty(LogIn("john", "john123"))

        Assert.Equal("Welcome, john!", Open(Of HomeForm)().lblusername.Text)
        ' The login window is hidden, not closed, so it is still among the open forms.
        Assert.False(Open(Of LoginForm)().Visible)
    End Sub

    <Fact>
    Public Sub ManagerReachesManagersForm()
        LogIn("admin", "admin123")

        Assert.True(Open(Of ManagersForm)().Visible)
        Assert.Empty(Application.OpenForms.OfType(Of HomeForm)())
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyFieldOpensNothing()
        Assert.Equal({"Invalid username or password."}, LogIn("john", "wrong"))
        ' The admin account doesn't accept john's password.
        Assert.Equal({"Invalid username or password."}, LogIn("admin", "john123"))
        ' An empty field is refused before the database is read.
        Assert.Equal({"Please enter your username and password."}, LogIn("john", ""))
        Assert.Equal({"Please enter your username and password."}, LogIn("", "john123"))

        Assert.True(Open(Of LoginForm)().Visible)
        Assert.Empty(Application.OpenForms.OfType(Of HomeForm)())
        Assert.Empty(Application.OpenForms.OfType(Of ManagersForm)())
    End Sub
End Class
