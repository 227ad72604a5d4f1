''' <summary>
''' The settings of the picture-order screens that have no box on those screens; saved when it closes.
''' </summary>
Public Class FormOrderPIC_Config

    Private Sub FormOrderPIC_Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any language but es-ES keeps the Chinese texts.
        If My.Settings.Language = "es-ES" Then
            ComboBoxLanguage.SelectedIndex = 1
        Else
            ComboBoxLanguage.SelectedIndex = 0
        End If
    End Sub

    Private Sub ComboBoxLanguage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxLanguage.SelectedIndexChanged
        If ComboBoxLanguage.SelectedIndex = 1 Then
            My.Settings.Language = "es-ES"
        Else
            My.Settings.Language = ""
        End If
    End Sub

    Private Sub FormOrderPIC_Config_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        My.Settings.Save()
    End Sub
End Class
