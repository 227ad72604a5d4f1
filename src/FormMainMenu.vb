''' <summary>
''' The main menu: opens the picture-order screens, the order list, the customer screen, the update
''' screen and the settings. The picture-order screens disable the last four while they are locked.
''' </summary>
Public Class FormMainMenu

End Class
