Namespace My

    ' The following events are available for MyApplication:
    ' Startup: Raised when the application starts, before the startup form is created.
    ' Shutdown: Raised after all application forms are closed.  This event is not raised if the application terminates abnormally.
    ' UnhandledException: Raised if the application encounters an unhandled exception.
    ' StartupNextInstance: Raised when launching a single-instance application and the application is already active.
    ' NetworkAvailabilityChanged: Raised when the network connection is connected or disconnected.
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Carries out the timer that SetTimerDialog set on OK: waits until ShutdownTime, then
        ''' hibernates or stands the computer by. After Cancel, ShutdownType is unset and nothing happens.
        ''' </summary>
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            If SetTimerDialog.ShutdownType Is Nothing Then Return

            ' Short sleeps allow any wait, also one over the 25 days that a single timer can take,
            ' and DoEvents clears the closed dialog from the screen.
            Do While Now < SetTimerDialog.ShutdownTime
                System.Windows.Forms.Application.DoEvents()
                System.Threading.Thread.Sleep(100)
            Loop

            If SetTimerDialog.ShutdownType = "Hibernate" Then
                System.Windows.Forms.Application.SetSuspendState(PowerState.Hibernate, False, False)
            ElseIf SetTimerDialog.ShutdownType = "Standby" Then
                System.Windows.Forms.Application.SetSuspendState(PowerState.Suspend, False, False)
            End If
        End Sub
    End Class
End Namespace
