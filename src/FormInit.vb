''' <summary>
''' The application's main form: it opens the main menu and closes. The application ends after all
''' forms close.
''' </summary>
Public Class FormInit

    Private Sub FormInit_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        FormMainMenu.Show()
        Me.Close()
    End Sub
End Class
