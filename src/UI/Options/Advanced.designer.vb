Namespace UI.Options
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Advanced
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
        Dim HeaderStyle1 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle1 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim Mark3 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark4 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle1 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim ButtonStyle1 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim HeaderStyle2 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle5 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle6 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle7 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle8 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim LabelStyle3 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Mark5 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark6 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim SpinEditBoxStyle1 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle4 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Mark7 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark8 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim SpinEditBoxStyle2 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle8 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim Mark9 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark10 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip5 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle2 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList2 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem2 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle5 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle9 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Me.HeaderLogging = New PureComponents.EntrySet.Controls.Header
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.LabelLogging = New PureComponents.EntrySet.Controls.Label
        Me.LabelLogFile = New PureComponents.EntrySet.Controls.Label
        Me.EditBoxLogFile = New PureComponents.EntrySet.Controls.EditBox
        Me.ComboBoxLogging = New PureComponents.EntrySet.Controls.ComboBox
        Me.ButtonLogFile = New PureComponents.EntrySet.Controls.Button
        Me.HeaderAdvanced = New PureComponents.EntrySet.Controls.Header
        Me.LabelChunk = New PureComponents.EntrySet.Controls.Label
        Me.SpinEditBoxChunk = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.LabelChunk2 = New PureComponents.EntrySet.Controls.Label
        Me.LabelChunk3 = New PureComponents.EntrySet.Controls.Label
        Me.SpinEditBoxThread = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.LabelThread = New PureComponents.EntrySet.Controls.Label
        Me.LabelThread2 = New PureComponents.EntrySet.Controls.Label
        Me.LabelPriority = New PureComponents.EntrySet.Controls.Label
        Me.ComboBoxPriority = New PureComponents.EntrySet.Controls.ComboBox
        Me.LabelProcess = New PureComponents.EntrySet.Controls.Label
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelLogging, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelLogFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxLogFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxLogging, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonLogFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelChunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxChunk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelChunk2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelChunk3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxThread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelThread, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelThread2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HeaderLogging
        '
        Me.HeaderLogging.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderLogging.BackColor = System.Drawing.Color.Transparent
        Me.HeaderLogging.Image = Nothing
        Me.HeaderLogging.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HeaderLogging.Location = New System.Drawing.Point(15, 52)
        Me.HeaderLogging.Name = "HeaderLogging"
        Me.HeaderLogging.Size = New System.Drawing.Size(468, 19)
        HeaderBorderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle1.LineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        HeaderStyle1.BorderBottom = HeaderBorderStyle1
        HeaderBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.Width = 0
        HeaderStyle1.BorderLeft = HeaderBorderStyle2
        HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.Width = 0
        HeaderStyle1.BorderRight = HeaderBorderStyle3
        HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.Width = 0
        HeaderStyle1.BorderTop = HeaderBorderStyle4
        HeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(246, Byte), Integer))
        HeaderStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HeaderStyle1.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        HeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.HeaderLogging.Style = HeaderStyle1
        Me.HeaderLogging.TabIndex = 0
        Me.HeaderLogging.Text = "Diagnostic and logging settings"
        Me.HeaderLogging.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(49, 27)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(144, 16)
        Me.LabelTitle.TabIndex = 5
        Me.LabelTitle.Text = "Setup advanced options"
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Image = My.Resources.Resources.OptionsGeneral
        Me.PictureBoxLogo.Location = New System.Drawing.Point(15, 11)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxLogo.TabIndex = 6
        Me.PictureBoxLogo.TabStop = False
        '
        'LabelLogging
        '
        Me.LabelLogging.BackColor = System.Drawing.Color.Transparent
        Me.LabelLogging.ForeColor = System.Drawing.Color.Black
        Me.LabelLogging.Location = New System.Drawing.Point(15, 89)
        Me.LabelLogging.Name = "LabelLogging"
        Me.LabelLogging.Size = New System.Drawing.Size(101, 23)
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLogging.Style = LabelStyle1
        Me.LabelLogging.TabIndex = 7
        Me.LabelLogging.TabStop = False
        Me.LabelLogging.Text = "Logging level:"
        '
        'LabelLogFile
        '
        Me.LabelLogFile.BackColor = System.Drawing.Color.Transparent
        Me.LabelLogFile.ForeColor = System.Drawing.Color.Black
        Me.LabelLogFile.Location = New System.Drawing.Point(15, 118)
        Me.LabelLogFile.Name = "LabelLogFile"
        Me.LabelLogFile.Size = New System.Drawing.Size(101, 23)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLogFile.Style = LabelStyle2
        Me.LabelLogFile.TabIndex = 8
        Me.LabelLogFile.TabStop = False
        Me.LabelLogFile.Text = "Log file location:"
        '
        'EditBoxLogFile
        '
        Me.EditBoxLogFile.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxLogFile.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxLogFile.Description = Nothing
        Me.EditBoxLogFile.HintText = ""
        Me.EditBoxLogFile.LeftMark.Style = MarkStyle1
        Me.EditBoxLogFile.Location = New System.Drawing.Point(122, 114)
        Me.EditBoxLogFile.Name = "EditBoxLogFile"
        Me.EditBoxLogFile.RightMark.Style = MarkStyle2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.EditBoxLogFile.ScreenTip = ScreenTip1
        Me.EditBoxLogFile.Size = New System.Drawing.Size(223, 20)
        Me.EditBoxLogFile.StickyLabel = StickyLabel1
        EditBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.EditBoxLogFile.Style = EditBoxStyle1
        Me.EditBoxLogFile.TabIndex = 9
        '
        'ComboBoxLogging
        '
        Me.ComboBoxLogging.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ComboBoxLogging.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ComboBoxLogging.Description = Nothing
        Me.ComboBoxLogging.DropDownMode = PureComponents.EntrySet.Controls.DropDownMode.DropDownList
        Me.ComboBoxLogging.Items.Add("No logging")
        Me.ComboBoxLogging.Items.Add("Low level")
        Me.ComboBoxLogging.Items.Add("High level")
        Mark3.Style = MarkStyle3
        Me.ComboBoxLogging.LeftMark = Mark3
        Me.ComboBoxLogging.Location = New System.Drawing.Point(122, 88)
        Me.ComboBoxLogging.Name = "ComboBoxLogging"
        Me.ComboBoxLogging.ReadOnly = True
        Mark4.Style = MarkStyle4
        Me.ComboBoxLogging.RightMark = Mark4
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxLogging.ScreenTip = ScreenTip2
        Me.ComboBoxLogging.Size = New System.Drawing.Size(253, 20)
        Me.ComboBoxLogging.StickyLabel = StickyLabel2
        ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
        ComboBoxStyle1.ListStyle = ComboBoxStyleList1
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        ComboBoxStyle1.ProgressStyle = ControlProgressStyle2
        Me.ComboBoxLogging.Style = ComboBoxStyle1
        Me.ComboBoxLogging.TabIndex = 10
        '
        'ButtonLogFile
        '
        Me.ButtonLogFile.Description = Nothing
        Me.ButtonLogFile.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonLogFile.Location = New System.Drawing.Point(351, 111)
        Me.ButtonLogFile.Name = "ButtonLogFile"
        Me.ButtonLogFile.Size = New System.Drawing.Size(24, 23)
        ButtonStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLogFile.Style = ButtonStyle1
        Me.ButtonLogFile.TabIndex = 11
        Me.ButtonLogFile.Text = "..."
        '
        'HeaderAdvanced
        '
        Me.HeaderAdvanced.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HeaderAdvanced.BackColor = System.Drawing.Color.Transparent
        Me.HeaderAdvanced.Image = Nothing
        Me.HeaderAdvanced.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.HeaderAdvanced.Location = New System.Drawing.Point(16, 156)
        Me.HeaderAdvanced.Name = "HeaderAdvanced"
        Me.HeaderAdvanced.Size = New System.Drawing.Size(468, 19)
        HeaderBorderStyle5.FadeColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle5.LineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        HeaderStyle2.BorderBottom = HeaderBorderStyle5
        HeaderBorderStyle6.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle6.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle6.Width = 0
        HeaderStyle2.BorderLeft = HeaderBorderStyle6
        HeaderBorderStyle7.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle7.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle7.Width = 0
        HeaderStyle2.BorderRight = HeaderBorderStyle7
        HeaderBorderStyle8.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle8.LineColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle8.Width = 0
        HeaderStyle2.BorderTop = HeaderBorderStyle8
        HeaderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(246, Byte), Integer))
        HeaderStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HeaderStyle2.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        HeaderStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.HeaderAdvanced.Style = HeaderStyle2
        Me.HeaderAdvanced.TabIndex = 12
        Me.HeaderAdvanced.Text = "Advanced options"
        Me.HeaderAdvanced.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelChunk
        '
        Me.LabelChunk.BackColor = System.Drawing.Color.Transparent
        Me.LabelChunk.ForeColor = System.Drawing.Color.Black
        Me.LabelChunk.Location = New System.Drawing.Point(15, 191)
        Me.LabelChunk.Name = "LabelChunk"
        Me.LabelChunk.Size = New System.Drawing.Size(101, 23)
        LabelStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChunk.Style = LabelStyle3
        Me.LabelChunk.TabIndex = 13
        Me.LabelChunk.TabStop = False
        Me.LabelChunk.Text = "Chunk size:"
        '
        'SpinEditBoxChunk
        '
        Me.SpinEditBoxChunk.DecimalPlaces = 0
        Me.SpinEditBoxChunk.Description = Nothing
        Me.SpinEditBoxChunk.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Mark5.Style = MarkStyle5
        Me.SpinEditBoxChunk.LeftMark = Mark5
        Me.SpinEditBoxChunk.Location = New System.Drawing.Point(122, 190)
        Me.SpinEditBoxChunk.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditBoxChunk.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxChunk.Name = "SpinEditBoxChunk"
        Me.SpinEditBoxChunk.Prefix = ""
        Mark6.Style = MarkStyle6
        Me.SpinEditBoxChunk.RightMark = Mark6
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxChunk.ScreenTip = ScreenTip3
        Me.SpinEditBoxChunk.Size = New System.Drawing.Size(100, 20)
        Me.SpinEditBoxChunk.StickyLabel = StickyLabel3
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle1.ProgressStyle = ControlProgressStyle3
        Me.SpinEditBoxChunk.Style = SpinEditBoxStyle1
        Me.SpinEditBoxChunk.Suffix = ""
        Me.SpinEditBoxChunk.TabIndex = 14
        Me.SpinEditBoxChunk.Text = "0"
        Me.SpinEditBoxChunk.ThousandsSeparator = False
        Me.SpinEditBoxChunk.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'LabelChunk2
        '
        Me.LabelChunk2.BackColor = System.Drawing.Color.Transparent
        Me.LabelChunk2.ForeColor = System.Drawing.Color.Black
        Me.LabelChunk2.Location = New System.Drawing.Point(229, 193)
        Me.LabelChunk2.Name = "LabelChunk2"
        Me.LabelChunk2.Size = New System.Drawing.Size(101, 19)
        LabelStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChunk2.Style = LabelStyle4
        Me.LabelChunk2.TabIndex = 15
        Me.LabelChunk2.TabStop = False
        Me.LabelChunk2.Text = "KB"
        '
        'LabelChunk3
        '
        Me.LabelChunk3.BackColor = System.Drawing.Color.Transparent
        Me.LabelChunk3.ForeColor = System.Drawing.Color.Black
        Me.LabelChunk3.Location = New System.Drawing.Point(15, 216)
        Me.LabelChunk3.Name = "LabelChunk3"
        Me.LabelChunk3.Size = New System.Drawing.Size(467, 23)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelChunk3.Style = LabelStyle5
        Me.LabelChunk3.TabIndex = 16
        Me.LabelChunk3.TabStop = False
        Me.LabelChunk3.Text = "Specifies the chunk size of a file that will be uploaded to cloud storage."
        '
        'SpinEditBoxThread
        '
        Me.SpinEditBoxThread.DecimalPlaces = 0
        Me.SpinEditBoxThread.Description = Nothing
        Me.SpinEditBoxThread.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Mark7.Style = MarkStyle7
        Me.SpinEditBoxThread.LeftMark = Mark7
        Me.SpinEditBoxThread.Location = New System.Drawing.Point(122, 244)
        Me.SpinEditBoxThread.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditBoxThread.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxThread.Name = "SpinEditBoxThread"
        Me.SpinEditBoxThread.Prefix = ""
        Mark8.Style = MarkStyle8
        Me.SpinEditBoxThread.RightMark = Mark8
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxThread.ScreenTip = ScreenTip4
        Me.SpinEditBoxThread.Size = New System.Drawing.Size(100, 20)
        Me.SpinEditBoxThread.StickyLabel = StickyLabel4
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle2.ProgressStyle = ControlProgressStyle4
        Me.SpinEditBoxThread.Style = SpinEditBoxStyle2
        Me.SpinEditBoxThread.Suffix = ""
        Me.SpinEditBoxThread.TabIndex = 18
        Me.SpinEditBoxThread.Text = "0"
        Me.SpinEditBoxThread.ThousandsSeparator = False
        Me.SpinEditBoxThread.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'LabelThread
        '
        Me.LabelThread.BackColor = System.Drawing.Color.Transparent
        Me.LabelThread.ForeColor = System.Drawing.Color.Black
        Me.LabelThread.Location = New System.Drawing.Point(15, 245)
        Me.LabelThread.Name = "LabelThread"
        Me.LabelThread.Size = New System.Drawing.Size(101, 23)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThread.Style = LabelStyle6
        Me.LabelThread.TabIndex = 17
        Me.LabelThread.TabStop = False
        Me.LabelThread.Text = "Thread count:"
        '
        'LabelThread2
        '
        Me.LabelThread2.BackColor = System.Drawing.Color.Transparent
        Me.LabelThread2.ForeColor = System.Drawing.Color.Black
        Me.LabelThread2.Location = New System.Drawing.Point(15, 270)
        Me.LabelThread2.Name = "LabelThread2"
        Me.LabelThread2.Size = New System.Drawing.Size(467, 23)
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelThread2.Style = LabelStyle7
        Me.LabelThread2.TabIndex = 19
        Me.LabelThread2.TabStop = False
        Me.LabelThread2.Text = "Specifies how many threads will be used for one backup job."
        '
        'LabelPriority
        '
        Me.LabelPriority.BackColor = System.Drawing.Color.Transparent
        Me.LabelPriority.ForeColor = System.Drawing.Color.Black
        Me.LabelPriority.Location = New System.Drawing.Point(16, 299)
        Me.LabelPriority.Name = "LabelPriority"
        Me.LabelPriority.Size = New System.Drawing.Size(100, 23)
        LabelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPriority.Style = LabelStyle8
        Me.LabelPriority.TabIndex = 20
        Me.LabelPriority.TabStop = False
        Me.LabelPriority.Text = "Process priority:"
        '
        'ComboBoxPriority
        '
        Me.ComboBoxPriority.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ComboBoxPriority.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ComboBoxPriority.Description = Nothing
        Me.ComboBoxPriority.DropDownMode = PureComponents.EntrySet.Controls.DropDownMode.DropDownList
        Me.ComboBoxPriority.Items.Add("High")
        Me.ComboBoxPriority.Items.Add("Above Normal")
        Me.ComboBoxPriority.Items.Add("Normal")
        Me.ComboBoxPriority.Items.Add("Below Normal")
        Me.ComboBoxPriority.Items.Add("Low")
        Mark9.Style = MarkStyle9
        Me.ComboBoxPriority.LeftMark = Mark9
        Me.ComboBoxPriority.Location = New System.Drawing.Point(122, 298)
        Me.ComboBoxPriority.Name = "ComboBoxPriority"
        Me.ComboBoxPriority.ReadOnly = True
        Mark10.Style = MarkStyle10
        Me.ComboBoxPriority.RightMark = Mark10
        ScreenTip5.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip5.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip5.FadeColor = System.Drawing.Color.White
        ScreenTip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPriority.ScreenTip = ScreenTip5
        Me.ComboBoxPriority.Size = New System.Drawing.Size(253, 20)
        Me.ComboBoxPriority.StickyLabel = StickyLabel5
        ComboBoxStyleList2.ItemStyle = ComboBoxStyleListItem2
        ComboBoxStyle2.ListStyle = ComboBoxStyleList2
        ControlProgressStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle5.FadeColor = System.Drawing.Color.White
        ComboBoxStyle2.ProgressStyle = ControlProgressStyle5
        Me.ComboBoxPriority.Style = ComboBoxStyle2
        Me.ComboBoxPriority.TabIndex = 21
        '
        'LabelProcess
        '
        Me.LabelProcess.BackColor = System.Drawing.Color.Transparent
        Me.LabelProcess.ForeColor = System.Drawing.Color.Black
        Me.LabelProcess.Location = New System.Drawing.Point(17, 324)
        Me.LabelProcess.Name = "LabelProcess"
        Me.LabelProcess.Size = New System.Drawing.Size(467, 23)
        LabelStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProcess.Style = LabelStyle9
        Me.LabelProcess.TabIndex = 22
        Me.LabelProcess.TabStop = False
        Me.LabelProcess.Text = "Specifies the priority for the backup job process."
        '
        'Advanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelProcess)
        Me.Controls.Add(Me.ComboBoxPriority)
        Me.Controls.Add(Me.LabelPriority)
        Me.Controls.Add(Me.LabelThread2)
        Me.Controls.Add(Me.SpinEditBoxThread)
        Me.Controls.Add(Me.LabelThread)
        Me.Controls.Add(Me.LabelChunk3)
        Me.Controls.Add(Me.LabelChunk2)
        Me.Controls.Add(Me.SpinEditBoxChunk)
        Me.Controls.Add(Me.LabelChunk)
        Me.Controls.Add(Me.HeaderAdvanced)
        Me.Controls.Add(Me.ButtonLogFile)
        Me.Controls.Add(Me.ComboBoxLogging)
        Me.Controls.Add(Me.EditBoxLogFile)
        Me.Controls.Add(Me.LabelLogFile)
        Me.Controls.Add(Me.LabelLogging)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.HeaderLogging)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Advanced"
        Me.Size = New System.Drawing.Size(500, 360)
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelLogging, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelLogFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxLogFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxLogging, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonLogFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelChunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxChunk, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelChunk2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelChunk3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxThread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelThread, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelThread2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderLogging As PureComponents.EntrySet.Controls.Header
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelLogging As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelLogFile As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxLogFile As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents ComboBoxLogging As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents ButtonLogFile As PureComponents.EntrySet.Controls.Button
    Friend WithEvents HeaderAdvanced As PureComponents.EntrySet.Controls.Header
    Friend WithEvents LabelChunk As PureComponents.EntrySet.Controls.Label
    Friend WithEvents SpinEditBoxChunk As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents LabelChunk2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelChunk3 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents SpinEditBoxThread As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents LabelThread As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelThread2 As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelPriority As PureComponents.EntrySet.Controls.Label
    Friend WithEvents ComboBoxPriority As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents LabelProcess As PureComponents.EntrySet.Controls.Label

End Class
End Namespace
