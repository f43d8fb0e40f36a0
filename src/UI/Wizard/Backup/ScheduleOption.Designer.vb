Namespace UI.Wizard.Backup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScheduleOption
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim LabelTrailingStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim CheckBoxStyle18 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle5 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle6 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim BottomMark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim BottomMark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip11 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel12 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle5 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim BottomMark6 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim BottomMark5 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim SpinEditBoxStyle3 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelTrailingStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim BottomMark11 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle11 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim BottomMark12 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle12 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip5 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle2 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle2 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim CheckBoxStyle5 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim BottomMark8 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim BottomMark7 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim DatePickerStyle1 As PureComponents.EntrySet.Controls.DatePickerStyle = New PureComponents.EntrySet.Controls.DatePickerStyle
        Dim DatePickerCalendarStyle1 As PureComponents.EntrySet.Controls.DatePickerCalendarStyle = New PureComponents.EntrySet.Controls.DatePickerCalendarStyle
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle3 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle3 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim BottomMark4 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim BottomMark3 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim SpinEditBoxStyle5 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim ControlProgressStyle6 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelTrailingStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim BottomMark10 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim BottomMark9 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim SpinEditBoxStyle4 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim ControlProgressStyle5 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.LabelDetail = New System.Windows.Forms.Label
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.LabelSchedule = New PureComponents.EntrySet.Controls.Label
        Me.RadioButtonNoSchedule = New PureComponents.EntrySet.Controls.RadioButton
        Me.RadioButtonRecurrent = New PureComponents.EntrySet.Controls.RadioButton
        Me.LabelRecurrent = New PureComponents.EntrySet.Controls.Label
        Me.ComboBoxRecurrent = New PureComponents.EntrySet.Controls.ComboBox
        Me.SpinEditBoxRecurrent = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.LabelStart = New PureComponents.EntrySet.Controls.Label
        Me.DatePickerStart = New PureComponents.EntrySet.Controls.DatePicker
        Me.LabelScheduleSummary = New System.Windows.Forms.Label
        Me.RadioButtonScheduleOnce = New PureComponents.EntrySet.Controls.RadioButton
        Me.DatePickerScheduleOnce = New PureComponents.EntrySet.Controls.DatePicker
        Me.CheckBoxStop = New PureComponents.EntrySet.Controls.CheckBox
        Me.SpinEditBoxStopHour = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.LabelStopHour = New PureComponents.EntrySet.Controls.Label
        Me.LabelStopMinute = New PureComponents.EntrySet.Controls.Label
        Me.SpinEditBoxStopMinute = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.PanelHeader.SuspendLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonNoSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonRecurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelRecurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxRecurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxRecurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatePickerStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonScheduleOnce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatePickerScheduleOnce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxStopHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelStopHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelStopMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxStopMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(21, 11)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(114, 14)
        Me.LabelTitle.TabIndex = 0
        Me.LabelTitle.Text = "Schedule Options"
        '
        'LabelDetail
        '
        Me.LabelDetail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDetail.Location = New System.Drawing.Point(43, 33)
        Me.LabelDetail.Name = "LabelDetail"
        Me.LabelDetail.Size = New System.Drawing.Size(339, 35)
        Me.LabelDetail.TabIndex = 1
        Me.LabelDetail.Text = "Specify schedule options to run backup jobs automatically."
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
        'LabelSchedule
        '
        Me.LabelSchedule.BackColor = System.Drawing.Color.Transparent
        Me.LabelSchedule.ForeColor = System.Drawing.Color.Black
        Me.LabelSchedule.Location = New System.Drawing.Point(24, 96)
        Me.LabelSchedule.Name = "LabelSchedule"
        Me.LabelSchedule.Size = New System.Drawing.Size(358, 23)
        LabelTrailingStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSchedule.Style = LabelTrailingStyle3
        Me.LabelSchedule.TabIndex = 1
        Me.LabelSchedule.TabStop = False
        Me.LabelSchedule.Text = "Schedule backup job to run automatically or run manually:"
        '
        'RadioButtonNoSchedule
        '
        Me.RadioButtonNoSchedule.Checked = True
        Me.RadioButtonNoSchedule.Description = Nothing
        Me.RadioButtonNoSchedule.Location = New System.Drawing.Point(46, 125)
        Me.RadioButtonNoSchedule.Name = "RadioButtonNoSchedule"
        Me.RadioButtonNoSchedule.Size = New System.Drawing.Size(358, 20)
        CheckBoxStyle18.CheckStyle = CheckSignStyle5
        CheckBoxLabelStyle6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle18.LabelStyle = CheckBoxLabelStyle6
        Me.RadioButtonNoSchedule.Style = CheckBoxStyle18
        Me.RadioButtonNoSchedule.TabIndex = 3
        Me.RadioButtonNoSchedule.Text = "No Schedule"
        '
        'RadioButtonRecurrent
        '
        Me.RadioButtonRecurrent.Description = Nothing
        Me.RadioButtonRecurrent.Location = New System.Drawing.Point(46, 177)
        Me.RadioButtonRecurrent.Name = "RadioButtonRecurrent"
        Me.RadioButtonRecurrent.Size = New System.Drawing.Size(358, 20)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxLabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.RadioButtonRecurrent.Style = CheckBoxStyle1
        Me.RadioButtonRecurrent.TabIndex = 4
        Me.RadioButtonRecurrent.Text = "Recurrent scheduled backup"
        '
        'LabelRecurrent
        '
        Me.LabelRecurrent.BackColor = System.Drawing.Color.Transparent
        Me.LabelRecurrent.ForeColor = System.Drawing.Color.Black
        Me.LabelRecurrent.Location = New System.Drawing.Point(64, 232)
        Me.LabelRecurrent.Name = "LabelRecurrent"
        Me.LabelRecurrent.Size = New System.Drawing.Size(102, 23)
        LabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecurrent.Style = LabelStyle1
        Me.LabelRecurrent.TabIndex = 5
        Me.LabelRecurrent.TabStop = False
        Me.LabelRecurrent.Text = "Recurrent every"
        '
        'ComboBoxRecurrent
        '
        Me.ComboBoxRecurrent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ComboBoxRecurrent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ComboBoxRecurrent.Description = Nothing
        Me.ComboBoxRecurrent.DropDownMode = PureComponents.EntrySet.Controls.DropDownMode.DropDownList
        Me.ComboBoxRecurrent.Enabled = False
        Me.ComboBoxRecurrent.Items.Add("Month(s)")
        Me.ComboBoxRecurrent.Items.Add("Week(s)")
        Me.ComboBoxRecurrent.Items.Add("Day(s)")
        Me.ComboBoxRecurrent.Items.Add("Hour(s)")
        Me.ComboBoxRecurrent.Items.Add("Minute(s)")
        Me.ComboBoxRecurrent.Items.Add("Second(s)")
        BottomMark2.Style = MarkStyle2
        Me.ComboBoxRecurrent.LeftMark = BottomMark2
        Me.ComboBoxRecurrent.Location = New System.Drawing.Point(226, 229)
        Me.ComboBoxRecurrent.Name = "ComboBoxRecurrent"
        Me.ComboBoxRecurrent.ReadOnly = True
        BottomMark1.Style = MarkStyle1
        Me.ComboBoxRecurrent.RightMark = BottomMark1
        ScreenTip11.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip11.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip11.FadeColor = System.Drawing.Color.White
        ScreenTip11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip11.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRecurrent.ScreenTip = ScreenTip11
        Me.ComboBoxRecurrent.Size = New System.Drawing.Size(104, 21)
        Me.ComboBoxRecurrent.StickyLabel = StickyLabel12
        ComboBoxStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
        ComboBoxStyle5.ListStyle = ComboBoxStyleList1
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        ComboBoxStyle5.ProgressStyle = ControlProgressStyle2
        Me.ComboBoxRecurrent.Style = ComboBoxStyle5
        Me.ComboBoxRecurrent.TabIndex = 6
        Me.ComboBoxRecurrent.Text = "Day(s)"
        '
        'SpinEditBoxRecurrent
        '
        Me.SpinEditBoxRecurrent.DecimalPlaces = 0
        Me.SpinEditBoxRecurrent.Description = Nothing
        Me.SpinEditBoxRecurrent.Enabled = False
        Me.SpinEditBoxRecurrent.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        BottomMark6.Style = MarkStyle6
        Me.SpinEditBoxRecurrent.LeftMark = BottomMark6
        Me.SpinEditBoxRecurrent.Location = New System.Drawing.Point(172, 229)
        Me.SpinEditBoxRecurrent.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.SpinEditBoxRecurrent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEditBoxRecurrent.Name = "SpinEditBoxRecurrent"
        Me.SpinEditBoxRecurrent.Prefix = ""
        BottomMark5.Style = MarkStyle5
        Me.SpinEditBoxRecurrent.RightMark = BottomMark5
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxRecurrent.ScreenTip = ScreenTip4
        Me.SpinEditBoxRecurrent.Size = New System.Drawing.Size(48, 21)
        Me.SpinEditBoxRecurrent.StickyLabel = StickyLabel1
        SpinEditBoxStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle3.ProgressStyle = ControlProgressStyle1
        Me.SpinEditBoxRecurrent.Style = SpinEditBoxStyle3
        Me.SpinEditBoxRecurrent.Suffix = ""
        Me.SpinEditBoxRecurrent.TabIndex = 7
        Me.SpinEditBoxRecurrent.Text = "1"
        Me.SpinEditBoxRecurrent.ThousandsSeparator = False
        Me.SpinEditBoxRecurrent.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelStart
        '
        Me.LabelStart.BackColor = System.Drawing.Color.Transparent
        Me.LabelStart.ForeColor = System.Drawing.Color.Black
        Me.LabelStart.Location = New System.Drawing.Point(64, 203)
        Me.LabelStart.Name = "LabelStart"
        Me.LabelStart.Size = New System.Drawing.Size(102, 23)
        LabelTrailingStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStart.Style = LabelTrailingStyle1
        Me.LabelStart.TabIndex = 8
        Me.LabelStart.TabStop = False
        Me.LabelStart.Text = "Start Date/Time"
        '
        'DatePickerStart
        '
        Me.DatePickerStart.CustomFormat = "dd/MM/yyyy hh:mm tt"
        Me.DatePickerStart.Description = Nothing
        Me.DatePickerStart.Enabled = False
        BottomMark11.Style = MarkStyle11
        Me.DatePickerStart.LeftMark = BottomMark11
        Me.DatePickerStart.Location = New System.Drawing.Point(172, 200)
        Me.DatePickerStart.Name = "DatePickerStart"
        BottomMark12.Style = MarkStyle12
        Me.DatePickerStart.RightMark = BottomMark12
        ScreenTip5.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip5.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip5.FadeColor = System.Drawing.Color.White
        ScreenTip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip5.ForeColor = System.Drawing.Color.Black
        Me.DatePickerStart.ScreenTip = ScreenTip5
        Me.DatePickerStart.Size = New System.Drawing.Size(158, 21)
        Me.DatePickerStart.StickyLabel = StickyLabel2
        DatePickerCalendarStyle2.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle2.CalendarStyle = DatePickerCalendarStyle2
        DatePickerStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        DatePickerStyle2.ProgressStyle = ControlProgressStyle3
        Me.DatePickerStart.Style = DatePickerStyle2
        Me.DatePickerStart.TabIndex = 9
        Me.DatePickerStart.Value = New Date(2011, 3, 26, 18, 0, 0, 0)
        '
        'LabelScheduleSummary
        '
        Me.LabelScheduleSummary.BackColor = System.Drawing.Color.White
        Me.LabelScheduleSummary.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelScheduleSummary.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScheduleSummary.Location = New System.Drawing.Point(24, 346)
        Me.LabelScheduleSummary.Name = "LabelScheduleSummary"
        Me.LabelScheduleSummary.Padding = New System.Windows.Forms.Padding(5)
        Me.LabelScheduleSummary.Size = New System.Drawing.Size(431, 63)
        Me.LabelScheduleSummary.TabIndex = 10
        Me.LabelScheduleSummary.Text = "Scheduled every 1 day(s) at 2:00 pm, from 3/26/2011 6:00 pm."
        '
        'RadioButtonScheduleOnce
        '
        Me.RadioButtonScheduleOnce.Description = Nothing
        Me.RadioButtonScheduleOnce.Location = New System.Drawing.Point(45, 151)
        Me.RadioButtonScheduleOnce.Name = "RadioButtonScheduleOnce"
        Me.RadioButtonScheduleOnce.Size = New System.Drawing.Size(121, 20)
        CheckBoxStyle5.CheckStyle = CheckSignStyle2
        CheckBoxLabelStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle5.LabelStyle = CheckBoxLabelStyle2
        Me.RadioButtonScheduleOnce.Style = CheckBoxStyle5
        Me.RadioButtonScheduleOnce.TabIndex = 11
        Me.RadioButtonScheduleOnce.Text = "Scheduled once at"
        '
        'DatePickerScheduleOnce
        '
        Me.DatePickerScheduleOnce.CustomFormat = "dd/MM/yyyy hh:mm tt"
        Me.DatePickerScheduleOnce.Description = Nothing
        Me.DatePickerScheduleOnce.Enabled = False
        BottomMark8.Style = MarkStyle8
        Me.DatePickerScheduleOnce.LeftMark = BottomMark8
        Me.DatePickerScheduleOnce.Location = New System.Drawing.Point(172, 150)
        Me.DatePickerScheduleOnce.Name = "DatePickerScheduleOnce"
        BottomMark7.Style = MarkStyle7
        Me.DatePickerScheduleOnce.RightMark = BottomMark7
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.DatePickerScheduleOnce.ScreenTip = ScreenTip3
        Me.DatePickerScheduleOnce.Size = New System.Drawing.Size(158, 21)
        Me.DatePickerScheduleOnce.StickyLabel = StickyLabel4
        DatePickerCalendarStyle1.BackColor = System.Drawing.SystemColors.Window
        DatePickerCalendarStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DatePickerStyle1.CalendarStyle = DatePickerCalendarStyle1
        DatePickerStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        DatePickerStyle1.ProgressStyle = ControlProgressStyle4
        Me.DatePickerScheduleOnce.Style = DatePickerStyle1
        Me.DatePickerScheduleOnce.TabIndex = 12
        Me.DatePickerScheduleOnce.Value = New Date(2011, 3, 26, 0, 0, 0, 0)
        '
        'CheckBoxStop
        '
        Me.CheckBoxStop.Description = Nothing
        Me.CheckBoxStop.Location = New System.Drawing.Point(45, 274)
        Me.CheckBoxStop.Name = "CheckBoxStop"
        Me.CheckBoxStop.Size = New System.Drawing.Size(209, 20)
        CheckBoxStyle2.CheckStyle = CheckSignStyle3
        CheckBoxLabelStyle3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle3
        Me.CheckBoxStop.Style = CheckBoxStyle2
        Me.CheckBoxStop.TabIndex = 13
        Me.CheckBoxStop.Text = "Stop the job if it takes longer than:"
        '
        'SpinEditBoxStopHour
        '
        Me.SpinEditBoxStopHour.DecimalPlaces = 0
        Me.SpinEditBoxStopHour.Description = Nothing
        Me.SpinEditBoxStopHour.Enabled = False
        Me.SpinEditBoxStopHour.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        BottomMark4.Style = MarkStyle4
        Me.SpinEditBoxStopHour.LeftMark = BottomMark4
        Me.SpinEditBoxStopHour.Location = New System.Drawing.Point(64, 300)
        Me.SpinEditBoxStopHour.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.SpinEditBoxStopHour.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxStopHour.Name = "SpinEditBoxStopHour"
        Me.SpinEditBoxStopHour.Prefix = ""
        BottomMark3.Style = MarkStyle3
        Me.SpinEditBoxStopHour.RightMark = BottomMark3
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxStopHour.ScreenTip = ScreenTip1
        Me.SpinEditBoxStopHour.Size = New System.Drawing.Size(44, 21)
        Me.SpinEditBoxStopHour.StickyLabel = StickyLabel5
        SpinEditBoxStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle6.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle5.ProgressStyle = ControlProgressStyle6
        Me.SpinEditBoxStopHour.Style = SpinEditBoxStyle5
        Me.SpinEditBoxStopHour.Suffix = ""
        Me.SpinEditBoxStopHour.TabIndex = 14
        Me.SpinEditBoxStopHour.Text = "0"
        Me.SpinEditBoxStopHour.ThousandsSeparator = False
        Me.SpinEditBoxStopHour.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'LabelStopHour
        '
        Me.LabelStopHour.BackColor = System.Drawing.Color.Transparent
        Me.LabelStopHour.ForeColor = System.Drawing.Color.Black
        Me.LabelStopHour.Location = New System.Drawing.Point(114, 303)
        Me.LabelStopHour.Name = "LabelStopHour"
        Me.LabelStopHour.Size = New System.Drawing.Size(55, 23)
        LabelStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStopHour.Style = LabelStyle2
        Me.LabelStopHour.TabIndex = 15
        Me.LabelStopHour.TabStop = False
        Me.LabelStopHour.Text = "hour(s)"
        '
        'LabelStopMinute
        '
        Me.LabelStopMinute.BackColor = System.Drawing.Color.Transparent
        Me.LabelStopMinute.ForeColor = System.Drawing.Color.Black
        Me.LabelStopMinute.Location = New System.Drawing.Point(223, 303)
        Me.LabelStopMinute.Name = "LabelStopMinute"
        Me.LabelStopMinute.Size = New System.Drawing.Size(75, 23)
        LabelTrailingStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelStopMinute.Style = LabelTrailingStyle2
        Me.LabelStopMinute.TabIndex = 16
        Me.LabelStopMinute.TabStop = False
        Me.LabelStopMinute.Text = "minute(s)"
        '
        'SpinEditBoxStopMinute
        '
        Me.SpinEditBoxStopMinute.DecimalPlaces = 0
        Me.SpinEditBoxStopMinute.Description = Nothing
        Me.SpinEditBoxStopMinute.Enabled = False
        Me.SpinEditBoxStopMinute.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        BottomMark10.Style = MarkStyle10
        Me.SpinEditBoxStopMinute.LeftMark = BottomMark10
        Me.SpinEditBoxStopMinute.Location = New System.Drawing.Point(172, 303)
        Me.SpinEditBoxStopMinute.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.SpinEditBoxStopMinute.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxStopMinute.Name = "SpinEditBoxStopMinute"
        Me.SpinEditBoxStopMinute.Prefix = ""
        BottomMark9.Style = MarkStyle9
        Me.SpinEditBoxStopMinute.RightMark = BottomMark9
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxStopMinute.ScreenTip = ScreenTip2
        Me.SpinEditBoxStopMinute.Size = New System.Drawing.Size(45, 21)
        Me.SpinEditBoxStopMinute.StickyLabel = StickyLabel3
        SpinEditBoxStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle5.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle4.ProgressStyle = ControlProgressStyle5
        Me.SpinEditBoxStopMinute.Style = SpinEditBoxStyle4
        Me.SpinEditBoxStopMinute.Suffix = ""
        Me.SpinEditBoxStopMinute.TabIndex = 17
        Me.SpinEditBoxStopMinute.Text = "0"
        Me.SpinEditBoxStopMinute.ThousandsSeparator = False
        Me.SpinEditBoxStopMinute.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ScheduleOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SpinEditBoxStopMinute)
        Me.Controls.Add(Me.LabelStopMinute)
        Me.Controls.Add(Me.LabelStopHour)
        Me.Controls.Add(Me.SpinEditBoxStopHour)
        Me.Controls.Add(Me.CheckBoxStop)
        Me.Controls.Add(Me.DatePickerScheduleOnce)
        Me.Controls.Add(Me.RadioButtonScheduleOnce)
        Me.Controls.Add(Me.LabelScheduleSummary)
        Me.Controls.Add(Me.DatePickerStart)
        Me.Controls.Add(Me.LabelStart)
        Me.Controls.Add(Me.SpinEditBoxRecurrent)
        Me.Controls.Add(Me.ComboBoxRecurrent)
        Me.Controls.Add(Me.LabelRecurrent)
        Me.Controls.Add(Me.RadioButtonRecurrent)
        Me.Controls.Add(Me.RadioButtonNoSchedule)
        Me.Controls.Add(Me.LabelSchedule)
        Me.Controls.Add(Me.PanelHeader)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ScheduleOption"
        Me.Size = New System.Drawing.Size(470, 418)
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonNoSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonRecurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelRecurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxRecurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxRecurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatePickerStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonScheduleOnce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatePickerScheduleOnce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxStopHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelStopHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelStopMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxStopMinute, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelDetail As System.Windows.Forms.Label
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelSchedule As PureComponents.EntrySet.Controls.Label
    Friend WithEvents RadioButtonNoSchedule As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonRecurrent As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents LabelRecurrent As PureComponents.EntrySet.Controls.Label
    Friend WithEvents ComboBoxRecurrent As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents SpinEditBoxRecurrent As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents LabelStart As PureComponents.EntrySet.Controls.Label
    Friend WithEvents DatePickerStart As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents LabelScheduleSummary As System.Windows.Forms.Label
    Friend WithEvents RadioButtonScheduleOnce As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents DatePickerScheduleOnce As PureComponents.EntrySet.Controls.DatePicker
    Friend WithEvents CheckBoxStop As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents SpinEditBoxStopHour As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents LabelStopHour As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelStopMinute As PureComponents.EntrySet.Controls.Label
    Friend WithEvents SpinEditBoxStopMinute As PureComponents.EntrySet.Controls.SpinEditBox

End Class
End Namespace
