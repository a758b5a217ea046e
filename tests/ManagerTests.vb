Imports System.IO
Imports shoe_store

<Collection("Forms")>
Public Class ManagerTests
    Inherits ShopTest

    ''' <summary>
    ''' Admin is the manager account in the fresh database.
    ''' </summary>
    Private Shared Function OpenManagers() As ManagersForm
        LogIn("admin", "admin123")
        Return Open(Of ManagersForm)()
    End Function

    ''' <summary>
    ''' Every field gets a fixed value except the price, so a test can try a valid or an invalid
    ''' price.
    ''' </summary>
    Private Shared Function InsertShoe(managers As ManagersForm, price As String) As List(Of String)
        managers.txtshoe.Text = "Sprint"
        managers.txtType.Text = "Running"
        managers.txtBrand.Text = "Puma"
        managers.txtColor.Text = "Blue"
        managers.txtPrice.Text = price
        managers.txtSize.Text = "42"
        Return Answer(AddressOf managers.btnInsert.PerformClick)
    End Function

    <Fact>
    Public Sub LogoShowsAt50By50OrTheManagerIsToldItIsMissing()
        ' The test moves any real logo aside to a .kept file and puts it back in Finally, so the
        ' user's file survives the test.
        Dim logo As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "images", "logo.png")
        Dim kept As String = logo & ".kept"
        If File.Exists(logo) Then File.Move(logo, kept)
        Try
            ' The message text is matched exactly, trailing space included, and the picture stays
            ' empty.
            Assert.Equal({"Image file not found "}, LogIn("admin", "admin123"))
            Assert.Null(Open(Of ManagersForm)().PictureBox1.Image)
            ' Logging out disposes this form, so the next login builds a new ManagersForm that
            ' reads the logo again.
            Open(Of ManagersForm)().btnLogout.PerformClick()

            Directory.CreateDirectory(Path.GetDirectoryName(logo))
            ' An 8 by 8 image still leaves the picture box at 50 by 50.
            Using picture As New Bitmap(8, 8)
                picture.Save(logo, Imaging.ImageFormat.Png)
            End Using
            Assert.Empty(LogIn("admin", "admin123"))
            Dim managers As ManagersForm = Open(Of ManagersForm)()
            Assert.NotNull(managers.PictureBox1.Image)
            Assert.Equal(New Size(50, 50), managers.PictureBox1.Size)
        Finally
            File.Delete(logo)
            If File.Exists(kept) Then File.Move(kept, logo)
        End Try
    End Sub

    <Fact>
    Public Sub UsersPanelShowsTheCustomers()
        Dim managers As ManagersForm = OpenManagers()
        ' The users grid is filled on opening and lists customers only, not the admin.
        Assert.Equal({"john"}, Column(managers.DgvUsers, "Username"))

        managers.BtnUserData.PerformClick()

        Assert.True(managers.PanelUserData.Visible)
        Assert.Equal({"john"}, Column(managers.DgvUsers, "Username"))
    End Sub

    <Fact>
    Public Sub ShoesPanelShowsTheShoes()
        Dim managers As ManagersForm = OpenManagers()
        Assert.Equal(4, Column(managers.DgvShoe, "Name").Count)

        managers.BtnShoeData.PerformClick()

        Assert.True(managers.PanelShoeData.Visible)
        Assert.Equal({"Air Runner", "Court Classic", "High Top", "Trail Boot"}, Column(managers.DgvShoe, "Name"))
    End Sub

    <Fact>
    Public Sub AddingAShoeStoresIt()
        Dim managers As ManagersForm = OpenManagers()
        managers.btnShoe.PerformClick()

        ' The stored row reads Sprint|Running|Puma|Blue|95|42.
        Assert.Equal({"Data inserted successfully!"}, InsertShoe(managers, "95"))

        Assert.Equal({"Sprint|Running|Puma|Blue|95|42"}, Query("SELECT [Name], [Type], Brand, Color, Price, [Size] FROM Shoetable WHERE [Name] = 'Sprint'"))
        ' Pressing the panel button again reloads the grid so it shows the new shoe.
        managers.BtnShoeData.PerformClick()
        Assert.Contains("Sprint", Column(managers.DgvShoe, "Name"))
    End Sub

    <Fact>
    Public Sub NonNumericPriceInsertsNothing()
        Dim managers As ManagersForm = OpenManagers()

        ' Exactly one message is expected; its wording isn't checked, only that no row was added.
        Assert.Single(InsertShoe(managers, "cheap"))

        Assert.Equal(4, Query("SELECT * FROM Shoetable").Count)
    End Sub

    <Fact>
    Public Sub DeletingTheSelectedShoeRemovesIt()
        Dim managers As ManagersForm = OpenManagers()
        managers.BtnShoeData.PerformClick()
        managers.DgvShoe.ClearSelection()
        ' Column skips the new row and keeps grid order, so its index of High Top is that shoe's
        ' row index.
        managers.DgvShoe.Rows(Column(managers.DgvShoe, "Name").IndexOf("High Top")).Selected = True
        managers.btnShoe.PerformClick()

        Assert.Equal({"Data deleted successfully!"}, Answer(AddressOf managers.btnDelete.PerformClick))

        Assert.Equal({"Air Runner", "Court Classic", "Trail Boot"}, Query("SELECT [Name] FROM Shoetable"))
    End Sub

    <Fact>
    Public Sub DeleteWithNoRowSelectedAsksForOne()
        Dim managers As ManagersForm = OpenManagers()
        managers.BtnShoeData.PerformClick()
        ' With nothing selected, delete must ask for a row and leave all four shoes.
        managers.DgvShoe.ClearSelection()
        managers.btnShoe.PerformClick()

        Assert.Equal({"Please select a row to delete."}, Answer(AddressOf managers.btnDelete.PerformClick))

        Assert.Equal(4, Query("SELECT * FROM Shoetable").Count)
    End Sub

    <Fact>
    Public Sub OrdersPanelShowsOrdersAndFollowsACustomersOrder()
        Dim managers As ManagersForm = OpenManagers()
        ' Mary's order is in place before the panel opens, so it is the grid's only row.
        Query("INSERT INTO OrderTable (Username, ItemName, [Type], Brand, Color, Price, [Size]) VALUES ('mary', 'Trail Boot', 'Hiking', 'Merrell', 'Brown', 140, 44)")
        managers.btnorderpnl.PerformClick()
        Assert.True(managers.pnlorder.Visible)
        Assert.Equal({"mary"}, Column(managers.DgvOrders, "Username"))

        ' The managers window stays open while john logs in and orders. His order then shows last
        ' in its grid without the panel being reopened.
        LogIn("john", "john123")
        Dim home As HomeForm = Open(Of HomeForm)()
        AddToCart(home, "Air Runner")
        Answer(AddressOf home.btnorder.PerformClick)

        Assert.Equal({"mary", "john"}, Column(managers.DgvOrders, "Username"))
        Assert.Equal("Air Runner", Column(managers.DgvOrders, "ItemName").Last())
    End Sub

    <Fact>
    Public Sub SearchingOrdersListsTheMatchingOnes()
        Dim managers As ManagersForm = OpenManagers()
        ' Both rows are inserted by one statement; only the Converse row should match the padded
        ' term.
        Query("INSERT INTO OrderTable (Username, ItemName, [Type], Brand, Color, Price, [Size]) VALUES ('mary', 'Trail Boot', 'Hiking', 'Merrell', 'Brown', 140, 44), ('john', 'High Top', 'Sneaker', 'Converse', 'Black', 55, 43)")
        managers.btnorderpnl.PerformClick()

        managers.txtSearchOrders.Text = " converse "
        managers.btnSearch.PerformClick()

        Assert.Equal({"High Top"}, Column(managers.DgvOrders, "ItemName"))
    End Sub

    <Fact>
    Public Sub RegisteredManagerCanLogIn()
        Dim managers As ManagersForm = OpenManagers()
        managers.btnregisterpnl.PerformClick()
        managers.txtmngreguser.Text = "kate"
        managers.txtmngregpass.Text = "kate123"

        ' The password is stored as the hash that the login window compares, so kate can log in
        ' afterwards.
        Assert.Equal({"Registration successful!"}, Answer(AddressOf managers.btnmngreg.PerformClick))

        managers.btnLogout.PerformClick()
        LogIn("kate", "kate123")
        Assert.True(Open(Of ManagersForm)().Visible)
    End Sub

    <Fact>
    Public Sub RegisteringAnExistingManagerIsRefused()
        Dim managers As ManagersForm = OpenManagers()
        managers.txtmngreguser.Text = "admin"
        managers.txtmngregpass.Text = "other"

        ' The message text is matched exactly, lower-case "manager" included.
        Assert.Equal({"manager already exists. Choose a different username."}, Answer(AddressOf managers.btnmngreg.PerformClick))

        ' The refused registration adds no second admin row.
        Assert.Equal({"admin"}, Query("SELECT Username FROM managerstable"))
    End Sub

    <Fact>
    Public Sub LogoutShowsTheLoginWindow()
        Dim managers As ManagersForm = OpenManagers()

        managers.btnLogout.PerformClick()

        ' Logout disposes the managers window rather than hiding it.
        Assert.True(managers.IsDisposed)
        Assert.True(Open(Of LoginForm)().Visible)
    End Sub
End Class
