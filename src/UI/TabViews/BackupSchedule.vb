' On load, adds five numbered backup schedule controls to a scrolling panel and forwards any
' control's history request as one backup history event.
Namespace UI.TabViews
Public Class BackupSchedule

    Private Sub BackupSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim b As UI.Controls.BackupSchedule = Nothing

        For i = 1 To 5
            b = New UI.Controls.BackupSchedule
            ' All five controls share this handler, so the raised event does not say which job
            ' asked.
            AddHandler b.OnShowHistory, AddressOf OnShowHistory
            b.LabelTitle.Text = "Backup Job " & i.ToString
            ScrollablePanelBackup.ControlItems.Add(b)
        Next
    End Sub

    Public Event OnShowBackupHistory()

    Public Sub OnShowHistory()
        RaiseEvent OnShowBackupHistory()
    End Sub

End Class
End Namespace
