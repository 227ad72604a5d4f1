<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOrderPIC2012
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BarCodeLabel As System.Windows.Forms.Label
        Dim LabelStock As System.Windows.Forms.Label
        Dim LabelADD As System.Windows.Forms.Label
        Dim LabelPrice2 As System.Windows.Forms.Label
        Dim LabelQuantityPerUnit2nd As System.Windows.Forms.Label
        Dim LabelQuantityPerUnit As System.Windows.Forms.Label
        Dim ProductNameLabel As System.Windows.Forms.Label
        Dim UserCodeLabel As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOrderPIC2012))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ProductsTableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.ProductsTableAdapter()
        Me.JalvitiaDataSet = New zalreVan.jalvitiaDataSet()
        Me.ProductsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.类别ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.供应商ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.显示全部ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.有图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.无图ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBoxUnitsInStock = New System.Windows.Forms.TextBox()
        Me.BarCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ProductNameTextBox = New System.Windows.Forms.TextBox()
        Me.TextBoxCantidad = New System.Windows.Forms.TextBox()
        Me.ButtonADD = New System.Windows.Forms.Button()
        Me.UserCodeTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.ButtonADDPerdido = New System.Windows.Forms.Button()
        Me.UnitPriceTextBox = New System.Windows.Forms.TextBox()
        Me.ProductsRemoteDataGridView = New System.Windows.Forms.DataGridView()
        Me.ProductID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cantidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnPIC = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColumnName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnUsercode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Products11BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxFind = New System.Windows.Forms.TextBox()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.CategoriesTableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.CategoriesTableAdapter()
        Me.CategoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CategoryIDComboBox = New System.Windows.Forms.ComboBox()
        Me.Products1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Products1TableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.Products1TableAdapter()
        Me.PicturePictureBox = New System.Windows.Forms.PictureBox()
        Me.TextBoxPID = New System.Windows.Forms.TextBox()
        Me.ProductsRemoteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductsRemoteTableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.ProductsRemoteTableAdapter()
        Me.Products11TableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.Products11TableAdapter()
        Me.CheckBoxOrderPIC2010_Bulto2 = New System.Windows.Forms.CheckBox()
        Me.UnitPriceTextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBoxQuantityPerUnit2nd = New System.Windows.Forms.TextBox()
        Me.ProductName2TextBox = New System.Windows.Forms.TextBox()
        Me.CheckBoxOrder2010PIC_showPrice2 = New System.Windows.Forms.CheckBox()
        Me.LabelSize = New System.Windows.Forms.Label()
        Me.TextBoxQuantityPerUnit = New System.Windows.Forms.TextBox()
        Me.LinkLabelUpdate = New System.Windows.Forms.LinkLabel()
        Me.PanelBulto2 = New System.Windows.Forms.Panel()
        Me.QuantityPerUnitTextBox = New System.Windows.Forms.TextBox()
        Me.LabelQuantityPerUnit2nd_2 = New System.Windows.Forms.Label()
        Me.PanelUP = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelP2 = New System.Windows.Forms.Panel()
        Me.ButtonHide = New System.Windows.Forms.Button()
        Me.CheckBoxPrice2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LinkLabelConfig = New System.Windows.Forms.LinkLabel()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.CustomersTableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.CustomersTableAdapter()
        Me.LabelTotal = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ButtonHide2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        LabelStock = New System.Windows.Forms.Label()
        LabelADD = New System.Windows.Forms.Label()
        BarCodeLabel = New System.Windows.Forms.Label()
        ProductNameLabel = New System.Windows.Forms.Label()
        UserCodeLabel = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        LabelPrice2 = New System.Windows.Forms.Label()
        LabelQuantityPerUnit2nd = New System.Windows.Forms.Label()
        LabelQuantityPerUnit = New System.Windows.Forms.Label()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductsBindingNavigator.SuspendLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products11BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBulto2.SuspendLayout()
        Me.PanelUP.SuspendLayout()
        Me.PanelP2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelStock
        '
        resources.ApplyResources(LabelStock, "LabelStock")
        LabelStock.Name = "LabelStock"
        '
        'LabelADD
        '
        resources.ApplyResources(LabelADD, "LabelADD")
        LabelADD.Name = "LabelADD"
        '
        'BarCodeLabel
        '
        resources.ApplyResources(BarCodeLabel, "BarCodeLabel")
        BarCodeLabel.Name = "BarCodeLabel"
        '
        'ProductNameLabel
        '
        resources.ApplyResources(ProductNameLabel, "ProductNameLabel")
        ProductNameLabel.Name = "ProductNameLabel"
        '
        'UserCodeLabel
        '
        resources.ApplyResources(UserCodeLabel, "UserCodeLabel")
        UserCodeLabel.Name = "UserCodeLabel"
        '
        'UnitPriceLabel
        '
        resources.ApplyResources(UnitPriceLabel, "UnitPriceLabel")
        UnitPriceLabel.Name = "UnitPriceLabel"
        '
        'LabelPrice2
        '
        resources.ApplyResources(LabelPrice2, "LabelPrice2")
        LabelPrice2.Name = "LabelPrice2"
        '
        'LabelQuantityPerUnit2nd
        '
        resources.ApplyResources(LabelQuantityPerUnit2nd, "LabelQuantityPerUnit2nd")
        LabelQuantityPerUnit2nd.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        LabelQuantityPerUnit2nd.Name = "LabelQuantityPerUnit2nd"
        LabelQuantityPerUnit2nd.Visible = My.MySettings.Default.OrderPIC2010_Bulto2
        '
        'LabelQuantityPerUnit
        '
        resources.ApplyResources(LabelQuantityPerUnit, "LabelQuantityPerUnit")
        LabelQuantityPerUnit.Name = "LabelQuantityPerUnit"
        '
        'ProductsTableAdapter
        '
        Me.ProductsTableAdapter.ClearBeforeFill = True
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductsBindingNavigator
        '
        Me.ProductsBindingNavigator.AddNewItem = Nothing
        Me.ProductsBindingNavigator.BindingSource = Me.ProductsBindingSource
        Me.ProductsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductsBindingNavigator.DeleteItem = Nothing
        resources.ApplyResources(Me.ProductsBindingNavigator, "ProductsBindingNavigator")
        Me.ProductsBindingNavigator.ImageScalingSize = New System.Drawing.Size(100, 80)
        Me.ProductsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripDropDownButton1})
        Me.ProductsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductsBindingNavigator.Name = "ProductsBindingNavigator"
        Me.ProductsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'ProductsBindingSource
        '
        Me.ProductsBindingSource.DataMember = "ProductsRemote"
        Me.ProductsBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'BindingNavigatorCountItem
        '
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.NavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.NavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.NavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.NavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.类别ToolStripMenuItem, Me.供应商ToolStripMenuItem, Me.显示全部ToolStripMenuItem, Me.ToolStripSeparator1, Me.有图ToolStripMenuItem, Me.无图ToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        '类别ToolStripMenuItem
        '
        Me.类别ToolStripMenuItem.Name = "类别ToolStripMenuItem"
        resources.ApplyResources(Me.类别ToolStripMenuItem, "类别ToolStripMenuItem")
        '
        '供应商ToolStripMenuItem
        '
        Me.供应商ToolStripMenuItem.Name = "供应商ToolStripMenuItem"
        resources.ApplyResources(Me.供应商ToolStripMenuItem, "供应商ToolStripMenuItem")
        '
        '显示全部ToolStripMenuItem
        '
        Me.显示全部ToolStripMenuItem.Name = "显示全部ToolStripMenuItem"
        resources.ApplyResources(Me.显示全部ToolStripMenuItem, "显示全部ToolStripMenuItem")
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        '有图ToolStripMenuItem
        '
        Me.有图ToolStripMenuItem.Name = "有图ToolStripMenuItem"
        resources.ApplyResources(Me.有图ToolStripMenuItem, "有图ToolStripMenuItem")
        '
        '无图ToolStripMenuItem
        '
        Me.无图ToolStripMenuItem.Name = "无图ToolStripMenuItem"
        resources.ApplyResources(Me.无图ToolStripMenuItem, "无图ToolStripMenuItem")
        '
        'TextBoxUnitsInStock
        '
        Me.TextBoxUnitsInStock.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxUnitsInStock.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitsInStock", True))
        resources.ApplyResources(Me.TextBoxUnitsInStock, "TextBoxUnitsInStock")
        Me.TextBoxUnitsInStock.Name = "TextBoxUnitsInStock"
        Me.TextBoxUnitsInStock.ReadOnly = True
        '
        'BarCodeTextBox
        '
        Me.BarCodeTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BarCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "BarCode", True))
        resources.ApplyResources(Me.BarCodeTextBox, "BarCodeTextBox")
        Me.BarCodeTextBox.Name = "BarCodeTextBox"
        Me.BarCodeTextBox.ReadOnly = True
        '
        'ProductNameTextBox
        '
        resources.ApplyResources(Me.ProductNameTextBox, "ProductNameTextBox")
        Me.ProductNameTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProductNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName", True))
        Me.ProductNameTextBox.Name = "ProductNameTextBox"
        Me.ProductNameTextBox.ReadOnly = True
        '
        'TextBoxCantidad
        '
        resources.ApplyResources(Me.TextBoxCantidad, "TextBoxCantidad")
        Me.TextBoxCantidad.Name = "TextBoxCantidad"
        '
        'ButtonADD
        '
        resources.ApplyResources(Me.ButtonADD, "ButtonADD")
        Me.ButtonADD.Name = "ButtonADD"
        Me.ButtonADD.UseVisualStyleBackColor = True
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UserCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UserCode", True))
        resources.ApplyResources(Me.UserCodeTextBox, "UserCodeTextBox")
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.ReadOnly = True
        '
        'ButtonReset
        '
        resources.ApplyResources(Me.ButtonReset, "ButtonReset")
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'ButtonADDPerdido
        '
        resources.ApplyResources(Me.ButtonADDPerdido, "ButtonADDPerdido")
        Me.ButtonADDPerdido.Name = "ButtonADDPerdido"
        Me.ButtonADDPerdido.UseVisualStyleBackColor = True
        '
        'UnitPriceTextBox
        '
        Me.UnitPriceTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UnitPriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice", True))
        resources.ApplyResources(Me.UnitPriceTextBox, "UnitPriceTextBox")
        Me.UnitPriceTextBox.ForeColor = System.Drawing.Color.Red
        Me.UnitPriceTextBox.Name = "UnitPriceTextBox"
        Me.UnitPriceTextBox.ReadOnly = True
        '
        'ProductsRemoteDataGridView
        '
        Me.ProductsRemoteDataGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.ProductsRemoteDataGridView, "ProductsRemoteDataGridView")
        Me.ProductsRemoteDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ProductsRemoteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.ProductsRemoteDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ProductsRemoteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProductID, Me.BarCode, Me.Cantidad, Me.ColumnDel, Me.price, Me.ColumnPIC, Me.ColumnName, Me.ColumnUsercode})
        Me.ProductsRemoteDataGridView.Name = "ProductsRemoteDataGridView"
        Me.ProductsRemoteDataGridView.RowHeadersVisible = False
        Me.ProductsRemoteDataGridView.RowTemplate.Height = 35
        Me.ProductsRemoteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ProductID
        '
        resources.ApplyResources(Me.ProductID, "ProductID")
        Me.ProductID.Name = "ProductID"
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        resources.ApplyResources(Me.BarCode, "BarCode")
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        '
        'Cantidad
        '
        Me.Cantidad.FillWeight = 50.0!
        resources.ApplyResources(Me.Cantidad, "Cantidad")
        Me.Cantidad.Name = "Cantidad"
        '
        'ColumnDel
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.NullValue = "Borra"
        Me.ColumnDel.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColumnDel.FillWeight = 50.0!
        resources.ApplyResources(Me.ColumnDel, "ColumnDel")
        Me.ColumnDel.Name = "ColumnDel"
        '
        'price
        '
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.price.DefaultCellStyle = DataGridViewCellStyle1
        Me.price.FillWeight = 50.0!
        resources.ApplyResources(Me.price, "price")
        Me.price.Name = "price"
        '
        'ColumnPIC
        '
        Me.ColumnPIC.FillWeight = 50.0!
        resources.ApplyResources(Me.ColumnPIC, "ColumnPIC")
        Me.ColumnPIC.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.ColumnPIC.Name = "ColumnPIC"
        Me.ColumnPIC.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColumnPIC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ColumnName
        '
        resources.ApplyResources(Me.ColumnName, "ColumnName")
        Me.ColumnName.Name = "ColumnName"
        '
        'ColumnUsercode
        '
        resources.ApplyResources(Me.ColumnUsercode, "ColumnUsercode")
        Me.ColumnUsercode.Name = "ColumnUsercode"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.CustomersBindingSource, "CustomerID", True))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Products11BindingSource
        '
        Me.Products11BindingSource.DataMember = "Products11"
        Me.Products11BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'DateTimePicker1
        '
        resources.ApplyResources(Me.DateTimePicker1, "DateTimePicker1")
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'TextBoxFind
        '
        resources.ApplyResources(Me.TextBoxFind, "TextBoxFind")
        Me.TextBoxFind.Name = "TextBoxFind"
        '
        'ButtonFind
        '
        resources.ApplyResources(Me.ButtonFind, "ButtonFind")
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'CategoriesTableAdapter
        '
        Me.CategoriesTableAdapter.ClearBeforeFill = True
        '
        'CategoriesBindingSource
        '
        Me.CategoriesBindingSource.DataMember = "Categories"
        Me.CategoriesBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'CategoryIDComboBox
        '
        resources.ApplyResources(Me.CategoryIDComboBox, "CategoryIDComboBox")
        Me.CategoryIDComboBox.DataSource = Me.CategoriesBindingSource
        Me.CategoryIDComboBox.DisplayMember = "CategoryName"
        Me.CategoryIDComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryIDComboBox.FormattingEnabled = True
        Me.CategoryIDComboBox.Name = "CategoryIDComboBox"
        Me.CategoryIDComboBox.ValueMember = "CategoryID"
        '
        'Products1BindingSource
        '
        Me.Products1BindingSource.DataMember = "Products1"
        Me.Products1BindingSource.DataSource = Me.JalvitiaDataSet
        '
        'Products1TableAdapter
        '
        Me.Products1TableAdapter.ClearBeforeFill = True
        '
        'PicturePictureBox
        '
        resources.ApplyResources(Me.PicturePictureBox, "PicturePictureBox")
        Me.PicturePictureBox.BackColor = System.Drawing.Color.Transparent
        Me.PicturePictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicturePictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Products1BindingSource, "Image", True))
        Me.PicturePictureBox.Name = "PicturePictureBox"
        Me.PicturePictureBox.TabStop = False
        '
        'TextBoxPID
        '
        Me.TextBoxPID.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxPID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductID", True))
        resources.ApplyResources(Me.TextBoxPID, "TextBoxPID")
        Me.TextBoxPID.Name = "TextBoxPID"
        Me.TextBoxPID.ReadOnly = True
        '
        'ProductsRemoteBindingSource
        '
        Me.ProductsRemoteBindingSource.DataMember = "ProductsRemote"
        Me.ProductsRemoteBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'ProductsRemoteTableAdapter
        '
        Me.ProductsRemoteTableAdapter.ClearBeforeFill = True
        '
        'Products11TableAdapter
        '
        Me.Products11TableAdapter.ClearBeforeFill = True
        '
        'CheckBoxOrderPIC2010_Bulto2
        '
        resources.ApplyResources(Me.CheckBoxOrderPIC2010_Bulto2, "CheckBoxOrderPIC2010_Bulto2")
        Me.CheckBoxOrderPIC2010_Bulto2.Checked = My.MySettings.Default.OrderPIC2010_Bulto2
        Me.CheckBoxOrderPIC2010_Bulto2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrderPIC2010_Bulto2.Name = "CheckBoxOrderPIC2010_Bulto2"
        Me.CheckBoxOrderPIC2010_Bulto2.UseVisualStyleBackColor = True
        '
        'UnitPriceTextBox2
        '
        Me.UnitPriceTextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.UnitPriceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "UnitPrice2", True))
        resources.ApplyResources(Me.UnitPriceTextBox2, "UnitPriceTextBox2")
        Me.UnitPriceTextBox2.ForeColor = System.Drawing.Color.Red
        Me.UnitPriceTextBox2.Name = "UnitPriceTextBox2"
        Me.UnitPriceTextBox2.ReadOnly = True
        '
        'TextBoxQuantityPerUnit2nd
        '
        Me.TextBoxQuantityPerUnit2nd.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxQuantityPerUnit2nd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        Me.TextBoxQuantityPerUnit2nd.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "OrderPIC2010_Bulto2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBoxQuantityPerUnit2nd, "TextBoxQuantityPerUnit2nd")
        Me.TextBoxQuantityPerUnit2nd.Name = "TextBoxQuantityPerUnit2nd"
        Me.TextBoxQuantityPerUnit2nd.ReadOnly = True
        Me.TextBoxQuantityPerUnit2nd.Visible = My.MySettings.Default.OrderPIC2010_Bulto2
        '
        'ProductName2TextBox
        '
        Me.ProductName2TextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProductName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName2", True))
        Me.ProductName2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Order2010PIC_showPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.ProductName2TextBox, "ProductName2TextBox")
        Me.ProductName2TextBox.Name = "ProductName2TextBox"
        Me.ProductName2TextBox.ReadOnly = True
        Me.ProductName2TextBox.Visible = My.MySettings.Default.Order2010PIC_showPrice2
        '
        'CheckBoxOrder2010PIC_showPrice2
        '
        resources.ApplyResources(Me.CheckBoxOrder2010PIC_showPrice2, "CheckBoxOrder2010PIC_showPrice2")
        Me.CheckBoxOrder2010PIC_showPrice2.Checked = My.MySettings.Default.Order2010PIC_showPrice2
        Me.CheckBoxOrder2010PIC_showPrice2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Order2010PIC_showPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxOrder2010PIC_showPrice2.Name = "CheckBoxOrder2010PIC_showPrice2"
        Me.CheckBoxOrder2010PIC_showPrice2.UseVisualStyleBackColor = True
        '
        'LabelSize
        '
        resources.ApplyResources(Me.LabelSize, "LabelSize")
        Me.LabelSize.Name = "LabelSize"
        '
        'TextBoxQuantityPerUnit
        '
        Me.TextBoxQuantityPerUnit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBoxQuantityPerUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        resources.ApplyResources(Me.TextBoxQuantityPerUnit, "TextBoxQuantityPerUnit")
        Me.TextBoxQuantityPerUnit.Name = "TextBoxQuantityPerUnit"
        Me.TextBoxQuantityPerUnit.ReadOnly = True
        '
        'LinkLabelUpdate
        '
        resources.ApplyResources(Me.LinkLabelUpdate, "LinkLabelUpdate")
        Me.LinkLabelUpdate.Name = "LinkLabelUpdate"
        Me.LinkLabelUpdate.TabStop = True
        '
        'PanelBulto2
        '
        Me.PanelBulto2.Controls.Add(Me.TextBoxQuantityPerUnit)
        Me.PanelBulto2.Controls.Add(LabelQuantityPerUnit)
        resources.ApplyResources(Me.PanelBulto2, "PanelBulto2")
        Me.PanelBulto2.Name = "PanelBulto2"
        '
        'QuantityPerUnitTextBox
        '
        Me.QuantityPerUnitTextBox.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.QuantityPerUnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit", True))
        resources.ApplyResources(Me.QuantityPerUnitTextBox, "QuantityPerUnitTextBox")
        Me.QuantityPerUnitTextBox.Name = "QuantityPerUnitTextBox"
        Me.QuantityPerUnitTextBox.ReadOnly = True
        '
        'LabelQuantityPerUnit2nd_2
        '
        resources.ApplyResources(Me.LabelQuantityPerUnit2nd_2, "LabelQuantityPerUnit2nd_2")
        Me.LabelQuantityPerUnit2nd_2.Name = "LabelQuantityPerUnit2nd_2"
        '
        'PanelUP
        '
        resources.ApplyResources(Me.PanelUP, "PanelUP")
        Me.PanelUP.Controls.Add(Me.TextBox2)
        Me.PanelUP.Controls.Add(Me.TextBox1)
        Me.PanelUP.Controls.Add(Me.Label1)
        Me.PanelUP.Controls.Add(Me.PanelP2)
        Me.PanelUP.Controls.Add(Me.QuantityPerUnitTextBox)
        Me.PanelUP.Controls.Add(UnitPriceLabel)
        Me.PanelUP.Controls.Add(Me.ProductName2TextBox)
        Me.PanelUP.Controls.Add(Me.LabelQuantityPerUnit2nd_2)
        Me.PanelUP.Controls.Add(Me.LabelSize)
        Me.PanelUP.Controls.Add(Me.PanelBulto2)
        Me.PanelUP.Controls.Add(Me.BarCodeTextBox)
        Me.PanelUP.Controls.Add(Me.TextBoxPID)
        Me.PanelUP.Controls.Add(Me.TextBoxQuantityPerUnit2nd)
        Me.PanelUP.Controls.Add(UserCodeLabel)
        Me.PanelUP.Controls.Add(LabelQuantityPerUnit2nd)
        Me.PanelUP.Controls.Add(Me.UserCodeTextBox)
        Me.PanelUP.Controls.Add(ProductNameLabel)
        Me.PanelUP.Controls.Add(Me.ProductNameTextBox)
        Me.PanelUP.Controls.Add(Me.TextBoxUnitsInStock)
        Me.PanelUP.Controls.Add(LabelStock)
        Me.PanelUP.Controls.Add(Me.UnitPriceTextBox)
        Me.PanelUP.Controls.Add(BarCodeLabel)
        Me.PanelUP.Name = "PanelUP"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "ProductName2", True))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Order2010PIC_showNaviBar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Visible = My.MySettings.Default.Order2010PIC_showNaviBar
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductsBindingSource, "QuantityPerUnit2nd", True))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Visible = My.MySettings.Default.Use3Units
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "Use3Units", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Name = "Label1"
        Me.Label1.Visible = My.MySettings.Default.Use3Units
        '
        'PanelP2
        '
        Me.PanelP2.Controls.Add(Me.UnitPriceTextBox2)
        Me.PanelP2.Controls.Add(LabelPrice2)
        resources.ApplyResources(Me.PanelP2, "PanelP2")
        Me.PanelP2.Name = "PanelP2"
        '
        'ButtonHide
        '
        resources.ApplyResources(Me.ButtonHide, "ButtonHide")
        Me.ButtonHide.Name = "ButtonHide"
        Me.ButtonHide.UseVisualStyleBackColor = True
        '
        'CheckBoxPrice2
        '
        resources.ApplyResources(Me.CheckBoxPrice2, "CheckBoxPrice2")
        Me.CheckBoxPrice2.Checked = My.MySettings.Default.OrdersUsePrice2
        Me.CheckBoxPrice2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersUsePrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxPrice2.Name = "CheckBoxPrice2"
        Me.CheckBoxPrice2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Checked = My.MySettings.Default.OrdersShowPrice2
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OrdersShowPrice2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label2.Name = "Label2"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'LinkLabelConfig
        '
        resources.ApplyResources(Me.LinkLabelConfig, "LinkLabelConfig")
        Me.LinkLabelConfig.Name = "LinkLabelConfig"
        Me.LinkLabelConfig.TabStop = True
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "txt"
        Me.SaveFileDialog.FileName = "Order.txt"
        resources.ApplyResources(Me.SaveFileDialog, "SaveFileDialog")
        Me.SaveFileDialog.InitialDirectory = "Bakup"
        Me.SaveFileDialog.RestoreDirectory = True
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'LabelTotal
        '
        resources.ApplyResources(Me.LabelTotal, "LabelTotal")
        Me.LabelTotal.Name = "LabelTotal"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ButtonHide2
        '
        resources.ApplyResources(Me.ButtonHide2, "ButtonHide2")
        Me.ButtonHide2.Name = "ButtonHide2"
        Me.ButtonHide2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FormOrderPIC2012
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonHide2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxCantidad)
        Me.Controls.Add(Me.TextBoxFind)
        Me.Controls.Add(LabelADD)
        Me.Controls.Add(Me.ButtonHide)
        Me.Controls.Add(Me.PicturePictureBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelUP)
        Me.Controls.Add(Me.CategoryIDComboBox)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.ButtonADD)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.ButtonADDPerdido)
        Me.Controls.Add(Me.ProductsRemoteDataGridView)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabelConfig)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBoxPrice2)
        Me.Controls.Add(Me.LinkLabelUpdate)
        Me.Controls.Add(Me.CheckBoxOrder2010PIC_showPrice2)
        Me.Controls.Add(Me.CheckBoxOrderPIC2010_Bulto2)
        Me.Controls.Add(Me.ProductsBindingNavigator)
        Me.KeyPreview = True
        Me.Name = "FormOrderPIC2012"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductsBindingNavigator.ResumeLayout(False)
        Me.ProductsBindingNavigator.PerformLayout()
        CType(Me.ProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products11BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CategoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Products1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicturePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductsRemoteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBulto2.ResumeLayout(False)
        Me.PanelBulto2.PerformLayout()
        Me.PanelUP.ResumeLayout(False)
        Me.PanelUP.PerformLayout()
        Me.PanelP2.ResumeLayout(False)
        Me.PanelP2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
