Imports zalreVan

' The typed data set and its table adapters, the order list and the customer screen.
<Collection("UI")>
Public Class DataSetTests

    ''' <summary>
    ''' Each test starts on the test database's connection strings, because a test may point them
    ''' elsewhere; the order list test below does.
    ''' </summary>
    Public Sub New()
        TestDatabase.Use()
    End Sub

    ''' <summary>
    ''' Goes through the program's My.Forms, so each screen is the same default instance that the
    ''' main menu opens.
    ''' </summary>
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
        ' Two orders are saved: one with the two lines above and one with none. The list must show
        ' both, and the detail grid only the first order's lines.
        Dim oid = Save_Order(lines, #2026-12-20#, 15D)
        Dim other = Save_Order(New DataGridView, #2026-12-21#, 0D)
        Forms.FormMainMenu.订单ToolStripMenuItem.PerformClick()
        Dim form = Forms.FormOrderlists
        ' Pump lets the list finish loading before its grid is read.
        Pump()
        ' Order IDs are read in grid order, and the saved order's row is found by its ID rather
        ' than assumed to be last.
        Dim ids = form.OrdersDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells(0).Value)).ToList()
        Dim row = form.OrdersDataGridView.Rows(ids.IndexOf(oid))
        form.OrdersDataGridView.CurrentCell = row.Cells(0)
        Raise(form.OrdersDataGridView, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
        Pump()
        ' Each detail row is read as barcode|user code|quantity from cells 0, 1 and 4; the first
        ' line gives OL-1|OL-U1|2.
        Dim shown = form.Order_DetailsDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & CInt(r.Cells(4).Value)).ToList()
        form.Close()
        Assert.Contains(other, ids)
        Assert.Equal({"OL-1|OL-U1|2", "OL-2|OL-U2|3"}, shown)
        ' With the database out of reach, opening the list says so.
        Global.zalreVan.My.Settings("jalvitiaConnectionString") = "Data Source=127.0.0.1,1;Initial Catalog=jalvitia;User ID=sa;Password=sa;Connect Timeout=2"
        ' The connection string set above cannot connect, so loading fails. If a message box comes
        ' up, answer closes it, and answer's Enabled turning false records that it did.
        Dim answer = AnswerNextDialog(DialogResult.OK)
        Forms.FormMainMenu.订单ToolStripMenuItem.PerformClick()
        Dim told = Not answer.Enabled
        answer.Stop()
        Forms.FormOrderlists.Close()
        ' The working database is restored before the assertion, so a failure here still leaves
        ' later tests on it.
        TestDatabase.Use()
        Assert.True(told)
    End Sub

    <Fact>
    Public Sub CustomerMenuTurnsCustomerIntoInsertStatement()
        ' The company name holds an apostrophe and Chinese text, so the statement must double the
        ' quote and keep both inside N'' literals.
        Dim id = Convert.ToInt32(Execute("INSERT INTO [Customers] ([CompanyName],[ContactName],[City],[Phone]) VALUES (@p0,@p1,@p2,@p3); SELECT SCOPE_IDENTITY()", "O'Brien 公司", "张三", "Madrid", "555"))
        ' ask answers the number prompt, arms a timer to close the message box that follows, opens
        ' the customer menu and returns what the menu left in CustomerInfoID.
        Dim ask = Function(number As String) As String
                      AnswerNextDialog(DialogResult.OK, number)
                      ' The menu then shows the statement in a message box, which the user closes.
                      Dim t As New Timer With {.Interval = 100}
                      AddHandler t.Tick, Sub()
                                             ' The message box is told apart from the other
                                             ' windows because it is modal, is not FormClienteInfo
                                             ' and holds no TextBox.
                                             Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso TypeOf f IsNot FormClienteInfo AndAlso Not AllControls(f).OfType(Of TextBox).Any())
                                             ' The timer ticks every 100 ms until the box is up,
                                             ' then closes it once and stops.
                                             If box Is Nothing Then Return
                                             box.DialogResult = DialogResult.OK
                                             t.Stop()
                                         End Sub
                      t.Start()
                      Forms.FormMainMenu.客户ToolStripMenuItem.PerformClick()
                      Return CustomerInfoID
                  End Function
        Dim statement = ask(id.ToString())
        Assert.StartsWith(" INSERT INTO [Customers]", statement)
        Assert.Contains("VALUES( N'O''Brien 公司',N'张三',", statement)
        ' A number with no customer gives empty values, not the previous customer's.
        Assert.Contains("VALUES( N'',N'',", ask((id + 1000).ToString()))
    End Sub

    <Fact>
    Public Sub CustomerMenuCancelledOpensNothing()
        ' The menu must overwrite this value, so the assertion shows that cancelling clears it to
        ' empty.
        CustomerInfoID = "unchanged"
        AnswerNextDialog(DialogResult.Cancel)
        Forms.FormMainMenu.客户ToolStripMenuItem.PerformClick()
        Assert.Equal("", CustomerInfoID)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is FormClienteInfo)
    End Sub
End Class
