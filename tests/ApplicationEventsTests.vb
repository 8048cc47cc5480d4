''' <summary>
''' Checks that the Shutdown handler returns at once when no type is set and waits until
''' ShutdownTime once a type is set. RaiseShutdown reaches the framework's protected OnShutdown by
''' reflection, so the real handler runs against the shared SetTimerDialog fields.
''' </summary>
Public Class ApplicationEventsTests

    ''' <summary>Raises My.Application's Shutdown event the way the application framework does after the dialog closes.</summary>
    Private Shared Sub RaiseShutdown()
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase) _
            .GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(PenguinShutdown.My.MyProject.Application, Nothing)
    End Sub

    <Fact>
    Public Sub ShutdownWaitsForTheTimeOnlyWhenATypeIsSet()
        SetTimerDialog.ShutdownType = Nothing
        SetTimerDialog.ShutdownTime = Now.AddSeconds(2)
        Dim watch = Stopwatch.StartNew()
        RaiseShutdown()
        ' A two-second wait would pass 1000 ms, so staying under it shows the handler returned
        ' early.
        Assert.InRange(watch.ElapsedMilliseconds, 0, 1000)

        SetTimerDialog.ShutdownType = "Hibernate"
        RaiseShutdown()
        Assert.True(Now >= SetTimerDialog.ShutdownTime)
        SetTimerDialog.ShutdownType = Nothing
    End Sub
End Class
