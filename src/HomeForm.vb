' Serves as a shopper's home screen over an Access database reached through one shared
' OleDbConnection, with three panels for the shoe catalogue, the current user's cart and that
' user's placed orders. A grid button inserts a row into carttable. Placing an order copies that
' user's cart rows into OrderTable and empties the cart, and cancelling deletes their orders.
' Every cart and order query filters on CurrentUsername, which the Load handler copies from the
' login form, so it must be set before any data method runs. Some helpers open the connection only
' when it is closed and others open it unconditionally, and each closes it in Finally, so call
' order decides whether a nested call finds it open.
Imports System.Data.OleDb


Public Class HomeForm
    ''' <summary>
    ''' One connection is shared by every method; it is kept closed between operations, and each
    ''' method opens it and closes it in a Finally block.
    ''' </summary>
    Private con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\Users\ixlavio\source\repos\shoe store\Login shoe.accdb")


    ''' <summary>
    ''' Set once in HomeForm_Load; every carttable and OrderTable query uses it as the Username
    ''' filter.
    ''' </summary>
    Friend Property CurrentUsername As String


    ''' <summary>
    ''' Each of the three panel buttons shows one panel and hides the other two; only the order
    ''' panel button also reloads data.
    ''' </summary>
    Private Sub btnshoelist_Click(sender As Object, e As EventArgs) Handles btnshoelist.Click
        pnlcart.Visible = False
        pnlshoe.Visible = True
        pnl_order.Visible = False
    End Sub

    Private Sub btncart_Click(sender As Object, e As EventArgs) Handles btncart.Click
        pnlcart.Visible = True
        pnlshoe.Visible = False
        pnl_order.Visible = False
    End Sub

    Private Sub btn_orderpanel_Click(sender As Object, e As EventArgs) Handles btn_orderpanel.Click
        pnl_order.Visible = True
        pnlcart.Visible = False
        pnlshoe.Visible = False

        ' Orders are reloaded each time the panel opens, so rows added by placing an order or
        ' removed by cancelling appear here.
        LoadListOrders()
        UpdateTotalOrderPrice()
    End Sub


    Private Sub Dgvshoe_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dgvshoe.CellContentClick

        ' Only clicks in the btnAddToCart column count; RowIndex -1 is the header, and the new-row
        ' placeholder holds no shoe, so both are ignored.
        If e.ColumnIndex = Dgvshoe.Columns("btnAddToCart").Index AndAlso e.RowIndex >= 0 AndAlso Not Dgvshoe.Rows(e.RowIndex).IsNewRow Then
            Dim selectedRow As DataGridViewRow = Dgvshoe.Rows(e.RowIndex)


            Dim shoeName As String = selectedRow.Cells("NameDataGridViewTextBoxColumn").Value.ToString()
            Dim type As String = selectedRow.Cells("TypeDataGridViewTextBoxColumn").Value.ToString()
            Dim color As String = selectedRow.Cells("ColorDataGridViewTextBoxColumn").Value.ToString()
            Dim brand As String = selectedRow.Cells("BrandDataGridViewTextBoxColumn").Value.ToString()
            Dim size As String = selectedRow.Cells("SizeDataGridViewTextBoxColumn").Value.ToString()
            ' Price is converted to Decimal so it is passed to the database as a number, while
            ' every other field, Size included, stays text.
            Dim price As Decimal = Convert.ToDecimal(selectedRow.Cells("PriceDataGridViewTextBoxColumn").Value)


            AddToCart(shoeName, type, color, brand, size, price)


            MsgBox($"Added {shoeName} to the cart.")
        End If
    End Sub

    ''' <summary>
    ''' Inserts one cart row tagged with the current user, then refreshes the cart grid and its
    ''' total.
    ''' </summary>
    Private Sub AddToCart(shoeName As String, type As String, color As String, brand As String, size As String, price As Decimal)

        Try
            con.Open()


            Dim query As String = "INSERT INTO carttable ([Name], [Type], [Color], [Brand], [Size], [Price], [Username]) VALUES (@Name, @Type, @Color, @Brand, @Size, @Price, @Username)"
            Dim cmd As New OleDbCommand(query, con)


            ' OleDb binds parameters by position, not by name, so these AddWithValue calls must
            ' stay in the same order as the VALUES list.
            cmd.Parameters.AddWithValue("@Name", shoeName)
            cmd.Parameters.AddWithValue("@Type", type)
            cmd.Parameters.AddWithValue("@Color", color)
            cmd.Parameters.AddWithValue("@Brand", brand)
            cmd.Parameters.AddWithValue("@Size", size)
            cmd.Parameters.AddWithValue("@Price", price)
            cmd.Parameters.AddWithValue("@Username", CurrentUsername)

            cmd.ExecuteNonQuery()


            ' LoadCartData finds the connection open, reuses it and closes it in its Finally;
            ' UpdateTotalPrice then calls Open unconditionally, which works only because the
            ' connection is closed again by then.
            LoadCartData()
            UpdateTotalPrice()

            MsgBox($"Added {shoeName} to the cart.")

        Catch ex As OleDbException
            MsgBox($"Database Error: {ex.Message}")
        Catch ex As Exception
            MsgBox($"Error: {ex.Message}")
        Finally
            con.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Replaces the cart grid's source with a fresh DataTable of this user's carttable rows;
    ''' opening only when closed lets it run inside another method's open connection, but it closes
    ''' the connection on exit in either case.
    ''' </summary>
    Private Sub LoadCartData()
        Try
            If con.State = ConnectionState.Closed Then con.Open()
            Dim selectQuery As String = "SELECT * FROM carttable WHERE Username = @username"
            Dim da As New OleDbDataAdapter(selectQuery, con)
            da.SelectCommand.Parameters.AddWithValue("@username", CurrentUsername)
            Dim dt As New DataTable()
            da.Fill(dt)
            DgvCart.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If con.State = ConnectionState.Open Then con.Close()

        End Try

    End Sub
    Private Sub HomeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ShoetableTableAdapter7.Fill(Me.Login_shoeDataSet18.Shoetable)
        Me.ShoetableTableAdapter6.Fill(Me.Login_shoeDataSet17.Shoetable)
        Me.OrderTableTableAdapter.Fill(Me.Login_shoeDataSet15.OrderTable)
        ' CurrentUsername must be set before LoadCartData and UpdateTotalPrice run, since both
        ' filter on it; it is read from the text box of the login form's default instance.
        CurrentUsername = LoginForm.txtUsername.Text
        lblusername.Text = $"Welcome, {CurrentUsername}!"
        LoadCartData()
        UpdateTotalPrice()
    End Sub

    ''' <summary>
    ''' Rebuilds the order list box with one numbered line per OrderTable row of this user; a first
    ''' row with ItemName Runner and Size 9 becomes "1. Runner - type - brand - color - Size: 9".
    ''' </summary>
    Public Sub LoadListOrders()

        Try
            If con.State = ConnectionState.Closed Then con.Open()
            ' Clearing happens before the query, so if the query fails the list stays empty
            ' instead of showing old lines.
            ListBoxOrders.Items.Clear()


            Dim selectQuery As String = "SELECT * FROM OrderTable WHERE Username = @username"
            Dim da As New OleDbDataAdapter(selectQuery, con)
            da.SelectCommand.Parameters.AddWithValue("@username", CurrentUsername)


            Dim ds As New DataSet()
            da.Fill(ds, "UserOrders")


            ' The numbers are display positions, not stored keys, and restart at 1 on every
            ' reload.
            Dim itemNumber As Integer = 1
            For Each row As DataRow In ds.Tables("UserOrders").Rows
                Dim itemName As String = row("ItemName").ToString()
                Dim type As String = row("Type").ToString()
                Dim brand As String = row("Brand").ToString()
                Dim color As String = row("Color").ToString()
                Dim size As String = row("Size").ToString()


                ListBoxOrders.Items.Add($"{itemNumber}. {itemName} - {type} - {brand} - {color} - Size: {size}")
                itemNumber += 1
            Next


        Catch ex As Exception
            MsgBox($"Error loading orders: {ex.Message}")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    Private Sub lbl_price_Click(sender As Object, e As EventArgs) Handles lbl_price.Click
        UpdateTotalPrice()
    End Sub

    Private Sub UpdateTotalPrice()
        Try

            ' Open is called unconditionally, so the connection must already be closed; otherwise
            ' Open throws and the Catch shows the message.
            con.Open()

            ' Only this user's rows in carttable are totalled.
            Dim selectQuery As String = "SELECT SUM(Price) FROM carttable WHERE Username = @username"
            Dim cmd As New OleDbCommand(selectQuery, con)
            cmd.Parameters.AddWithValue("@username", CurrentUsername)


            Dim totalPrice As Object = cmd.ExecuteScalar()


            ' SUM over zero rows yields NULL, which ExecuteScalar returns as DBNull, so an empty
            ' cart shows "0"; rows priced 50 and 30 give 80, shown in the current culture's
            ' currency format.
            If totalPrice IsNot DBNull.Value Then
                lbl_price.Text = Convert.ToDecimal(totalPrice).ToString("C")
            Else
                lbl_price.Text = "0"
            End If

        Catch ex As Exception
            MsgBox($"Error updating total price: {ex.Message}")
        Finally
            con.Close()
        End Try

    End Sub


    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearchOrders.Click


        ' An empty or whitespace-only box leaves out the WHERE clause and reloads the whole
        ' Shoetable.
        Dim searchQuery As String = txtsearch.Text.Trim()
        Try
            con.Open()

            Dim selectQuery As String = "SELECT * FROM Shoetable"
            If Not String.IsNullOrEmpty(searchQuery) Then
                ' OleDb uses the positional ? markers, so the six parameters added below fill them
                ' in order and their names are ignored.
                selectQuery &= " WHERE [Name] LIKE ? OR [Type] LIKE ? OR [Color] LIKE ? OR [Brand] LIKE ? OR [Size] LIKE ? OR [Price] LIKE ?"
            End If
            Dim da As New OleDbDataAdapter(selectQuery, con)
            Dim dt As New DataTable()

            If Not String.IsNullOrEmpty(searchQuery) Then
                For i As Integer = 1 To 6
                    ' Each parameter wraps the text in % wildcards, so "red" becomes "%red%" and
                    ' matches anywhere in any of the six columns.
                    da.SelectCommand.Parameters.AddWithValue($"@p{i}", $"%{searchQuery}%")
                Next
            End If

            da.Fill(dt)
            Dgvshoe.DataSource = dt

        Catch ex As OleDbException
            MsgBox($"Database Error: {ex.Message}")
        Catch ex As Exception
            MsgBox($"Error: {ex.Message}")
        Finally
            con.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Copies each of this user's cart rows into OrderTable with one INSERT per row, then deletes
    ''' the cart rows, all on one open connection.
    ''' </summary>
    Private Sub btnorder_Click(sender As Object, e As EventArgs) Handles btnorder.Click


        Try
            con.Open()


            Dim cartQuery As String = "SELECT * FROM carttable WHERE Username = @username"
            Dim da As New OleDbDataAdapter(cartQuery, con)
            da.SelectCommand.Parameters.AddWithValue("@username", CurrentUsername)


            Dim ds As New DataSet()
            da.Fill(ds, "UserOrders")

            For Each row As DataRow In ds.Tables("UserOrders").Rows
                ' The cart's Name column is stored as ItemName in OrderTable; the other columns
                ' keep their names.
                Dim itemName As String = row("Name").ToString()
                Dim type As String = row("Type").ToString()
                Dim brand As String = row("Brand").ToString()
                Dim color As String = row("Color").ToString()
                Dim price As Decimal = Convert.ToDecimal(row("Price"))
                Dim size As String = row("Size").ToString()


                Dim orderQuery As String = "INSERT INTO OrderTable ([Username], [ItemName], [Type], [Brand], [Color], [Price], [Size]) VALUES (@username, @itemName, @itemType, @itemBrand, @itemColor, @itemPrice, @itemSize)"
                Dim orderCmd As New OleDbCommand(orderQuery, con)
                ' As with the cart insert, these parameters bind by position and must match the
                ' VALUES order.
                orderCmd.Parameters.AddWithValue("@username", CurrentUsername)
                orderCmd.Parameters.AddWithValue("@itemName", itemName)
                orderCmd.Parameters.AddWithValue("@itemType", type)
                orderCmd.Parameters.AddWithValue("@itemBrand", brand)
                orderCmd.Parameters.AddWithValue("@itemColor", color)
                orderCmd.Parameters.AddWithValue("@itemPrice", price)
                orderCmd.Parameters.AddWithValue("@itemSize", size)
                orderCmd.ExecuteNonQuery()
            Next


            Dim deleteCartQuery As String = "DELETE FROM carttable WHERE Username = @username"
            Dim deleteCmd As New OleDbCommand(deleteCartQuery, con)
            deleteCmd.Parameters.AddWithValue("@username", CurrentUsername)
            deleteCmd.ExecuteNonQuery()

            MsgBox("Your items have been ordered. Thank you!")


            ' When a ManagersForm is open, its LoadOrders is called so the new rows show there;
            ' when none is open nothing is refreshed.
            If Application.OpenForms.OfType(Of ManagersForm).Any() Then
                Dim openManagers As ManagersForm = Application.OpenForms.OfType(Of ManagersForm)().First()
                openManagers.LoadOrders()
            End If

        Catch ex As Exception
            MsgBox($"Error placing order: {ex.Message}")
        Finally
            con.Close()
        End Try

        ' These run after Finally has closed the connection, so the cart grid and total are
        ' refreshed whether or not the order went through.
        LoadCartData()
        UpdateTotalPrice()
        ' ClearCart deletes only this user's carttable rows, as the delete above does.
        ClearCart()

    End Sub
    ''' <summary>
    ''' Deletes this user's carttable rows; it opens only when closed and closes on exit, like
    ''' LoadCartData.
    ''' </summary>
    Private Sub ClearCart()
        Try
            If con.State = ConnectionState.Closed Then con.Open()
            Dim deleteQuery As String = "DELETE FROM carttable WHERE Username = @username"
            Dim cmd As New OleDbCommand(deleteQuery, con)
            cmd.Parameters.AddWithValue("@username", CurrentUsername)
            cmd.ExecuteNonQuery()

        Catch ex As OleDbException
            MsgBox($"Database Error: {ex.Message}")
        Catch ex As Exception
            MsgBox($"Error: {ex.Message}")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try

    End Sub

    Private Sub btnLogout_Click(sender As Object, e As EventArgs) Handles btnlogout.Click
        ' The form closes first, then the login form's default instance is shown again so another
        ' user can sign in.
        Me.Close()
        LoginForm.Show()
    End Sub


    Private Sub btncancel_Click(sender As Object, e As EventArgs) Handles btncancel.Click
        Try

            con.Open()

            'SQL query to delete all items from the OrderTable for the current user
            Dim cancelQuery As String = "DELETE FROM OrderTable WHERE Username = @username"
            Dim cmd As New OleDbCommand(cancelQuery, con)
            cmd.Parameters.AddWithValue("@username", CurrentUsername)
            ' Removes every OrderTable row for the current user, not just the last order.
            cmd.ExecuteNonQuery()


            ' LoadListOrders reuses the open connection and closes it in its Finally, so the Close
            ' below acts on an already closed connection, which OleDbConnection.Close allows.
            LoadListOrders()

            MsgBox("Orders canceled successfully.")

        Catch ex As Exception
            MsgBox($"Error canceling orders: {ex.Message}")
        Finally
            con.Close()
        End Try


        ' This runs after the connection is closed, so the list and its total are rebuilt even if
        ' the delete failed.
        LoadListOrders()
        UpdateTotalOrderPrice()


    End Sub
    ''' <summary>
    ''' Sums this user's OrderTable prices into lblOrderPrice the same way UpdateTotalPrice does for
    ''' the cart, showing "0" when there are no orders.
    ''' </summary>
    Private Sub UpdateTotalOrderPrice()
        Try
            ' Open is unconditional here, so both callers run this only after the connection has
            ' been closed.
            con.Open()


            Dim selectQuery As String = "SELECT SUM(Price) FROM OrderTable WHERE Username = @username"
            Dim cmd As New OleDbCommand(selectQuery, con)
            cmd.Parameters.AddWithValue("@username", CurrentUsername)


            Dim totalPrice As Object = cmd.ExecuteScalar()


            If totalPrice IsNot DBNull.Value Then
                lblOrderPrice.Text = Convert.ToDecimal(totalPrice).ToString("C")
            Else
                lblOrderPrice.Text = "0"
            End If

        Catch ex As Exception
            MsgBox($"Error updating total order price: {ex.Message}")
        Finally
            con.Close()
        End Try
    End Sub


End Class
