Namespace UI.Controls
''' <summary>
''' One backup job's entry in the Backup Schedule view: its title and a link to its history.
''' </summary>
Public Class BackupSchedule

    Public Event OnShowHistory()

    Private Sub LinkLabelHistory_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelHistory.LinkClicked
        RaiseEvent OnShowHistory()
    End Sub

End Class
End Namespace
