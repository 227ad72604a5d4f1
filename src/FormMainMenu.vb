''' <summary>
''' The main menu: opens the picture-order screens, the order list, the customer screen, the update
''' screen and the settings. The picture-order screens disable the last four while they are locked.
''' </summary>
Public Class FormMainMenu

    Private Sub FormMainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A lock saved in an earlier run is in force from the start.
        设置ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
        订单ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
        客户ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
        更新ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
    End Sub

    Private Sub 图片下单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片下单ToolStripMenuItem.Click
        FormOrderPIC2012.Show()
        Is2012 = True
        FormOrderPIC2012.loadProduct()
    End Sub

    Private Sub 图片墙下单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 图片墙下单ToolStripMenuItem.Click
        FormOrderPic2013.Show()
        Is2013 = True
        FormOrderPic2013.loadProduct()
    End Sub

    Private Sub 订单ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 订单ToolStripMenuItem.Click
        FormOrderlists.Show()
    End Sub

    Private Sub 客户ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 客户ToolStripMenuItem.Click
        ' FormClienteInfo takes the customer number in CustomerInfoID and leaves its INSERT statement there.
        CustomerInfoID = InputBox("客户号", "客户")
        If CustomerInfoID.Length = 0 Then Exit Sub
        FormClienteInfo.ShowDialog()
        ' Disposed, so the next number starts afresh: a number with no customer gives empty values.
        FormClienteInfo.Dispose()
        MsgBox(CustomerInfoID, MsgBoxStyle.OkOnly, "客户")
    End Sub

    Private Sub 更新ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更新ToolStripMenuItem.Click
        FormOrderPIC2010_Sync.Show()
    End Sub

    Private Sub 设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 设置ToolStripMenuItem.Click
        FormOrderPIC_Config.ShowDialog()
    End Sub
End Class
