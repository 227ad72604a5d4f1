' A picture-wall order screen: products loaded into the dataset are paged four at a time into
' picture boxes, and the current product, with the typed quantity, is added as a row to the order
' grid. calc turns the grid rows into the shared PidI, PidC and PidPrice arrays, PidCount and
' PriceTotal. Saving passes the grid and PriceTotal to Save_Order, logs the sale and empties the
' grid, while loadOrders refills the grid from the Order Details of a stored order. pageStart is
' shared by showPage and the paging buttons, init keeps the category box from filtering while
' loadProduct fills it, and loadNo lets a running order load see that a later one has started. A
' lock setting, toggled with an unlock code, enables or disables the configuration links and
' several main-menu items.
Partial Public Class FormOrderPic2013
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Texts that depend on the language and are set just before use; msg2 also becomes the fourth
    ''' cell of each row added by loadOrders and ButtonADD.
    ''' </summary>
    Private msg1 As String
    Private msg2 As String
    ''' <summary>
    ''' When False, calc shows 0.00 instead of the real total. It starts False, so the total stays
    ''' hidden until LabelTotal is clicked.
    ''' </summary>
    Private showPrice As Boolean
    ''' <summary>
    ''' The last total calc computed, whatever showPrice is; ButtonADDPerdido passes it to
    ''' Save_Order and Set_log_sale.
    ''' </summary>
    Private PriceTotal As Double

    Friend WithEvents ButtonHide2 As System.Windows.Forms.Button
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents OrdersTableAdapter As zalreVan.jalvitiaDataSetTableAdapters.OrdersTableAdapter

    Private Sub PictureBox4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseDoubleClick
        Try

            ' showPage writes a row number into Label4 only when the fourth place holds a product,
            ' so the numeric test skips an empty place. The enlarged view is sized 100 pixels
            ' smaller than this form in each direction.
            If IsNumeric(Label4.Text) = True And PictureBox4.Image IsNot Nothing Then
                FormOrderPIC_PicBox.Height = Me.Height - 100
                FormOrderPIC_PicBox.Width = Me.Width - 100

                FormOrderPIC_PicBox.Show()
                FormOrderPIC_PicBox.PicturePictureBox.Image = PictureBox4.Image
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click, PictureBox4.MouseHover
        Try
            ' Label4 holds a row index of the product list, used here as a row of
            ' ProductsRemoteDataGridViewInit at column 1. Hovering selects the product just as a
            ' click does.
            If IsNumeric(Label4.Text) = True Then
                ProductsRemoteDataGridViewInit.CurrentCell = ProductsRemoteDataGridViewInit.Item(1, CInt(Label4.Text))
            End If
            ' Only the fourth place's check box is shown, marking it as the selected place.
            CheckBox5.Visible = True
            CheckBox3.Visible = False
            CheckBox4.Visible = False
            CheckBox2.Visible = False
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ProductsRemoteDataGridViewInit_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridViewInit.CellContentClick

    End Sub

    Private Sub LinkLabelConfig_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelConfig.LinkClicked
        ' ShowDialog blocks until the dialog closes, so loadProduct then reloads with any settings
        ' changed there.
        FormOrderPIC_Config.ShowDialog()
        FormOrderPIC_Config.Close()
        loadProduct()
    End Sub

    Private Sub TextBoxCantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCantidad.TextChanged

    End Sub

    Private Sub ButtonHide2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide2.Click
        ' Hiding the grid widens SplitContainer1 by the grid width plus 10, and showing it narrows
        ' it by the same amount. The two branches undo each other only while the grid width stays
        ' the same in between.
        ProductsRemoteDataGridView.Visible = Not ProductsRemoteDataGridView.Visible
        If Not ProductsRemoteDataGridView.Visible Then
            ButtonHide2.Text = "△"
            SplitContainer1.Width = SplitContainer1.Width + ProductsRemoteDataGridView.Width + 10
        Else
            ButtonHide2.Text = "▽"
            SplitContainer1.Width = SplitContainer1.Width - ProductsRemoteDataGridView.Width - 10
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the PidI, PidC and PidPrice arrays and the total from the grid rows. When the grid
    ''' is empty, the order is empty: no items and a total of 0.
    ''' </summary>
    Private Sub calc()

        Try
            If ProductsRemoteDataGridView.RowCount > 0 Then
                ' With ReDim the upper bound is RowCount, so each array has room for every row.
                ReDim PidI(ProductsRemoteDataGridView.RowCount)
                ReDim PidC(ProductsRemoteDataGridView.RowCount)
                ReDim PidPrice(ProductsRemoteDataGridView.RowCount)

                ' PidCount counts only rows read without an exception. A failing row is dropped,
                ' and the next row is written over its slot.
                PidCount = 0
                Dim iTotal As Double = 0
                For i = 0 To ProductsRemoteDataGridView.RowCount - 1
                    Try

                        ' An empty BarCode cell makes ToString throw, which drops the row from the
                        ' arrays and from the total.
                        PidI(PidCount) = ProductsRemoteDataGridView.Rows.Item(i).Cells("BarCode").Value.ToString
                        PidC(PidCount) = ProductsRemoteDataGridView.Rows.Item(i).Cells("Cantidad").Value
                        PidPrice(PidCount) = ProductsRemoteDataGridView.Rows.Item(i).Cells("price").Value
                        Try
                            ' Rows added by loadOrders carry no name, so the first calc after a
                            ' load looks the name up in Products by the BarCode cell. Single
                            ' quotes are doubled to keep the value inside N'...'. The inner Try
                            ' keeps a failed lookup from dropping the row.
                            If ProductsRemoteDataGridView.Rows.Item(i).Cells("ColumnName").Value Is Nothing Then
                                ProductsRemoteDataGridView.Rows.Item(i).Cells("ColumnName").Value = SQL_quiry1("SELECT [ProductName] FROM [Products] where [BarCode]=N'" & Replace(ProductsRemoteDataGridView.Rows.Item(i).Cells("BarCode").Value.ToString, "'", "''") & "'", True)
                            End If
                        Catch ex As Exception

                        End Try
                        ' The total adds quantity times price for each row. For example, 3 at 2.50
                        ' adds 7.50. If this product throws, the array entries are already written
                        ' but PidCount is not raised, so the next row overwrites them.
                        iTotal += ProductsRemoteDataGridView.Rows.Item(i).Cells("Cantidad").Value * ProductsRemoteDataGridView.Rows.Item(i).Cells("price").Value
                        PidCount += 1
                    Catch ex As Exception

                    End Try
                Next
                ' showPrice affects only the label; PriceTotal always holds the computed total.
                If showPrice Then
                    LabelTotal.Text = FormatNumber_SaleDiamelBits(iTotal)
                Else
                    LabelTotal.Text = "0.00"
                End If

                PriceTotal = iTotal
            Else
                PidCount = 0
                PriceTotal = 0
                LabelTotal.Text = "0.00"
            End If
        Catch ex As Exception

        End Try
        ' Focus goes back to the quantity box after each recalculation, ready for the next
        ' quantity.
        TextBoxCantidad.Focus()
    End Sub

    Private Sub LabelTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTotal.Click
        ' Each click switches the total between shown and hidden, and calc redraws the label.
        showPrice = Not showPrice
        calc()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer switches itself off first, so it maximizes the form once each time it is
        ' enabled.
        Timer1.Enabled = False
        WindowState = FormWindowState.Maximized

    End Sub

    Private Sub ProductsRemoteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellContentClick

    End Sub

    Private Sub ComboBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseClick
        Try
            ' The Orders table is refilled each time the box is clicked, so orders saved since the
            ' last fill appear in the list.
            Me.OrdersTableAdapter.Fill(Me.JalvitiaDataSet.Orders)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown
        ' Mono raises no MouseClick on a drop-down list: opening the list fills it.
        ComboBox1_MouseClick(sender, Nothing)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedValue is not numeric while the list is filling or empty. Only a real order id
        ' leads to the yes/no question, and only Yes replaces the grid.
        If Not IsNumeric(ComboBox1.SelectedValue) Then
            Exit Sub
        End If
        If MsgBox("读取订单吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            loadOrders(ComboBox1.SelectedValue)
        End If
    End Sub


    ''' <summary>Counts the loads, so that a load knows when a later one has taken the grid.</summary>
    Private loadNo As Integer

    Public Sub loadOrders(ByVal oid As Integer)
        ' Only msg2 is needed here: it is the fourth cell of each loaded row.
        If My.Settings.Language = "es-ES" Then
            msg1 = "Utilizar precio2"
            msg2 = "Borra"
        Else
            msg1 = "使用价格2"

            msg2 = "去除"
        End If
        ' The grid is emptied without calling calc, so PidCount and PriceTotal keep their old
        ' values until the next calc, such as after adding or deleting a row.
        ProductsRemoteDataGridView.Rows.Clear()
        ' Each load takes its own number. For example, load A takes 1 and, during DoEvents, the
        ' user starts load B, which takes 2 and clears the grid; at A's next read 1 <> 2, so A
        ' stops.
        loadNo += 1
        Dim thisLoad As Integer = loadNo


        Using con As New SqlClient.SqlConnection(My.Settings.ConnectionString)
            con.Open()
            Dim cmd As SqlClient.SqlCommand
            ' The setting chooses whether the lines come sorted by BarCode or by UserCode. oid is
            ' an Integer, so it is concatenated as a number.
            If My.Settings.ExpOrderBuBarcode = True Then
                cmd = New SqlClient.SqlCommand("SELECT ProductID, [UserCode],[Quantity],UnitPrice  FROM [Order Details] where OrderID=" & oid & "  order By [BarCode]", con)
            Else
                cmd = New SqlClient.SqlCommand("SELECT ProductID, [UserCode],[Quantity],UnitPrice   FROM [Order Details] where OrderID=" & oid & "  order By [UserCode]", con)
            End If

            Dim dtr As SqlClient.SqlDataReader = cmd.ExecuteReader

            Do While dtr.Read
                ' A load that another one started during DoEvents has cleared the grid for its own order.
                If thisLoad <> loadNo Then Exit Do

                ' GetInt32 and GetDecimal throw on a null, so a line with no product id or price
                ' is skipped and the load goes on. The user code goes into the BarCode column, and
                ' the picture and name cells stay empty.
                Try
                    ' A null user code shows empty and a quantity of another number type is converted.
                    ProductsRemoteDataGridView.Rows.Add(dtr.GetInt32(0), dtr(1).ToString, CDec(dtr(2)), msg2, dtr.GetDecimal(3))
                Catch ex As Exception

                End Try


                ' DoEvents keeps the screen responsive during a long load. It is also where
                ' another load can start, which the loadNo check catches on the next read.
                Application.DoEvents()
            Loop
            dtr.Close()
            con.Close()
        End Using


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try

            ' While locked, only input exactly equal to UnlockCode unlocks, and the change is
            ' saved. While unlocked, a click locks at once with no code asked.
            If My.Settings.isLock Then
                If My.Settings.Language = "es-ES" Then
                    msg1 = "Codigo"
                    msg2 = "Pregundar"
                Else
                    msg1 = "代码"
                    msg2 = "询问"
                End If
                If InputBox(msg1, msg2) = My.Settings.UnlockCode Then
                    My.Settings.isLock = False
                    My.Settings.Save()
                End If
            Else
                My.Settings.isLock = True
                My.Settings.Save()
            End If
            ' Whatever the outcome, the lock state is applied again to this screen's controls and
            ' to the FormMainMenu items.
            ButtonReset.Enabled = Not My.Settings.isLock
            LinkLabelConfig.Enabled = Not My.Settings.isLock
            LinkLabelUpdate.Enabled = Not My.Settings.isLock
            FormMainMenu.设置ToolStripMenuItem.Enabled = Not My.Settings.isLock
            FormMainMenu.订单ToolStripMenuItem.Enabled = Not My.Settings.isLock
            FormMainMenu.客户ToolStripMenuItem.Enabled = Not My.Settings.isLock
            FormMainMenu.更新ToolStripMenuItem.Enabled = Not My.Settings.isLock
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CategoryIDComboBox_SelectedIndexChanged filters only when this is True, and it stays False
    ''' until the first loadProduct finishes its fills.
    ''' </summary>
    Private init As Boolean
    ''' <summary>
    ''' True while the memory test runs; TextBoxPID_TextChanged then reads pictures through
    ''' ProductsTableAdapter.ScalarQueryPicture instead of SQL_quiryIMG.
    ''' </summary>
    Private test_add As Boolean
    ''' <summary>The row of the product list that the first place of the picture wall shows.</summary>
    Private pageStart As Integer

    Private Sub FormOrderPic2013_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A lock saved in an earlier run is in force when the screen opens.
        ButtonReset.Enabled = Not My.Settings.isLock
        LinkLabelConfig.Enabled = Not My.Settings.isLock
        LinkLabelUpdate.Enabled = Not My.Settings.isLock
    End Sub

    Private Sub FormOrderPic2013_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The product boxes only show the product: under Mono a value they cannot write back, such as
        ' an empty price 2, cancels the closing, so the screen closes all the same.
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Fills the category box and the product list, applies the picture-column setting and shows the
    ''' first page of pictures.
    ''' </summary>
    Public Sub loadProduct()
        ' init stays False while the boxes fill, so the category box does not filter the list.
        init = False
        ' A failed fill shows its message, but init is still set and the page is built from
        ' whatever the tables hold.
        Try
            Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)
            Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        init = True
        ' The picture column follows Order2010PIC_noColPic. TextBoxPID_TextChanged turns that
        ' setting off after a picture error.
        ProductsRemoteDataGridView.Columns("ColumnPIC").Visible = My.Settings.Order2010PIC_noColPic
        showPage(0)
    End Sub

    ''' <summary>
    ''' Shows the four products from the given row on in PictureBox1 to PictureBox4, their row numbers
    ''' in Label1 to Label4 and their prices in LabelP1 to LabelP4; a place past the end stays empty.
    ''' </summary>
    Private Sub showPage(ByVal start As Integer)
        ' A negative start is raised to 0, so Previous on the first page stays there. The upper
        ' end is not limited here; ButtonNext and ButtonLast pass only starts inside the list.
        pageStart = Math.Max(0, start)
        Dim boxes() As PictureBox = {PictureBox1, PictureBox2, PictureBox3, PictureBox4}
        Dim labels() As Label = {Label1, Label2, Label3, Label4}
        Dim prices() As Label = {LabelP1, LabelP2, LabelP3, LabelP4}
        For k As Integer = 0 To 3
            boxes(k).Image = Nothing
            labels(k).Text = ""
            prices(k).Text = ""
            If pageStart + k < ProductsBindingSource.Count Then
                Dim row As DataRowView = ProductsBindingSource(pageStart + k)
                ' The place shows the row index of the product list, which the click handlers read
                ' back as a row of ProductsRemoteDataGridViewInit.
                labels(k).Text = pageStart + k
                If Not IsDBNull(row("UnitPrice")) Then prices(k).Text = FormatNumber_SaleGarritecBits(row("UnitPrice"))
                Try
                    ' A picture that fails to load leaves its place empty but keeps its number and
                    ' price.
                    Dim obj As Object = SQL_quiryIMG(row("ProductID"))
                    If obj IsNot Nothing Then boxes(k).Image = Image.FromStream(New IO.MemoryStream(CType(obj, Byte()), True))
                Catch ex As Exception
                End Try
            End If
        Next
        ' The first shown product becomes the current one of the binding source, which is what
        ' ButtonADD adds.
        If pageStart < ProductsBindingSource.Count Then ProductsBindingSource.Position = pageStart
    End Sub

    Private Sub ButtonFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFirst.Click
        showPage(0)
    End Sub

    Private Sub ButtonPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrevious.Click
        ' From the first page, 0 - 4 is raised to 0 by showPage.
        showPage(pageStart - 4)
    End Sub

    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        ' The page moves only if a further product exists. For example, with 10 products and a
        ' start of 8, 12 < 10 is false, so the page stays.
        If pageStart + 4 < ProductsBindingSource.Count Then showPage(pageStart + 4)
    End Sub

    Private Sub ButtonLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLast.Click
        ' The start of the last full or partial page. For 10 products, ((10 - 1) \ 4) * 4 = 8,
        ' showing rows 8 and 9 and two empty places. For an empty list, -1 \ 4 truncates to 0.
        showPage(((ProductsBindingSource.Count - 1) \ 4) * 4)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, PictureBox1.MouseHover, PictureBox2.Click, PictureBox2.MouseHover, PictureBox3.Click, PictureBox3.MouseHover
        ' The index of the sender among the first three boxes picks its label and check box.
        ' PictureBox4 has its own handlers.
        Dim k As Integer = Array.IndexOf(New PictureBox() {PictureBox1, PictureBox2, PictureBox3}, sender)
        Dim labels() As Label = {Label1, Label2, Label3}
        ' CheckBox5 is in the array so that selecting one of places 1 to 3 also hides the fourth
        ' place's mark.
        Dim checks() As CheckBox = {CheckBox2, CheckBox3, CheckBox4, CheckBox5}
        Try
            If IsNumeric(labels(k).Text) = True Then
                ProductsRemoteDataGridViewInit.CurrentCell = ProductsRemoteDataGridViewInit.Item(1, CInt(labels(k).Text))
            End If
            For i As Integer = 0 To 3
                checks(i).Visible = (i = k)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDoubleClick, PictureBox2.MouseDoubleClick, PictureBox3.MouseDoubleClick
        Dim box As PictureBox = sender
        ' The label in the same place as the double-clicked box supplies its row number.
        Dim label As Label = {Label1, Label2, Label3}(Array.IndexOf(New PictureBox() {PictureBox1, PictureBox2, PictureBox3}, box))
        If IsNumeric(label.Text) = True And box.Image IsNot Nothing Then
            FormOrderPIC_PicBox.Height = Me.Height - 100
            FormOrderPIC_PicBox.Width = Me.Width - 100
            FormOrderPIC_PicBox.Show()
            FormOrderPIC_PicBox.PicturePictureBox.Image = box.Image
        End If
    End Sub

    Private Sub BindingNavigatorCountItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.Click
        ' After the yes/no question, the timer and test_add flip together, starting or stopping
        ' the test.
        If MsgBox("测试/中断测试内存性能吗?", MsgBoxStyle.YesNo, "测试") = MsgBoxResult.Yes Then
            Timer2.Enabled = Not Timer2.Enabled
            test_add = Not test_add
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The memory test: adds each product of the list in turn, its position as quantity, and
        ' saves the order to a file after the last one.
        Timer2.Enabled = False
        ' The quantity is the navigator's position text, so each product gets its position as its
        ' quantity.
        TextBoxCantidad.Text = BindingNavigatorPositionItem.Text
        ButtonADD.PerformClick()
        BindingNavigatorMoveNextItem.PerformClick()
        ' The timer keeps running while MoveLast is enabled, so it stops once the move lands on
        ' the last product. test_add follows it, and the file is saved on that tick.
        Timer2.Enabled = BindingNavigatorMoveLastItem.Enabled
        test_add = Timer2.Enabled
        Try
            If test_add = False Then
                Save_P(AppPath & "\OrderPIC2010_temp.txt")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ButtonADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonADD.Click
        ' With no current product or a quantity that is not numeric, nothing is added.
        If ProductsBindingSource.Current Is Nothing OrElse Not IsNumeric(TextBoxCantidad.Text) Then Exit Sub
        Dim row As DataRowView = ProductsBindingSource.Current
        If My.Settings.Language = "es-ES" Then
            msg2 = "Borra"
        Else
            msg2 = "去除"
        End If
        Dim pic As Image = Nothing
        ' A picture is copied into the row only while the picture column is visible, taken from
        ' whichever preview box is in use.
        If ColumnPIC.Visible Then
            If PicturePictureBox2.Visible Then
                pic = PicturePictureBox2.Image
            Else
                pic = PicturePictureBox.Image
            End If
        End If
        ' The values must follow the column order: product id, barcode, quantity, delete text,
        ' price from Order_Price, picture, name. calc then updates the arrays and the total.
        ProductsRemoteDataGridView.Rows.Add(row("ProductID"), row("BarCode"), CDec(TextBoxCantidad.Text), msg2, Order_Price(row), pic, row("ProductName"))
        calc()
    End Sub

    Private Sub ProductsRemoteDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellClick
        ' A header click has row index -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        If ProductsRemoteDataGridView.Columns(e.ColumnIndex) Is ColumnDel Then
            ProductsRemoteDataGridView.Rows.RemoveAt(e.RowIndex)
            calc()
        Else
            ' Clicking any other cell makes that product current in the product list. Find returns
            ' -1 when the product is not in the current, possibly filtered, list, and then the
            ' position stays.
            Dim i As Integer = ProductsBindingSource.Find("ProductID", ProductsRemoteDataGridView.Rows(e.RowIndex).Cells("ProductID").Value)
            If i >= 0 Then ProductsBindingSource.Position = i
        End If
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' The total is cleared here, as calc clears it for an empty grid.
        ProductsRemoteDataGridView.Rows.Clear()
        PidCount = 0
        PriceTotal = 0
        LabelTotal.Text = "0.00"
    End Sub

    ''' <summary>
    ''' Saves the order lines as a new order with its details, logs it and starts an empty order.
    ''' </summary>
    Private Sub ButtonADDPerdido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonADDPerdido.Click
        ' An empty grid saves nothing.
        If ProductsRemoteDataGridView.RowCount = 0 Then Exit Sub
        ' calc runs first so PriceTotal matches the grid being saved.
        calc()
        Try
            ' The result of Save_Order is passed to Set_log_sale together with a text naming the
            ' computer and EmployeID, and the total. If either call throws, the message is shown
            ' and the grid is kept; the grid is emptied only after both succeed.
            Set_log_sale(Save_Order(ProductsRemoteDataGridView, DateTimePicker1.Value, PriceTotal), "(" & My.Computer.Name & ")[" & EmployeID & "] 图片墙下单 保存订单", PriceTotal)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ButtonReset_Click(sender, e)
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        ' Empty text reloads every product. Otherwise the text is wrapped in % for a contains
        ' match, so "ab" becomes "%ab%".
        If TextBoxFind.Text.Length = 0 Then
            ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
        Else
            ProductsRemoteTableAdapter.FillBySQL(JalvitiaDataSet.ProductsRemote, "%" & TextBoxFind.Text & "%")
        End If
        showPage(0)
    End Sub

    Private Sub ButtonHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide.Click
        ProductsBindingNavigator.Visible = Not (ProductsBindingNavigator.Visible)
        If ProductsBindingNavigator.Visible Then
            ButtonHide.Text = "<<"
        Else
            ButtonHide.Text = ">>"
        End If
        ' The navigator's visibility is saved so it stays the same in the next run.
        My.Settings.Order2010PIC_showNaviBar = ProductsBindingNavigator.Visible
        My.Settings.Save()
    End Sub

    Private Sub CategoryIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryIDComboBox.SelectedIndexChanged
        ' init is False while loadProduct fills the category box, which keeps that fill from
        ' narrowing the product list.
        If init AndAlso IsNumeric(CategoryIDComboBox.SelectedValue) Then
            ProductsRemoteTableAdapter.FillByCategoryID(JalvitiaDataSet.ProductsRemote, CategoryIDComboBox.SelectedValue)
            showPage(0)
        End If
    End Sub

    Private Sub 类别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 类别ToolStripMenuItem.Click
        ' The list is narrowed to the current product's category, and paging starts over.
        If ProductsBindingSource.Current Is Nothing Then Exit Sub
        ProductsRemoteTableAdapter.FillByCategoryID(JalvitiaDataSet.ProductsRemote, ProductsBindingSource.Current("CategoryID"))
        showPage(0)
    End Sub

    Private Sub 供应商ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商ToolStripMenuItem.Click
        ' The list is narrowed to the current product's supplier, and paging starts over.
        If ProductsBindingSource.Current Is Nothing Then Exit Sub
        ProductsRemoteTableAdapter.FillBySupplierID(JalvitiaDataSet.ProductsRemote, ProductsBindingSource.Current("SupplierID"))
        showPage(0)
    End Sub

    Private Sub 显示全部ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 显示全部ToolStripMenuItem.Click
        ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
        showPage(0)
    End Sub

    Private Sub CheckBoxOrder2010PIC_showPrice2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOrder2010PIC_showPrice2.CheckedChanged
        ' The setting is written first: the size box's own binding to it would undo the change.
        My.Settings.Order2010PIC_showPrice2 = CheckBoxOrder2010PIC_showPrice2.Checked
        ' The box switches between showing the size label, second name and bulk panel, and showing
        ' the quantity-per-unit fields.
        LabelSize.Visible = CheckBoxOrder2010PIC_showPrice2.Checked
        ProductName2TextBox.Visible = CheckBoxOrder2010PIC_showPrice2.Checked
        QuantityPerUnitTextBox.Visible = Not (CheckBoxOrder2010PIC_showPrice2.Checked)
        LabelQuantityPerUnit2nd_2.Visible = Not (CheckBoxOrder2010PIC_showPrice2.Checked)
        PanelBulto2.Visible = CheckBoxOrder2010PIC_showPrice2.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxPrice2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrice2.CheckedChanged
        ' The box moves PanelP2 between two fixed positions.
        If CheckBoxPrice2.Checked Then
            PanelP2.Top = 2
        Else
            PanelP2.Top = 51
        End If
    End Sub

    Private Sub LinkLabelUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelUpdate.LinkClicked
        ' The sync form opens without blocking this screen.
        FormOrderPIC2010_Sync.Show()
    End Sub

    Private Sub ProductsRemoteDataGridView_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellMouseLeave
        ' Leaving any cell hides the preview; TextBoxPID_TextChanged shows it again when it loads
        ' a picture.
        PicturePictureBox.Visible = False
    End Sub

    Private Sub UnitPriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox.TextChanged
        Try
            ' Setting Text raises TextChanged again, which formats again. This stops once the
            ' formatted text equals itself, because an unchanged Text raises no event. Text that
            ' cannot be formatted becomes 0.00.
            UnitPriceTextBox.Text = FormatNumber_SaleGarritecBits(UnitPriceTextBox.Text)
        Catch ex As Exception
            UnitPriceTextBox.Text = "0.00"
        End Try
    End Sub

    Private Sub UnitPriceTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox2.TextChanged
        Try
            ' With the setting on, a zero second price takes the first price.
            If IsNumeric(ProductsBindingSource.Current("UnitPrice")) = True AndAlso IsNumeric(UnitPriceTextBox2.Text) = True AndAlso (My.Settings.OrdersUsePrice2 = True And CDbl(UnitPriceTextBox2.Text) = 0 And CDbl(ProductsBindingSource.Current("UnitPrice")) <> 0) Then
                ' This assignment raises TextChanged again, and that call formats the copied
                ' price.
                UnitPriceTextBox2.Text = ProductsBindingSource.Current("UnitPrice")
            End If
        Catch ex As Exception
        End Try
        Try
            UnitPriceTextBox2.Text = FormatNumber_SaleGarritecBits(UnitPriceTextBox2.Text)
        Catch ex As Exception
            UnitPriceTextBox2.Text = "0.00"
        End Try
    End Sub

    Private Sub TextBoxPID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPID.TextChanged
        Try
            ' ErrLocation records the last step reached, so an error can be traced to its step.
            ErrLocation = "A"
            If TextBoxPID.Text.Length > 0 Then
                Dim obj As Object
                ' Outside the memory test, pictures come from SQL_quiryIMG; during it, they come
                ' from the table adapter.
                If test_add = False Then
                    obj = SQL_quiryIMG(TextBoxPID.Text)
                Else
                    obj = ProductsTableAdapter.ScalarQueryPicture(CInt(TextBoxPID.Text))
                End If
                ErrLocation = "A2"
                ' A missing or empty picture clears both preview boxes.
                If obj Is Nothing OrElse obj.ToString.Length = 0 Then
                    PicturePictureBox.Image = Nothing
                    PicturePictureBox2.Image = Nothing
                Else
                    ErrLocation = "A5"
                    Dim b() As Byte = obj
                    Dim MS As New IO.MemoryStream(b, True)
                    ' PicturePictureBox takes the picture normally. After an error,
                    ' PicturePictureBox2 is left visible and receives every later picture.
                    If PicturePictureBox2.Visible = False Then
                        PicturePictureBox.Image = Image.FromStream(MS)
                        PicturePictureBox.Visible = True
                    Else
                        PicturePictureBox2.Image = Image.FromStream(MS)
                    End If
                End If
            End If
            ErrLocation = "A66"
        Catch ex As Exception
            ' A failed picture clears both previews, switches to the second box and writes a
            ' warning to the sale log and the application log.
            ErrLocation = "B"
            PicturePictureBox.Image = Nothing
            PicturePictureBox2.Image = Nothing
            PicturePictureBox2.Visible = True
            PicturePictureBox.Visible = False
            Try
                Set_log_sale("0", "(" & My.Computer.Name & ")[" & EmployeID & "][系统警告] 图片下单切换图片错误：" & ex.Message & ",禁用图片列以清理内存", 9999)
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "图片下单切换图片错误 " & My.Computer.Clock.GmtTime.ToString)
            Catch ex2 As Exception
            End Try
            Try
                ErrLocation = "c"
                ' The picture cells of every order row are cleared. The code then waits one second
                ' and forces a garbage collection to release the images.
                For i As Integer = 0 To ProductsRemoteDataGridView.RowCount - 1
                    ProductsRemoteDataGridView.Rows(i).Cells("ColumnPIC").Value = Nothing
                Next
                Threading.Thread.Sleep(1000)
                GC.Collect()
            Catch ex2 As Exception
            End Try
            ErrLocation = "f"
            ' The picture setting is turned off and the column hidden, so ButtonADD stops copying
            ' pictures. The setting changes in memory only, since this handler does not call Save.
            My.Settings.Order2010PIC_noColPic = False
            ColumnPIC.Visible = False
        End Try
        ErrLocation = "A-end"
    End Sub
End Class
