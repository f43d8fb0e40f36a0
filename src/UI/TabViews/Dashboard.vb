Namespace UI.TabViews
''' <summary>
''' The Dashboard view. It holds the backup service's state: StartService and StopService set it,
''' show it, and tell the main window through OnServiceStart and OnServiceStop.
''' </summary>
Public Class Dashboard

    Public Event OnServiceStart()
    Public Event OnServiceStop()

    Public Sub StartService()
        LabelServiceState.Text = "Backup service is running"
        RaiseEvent OnServiceStart()
    End Sub

    Public Sub StopService()
        LabelServiceState.Text = "Backup service is stopped"
        RaiseEvent OnServiceStop()
    End Sub

End Class
End Namespace
