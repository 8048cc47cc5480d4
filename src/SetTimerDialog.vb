''' <summary>
''' Dialog that validates a power action and a target time, then publishes them through shared
''' fields for code that reads them after an OK close. The OK handler first takes the type from the
''' action radio buttons, then the time from either the date picker or an hours-and-minutes delay
''' from now. Any missing or invalid choice shows a message and returns with the dialog still open.
''' The two CheckedChanged handlers switch which time inputs are enabled.
''' </summary>
Public Class SetTimerDialog
    Public Shared ShutdownType As String
    ''' <summary>
    ''' Shared, so the value outlives the dialog instance; assigned only on the time paths that pass
    ''' validation.
    ''' </summary>
    Public Shared ShutdownTime As Date

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim type As String
        If ShutDownRadioButton.Checked Then
            MessageBox.Show("This feature is not yet implemented!", "Invalid option")
            Return
        ElseIf RestartRadioButton.Checked Then
            MessageBox.Show("This feature is not yet implemented!", "Invalid option")
            Return
        ElseIf LogOffRadioButton.Checked Then
            MessageBox.Show("This feature is not yet implemented!", "Invalid option")
            Return
        ElseIf HibernateRadioButton.Checked Then
            type = "Hibernate"
        ElseIf StandbyRadioButton.Checked Then
            type = "Standby"
        Else
            MessageBox.Show("You must select a shutdown type!", "Missing option")
            Return
        End If

        If AtTimeRadioButton.Checked Then
            ' A time exactly equal to now is accepted; only earlier times are rejected.
            If Now <= DateTimePicker.Value Then
                ShutdownTime = DateTimePicker.Value
            Else
                MessageBox.Show("Shutdown time is in the past!", "Invalid option")
                Return
            End If
        ElseIf AfterRadioButton.Checked Then
            ' Example: at 10:00 with 1 hour and 30 minutes, this gives 11:00 and the next line
            ' gives 11:30.
            ShutdownTime = Now.AddHours(HoursNumericUpDown.Value)
            ShutdownTime = ShutdownTime.AddMinutes(MinutesNumericUpDown.Value)
        Else
            MessageBox.Show("You must select a time or time delay!", "Missing option")
            Return
        End If

        ' Assigned last, so a rejected attempt leaves the previous type in place.
        ShutdownType = type
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        ' Ends the whole application, not just this dialog.
        Application.Exit()
    End Sub


    Private Sub AtTimeRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtTimeRadioButton.CheckedChanged
        ' The handler does not read Checked, so it runs the same whether this button was checked
        ' or unchecked.
        DateTimePicker.Enabled = True
        HoursNumericUpDown.Enabled = False
        MinutesNumericUpDown.Enabled = False
    End Sub

    Private Sub AfterRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AfterRadioButton.CheckedChanged
        DateTimePicker.Enabled = False
        HoursNumericUpDown.Enabled = True
        MinutesNumericUpDown.Enabled = True
    End Sub
End Class
