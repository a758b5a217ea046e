Imports shoe_store

''' <summary>
''' The tests share the program's default form instances and one database file, so every class in
''' the Forms collection runs one test at a time.
''' </summary>
<Collection("Forms")>
Public Class CustomerTests
    Inherits ShopTest

    ''' <summary>
    ''' Logging in as john opens exactly one HomeForm, which Open finds among the open forms.
    ''' </summary>
    Private Shared Function OpenHome() As HomeForm
        LogIn("john", "john123")
        Return Open(Of HomeForm)()
    End Function

    ''' <summary>
    ''' The two shoes cost 80 and 55, so an order placed this way totals 135. Returns the texts of
    ''' the message boxes the order click showed.
    ''' </summary>
    Private Shared Function PlaceOrder(home As HomeForm) As List(Of String)
        AddToCart(home, "Court Classic")
        AddToCart(home, "High Top")
        Return Answer(AddressOf home.btnorder.PerformClick)
    End Function

    <Fact>
    Public Sub ShoeListShowsEveryShoeOnOpening()
        Assert.Equal({"Air Runner", "Court Classic", "High Top", "Trail Boot"}, Column(OpenHome().Dgvshoe, "Name"))
    End Sub

    <Fact>
    Public Sub SearchListsMatchingShoesAndEmptySearchListsAll()
        Dim home As HomeForm = OpenHome()

        ' The padding and lower case test that the search trims the term and ignores case.
        home.txtsearch.Text = " nike "
        home.btnSearchOrders.PerformClick()
        Assert.Equal({"Air Runner"}, Column(home.Dgvshoe, "Name"))

        ' A search of only spaces counts as empty and brings back all four shoes.
        home.txtsearch.Text = "  "
        home.btnSearchOrders.PerformClick()
        Assert.Equal(4, Column(home.Dgvshoe, "Name").Count)
    End Sub

    <Fact>
    Public Sub AddingAShoeShowsItInTheCartWithTheTotal()
        Dim home As HomeForm = OpenHome()

        ' The add may raise its message more than once, so the test asks only that at least one
        ' box appeared and that each said the same.
        Dim told As List(Of String) = AddToCart(home, "Court Classic")

        Assert.NotEmpty(told)
        Assert.All(told, Sub(text) Assert.Equal("Added Court Classic to the cart.", text))
        Assert.Equal({"Court Classic"}, Column(home.DgvCart, "Name"))
        ' The label uses the current culture's currency format, so the expected text is built the
        ' same way.
        Assert.Equal(80D.ToString("C"), home.lbl_price.Text)
        ' The cart row carries the logged-in customer's username.
        Assert.Equal({"Court Classic|john"}, Query("SELECT [Name], Username FROM carttable"))
    End Sub

    <Fact>
    Public Sub CartTotalIsZeroWhenEmptyAndSumsTheCartWhenClicked()
        Dim home As HomeForm = OpenHome()
        ' An empty cart shows plain "0", not a currency amount.
        Assert.Equal("0", home.lbl_price.Text)

        AddToCart(home, "Court Classic")
        AddToCart(home, "High Top")
        ' 80 + 55 = 135.
        Assert.Equal(135D.ToString("C"), home.lbl_price.Text)

        ' Deleting straight in the database leaves the label stale until it is clicked. The click
        ' sums the cart again: 135 − 55 = 80. A label has no PerformClick, so Raise calls OnClick.
        Query("DELETE FROM carttable WHERE [Name] = 'High Top'")
        Raise(home.lbl_price, "OnClick", EventArgs.Empty)
        Assert.Equal(80D.ToString("C"), home.lbl_price.Text)
    End Sub

    <Fact>
    Public Sub PlacingAnOrderMovesTheCartIntoOrdersAndKeepsOtherCarts()
        Dim home As HomeForm = OpenHome()
        ' Mary's cart row checks that ordering moves only the logged-in customer's rows.
        Query("INSERT INTO carttable ([Name], [Type], Color, Brand, [Size], Price, Username) VALUES ('Trail Boot', 'Hiking', 'Brown', 'Merrell', '44', 140, 'mary')")

        Assert.Equal({"Your items have been ordered. Thank you!"}, PlaceOrder(home))

        ' Each cart item becomes one order row under john's name.
        Assert.Equal({"john|Court Classic|80", "john|High Top|55"}, Query("SELECT Username, ItemName, Price FROM OrderTable"))
        Assert.Equal({"mary"}, Query("SELECT Username FROM carttable"))
        Assert.Empty(Column(home.DgvCart, "Name"))
        Assert.Equal("0", home.lbl_price.Text)
    End Sub

    <Fact>
    Public Sub OrdersPanelListsOnlyThisCustomersOrdersWithTheirTotal()
        Dim home As HomeForm = OpenHome()
        ' Mary's order must not appear in john's list or total.
        Query("INSERT INTO OrderTable (Username, ItemName, [Type], Brand, Color, Price, [Size]) VALUES ('mary', 'Trail Boot', 'Hiking', 'Merrell', 'Brown', 140, 44)")
        PlaceOrder(home)

        home.btn_orderpanel.PerformClick()

        Assert.True(home.pnl_order.Visible)
        ' Lines are numbered from 1 and read name - type - brand - color - Size.
        Assert.Equal({"1. Court Classic - Casual - Adidas - White - Size: 41", "2. High Top - Sneaker - Converse - Black - Size: 43"}, home.ListBoxOrders.Items.Cast(Of String)())
        ' 80 + 55 = 135; mary's 140 is left out.
        Assert.Equal(135D.ToString("C"), home.lblOrderPrice.Text)
    End Sub

    <Fact>
    Public Sub CancellingDeletesOnlyThisCustomersOrders()
        Dim home As HomeForm = OpenHome()
        Query("INSERT INTO OrderTable (Username, ItemName, [Type], Brand, Color, Price, [Size]) VALUES ('mary', 'Trail Boot', 'Hiking', 'Merrell', 'Brown', 140, 44)")
        PlaceOrder(home)
        home.btn_orderpanel.PerformClick()

        Assert.Equal({"Orders canceled successfully."}, Answer(AddressOf home.btncancel.PerformClick))

        Assert.Empty(home.ListBoxOrders.Items)
        Assert.Equal({"mary"}, Query("SELECT Username FROM OrderTable"))
    End Sub

    <Fact>
    Public Sub LogoutShowsTheLoginWindowAndTheNextCustomerIsServed()
        Dim home As HomeForm = OpenHome()
        ' Mary's password is stored as the same hash that LoginForm compares against.
        Query($"INSERT INTO UsersTable (Username, [Password]) VALUES ('mary', '{ManagersForm.HashPassword("mary123")}')")

        home.btnlogout.PerformClick()

        ' Logout disposes the home window, so the next login opens a new HomeForm and Open finds
        ' only that one.
        Assert.True(home.IsDisposed)
        Assert.True(Open(Of LoginForm)().Visible)
        LogIn("mary", "mary123")
        Dim nextHome As HomeForm = Open(Of HomeForm)()
        ' The greeting and cart now follow mary, not the earlier customer.
        Assert.Equal("Welcome, mary!", nextHome.lblusername.Text)
        AddToCart(nextHome, "High Top")
        Assert.Equal({"mary"}, Query("SELECT Username FROM carttable"))
    End Sub

    <Fact>
    Public Sub FailingStatementShowsDatabaseError()
        Dim home As HomeForm = OpenHome()
        ' With Shoetable gone, the search's statement fails, and exactly one box reporting the
        ' error is expected.
        Query("DROP TABLE Shoetable")

        home.txtsearch.Text = "nike"
        Dim told As List(Of String) = Answer(AddressOf home.btnSearchOrders.PerformClick)

        Assert.StartsWith("Database Error: ", Assert.Single(told))
    End Sub
End Class
