Imports zalreVan

' The picture-wall order screen FormOrderPic2013, opened from the main menu as a user opens it.
<Collection("UI")>
Public Class FormOrderPic2013Tests
    Implements IDisposable

    ''' <summary>
    ''' These are the My.Forms default instances, as the main menu opens them.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.zalreVan.My.MyProject.MyForms = Global.zalreVan.My.MyProject.Forms
    Private ReadOnly Settings As Global.zalreVan.My.MySettings = Global.zalreVan.My.Settings
    Private ReadOnly form As FormOrderPic2013
    ''' <summary>
    ''' A per-instance tag keeps this class's six products apart from other rows, so Find lists only
    ''' them.
    ''' </summary>
    Private ReadOnly prefix As String = "T13-" & Guid.NewGuid().ToString("N").Substring(0, 6)
    Private ReadOnly ids As New List(Of Integer)

    ' Opens the screen on six products of its own (prices 1 to 6, pictures on all but the fifth); the
    ' find box narrows the list to them.
    Public Sub New()
        TestDatabase.Use()
        Settings.isLock = False
        Settings.OrdersUsePrice2 = False
        Settings.Order2010PIC_noColPic = True
        Settings.Order2010PIC_showPrice2 = False
        For i = 1 To 6
            ' Product i costs i and gets category ID ids.Count + 1, that is 1 to 6, so no two
            ' share a category. Every product but the fifth has a picture.
            ids.Add(AddProduct($"{prefix}-{i}", $"{prefix}-U{i}", "墙" & i, i, If(i = 5, Nothing, TestDatabase.PictureBytes()), ids.Count + 1))
        Next
        Forms.FormMainMenu.图片墙下单ToolStripMenuItem.PerformClick()
        form = Forms.FormOrderPic2013
        form.TextBoxFind.Text = prefix
        form.ButtonFind.PerformClick()
        Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing must dispose the screen, so the next constructor's menu click opens a new
        ' instance.
        form.Close()
        Pump()
        Assert.True(form.IsDisposed)
    End Sub

    Private Function Wall() As String
        ' Four wall slots are read as label:price:pic, or - for no image; the fifth product reads
        ' 4:5.00:-.
        Dim boxes = {form.PictureBox1, form.PictureBox2, form.PictureBox3, form.PictureBox4}
        Dim labels = {form.Label1, form.Label2, form.Label3, form.Label4}
        Dim prices = {form.LabelP1, form.LabelP2, form.LabelP3, form.LabelP4}
        Return String.Join(" ", Enumerable.Range(0, 4).Select(Function(k) labels(k).Text & ":" & prices(k).Text & ":" & If(boxes(k).Image Is Nothing, "-", "pic")))
    End Function

    <Fact>
    Public Sub MenuOpensTheWallOnTheFirstPage()
        Assert.True(Is2013)
        ' The first page shows positions 0 to 3 with their prices, all with pictures.
        Assert.Equal("0:1.00:pic 1:2.00:pic 2:3.00:pic 3:4.00:pic", Wall())
        Assert.NotNull(form.PicturePictureBox.Image)
        ' Timer1 maximizes the form once, just after it opens, and stops.
        Dim until = Now.AddSeconds(2)
        ' Messages are pumped for up to two seconds so Timer1 can fire, and Timer1 must end
        ' disabled.
        While form.Timer1.Enabled AndAlso Now < until
            Pump()
        End While
        Assert.False(form.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub WallPagesThroughTheList()
        form.ButtonNext.PerformClick()
        ' Next pages by four: positions 4 and 5 fill two slots, the rest stay empty and the
        ' binding moves to 4. A further Next stays put, since no page remains.
        Assert.Equal("4:5.00:- 5:6.00:pic ::- ::-", Wall())
        Assert.Equal(4, form.ProductsBindingSource.Position)
        form.ButtonNext.PerformClick()
        Assert.Equal("4:5.00:- 5:6.00:pic ::- ::-", Wall())
        form.ButtonFirst.PerformClick()
        Assert.StartsWith("0:1.00:pic", Wall())
        ' Previous on the first page stays there. From the last page it goes back four, to
        ' position 0.
        form.ButtonPrevious.PerformClick()
        Assert.StartsWith("0:1.00:pic", Wall())
        form.ButtonLast.PerformClick()
        Assert.StartsWith("4:5.00", Wall())
        form.ButtonPrevious.PerformClick()
        Assert.StartsWith("0:1.00", Wall())
    End Sub

    <Fact>
    Public Sub APictureSelectsItsProductAndADoubleClickShowsItLarge()
        ' Clicking the third slot selects position 2; CheckBox4 shows and CheckBox2 hides.
        Raise(form.PictureBox3, "OnClick", EventArgs.Empty)
        Assert.Equal(2, form.ProductsBindingSource.Position)
        Assert.True(form.CheckBox4.Visible)
        Assert.False(form.CheckBox2.Visible)
        ' A double-click opens FormOrderPIC_PicBox with the same Image object, 100 pixels narrower
        ' than this form.
        Raise(form.PictureBox2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
        Dim big = Forms.FormOrderPIC_PicBox
        Assert.True(big.Visible)
        Assert.Same(form.PictureBox2.Image, big.PicturePictureBox.Image)
        Assert.Equal(form.Width - 100, big.Width)
        big.Close()
    End Sub

    <Fact>
    Public Sub AddRemoveSaveAndTheOrderBoxLoadsItBack()
        ' An empty save comes first, and the count of orders totalling 13 is taken after it, so
        ' only the later save adds one.
        form.ButtonADDPerdido.PerformClick()
        Dim before = CInt(Execute("SELECT COUNT(*) FROM [Orders] WHERE [SubTotal]=13"))
        form.ProductsBindingSource.Position = 1
        form.TextBoxCantidad.Text = "2"
        ' The lines are 2 at 2.00, then 3 at 3.00, then position 5 with the quantity left at 3, so
        ' the total is 4 + 9 + 18 = 31.00.
        form.ButtonADD.PerformClick()
        form.ProductsBindingSource.Position = 2
        form.TextBoxCantidad.Text = "3"
        form.ButtonADD.PerformClick()
        form.ProductsBindingSource.Position = 5
        form.ButtonADD.PerformClick()
        Raise(form.LabelTotal, "OnClick", EventArgs.Empty)
        Assert.Equal("31.00", form.LabelTotal.Text)
        Raise(form.ProductsRemoteDataGridView, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
        Assert.Equal(1, form.ProductsBindingSource.Position)
        Raise(form.ProductsRemoteDataGridView, "OnCellClick", New DataGridViewCellEventArgs(form.ColumnDel.Index, 2))
        Assert.Equal("13.00", form.LabelTotal.Text)
        form.ButtonADDPerdido.PerformClick()
        Assert.Equal(0, form.ProductsRemoteDataGridView.RowCount)
        ' The save adds one order of 13 and clears the lines; the detail with quantity 3 holds the
        ' third product's user code.
        Assert.Equal(before + 1, CInt(Execute("SELECT COUNT(*) FROM [Orders] WHERE [SubTotal]=13")))
        Dim oid = CInt(Execute("SELECT MAX([OrderID]) FROM [Orders]"))
        Assert.Equal(prefix & "-U3", Execute("SELECT [UserCode] FROM [Order Details] WHERE [OrderID]=@p0 AND [Quantity]=3", oid))
        ' The drop-down asks a question, which is answered No. Choosing the saved order asks
        ' again, and Yes loads the second and third products' lines.
        AnswerNextDialog(DialogResult.No)
        Raise(form.ComboBox1, "OnDropDown", EventArgs.Empty)
        Pump()
        AnswerNextDialog(DialogResult.Yes)
        form.ComboBox1.SelectedValue = oid
        Assert.Equal({ids(1), ids(2)}, form.ProductsRemoteDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("ProductID").Value)))
        form.ButtonReset.PerformClick()
        Assert.Equal(0, form.ProductsRemoteDataGridView.RowCount)
        Assert.Equal("0.00", form.LabelTotal.Text)
    End Sub

    <Fact>
    Public Sub OrderListOpensASavedOrderHere()
        form.ProductsBindingSource.Position = 3
        form.TextBoxCantidad.Text = "4"
        form.ButtonADD.PerformClick()
        form.ButtonADDPerdido.PerformClick()
        Dim oid = CInt(Execute("SELECT MAX([OrderID]) FROM [Orders]"))
        ' Is2012 is cleared so that the list's 打开 loads the order into this screen.
        Is2012 = False
        Forms.FormMainMenu.订单ToolStripMenuItem.PerformClick()
        Pump()
        Dim list = Forms.FormOrderlists
        list.OrdersDataGridView.CurrentCell = list.OrdersDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = oid).Cells(0)
        list.打开ToolStripMenuItem.PerformClick()
        list.Close()
        Dim line = form.ProductsRemoteDataGridView.Rows(0)
        ' The loaded line carries the user code in its barcode column: the fourth product comes
        ' back as -U4, quantity 4, at 4.00.
        Assert.Equal({ids(3).ToString(), prefix & "-U4", "4", "4.00"}, {line.Cells("ProductID").Value.ToString(), line.Cells("BarCode").Value, CDec(line.Cells("Cantidad").Value).ToString("0.##"), CDec(line.Cells("price").Value).ToString("0.00")})
        ' The total counts the loaded line; its name is looked up by the code in its barcode column, which no product has.
        Raise(form.LabelTotal, "OnClick", EventArgs.Empty)
        ' The total counts the loaded line: 4 × 4.00 = 16.00.
        Assert.Equal("16.00", form.LabelTotal.Text)
        Assert.Equal("", line.Cells("ColumnName").Value)
    End Sub

    <Fact>
    Public Sub FindAndFiltersRefillTheWall()
        form.TextBoxFind.Text = prefix & "-U6"
        form.ButtonFind.PerformClick()
        ' Find by the sixth user code leaves one product, shown at position 0 in the first slot.
        Assert.Equal("0:6.00:pic ::- ::- ::-", Wall())
        form.显示全部ToolStripMenuItem.PerformClick()
        ' 显示全部 drops the find filter, so at least the six products come back.
        Assert.True(form.ProductsBindingSource.Count >= 6)
        form.TextBoxFind.Text = prefix
        form.ButtonFind.PerformClick()
        ' Position 2 is the third product, whose category is its own, so the category filter keeps
        ' it and drops the second product.
        form.ProductsBindingSource.Position = 2
        form.类别ToolStripMenuItem.PerformClick()
        Assert.Contains(prefix & "-3", form.JalvitiaDataSet.ProductsRemote.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("BarCode"))))
        Assert.DoesNotContain(prefix & "-2", form.JalvitiaDataSet.ProductsRemote.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("BarCode"))))
    End Sub

    <Fact>
    Public Sub LockFollowsTheCodeAndHideButtonsToggle()
        ' Locking disables the main menu's 客户 item and this screen's update link.
        form.Button1.PerformClick()
        Assert.True(Settings.isLock)
        Assert.False(Forms.FormMainMenu.客户ToolStripMenuItem.Enabled)
        Assert.False(form.LinkLabelUpdate.Enabled)
        ' The code is the UnlockCode setting's.
        Settings("UnlockCode") = "2468"
        Try
            AnswerNextDialog(DialogResult.OK, "0000")
            form.Button1.PerformClick()
            Assert.True(Settings.isLock)
            AnswerNextDialog(DialogResult.OK, "2468")
            form.Button1.PerformClick()
        Finally
            ' The code is set back in Finally, so a failing assertion leaves the other tests on
            ' 0000.
            Settings("UnlockCode") = "0000"
        End Try
        Assert.False(Settings.isLock)
        Assert.True(Forms.FormMainMenu.客户ToolStripMenuItem.Enabled)
        form.ButtonHide.PerformClick()
        Assert.False(form.ProductsBindingNavigator.Visible)
        Assert.False(Settings.Order2010PIC_showNaviBar)
        form.ButtonHide.PerformClick()
        Assert.True(form.ProductsBindingNavigator.Visible)
        form.ButtonHide2.PerformClick()
        Assert.False(form.ProductsRemoteDataGridView.Visible)
        ' Hiding the lines grid changes ButtonHide2's text to △.
        Assert.Equal("△", form.ButtonHide2.Text)
        form.CheckBoxOrder2010PIC_showPrice2.Checked = True
        Assert.True(form.ProductName2TextBox.Visible)
        form.CheckBoxOrder2010PIC_showPrice2.Checked = False
        Assert.False(form.ProductName2TextBox.Visible)
    End Sub

    <Fact>
    Public Sub PriceTwoTakesTheCurrentProductsPrice()
        Settings.OrdersUsePrice2 = True
        ' The new UnitPrice2 reaches the screen only after Find reloads the products.
        Execute("UPDATE [Products] SET [UnitPrice2]=2.5 WHERE [ProductID]=@p0", ids(1))
        form.ButtonFind.PerformClick()
        form.ProductsBindingSource.Position = 1
        Assert.Equal("2.50", form.UnitPriceTextBox2.Text)
        ' The third product has no second price: the box takes its own first price.
        form.ProductsBindingSource.Position = 2
        Assert.Equal("3.00", form.UnitPriceTextBox2.Text)
    End Sub

    <Fact>
    Public Sub TheCurrentPictureStaysWhenThePointerLeavesTheLines()
        form.TextBoxCantidad.Text = "1"
        form.ButtonADD.PerformClick()
        ' Leaving the grid hides PicturePictureBox, yet the second add still stores a picture in
        ' its line.
        Raise(form.ProductsRemoteDataGridView, "OnCellMouseLeave", New DataGridViewCellEventArgs(0, 0))
        Assert.False(form.PicturePictureBox.Visible)
        form.ButtonADD.PerformClick()
        Assert.NotNull(form.ProductsRemoteDataGridView.Rows(1).Cells("ColumnPIC").Value)
    End Sub

    <Fact>
    Public Sub APictureThatFailsSwitchesToTheSecondBox()
        ' A three-byte image cannot be read. Moving to it shows PicturePictureBox2, hides the
        ' first box and the picture column, and turns Order2010PIC_noColPic off.
        Dim bad = AddProduct(prefix & "-BAD", prefix & "-UBAD", "坏图", 1D, {1, 2, 3})
        Try
            form.ButtonFind.PerformClick()
            form.ProductsBindingSource.Position = form.ProductsBindingSource.Find("ProductID", bad)
            Assert.True(form.PicturePictureBox2.Visible)
            Assert.False(form.PicturePictureBox.Visible)
            Assert.False(form.ColumnPIC.Visible)
            Assert.False(Settings.Order2010PIC_noColPic)
        Finally
            ' The product is removed in Finally, so other tests' lists never meet the broken
            ' picture.
            Execute("DELETE FROM [Products] WHERE [ProductID]=@p0", bad)
        End Try
    End Sub

    <Fact>
    Public Sub MemoryTestRunsOverTheList()
        ' The file's appearance marks the end of the run, and pumping for up to 20 seconds lets
        ' the run proceed.
        Dim file = IO.Path.Combine(AppPath, "OrderPIC2010_temp.txt")
        IO.File.Delete(file)
        AnswerNextDialog(DialogResult.Yes)
        Raise(form.BindingNavigatorCountItem, "OnClick", EventArgs.Empty)
        Dim until = Now.AddSeconds(20)
        While Not IO.File.Exists(file) AndAlso Now < until
            Pump()
        End While
        ' Each product in turn, its position as the quantity.
        Dim saved = IO.File.ReadAllLines(file)
        ' There are at least five lines. Line i holds product i's barcode, quantity i and price i
        ' to four decimals, so the third line is -3, 3, 3.0000.
        Assert.True(saved.Length >= 5)
        Assert.Equal(Enumerable.Range(1, saved.Length).Select(Function(i) $"{prefix}-{i}{vbTab}{i}{vbTab}{i}.0000"), saved)
    End Sub
End Class
