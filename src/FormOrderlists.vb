Public Class FormOrderlists

    Private Sub FormOrderlists_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '这行代码将数据加载到表“JalvitiaDataSet.Orders”中。您可以根据需要移动或删除它。
        Try
            ' A fill error is shown, as a failed click on an order is, and the order list stays empty.
            OrdersTableAdapter.Fill(JalvitiaDataSet.Orders)
            ' Mono's grid takes its columns from the list it is bound to, so the lines grid is bound
            ' again once the orders, and with them the lines of the current order, are there.
            Order_DetailsDataGridView.DataSource = Nothing
            Order_DetailsDataGridView.DataSource = Order_DetailsBindingSource

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub OrdersDataGridView_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellClick
        ' Column 0 holds OrderID, and the details grid binds through the order relation, so only
        ' the clicked order's lines show.
        Try
            '这行代码将数据加载到表“JalvitiaDataSet.Order_Details”中。您可以根据需要移动或删除它。
            Order_DetailsTableAdapter.Fill(JalvitiaDataSet.Order_Details, OrdersDataGridView.Item(0, OrdersDataGridView.CurrentRow.Index).Value)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub OrdersDataGridView_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrdersDataGridView.CellContentClick


    End Sub

    Private Sub 打开ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 打开ToolStripMenuItem.Click
        If OrdersDataGridView.CurrentRow Is Nothing Then Exit Sub
        ' Both version checks run independently, so if both flags are set, both sheet forms load
        ' the order.
        If Is2013 Then
            FormOrderPic2013.loadOrders(OrdersDataGridView.Item(0, OrdersDataGridView.CurrentRow.Index).Value)
        End If
        If Is2012 Then
            FormOrderPIC2012.loadOrders(OrdersDataGridView.Item(0, OrdersDataGridView.CurrentRow.Index).Value)
        End If
    End Sub
End Class
