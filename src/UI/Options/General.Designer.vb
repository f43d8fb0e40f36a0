Namespace UI.Options
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class General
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
        Dim HeaderStyle8 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle1 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle3 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle3 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle3 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle4 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle4 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle4 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Me.HeaderTitle = New PureComponents.EntrySet.Controls.Header
        Me.RadioButtonNever = New PureComponents.EntrySet.Controls.RadioButton
        Me.RadioButtonMinimized = New PureComponents.EntrySet.Controls.RadioButton
        Me.RadioButtonAlways = New PureComponents.EntrySet.Controls.RadioButton
        Me.CheckBoxMessage = New PureComponents.EntrySet.Controls.CheckBox
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.PictureBoxLog = New System.Windows.Forms.PictureBox
        CType(Me.RadioButtonNever, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonMinimized, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonAlways, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HeaderTitle
        '
        Me.HeaderTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderTitle.BackColor = System.Drawing.Color.Transparent
        Me.HeaderTitle.Image = Nothing
        Me.HeaderTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HeaderTitle.Location = New System.Drawing.Point(15, 52)
        Me.HeaderTitle.Name = "HeaderTitle"
        Me.HeaderTitle.Size = New System.Drawing.Size(468, 19)
        HeaderStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        HeaderBorderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle1.LineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderStyle8.BorderBottom = HeaderBorderStyle1
        HeaderBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.Width = 0
        HeaderStyle8.BorderLeft = HeaderBorderStyle2
        HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.Width = 0
        HeaderStyle8.BorderRight = HeaderBorderStyle3
        HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.Width = 0
        HeaderStyle8.BorderTop = HeaderBorderStyle4
        HeaderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(246, Byte), Integer))
        HeaderStyle8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HeaderStyle8.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        HeaderStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.HeaderTitle.Style = HeaderStyle8
        Me.HeaderTitle.TabIndex = 0
        Me.HeaderTitle.Text = "Show the program in system tray"
        Me.HeaderTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButtonNever
        '
        Me.RadioButtonNever.Checked = True
        Me.RadioButtonNever.Description = Nothing
        Me.RadioButtonNever.Location = New System.Drawing.Point(28, 86)
        Me.RadioButtonNever.Name = "RadioButtonNever"
        Me.RadioButtonNever.Size = New System.Drawing.Size(77, 19)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.RadioButtonNever.Style = CheckBoxStyle1
        Me.RadioButtonNever.TabIndex = 1
        Me.RadioButtonNever.Text = "Never"
        '
        'RadioButtonMinimized
        '
        Me.RadioButtonMinimized.Description = Nothing
        Me.RadioButtonMinimized.Location = New System.Drawing.Point(28, 111)
        Me.RadioButtonMinimized.Name = "RadioButtonMinimized"
        Me.RadioButtonMinimized.Size = New System.Drawing.Size(129, 19)
        CheckBoxStyle2.CheckStyle = CheckSignStyle2
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
        Me.RadioButtonMinimized.Style = CheckBoxStyle2
        Me.RadioButtonMinimized.TabIndex = 2
        Me.RadioButtonMinimized.Text = "Only when minimized"
        '
        'RadioButtonAlways
        '
        Me.RadioButtonAlways.Description = Nothing
        Me.RadioButtonAlways.Location = New System.Drawing.Point(28, 135)
        Me.RadioButtonAlways.Name = "RadioButtonAlways"
        Me.RadioButtonAlways.Size = New System.Drawing.Size(129, 19)
        CheckBoxStyle3.CheckStyle = CheckSignStyle3
        CheckBoxStyle3.LabelStyle = CheckBoxLabelStyle3
        Me.RadioButtonAlways.Style = CheckBoxStyle3
        Me.RadioButtonAlways.TabIndex = 3
        Me.RadioButtonAlways.Text = "Always"
        '
        'CheckBoxMessage
        '
        Me.CheckBoxMessage.Description = Nothing
        Me.CheckBoxMessage.Location = New System.Drawing.Point(15, 184)
        Me.CheckBoxMessage.Name = "CheckBoxMessage"
        Me.CheckBoxMessage.Size = New System.Drawing.Size(358, 19)
        CheckBoxStyle4.CheckStyle = CheckSignStyle4
        CheckBoxStyle4.LabelStyle = CheckBoxLabelStyle4
        Me.CheckBoxMessage.Style = CheckBoxStyle4
        Me.CheckBoxMessage.TabIndex = 4
        Me.CheckBoxMessage.Text = "Show confirmation message when close wizard or application"
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(49, 27)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(136, 16)
        Me.LabelTitle.TabIndex = 5
        Me.LabelTitle.Text = "Setup general settings"
        '
        'PictureBoxLog
        '
        Me.PictureBoxLog.Image = My.Resources.Resources.OptionsGeneral
        Me.PictureBoxLog.Location = New System.Drawing.Point(15, 11)
        Me.PictureBoxLog.Name = "PictureBoxLog"
        Me.PictureBoxLog.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxLog.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxLog.TabIndex = 6
        Me.PictureBoxLog.TabStop = False
        '
        'General
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PictureBoxLog)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.CheckBoxMessage)
        Me.Controls.Add(Me.RadioButtonAlways)
        Me.Controls.Add(Me.RadioButtonMinimized)
        Me.Controls.Add(Me.RadioButtonNever)
        Me.Controls.Add(Me.HeaderTitle)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "General"
        Me.Size = New System.Drawing.Size(500, 330)
        CType(Me.RadioButtonNever, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonMinimized, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonAlways, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderTitle As PureComponents.EntrySet.Controls.Header
    Friend WithEvents RadioButtonNever As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonMinimized As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonAlways As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents CheckBoxMessage As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLog As System.Windows.Forms.PictureBox

End Class
End Namespace
