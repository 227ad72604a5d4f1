' Holds one shared form slot, f2, empty until a caller assigns it.
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Management
Imports Microsoft.Win32

Public Class ClassMain
    Public Shared f2 As Form = Nothing
End Class
