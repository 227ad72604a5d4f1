''' <summary>
''' Loads one customer into the form's data set by the number held in CustomerInfoID, then reuses
''' that same variable to hold an SQL INSERT statement built from the form's bound fields, and
''' closes the form.
''' </summary>
Public Class FormClienteInfo

    Private Sub FormClienteInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CInt needs CustomerInfoID to hold numeric text here, and the fill must run before the
        ' next statement overwrites it.
        Me.CustomersTableAdapter.FillByCustomerID(Me.JalvitiaDataSet.Customers, CInt(CustomerInfoID))
        ' Each value has its single quotes doubled so it stays inside its literal, e.g. O'Brien
        ' becomes O''Brien. Phone, Fax and Discount get plain quoted literals, while the rest get
        ' N-prefixed Unicode literals.
        CustomerInfoID = " INSERT INTO [Customers] ([CompanyName] ,[ContactName]  ,[TaxNumber] ,[Address] ,[AddressNumber],[City] ,[Region]  ,[PostalCode]  ,[Phone]  ,[Fax] ,[Discount]  ,[Remark]   ,[VIPID])     VALUES( N'" & _
        Me.CompanyNameTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.ContactNameTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.TaxNumberTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.AddressTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.AddressNumberTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.ComboBoxCity.Text.Replace("'", "''") & "',N'" & _
        Me.RegionTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.PostalCodeTextBox.Text.Replace("'", "''") & "','" & _
        Me.PhoneTextBox.Text.Replace("'", "''") & "','" & _
        Me.FaxTextBox.Text.Replace("'", "''") & "','" & _
        Me.DiscountTextBox.Text.Replace("'", "''") & "', N'" & _
        Me.RemarkTextBox.Text.Replace("'", "''") & "',N'" & _
        Me.TextBoxVIP.Text.Replace("'", "''") & "')" & vbCrLf

        Me.Close()
    End Sub

End Class
