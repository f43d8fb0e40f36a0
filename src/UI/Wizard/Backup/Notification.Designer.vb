Namespace UI.Wizard.Backup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Notification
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
		Dim checkBoxStyle3 As New PureComponents.EntrySet.Controls.CheckBoxStyle
		Dim checkSignStyle3 As New PureComponents.EntrySet.Controls.CheckSignStyle
		Dim checkBoxLabelStyle3 As New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
		Dim labelStyle4 As New PureComponents.EntrySet.Controls.LabelStyle
		Dim labelStyle5 As New PureComponents.EntrySet.Controls.LabelStyle
		Dim markStyle1 As New PureComponents.EntrySet.MarkStyle
		Dim markStyle2 As New PureComponents.EntrySet.MarkStyle
		Dim screenTip1 As New PureComponents.EntrySet.Controls.ScreenTip
		Dim stickyLabel1 As New PureComponents.EntrySet.Controls.StickyLabel
		Dim editBoxStyle1 As New PureComponents.EntrySet.Controls.EditBoxStyle
		Dim controlProgressStyle1 As New PureComponents.EntrySet.Controls.ControlProgressStyle
		Dim markStyle3 As New PureComponents.EntrySet.MarkStyle
		Dim markStyle4 As New PureComponents.EntrySet.MarkStyle
		Dim screenTip2 As New PureComponents.EntrySet.Controls.ScreenTip
		Dim stickyLabel2 As New PureComponents.EntrySet.Controls.StickyLabel
		Dim editBoxStyle2 As New PureComponents.EntrySet.Controls.EditBoxStyle
		Dim controlProgressStyle2 As New PureComponents.EntrySet.Controls.ControlProgressStyle
		Dim checkBoxStyle4 As New PureComponents.EntrySet.Controls.CheckBoxStyle
		Dim checkSignStyle4 As New PureComponents.EntrySet.Controls.CheckSignStyle
		Dim checkBoxLabelStyle4 As New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
		Dim labelStyle6 As New PureComponents.EntrySet.Controls.LabelStyle
		Me.LabelTitle = New System.Windows.Forms.Label
		Me.LabelDetail = New System.Windows.Forms.Label
		Me.PanelHeader = New System.Windows.Forms.Panel
		Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
		Me.CheckBoxSend = New PureComponents.EntrySet.Controls.CheckBox
		Me.LabelName = New PureComponents.EntrySet.Controls.Label
		Me.LabelEmail = New PureComponents.EntrySet.Controls.Label
		Me.EditBoxName = New PureComponents.EntrySet.Controls.EditBox
		Me.EditBoxEmail = New PureComponents.EntrySet.Controls.EditBox
		Me.CheckBoxFailure = New PureComponents.EntrySet.Controls.CheckBox
		Me.LabelOptional = New PureComponents.EntrySet.Controls.Label
		Me.PanelHeader.SuspendLayout()
		CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelEmail, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EditBoxName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.EditBoxEmail, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LabelOptional, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'LabelTitle
		'
		Me.LabelTitle.AutoSize = True
		Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelTitle.Location = New System.Drawing.Point(21, 11)
		Me.LabelTitle.Name = "LabelTitle"
		Me.LabelTitle.Size = New System.Drawing.Size(113, 14)
		Me.LabelTitle.TabIndex = 0
		Me.LabelTitle.Text = "Notification Email"
		'
		'LabelDetail
		'
		Me.LabelDetail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelDetail.Location = New System.Drawing.Point(43, 33)
		Me.LabelDetail.Name = "LabelDetail"
		Me.LabelDetail.Size = New System.Drawing.Size(339, 35)
		Me.LabelDetail.TabIndex = 1
		Me.LabelDetail.Text = "Specify email notification options."
		'
		'PanelHeader
		'
		Me.PanelHeader.BackColor = System.Drawing.Color.White
		Me.PanelHeader.Controls.Add(Me.PictureBoxLogo)
		Me.PanelHeader.Controls.Add(Me.LabelTitle)
		Me.PanelHeader.Controls.Add(Me.LabelDetail)
		Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
		Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
		Me.PanelHeader.Name = "PanelHeader"
		Me.PanelHeader.Size = New System.Drawing.Size(470, 79)
		Me.PanelHeader.TabIndex = 0
		'
		'PictureBoxLogo
		'
		Me.PictureBoxLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.PictureBoxLogo.Image = Global.JaldaVia.My.Resources.Resources.JaldaVia48
		Me.PictureBoxLogo.Location = New System.Drawing.Point(407, 11)
		Me.PictureBoxLogo.Name = "PictureBoxLogo"
		Me.PictureBoxLogo.Size = New System.Drawing.Size(48, 48)
		Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.PictureBoxLogo.TabIndex = 4
		Me.PictureBoxLogo.TabStop = False
		'
		'CheckBoxSend
		'
		Me.CheckBoxSend.Description = Nothing
		Me.CheckBoxSend.Location = New System.Drawing.Point(24, 96)
		Me.CheckBoxSend.Name = "CheckBoxSend"
		Me.CheckBoxSend.Size = New System.Drawing.Size(377, 20)
		checkBoxStyle3.CheckStyle = checkSignStyle3
		checkBoxLabelStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		checkBoxStyle3.LabelStyle = checkBoxLabelStyle3
		Me.CheckBoxSend.Style = checkBoxStyle3
		Me.CheckBoxSend.TabIndex = 1
		Me.CheckBoxSend.Text = "Send email notification when backup completes"
		'
		'LabelName
		'
		Me.LabelName.BackColor = System.Drawing.Color.Transparent
		Me.LabelName.ForeColor = System.Drawing.Color.Black
		Me.LabelName.Location = New System.Drawing.Point(42, 126)
		Me.LabelName.Name = "LabelName"
		Me.LabelName.Size = New System.Drawing.Size(43, 23)
		labelStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelName.Style = labelStyle4
		Me.LabelName.TabIndex = 2
		Me.LabelName.TabStop = False
		Me.LabelName.Text = "Name:"
		'
		'LabelEmail
		'
		Me.LabelEmail.BackColor = System.Drawing.Color.Transparent
		Me.LabelEmail.ForeColor = System.Drawing.Color.Black
		Me.LabelEmail.Location = New System.Drawing.Point(42, 153)
		Me.LabelEmail.Name = "LabelEmail"
		Me.LabelEmail.Size = New System.Drawing.Size(43, 23)
		labelStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelEmail.Style = labelStyle5
		Me.LabelEmail.TabIndex = 3
		Me.LabelEmail.TabStop = False
		Me.LabelEmail.Text = "Email:"
		'
		'EditBoxName
		'
		Me.EditBoxName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
		Me.EditBoxName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
		Me.EditBoxName.Description = Nothing
		Me.EditBoxName.Enabled = False
		Me.EditBoxName.HintText = ""
		Me.EditBoxName.LeftMark.Style = markStyle1
		Me.EditBoxName.Location = New System.Drawing.Point(91, 122)
		Me.EditBoxName.Name = "EditBoxName"
		Me.EditBoxName.RightMark.Style = markStyle2
		screenTip1.BackColor = System.Drawing.Color.WhiteSmoke
		screenTip1.BorderColor = System.Drawing.Color.DarkGray
		screenTip1.FadeColor = System.Drawing.Color.White
		screenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		screenTip1.ForeColor = System.Drawing.Color.Black
		Me.EditBoxName.ScreenTip = screenTip1
		Me.EditBoxName.Size = New System.Drawing.Size(234, 21)
		Me.EditBoxName.StickyLabel = stickyLabel1
		editBoxStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		controlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
		controlProgressStyle1.FadeColor = System.Drawing.Color.White
		editBoxStyle1.ProgressStyle = controlProgressStyle1
		Me.EditBoxName.Style = editBoxStyle1
		Me.EditBoxName.TabIndex = 4
		'
		'EditBoxEmail
		'
		Me.EditBoxEmail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
		Me.EditBoxEmail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
		Me.EditBoxEmail.Description = Nothing
		Me.EditBoxEmail.Enabled = False
		Me.EditBoxEmail.HintText = ""
		Me.EditBoxEmail.LeftMark.Style = markStyle3
		Me.EditBoxEmail.Location = New System.Drawing.Point(91, 149)
		Me.EditBoxEmail.Name = "EditBoxEmail"
		Me.EditBoxEmail.RightMark.Style = markStyle4
		screenTip2.BackColor = System.Drawing.Color.WhiteSmoke
		screenTip2.BorderColor = System.Drawing.Color.DarkGray
		screenTip2.FadeColor = System.Drawing.Color.White
		screenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
		screenTip2.ForeColor = System.Drawing.Color.Black
		Me.EditBoxEmail.ScreenTip = screenTip2
		Me.EditBoxEmail.Size = New System.Drawing.Size(234, 21)
		Me.EditBoxEmail.StickyLabel = stickyLabel2
		editBoxStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		controlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
		controlProgressStyle2.FadeColor = System.Drawing.Color.White
		editBoxStyle2.ProgressStyle = controlProgressStyle2
		Me.EditBoxEmail.Style = editBoxStyle2
		Me.EditBoxEmail.TabIndex = 5
		'
		'CheckBoxFailure
		'
		Me.CheckBoxFailure.Description = Nothing
		Me.CheckBoxFailure.Location = New System.Drawing.Point(46, 194)
		Me.CheckBoxFailure.Name = "CheckBoxFailure"
		Me.CheckBoxFailure.Size = New System.Drawing.Size(377, 20)
		checkBoxStyle4.CheckStyle = checkSignStyle4
		checkBoxLabelStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		checkBoxStyle4.LabelStyle = checkBoxLabelStyle4
		Me.CheckBoxFailure.Style = checkBoxStyle4
		Me.CheckBoxFailure.TabIndex = 6
		Me.CheckBoxFailure.Text = "Send notification on failure only"
		'
		'LabelOptional
		'
		Me.LabelOptional.BackColor = System.Drawing.Color.Transparent
		Me.LabelOptional.ForeColor = System.Drawing.Color.Black
		Me.LabelOptional.Location = New System.Drawing.Point(331, 126)
		Me.LabelOptional.Name = "LabelOptional"
		Me.LabelOptional.Size = New System.Drawing.Size(92, 23)
		labelStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LabelOptional.Style = labelStyle6
		Me.LabelOptional.TabIndex = 7
		Me.LabelOptional.TabStop = False
		Me.LabelOptional.Text = "(Optional)"
		'
		'Notification
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.LabelOptional)
		Me.Controls.Add(Me.CheckBoxFailure)
		Me.Controls.Add(Me.EditBoxEmail)
		Me.Controls.Add(Me.EditBoxName)
		Me.Controls.Add(Me.LabelEmail)
		Me.Controls.Add(Me.LabelName)
		Me.Controls.Add(Me.CheckBoxSend)
		Me.Controls.Add(Me.PanelHeader)
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "Notification"
		Me.Size = New System.Drawing.Size(470, 418)
		Me.PanelHeader.ResumeLayout(False)
		Me.PanelHeader.PerformLayout()
		CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelEmail, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EditBoxName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.EditBoxEmail, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LabelOptional, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelDetail As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxSend As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents LabelName As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelEmail As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxName As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents EditBoxEmail As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents CheckBoxFailure As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents LabelOptional As PureComponents.EntrySet.Controls.Label

End Class
End Namespace
