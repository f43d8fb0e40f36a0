Namespace UI.TabViews
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupSchedule
    Inherits JaldaVia.UI.Base.BaseTabViewControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ScrollablePanelBackup = New JaldaVia.UI.Controls.ScrollablePanel
        Me.SuspendLayout()
        '
        'ScrollablePanelBackup
        '
        Me.ScrollablePanelBackup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScrollablePanelBackup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScrollablePanelBackup.Location = New System.Drawing.Point(3, 3)
        Me.ScrollablePanelBackup.Name = "ScrollablePanelBackup"
        Me.ScrollablePanelBackup.Size = New System.Drawing.Size(721, 461)
        Me.ScrollablePanelBackup.TabIndex = 0
        '
        'BackupSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ScrollablePanelBackup)
        Me.Name = "BackupSchedule"
        Me.Size = New System.Drawing.Size(727, 467)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ScrollablePanelBackup As JaldaVia.UI.Controls.ScrollablePanel

End Class
End Namespace
