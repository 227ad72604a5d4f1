''' <summary>
''' Brings the open picture-order screens up to date with the database and says how many products
''' each now shows.
''' </summary>
Public Class FormOrderPIC2010_Sync

    ''' <summary>
    ''' Runs a sync as soon as the screen opens, so opening it from the menu already refreshes the
    ''' order screens.
    ''' </summary>
    Private Sub FormOrderPIC2010_Sync_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ButtonSync_Click(sender, e)
    End Sub

    Private Sub ButtonSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSync.Click
        LabelResult.Text = ""
        ' Copies OpenForms first, so forms that open or close during loadProduct cannot disturb
        ' the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If TypeOf f Is FormOrderPIC2012 Then
                CType(f, FormOrderPIC2012).loadProduct()
                LabelResult.Text &= f.Text & ": " & CType(f, FormOrderPIC2012).JalvitiaDataSet.ProductsRemote.Rows.Count & " 个产品" & vbCrLf
            ElseIf TypeOf f Is FormOrderPic2013 Then
                CType(f, FormOrderPic2013).loadProduct()
                LabelResult.Text &= f.Text & ": " & CType(f, FormOrderPic2013).JalvitiaDataSet.ProductsRemote.Rows.Count & " 个产品" & vbCrLf
            End If
        Next
        ' Still empty here only when neither picture-order form type was open.
        If LabelResult.Text.Length = 0 Then LabelResult.Text = "没有打开的图片下单窗口"
    End Sub
End Class
