' As each radio button or checkbox toggles, its dependent inputs are enabled or disabled to match,
' so only the chosen schedule's fields are editable.
Namespace UI.Wizard.Backup
Public Class ScheduleOption

#Region "Control Event"
    ''' <summary>
    ''' Clearing the one-time option disables its date picker; this handler does not reset the
    ''' picker's value.
    ''' </summary>
    Private Sub RadioButtonScheduleOnce_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonScheduleOnce.CheckedChanged
        DatePickerScheduleOnce.Enabled = RadioButtonScheduleOnce.Checked
    End Sub

    ''' <summary>
    ''' The start date, interval count and interval unit all switch together with the recurrent
    ''' option.
    ''' </summary>
    Private Sub RadioButtonRecurrent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonRecurrent.CheckedChanged
        DatePickerStart.Enabled = RadioButtonRecurrent.Checked
        SpinEditBoxRecurrent.Enabled = RadioButtonRecurrent.Checked
        ComboBoxRecurrent.Enabled = RadioButtonRecurrent.Checked
    End Sub

    ''' <summary>
    ''' The stop hour and minute spinners follow the checkbox and keep their values when disabled.
    ''' </summary>
    Private Sub CheckBoxStop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStop.CheckedChanged
        SpinEditBoxStopHour.Enabled = CheckBoxStop.Checked
        SpinEditBoxStopMinute.Enabled = CheckBoxStop.Checked
    End Sub
#End Region

End Class

End Namespace
