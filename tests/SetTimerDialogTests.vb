<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a fresh shown dialog and disposes it at the end. The constructor first clears the
''' shared ShutdownType and ShutdownTime, so no test sees another's result. Since that state is
''' shared, parallel test runs are turned off above.
''' </summary>
Public Class SetTimerDialogTests
    Implements IDisposable

    Private ReadOnly Dialog As SetTimerDialog

    Public Sub New()
        SetTimerDialog.ShutdownType = Nothing
        SetTimerDialog.ShutdownTime = Nothing
        ' My.Forms returns its default instance, and disposing it in Dispose makes the next test's
        ' access create a new one.
        Dialog = PenguinShutdown.My.MyProject.Forms.SetTimerDialog
        Dialog.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialog.Dispose()
    End Sub

    ''' <summary>Clicks OK and returns the caption of the message box it shows, or Nothing.</summary>
    Private Function ClickOk() As String
        Dim caption As String = Nothing
        ' A Forms timer ticks only while messages are pumped, for example inside a modal loop that
        ' the OK click opens. Its tick records the caption of the first open form other than the
        ' dialog and closes that form, so PerformClick can return.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    If form IsNot Dialog Then
                        caption = form.Text
                        closer.Stop()
                        form.Close()
                        Exit For
                    End If
                Next
            End Sub
        closer.Start()
        Dialog.OK_Button.PerformClick()
        ' If no other form opened, the tick never found one and caption is still Nothing.
        closer.Dispose()
        Return caption
    End Function

    <Fact>
    Public Sub HibernateAfterDelay()
        Dialog.HibernateRadioButton.Checked = True
        Dialog.AfterRadioButton.Checked = True
        ' One hour and thirty minutes make 90 minutes, so ShutdownTime must lie 90 minutes after
        ' some moment between before and the check.
        Dialog.HoursNumericUpDown.Value = 1
        Dialog.MinutesNumericUpDown.Value = 30
        Dim before = Now

        Assert.Null(ClickOk())

        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        Assert.Equal("Hibernate", SetTimerDialog.ShutdownType)
        Assert.InRange(SetTimerDialog.ShutdownTime, before.AddMinutes(90), Now.AddMinutes(90))
    End Sub

    <Fact>
    Public Sub StandbyAtTime()
        Dialog.StandbyRadioButton.Checked = True
        Dialog.AtTimeRadioButton.Checked = True
        Dialog.DateTimePicker.Value = Now.AddHours(2)
        ' The expected time is read back from the picker, so the test compares against exactly
        ' what the dialog reads.
        Dim chosen = Dialog.DateTimePicker.Value

        Assert.Null(ClickOk())

        Assert.Equal(DialogResult.OK, Dialog.DialogResult)
        Assert.Equal("Standby", SetTimerDialog.ShutdownType)
        Assert.Equal(chosen, SetTimerDialog.ShutdownTime)
    End Sub

    <Theory>
    <InlineData("ShutDown", "After", "Invalid option")>
    <InlineData("Restart", "After", "Invalid option")>
    <InlineData("LogOff", "After", "Invalid option")>
    <InlineData(Nothing, "After", "Missing option")>
    <InlineData("Hibernate", "PastTime", "Invalid option")>
    <InlineData("Hibernate", Nothing, "Missing option")>
    Public Sub RefusesAndStaysOpen(type As String, timeMode As String, expectedCaption As String)
        ' A Nothing value matches no case and leaves that group unchecked, which must give the
        ' Missing option caption.
        Select Case type
            Case "ShutDown" : Dialog.ShutDownRadioButton.Checked = True
            Case "Restart" : Dialog.RestartRadioButton.Checked = True
            Case "LogOff" : Dialog.LogOffRadioButton.Checked = True
            Case "Hibernate" : Dialog.HibernateRadioButton.Checked = True
        End Select
        Select Case timeMode
            Case "After" : Dialog.AfterRadioButton.Checked = True
            Case "PastTime"
                Dialog.AtTimeRadioButton.Checked = True
                ' A time one hour in the past must be refused just like an unsupported type.
                Dialog.DateTimePicker.Value = Now.AddHours(-1)
        End Select

        Assert.Equal(expectedCaption, ClickOk())

        ' A refused OK must leave ShutdownType unset and the dialog open, so the Shutdown handler
        ' would do nothing.
        Assert.Null(SetTimerDialog.ShutdownType)
        Assert.True(Dialog.Visible)
    End Sub

    <Fact>
    Public Sub TimeModeEnablesItsInputs()
        Dialog.AtTimeRadioButton.Checked = True
        Assert.True(Dialog.DateTimePicker.Enabled)
        Assert.False(Dialog.HoursNumericUpDown.Enabled)
        Assert.False(Dialog.MinutesNumericUpDown.Enabled)

        ' Switching back must reverse every Enabled state, not only set them once.
        Dialog.AfterRadioButton.Checked = True
        Assert.False(Dialog.DateTimePicker.Enabled)
        Assert.True(Dialog.HoursNumericUpDown.Enabled)
        Assert.True(Dialog.MinutesNumericUpDown.Enabled)
    End Sub
End Class
