Namespace UI.Wizard.Restore
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectDestination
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
        Dim Style16 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckBoxLabelStyle41 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckSignStyle16 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim ButtonStyle4 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim Style17 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckBoxLabelStyle42 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckSignStyle17 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim Style18 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckBoxLabelStyle43 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckSignStyle18 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim Style19 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckBoxLabelStyle44 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckSignStyle19 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim LabelStyle41 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.LabelDetail = New System.Windows.Forms.Label
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.RadioButtonOriginalLocation = New PureComponents.EntrySet.Controls.RadioButton
        Me.RadioButtonSpecifiedLocation = New PureComponents.EntrySet.Controls.RadioButton
        Me.LabelLocation = New PureComponents.EntrySet.Controls.Label
        Me.EditBoxLocation = New PureComponents.EntrySet.Controls.EditBox
        Me.ButtonBrowse = New PureComponents.EntrySet.Controls.Button
        Me.CheckBoxOverwrite = New PureComponents.EntrySet.Controls.CheckBox
        Me.CheckBoxDefault = New PureComponents.EntrySet.Controls.CheckBox
        Me.PanelHeader.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonOriginalLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonSpecifiedLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonBrowse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(21, 11)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(78, 14)
        Me.LabelTitle.TabIndex = 0
        Me.LabelTitle.Text = "Destination"
        '
        'LabelDetail
        '
        Me.LabelDetail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDetail.Location = New System.Drawing.Point(43, 33)
        Me.LabelDetail.Name = "LabelDetail"
        Me.LabelDetail.Size = New System.Drawing.Size(339, 35)
        Me.LabelDetail.TabIndex = 1
        Me.LabelDetail.Text = "Restore files to original location or select folder to restore files."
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
        'RadioButtonOriginalLocation
        '
        Me.RadioButtonOriginalLocation.Checked = True
        Me.RadioButtonOriginalLocation.Description = Nothing
        Me.RadioButtonOriginalLocation.Location = New System.Drawing.Point(24, 96)
        Me.RadioButtonOriginalLocation.Name = "RadioButtonOriginalLocation"
        Me.RadioButtonOriginalLocation.Size = New System.Drawing.Size(358, 20)
        Style16.CheckStyle = CheckSignStyle16
        CheckBoxLabelStyle41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Style16.LabelStyle = CheckBoxLabelStyle41
        Me.RadioButtonOriginalLocation.Style = Style16
        Me.RadioButtonOriginalLocation.TabIndex = 1
        Me.RadioButtonOriginalLocation.Text = "Restore files to original location"
        '
        'RadioButtonSpecifiedLocation
        '
        Me.RadioButtonSpecifiedLocation.Description = Nothing
        Me.RadioButtonSpecifiedLocation.Location = New System.Drawing.Point(24, 122)
        Me.RadioButtonSpecifiedLocation.Name = "RadioButtonSpecifiedLocation"
        Me.RadioButtonSpecifiedLocation.Size = New System.Drawing.Size(358, 20)
        Style17.CheckStyle = CheckSignStyle17
        CheckBoxLabelStyle43.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Style17.LabelStyle = CheckBoxLabelStyle43
        Me.RadioButtonSpecifiedLocation.Style = Style17
        Me.RadioButtonSpecifiedLocation.TabIndex = 2
        Me.RadioButtonSpecifiedLocation.Text = "Restore files to specified location"
        '
        'LabelLocation
        '
        Me.LabelLocation.BackColor = System.Drawing.Color.Transparent
        Me.LabelLocation.ForeColor = System.Drawing.Color.Black
        Me.LabelLocation.Location = New System.Drawing.Point(46, 148)
        Me.LabelLocation.Name = "LabelLocation"
        Me.LabelLocation.Size = New System.Drawing.Size(62, 23)
        LabelStyle41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLocation.Style = LabelStyle41
        Me.LabelLocation.TabIndex = 3
        Me.LabelLocation.TabStop = False
        Me.LabelLocation.Text = "Location:"
        '
        'EditBoxLocation
        '
        Me.EditBoxLocation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxLocation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxLocation.Description = Nothing
        Me.EditBoxLocation.Enabled = False
        Me.EditBoxLocation.HintText = ""
        Me.EditBoxLocation.LeftMark.Style = MarkStyle9
        Me.EditBoxLocation.Location = New System.Drawing.Point(114, 145)
        Me.EditBoxLocation.Name = "EditBoxLocation"
        Me.EditBoxLocation.ReadOnly = True
        Me.EditBoxLocation.RightMark.Style = MarkStyle10
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.EditBoxLocation.ScreenTip = ScreenTip1
        Me.EditBoxLocation.Size = New System.Drawing.Size(221, 21)
        Me.EditBoxLocation.StickyLabel = StickyLabel1
        EditBoxStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.EditBoxLocation.Style = EditBoxStyle1
        Me.EditBoxLocation.TabIndex = 4
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Description = Nothing
        Me.ButtonBrowse.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBrowse.Enabled = False
        Me.ButtonBrowse.Location = New System.Drawing.Point(341, 143)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(75, 23)
        ButtonStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBrowse.Style = ButtonStyle4
        Me.ButtonBrowse.TabIndex = 5
        Me.ButtonBrowse.Text = "Browse"
        '
        'CheckBoxOverwrite
        '
        Me.CheckBoxOverwrite.Description = Nothing
        Me.CheckBoxOverwrite.Location = New System.Drawing.Point(24, 229)
        Me.CheckBoxOverwrite.Name = "CheckBoxOverwrite"
        Me.CheckBoxOverwrite.Size = New System.Drawing.Size(358, 20)
        Style18.CheckStyle = CheckSignStyle18
        CheckBoxLabelStyle42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Style18.LabelStyle = CheckBoxLabelStyle42
        Me.CheckBoxOverwrite.Style = Style18
        Me.CheckBoxOverwrite.TabIndex = 6
        Me.CheckBoxOverwrite.Text = "Overwrite existing files"
        '
        'CheckBoxDefault
        '
        Me.CheckBoxDefault.Description = Nothing
        Me.CheckBoxDefault.Location = New System.Drawing.Point(24, 266)
        Me.CheckBoxDefault.Name = "CheckBoxDefault"
        Me.CheckBoxDefault.Size = New System.Drawing.Size(358, 20)
        Style19.CheckStyle = CheckSignStyle19
        CheckBoxLabelStyle44.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Style19.LabelStyle = CheckBoxLabelStyle44
        Me.CheckBoxDefault.Style = Style19
        Me.CheckBoxDefault.TabIndex = 7
        Me.CheckBoxDefault.Text = "Use this location as default for future restore"
        '
        'SelectDestination
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CheckBoxDefault)
        Me.Controls.Add(Me.CheckBoxOverwrite)
        Me.Controls.Add(Me.ButtonBrowse)
        Me.Controls.Add(Me.EditBoxLocation)
        Me.Controls.Add(Me.LabelLocation)
        Me.Controls.Add(Me.RadioButtonSpecifiedLocation)
        Me.Controls.Add(Me.RadioButtonOriginalLocation)
        Me.Controls.Add(Me.PanelHeader)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "SelectDestination"
        Me.Size = New System.Drawing.Size(470, 418)
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonOriginalLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonSpecifiedLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonBrowse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelDetail As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonOriginalLocation As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonSpecifiedLocation As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents LabelLocation As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxLocation As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents ButtonBrowse As PureComponents.EntrySet.Controls.Button
    Friend WithEvents CheckBoxOverwrite As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents CheckBoxDefault As PureComponents.EntrySet.Controls.CheckBox
End Class
End Namespace
