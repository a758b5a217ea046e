' Back-office form for a shoe store's Access database, read and written through OLE DB. Five
' buttons each show one of five panels and hide the other four, and the user, shoe and order
' panels reload their grid from the database when shown. Each handler that uses the shared
' connection opens it, runs a query or parameterized command, shows the outcome or any exception
' in a message box, and closes it in Finally. A handler therefore expects the connection to be
' closed when it starts. New manager passwords are stored as SHA-256 hex digests built by
' HashPassword.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Text

Public Class ManagersForm
    ''' <summary>
    ''' Shared by every database handler on this form. Each handler opens and closes it within a
    ''' single call, because OleDbConnection.Open throws if the connection is already open.
    ''' </summary>
    Private con As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=C:\Users\ixlavio\source\repos\shoe store\Login shoe.accdb")

    Friend Property CurrentUsername As String

    ''' <summary>
    ''' Shows only the tools panel. Unlike the data buttons, it loads nothing.
    ''' </summary>
    Private Sub btnShoe_Click(sender As Object, e As EventArgs) Handles btnShoe.Click
        PanelUserData.Visible = False
        PanelShoeData.Visible = False
        PanelExistingTools.Visible = True
        pnlorder.Visible = False
        pnlregister.Visible = False
    End Sub

    ''' <summary>
    ''' The panel is made visible before LoadUserData runs, so if the query fails the panel still
    ''' shows, along with its earlier grid contents.
    ''' </summary>
    Private Sub btnUserData_Click(sender As Object, e As EventArgs) Handles BtnUserData.Click
        PanelUserData.Visible = True
        PanelShoeData.Visible = False
        PanelExistingTools.Visible = False
        pnlorder.Visible = False
        pnlregister.Visible = False
        LoadUserData()

    End Sub

    Private Sub btnShoeData_Click(sender As Object, e As EventArgs) Handles BtnShoeData.Click
        PanelShoeData.Visible = True
        PanelUserData.Visible = False
        PanelExistingTools.Visible = False
        pnlorder.Visible = False
        pnlregister.Visible = False
        LoadShoeData()

    End Sub

    Private Sub btnorderpnl_Click(sender As Object, e As EventArgs) Handles btnorderpnl.Click
        pnlorder.Visible = True
        PanelShoeData.Visible = False
        PanelUserData.Visible = False
        PanelExistingTools.Visible = False
        pnlregister.Visible = False
        LoadOrders()

    End Sub

    ''' <summary>
    ''' The register panel needs no data, so nothing is loaded. Registration itself happens in
    ''' btnmngreg_Click.
    ''' </summary>
    Private Sub btnregisterpnl_Click(sender As Object, e As EventArgs) Handles btnregisterpnl.Click
        pnlregister.Visible = True
        PanelUserData.Visible = False
        PanelShoeData.Visible = False
        PanelExistingTools.Visible = False
        pnlorder.Visible = False
    End Sub

    Private Sub ManagersForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the typed order table through its generated adapter, separately from the shared
        ' connection.
        Me.OrderTableTableAdapter1.Fill(Me.Login_shoeDataSet16.OrderTable)
        Try
            ' Construct the image file path on the desktop
            Dim imagePath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), "images", "logo.png")

            ' Check if the image file exists
            If IO.File.Exists(imagePath) Then
                ' Load the image into PictureBox1
                ' A Bitmap made from a path keeps that file open for as long as the image is in
                ' use.
                PictureBox1.Image = New Bitmap(imagePath)
                ' These settings force the logo into a 50 by 50 box and keep it out of the tab
                ' order. They are applied only when the file exists.
                PictureBox1.Name = "PictureBox1"
                PictureBox1.Size = New Size(50, 50)
                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                PictureBox1.TabIndex = 88
                PictureBox1.TabStop = False
            Else
                ' A missing logo is reported but does not stop the form from loading. The panel
                ' setup and the data load below still run.
                MsgBox("Image file not found ")
            End If
        Catch ex As Exception
            MsgBox("Failed to load image: " & ex.Message)
        End Try
        PanelShoeData.Visible = False
        PanelUserData.Visible = False
        ' Set initial visibility of panels
        PanelExistingTools.Visible = True

        ' Load default data
        LoadDefaultData()
    End Sub

    ''' <summary>
    ''' Fills the typed shoe and user tables through their generated adapters, not through the
    ''' shared connection.
    ''' </summary>
    Private Sub LoadDefaultData()
        Me.ShoetableTableAdapter.Fill(Me.Login_shoeDataSet.Shoetable)
        Me.UsersTableTableAdapter.Fill(Me.Login_shoeDataSet1.UsersTable)
    End Sub

    Private Sub LoadUserData()
        Try
            con.Open()
            Dim query As String = "SELECT * FROM UsersTable"
            Dim adapter As New OleDbDataAdapter(query, con)
            Dim data As New DataSet
            ' A new DataSet is filled on every call, so the grid is rebound to fresh rows each
            ' time the panel is shown.
            adapter.Fill(data, "Users")
            DgvUsers.DataSource = data.Tables("Users")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub LoadShoeData()
        Try
            con.Open()
            Dim query As String = "SELECT * FROM Shoetable"
            Dim adapter As New OleDbDataAdapter(query, con)
            Dim data As New DataSet
            adapter.Fill(data, "Shoes")
            DgvShoe.DataSource = data.Tables("Shoes")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Public Sub LoadOrders()
        Try
            con.Open()

            Dim query As String = "SELECT * FROM OrderTable"
            Dim adapter As New OleDbDataAdapter(query, con)
            Dim data As New DataSet
            adapter.Fill(data, "Orders")

            ' Clear existing data source (if any) and refresh DataGridView
            DgvOrders.DataSource = Nothing
            ' Clearing Rows only succeeds once the grid is unbound, so DataSource is set to
            ' Nothing first.
            DgvOrders.Rows.Clear()

            ' Set the DataGridView's data source to the loaded data
            DgvOrders.DataSource = data.Tables("Orders")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click

        Try
            con.Open()

            ' Ensure the data type matches the Access table definition
            Dim query As String = "INSERT INTO Shoetable ([Name], [Type], [Brand], [Color], [Price], [Size]) VALUES (@Name, @Type, @Brand, @Color, @Price, @Size)"
            Dim command As New OleDbCommand(query, con)

            ' Parameters for the insert query
            command.Parameters.AddWithValue("@Name", txtshoe.Text)
            command.Parameters.AddWithValue("@Type", txtType.Text)
            command.Parameters.AddWithValue("@Brand", txtBrand.Text)
            command.Parameters.AddWithValue("@Color", txtColor.Text)
            ' Convert.ToDecimal throws on text that is not a number, such as "abc". That lands in
            ' the Catch before ExecuteNonQuery, so no row is inserted.
            command.Parameters.AddWithValue("@Price", Convert.ToDecimal(txtPrice.Text))
            command.Parameters.AddWithValue("@Size", Convert.ToDecimal(txtSize.Text))

            ' Execute the insert command
            command.ExecuteNonQuery()
            MsgBox("Data inserted successfully!")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub


    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' Only the first selected row is deleted, even if several are selected.
        If DgvShoe.SelectedRows.Count > 0 Then
            Try
                con.Open()
                Dim selectedRow As DataGridViewRow = DgvShoe.SelectedRows(0)
                ' The key is read from the grid cell in the column named by
                ' IDDataGridViewTextBoxColumn, then matched against the ID field.
                Dim productId As Integer = Convert.ToInt32(selectedRow.Cells(IDDataGridViewTextBoxColumn.Name).Value)
                Dim query As String = "DELETE FROM Shoetable WHERE ID = @ID"
                Dim command As New OleDbCommand(query, con)
                command.Parameters.AddWithValue("@ID", productId)
                command.ExecuteNonQuery()
                MsgBox("Data deleted successfully!")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                con.Close()
            End Try
        Else
            MsgBox("Please select a row to delete.")
        End If
    End Sub

    Private Sub btnLogout_Click(sender As Object, e As EventArgs) Handles btnLogout.Click
        ' Closing first and then showing LoginForm hands control back to the login screen.
        Me.Close()
        LoginForm.Show()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Trimming means input of only spaces counts as empty, and every order is returned.
        Dim searchTerm As String = txtSearchOrders.Text.Trim()

        Try
            con.Open()
            ' Constructing the SQL query with parameters
            Dim query As String = "SELECT * FROM OrderTable"
            If Not String.IsNullOrEmpty(searchTerm) Then
                ' OLE DB binds ? placeholders by position, so the seven placeholders here need
                ' seven parameters added in the same order.
                query &= " WHERE [Username] LIKE ? OR [ItemName] LIKE ? OR [Type] LIKE ? OR [Brand] LIKE ? OR [Color] LIKE ? OR [Price] LIKE ? OR [Size] LIKE ?"
            End If

            Dim adapter As New OleDbDataAdapter(query, con)
            Dim dt As New DataTable()

            ' Adding parameters to prevent SQL injection
            If Not String.IsNullOrEmpty(searchTerm) Then
                ' Each placeholder gets the same pattern. For input "red" every parameter is
                ' "%red%", so a row matches if any of the seven fields contains "red".
                For i As Integer = 1 To 7
                    adapter.SelectCommand.Parameters.AddWithValue($"@p{i}", $"%{searchTerm}%")
                Next
            End If

            ' With no search term, no parameters are added and the plain SELECT returns all
            ' orders.
            adapter.Fill(dt)
            DgvOrders.DataSource = dt
        Catch ex As OleDbException
            MsgBox($"Database Error: {ex.Message}")
        Catch ex As Exception
            MsgBox($"Error: {ex.Message}")
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns the UTF-8 bytes of the password into a SHA-256 digest. Each of the 32 bytes is written
    ''' as two lowercase hex digits, for example 10 becomes "0a", giving a 64-character string. The
    ''' same input always gives the same string.
    ''' </summary>
    Friend Shared Function HashPassword(password As String) As String
        Using sha256 As SHA256 = SHA256.Create()
            Dim bytes As Byte() = sha256.ComputeHash(Encoding.UTF8.GetBytes(password))
            Dim builder As New StringBuilder()
            For Each b As Byte In bytes
                builder.Append(b.ToString("x2"))
            Next
            Return builder.ToString()
        End Using
    End Function
    Private Sub btnmngreg_Click(sender As Object, e As EventArgs) Handles btnmngreg.Click
        Dim username As String = txtmngreguser.Text
        ' The password is hashed before the connection opens, so only the digest ever reaches the
        ' database.
        Dim hashedPassword As String = HashPassword(txtmngregpass.Text)

        Try
            con.Open()

            Dim checkUserQuery As New OleDbCommand("SELECT COUNT(*) FROM  managerstable WHERE Username = @username", con)
            checkUserQuery.Parameters.AddWithValue("@username", username)
            ' ExecuteScalar returns the single COUNT value. Any count above zero means the
            ' username is already taken.
            Dim userCount As Integer = Convert.ToInt32(checkUserQuery.ExecuteScalar())

            If userCount > 0 Then
                MsgBox("manager already exists. Choose a different username.")
            Else
                ' The username and hash are only inserted when the count was zero. Both commands
                ' run on the same open connection.
                Dim insertUserQuery As New OleDbCommand("INSERT INTO managerstable ([Username], [Password]) VALUES (@username, @password)", con)
                insertUserQuery.Parameters.AddWithValue("@username", username)
                insertUserQuery.Parameters.AddWithValue("@password", hashedPassword)
                insertUserQuery.ExecuteNonQuery()

                MsgBox("Registration successful!")

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
End Class
