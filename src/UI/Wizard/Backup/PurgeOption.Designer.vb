Namespace UI.Wizard.Backup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurgeOption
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
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim SpinEditBoxStyle1 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.LabelDetail = New System.Windows.Forms.Label
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.CheckBoxDelete = New PureComponents.EntrySet.Controls.CheckBox
        Me.SpinEditBoxDays = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.LabelDelete = New PureComponents.EntrySet.Controls.Label
        Me.LabelDays = New PureComponents.EntrySet.Controls.Label
        Me.PanelHeader.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(21, 11)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(95, 14)
        Me.LabelTitle.TabIndex = 0
        Me.LabelTitle.Text = "Purge Options"
        '
        'LabelDetail
        '
        Me.LabelDetail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDetail.Location = New System.Drawing.Point(43, 33)
        Me.LabelDetail.Name = "LabelDetail"
        Me.LabelDetail.Size = New System.Drawing.Size(339, 35)
        Me.LabelDetail.TabIndex = 1
        Me.LabelDetail.Text = "Specify purge options for backup files."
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
        'CheckBoxDelete
        '
        Me.CheckBoxDelete.Description = Nothing
        Me.CheckBoxDelete.Location = New System.Drawing.Point(24, 96)
        Me.CheckBoxDelete.Name = "CheckBoxDelete"
        Me.CheckBoxDelete.Size = New System.Drawing.Size(336, 20)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxLabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.CheckBoxDelete.Style = CheckBoxStyle1
        Me.CheckBoxDelete.TabIndex = 14
        Me.CheckBoxDelete.Text = "Delete files that have been deleted locally"
        '
        'SpinEditBoxDays
        '
        Me.SpinEditBoxDays.DecimalPlaces = 0
        Me.SpinEditBoxDays.Description = Nothing
        Me.SpinEditBoxDays.Enabled = False
        Me.SpinEditBoxDays.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Mark1.Style = MarkStyle1
        Me.SpinEditBoxDays.LeftMark = Mark1
        Me.SpinEditBoxDays.Location = New System.Drawing.Point(185, 119)
        Me.SpinEditBoxDays.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.SpinEditBoxDays.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxDays.Name = "SpinEditBoxDays"
        Me.SpinEditBoxDays.Prefix = ""
        Mark2.Style = MarkStyle2
        Me.SpinEditBoxDays.RightMark = Mark2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxDays.ScreenTip = ScreenTip1
        Me.SpinEditBoxDays.Size = New System.Drawing.Size(72, 21)
        Me.SpinEditBoxDays.StickyLabel = StickyLabel1
        SpinEditBoxStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.SpinEditBoxDays.Style = SpinEditBoxStyle1
        Me.SpinEditBoxDays.Suffix = ""
        Me.SpinEditBoxDays.TabIndex = 15
        Me.SpinEditBoxDays.Text = "0"
        Me.SpinEditBoxDays.ThousandsSeparator = False
        Me.SpinEditBoxDays.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'LabelDelete
        '
        Me.LabelDelete.BackColor = System.Drawing.Color.Transparent
        Me.LabelDelete.ForeColor = System.Drawing.Color.Black
        Me.LabelDelete.Location = New System.Drawing.Point(46, 119)
        Me.LabelDelete.Name = "LabelDelete"
        Me.LabelDelete.Size = New System.Drawing.Size(133, 23)
        LabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDelete.Style = LabelStyle1
        Me.LabelDelete.TabIndex = 16
        Me.LabelDelete.TabStop = False
        Me.LabelDelete.Text = "Delete files older than"
        '
        'LabelDays
        '
        Me.LabelDays.BackColor = System.Drawing.Color.Transparent
        Me.LabelDays.ForeColor = System.Drawing.Color.Black
        Me.LabelDays.Location = New System.Drawing.Point(263, 119)
        Me.LabelDays.Name = "LabelDays"
        Me.LabelDays.Size = New System.Drawing.Size(56, 23)
        LabelStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDays.Style = LabelStyle2
        Me.LabelDays.TabIndex = 17
        Me.LabelDays.TabStop = False
        Me.LabelDays.Text = "Days"
        '
        'PurgeOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelDays)
        Me.Controls.Add(Me.LabelDelete)
        Me.Controls.Add(Me.SpinEditBoxDays)
        Me.Controls.Add(Me.CheckBoxDelete)
        Me.Controls.Add(Me.PanelHeader)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PurgeOption"
        Me.Size = New System.Drawing.Size(470, 418)
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDelete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelDetail As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBoxDelete As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents SpinEditBoxDays As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents LabelDelete As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelDays As PureComponents.EntrySet.Controls.Label

End Class
End Namespace
