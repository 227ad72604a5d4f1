Imports zalreVan

' The picture-order screen FormOrderPIC2012, opened from the main menu as a user opens it.
<Collection("UI")>
Public Class FormOrderPIC2012Tests
    Implements IDisposable

    ''' <summary>
    ''' These are the shared My.Forms default instances, the same ones the main menu opens. Settings
    ''' are the program's live settings, changed per test below.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.zalreVan.My.MyProject.MyForms = Global.zalreVan.My.MyProject.Forms
    Private ReadOnly Settings As Global.zalreVan.My.MySettings = Global.zalreVan.My.Settings
    Private ReadOnly form As FormOrderPIC2012
    ''' <summary>
    ''' A random six-character tag per test instance keeps this class's products and categories
    ''' apart from other rows, so the find box matches only them.
    ''' </summary>
    Private ReadOnly prefix As String = "T12-" & Guid.NewGuid().ToString("N").Substring(0, 6)
    Private ReadOnly ids As New List(Of Integer)
    Private ReadOnly categories As New List(Of Integer)

    ' Opens the screen on three products of its own: 1.50 with a picture, 4.00 (price 2 2.20, a supplier of its own)
    ' in the same category, 2.00 in another; the find box narrows the list to them.
    Public Sub New()
        TestDatabase.Use()
        ' These settings are fixed before the menu click, so the screen opens unlocked, on first
        ' prices, with the picture column shown and the second-price fields hidden.
        Settings.isLock = False
        Settings.OrdersUsePrice2 = False
        Settings.Order2010PIC_noColPic = True
        Settings.Order2010PIC_showPrice2 = False
        Settings.Language = ""
        For Each name In {"甲类", "乙类"}
            ' Two categories are created: A and B share the first, and C is alone in the second.
            ' The category filter test relies on this split.
            categories.Add(Convert.ToInt32(Execute("INSERT INTO [Categories] ([CategoryName]) VALUES (@p0); SELECT SCOPE_IDENTITY()", prefix & name)))
        Next
        ids.Add(AddProduct(prefix & "-A", prefix & "-UA", "测试甲", 1.5D, TestDatabase.PictureBytes(), categories(0)))
        ids.Add(AddProduct(prefix & "-B", prefix & "-UB", "测试乙", 4D, Nothing, categories(0)))
        ids.Add(AddProduct(prefix & "-C", prefix & "-UC", "测试丙", 2D, Nothing, categories(1)))
        ' @p0 is used both as SupplierID and in WHERE, so B's supplier ID equals its own product
        ' ID, a supplier no other test product has.
        Execute("UPDATE [Products] SET [UnitPrice2]=2.2, [SupplierID]=@p0 WHERE [ProductID]=@p0", ids(1))
        Forms.FormMainMenu.图片下单ToolStripMenuItem.PerformClick()
        form = Forms.FormOrderPIC2012
        form.TextBoxFind.Text = prefix
        ' Find with the prefix leaves just the three products, so positions 0, 1 and 2 in the
        ' tests are A, B and C.
        form.ButtonFind.PerformClick()
        Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing must dispose the screen, so the next test's menu click opens a fresh default
        ' instance.
        form.Close()
        Pump()
        Assert.True(form.IsDisposed)
    End Sub

    Private Sub AddLine(index As Integer, quantity As String)
        ' The binding position chooses the product that ADD takes. The quantity text must be
        ' numeric, or ADD stays disabled.
        form.ProductsBindingSource.Position = index
        form.TextBoxCantidad.Text = quantity
        form.ButtonADD.PerformClick()
    End Sub

    Private Function Lines() As List(Of String)
        ' Each line is read as id|barcode|quantity|price|name|user code, with the quantity trimmed
        ' of zeros and the price to two decimals; 2 of A gives |2|1.50|.
        Return form.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).Select(
            Function(r) String.Join("|", r.Cells("ProductID").Value, r.Cells("BarCode").Value, CDec(r.Cells("Cantidad").Value).ToString("0.##"), CDec(r.Cells("price").Value).ToString("0.00"), r.Cells("ColumnName").Value, r.Cells("ColumnUsercode").Value)).ToList()
    End Function

    <Fact>
    Public Sub MenuOpensScreenWithProductsAndPicture()
        Assert.True(form.Visible)
        Assert.True(Is2012)
        Assert.Equal(3, form.ProductsBindingSource.Count)
        Assert.Equal(prefix & "-A", form.BarCodeTextBox.Text)
        Assert.NotNull(form.PictureBox1.Image)
        ' B has no picture, so moving to it clears the box instead of keeping A's picture.
        form.ProductsBindingSource.Position = 1
        Assert.Null(form.PictureBox1.Image)
        Assert.Equal("4.00", form.UnitPriceTextBox.Text)
    End Sub

    <Fact>
    Public Sub AddBuildsLinesAndTheTotalShowsWhenAsked()
        AddLine(0, "2")
        AddLine(1, "3")
        Assert.Equal({$"{ids(0)}|{prefix}-A|2|1.50|测试甲|{prefix}-UA", $"{ids(1)}|{prefix}-B|3|4.00|测试乙|{prefix}-UB"}, Lines())
        Assert.NotNull(form.ProductsRemoteDataGridView.Rows(0).Cells("ColumnPIC").Value)
        ' The total stays 0.00 until LabelTotal is clicked. The click computes 2×1.50 + 3×4.00 =
        ' 15.00, and a second click clears it back to 0.00.
        Assert.Equal("0.00", form.LabelTotal.Text)
        Raise(form.LabelTotal, "OnClick", EventArgs.Empty)
        Assert.Equal("15.00", form.LabelTotal.Text)
        ' The same click fills PidCount and PidI with the lines' barcodes in line order.
        Assert.Equal(2, PidCount)
        Assert.Equal({prefix & "-A", prefix & "-B"}, PidI.Take(2))
        Raise(form.LabelTotal, "OnClick", EventArgs.Empty)
        Assert.Equal("0.00", form.LabelTotal.Text)
    End Sub

    <Fact>
    Public Sub AddIsEnabledOnlyForANumericQuantity()
        ' The screen opens with the quantity box empty: 添加 adds nothing.
        form.ButtonADD.PerformClick()
        Assert.Empty(Lines())
        form.TextBoxCantidad.Text = "x"
        ' Enabled follows the quantity text: x disables ADD and 2.5 enables it.
        Assert.False(form.ButtonADD.Enabled)
        form.TextBoxCantidad.Text = "2.5"
        Assert.True(form.ButtonADD.Enabled)
    End Sub

    <Fact>
    Public Sub PriceTwoTakesThePriceWhenZeroAndIsAddedWhileOn()
        Settings.OrdersUsePrice2 = True
        form.ProductsBindingSource.Position = 1
        ' With OrdersUsePrice2 on, the second price box shows B's UnitPrice2 of 2.20.
        Assert.Equal("2.20", form.UnitPriceTextBox2.Text)
        ' Product C has no second price: the box takes C's own first price, not the one shown before.
        form.ProductsBindingSource.Position = 2
        Assert.Equal("2.00", form.UnitPriceTextBox2.Text)
        AddLine(1, "1")
        ' B's added line takes its second price, 2.20, rather than its first price of 4.00.
        Assert.EndsWith("|1|2.20|测试乙|" & prefix & "-UB", Lines()(0))
        ' Product C has no second price at all: the line takes its first price.
        AddLine(2, "1")
        Assert.EndsWith("|1|2.00|测试丙|" & prefix & "-UC", Lines()(1))
        Settings.OrdersUsePrice2 = False
        ' With the setting off, a non-numeric first price is shown as 0.00.
        form.UnitPriceTextBox.Text = "abc"
        Assert.Equal("0.00", form.UnitPriceTextBox.Text)
    End Sub

    <Fact>
    Public Sub RemoveAndClickOnALineAndReset()
        AddLine(0, "2")
        AddLine(1, "3")
        Raise(form.LabelTotal, "OnClick", EventArgs.Empty)
        Raise(form.ProductsRemoteDataGridView, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
        Assert.Equal(0, form.ProductsBindingSource.Position)
        Raise(form.ProductsRemoteDataGridView, "OnCellContentClick", New DataGridViewCellEventArgs(form.ColumnDel.Index, 0))
        Assert.Single(Lines())
        Assert.Equal("12.00", form.LabelTotal.Text)
        ' Reset empties the lines and the total, and also the PidCount filled by the earlier total
        ' click.
        form.ButtonReset.PerformClick()
        Assert.Empty(Lines())
        Assert.Equal("0.00", form.LabelTotal.Text)
        Assert.Equal(0, PidCount)
    End Sub

    <Fact>
    Public Sub SaveWritesTheOrderLogsItAndTheOrderListShowsIt()
        Dim before = CInt(Execute("SELECT COUNT(*) FROM [Orders]"))
        ' Saving with no lines adds no order, which the unchanged count shows.
        form.ButtonADDPerdido.PerformClick()
        Assert.Equal(before, CInt(Execute("SELECT COUNT(*) FROM [Orders]")))
        AddLine(0, "2")
        AddLine(2, "1")
        form.DateTimePicker1.Value = #2027-01-15#
        form.ButtonADDPerdido.PerformClick()
        ' The newest OrderID is taken as the order just saved.
        Dim oid = CInt(Execute("SELECT MAX([OrderID]) FROM [Orders]"))
        ' SubTotal is 2×1.50 + 1×2.00 = 5.00, and the same figure goes to Sys_log_All.
        Assert.Equal(5D, CDec(Execute("SELECT [SubTotal] FROM [Orders] WHERE [OrderID]=@p0", oid)))
        Assert.Equal(#2027-01-15#, CDate(Execute("SELECT [RequiredDate] FROM [Orders] WHERE [OrderID]=@p0", oid)).Date)
        ' Each detail line keeps its product's user code; C's line is checked here, then the count
        ' confirms exactly two lines.
        Assert.Equal(prefix & "-UC", Execute("SELECT [UserCode] FROM [Order Details] WHERE [OrderID]=@p0 AND [ProductID]=@p1", oid, ids(2)))
        Assert.Equal(2, CInt(Execute("SELECT COUNT(*) FROM [Order Details] WHERE [OrderID]=@p0", oid)))
        Assert.Equal(5D, CDec(Execute("SELECT [SubTotal] FROM [Sys_log_All] WHERE [OrderID]=@p0", oid)))
        ' A successful save also clears the lines on the screen.
        Assert.Empty(Lines())
        Forms.FormMainMenu.订单ToolStripMenuItem.PerformClick()
        Pump()
        Dim listed = Forms.FormOrderlists.OrdersDataGridView.Rows.Cast(Of DataGridViewRow).Any(Function(r) CInt(r.Cells(0).Value) = oid)
        Forms.FormOrderlists.Close()
        Assert.True(listed)
    End Sub

    <Fact>
    Public Sub OrderListOpensASavedOrderHere()
        AddLine(1, "3")
        AddLine(0, "2")
        form.ButtonADDPerdido.PerformClick()
        Dim oid = CInt(Execute("SELECT MAX([OrderID]) FROM [Orders]"))
        ' This screen left Is2012 set when it opened, as the first test checks, so 打开 fills this
        ' screen's lines with the selected order.
        Forms.FormMainMenu.订单ToolStripMenuItem.PerformClick()
        Pump()
        Dim list = Forms.FormOrderlists
        Dim row = list.OrdersDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = oid)
        list.OrdersDataGridView.CurrentCell = row.Cells(0)
        list.打开ToolStripMenuItem.PerformClick()
        list.Close()
        ' Ordered by user code: A before B; the user code goes into the barcode column.
        Assert.Equal({$"{ids(0)}|{prefix}-UA|2|1.50||", $"{ids(1)}|{prefix}-UB|3|4.00||"}, Lines())
    End Sub

    <Fact>
    Public Sub FindNarrowsTheListAndAScannedCodeMovesToItsProduct()
        ' Typing a full user code, without pressing Find, moves to that product: C at position 2,
        ' with the list unchanged.
        form.TextBoxFind.Text = prefix & "-UC"
        Assert.Equal(2, form.ProductsBindingSource.Position)
        form.TextBoxFind.Text = prefix & "-UB"
        form.ButtonFind.PerformClick()
        ' Find with B's user code narrows the list to B alone. An empty find brings back at least
        ' the three products, plus whatever else the database holds.
        Assert.Equal(1, form.ProductsBindingSource.Count)
        Assert.Equal(prefix & "-B", form.BarCodeTextBox.Text)
        form.TextBoxFind.Text = ""
        form.ButtonFind.PerformClick()
        Assert.True(form.ProductsBindingSource.Count >= 3)
    End Sub

    <Fact>
    Public Sub CategorySupplierAndPictureFilters()
        ' The filters use the current product, B. Its supplier is its own, so only B matches; its
        ' category holds A and B but not C.
        form.ProductsBindingSource.Position = 1
        form.供应商ToolStripMenuItem.PerformClick()
        Assert.Contains(prefix & "-B", Codes())
        Assert.DoesNotContain(prefix & "-A", Codes())
        form.类别ToolStripMenuItem.PerformClick()
        Assert.Contains(prefix & "-A", Codes())
        Assert.DoesNotContain(prefix & "-C", Codes())
        ' 无图 keeps B and drops A, and 有图 does the opposite; 显示全部 brings C back.
        form.无图ToolStripMenuItem.PerformClick()
        Assert.Contains(prefix & "-B", Codes())
        Assert.DoesNotContain(prefix & "-A", Codes())
        form.有图ToolStripMenuItem.PerformClick()
        Assert.Contains(prefix & "-A", Codes())
        Assert.DoesNotContain(prefix & "-B", Codes())
        form.显示全部ToolStripMenuItem.PerformClick()
        Assert.Contains(prefix & "-C", Codes())
        ' Choosing the second category in the combo box filters to it, listing C and not A.
        form.CategoryIDComboBox.SelectedValue = categories(1)
        Assert.Contains(prefix & "-C", Codes())
        Assert.DoesNotContain(prefix & "-A", Codes())
    End Sub

    Private Function Codes() As List(Of String)
        ' Filter results are read from the data set's ProductsRemote table, not from the grid.
        Return form.JalvitiaDataSet.ProductsRemote.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("BarCode"))).ToList()
    End Function

    <Fact>
    Public Sub LockDisablesTheMenuUntilTheCodeIsGiven()
        ' The first click locks without asking, which disables the main menu's 订单 item and this
        ' screen's reset button.
        form.Button1.PerformClick()
        Assert.True(Settings.isLock)
        Assert.False(Forms.FormMainMenu.订单ToolStripMenuItem.Enabled)
        Assert.False(form.ButtonReset.Enabled)
        ' A wrong code leaves the lock on. 0000 unlocks because it matches the UnlockCode that the
        ' 2013 tests restore.
        AnswerNextDialog(DialogResult.OK, "1234")
        form.Button1.PerformClick()
        Assert.True(Settings.isLock)
        AnswerNextDialog(DialogResult.OK, "0000")
        form.Button1.PerformClick()
        Assert.False(Settings.isLock)
        Assert.True(Forms.FormMainMenu.设置ToolStripMenuItem.Enabled)
        Assert.True(form.LinkLabelConfig.Enabled)
    End Sub

    <Fact>
    Public Sub ConfigDialogHidesThePictureColumnAndUpdateScreenCountsProducts()
        ' The config dialog is modal, so a 100 ms timer waits for it to show, unticks
        ' CheckBoxNoColPic and presses OK from inside the dialog's loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Not Forms.FormOrderPIC_Config.Visible Then Return
                               t.Stop()
                               Forms.FormOrderPIC_Config.CheckBoxNoColPic.Checked = False
                               Forms.FormOrderPIC_Config.ButtonOK.PerformClick()
                           End Sub
        t.Start()
        Raise(form.LinkLabelConfig, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        ' Unticking sets Order2010PIC_noColPic to False and hides ColumnPIC. Setting it True again
        ' shows the column at once, so the grid follows the setting directly.
        Assert.False(Settings.Order2010PIC_noColPic)
        Assert.False(form.ColumnPIC.Visible)
        Settings.Order2010PIC_noColPic = True
        Assert.True(form.ColumnPIC.Visible)
        Raise(form.LinkLabelUpdate, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
        ' The update link opens FormOrderPIC2010_Sync, whose result text names this screen's title
        ' and its product row count.
        Dim said = Forms.FormOrderPIC2010_Sync.LabelResult.Text
        Forms.FormOrderPIC2010_Sync.Close()
        Assert.Contains(form.Text & ": " & form.JalvitiaDataSet.ProductsRemote.Rows.Count & " 个产品", said)
    End Sub

    <Fact>
    Public Sub HideButtonsAndSwitches()
        ' ButtonHide toggles the navigator, saves the state in Order2010PIC_showNaviBar and reads
        ' >> while the navigator is hidden.
        form.ButtonHide.PerformClick()
        Assert.False(form.ProductsBindingNavigator.Visible)
        Assert.Equal(">>", form.ButtonHide.Text)
        Assert.False(Settings.Order2010PIC_showNaviBar)
        form.ButtonHide.PerformClick()
        Assert.True(Settings.Order2010PIC_showNaviBar)
        form.ButtonHide2.PerformClick()
        Assert.False(form.ProductsRemoteDataGridView.Visible)
        form.ButtonHide2.PerformClick()
        ' Flipping CheckBoxPrice2 puts PanelP2 at top 2 when checked and 51 when not. The test
        ' flips from whatever state the box starts in.
        form.CheckBoxPrice2.Checked = Not form.CheckBoxPrice2.Checked
        Assert.Equal(If(form.CheckBoxPrice2.Checked, 2, 51), form.PanelP2.Top)
        ' Showing the second price shows PanelBulto2 and ProductName2TextBox and hides
        ' QuantityPerUnitTextBox.
        form.CheckBoxOrder2010PIC_showPrice2.Checked = True
        Assert.True(form.PanelBulto2.Visible)
        Assert.True(form.ProductName2TextBox.Visible)
        Assert.False(form.QuantityPerUnitTextBox.Visible)
        form.CheckBoxOrder2010PIC_showPrice2.Checked = False
        Assert.False(form.ProductName2TextBox.Visible)
    End Sub

    <Fact>
    Public Sub APictureThatFailsSwitchesBoxesAndHidesThePictureColumn()
        ' Three bytes stored as the image cannot be read as a picture, so moving to this product
        ' takes the screen's failure path.
        Dim bad = AddProduct(prefix & "-BAD", prefix & "-UBAD", "坏图", 1D, {1, 2, 3})
        Try
            form.ButtonFind.PerformClick()
            ' Find reloads the list so it includes the new product, which is then located by
            ' ProductID.
            form.ProductsBindingSource.Position = form.ProductsBindingSource.Find("ProductID", bad)
            Assert.True(form.PictureBox2.Visible)
            Assert.False(form.PictureBox1.Visible)
            ' The failure turns Order2010PIC_noColPic off and hides ColumnPIC. It also logs a row
            ' whose Employye column holds the error text.
            Assert.False(Settings.Order2010PIC_noColPic)
            Assert.False(form.ColumnPIC.Visible)
            Assert.Contains("图片下单切换图片错误", CStr(Execute("SELECT [Employye] FROM [Sys_log_All] ORDER BY [ID] DESC")))
        Finally
            ' The broken picture leaves the database again, so other screens open normally.
            Execute("DELETE FROM [Products] WHERE [ProductID]=@p0", bad)
        End Try
    End Sub

    <Fact>
    Public Sub MemoryTestAddsEachProductAndSavesTheOrderFile()
        ' The run writes its lines to this file in AppPath. Deleting the file first makes its
        ' appearance the signal that the run has finished.
        Dim file = IO.Path.Combine(AppPath, "OrderPIC2010_temp.txt")
        IO.File.Delete(file)
        ' Yes answers the run's confirmation, then messages are pumped for up to 20 seconds while
        ' the run goes on.
        AnswerNextDialog(DialogResult.Yes)
        Raise(form.BindingNavigatorCountItem, "OnClick", EventArgs.Empty)
        Dim until = Now.AddSeconds(20)
        ' Each saved line is barcode, quantity and price, tab-separated: the quantity is the row's
        ' position plus one and the price has four decimals, so B gives 2 and 4.0000.
        While Not IO.File.Exists(file) AndAlso Now < until
            Pump()
        End While
        ' The run stops on the last row, before adding it.
        Assert.Equal({prefix & "-A" & vbTab & "1" & vbTab & "1.5000", prefix & "-B" & vbTab & "2" & vbTab & "4.0000"}, IO.File.ReadAllLines(file))
    End Sub
End Class
