Namespace UI.Options
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Proxy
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
        Dim HeaderStyle11 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle
        Dim HeaderBorderStyle11 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle12 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle13 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim HeaderBorderStyle14 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim SpinEditBoxStyle1 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ControlProgressStyle6 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle5 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle6 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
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
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle8 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyle7 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle8 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim LabelStyle9 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle7 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip4 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle4 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle9 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle8 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyle9 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip5 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel4 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle5 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle7 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyle10 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ControlProgressStyle10 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Me.HeaderTitle = New PureComponents.EntrySet.Controls.Header
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.SpinEditBoxPort = New PureComponents.EntrySet.Controls.SpinEditBox
        Me.LabelProxyAddress = New PureComponents.EntrySet.Controls.Label
        Me.LabelPort = New PureComponents.EntrySet.Controls.Label
        Me.RadioButtonNoProxy = New PureComponents.EntrySet.Controls.RadioButton
        Me.RadioButtonAutoProxy = New PureComponents.EntrySet.Controls.RadioButton
        Me.RadioButtonManualProxy = New PureComponents.EntrySet.Controls.RadioButton
        Me.EditBoxProxyAddress = New PureComponents.EntrySet.Controls.EditBox
        Me.CheckBoxAuthentication = New PureComponents.EntrySet.Controls.CheckBox
        Me.EditBoxDomain = New PureComponents.EntrySet.Controls.EditBox
        Me.LabelDomain = New PureComponents.EntrySet.Controls.Label
        Me.LabelUser = New PureComponents.EntrySet.Controls.Label
        Me.LabelPassword = New PureComponents.EntrySet.Controls.Label
        Me.EditBoxUser = New PureComponents.EntrySet.Controls.EditBox
        Me.EditBoxPassword = New PureComponents.EntrySet.Controls.EditBox
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelProxyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonNoProxy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonAutoProxy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioButtonManualProxy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxProxyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxUser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxPassword, System.ComponentModel.ISupportInitialize).BeginInit()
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
        HeaderBorderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle11.LineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle12.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle12.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle12.Width = 0
        HeaderBorderStyle13.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle13.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle13.Width = 0
        HeaderBorderStyle14.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle14.LineColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle14.Width = 0
        HeaderStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        HeaderStyle11.BorderBottom = HeaderBorderStyle11
        HeaderStyle11.BorderLeft = HeaderBorderStyle12
        HeaderStyle11.BorderRight = HeaderBorderStyle13
        HeaderStyle11.BorderTop = HeaderBorderStyle14
        HeaderStyle11.FadeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(246, Byte), Integer))
        HeaderStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HeaderStyle11.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        HeaderStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.HeaderTitle.Style = HeaderStyle11
        Me.HeaderTitle.TabIndex = 0
        Me.HeaderTitle.Text = "Proxy settings or auto-detect"
        Me.HeaderTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(49, 27)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(124, 16)
        Me.LabelTitle.TabIndex = 5
        Me.LabelTitle.Text = "Setup proxy settings"
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Image = Global.JaldaVia.My.Resources.Resources.OptionsGeneral
        Me.PictureBoxLogo.Location = New System.Drawing.Point(15, 11)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxLogo.TabIndex = 6
        Me.PictureBoxLogo.TabStop = False
        '
        'SpinEditBoxPort
        '
        Me.SpinEditBoxPort.DecimalPlaces = 0
        Me.SpinEditBoxPort.Description = Nothing
        Me.SpinEditBoxPort.Enabled = False
        Me.SpinEditBoxPort.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Mark1.Style = MarkStyle1
        Me.SpinEditBoxPort.LeftMark = Mark1
        Me.SpinEditBoxPort.Location = New System.Drawing.Point(106, 190)
        Me.SpinEditBoxPort.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.SpinEditBoxPort.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxPort.Name = "SpinEditBoxPort"
        Me.SpinEditBoxPort.Prefix = ""
        Mark2.Style = MarkStyle2
        Me.SpinEditBoxPort.RightMark = Mark2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxPort.ScreenTip = ScreenTip1
        Me.SpinEditBoxPort.Size = New System.Drawing.Size(100, 20)
        Me.SpinEditBoxPort.StickyLabel = StickyLabel1
        ControlProgressStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle6.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle1.ProgressStyle = ControlProgressStyle6
        Me.SpinEditBoxPort.Style = SpinEditBoxStyle1
        Me.SpinEditBoxPort.Suffix = ""
        Me.SpinEditBoxPort.TabIndex = 7
        Me.SpinEditBoxPort.Text = "80"
        Me.SpinEditBoxPort.ThousandsSeparator = False
        Me.SpinEditBoxPort.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'LabelProxyAddress
        '
        Me.LabelProxyAddress.BackColor = System.Drawing.Color.Transparent
        Me.LabelProxyAddress.ForeColor = System.Drawing.Color.Black
        Me.LabelProxyAddress.Location = New System.Drawing.Point(31, 164)
        Me.LabelProxyAddress.Name = "LabelProxyAddress"
        Me.LabelProxyAddress.Size = New System.Drawing.Size(69, 23)
        LabelStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProxyAddress.Style = LabelStyle5
        Me.LabelProxyAddress.TabIndex = 8
        Me.LabelProxyAddress.TabStop = False
        Me.LabelProxyAddress.Text = "Address:"
        '
        'LabelPort
        '
        Me.LabelPort.BackColor = System.Drawing.Color.Transparent
        Me.LabelPort.ForeColor = System.Drawing.Color.Black
        Me.LabelPort.Location = New System.Drawing.Point(31, 193)
        Me.LabelPort.Name = "LabelPort"
        Me.LabelPort.Size = New System.Drawing.Size(69, 23)
        LabelStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPort.Style = LabelStyle6
        Me.LabelPort.TabIndex = 10
        Me.LabelPort.TabStop = False
        Me.LabelPort.Text = "Port:"
        '
        'RadioButtonNoProxy
        '
        Me.RadioButtonNoProxy.Checked = True
        Me.RadioButtonNoProxy.Description = Nothing
        Me.RadioButtonNoProxy.Location = New System.Drawing.Point(15, 89)
        Me.RadioButtonNoProxy.Name = "RadioButtonNoProxy"
        Me.RadioButtonNoProxy.Size = New System.Drawing.Size(188, 19)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.RadioButtonNoProxy.Style = CheckBoxStyle1
        Me.RadioButtonNoProxy.TabIndex = 11
        Me.RadioButtonNoProxy.Text = "Do not use proxy"
        '
        'RadioButtonAutoProxy
        '
        Me.RadioButtonAutoProxy.Description = Nothing
        Me.RadioButtonAutoProxy.Location = New System.Drawing.Point(15, 114)
        Me.RadioButtonAutoProxy.Name = "RadioButtonAutoProxy"
        Me.RadioButtonAutoProxy.Size = New System.Drawing.Size(188, 19)
        CheckBoxStyle2.CheckStyle = CheckSignStyle2
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
        Me.RadioButtonAutoProxy.Style = CheckBoxStyle2
        Me.RadioButtonAutoProxy.TabIndex = 12
        Me.RadioButtonAutoProxy.Text = "Auto-detect proxy settings"
        '
        'RadioButtonManualProxy
        '
        Me.RadioButtonManualProxy.Description = Nothing
        Me.RadioButtonManualProxy.Location = New System.Drawing.Point(15, 139)
        Me.RadioButtonManualProxy.Name = "RadioButtonManualProxy"
        Me.RadioButtonManualProxy.Size = New System.Drawing.Size(188, 19)
        CheckBoxStyle3.CheckStyle = CheckSignStyle3
        CheckBoxStyle3.LabelStyle = CheckBoxLabelStyle3
        Me.RadioButtonManualProxy.Style = CheckBoxStyle3
        Me.RadioButtonManualProxy.TabIndex = 13
        Me.RadioButtonManualProxy.Text = "Manual proxy configuration"
        '
        'EditBoxProxyAddress
        '
        Me.EditBoxProxyAddress.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxProxyAddress.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxProxyAddress.Description = Nothing
        Me.EditBoxProxyAddress.Enabled = False
        Me.EditBoxProxyAddress.HintText = ""
        Me.EditBoxProxyAddress.LeftMark.Style = MarkStyle4
        Me.EditBoxProxyAddress.Location = New System.Drawing.Point(106, 164)
        Me.EditBoxProxyAddress.Name = "EditBoxProxyAddress"
        Me.EditBoxProxyAddress.RightMark.Style = MarkStyle5
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.EditBoxProxyAddress.ScreenTip = ScreenTip2
        Me.EditBoxProxyAddress.Size = New System.Drawing.Size(227, 20)
        Me.EditBoxProxyAddress.StickyLabel = StickyLabel2
        EditBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle8.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle8
        Me.EditBoxProxyAddress.Style = EditBoxStyle3
        Me.EditBoxProxyAddress.TabIndex = 14
        '
        'CheckBoxAuthentication
        '
        Me.CheckBoxAuthentication.Description = Nothing
        Me.CheckBoxAuthentication.Location = New System.Drawing.Point(31, 222)
        Me.CheckBoxAuthentication.Name = "CheckBoxAuthentication"
        Me.CheckBoxAuthentication.Size = New System.Drawing.Size(196, 20)
        CheckBoxStyle4.CheckStyle = CheckSignStyle4
        CheckBoxStyle4.LabelStyle = CheckBoxLabelStyle4
        Me.CheckBoxAuthentication.Style = CheckBoxStyle4
        Me.CheckBoxAuthentication.TabIndex = 15
        Me.CheckBoxAuthentication.Text = "Use authentication"
        '
        'EditBoxDomain
        '
        Me.EditBoxDomain.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxDomain.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxDomain.Description = Nothing
        Me.EditBoxDomain.Enabled = False
        Me.EditBoxDomain.HintText = ""
        Me.EditBoxDomain.LeftMark.Style = MarkStyle6
        Me.EditBoxDomain.Location = New System.Drawing.Point(106, 248)
        Me.EditBoxDomain.Name = "EditBoxDomain"
        Me.EditBoxDomain.RightMark.Style = MarkStyle7
        ScreenTip4.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip4.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip4.FadeColor = System.Drawing.Color.White
        ScreenTip4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip4.ForeColor = System.Drawing.Color.Black
        Me.EditBoxDomain.ScreenTip = ScreenTip4
        Me.EditBoxDomain.Size = New System.Drawing.Size(227, 20)
        Me.EditBoxDomain.StickyLabel = StickyLabel3
        EditBoxStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle9.FadeColor = System.Drawing.Color.White
        EditBoxStyle4.ProgressStyle = ControlProgressStyle9
        Me.EditBoxDomain.Style = EditBoxStyle4
        Me.EditBoxDomain.TabIndex = 16
        '
        'LabelDomain
        '
        Me.LabelDomain.BackColor = System.Drawing.Color.Transparent
        Me.LabelDomain.ForeColor = System.Drawing.Color.Black
        Me.LabelDomain.Location = New System.Drawing.Point(31, 248)
        Me.LabelDomain.Name = "LabelDomain"
        Me.LabelDomain.Size = New System.Drawing.Size(69, 23)
        LabelStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDomain.Style = LabelStyle7
        Me.LabelDomain.TabIndex = 17
        Me.LabelDomain.TabStop = False
        Me.LabelDomain.Text = "Domain:"
        '
        'LabelUser
        '
        Me.LabelUser.BackColor = System.Drawing.Color.Transparent
        Me.LabelUser.ForeColor = System.Drawing.Color.Black
        Me.LabelUser.Location = New System.Drawing.Point(31, 277)
        Me.LabelUser.Name = "LabelUser"
        Me.LabelUser.Size = New System.Drawing.Size(69, 23)
        LabelStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUser.Style = LabelStyle8
        Me.LabelUser.TabIndex = 18
        Me.LabelUser.TabStop = False
        Me.LabelUser.Text = "User:"
        '
        'LabelPassword
        '
        Me.LabelPassword.BackColor = System.Drawing.Color.Transparent
        Me.LabelPassword.ForeColor = System.Drawing.Color.Black
        Me.LabelPassword.Location = New System.Drawing.Point(31, 306)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(69, 23)
        LabelStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPassword.Style = LabelStyle9
        Me.LabelPassword.TabIndex = 19
        Me.LabelPassword.TabStop = False
        Me.LabelPassword.Text = "Password"
        '
        'EditBoxUser
        '
        Me.EditBoxUser.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxUser.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxUser.Description = Nothing
        Me.EditBoxUser.Enabled = False
        Me.EditBoxUser.HintText = ""
        Me.EditBoxUser.LeftMark.Style = MarkStyle8
        Me.EditBoxUser.Location = New System.Drawing.Point(106, 276)
        Me.EditBoxUser.Name = "EditBoxUser"
        Me.EditBoxUser.RightMark.Style = MarkStyle9
        ScreenTip5.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip5.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip5.FadeColor = System.Drawing.Color.White
        ScreenTip5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip5.ForeColor = System.Drawing.Color.Black
        Me.EditBoxUser.ScreenTip = ScreenTip5
        Me.EditBoxUser.Size = New System.Drawing.Size(227, 20)
        Me.EditBoxUser.StickyLabel = StickyLabel4
        EditBoxStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle7.FadeColor = System.Drawing.Color.White
        EditBoxStyle5.ProgressStyle = ControlProgressStyle7
        Me.EditBoxUser.Style = EditBoxStyle5
        Me.EditBoxUser.TabIndex = 20
        '
        'EditBoxPassword
        '
        Me.EditBoxPassword.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxPassword.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxPassword.Description = Nothing
        Me.EditBoxPassword.Enabled = False
        Me.EditBoxPassword.HintText = ""
        Me.EditBoxPassword.LeftMark.Style = MarkStyle3
        Me.EditBoxPassword.Location = New System.Drawing.Point(106, 302)
        Me.EditBoxPassword.Name = "EditBoxPassword"
        Me.EditBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.EditBoxPassword.RightMark.Style = MarkStyle10
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.EditBoxPassword.ScreenTip = ScreenTip3
        Me.EditBoxPassword.Size = New System.Drawing.Size(227, 20)
        Me.EditBoxPassword.StickyLabel = StickyLabel5
        EditBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle10.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle10
        Me.EditBoxPassword.Style = EditBoxStyle1
        Me.EditBoxPassword.TabIndex = 21
        '
        'Proxy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.EditBoxPassword)
        Me.Controls.Add(Me.EditBoxUser)
        Me.Controls.Add(Me.LabelPassword)
        Me.Controls.Add(Me.LabelUser)
        Me.Controls.Add(Me.LabelDomain)
        Me.Controls.Add(Me.EditBoxDomain)
        Me.Controls.Add(Me.CheckBoxAuthentication)
        Me.Controls.Add(Me.EditBoxProxyAddress)
        Me.Controls.Add(Me.RadioButtonManualProxy)
        Me.Controls.Add(Me.RadioButtonAutoProxy)
        Me.Controls.Add(Me.RadioButtonNoProxy)
        Me.Controls.Add(Me.LabelPort)
        Me.Controls.Add(Me.LabelProxyAddress)
        Me.Controls.Add(Me.SpinEditBoxPort)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.HeaderTitle)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Proxy"
        Me.Size = New System.Drawing.Size(500, 343)
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelProxyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonNoProxy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonAutoProxy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioButtonManualProxy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxProxyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxUser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxPassword, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderTitle As PureComponents.EntrySet.Controls.Header
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents SpinEditBoxPort As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents LabelProxyAddress As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelPort As PureComponents.EntrySet.Controls.Label
    Friend WithEvents RadioButtonNoProxy As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonAutoProxy As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents RadioButtonManualProxy As PureComponents.EntrySet.Controls.RadioButton
    Friend WithEvents EditBoxProxyAddress As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents CheckBoxAuthentication As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents EditBoxDomain As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents LabelDomain As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelUser As PureComponents.EntrySet.Controls.Label
    Friend WithEvents LabelPassword As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxUser As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents EditBoxPassword As PureComponents.EntrySet.Controls.EditBox

End Class
End Namespace
