' Keeps the location box and browse button usable only while the specified-location option is
' selected.
Namespace UI.Wizard.Restore
Public Class SelectDestination

    ''' <summary>
    ''' Fires on uncheck too, so both controls are disabled again when another option is chosen.
    ''' </summary>
    Private Sub RadioButtonSpecifiedLocation_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonSpecifiedLocation.CheckedChanged
        Me.EditBoxLocation.Enabled = Me.RadioButtonSpecifiedLocation.Checked
        Me.ButtonBrowse.Enabled = Me.RadioButtonSpecifiedLocation.Checked
    End Sub

End Class
End Namespace
