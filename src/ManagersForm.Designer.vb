<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManagersForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManagersForm))
        Me.btnShoe = New System.Windows.Forms.Button()
        Me.btnLogout = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtshoe = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBrand = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtColor = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.Label()
        Me.txtSize = New System.Windows.Forms.TextBox()
        Me.PanelExistingTools = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelShoeData = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DgvShoe = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShoetableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet = New Login_shoeDataSet()
        Me.PanelUserData = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DgvUsers = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PasswordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsersTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet1 = New Login_shoeDataSet1()
        Me.ShoetableTableAdapter = New shoe_store.Login_shoeDataSetTableAdapters.ShoetableTableAdapter()
        Me.BtnShoeData = New System.Windows.Forms.Button()
        Me.BtnUserData = New System.Windows.Forms.Button()
        Me.UsersTableTableAdapter = New shoe_store.Login_shoeDataSet1TableAdapters.UsersTableTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnorderpnl = New System.Windows.Forms.Button()
        Me.OrderTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet13 = New Login_shoeDataSet13()
        Me.OrderTableTableAdapter = New shoe_store.Login_shoeDataSet13TableAdapters.OrderTableTableAdapter()
        Me.Login_shoeDataSet14 = New Login_shoeDataSet14()
        Me.pnlorder = New System.Windows.Forms.Panel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearchOrders = New System.Windows.Forms.TextBox()
        Me.picsearch = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DgvOrders = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrandDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderTableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet16 = New Login_shoeDataSet16()
        Me.OrderTableTableAdapter1 = New shoe_store.Login_shoeDataSet16TableAdapters.OrderTableTableAdapter()
        Me.pnlregister = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtmngreguser = New System.Windows.Forms.TextBox()
        Me.txtmngregpass = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnmngreg = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnregisterpnl = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PanelExistingTools.SuspendLayout()
        Me.PanelShoeData.SuspendLayout()
        CType(Me.DgvShoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelUserData.SuspendLayout()
        CType(Me.DgvUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsersTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlorder.SuspendLayout()
        CType(Me.picsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderTableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlregister.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnShoe
        '
        Me.btnShoe.Location = New System.Drawing.Point(17, 400)
        Me.btnShoe.Name = "btnShoe"
        Me.btnShoe.Size = New System.Drawing.Size(120, 44)
        Me.btnShoe.TabIndex = 0
        Me.btnShoe.Text = "Add Shoe"
        Me.btnShoe.UseVisualStyleBackColor = True
        '
        'btnLogout
        '
        Me.btnLogout.Location = New System.Drawing.Point(17, 544)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(120, 47)
        Me.btnLogout.TabIndex = 1
        Me.btnLogout.Text = "Log Out"
        Me.btnLogout.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(150, 280)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(110, 46)
        Me.btnInsert.TabIndex = 2
        Me.btnInsert.Text = "Insert"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(474, 270)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(130, 46)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtshoe
        '
        Me.txtshoe.Location = New System.Drawing.Point(150, 71)
        Me.txtshoe.Name = "txtshoe"
        Me.txtshoe.Size = New System.Drawing.Size(112, 26)
        Me.txtshoe.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Type"
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(150, 130)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(112, 26)
        Me.txtType.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(39, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Brand"
        '
        'txtBrand
        '
        Me.txtBrand.Location = New System.Drawing.Point(150, 205)
        Me.txtBrand.Name = "txtBrand"
        Me.txtBrand.Size = New System.Drawing.Size(112, 26)
        Me.txtBrand.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(424, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Color"
        '
        'txtColor
        '
        Me.txtColor.Location = New System.Drawing.Point(536, 64)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Size = New System.Drawing.Size(112, 26)
        Me.txtColor.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(424, 126)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 20)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Price"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(536, 120)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(112, 26)
        Me.txtPrice.TabIndex = 12
        '
        'txtName
        '
        Me.txtName.AutoSize = True
        Me.txtName.Location = New System.Drawing.Point(424, 198)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(40, 20)
        Me.txtName.TabIndex = 15
        Me.txtName.Text = "Size"
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(536, 198)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(112, 26)
        Me.txtSize.TabIndex = 14
        '
        'PanelExistingTools
        '
        Me.PanelExistingTools.BackColor = System.Drawing.Color.White
        Me.PanelExistingTools.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelExistingTools.Controls.Add(Me.Label7)
        Me.PanelExistingTools.Controls.Add(Me.btnDelete)
        Me.PanelExistingTools.Controls.Add(Me.btnInsert)
        Me.PanelExistingTools.Controls.Add(Me.txtName)
        Me.PanelExistingTools.Controls.Add(Me.txtshoe)
        Me.PanelExistingTools.Controls.Add(Me.txtSize)
        Me.PanelExistingTools.Controls.Add(Me.Label1)
        Me.PanelExistingTools.Controls.Add(Me.Label5)
        Me.PanelExistingTools.Controls.Add(Me.txtType)
        Me.PanelExistingTools.Controls.Add(Me.txtPrice)
        Me.PanelExistingTools.Controls.Add(Me.Label2)
        Me.PanelExistingTools.Controls.Add(Me.Label4)
        Me.PanelExistingTools.Controls.Add(Me.txtBrand)
        Me.PanelExistingTools.Controls.Add(Me.txtColor)
        Me.PanelExistingTools.Controls.Add(Me.Label3)
        Me.PanelExistingTools.Location = New System.Drawing.Point(337, 134)
        Me.PanelExistingTools.Name = "PanelExistingTools"
        Me.PanelExistingTools.Size = New System.Drawing.Size(769, 358)
        Me.PanelExistingTools.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(58, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Shoe Register"
        '
        'PanelShoeData
        '
        Me.PanelShoeData.BackColor = System.Drawing.Color.White
        Me.PanelShoeData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelShoeData.Controls.Add(Me.Label8)
        Me.PanelShoeData.Controls.Add(Me.DgvShoe)
        Me.PanelShoeData.Location = New System.Drawing.Point(214, 61)
        Me.PanelShoeData.Name = "PanelShoeData"
        Me.PanelShoeData.Size = New System.Drawing.Size(991, 494)
        Me.PanelShoeData.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 20)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Shoe Data"
        '
        'DgvShoe
        '
        Me.DgvShoe.AutoGenerateColumns = False
        Me.DgvShoe.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvShoe.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DgvShoe.BackgroundColor = System.Drawing.Color.White
        Me.DgvShoe.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvShoe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.BrandDataGridViewTextBoxColumn, Me.ColorDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.SizeDataGridViewTextBoxColumn})
        Me.DgvShoe.DataSource = Me.ShoetableBindingSource
        Me.DgvShoe.Location = New System.Drawing.Point(-2, 39)
        Me.DgvShoe.Name = "DgvShoe"
        Me.DgvShoe.RowHeadersWidth = 62
        Me.DgvShoe.RowTemplate.Height = 28
        Me.DgvShoe.Size = New System.Drawing.Size(961, 447)
        Me.DgvShoe.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'BrandDataGridViewTextBoxColumn
        '
        Me.BrandDataGridViewTextBoxColumn.DataPropertyName = "Brand"
        Me.BrandDataGridViewTextBoxColumn.HeaderText = "Brand"
        Me.BrandDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.BrandDataGridViewTextBoxColumn.Name = "BrandDataGridViewTextBoxColumn"
        '
        'ColorDataGridViewTextBoxColumn
        '
        Me.ColorDataGridViewTextBoxColumn.DataPropertyName = "Color"
        Me.ColorDataGridViewTextBoxColumn.HeaderText = "Color"
        Me.ColorDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ColorDataGridViewTextBoxColumn.Name = "ColorDataGridViewTextBoxColumn"
        '
        'PriceDataGridViewTextBoxColumn
        '
        Me.PriceDataGridViewTextBoxColumn.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn.HeaderText = "Price"
        Me.PriceDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.PriceDataGridViewTextBoxColumn.Name = "PriceDataGridViewTextBoxColumn"
        '
        'SizeDataGridViewTextBoxColumn
        '
        Me.SizeDataGridViewTextBoxColumn.DataPropertyName = "Size"
        Me.SizeDataGridViewTextBoxColumn.HeaderText = "Size"
        Me.SizeDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.SizeDataGridViewTextBoxColumn.Name = "SizeDataGridViewTextBoxColumn"
        '
        'ShoetableBindingSource
        '
        Me.ShoetableBindingSource.DataMember = "Shoetable"
        Me.ShoetableBindingSource.DataSource = Me.Login_shoeDataSet
        '
        'Login_shoeDataSet
        '
        Me.Login_shoeDataSet.DataSetName = "Login_shoeDataSet"
        Me.Login_shoeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PanelUserData
        '
        Me.PanelUserData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelUserData.Controls.Add(Me.Label6)
        Me.PanelUserData.Controls.Add(Me.DgvUsers)
        Me.PanelUserData.Location = New System.Drawing.Point(232, 91)
        Me.PanelUserData.Name = "PanelUserData"
        Me.PanelUserData.Size = New System.Drawing.Size(919, 446)
        Me.PanelUserData.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 20)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "User Data"
        '
        'DgvUsers
        '
        Me.DgvUsers.AutoGenerateColumns = False
        Me.DgvUsers.BackgroundColor = System.Drawing.Color.White
        Me.DgvUsers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.UsernameDataGridViewTextBoxColumn, Me.PasswordDataGridViewTextBoxColumn})
        Me.DgvUsers.DataSource = Me.UsersTableBindingSource
        Me.DgvUsers.Location = New System.Drawing.Point(3, 31)
        Me.DgvUsers.Name = "DgvUsers"
        Me.DgvUsers.RowHeadersWidth = 62
        Me.DgvUsers.RowTemplate.Height = 28
        Me.DgvUsers.Size = New System.Drawing.Size(869, 412)
        Me.DgvUsers.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.Width = 150
        '
        'UsernameDataGridViewTextBoxColumn
        '
        Me.UsernameDataGridViewTextBoxColumn.DataPropertyName = "Username"
        Me.UsernameDataGridViewTextBoxColumn.HeaderText = "Username"
        Me.UsernameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.UsernameDataGridViewTextBoxColumn.Name = "UsernameDataGridViewTextBoxColumn"
        Me.UsernameDataGridViewTextBoxColumn.Width = 150
        '
        'PasswordDataGridViewTextBoxColumn
        '
        Me.PasswordDataGridViewTextBoxColumn.DataPropertyName = "Password"
        Me.PasswordDataGridViewTextBoxColumn.HeaderText = "Password"
        Me.PasswordDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.PasswordDataGridViewTextBoxColumn.Name = "PasswordDataGridViewTextBoxColumn"
        Me.PasswordDataGridViewTextBoxColumn.Width = 150
        '
        'UsersTableBindingSource
        '
        Me.UsersTableBindingSource.DataMember = "UsersTable"
        Me.UsersTableBindingSource.DataSource = Me.Login_shoeDataSet1
        '
        'Login_shoeDataSet1
        '
        Me.Login_shoeDataSet1.DataSetName = "Login_shoeDataSet1"
        Me.Login_shoeDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableTableAdapter
        '
        Me.ShoetableTableAdapter.ClearBeforeFill = True
        '
        'BtnShoeData
        '
        Me.BtnShoeData.Location = New System.Drawing.Point(14, 337)
        Me.BtnShoeData.Name = "BtnShoeData"
        Me.BtnShoeData.Size = New System.Drawing.Size(123, 52)
        Me.BtnShoeData.TabIndex = 18
        Me.BtnShoeData.Text = "Shoe Data"
        Me.BtnShoeData.UseVisualStyleBackColor = True
        '
        'BtnUserData
        '
        Me.BtnUserData.Location = New System.Drawing.Point(14, 277)
        Me.BtnUserData.Name = "BtnUserData"
        Me.BtnUserData.Size = New System.Drawing.Size(123, 52)
        Me.BtnUserData.TabIndex = 19
        Me.BtnUserData.Text = "User Data"
        Me.BtnUserData.UseVisualStyleBackColor = True
        '
        'UsersTableTableAdapter
        '
        Me.UsersTableTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(11, 46)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(159, 147)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'btnorderpnl
        '
        Me.btnorderpnl.Location = New System.Drawing.Point(14, 221)
        Me.btnorderpnl.Name = "btnorderpnl"
        Me.btnorderpnl.Size = New System.Drawing.Size(123, 43)
        Me.btnorderpnl.TabIndex = 22
        Me.btnorderpnl.Text = "Orders"
        Me.btnorderpnl.UseVisualStyleBackColor = True
        '
        'OrderTableBindingSource
        '
        Me.OrderTableBindingSource.DataMember = "OrderTable"
        Me.OrderTableBindingSource.DataSource = Me.Login_shoeDataSet13
        '
        'Login_shoeDataSet13
        '
        Me.Login_shoeDataSet13.DataSetName = "Login_shoeDataSet13"
        Me.Login_shoeDataSet13.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderTableTableAdapter
        '
        Me.OrderTableTableAdapter.ClearBeforeFill = True
        '
        'Login_shoeDataSet14
        '
        Me.Login_shoeDataSet14.DataSetName = "Login_shoeDataSet14"
        Me.Login_shoeDataSet14.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlorder
        '
        Me.pnlorder.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlorder.Controls.Add(Me.btnSearch)
        Me.pnlorder.Controls.Add(Me.txtSearchOrders)
        Me.pnlorder.Controls.Add(Me.picsearch)
        Me.pnlorder.Controls.Add(Me.Label9)
        Me.pnlorder.Controls.Add(Me.DgvOrders)
        Me.pnlorder.Location = New System.Drawing.Point(202, 36)
        Me.pnlorder.Name = "pnlorder"
        Me.pnlorder.Size = New System.Drawing.Size(1024, 580)
        Me.pnlorder.TabIndex = 23
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(432, 10)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(81, 38)
        Me.btnSearch.TabIndex = 5
        Me.btnSearch.Text = "search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtSearchOrders
        '
        Me.txtSearchOrders.Location = New System.Drawing.Point(188, 16)
        Me.txtSearchOrders.Name = "txtSearchOrders"
        Me.txtSearchOrders.Size = New System.Drawing.Size(238, 26)
        Me.txtSearchOrders.TabIndex = 4
        '
        'picsearch
        '
        Me.picsearch.BackgroundImage = CType(resources.GetObject("picsearch.BackgroundImage"), System.Drawing.Image)
        Me.picsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picsearch.Location = New System.Drawing.Point(153, 18)
        Me.picsearch.Name = "picsearch"
        Me.picsearch.Size = New System.Drawing.Size(29, 26)
        Me.picsearch.TabIndex = 3
        Me.picsearch.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 20)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "User's Orders"
        '
        'DgvOrders
        '
        Me.DgvOrders.AutoGenerateColumns = False
        Me.DgvOrders.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvOrders.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DgvOrders.BackgroundColor = System.Drawing.Color.White
        Me.DgvOrders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvOrders.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.UsernameDataGridViewTextBoxColumn1, Me.ItemNameDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn1, Me.BrandDataGridViewTextBoxColumn1, Me.ColorDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn1, Me.SizeDataGridViewTextBoxColumn1})
        Me.DgvOrders.DataSource = Me.OrderTableBindingSource1
        Me.DgvOrders.GridColor = System.Drawing.SystemColors.AppWorkspace
        Me.DgvOrders.Location = New System.Drawing.Point(10, 50)
        Me.DgvOrders.Name = "DgvOrders"
        Me.DgvOrders.RowHeadersWidth = 62
        Me.DgvOrders.RowTemplate.Height = 28
        Me.DgvOrders.Size = New System.Drawing.Size(988, 516)
        Me.DgvOrders.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.MinimumWidth = 8
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        '
        'UsernameDataGridViewTextBoxColumn1
        '
        Me.UsernameDataGridViewTextBoxColumn1.DataPropertyName = "Username"
        Me.UsernameDataGridViewTextBoxColumn1.HeaderText = "Username"
        Me.UsernameDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.UsernameDataGridViewTextBoxColumn1.Name = "UsernameDataGridViewTextBoxColumn1"
        '
        'ItemNameDataGridViewTextBoxColumn
        '
        Me.ItemNameDataGridViewTextBoxColumn.DataPropertyName = "ItemName"
        Me.ItemNameDataGridViewTextBoxColumn.HeaderText = "ItemName"
        Me.ItemNameDataGridViewTextBoxColumn.MinimumWidth = 8
        Me.ItemNameDataGridViewTextBoxColumn.Name = "ItemNameDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn1
        '
        Me.TypeDataGridViewTextBoxColumn1.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.TypeDataGridViewTextBoxColumn1.Name = "TypeDataGridViewTextBoxColumn1"
        '
        'BrandDataGridViewTextBoxColumn1
        '
        Me.BrandDataGridViewTextBoxColumn1.DataPropertyName = "Brand"
        Me.BrandDataGridViewTextBoxColumn1.HeaderText = "Brand"
        Me.BrandDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.BrandDataGridViewTextBoxColumn1.Name = "BrandDataGridViewTextBoxColumn1"
        '
        'ColorDataGridViewTextBoxColumn1
        '
        Me.ColorDataGridViewTextBoxColumn1.DataPropertyName = "Color"
        Me.ColorDataGridViewTextBoxColumn1.HeaderText = "Color"
        Me.ColorDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.ColorDataGridViewTextBoxColumn1.Name = "ColorDataGridViewTextBoxColumn1"
        '
        'PriceDataGridViewTextBoxColumn1
        '
        Me.PriceDataGridViewTextBoxColumn1.DataPropertyName = "Price"
        Me.PriceDataGridViewTextBoxColumn1.HeaderText = "Price"
        Me.PriceDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.PriceDataGridViewTextBoxColumn1.Name = "PriceDataGridViewTextBoxColumn1"
        '
        'SizeDataGridViewTextBoxColumn1
        '
        Me.SizeDataGridViewTextBoxColumn1.DataPropertyName = "Size"
        Me.SizeDataGridViewTextBoxColumn1.HeaderText = "Size"
        Me.SizeDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.SizeDataGridViewTextBoxColumn1.Name = "SizeDataGridViewTextBoxColumn1"
        '
        'OrderTableBindingSource1
        '
        Me.OrderTableBindingSource1.DataMember = "OrderTable"
        Me.OrderTableBindingSource1.DataSource = Me.Login_shoeDataSet16
        '
        'Login_shoeDataSet16
        '
        Me.Login_shoeDataSet16.DataSetName = "Login_shoeDataSet16"
        Me.Login_shoeDataSet16.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderTableTableAdapter1
        '
        Me.OrderTableTableAdapter1.ClearBeforeFill = True
        '
        'pnlregister
        '
        Me.pnlregister.BackColor = System.Drawing.Color.White
        Me.pnlregister.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlregister.Controls.Add(Me.Label10)
        Me.pnlregister.Controls.Add(Me.txtmngreguser)
        Me.pnlregister.Controls.Add(Me.txtmngregpass)
        Me.pnlregister.Controls.Add(Me.Label11)
        Me.pnlregister.Controls.Add(Me.Label12)
        Me.pnlregister.Controls.Add(Me.btnmngreg)
        Me.pnlregister.Location = New System.Drawing.Point(477, 153)
        Me.pnlregister.Name = "pnlregister"
        Me.pnlregister.Size = New System.Drawing.Size(461, 306)
        Me.pnlregister.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 20)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Add New Manager"
        '
        'txtmngreguser
        '
        Me.txtmngreguser.Location = New System.Drawing.Point(203, 92)
        Me.txtmngreguser.Name = "txtmngreguser"
        Me.txtmngreguser.Size = New System.Drawing.Size(144, 26)
        Me.txtmngreguser.TabIndex = 21
        '
        'txtmngregpass
        '
        Me.txtmngregpass.Location = New System.Drawing.Point(203, 139)
        Me.txtmngregpass.Name = "txtmngregpass"
        Me.txtmngregpass.Size = New System.Drawing.Size(144, 26)
        Me.txtmngregpass.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(79, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 20)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Username"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(79, 139)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 20)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Password"
        '
        'btnmngreg
        '
        Me.btnmngreg.Location = New System.Drawing.Point(138, 188)
        Me.btnmngreg.Name = "btnmngreg"
        Me.btnmngreg.Size = New System.Drawing.Size(112, 43)
        Me.btnmngreg.TabIndex = 19
        Me.btnmngreg.Text = "Register"
        Me.btnmngreg.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(162, 26)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Managers Tab"
        '
        'btnregisterpnl
        '
        Me.btnregisterpnl.Location = New System.Drawing.Point(17, 470)
        Me.btnregisterpnl.Name = "btnregisterpnl"
        Me.btnregisterpnl.Size = New System.Drawing.Size(120, 47)
        Me.btnregisterpnl.TabIndex = 26
        Me.btnregisterpnl.Text = "Add Manager"
        Me.btnregisterpnl.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.btnregisterpnl)
        Me.Panel2.Controls.Add(Me.btnShoe)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.btnorderpnl)
        Me.Panel2.Controls.Add(Me.BtnUserData)
        Me.Panel2.Controls.Add(Me.BtnShoeData)
        Me.Panel2.Controls.Add(Me.btnLogout)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(175, 720)
        Me.Panel2.TabIndex = 28
        '
        'ManagersForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1910, 720)
        Me.Controls.Add(Me.pnlorder)
        Me.Controls.Add(Me.PanelShoeData)
        Me.Controls.Add(Me.PanelUserData)
        Me.Controls.Add(Me.PanelExistingTools)
        Me.Controls.Add(Me.pnlregister)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ManagersForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manager's Hub"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.PanelExistingTools.ResumeLayout(False)
        Me.PanelExistingTools.PerformLayout()
        Me.PanelShoeData.ResumeLayout(False)
        Me.PanelShoeData.PerformLayout()
        CType(Me.DgvShoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelUserData.ResumeLayout(False)
        Me.PanelUserData.PerformLayout()
        CType(Me.DgvUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsersTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlorder.ResumeLayout(False)
        Me.pnlorder.PerformLayout()
        CType(Me.picsearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderTableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlregister.ResumeLayout(False)
        Me.pnlregister.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnShoe As Button
    Friend WithEvents btnLogout As Button
    Friend WithEvents btnInsert As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents txtshoe As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtType As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtBrand As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents txtColor As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents txtPrice As TextBox
    Friend WithEvents txtName As Label
    Friend WithEvents txtSize As TextBox
    Friend WithEvents PanelExistingTools As Panel
    Friend WithEvents PanelShoeData As Panel
    Friend WithEvents DgvShoe As DataGridView
    Friend WithEvents Login_shoeDataSet As Login_shoeDataSet
    Friend WithEvents ShoetableBindingSource As BindingSource
    Friend WithEvents ShoetableTableAdapter As Login_shoeDataSetTableAdapters.ShoetableTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BrandDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BtnShoeData As Button
    Friend WithEvents BtnUserData As Button
    Friend WithEvents PanelUserData As Panel
    Friend WithEvents DgvUsers As DataGridView
    Friend WithEvents Login_shoeDataSet1 As Login_shoeDataSet1
    Friend WithEvents UsersTableBindingSource As BindingSource
    Friend WithEvents UsersTableTableAdapter As Login_shoeDataSet1TableAdapters.UsersTableTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents UsernameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnorderpnl As Button
    Friend WithEvents Login_shoeDataSet13 As Login_shoeDataSet13
    Friend WithEvents OrderTableBindingSource As BindingSource
    Friend WithEvents OrderTableTableAdapter As Login_shoeDataSet13TableAdapters.OrderTableTableAdapter
    Friend WithEvents Login_shoeDataSet14 As Login_shoeDataSet14
    Friend WithEvents PasswordDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents pnlorder As Panel
    Friend WithEvents DgvOrders As DataGridView
    Friend WithEvents Login_shoeDataSet16 As Login_shoeDataSet16
    Friend WithEvents OrderTableBindingSource1 As BindingSource
    Friend WithEvents OrderTableTableAdapter1 As Login_shoeDataSet16TableAdapters.OrderTableTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents UsernameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ItemNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents BrandDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents picsearch As PictureBox
    Friend WithEvents txtSearchOrders As TextBox
    Friend WithEvents btnSearch As Button
    Friend WithEvents pnlregister As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents txtmngreguser As TextBox
    Friend WithEvents txtmngregpass As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents btnmngreg As Button
    Friend WithEvents Label13 As Label
    Friend WithEvents btnregisterpnl As Button
    Friend WithEvents Panel2 As Panel
End Class
