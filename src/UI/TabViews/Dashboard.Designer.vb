Namespace UI.TabViews
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dashboard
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
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.LabelServiceState = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelTitle.Location = New System.Drawing.Point(21, 21)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Text = "Dashboard"
        '
        'LabelServiceState
        '
        Me.LabelServiceState.AutoSize = True
        Me.LabelServiceState.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelServiceState.Location = New System.Drawing.Point(21, 55)
        Me.LabelServiceState.Name = "LabelServiceState"
        Me.LabelServiceState.Text = "Backup service is stopped"
        '
        'Dashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.LabelServiceState)
        Me.Name = "Dashboard"
        Me.Size = New System.Drawing.Size(727, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelServiceState As System.Windows.Forms.Label

End Class
End Namespace
