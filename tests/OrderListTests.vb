Imports zalreVan

' The order list and the customer screen.
<Collection("UI")>
Public Class OrderListTests

    Public Sub New()
        TestDatabase.Use()
    End Sub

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
        Dim form = Global.zalreVan.My.MyProject.Forms.FormOrderlists
        form.Show()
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
End Class
