Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Program-wide variables and routines that the forms and MyApplication use unqualified.
''' </summary>
Module ModuleMain
    ''' <summary>The last step a handler reached, written into error logs.</summary>
    Public ErrLocation As String = ""
    ''' <summary>The employee named in log lines; empty until something sets it.</summary>
    Public EmployeID As String = ""
    ''' <summary>The program's folder.</summary>
    Public AppPath As String = Application.StartupPath
    ''' <summary>The customer number handed to FormClienteInfo, which hands back its INSERT statement.</summary>
    Public CustomerInfoID As String
    ''' <summary>Which picture-order form is open.</summary>
    Public Is2012 As Boolean
    Public Is2013 As Boolean
    ''' <summary>The current order as calc leaves it: product codes, quantities and prices, PidCount items.</summary>
    Public PidI() As String
    Public PidC() As Decimal
    Public PidPrice() As Decimal
    Public PidCount As Integer

    ''' <summary>
    ''' Adds a row to Sys_log_All. A system warning passes ("0", message, 9999); the order screens pass
    ''' a saved order's number and total.
    ''' </summary>
    Public Sub Set_log_sale(ByVal OrderID As String, ByVal Employye As String, ByVal SubTotal As Decimal)
        Using con As New SqlConnection(My.Settings.ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand("INSERT INTO [Sys_log_All] ([OrderID],[Employye],[OrderDate],[SubTotal]) VALUES (@OrderID,@Employye,@OrderDate,@SubTotal)", con)
            cmd.Parameters.AddWithValue("@OrderID", CInt(OrderID))
            cmd.Parameters.AddWithValue("@Employye", Employye)
            cmd.Parameters.AddWithValue("@OrderDate", Now)
            cmd.Parameters.AddWithValue("@SubTotal", SubTotal)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The product's picture bytes, or Nothing when it has none.</summary>
    Public Function SQL_quiryIMG(ByVal ProductID As Integer) As Object
        Using con As New SqlConnection(My.Settings.ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand("SELECT [Image] FROM [Products] WHERE [ProductID]=@ProductID", con)
            cmd.Parameters.AddWithValue("@ProductID", ProductID)
            Dim obj As Object = cmd.ExecuteScalar()
            If IsDBNull(obj) Then Return Nothing
            Return obj
        End Using
    End Function

    ''' <summary>
    ''' Runs a one-value query and returns the first column of the first row; with NullAsEmpty, no value
    ''' comes back as an empty string.
    ''' </summary>
    Public Function SQL_quiry1(ByVal sql As String, Optional ByVal NullAsEmpty As Boolean = False) As Object
        Using con As New SqlConnection(My.Settings.ConnectionString)
            con.Open()
            Dim obj As Object = New SqlCommand(sql, con).ExecuteScalar()
            If NullAsEmpty AndAlso (obj Is Nothing OrElse IsDBNull(obj)) Then Return ""
            Return obj
        End Using
    End Function

    ''' <summary>The value as text with two decimals; text that is not a number throws.</summary>
    Public Function FormatNumber_SaleGarritecBits(ByVal value As Object) As String
        Return Format(CDec(value), "0.00")
    End Function

    Public Function FormatNumber_SaleDiamelBits(ByVal value As Object) As String
        Return FormatNumber_SaleGarritecBits(value)
    End Function

    ''' <summary>
    ''' The price an order line takes for a product of the list: its second price while OrdersUsePrice2
    ''' is on, unless that is zero or missing (as the price-2 box shows it), else its first price.
    ''' </summary>
    Public Function Order_Price(ByVal product As DataRowView) As Decimal
        If My.Settings.OrdersUsePrice2 AndAlso Not IsDBNull(product("UnitPrice2")) AndAlso product("UnitPrice2") <> 0 Then Return product("UnitPrice2")
        Return product("UnitPrice")
    End Function

    ''' <summary>Writes the order held in PidI/PidC/PidPrice to a text file, one line an item: code, quantity, price.</summary>
    Public Sub Save_P(ByVal path As String)
        Using sw As New StreamWriter(path, False)
            For i As Integer = 0 To PidCount - 1
                sw.WriteLine(PidI(i) & vbTab & PidC(i) & vbTab & PidPrice(i))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Saves an order screen's lines (columns ProductID, Cantidad and price) as a new order: a row in
    ''' Orders and one in [Order Details] a line, with the product's codes and name. Returns the OrderID.
    ''' </summary>
    Public Function Save_Order(ByVal lines As DataGridView, ByVal RequiredDate As Date, ByVal SubTotal As Decimal) As Integer
        Using con As New SqlConnection(My.Settings.ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand("INSERT INTO [Orders] ([Odate],[RequiredDate],[SubTotal]) VALUES (@Odate,@RequiredDate,@SubTotal); SELECT CAST(SCOPE_IDENTITY() AS int)", con)
            cmd.Parameters.AddWithValue("@Odate", Now)
            cmd.Parameters.AddWithValue("@RequiredDate", RequiredDate)
            cmd.Parameters.AddWithValue("@SubTotal", SubTotal)
            Save_Order = cmd.ExecuteScalar()
            For Each row As DataGridViewRow In lines.Rows
                cmd = New SqlCommand("INSERT INTO [Order Details] ([OrderID],[ProductID],[BarCode],[UserCode],[ProductName],[Quantity],[UnitPrice]) SELECT @OrderID,[ProductID],[BarCode],[UserCode],[ProductName],@Quantity,@UnitPrice FROM [Products] WHERE [ProductID]=@ProductID", con)
                cmd.Parameters.AddWithValue("@OrderID", Save_Order)
                cmd.Parameters.AddWithValue("@ProductID", CInt(row.Cells("ProductID").Value))
                cmd.Parameters.AddWithValue("@Quantity", CDec(row.Cells("Cantidad").Value))
                cmd.Parameters.AddWithValue("@UnitPrice", CDec(row.Cells("price").Value))
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Function
End Module
