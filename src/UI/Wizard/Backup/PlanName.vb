Namespace UI.Wizard.Backup
''' <summary>
''' Backup wizard page that names the backup plan.
''' </summary>
Public Class PlanName

End Class
End Namespace
