Imports zalreVan
Imports zalreVan.jalvitiaDataSetTableAdapters

' The typed data set and its table adapters, the order list and the customer screen.
<Collection("UI")>
Public Class DataSetTests

    Public Sub New()
        TestDatabase.Use()
    End Sub

    Private Shared ReadOnly Property Forms As Global.zalreVan.My.MyProject.MyForms
        Get
            Return Global.zalreVan.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub OrderListShowsOrdersAndClickedOrderLines()
        Dim p1 = AddProduct("OL-1", "OL-U1", "订单产品1", 1.5D)
        Dim p2 = AddProduct("OL-2", "OL-U2", "订单产品2", 4D)
        Dim lines As New DataGridView
        lines.Columns.Add("ProductID", "") : lines.Columns.Add("Cantidad", "") : lines.Columns.Add("price", "")
        lines.Rows.Add(p1, 2D, 1.5D)
        lines.Rows.Add(p2, 3D, 4D)
        Dim oid = Save_Order(lines, #2026-12-20#, 15D)
        Dim other = Save_Order(New DataGridView, #2026-12-21#, 0D)
        Forms.FormMainMenu.订单ToolStripMenuItem.PerformClick()
        Dim form = Forms.FormOrderlists
        Pump()
        Dim ids = form.OrdersDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)).ToList()
        Dim row = form.OrdersDataGridView.Rows(ids.IndexOf(oid))
        form.OrdersDataGridView.CurrentCell = row.Cells(0)
        Raise(form.OrdersDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
        Pump()
        Dim shown = form.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & CInt(r.Cells(4).Value)).ToList()
        form.Close()
        Assert.Contains(other, ids)
        Assert.Equal({"OL-1|OL-U1|2", "OL-2|OL-U2|3"}, shown)
    End Sub

    <Fact>
    Public Sub CustomerMenuTurnsCustomerIntoInsertStatement()
        Dim id = Convert.ToInt32(Execute("INSERT INTO [Customers] ([CompanyName],[ContactName],[City],[Phone]) VALUES (@p0,@p1,@p2,@p3); SELECT SCOPE_IDENTITY()", "O'Brien 公司", "张三", "Madrid", "555"))
        AnswerNextDialog(DialogResult.OK, id.ToString())
        ' The menu then shows the statement in a message box, which the user closes.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso TypeOf f IsNot FormClienteInfo AndAlso Not AllControls(f).OfType(Of TextBox).Any())
                               If box Is Nothing Then Return
                               box.DialogResult = DialogResult.OK
                               t.Stop()
                           End Sub
        t.Start()
        Forms.FormMainMenu.客户ToolStripMenuItem.PerformClick()
        Assert.StartsWith(" INSERT INTO [Customers]", CustomerInfoID)
        Assert.Contains("VALUES( N'O''Brien 公司',N'张三',", CustomerInfoID)
    End Sub

    <Fact>
    Public Sub CustomerMenuCancelledOpensNothing()
        CustomerInfoID = "unchanged"
        AnswerNextDialog(DialogResult.Cancel)
        Forms.FormMainMenu.客户ToolStripMenuItem.PerformClick()
        Assert.Equal("", CustomerInfoID)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is FormClienteInfo)
    End Sub

    <Fact>
    Public Sub SuppliersAdapterInsertsFindsUpdatesAndDeletes()
        Dim adapter As New SuppliersTableAdapter
        Dim table As New jalvitiaDataSet.SuppliersDataTable
        Assert.Equal(1, adapter.Insert("供应商测试", "李四", Nothing, Nothing, "Vigo", Nothing, Nothing, Nothing, Nothing, 1D, Nothing, 0.5F, Nothing, Nothing, #2026-01-02#, 30, Nothing, Nothing, Nothing))
        Dim id = Convert.ToInt32(Execute("SELECT MAX([SupplierID]) FROM [Suppliers]"))
        Assert.Equal(1, adapter.FillBySupplierID(table, id))
        Dim row = table(0)
        Assert.Equal("Vigo", row("City"))
        row("City") = "Lugo"
        Assert.Equal(1, adapter.Update(table))
        Assert.Equal("Lugo", Execute("SELECT [City] FROM [Suppliers] WHERE [SupplierID]=@p0", id))
        Assert.Equal(1, adapter.Delete(id, "供应商测试", "李四", Nothing, Nothing, "Lugo", Nothing, Nothing, Nothing, Nothing, 1D, Nothing, 0.5F, #2026-01-02#, 30, Nothing, Nothing))
        Assert.Equal(0, adapter.FillBySupplierID(table, id))
    End Sub

    <Fact>
    Public Sub ProductFiltersReturnTheRightProducts()
        AddProduct("FLT-BAR-1", "FLT-U1", "过滤有图", 1D, PictureBytes())
        AddProduct("FLT-BAR-2", "FLT-U2", "过滤无图", 1D)
        Dim adapter As New ProductsRemoteTableAdapter
        Dim table As New jalvitiaDataSet.ProductsRemoteDataTable
        adapter.FillBySQL(table, "%FLT-U%")
        Assert.Equal({"FLT-BAR-1", "FLT-BAR-2"}, table.Rows.Cast(Of DataRow).Select(Function(r) r("BarCode")).OrderBy(Function(b) b))
        adapter.FillByIMGisNull(table)
        Dim withoutPicture = table.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("BarCode"))).ToList()
        Assert.Contains("FLT-BAR-2", withoutPicture)
        Assert.DoesNotContain("FLT-BAR-1", withoutPicture)
    End Sub
End Class
