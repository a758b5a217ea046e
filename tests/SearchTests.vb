Imports shoe_store

<Collection("Forms")>
Public Class SearchTests
    Inherits ShopTest

    <Fact>
    Public Sub SearchesThatMatchNothingListNoRows()
        LogIn("john", "john123")
        Dim home As HomeForm = Open(Of HomeForm)()
        ' No shoe matches "sandal", so the grid has no rows apart from its new-row placeholder.
        home.txtsearch.Text = "sandal"
        home.btnSearchOrders.PerformClick()
        Assert.Empty(Column(home.Dgvshoe, "Name"))

        ' The home window stays open; LogIn shows the hidden login window again to open the
        ' managers form.
        LogIn("admin", "admin123")
        Dim managers As ManagersForm = Open(Of ManagersForm)()
        managers.txtSearchOrders.Text = "sandal"
        managers.btnSearch.PerformClick()
        Assert.Empty(Column(managers.DgvOrders, "ItemName"))
    End Sub
End Class
