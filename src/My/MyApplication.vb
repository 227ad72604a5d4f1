' Handles application-wide events: network availability changes swap the network status icon on
' FormMainMenu's status strip, and unhandled exceptions are passed to Set_log_sale with machine
' name, EmployeID and ErrLocation, then kept from closing the program. Shutdown and Startup
' handlers are empty.
Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Raised on each change in connectivity; the icon shows the current state.
        ''' </summary>
        Private Sub MyApplication_NetworkAvailabilityChanged(sender As Object, e As Microsoft.VisualBasic.Devices.NetworkAvailableEventArgs) Handles Me.NetworkAvailabilityChanged
            If e.IsNetworkAvailable = True Then
                FormMainMenu.ToolStripStatusLabel_Network.Image = My.Resources.NetOk
            Else
                FormMainMenu.ToolStripStatusLabel_Network.Image = My.Resources.NetNoOk
            End If
        End Sub

        Private Sub MyApplication_Shutdown(sender As Object, e As System.EventArgs) Handles Me.Shutdown

        End Sub

        Private Sub MyApplication_UnhandledException(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException


            ' The text reads "(machine)[EmployeID][系统警告] … [ErrLocation]
            ' UnhandledException:message", sent with "0" and 9999.
            Call Set_log_sale("0", "(" & My.Computer.Name & ")[" & EmployeID & "][系统警告] 无法预料的错误 [" & ErrLocation & "] UnhandledException:" & e.Exception.Message, 9999)


            ' IndexOf here ignores case, so any out-of-memory message ("Out of memory.") shows the
            ' box; every other error is only logged.
            If e.Exception.Message.IndexOf("Out Of Memory", StringComparison.OrdinalIgnoreCase) <> -1 Then
                MsgBox("由于无法预料到的错误，系统可能会被关闭，请手工重新启动本系统。" & vbCrLf & _
                  "对于对您带来的不便，我们深感抱歉，" & vbCrLf & _
                  "请联络我们的技术人员以得到更进一步的改进信息。" & vbCrLf & vbCrLf & _
                   e.Exception.Message & vbCrLf & "如果是Out Of Memory【内存溢出】错误,请安装64位版本。" _
                   , MsgBoxStyle.OkOnly, "[系统警告] 无法预料的错误:" & ErrLocation)
            End If

            ' Setting ExitApplication to False keeps the application running; without it the
            ' framework ends the program after this handler.
            e.ExitApplication = False

        End Sub

        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup

        End Sub
    End Class

End Namespace
