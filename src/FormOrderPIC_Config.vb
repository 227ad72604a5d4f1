''' <summary>
''' The settings of the picture-order screens that have no box on those screens; saved when it closes.
''' </summary>
Public Class FormOrderPIC_Config

    Private Sub FormOrderPIC_Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any language but es-ES keeps the Chinese texts.
        ComboBoxLanguage.SelectedIndex = IIf(My.Settings.Language = "es-ES", 1, 0)
    End Sub

    Private Sub ComboBoxLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLanguage.SelectedIndexChanged
        My.Settings.Language = IIf(ComboBoxLanguage.SelectedIndex = 1, "es-ES", "")
    End Sub

    Private Sub FormOrderPIC_Config_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Settings.Save()
    End Sub
End Class
