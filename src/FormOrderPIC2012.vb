' Builds a sales order with product pictures. The user picks a product in the bound product list,
' whose stored picture loads into one of two picture boxes when TextBoxPID changes, enters a
' quantity and adds a line to ProductsRemoteDataGridView. Each add, delete or reset calls calc,
' which rebuilds the shared PidI, PidC and PidPrice arrays and PriceTotal; the save button then
' hands the grid and PriceTotal to Save_Order. loadOrders refills the grid from a stored order,
' and loadProduct must finish before the category box and the settings handler act, because it
' sets init. Layout, price-display and lock choices live in My.Settings, and Timer2 drives a
' repeated self-adding run over the product list.
Imports System.Data.SqlClient
Imports System.Threading
Imports System.IO

Partial Public Class FormOrderPIC2012
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Localized texts reused by several methods; msg2 also becomes the text of the remove cell in
    ''' each added line.
    ''' </summary>
    Private msg1 As String
    Private msg2 As String
    ''' <summary>
    ''' Set True by the picture-load failure path in TextBoxPID_TextChanged.
    ''' </summary>
    Private Out_mem As Boolean 'memory out of range
    ''' <summary>
    ''' False while loadProduct fills the lists; both the category filter and the picture-column
    ''' settings handler do nothing until it is True.
    ''' </summary>
    Private init As Boolean
    ''' <summary>
    ''' True while the Timer2 run is active; it switches the picture query to the table adapter and
    ''' stops the temp-file save.
    ''' </summary>
    Private test_add As Boolean
    ''' <summary>
    ''' Read by calc to decide whether LabelTotal shows the real total or 0.00; toggled by clicking
    ''' the label.
    ''' </summary>
    Private showPrice As Boolean

    Friend WithEvents QuantityPerUnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelQuantityPerUnit2nd_2 As System.Windows.Forms.Label
    Friend WithEvents ButtonHide As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPrice2 As System.Windows.Forms.CheckBox
    Friend WithEvents PanelP2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabelConfig As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonHide2 As System.Windows.Forms.Button
    Friend WithEvents ProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPIC As System.Windows.Forms.DataGridViewImageColumn

    ''' <summary>
    ''' The hover picture is hidden as soon as the pointer leaves a grid cell.
    ''' </summary>
    Private Sub ProductsRemoteDataGridView_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellMouseLeave
        PicturePictureBox.Visible = False
    End Sub

    ''' <summary>
    ''' Assigning Text here raises TextChanged again with the formatted text, so each value passes
    ''' through the formatter once more; a value it rejects becomes 0.00.
    ''' </summary>
    Private Sub UnitPriceTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox.TextChanged
        Try
            UnitPriceTextBox.Text = FormatNumber_SaleGarritecBits(UnitPriceTextBox.Text)
        Catch ex As Exception
            UnitPriceTextBox.Text = "0.00"
        End Try

    End Sub

    Private Sub UnitPriceTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitPriceTextBox2.TextChanged
        Try
            ' When price 2 is in use and the box reads 0 while the product has a nonzero
            ' UnitPrice, the box takes that price, e.g. UnitPrice 3.5 and box "0" give "3.5". Any
            ' failure, such as having no current product, is ignored.
            If IsNumeric(ProductsBindingSource.Current("UnitPrice")) = True AndAlso IsNumeric(UnitPriceTextBox2.Text) = True AndAlso (My.Settings.OrdersUsePrice2 = True And CDbl(UnitPriceTextBox2.Text) = 0 And CDbl(ProductsBindingSource.Current("UnitPrice")) <> 0) Then
                UnitPriceTextBox2.Text = ProductsBindingSource.Current("UnitPrice")
            End If

        Catch ex As Exception
        End Try

        Try
            ' Formats whatever the box now holds, whether that is the copied UnitPrice or the
            ' typed value.
            UnitPriceTextBox2.Text = FormatNumber_SaleGarritecBits(UnitPriceTextBox2.Text)
        Catch ex As Exception
            UnitPriceTextBox2.Text = "0.00"
        End Try
    End Sub

    Private Sub TextBoxPID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPID.TextChanged
        Try
            ' Each step sets ErrLocation to a marker, so the last marker shows how far the handler
            ' got.
            ErrLocation = "A"
            If TextBoxPID.Text.Length > 0 Then

                Dim obj As Object
                ErrLocation = "A1"
                ' Outside a test run the picture comes from SQL_quiryIMG; during one, from
                ' ScalarQueryPicture, where a non-integer ID throws and lands in the Catch.
                If test_add = False Then
                    obj = SQL_quiryIMG(TextBoxPID.Text)
                Else
                    obj = ProductsTableAdapter.ScalarQueryPicture(CInt(TextBoxPID.Text))
                End If

                ErrLocation = "A2"
                '临时出错
                If obj Is Nothing Then
                    ErrLocation = "A3"
                    PictureBox1.Image = Nothing
                    PictureBox2.Image = Nothing
                    ErrLocation = "A4"
                ElseIf obj.ToString.Length = 0 Then
                    ErrLocation = "A3"
                    PictureBox1.Image = Nothing
                    PictureBox2.Image = Nothing
                    ErrLocation = "A4"
                Else
                    ErrLocation = "A5"
                    ' The value must be a byte array; any other type throws here and goes to the
                    ' cleanup path.
                    Dim b() As Byte = obj
                    ErrLocation = "A61"
                    '以下表示使用哪个PictureBox显示
                    ErrLocation = "A62"
                    ' The stream is not closed, because Image.FromStream needs its stream for as
                    ' long as the image is in use.
                    Dim MS As New IO.MemoryStream(b, True)
                    ' The picture goes to whichever box is showing; PictureBox1 is hidden by a
                    ' click on it or by the failure path below.
                    If PictureBox1.Visible = True Then
                        PictureBox1.Image = Image.FromStream(MS)
                        ErrLocation = "A63"
                    Else
                        PictureBox2.Image = Image.FromStream(MS)
                    End If
                    ErrLocation = "A64"
                End If
                ErrLocation = "A65"
            End If
            ErrLocation = "A66"
        Catch ex As Exception
            ' The failure path moves picture display to PictureBox2 for the rest of the session,
            ' since nothing in this class makes PictureBox1 visible again.
            ErrLocation = "B"
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing

            Dim outOfMem As Boolean = False
            PictureBox2.Visible = True
            PictureBox1.Visible = False

            ' Logging errors are swallowed so that the memory cleanup below still runs.
            Try
                Set_log_sale("0", "(" & My.Computer.Name & ")[" & EmployeID & "][系统警告] 图片下单切换图片错误：" & ex.Message & ",禁用图片列以清理内存", 9999)
                My.Application.Log.WriteException(ex, TraceEventType.Critical, "图片下单切换图片错误 " & My.Computer.Clock.GmtTime.ToString)
            Catch ex2 As Exception
            End Try

            'no picture column
            Try
                ErrLocation = "c"
                ' Dropping every line's picture removes the grid's references to the images before
                ' the pause and the forced collection.
                For i As Integer = 0 To ProductsRemoteDataGridView.RowCount - 1
                    ProductsRemoteDataGridView.Rows(i).Cells("ColumnPIC").Value = Nothing
                Next
                ErrLocation = "d"
                ' Blocks the UI thread for one second before GC.Collect runs.
                Thread.Sleep(1000)
                ErrLocation = "e"
                GC.Collect()
            Catch ex2 As Exception
            End Try

            Try
                ErrLocation = "f"
                Out_mem = True
                ErrLocation = "g"
                ' A False value hides the picture column through the MySettings_PropertyChanged
                ' handler. The setting is not saved here.
                My.Settings.Order2010PIC_noColPic = False
            Catch ex2 As Exception
            End Try
        End Try
        ErrLocation = "A-end"

    End Sub


    Private Sub CheckBoxOrder2010PIC_showPrice2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOrder2010PIC_showPrice2.CheckedChanged

        ' The size and second-name fields show when checked, and the quantity-per-unit pair shows
        ' when not. The setting is written first: the size box's own binding to it would undo the change.
        My.Settings.Order2010PIC_showPrice2 = CheckBoxOrder2010PIC_showPrice2.Checked
        LabelSize.Visible = CheckBoxOrder2010PIC_showPrice2.Checked
        ProductName2TextBox.Visible = CheckBoxOrder2010PIC_showPrice2.Checked
        QuantityPerUnitTextBox.Visible = Not (CheckBoxOrder2010PIC_showPrice2.Checked)
        LabelQuantityPerUnit2nd_2.Visible = Not (CheckBoxOrder2010PIC_showPrice2.Checked)
        PanelBulto2.Visible = CheckBoxOrder2010PIC_showPrice2.Checked

        ' Persists the choice, so the layout is the same the next time the form opens.
        My.Settings.Save()
    End Sub

    Private Sub LinkLabelUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelUpdate.LinkClicked
        ' Opens the sync form without waiting for it to close.
        FormOrderPIC2010_Sync.Show()
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        FormOrderPIC2010_Sync.Show()
    End Sub
    Private Sub ButtonHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide.Click

        ' Hiding the navigator gives its height to PictureBox1 and showing it takes that height
        ' back, so two toggles restore the starting size.
        ProductsBindingNavigator.Visible = Not (ProductsBindingNavigator.Visible)
        If ProductsBindingNavigator.Visible = False Then
            ButtonHide.Text = ">>"
            PictureBox1.Height = PictureBox1.Height + ProductsBindingNavigator.Height
        Else
            ButtonHide.Text = "<<"
            PictureBox1.Height = PictureBox1.Height - ProductsBindingNavigator.Height
        End If
        ' PictureBox2 copies the new height only while it is the box in use.
        If PictureBox2.Visible = True Then PictureBox2.Height = PictureBox1.Height
        ' Keeps Label2 directly below the picture.
        Label2.Top = PictureBox1.Top + PictureBox1.Height

        My.Settings.Order2010PIC_showNaviBar = ProductsBindingNavigator.Visible
        My.Settings.Save()
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub


    Private Sub CheckBoxPrice2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPrice2.CheckedChanged
        If CheckBoxPrice2.Checked = True Then
            ' Moves the price 2 panel between its two fixed positions.
            PanelP2.Top = 2
        Else
            PanelP2.Top = 51
        End If
    End Sub

    ''' <summary>
    ''' Runs on every settings change, not only the picture-column one, and applies
    ''' Order2010PIC_noColPic directly as the column's Visible value; errors, such as a missing
    ''' column, are ignored.
    ''' </summary>
    Private Sub MySettings_PropertyChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If init = True Then
                ProductsRemoteDataGridView.Columns.Item("ColumnPIC").Visible = My.Settings.Order2010PIC_noColPic
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' The timer stays off during the tick and is turned back on only while the navigator can
        ' still move on, so the run ends at the last product.
        Timer2.Enabled = False
        ErrLocation = "time1"
        ' The quantity is the navigator's position text, e.g. at product 5 of 20 the line gets
        ' quantity 5 and the list moves to product 6.
        TextBoxCantidad.Text = BindingNavigatorPositionItem.Text
        ErrLocation = "time2"
        ButtonADD.PerformClick()
        ErrLocation = "time3"
        BindingNavigatorMoveNextItem.PerformClick()
        ErrLocation = "time4"
        Timer2.Enabled = BindingNavigatorMoveLastItem.Enabled
        ErrLocation = "time5"
        ' test_add follows the timer, so it turns False once the run ends.
        test_add = Timer2.Enabled
        Try
            ErrLocation = "time6"
            If test_add = False Then
                ' The order is written to the temp file only on the tick that ends the run.
                Save_P(AppPath & "\OrderPIC2010_temp.txt")
            End If
        Catch ex As Exception

        End Try
        ErrLocation = "time7"
    End Sub

    Private Sub BindingNavigatorCountItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.Click

        ' After confirmation, the timer and test_add flip together, so a second confirmation stops
        ' a running test.
        If MsgBox("测试/中断测试内存性能吗?", MsgBoxStyle.YesNo, "测试") = MsgBoxResult.Yes Then
            Timer2.Enabled = Not Timer2.Enabled
            test_add = Not test_add
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Hiding PictureBox1 sends every later picture to PictureBox2.
        PictureBox1.Image = Nothing
        PictureBox1.Visible = False
    End Sub

    Private Sub LinkLabelConfig_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelConfig.LinkClicked
        ' The dialog is modal, so the product list is reloaded only after it is dismissed;
        ' loadProduct also reapplies the picture-column setting.
        FormOrderPIC_Config.ShowDialog()
        FormOrderPIC_Config.Close()
        Me.loadProduct()
    End Sub

    Private Sub LabelTotal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTotal.Click
        showPrice = Not showPrice
        ' Recomputes so the label reflects the new choice at once.
        calc()
    End Sub

    Private Sub ButtonHide2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHide2.Click

        ProductsRemoteDataGridView.Visible = Not (ProductsRemoteDataGridView.Visible)
        If ProductsRemoteDataGridView.Visible = False Then
            ButtonHide2.Text = "△"
            ' The picture takes the grid's width plus a 10-pixel gap when the grid is hidden and
            ' gives it back when it is shown.
            PictureBox1.Width = PictureBox1.Width + ProductsRemoteDataGridView.Width + 10
        Else
            ButtonHide2.Text = "▽"
            PictureBox1.Width = PictureBox1.Width - ProductsRemoteDataGridView.Width - 10
        End If
        Label2.Top = PictureBox1.Top + PictureBox1.Height

    End Sub

    ''' <summary>Counts the loads, so that a load knows when a later one has taken the grid.</summary>
    Private loadNo As Integer

    Public Sub loadOrders(ByVal oid As Integer)
        If My.Settings.Language = "es-ES" Then
            msg1 = "Utilizar precio2"
            msg2 = "Borra"
        Else
            msg1 = "使用价格2"
            msg2 = "去除"
        End If
        ' Clears the lines of any current order; calc is not called here, so the total label and
        ' the Pid arrays keep their earlier values until the next add, delete or reset.
        Me.ProductsRemoteDataGridView.Rows.Clear()
        ' Each call takes a new number, and its loop checks this number against loadNo to see
        ' whether a later call has taken the grid.
        loadNo += 1
        Dim thisLoad As Integer = loadNo
        Dim cmd As SqlCommand

        Using con As New SqlConnection(My.Settings.ConnectionString)
            con.Open()
            ' The ExpOrderBuBarcode setting orders the lines by barcode; otherwise they are
            ' ordered by user code.
            If My.Settings.ExpOrderBuBarcode Then
                cmd = New SqlCommand("SELECT ProductID, [UserCode],[Quantity],UnitPrice  FROM [Order Details] where OrderID=@oid  order By [BarCode]", con)
            Else
                cmd = New SqlCommand("SELECT ProductID, [UserCode],[Quantity],UnitPrice   FROM [Order Details] where OrderID=@oid  order By [UserCode]", con)
            End If
            ' The order ID is passed as a parameter, not joined into the SQL text.
            cmd.Parameters.AddWithValue("@oid", oid)

            Dim myReader As SqlDataReader = cmd.ExecuteReader()
            While (myReader.Read())
                ' A load that another one started during DoEvents has cleared the grid for its own order.
                If thisLoad <> loadNo Then Exit While
                Try
                    ' Column order: ID, user code, quantity, remove text, unit price. A null user code
                    ' shows empty and a quantity of another number type is converted.
                    Me.ProductsRemoteDataGridView.Rows.Add(myReader.GetInt32(0), myReader(1).ToString, CDec(myReader(2)), msg2, myReader.GetDecimal(3))
                Catch ex As Exception
                End Try
                ' Keeps the UI responsive while rows load; it also lets a second loadOrders start
                ' inside this loop, which the loadNo check handles.
                Application.DoEvents()
            End While
            myReader.Close()
            con.Close()
        End Using
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Locking needs no code, but unlocking needs the exact code of the UnlockCode setting.
            ' Any other input leaves the lock on.
            If My.Settings.isLock = True Then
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
            ' The lock state is applied to this form and to the main menu, whichever way the
            ' toggle went.
            Me.ButtonReset.Enabled = Not (My.Settings.isLock)
            Me.LinkLabelConfig.Enabled = Not (My.Settings.isLock)
            Me.LinkLabelUpdate.Enabled = Not (My.Settings.isLock)
            '禁用主菜单等
            FormMainMenu.设置ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
            FormMainMenu.订单ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
            FormMainMenu.客户ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
            FormMainMenu.更新ToolStripMenuItem.Enabled = Not (My.Settings.isLock)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 有图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 有图ToolStripMenuItem.Click
        ' Shows only products that have a picture.
        ProductsRemoteTableAdapter.FillByIMGisNotNull(JalvitiaDataSet.ProductsRemote)
    End Sub

    Private Sub 无图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 无图ToolStripMenuItem.Click
        ' Shows only products without a picture.
        ProductsRemoteTableAdapter.FillByIMGisNull(JalvitiaDataSet.ProductsRemote)
    End Sub

    Private Sub PicturePictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicturePictureBox.Click

    End Sub

    ''' <summary>
    ''' Total of the last calc, which the save button passes to Save_Order and the sale log.
    ''' </summary>
    Private PriceTotal As Double

    Private Sub FormOrderPIC2012_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The picture column follows the setting whenever it changes, e.g. in the config dialog.
        AddHandler My.Settings.PropertyChanged, AddressOf MySettings_PropertyChanged
        ' A lock saved in an earlier run is in force when the screen opens.
        Me.ButtonReset.Enabled = Not (My.Settings.isLock)
        Me.LinkLabelConfig.Enabled = Not (My.Settings.isLock)
        Me.LinkLabelUpdate.Enabled = Not (My.Settings.isLock)
    End Sub

    Private Sub FormOrderPIC2012_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The product boxes only show the product: under Mono a value they cannot write back, such as
        ' an empty price 2, cancels the closing, so the screen closes all the same.
        e.Cancel = False
    End Sub

    Private Sub FormOrderPIC2012_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' My.Settings outlives the form, so the handler is removed here; otherwise it would keep
        ' running for a closed form.
        RemoveHandler My.Settings.PropertyChanged, AddressOf MySettings_PropertyChanged
    End Sub

    ''' <summary>
    ''' Fills the category box and the product list, then applies the picture-column setting.
    ''' </summary>
    Public Sub loadProduct()
        ' init stays False while the boxes fill, so the category box does not filter the list.
        init = False
        Try
            ' A fill error is only shown; init still becomes True and the column setting is still
            ' applied.
            Me.CategoriesTableAdapter.Fill(Me.JalvitiaDataSet.Categories)
            Me.ProductsRemoteTableAdapter.Fill(Me.JalvitiaDataSet.ProductsRemote)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        init = True
        ' Called directly because no setting changed, yet the column must match the setting after
        ' a reload.
        MySettings_PropertyChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Rebuilds PidI, PidC, PidPrice, PidCount and the total from the order lines. A line whose
    ''' barcode, quantity or price cannot be read is left out.
    ''' </summary>
    Private Sub calc()
        ' ReDim takes an upper bound, so 3 lines give 4 slots (0 to 3); PidCount never exceeds the
        ' number of lines.
        ReDim PidI(ProductsRemoteDataGridView.RowCount)
        ReDim PidC(ProductsRemoteDataGridView.RowCount)
        ReDim PidPrice(ProductsRemoteDataGridView.RowCount)
        PidCount = 0
        Dim iTotal As Double = 0
        For Each row As DataGridViewRow In ProductsRemoteDataGridView.Rows
            Try
                ' A null barcode, quantity or price throws here, PidCount does not advance, and
                ' the next line reuses the slot.
                PidI(PidCount) = row.Cells("BarCode").Value.ToString
                PidC(PidCount) = row.Cells("Cantidad").Value
                PidPrice(PidCount) = row.Cells("price").Value
                ' e.g. lines of 2 at 1.50 and 1 at 4.00 give a total of 7.00.
                iTotal += PidC(PidCount) * PidPrice(PidCount)
                PidCount += 1
            Catch ex As Exception
            End Try
        Next
        PriceTotal = iTotal
        ' Hiding the price only masks the label.
        If showPrice Then
            LabelTotal.Text = FormatNumber_SaleDiamelBits(iTotal)
        Else
            LabelTotal.Text = "0.00"
        End If
        ' Returns focus to the quantity box, ready for the next line.
        TextBoxCantidad.Focus()
    End Sub

    Private Sub ButtonADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonADD.Click
        ' Nothing is added without a current product and a numeric quantity.
        If ProductsBindingSource.Current Is Nothing OrElse Not IsNumeric(TextBoxCantidad.Text) Then Exit Sub
        Dim row As DataRowView = ProductsBindingSource.Current
        If My.Settings.Language = "es-ES" Then
            msg2 = "Borra"
        Else
            msg2 = "去除"
        End If
        Dim pic As Image = Nothing
        ' A picture is stored on the line only while the picture column is shown, taken from
        ' whichever picture box is in use.
        If ProductsRemoteDataGridView.Columns("ColumnPIC").Visible Then
            If PictureBox1.Visible Then
                pic = PictureBox1.Image
            Else
                pic = PictureBox2.Image
            End If
        End If
        ' Values follow the grid's column order; the price comes from Order_Price for the current
        ' product row.
        ProductsRemoteDataGridView.Rows.Add(row("ProductID"), row("BarCode"), CDec(TextBoxCantidad.Text), msg2, Order_Price(row), pic, row("ProductName"), row("UserCode"))
        calc()
    End Sub

    Private Sub TextBoxCantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCantidad.TextChanged
        ' The add button works only while the quantity is numeric.
        ButtonADD.Enabled = IsNumeric(TextBoxCantidad.Text)
    End Sub

    Private Sub ProductsRemoteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellContentClick
        ' A click on the remove column deletes that line; header clicks have RowIndex -1 and are
        ' skipped.
        If e.RowIndex >= 0 AndAlso ProductsRemoteDataGridView.Columns(e.ColumnIndex) Is ColumnDel Then
            ProductsRemoteDataGridView.Rows.RemoveAt(e.RowIndex)
            calc()
        End If
    End Sub

    Private Sub ProductsRemoteDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellClick
        If e.RowIndex < 0 OrElse ProductsRemoteDataGridView.Columns(e.ColumnIndex) Is ColumnDel Then Exit Sub
        ' Clicking any other cell moves the product list to that line's product; if the current
        ' filter does not hold it, Find returns -1 and the position stays.
        Dim i As Integer = ProductsBindingSource.Find("ProductID", ProductsRemoteDataGridView.Rows(e.RowIndex).Cells("ProductID").Value)
        If i >= 0 Then ProductsBindingSource.Position = i
    End Sub

    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ProductsRemoteDataGridView.Rows.Clear()
        ' calc after clearing sets PidCount and the total back to zero.
        calc()
    End Sub

    ''' <summary>
    ''' Saves the order lines as a new order with its details, logs it and starts an empty order.
    ''' </summary>
    Private Sub ButtonADDPerdido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonADDPerdido.Click
        If ProductsRemoteDataGridView.RowCount = 0 Then Exit Sub
        ' Refreshes PriceTotal from the lines as they stand now.
        calc()
        Try
            ' Save_Order's result becomes the first argument of the sale log; a failure shows the
            ' message and keeps the lines, so the user can save again.
            Set_log_sale(Save_Order(ProductsRemoteDataGridView, DateTimePicker1.Value, PriceTotal), "(" & My.Computer.Name & ")[" & EmployeID & "] 图片下单 保存订单", PriceTotal)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ButtonReset_Click(sender, e)
    End Sub

    Private Sub ButtonFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFind.Click
        ' An empty search shows every product; any other text is wrapped in % on both sides, e.g.
        ' abc gives %abc%, for a match anywhere.
        If TextBoxFind.Text.Length = 0 Then
            ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
        Else
            ProductsRemoteTableAdapter.FillBySQL(JalvitiaDataSet.ProductsRemote, "%" & TextBoxFind.Text & "%")
        End If
    End Sub

    Private Sub TextBoxFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxFind.TextChanged
        ' A scanned barcode or user code moves the product list to its product.
        Dim i As Integer = ProductsBindingSource.Find("BarCode", TextBoxFind.Text)
        ' A barcode match wins; user code is tried only when no barcode matches.
        If i < 0 Then i = ProductsBindingSource.Find("UserCode", TextBoxFind.Text)
        If i >= 0 Then ProductsBindingSource.Position = i
    End Sub

    Private Sub CategoryIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryIDComboBox.SelectedIndexChanged
        ' Ignored during loadProduct and while no numeric category is selected.
        If init AndAlso IsNumeric(CategoryIDComboBox.SelectedValue) Then
            ProductsRemoteTableAdapter.FillByCategoryID(JalvitiaDataSet.ProductsRemote, CategoryIDComboBox.SelectedValue)
        End If
    End Sub

    Private Sub 类别ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 类别ToolStripMenuItem.Click
        If ProductsBindingSource.Current Is Nothing Then Exit Sub
        ' Narrows the list to the current product's category.
        ProductsRemoteTableAdapter.FillByCategoryID(JalvitiaDataSet.ProductsRemote, ProductsBindingSource.Current("CategoryID"))
    End Sub

    Private Sub 供应商ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 供应商ToolStripMenuItem.Click
        If ProductsBindingSource.Current Is Nothing Then Exit Sub
        ' Narrows the list to the current product's supplier.
        ProductsRemoteTableAdapter.FillBySupplierID(JalvitiaDataSet.ProductsRemote, ProductsBindingSource.Current("SupplierID"))
    End Sub

    Private Sub 显示全部ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 显示全部ToolStripMenuItem.Click
        ' Shows all products again after a filter.
        ProductsRemoteTableAdapter.Fill(JalvitiaDataSet.ProductsRemote)
    End Sub
End Class
