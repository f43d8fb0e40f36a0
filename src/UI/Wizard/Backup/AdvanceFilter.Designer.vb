Namespace UI.Wizard.Backup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvanceFilter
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
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim ButtonStyle1 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ButtonStyle2 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim EditBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim ButtonStyle3 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle()
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim CheckBoxStyle3 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle3 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle3 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim CheckBoxStyle4 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle4 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle4 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim DatePickerStyle1 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle()
        Dim DatePickerCalendarStyle1 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle()
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim CheckBoxStyle5 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle5 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle5 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.LabelDetail = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.LabelIncludeType = New PureComponents.EntrySet.Controls.Label()
        Me.RadioButtonBackupAll = New PureComponents.EntrySet.Controls.RadioButton()
        Me.RadioButtonBackup = New PureComponents.EntrySet.Controls.RadioButton()
        Me.EditBoxIncludeType = New PureComponents.EntrySet.Controls.EditBox()
        Me.ButtonIncludeType = New PureComponents.EntrySet.Controls.Button()
        Me.ButtonSkipType = New PureComponents.EntrySet.Controls.Button()
        Me.EditBoxSkipType = New PureComponents.EntrySet.Controls.EditBox()
        Me.LabelSkipType = New PureComponents.EntrySet.Controls.Label()
        Me.ButtonSkipFolder = New PureComponents.EntrySet.Controls.Button()
        Me.EditBoxSkipFolder = New PureComponents.EntrySet.Controls.EditBox()
        Me.CheckBoxSkipFolder = New PureComponents.EntrySet.Controls.CheckBox()
        Me.CheckBoxModified = New PureComponents.EntrySet.Controls.CheckBox()
        Me.DatePickerModified = New PureComponents.EntrySet.Controls.DatePicker()
        Me.CheckBoxBackupHidden = New PureComponents.EntrySet.Controls.CheckBox()
        Me.PanelHeader.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelIncludeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonBackupAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxIncludeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonIncludeType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonSkipType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxSkipType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelSkipType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonSkipFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxSkipFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatePickerModified, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(21, 11)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(101, 14)
        Me.LabelTitle.TabIndex = 0
        Me.LabelTitle.Text = "Advanced Filter"
        '
        'LabelDetail
        '
        Me.LabelDetail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDetail.Location = New System.Drawing.Point(43, 33)
        Me.LabelDetail.Name = "LabelDetail"
        Me.LabelDetail.Size = New System.Drawing.Size(339, 35)
        Me.LabelDetail.TabIndex = 1
        Me.LabelDetail.Text = "Specify file types to backup or skip"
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
        Me.PictureBoxLogo.Image = My.Resources.Resources.JaldaVia48
        Me.PictureBoxLogo.Location = New System.Drawing.Point(407, 11)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxLogo.TabIndex = 4
        Me.PictureBoxLogo.TabStop = False
        '
        'LabelIncludeType
        '
        Me.LabelIncludeType.BackColor = System.Drawing.Color.Transparent
        Me.LabelIncludeType.ForeColor = System.Drawing.Color.Black
        Me.LabelIncludeType.Location = New System.Drawing.Point(46, 148)
        Me.LabelIncludeType.Name = "LabelIncludeType"
        Me.LabelIncludeType.Size = New System.Drawing.Size(336, 23)
        LabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIncludeType.Style = LabelStyle1
        Me.LabelIncludeType.TabIndex = 1
        Me.LabelIncludeType.TabStop = False
        Me.LabelIncludeType.Text = "Specify file types to include in backup:"
        '
        'RadioButtonBackupAll
        '
        Me.RadioButtonBackupAll.Checked = True
        Me.RadioButtonBackupAll.Description = Nothing
        Me.RadioButtonBackupAll.Location = New System.Drawing.Point(24, 96)
        Me.RadioButtonBackupAll.Name = "RadioButtonBackupAll"
        Me.RadioButtonBackupAll.Size = New System.Drawing.Size(358, 20)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxLabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.RadioButtonBackupAll.Style = CheckBoxStyle1
        Me.RadioButtonBackupAll.TabIndex = 2
        Me.RadioButtonBackupAll.Text = "Backup all files in the selected folders"
        '
        'RadioButtonBackup
        '
        Me.RadioButtonBackup.Description = Nothing
        Me.RadioButtonBackup.Location = New System.Drawing.Point(24, 122)
        Me.RadioButtonBackup.Name = "RadioButtonBackup"
        Me.RadioButtonBackup.Size = New System.Drawing.Size(358, 20)
        CheckBoxStyle2.CheckStyle = CheckSignStyle2
        CheckBoxLabelStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
        Me.RadioButtonBackup.Style = CheckBoxStyle2
        Me.RadioButtonBackup.TabIndex = 3
        Me.RadioButtonBackup.Text = "Backup or skip following file types and folders:"
        '
        'EditBoxIncludeType
        '
        Me.EditBoxIncludeType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxIncludeType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxIncludeType.Description = Nothing
        Me.EditBoxIncludeType.Enabled = False
        Me.EditBoxIncludeType.HintText = ""
        Me.EditBoxIncludeType.LeftMark.Style = MarkStyle1
        Me.EditBoxIncludeType.Location = New System.Drawing.Point(46, 177)
        Me.EditBoxIncludeType.Name = "EditBoxIncludeType"
        Me.EditBoxIncludeType.RightMark.Style = MarkStyle2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.EditBoxIncludeType.ScreenTip = ScreenTip1
        Me.EditBoxIncludeType.Size = New System.Drawing.Size(336, 21)
        Me.EditBoxIncludeType.StickyLabel = StickyLabel1
        EditBoxStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.EditBoxIncludeType.Style = EditBoxStyle1
        Me.EditBoxIncludeType.TabIndex = 4
        '
        'ButtonIncludeType
        '
        Me.ButtonIncludeType.Description = Nothing
        Me.ButtonIncludeType.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonIncludeType.Enabled = False
        Me.ButtonIncludeType.Location = New System.Drawing.Point(388, 175)
        Me.ButtonIncludeType.Name = "ButtonIncludeType"
        Me.ButtonIncludeType.Size = New System.Drawing.Size(24, 23)
        ButtonStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonIncludeType.Style = ButtonStyle1
        Me.ButtonIncludeType.TabIndex = 5
        Me.ButtonIncludeType.Text = "..."
        '
        'ButtonSkipType
        '
        Me.ButtonSkipType.Description = Nothing
        Me.ButtonSkipType.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSkipType.Enabled = False
        Me.ButtonSkipType.Location = New System.Drawing.Point(388, 231)
        Me.ButtonSkipType.Name = "ButtonSkipType"
        Me.ButtonSkipType.Size = New System.Drawing.Size(24, 23)
        ButtonStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSkipType.Style = ButtonStyle2
        Me.ButtonSkipType.TabIndex = 8
        Me.ButtonSkipType.Text = "..."
        '
        'EditBoxSkipType
        '
        Me.EditBoxSkipType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxSkipType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxSkipType.Description = Nothing
        Me.EditBoxSkipType.Enabled = False
        Me.EditBoxSkipType.HintText = ""
        Me.EditBoxSkipType.LeftMark.Style = MarkStyle3
        Me.EditBoxSkipType.Location = New System.Drawing.Point(46, 233)
        Me.EditBoxSkipType.Name = "EditBoxSkipType"
        Me.EditBoxSkipType.RightMark.Style = MarkStyle4
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.EditBoxSkipType.ScreenTip = ScreenTip2
        Me.EditBoxSkipType.Size = New System.Drawing.Size(336, 21)
        Me.EditBoxSkipType.StickyLabel = StickyLabel2
        EditBoxStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        EditBoxStyle2.ProgressStyle = ControlProgressStyle2
        Me.EditBoxSkipType.Style = EditBoxStyle2
        Me.EditBoxSkipType.TabIndex = 7
        '
        'LabelSkipType
        '
        Me.LabelSkipType.BackColor = System.Drawing.Color.Transparent
        Me.LabelSkipType.ForeColor = System.Drawing.Color.Black
        Me.LabelSkipType.Location = New System.Drawing.Point(46, 204)
        Me.LabelSkipType.Name = "LabelSkipType"
        Me.LabelSkipType.Size = New System.Drawing.Size(336, 23)
        LabelStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSkipType.Style = LabelStyle2
        Me.LabelSkipType.TabIndex = 6
        Me.LabelSkipType.TabStop = False
        Me.LabelSkipType.Text = "Specify file types to skip from backup:"
        '
        'ButtonSkipFolder
        '
        Me.ButtonSkipFolder.Description = Nothing
        Me.ButtonSkipFolder.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonSkipFolder.Enabled = False
        Me.ButtonSkipFolder.Location = New System.Drawing.Point(388, 298)
        Me.ButtonSkipFolder.Name = "ButtonSkipFolder"
        Me.ButtonSkipFolder.Size = New System.Drawing.Size(24, 23)
        ButtonStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSkipFolder.Style = ButtonStyle3
        Me.ButtonSkipFolder.TabIndex = 11
        Me.ButtonSkipFolder.Text = "..."
        '
        'EditBoxSkipFolder
        '
        Me.EditBoxSkipFolder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxSkipFolder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxSkipFolder.Description = Nothing
        Me.EditBoxSkipFolder.Enabled = False
        Me.EditBoxSkipFolder.HintText = ""
        Me.EditBoxSkipFolder.LeftMark.Style = MarkStyle5
        Me.EditBoxSkipFolder.Location = New System.Drawing.Point(46, 300)
        Me.EditBoxSkipFolder.Name = "EditBoxSkipFolder"
        Me.EditBoxSkipFolder.RightMark.Style = MarkStyle6
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.EditBoxSkipFolder.ScreenTip = ScreenTip3
        Me.EditBoxSkipFolder.Size = New System.Drawing.Size(336, 21)
        Me.EditBoxSkipFolder.StickyLabel = StickyLabel3
        EditBoxStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle3
        Me.EditBoxSkipFolder.Style = EditBoxStyle3
        Me.EditBoxSkipFolder.TabIndex = 10
        '
        'CheckBoxSkipFolder
        '
        Me.CheckBoxSkipFolder.Description = Nothing
        Me.CheckBoxSkipFolder.Location = New System.Drawing.Point(24, 271)
        Me.CheckBoxSkipFolder.Name = "CheckBoxSkipFolder"
        Me.CheckBoxSkipFolder.Size = New System.Drawing.Size(336, 20)
        CheckBoxStyle3.CheckStyle = CheckSignStyle3
        CheckBoxLabelStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle3.LabelStyle = CheckBoxLabelStyle3
        Me.CheckBoxSkipFolder.Style = CheckBoxStyle3
        Me.CheckBoxSkipFolder.TabIndex = 12
        Me.CheckBoxSkipFolder.Text = "Specify folders to skip from backup:"
        '
        'CheckBoxModified
        '
        Me.CheckBoxModified.Description = Nothing
        Me.CheckBoxModified.Location = New System.Drawing.Point(24, 338)
        Me.CheckBoxModified.Name = "CheckBoxModified"
        Me.CheckBoxModified.Size = New System.Drawing.Size(171, 20)
        CheckBoxStyle4.CheckStyle = CheckSignStyle4
        CheckBoxLabelStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle4.LabelStyle = CheckBoxLabelStyle4
        Me.CheckBoxModified.Style = CheckBoxStyle4
        Me.CheckBoxModified.TabIndex = 13
        Me.CheckBoxModified.Text = "Backup files modified since:"
        '
        'DatePickerModified
        '
        Me.DatePickerModified.CustomFormat = "dd/MM/yyyy hh:mm tt"
        Me.DatePickerModified.Description = Nothing
        Me.DatePickerModified.Enabled = False
        Mark1.Style = MarkStyle7
        Me.DatePickerModified.LeftMark = Mark1
        Me.DatePickerModified.Location = New System.Drawing.Point(201, 337)
        Me.DatePickerModified.Name = "DatePickerModified"
        Mark2.Style = MarkStyle8
        Me.DatePickerModified.RightMark = Mark2
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.DatePickerModified.ScreenTip = ScreenTip4
        Me.DatePickerModified.Size = New System.Drawing.Size(137, 21)
        Me.DatePickerModified.StickyLabel = StickyLabel4
        DatePickerCalendarStyle1.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle1.CalendarStyle = DatePickerCalendarStyle1
        DatePickerStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        DatePickerStyle1.ProgressStyle = ControlProgressStyle4
        Me.DatePickerModified.Style = DatePickerStyle1
        Me.DatePickerModified.TabIndex = 14
        Me.DatePickerModified.Value = New Date(2011, 3, 23, 0, 0, 0, 0)
        '
        'CheckBoxBackupHidden
        '
        Me.CheckBoxBackupHidden.Description = Nothing
        Me.CheckBoxBackupHidden.Location = New System.Drawing.Point(24, 374)
        Me.CheckBoxBackupHidden.Name = "CheckBoxBackupHidden"
        Me.CheckBoxBackupHidden.Size = New System.Drawing.Size(358, 20)
        CheckBoxStyle5.CheckStyle = CheckSignStyle5
        CheckBoxLabelStyle5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle5.LabelStyle = CheckBoxLabelStyle5
        Me.CheckBoxBackupHidden.Style = CheckBoxStyle5
        Me.CheckBoxBackupHidden.TabIndex = 15
        Me.CheckBoxBackupHidden.Text = "Do not backup system or hidden files"
        '
        'AdvanceFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CheckBoxBackupHidden)
        Me.Controls.Add(Me.DatePickerModified)
        Me.Controls.Add(Me.CheckBoxModified)
        Me.Controls.Add(Me.CheckBoxSkipFolder)
        Me.Controls.Add(Me.ButtonSkipFolder)
        Me.Controls.Add(Me.EditBoxSkipFolder)
        Me.Controls.Add(Me.ButtonSkipType)
        Me.Controls.Add(Me.EditBoxSkipType)
        Me.Controls.Add(Me.LabelSkipType)
        Me.Controls.Add(Me.ButtonIncludeType)
        Me.Controls.Add(Me.EditBoxIncludeType)
        Me.Controls.Add(Me.RadioButtonBackup)
        Me.Controls.Add(Me.RadioButtonBackupAll)
        Me.Controls.Add(Me.LabelIncludeType)
        Me.Controls.Add(Me.PanelHeader)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "AdvanceFilter"
        Me.Size = New System.Drawing.Size(470, 418)
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelIncludeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonBackupAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonBackup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxIncludeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonIncludeType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonSkipType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxSkipType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelSkipType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonSkipFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxSkipFolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatePickerModified, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelDetail As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelIncludeType As PureComponents.EntrySet.Controls.Label
    Friend WithEvents RadioButtonBackupAll As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonBackup As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents EditBoxIncludeType As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents ButtonIncludeType As PureComponents.EntrySet.Controls.Button
    Friend WithEvents ButtonSkipType As PureComponents.EntrySet.Controls.Button
    Friend WithEvents EditBoxSkipType As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents LabelSkipType As PureComponents.EntrySet.Controls.Label
    Friend WithEvents ButtonSkipFolder As PureComponents.EntrySet.Controls.Button
    Friend WithEvents EditBoxSkipFolder As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents CheckBoxSkipFolder As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents CheckBoxModified As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents DatePickerModified As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents CheckBoxBackupHidden As PureComponents.EntrySet.Controls.CheckBox

End Class
End Namespace
