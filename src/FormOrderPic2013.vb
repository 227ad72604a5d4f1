Partial Public Class FormOrderPic2013
    Inherits System.Windows.Forms.Form

    Private msg1 As String
    Private msg2 As String
    Private showPrice As Boolean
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

            ' The viewer opens only when Label4 holds a row index and a picture is loaded. It is
            ' sized 100 pixels smaller than this form in each direction.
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
            If IsNumeric(Label4.Text) = True Then
                ' Label4 holds the row index. An out-of-range index throws, and the checkbox
                ' changes below are then skipped.
                ProductsRemoteDataGridViewInit.CurrentCell = ProductsRemoteDataGridViewInit.Item(1, CInt(Label4.Text))
            End If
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
        ' ShowDialog blocks until the configuration form closes. Products are then reloaded so any
        ' changes show.
        FormOrderPIC_Config.ShowDialog()
        FormOrderPIC_Config.Close()
        loadProduct()
    End Sub

    Private Sub TextBoxCantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCantidad.TextChanged

    End Sub

    Private Sub ButtonHide2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ProductsRemoteDataGridView.Visible = Not ProductsRemoteDataGridView.Visible
        If Not ProductsRemoteDataGridView.Visible Then
            ButtonHide2.Text = "△"
            ' The split container grows by the grid's width plus 10 while the grid is hidden, and
            ' shrinks by the same amount when it is shown.
            SplitContainer1.Width = SplitContainer1.Width + ProductsRemoteDataGridView.Width + 10
        Else
            ButtonHide2.Text = "▽"
            SplitContainer1.Width = SplitContainer1.Width - ProductsRemoteDataGridView.Width - 10
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the PidI, PidC and PidPrice arrays and the total from the grid rows. When the grid
    ''' is empty, nothing is touched, so the arrays and PriceTotal keep their previous values.
    ''' </summary>
    Private Sub calc()

        Try
            If ProductsRemoteDataGridView.RowCount > 0 Then
                ' ReDim takes an upper bound, so each array gets RowCount + 1 slots; PidCount, not
                ' the array length, says how many are filled.
                ReDim PidI(ProductsRemoteDataGridView.RowCount)
                ReDim PidC(ProductsRemoteDataGridView.RowCount)
                ReDim PidPrice(ProductsRemoteDataGridView.RowCount)

                PidCount = 0
                Dim iTotal As Double = 0
                For i = 0 To ProductsRemoteDataGridView.RowCount - 1
                    Try

                        ' A row whose barcode, quantity or price cannot be read is skipped. Its
                        ' slot is reused by the next row because PidCount is not advanced.
                        PidI(PidCount) = ProductsRemoteDataGridView.Rows.Item(i).Cells("BarCode").Value.ToString
                        PidC(PidCount) = ProductsRemoteDataGridView.Rows.Item(i).Cells("Cantidad").Value
                        PidPrice(PidCount) = ProductsRemoteDataGridView.Rows.Item(i).Cells("price").Value
                        Try
                            ' The name is looked up only when the cell is empty. A failed lookup
                            ' leaves the name blank but still counts the row.
                            If ProductsRemoteDataGridView.Rows.Item(i).Cells("ColumnName").Value Is Nothing Then
                                ProductsRemoteDataGridView.Rows.Item(i).Cells("ColumnName").Value = SQL_quiry1("SELECT [ProductName] FROM [Products] where [BarCode]=N'" & Replace(ProductsRemoteDataGridView.Rows.Item(i).Cells("BarCode").Value.ToString, "'", "''") & "'", True)
                            End If
                        Catch ex As Exception

                        End Try
                        ' For example, 2 × 1.50 plus 3 × 4.00 gives a total of 15.00.
                        iTotal += ProductsRemoteDataGridView.Rows.Item(i).Cells("Cantidad").Value * ProductsRemoteDataGridView.Rows.Item(i).Cells("price").Value
                        PidCount += 1
                    Catch ex As Exception

                    End Try
                Next
                ' Hiding the price only masks the label; PriceTotal still receives the real total.
                If showPrice Then
                    LabelTotal.Text = FormatNumber_SaleDiamelBits(iTotal).ToString
                Else
                    LabelTotal.Text = "0.00"
                End If

                PriceTotal = iTotal
            End If
        Catch ex As Exception

        End Try
        ' Focus returns to the quantity box even when the calculation fails.
        TextBoxCantidad.Focus()
    End Sub

    Private Sub LabelTotal_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showPrice = Not showPrice
        calc()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The timer runs once; it disables itself before maximizing.
        Timer1.Enabled = False
        WindowState = FormWindowState.Maximized

    End Sub

    Private Sub ProductsRemoteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ProductsRemoteDataGridView.CellContentClick

    End Sub

    Private Sub ComboBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Me.OrdersTableAdapter.Fill(Me.JalvitiaDataSet.Orders)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' SelectedValue can be non-numeric while the list is binding, so no order is loaded then.
        If Not IsNumeric(ComboBox1.SelectedValue) Then
            Exit Sub
        End If
        If MsgBox("读取订单吗?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            loadOrders(ComboBox1.SelectedValue)
        End If
    End Sub


    Public Sub loadOrders(ByVal oid As Integer)
        If My.Settings.Language = "es-ES" Then
            msg1 = "Utilizar precio2"
            msg2 = "Borra"
        Else
            msg1 = "使用价格2"

            msg2 = "去除"
        End If
        ' The grid is cleared before the query, so a failed load leaves it empty.
        ProductsRemoteDataGridView.Rows.Clear()


        Dim con As New SqlClient.SqlConnection(My.Settings.ConnectionString)
        con.Open()
        Dim cmd As SqlClient.SqlCommand
        ' The ExpOrderBuBarcode setting only changes the row order.
        If My.Settings.ExpOrderBuBarcode = True Then
            cmd = New SqlClient.SqlCommand("SELECT ProductID, [UserCode],[Quantity],UnitPrice  FROM [Order Details] where OrderID=" & oid & "  order By [BarCode]", con)
        Else
            cmd = New SqlClient.SqlCommand("SELECT ProductID, [UserCode],[Quantity],UnitPrice   FROM [Order Details] where OrderID=" & oid & "  order By [UserCode]", con)
        End If

        Dim dtr As SqlClient.SqlDataReader = cmd.ExecuteReader

        Do While dtr.Read

            Try
                ' Rows with null or mistyped fields are skipped silently.
                ProductsRemoteDataGridView.Rows.Add(dtr.GetInt32(0), dtr.GetString(1), dtr.GetDecimal(2), msg2, dtr.GetDecimal(3))
            Catch ex As Exception

            End Try


            ' The UI stays responsive during long loads, but other events can run while the reader
            ' is open.
            Application.DoEvents()
        Loop
        dtr.Close()
        con.Close()


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ' Unlocking requires the code, but locking does not. The setting is saved so it
            ' persists across runs.
            If My.Settings.isLock Then
                If My.Settings.Language = "es-ES" Then
                    msg1 = "Codigo"
                    msg2 = "Pregundar"
                Else
                    msg1 = "代码"
                    msg2 = "询问"
                End If
                If InputBox(msg1, msg2) = "0000" Then
                    My.Settings.isLock = False
                    My.Settings.Save()
                End If
            Else
                My.Settings.isLock = True
                My.Settings.Save()
            End If
            ' The controls follow the final lock state, so a wrong code leaves them disabled.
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

End Class
