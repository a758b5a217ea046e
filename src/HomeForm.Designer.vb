<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HomeForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HomeForm))
        Me.btnshoelist = New System.Windows.Forms.Button()
        Me.pnlshoe = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnSearchOrders = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.picsearch = New System.Windows.Forms.PictureBox()
        Me.Dgvshoe = New System.Windows.Forms.DataGridView()
        Me.btnAddToCart = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShoetableBindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet18 = New shoe_store.Login_shoeDataSet18()
        Me.txtsearch = New System.Windows.Forms.TextBox()
        Me.ShoetableBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet12 = New shoe_store.Login_shoeDataSet12()
        Me.ShoetableBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet9 = New shoe_store.Login_shoeDataSet9()
        Me.ShoetableBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet6 = New shoe_store.Login_shoeDataSet6()
        Me.ShoetableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet2 = New shoe_store.Login_shoeDataSet2()
        Me.pnlcart = New System.Windows.Forms.Panel()
        Me.cartlogo = New System.Windows.Forms.PictureBox()
        Me.lbl_price = New System.Windows.Forms.Label()
        Me.DgvCart = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrandDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PriceDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CarttableBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet11 = New shoe_store.Login_shoeDataSet11()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnorder = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CarttableBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet10 = New shoe_store.Login_shoeDataSet10()
        Me.CarttableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login_shoeDataSet4 = New shoe_store.Login_shoeDataSet4()
        Me.ShoetableTableAdapter = New shoe_store.Login_shoeDataSet2TableAdapters.ShoetableTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btn_orderpanel = New System.Windows.Forms.Button()
        Me.piclogo = New System.Windows.Forms.PictureBox()
        Me.btnlogout = New System.Windows.Forms.Button()
        Me.btncart = New System.Windows.Forms.Button()
        Me.Login_shoeDataSet3 = New shoe_store.Login_shoeDataSet3()
        Me.ShoetableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShoetableTableAdapter1 = New shoe_store.Login_shoeDataSet3TableAdapters.ShoetableTableAdapter()
        Me.CarttableTableAdapter = New shoe_store.Login_shoeDataSet4TableAdapters.carttableTableAdapter()
        Me.Login_shoeDataSet5 = New shoe_store.Login_shoeDataSet5()
        Me.CarttableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarttableTableAdapter1 = New shoe_store.Login_shoeDataSet5TableAdapters.carttableTableAdapter()
        Me.ShoetableTableAdapter2 = New shoe_store.Login_shoeDataSet6TableAdapters.ShoetableTableAdapter()
        Me.Login_shoeDataSet7 = New shoe_store.Login_shoeDataSet7()
        Me.ShoetableBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShoetableTableAdapter3 = New shoe_store.Login_shoeDataSet7TableAdapters.ShoetableTableAdapter()
        Me.Login_shoeDataSet8 = New shoe_store.Login_shoeDataSet8()
        Me.CarttableBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CarttableTableAdapter2 = New shoe_store.Login_shoeDataSet8TableAdapters.carttableTableAdapter()
        Me.ShoetableTableAdapter4 = New shoe_store.Login_shoeDataSet9TableAdapters.ShoetableTableAdapter()
        Me.CarttableTableAdapter3 = New shoe_store.Login_shoeDataSet10TableAdapters.carttableTableAdapter()
        Me.CarttableTableAdapter4 = New shoe_store.Login_shoeDataSet11TableAdapters.carttableTableAdapter()
        Me.ShoetableTableAdapter5 = New shoe_store.Login_shoeDataSet12TableAdapters.ShoetableTableAdapter()
        Me.pnl_order = New System.Windows.Forms.Panel()
        Me.lblOrderPrice = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btncancel = New System.Windows.Forms.Button()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.ListBoxOrders = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Login_shoeDataSet15 = New shoe_store.Login_shoeDataSet15()
        Me.OrderTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrderTableTableAdapter = New shoe_store.Login_shoeDataSet15TableAdapters.OrderTableTableAdapter()
        Me.Login_shoeDataSet17 = New shoe_store.Login_shoeDataSet17()
        Me.ShoetableBindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShoetableTableAdapter6 = New shoe_store.Login_shoeDataSet17TableAdapters.ShoetableTableAdapter()
        Me.ShoetableTableAdapter7 = New shoe_store.Login_shoeDataSet18TableAdapters.ShoetableTableAdapter()
        Me.lblusername = New System.Windows.Forms.Label()
        Me.pnlshoe.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dgvshoe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlcart.SuspendLayout()
        CType(Me.cartlogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgvCart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarttableBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarttableBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarttableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.piclogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarttableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CarttableBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_order.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrderTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Login_shoeDataSet17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShoetableBindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnshoelist
        '
        Me.btnshoelist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnshoelist.Location = New System.Drawing.Point(12, 295)
        Me.btnshoelist.Name = "btnshoelist"
        Me.btnshoelist.Size = New System.Drawing.Size(148, 57)
        Me.btnshoelist.TabIndex = 0
        Me.btnshoelist.Text = "Shoe List"
        Me.btnshoelist.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnshoelist.UseVisualStyleBackColor = True
        '
        'pnlshoe
        '
        Me.pnlshoe.BackColor = System.Drawing.Color.White
        Me.pnlshoe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlshoe.Controls.Add(Me.Label3)
        Me.pnlshoe.Controls.Add(Me.btnSearchOrders)
        Me.pnlshoe.Controls.Add(Me.PictureBox6)
        Me.pnlshoe.Controls.Add(Me.picsearch)
        Me.pnlshoe.Controls.Add(Me.Dgvshoe)
        Me.pnlshoe.Controls.Add(Me.txtsearch)
        Me.pnlshoe.Location = New System.Drawing.Point(276, 156)
        Me.pnlshoe.Name = "pnlshoe"
        Me.pnlshoe.Size = New System.Drawing.Size(978, 551)
        Me.pnlshoe.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Shoe List"
        '
        'btnSearchOrders
        '
        Me.btnSearchOrders.Location = New System.Drawing.Point(450, 12)
        Me.btnSearchOrders.Name = "btnSearchOrders"
        Me.btnSearchOrders.Size = New System.Drawing.Size(81, 38)
        Me.btnSearchOrders.TabIndex = 4
        Me.btnSearchOrders.Text = "search"
        Me.btnSearchOrders.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(24, 11)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'picsearch
        '
        Me.picsearch.BackgroundImage = CType(resources.GetObject("picsearch.BackgroundImage"), System.Drawing.Image)
        Me.picsearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picsearch.Location = New System.Drawing.Point(171, 12)
        Me.picsearch.Name = "picsearch"
        Me.picsearch.Size = New System.Drawing.Size(29, 26)
        Me.picsearch.TabIndex = 2
        Me.picsearch.TabStop = False
        '
        'Dgvshoe
        '
        Me.Dgvshoe.AutoGenerateColumns = False
        Me.Dgvshoe.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Dgvshoe.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Dgvshoe.BackgroundColor = System.Drawing.Color.White
        Me.Dgvshoe.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgvshoe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.btnAddToCart, Me.IDDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.BrandDataGridViewTextBoxColumn, Me.ColorDataGridViewTextBoxColumn, Me.PriceDataGridViewTextBoxColumn, Me.SizeDataGridViewTextBoxColumn})
        Me.Dgvshoe.DataSource = Me.ShoetableBindingSource7
        Me.Dgvshoe.Location = New System.Drawing.Point(12, 56)
        Me.Dgvshoe.Name = "Dgvshoe"
        Me.Dgvshoe.RowHeadersWidth = 62
        Me.Dgvshoe.RowTemplate.Height = 28
        Me.Dgvshoe.Size = New System.Drawing.Size(946, 480)
        Me.Dgvshoe.TabIndex = 1
        '
        'btnAddToCart
        '
        Me.btnAddToCart.HeaderText = "Add To Cart"
        Me.btnAddToCart.MinimumWidth = 8
        Me.btnAddToCart.Name = "btnAddToCart"
        Me.btnAddToCart.Text = "Add"
        Me.btnAddToCart.UseColumnTextForButtonValue = True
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
        'ShoetableBindingSource7
        '
        Me.ShoetableBindingSource7.DataMember = "Shoetable"
        Me.ShoetableBindingSource7.DataSource = Me.Login_shoeDataSet18
        '
        'Login_shoeDataSet18
        '
        Me.Login_shoeDataSet18.DataSetName = "Login_shoeDataSet18"
        Me.Login_shoeDataSet18.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtsearch
        '
        Me.txtsearch.Location = New System.Drawing.Point(206, 12)
        Me.txtsearch.Name = "txtsearch"
        Me.txtsearch.Size = New System.Drawing.Size(238, 26)
        Me.txtsearch.TabIndex = 0
        '
        'ShoetableBindingSource5
        '
        Me.ShoetableBindingSource5.DataMember = "Shoetable"
        Me.ShoetableBindingSource5.DataSource = Me.Login_shoeDataSet12
        '
        'Login_shoeDataSet12
        '
        Me.Login_shoeDataSet12.DataSetName = "Login_shoeDataSet12"
        Me.Login_shoeDataSet12.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableBindingSource4
        '
        Me.ShoetableBindingSource4.DataMember = "Shoetable"
        Me.ShoetableBindingSource4.DataSource = Me.Login_shoeDataSet9
        '
        'Login_shoeDataSet9
        '
        Me.Login_shoeDataSet9.DataSetName = "Login_shoeDataSet9"
        Me.Login_shoeDataSet9.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableBindingSource2
        '
        Me.ShoetableBindingSource2.DataMember = "Shoetable"
        Me.ShoetableBindingSource2.DataSource = Me.Login_shoeDataSet6
        '
        'Login_shoeDataSet6
        '
        Me.Login_shoeDataSet6.DataSetName = "Login_shoeDataSet6"
        Me.Login_shoeDataSet6.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableBindingSource
        '
        Me.ShoetableBindingSource.DataMember = "Shoetable"
        Me.ShoetableBindingSource.DataSource = Me.Login_shoeDataSet2
        '
        'Login_shoeDataSet2
        '
        Me.Login_shoeDataSet2.DataSetName = "Login_shoeDataSet2"
        Me.Login_shoeDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlcart
        '
        Me.pnlcart.BackColor = System.Drawing.Color.White
        Me.pnlcart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlcart.Controls.Add(Me.cartlogo)
        Me.pnlcart.Controls.Add(Me.lbl_price)
        Me.pnlcart.Controls.Add(Me.DgvCart)
        Me.pnlcart.Controls.Add(Me.Label2)
        Me.pnlcart.Controls.Add(Me.btnorder)
        Me.pnlcart.Controls.Add(Me.Label1)
        Me.pnlcart.Location = New System.Drawing.Point(256, 120)
        Me.pnlcart.Name = "pnlcart"
        Me.pnlcart.Size = New System.Drawing.Size(1026, 587)
        Me.pnlcart.TabIndex = 3
        '
        'cartlogo
        '
        Me.cartlogo.BackgroundImage = CType(resources.GetObject("cartlogo.BackgroundImage"), System.Drawing.Image)
        Me.cartlogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cartlogo.Location = New System.Drawing.Point(26, 3)
        Me.cartlogo.Name = "cartlogo"
        Me.cartlogo.Size = New System.Drawing.Size(36, 34)
        Me.cartlogo.TabIndex = 8
        Me.cartlogo.TabStop = False
        '
        'lbl_price
        '
        Me.lbl_price.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_price.Location = New System.Drawing.Point(762, 3)
        Me.lbl_price.Name = "lbl_price"
        Me.lbl_price.Size = New System.Drawing.Size(193, 46)
        Me.lbl_price.TabIndex = 7
        Me.lbl_price.Text = "0.00"
        Me.lbl_price.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DgvCart
        '
        Me.DgvCart.AutoGenerateColumns = False
        Me.DgvCart.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DgvCart.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DgvCart.BackgroundColor = System.Drawing.Color.White
        Me.DgvCart.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgvCart.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn1, Me.TypeDataGridViewTextBoxColumn1, Me.BrandDataGridViewTextBoxColumn1, Me.ColorDataGridViewTextBoxColumn1, Me.PriceDataGridViewTextBoxColumn1, Me.SizeDataGridViewTextBoxColumn1})
        Me.DgvCart.DataSource = Me.CarttableBindingSource4
        Me.DgvCart.Location = New System.Drawing.Point(3, 52)
        Me.DgvCart.Name = "DgvCart"
        Me.DgvCart.RowHeadersVisible = False
        Me.DgvCart.RowHeadersWidth = 62
        Me.DgvCart.RowTemplate.Height = 28
        Me.DgvCart.Size = New System.Drawing.Size(1001, 460)
        Me.DgvCart.TabIndex = 6
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.NameDataGridViewTextBoxColumn1.MinimumWidth = 8
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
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
        'CarttableBindingSource4
        '
        Me.CarttableBindingSource4.DataMember = "carttable"
        Me.CarttableBindingSource4.DataSource = Me.Login_shoeDataSet11
        '
        'Login_shoeDataSet11
        '
        Me.Login_shoeDataSet11.DataSetName = "Login_shoeDataSet11"
        Me.Login_shoeDataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(660, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Total price:"
        '
        'btnorder
        '
        Me.btnorder.Location = New System.Drawing.Point(754, 518)
        Me.btnorder.Name = "btnorder"
        Me.btnorder.Size = New System.Drawing.Size(127, 54)
        Me.btnorder.TabIndex = 3
        Me.btnorder.Text = "order"
        Me.btnorder.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(68, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cart"
        '
        'CarttableBindingSource3
        '
        Me.CarttableBindingSource3.DataMember = "carttable"
        Me.CarttableBindingSource3.DataSource = Me.Login_shoeDataSet10
        '
        'Login_shoeDataSet10
        '
        Me.Login_shoeDataSet10.DataSetName = "Login_shoeDataSet10"
        Me.Login_shoeDataSet10.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CarttableBindingSource
        '
        Me.CarttableBindingSource.DataMember = "carttable"
        Me.CarttableBindingSource.DataSource = Me.Login_shoeDataSet4
        '
        'Login_shoeDataSet4
        '
        Me.Login_shoeDataSet4.DataSetName = "Login_shoeDataSet4"
        Me.Login_shoeDataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableTableAdapter
        '
        Me.ShoetableTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.btn_orderpanel)
        Me.Panel2.Controls.Add(Me.piclogo)
        Me.Panel2.Controls.Add(Me.btnlogout)
        Me.Panel2.Controls.Add(Me.btncart)
        Me.Panel2.Controls.Add(Me.btnshoelist)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 737)
        Me.Panel2.TabIndex = 2
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(126, 514)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(34, 51)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(112, 416)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(112, 304)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 39)
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(119, 204)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(34, 33)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'btn_orderpanel
        '
        Me.btn_orderpanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_orderpanel.Location = New System.Drawing.Point(12, 407)
        Me.btn_orderpanel.Name = "btn_orderpanel"
        Me.btn_orderpanel.Size = New System.Drawing.Size(148, 49)
        Me.btn_orderpanel.TabIndex = 4
        Me.btn_orderpanel.Text = "Your Orders"
        Me.btn_orderpanel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_orderpanel.UseVisualStyleBackColor = True
        '
        'piclogo
        '
        Me.piclogo.BackgroundImage = CType(resources.GetObject("piclogo.BackgroundImage"), System.Drawing.Image)
        Me.piclogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.piclogo.Location = New System.Drawing.Point(12, 12)
        Me.piclogo.Name = "piclogo"
        Me.piclogo.Size = New System.Drawing.Size(173, 173)
        Me.piclogo.TabIndex = 3
        Me.piclogo.TabStop = False
        '
        'btnlogout
        '
        Me.btnlogout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlogout.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnlogout.Location = New System.Drawing.Point(12, 514)
        Me.btnlogout.Name = "btnlogout"
        Me.btnlogout.Size = New System.Drawing.Size(148, 51)
        Me.btnlogout.TabIndex = 2
        Me.btnlogout.Text = "Log Out"
        Me.btnlogout.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnlogout.UseVisualStyleBackColor = True
        '
        'btncart
        '
        Me.btncart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btncart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncart.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btncart.Location = New System.Drawing.Point(12, 195)
        Me.btncart.Name = "btncart"
        Me.btncart.Size = New System.Drawing.Size(148, 51)
        Me.btncart.TabIndex = 1
        Me.btncart.Text = "Cart"
        Me.btncart.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncart.UseVisualStyleBackColor = True
        '
        'Login_shoeDataSet3
        '
        Me.Login_shoeDataSet3.DataSetName = "Login_shoeDataSet3"
        Me.Login_shoeDataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableBindingSource1
        '
        Me.ShoetableBindingSource1.DataMember = "Shoetable"
        Me.ShoetableBindingSource1.DataSource = Me.Login_shoeDataSet3
        '
        'ShoetableTableAdapter1
        '
        Me.ShoetableTableAdapter1.ClearBeforeFill = True
        '
        'CarttableTableAdapter
        '
        Me.CarttableTableAdapter.ClearBeforeFill = True
        '
        'Login_shoeDataSet5
        '
        Me.Login_shoeDataSet5.DataSetName = "Login_shoeDataSet5"
        Me.Login_shoeDataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CarttableBindingSource1
        '
        Me.CarttableBindingSource1.DataMember = "carttable"
        Me.CarttableBindingSource1.DataSource = Me.Login_shoeDataSet5
        '
        'CarttableTableAdapter1
        '
        Me.CarttableTableAdapter1.ClearBeforeFill = True
        '
        'ShoetableTableAdapter2
        '
        Me.ShoetableTableAdapter2.ClearBeforeFill = True
        '
        'Login_shoeDataSet7
        '
        Me.Login_shoeDataSet7.DataSetName = "Login_shoeDataSet7"
        Me.Login_shoeDataSet7.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableBindingSource3
        '
        Me.ShoetableBindingSource3.DataMember = "Shoetable"
        Me.ShoetableBindingSource3.DataSource = Me.Login_shoeDataSet7
        '
        'ShoetableTableAdapter3
        '
        Me.ShoetableTableAdapter3.ClearBeforeFill = True
        '
        'Login_shoeDataSet8
        '
        Me.Login_shoeDataSet8.DataSetName = "Login_shoeDataSet8"
        Me.Login_shoeDataSet8.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CarttableBindingSource2
        '
        Me.CarttableBindingSource2.DataMember = "carttable"
        Me.CarttableBindingSource2.DataSource = Me.Login_shoeDataSet8
        '
        'CarttableTableAdapter2
        '
        Me.CarttableTableAdapter2.ClearBeforeFill = True
        '
        'ShoetableTableAdapter4
        '
        Me.ShoetableTableAdapter4.ClearBeforeFill = True
        '
        'CarttableTableAdapter3
        '
        Me.CarttableTableAdapter3.ClearBeforeFill = True
        '
        'CarttableTableAdapter4
        '
        Me.CarttableTableAdapter4.ClearBeforeFill = True
        '
        'ShoetableTableAdapter5
        '
        Me.ShoetableTableAdapter5.ClearBeforeFill = True
        '
        'pnl_order
        '
        Me.pnl_order.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_order.Controls.Add(Me.lblOrderPrice)
        Me.pnl_order.Controls.Add(Me.Label6)
        Me.pnl_order.Controls.Add(Me.btncancel)
        Me.pnl_order.Controls.Add(Me.PictureBox7)
        Me.pnl_order.Controls.Add(Me.ListBoxOrders)
        Me.pnl_order.Controls.Add(Me.Label4)
        Me.pnl_order.Location = New System.Drawing.Point(289, 186)
        Me.pnl_order.Name = "pnl_order"
        Me.pnl_order.Size = New System.Drawing.Size(943, 414)
        Me.pnl_order.TabIndex = 4
        '
        'lblOrderPrice
        '
        Me.lblOrderPrice.AutoSize = True
        Me.lblOrderPrice.Location = New System.Drawing.Point(833, 12)
        Me.lblOrderPrice.Name = "lblOrderPrice"
        Me.lblOrderPrice.Size = New System.Drawing.Size(18, 20)
        Me.lblOrderPrice.TabIndex = 9
        Me.lblOrderPrice.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(722, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 20)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Total price:"
        '
        'btncancel
        '
        Me.btncancel.Location = New System.Drawing.Point(775, 357)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(150, 50)
        Me.btncancel.TabIndex = 1
        Me.btncancel.Text = "Cancel Order"
        Me.btncancel.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(50, 38)
        Me.PictureBox7.TabIndex = 7
        Me.PictureBox7.TabStop = False
        '
        'ListBoxOrders
        '
        Me.ListBoxOrders.FormattingEnabled = True
        Me.ListBoxOrders.ItemHeight = 20
        Me.ListBoxOrders.Location = New System.Drawing.Point(3, 47)
        Me.ListBoxOrders.Name = "ListBoxOrders"
        Me.ListBoxOrders.Size = New System.Drawing.Size(922, 304)
        Me.ListBoxOrders.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(59, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Your Orders"
        '
        'Login_shoeDataSet15
        '
        Me.Login_shoeDataSet15.DataSetName = "Login_shoeDataSet15"
        Me.Login_shoeDataSet15.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderTableBindingSource
        '
        Me.OrderTableBindingSource.DataMember = "OrderTable"
        Me.OrderTableBindingSource.DataSource = Me.Login_shoeDataSet15
        '
        'OrderTableTableAdapter
        '
        Me.OrderTableTableAdapter.ClearBeforeFill = True
        '
        'Login_shoeDataSet17
        '
        Me.Login_shoeDataSet17.DataSetName = "Login_shoeDataSet17"
        Me.Login_shoeDataSet17.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ShoetableBindingSource6
        '
        Me.ShoetableBindingSource6.DataMember = "Shoetable"
        Me.ShoetableBindingSource6.DataSource = Me.Login_shoeDataSet17
        '
        'ShoetableTableAdapter6
        '
        Me.ShoetableTableAdapter6.ClearBeforeFill = True
        '
        'ShoetableTableAdapter7
        '
        Me.ShoetableTableAdapter7.ClearBeforeFill = True
        '
        'lblusername
        '
        Me.lblusername.AutoSize = True
        Me.lblusername.BackColor = System.Drawing.Color.Transparent
        Me.lblusername.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblusername.Location = New System.Drawing.Point(301, 22)
        Me.lblusername.Name = "lblusername"
        Me.lblusername.Size = New System.Drawing.Size(0, 32)
        Me.lblusername.TabIndex = 10
        '
        'HomeForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1845, 737)
        Me.Controls.Add(Me.lblusername)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlcart)
        Me.Controls.Add(Me.pnlshoe)
        Me.Controls.Add(Me.pnl_order)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HomeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Home"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlshoe.ResumeLayout(False)
        Me.pnlshoe.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picsearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dgvshoe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlcart.ResumeLayout(False)
        Me.pnlcart.PerformLayout()
        CType(Me.cartlogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgvCart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarttableBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarttableBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarttableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.piclogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarttableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarttableBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_order.ResumeLayout(False)
        Me.pnl_order.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrderTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Login_shoeDataSet17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShoetableBindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnshoelist As Button
    Friend WithEvents pnlshoe As Panel
    Friend WithEvents txtsearch As TextBox
    Friend WithEvents Dgvshoe As DataGridView
    Friend WithEvents Login_shoeDataSet2 As Login_shoeDataSet2
    Friend WithEvents ShoetableBindingSource As BindingSource
    Friend WithEvents ShoetableTableAdapter As Login_shoeDataSet2TableAdapters.ShoetableTableAdapter
    Friend WithEvents Panel2 As Panel
    Friend WithEvents btnlogout As Button
    Friend WithEvents btncart As Button
    Friend WithEvents picsearch As PictureBox
    Friend WithEvents piclogo As PictureBox
    Friend WithEvents pnlcart As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents btnorder As Button
    Friend WithEvents btnSearchOrders As Button
    Friend WithEvents Login_shoeDataSet3 As Login_shoeDataSet3
    Friend WithEvents ShoetableBindingSource1 As BindingSource
    Friend WithEvents ShoetableTableAdapter1 As Login_shoeDataSet3TableAdapters.ShoetableTableAdapter
    Friend WithEvents Login_shoeDataSet4 As Login_shoeDataSet4
    Friend WithEvents CarttableBindingSource As BindingSource
    Friend WithEvents CarttableTableAdapter As Login_shoeDataSet4TableAdapters.carttableTableAdapter
    Friend WithEvents Login_shoeDataSet5 As Login_shoeDataSet5
    Friend WithEvents CarttableBindingSource1 As BindingSource
    Friend WithEvents CarttableTableAdapter1 As Login_shoeDataSet5TableAdapters.carttableTableAdapter
    Friend WithEvents Login_shoeDataSet6 As Login_shoeDataSet6
    Friend WithEvents ShoetableBindingSource2 As BindingSource
    Friend WithEvents ShoetableTableAdapter2 As Login_shoeDataSet6TableAdapters.ShoetableTableAdapter
    Friend WithEvents Label1 As Label
    Friend WithEvents Login_shoeDataSet7 As Login_shoeDataSet7
    Friend WithEvents ShoetableBindingSource3 As BindingSource
    Friend WithEvents ShoetableTableAdapter3 As Login_shoeDataSet7TableAdapters.ShoetableTableAdapter
    Friend WithEvents DgvCart As DataGridView
    Friend WithEvents Login_shoeDataSet8 As Login_shoeDataSet8
    Friend WithEvents CarttableBindingSource2 As BindingSource
    Friend WithEvents CarttableTableAdapter2 As Login_shoeDataSet8TableAdapters.carttableTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents BrandDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents Login_shoeDataSet9 As Login_shoeDataSet9
    Friend WithEvents ShoetableBindingSource4 As BindingSource
    Friend WithEvents ShoetableTableAdapter4 As Login_shoeDataSet9TableAdapters.ShoetableTableAdapter
    Friend WithEvents Login_shoeDataSet10 As Login_shoeDataSet10
    Friend WithEvents CarttableBindingSource3 As BindingSource
    Friend WithEvents CarttableTableAdapter3 As Login_shoeDataSet10TableAdapters.carttableTableAdapter
    Friend WithEvents Login_shoeDataSet11 As Login_shoeDataSet11
    Friend WithEvents CarttableBindingSource4 As BindingSource
    Friend WithEvents CarttableTableAdapter4 As Login_shoeDataSet11TableAdapters.carttableTableAdapter
    Friend WithEvents Login_shoeDataSet12 As Login_shoeDataSet12
    Friend WithEvents ShoetableBindingSource5 As BindingSource
    Friend WithEvents ShoetableTableAdapter5 As Login_shoeDataSet12TableAdapters.ShoetableTableAdapter
    Friend WithEvents lbl_price As Label
    Friend WithEvents cartlogo As PictureBox
    Friend WithEvents btn_orderpanel As Button
    Friend WithEvents pnl_order As Panel
    Friend WithEvents Login_shoeDataSet15 As Login_shoeDataSet15
    Friend WithEvents OrderTableBindingSource As BindingSource
    Friend WithEvents OrderTableTableAdapter As Login_shoeDataSet15TableAdapters.OrderTableTableAdapter
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents btnAddToCart As DataGridViewButtonColumn
    Friend WithEvents ListBoxOrders As ListBox
    Friend WithEvents Login_shoeDataSet17 As Login_shoeDataSet17
    Friend WithEvents ShoetableBindingSource6 As BindingSource
    Friend WithEvents ShoetableTableAdapter6 As Login_shoeDataSet17TableAdapters.ShoetableTableAdapter
    Friend WithEvents Login_shoeDataSet18 As Login_shoeDataSet18
    Friend WithEvents ShoetableBindingSource7 As BindingSource
    Friend WithEvents ShoetableTableAdapter7 As Login_shoeDataSet18TableAdapters.ShoetableTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BrandDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents btncancel As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents lblOrderPrice As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblusername As Label
End Class
