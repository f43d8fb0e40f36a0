Namespace UI.Wizard.Backup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlanName
    Inherits JaldaVia.UI.Base.BaseUserControl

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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelPlanName = New PureComponents.EntrySet.Controls.Label
        Me.EditBoxPlanName = New PureComponents.EntrySet.Controls.EditBox
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelPlanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxPlanName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Backup Plan Name"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(339, 35)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Give this backup plan a name to find it by later."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(470, 79)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = Global.JaldaVia.My.Resources.Resources.JaldaVia48
        Me.PictureBox2.Location = New System.Drawing.Point(407, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'LabelPlanName
        '
        Me.LabelPlanName.Location = New System.Drawing.Point(21, 103)
        Me.LabelPlanName.Name = "LabelPlanName"
        Me.LabelPlanName.Size = New System.Drawing.Size(101, 20)
        Me.LabelPlanName.TabIndex = 1
        Me.LabelPlanName.TabStop = False
        Me.LabelPlanName.Text = "Plan name:"
        '
        'EditBoxPlanName
        '
        Me.EditBoxPlanName.Location = New System.Drawing.Point(128, 100)
        Me.EditBoxPlanName.Name = "EditBoxPlanName"
        Me.EditBoxPlanName.Size = New System.Drawing.Size(300, 20)
        Me.EditBoxPlanName.TabIndex = 2
        '
        'PlanName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelPlanName)
        Me.Controls.Add(Me.EditBoxPlanName)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PlanName"
        Me.Size = New System.Drawing.Size(470, 418)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelPlanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxPlanName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelPlanName As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxPlanName As PureComponents.EntrySet.Controls.EditBox

End Class
End Namespace
