<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormClienteInfo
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
        Me.components = New System.ComponentModel.Container
        Dim Label5 As System.Windows.Forms.Label
        Dim CustomerIDLabel As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim AddressNumberLabel As System.Windows.Forms.Label
        Dim ContactNameLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim CompanyNameLabel As System.Windows.Forms.Label
        Dim RegionLabel As System.Windows.Forms.Label
        Dim PostalCodeLabel As System.Windows.Forms.Label
        Dim PhoneLabel As System.Windows.Forms.Label
        Dim TaxNumberLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim DiscountLabel As System.Windows.Forms.Label
        Dim RemarkLabel As System.Windows.Forms.Label
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.JalvitiaDataSet = New zalreVan.jalvitiaDataSet
        Me.CustomersTableAdapter = New zalreVan.jalvitiaDataSetTableAdapters.CustomersTableAdapter
        Me.TextBoxVIP = New System.Windows.Forms.TextBox
        Me.ComboBoxCity = New System.Windows.Forms.ComboBox
        Me.CustomerIDLabel1 = New System.Windows.Forms.Label
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.ContactNameTextBox = New System.Windows.Forms.TextBox
        Me.AddressNumberTextBox = New System.Windows.Forms.TextBox
        Me.CompanyNameTextBox = New System.Windows.Forms.TextBox
        Me.RegionTextBox = New System.Windows.Forms.TextBox
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.PostalCodeTextBox = New System.Windows.Forms.TextBox
        Me.TaxNumberTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.DiscountTextBox = New System.Windows.Forms.TextBox
        Me.RemarkTextBox = New System.Windows.Forms.TextBox
        Label5 = New System.Windows.Forms.Label
        CustomerIDLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        AddressNumberLabel = New System.Windows.Forms.Label
        ContactNameLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        CompanyNameLabel = New System.Windows.Forms.Label
        RegionLabel = New System.Windows.Forms.Label
        PostalCodeLabel = New System.Windows.Forms.Label
        TaxNumberLabel = New System.Windows.Forms.Label
        PhoneLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        DiscountLabel = New System.Windows.Forms.Label
        RemarkLabel = New System.Windows.Forms.Label
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.JalvitiaDataSet
        '
        'JalvitiaDataSet
        '
        Me.JalvitiaDataSet.DataSetName = "jalvitiaDataSet"
        Me.JalvitiaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomersTableAdapter
        '
        Me.CustomersTableAdapter.ClearBeforeFill = True
        '
        'TextBoxVIP
        '
        Me.TextBoxVIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVIP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "VIPID", True))
        Me.TextBoxVIP.Location = New System.Drawing.Point(276, 24)
        Me.TextBoxVIP.Name = "TextBoxVIP"
        Me.TextBoxVIP.ReadOnly = True
        Me.TextBoxVIP.Size = New System.Drawing.Size(117, 21)
        Me.TextBoxVIP.TabIndex = 69
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label5.Location = New System.Drawing.Point(217, 28)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(53, 12)
        Label5.TabIndex = 68
        Label5.Text = "VIP编号:"
        '
        'ComboBoxCity
        '
        Me.ComboBoxCity.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBoxCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "City", True))
        Me.ComboBoxCity.FormattingEnabled = True
        Me.ComboBoxCity.Items.AddRange(New Object() {"ALBACETE", "ALICANTE", "ALMERIA", "ASTURIAS", "AVILA", "BADAJOZ", "BARCELONA", "BURGOS", "CACERES", "CADIZ", "CASTELLON", "CIUDAD REAL", "CORDOBA", "CORUÑA (LA)", "CUENCA", "GRANADA", "GUADALAJARA", "HUELVA", "JAEN", "LEON", "LUGO", "LA CORUÑA", "MADRID", "MALAGA", "MURCIA", "ORENSE", "PALENCIA", "PONTEVEDRA", "SALAMANCA", "SEGOVIA", "SEVILLA", "TERUEL", "TOLEDO", "VALENCIA", "VALLADOLID", "ZAMORA", "ZARAGOZA"})
        Me.ComboBoxCity.Location = New System.Drawing.Point(100, 170)
        Me.ComboBoxCity.Name = "ComboBoxCity"
        Me.ComboBoxCity.Size = New System.Drawing.Size(352, 20)
        Me.ComboBoxCity.TabIndex = 54
        '
        'CustomerIDLabel
        '
        CustomerIDLabel.AutoSize = True
        CustomerIDLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CustomerIDLabel.Location = New System.Drawing.Point(28, 27)
        CustomerIDLabel.Name = "CustomerIDLabel"
        CustomerIDLabel.Size = New System.Drawing.Size(59, 12)
        CustomerIDLabel.TabIndex = 66
        CustomerIDLabel.Text = "客户编号:"
        '
        'CustomerIDLabel1
        '
        Me.CustomerIDLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomerIDLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CustomerID", True))
        Me.CustomerIDLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerIDLabel1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CustomerIDLabel1.Location = New System.Drawing.Point(100, 26)
        Me.CustomerIDLabel1.Name = "CustomerIDLabel1"
        Me.CustomerIDLabel1.Size = New System.Drawing.Size(112, 19)
        Me.CustomerIDLabel1.TabIndex = 67
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.ForeColor = System.Drawing.Color.MidnightBlue
        AddressLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        AddressLabel.Location = New System.Drawing.Point(52, 123)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(35, 12)
        AddressLabel.TabIndex = 57
        AddressLabel.Text = "地址:"
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Address", True))
        Me.AddressTextBox.Location = New System.Drawing.Point(100, 122)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.ReadOnly = True
        Me.AddressTextBox.Size = New System.Drawing.Size(352, 21)
        Me.AddressTextBox.TabIndex = 51
        '
        'AddressNumberLabel
        '
        AddressNumberLabel.AutoSize = True
        AddressNumberLabel.ForeColor = System.Drawing.Color.MidnightBlue
        AddressNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        AddressNumberLabel.Location = New System.Drawing.Point(28, 147)
        AddressNumberLabel.Name = "AddressNumberLabel"
        AddressNumberLabel.Size = New System.Drawing.Size(59, 12)
        AddressNumberLabel.TabIndex = 60
        AddressNumberLabel.Text = "街道号码:"
        '
        'ContactNameTextBox
        '
        Me.ContactNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "ContactName", True))
        Me.ContactNameTextBox.Location = New System.Drawing.Point(100, 98)
        Me.ContactNameTextBox.Name = "ContactNameTextBox"
        Me.ContactNameTextBox.ReadOnly = True
        Me.ContactNameTextBox.Size = New System.Drawing.Size(352, 21)
        Me.ContactNameTextBox.TabIndex = 50
        '
        'AddressNumberTextBox
        '
        Me.AddressNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AddressNumber", True))
        Me.AddressNumberTextBox.Location = New System.Drawing.Point(100, 146)
        Me.AddressNumberTextBox.Name = "AddressNumberTextBox"
        Me.AddressNumberTextBox.ReadOnly = True
        Me.AddressNumberTextBox.Size = New System.Drawing.Size(352, 21)
        Me.AddressNumberTextBox.TabIndex = 53
        '
        'ContactNameLabel
        '
        ContactNameLabel.AutoSize = True
        ContactNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        ContactNameLabel.Location = New System.Drawing.Point(40, 99)
        ContactNameLabel.Name = "ContactNameLabel"
        ContactNameLabel.Size = New System.Drawing.Size(47, 12)
        ContactNameLabel.TabIndex = 55
        ContactNameLabel.Text = "联系人:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.ForeColor = System.Drawing.Color.MidnightBlue
        CityLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CityLabel.Location = New System.Drawing.Point(52, 171)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(35, 12)
        CityLabel.TabIndex = 61
        CityLabel.Text = "城市:"
        '
        'CompanyNameLabel
        '
        CompanyNameLabel.AutoSize = True
        CompanyNameLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CompanyNameLabel.Location = New System.Drawing.Point(28, 51)
        CompanyNameLabel.Name = "CompanyNameLabel"
        CompanyNameLabel.Size = New System.Drawing.Size(59, 12)
        CompanyNameLabel.TabIndex = 52
        CompanyNameLabel.Text = "公司名称:"
        '
        'CompanyNameTextBox
        '
        Me.CompanyNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "CompanyName", True))
        Me.CompanyNameTextBox.Location = New System.Drawing.Point(100, 50)
        Me.CompanyNameTextBox.Name = "CompanyNameTextBox"
        Me.CompanyNameTextBox.ReadOnly = True
        Me.CompanyNameTextBox.Size = New System.Drawing.Size(352, 21)
        Me.CompanyNameTextBox.TabIndex = 48
        '
        'RegionLabel
        '
        RegionLabel.AutoSize = True
        RegionLabel.ForeColor = System.Drawing.Color.MidnightBlue
        RegionLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RegionLabel.Location = New System.Drawing.Point(52, 195)
        RegionLabel.Name = "RegionLabel"
        RegionLabel.Size = New System.Drawing.Size(35, 12)
        RegionLabel.TabIndex = 62
        RegionLabel.Text = "地区:"
        '
        'RegionTextBox
        '
        Me.RegionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Region", True))
        Me.RegionTextBox.Location = New System.Drawing.Point(100, 194)
        Me.RegionTextBox.Name = "RegionTextBox"
        Me.RegionTextBox.ReadOnly = True
        Me.RegionTextBox.Size = New System.Drawing.Size(352, 21)
        Me.RegionTextBox.TabIndex = 56
        '
        'PostalCodeLabel
        '
        PostalCodeLabel.AutoSize = True
        PostalCodeLabel.ForeColor = System.Drawing.Color.MidnightBlue
        PostalCodeLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PostalCodeLabel.Location = New System.Drawing.Point(52, 219)
        PostalCodeLabel.Name = "PostalCodeLabel"
        PostalCodeLabel.Size = New System.Drawing.Size(35, 12)
        PostalCodeLabel.TabIndex = 63
        PostalCodeLabel.Text = "邮编:"
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Phone", True))
        Me.PhoneTextBox.Location = New System.Drawing.Point(100, 74)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.ReadOnly = True
        Me.PhoneTextBox.Size = New System.Drawing.Size(352, 21)
        Me.PhoneTextBox.TabIndex = 49
        '
        'PostalCodeTextBox
        '
        Me.PostalCodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "PostalCode", True))
        Me.PostalCodeTextBox.Location = New System.Drawing.Point(100, 218)
        Me.PostalCodeTextBox.Name = "PostalCodeTextBox"
        Me.PostalCodeTextBox.ReadOnly = True
        Me.PostalCodeTextBox.Size = New System.Drawing.Size(352, 21)
        Me.PostalCodeTextBox.TabIndex = 58
        '
        'TaxNumberLabel
        '
        TaxNumberLabel.AutoSize = True
        TaxNumberLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        TaxNumberLabel.Location = New System.Drawing.Point(52, 243)
        TaxNumberLabel.Name = "TaxNumberLabel"
        TaxNumberLabel.Size = New System.Drawing.Size(35, 12)
        TaxNumberLabel.TabIndex = 65
        TaxNumberLabel.Text = "税号:"
        '
        'PhoneLabel
        '
        PhoneLabel.AutoSize = True
        PhoneLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        PhoneLabel.Location = New System.Drawing.Point(52, 75)
        PhoneLabel.Name = "PhoneLabel"
        PhoneLabel.Size = New System.Drawing.Size(35, 12)
        PhoneLabel.TabIndex = 64
        PhoneLabel.Text = "电话:"
        '
        'TaxNumberTextBox
        '
        Me.TaxNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "TaxNumber", True))
        Me.TaxNumberTextBox.Location = New System.Drawing.Point(100, 242)
        Me.TaxNumberTextBox.Name = "TaxNumberTextBox"
        Me.TaxNumberTextBox.ReadOnly = True
        Me.TaxNumberTextBox.Size = New System.Drawing.Size(352, 21)
        Me.TaxNumberTextBox.TabIndex = 59
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(100, 269)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.ReadOnly = True
        Me.FaxTextBox.Size = New System.Drawing.Size(352, 21)
        Me.FaxTextBox.TabIndex = 70
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        FaxLabel.Location = New System.Drawing.Point(58, 270)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(29, 12)
        FaxLabel.TabIndex = 71
        FaxLabel.Text = "Fax:"
        '
        'DiscountLabel
        '
        DiscountLabel.AutoSize = True
        DiscountLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        DiscountLabel.Location = New System.Drawing.Point(29, 300)
        DiscountLabel.Name = "DiscountLabel"
        DiscountLabel.Size = New System.Drawing.Size(59, 12)
        DiscountLabel.TabIndex = 73
        DiscountLabel.Text = "默认折扣:"
        '
        'DiscountTextBox
        '
        Me.DiscountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Discount", True))
        Me.DiscountTextBox.Location = New System.Drawing.Point(100, 296)
        Me.DiscountTextBox.Name = "DiscountTextBox"
        Me.DiscountTextBox.ReadOnly = True
        Me.DiscountTextBox.Size = New System.Drawing.Size(114, 21)
        Me.DiscountTextBox.TabIndex = 72
        '
        'RemarkLabel
        '
        RemarkLabel.AutoSize = True
        RemarkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        RemarkLabel.Location = New System.Drawing.Point(52, 324)
        RemarkLabel.Name = "RemarkLabel"
        RemarkLabel.Size = New System.Drawing.Size(35, 12)
        RemarkLabel.TabIndex = 75
        RemarkLabel.Text = "备注:"
        '
        'RemarkTextBox
        '
        Me.RemarkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Remark", True))
        Me.RemarkTextBox.Location = New System.Drawing.Point(100, 323)
        Me.RemarkTextBox.Multiline = True
        Me.RemarkTextBox.Name = "RemarkTextBox"
        Me.RemarkTextBox.ReadOnly = True
        Me.RemarkTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.RemarkTextBox.Size = New System.Drawing.Size(352, 107)
        Me.RemarkTextBox.TabIndex = 74
        '
        'FormClienteInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 536)
        Me.Controls.Add(RemarkLabel)
        Me.Controls.Add(Me.RemarkTextBox)
        Me.Controls.Add(DiscountLabel)
        Me.Controls.Add(Me.DiscountTextBox)
        Me.Controls.Add(Me.FaxTextBox)
        Me.Controls.Add(FaxLabel)
        Me.Controls.Add(Me.TextBoxVIP)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.ComboBoxCity)
        Me.Controls.Add(CustomerIDLabel)
        Me.Controls.Add(Me.CustomerIDLabel1)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(AddressNumberLabel)
        Me.Controls.Add(Me.ContactNameTextBox)
        Me.Controls.Add(Me.AddressNumberTextBox)
        Me.Controls.Add(ContactNameLabel)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(CompanyNameLabel)
        Me.Controls.Add(Me.CompanyNameTextBox)
        Me.Controls.Add(RegionLabel)
        Me.Controls.Add(Me.RegionTextBox)
        Me.Controls.Add(PostalCodeLabel)
        Me.Controls.Add(Me.PhoneTextBox)
        Me.Controls.Add(Me.PostalCodeTextBox)
        Me.Controls.Add(TaxNumberLabel)
        Me.Controls.Add(PhoneLabel)
        Me.Controls.Add(Me.TaxNumberTextBox)
        Me.Name = "FormClienteInfo"
        Me.ShowInTaskbar = False
        Me.Text = "FormClienteInfo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalvitiaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CustomersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JalvitiaDataSet As zalreVan.jalvitiaDataSet
    Friend WithEvents CustomersTableAdapter As zalreVan.jalvitiaDataSetTableAdapters.CustomersTableAdapter

    Friend WithEvents TextBoxVIP As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxCity As System.Windows.Forms.ComboBox
    Friend WithEvents CustomerIDLabel1 As System.Windows.Forms.Label
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CompanyNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PostalCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiscountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemarkTextBox As System.Windows.Forms.TextBox
End Class
