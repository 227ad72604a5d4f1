''' <summary>
''' Shows a product's picture large, fitted to the size the caller sets.
''' </summary>
Public Class FormOrderPIC_PicBox

End Class
