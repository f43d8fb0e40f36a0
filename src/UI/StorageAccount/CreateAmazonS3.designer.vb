Imports PureComponents.EntrySet
Imports PureComponents.EntrySet.Controls
Imports PureComponents.EntrySet.Styles

#Region "Form Designer"

Namespace UI.StorageAccount
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAmazonS3
    Inherits JaldaVia.UI.Base.BaseDialogForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateAmazonS3))
        Dim ButtonStyleOK As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim ButtonStyleCancel As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Dim LabelStyleParentStorage As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkParentStorageAccount As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyleParentStorageAccount As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkAdvancedConfigurationParentStorageAccount As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyleAdvancedConfigurationParentStorageAccount As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip6 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel5 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle1 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyleConnection As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkSecondaryStorageAccount As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStyleSecondaryStorage As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkPostProcessingAfterStorageAccount As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
        Dim MarkStylePostProcessingAfterStorageAccount As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel6 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim ComboBoxStyle2 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
        Dim ComboBoxStyleList2 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
        Dim ComboBoxStyleListItem2 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim MarkStyleArchiveMediaFullControl As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyleMediaLabelFullControl As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip7 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel7 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle1 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyleOverwriteOptions As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkStyleArchiveExtension As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyleArchiveExtension2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip8 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel8 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle2 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle4 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyleFallBackLocalPath As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim MarkStyleArchiveFallBackLocalPath2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim MarkStyleArchiveFallBackLocalPath1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
        Dim ScreenTip9 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
        Dim StickyLabel9 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
        Dim EditBoxStyle3 As PureComponents.EntrySet.Controls.EditBoxStyle = New PureComponents.EntrySet.Controls.EditBoxStyle
        Dim ControlProgressStyle5 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
        Dim LabelStyleFallBackFolderBrowse As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle
        Dim ButtonStyleCreate As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
        Me.RibbonFormCreate = New PureComponents.ActionSet.RibbonUI.RibbonForm
        Me.RibbonScrollablePanelCreate = New PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
        Me.RibbonPanelCreate = New PureComponents.ActionSet.RibbonUI.RibbonPanel
        Me.ButtonOK = New PureComponents.EntrySet.Controls.Button
        Me.ButtonCancel = New PureComponents.EntrySet.Controls.Button
        Me.PanelMain = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBoxSSL = New PureComponents.EntrySet.Controls.CheckBox
        Me.LabelPrefix = New PureComponents.EntrySet.Controls.Label
        Me.ComboBoxPrefix = New PureComponents.EntrySet.Controls.ComboBox
        Me.LabelAccessKey = New PureComponents.EntrySet.Controls.Label
        Me.ComboBoxBucket = New PureComponents.EntrySet.Controls.ComboBox
        Me.EditBoxSecretKey = New PureComponents.EntrySet.Controls.EditBox
        Me.LabelDisplayName = New PureComponents.EntrySet.Controls.Label
        Me.EditBoxAccessKey = New PureComponents.EntrySet.Controls.EditBox
        Me.LabelBucket = New PureComponents.EntrySet.Controls.Label
        Me.EditBoxDisplayName = New PureComponents.EntrySet.Controls.EditBox
        Me.LabelSecretKey = New PureComponents.EntrySet.Controls.Label
        Me.LabelNote = New System.Windows.Forms.Label
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox
        Me.LabelTitle = New System.Windows.Forms.Label
        Me.ButtonCreate = New PureComponents.EntrySet.Controls.Button
        Me.LabelTitleDetail = New System.Windows.Forms.Label
        Me.CheckBoxDefault = New PureComponents.EntrySet.Controls.CheckBox
        CType(Me.RibbonFormCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonFormCreate.SuspendLayout()
        CType(Me.RibbonScrollablePanelCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPanelCreate.SuspendLayout()
        CType(Me.ButtonOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMain.SuspendLayout()
        CType(Me.LabelPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelAccessKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxBucket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxSecretKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelDisplayName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxAccessKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelBucket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditBoxDisplayName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelSecretKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonCreate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonFormCreate
        '
        Me.RibbonFormCreate.ClientContainer = Me.RibbonScrollablePanelCreate
        Me.RibbonFormCreate.Controls.Add(Me.RibbonScrollablePanelCreate)
        Me.RibbonFormCreate.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonFormCreate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonFormCreate.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Form
        Me.RibbonFormCreate.Icon = CType(resources.GetObject("RibbonFormCreate.Icon"), System.Drawing.Image)
        Me.RibbonFormCreate.Location = New System.Drawing.Point(0, 0)
        Me.RibbonFormCreate.Name = "RibbonFormCreate"
        Me.RibbonFormCreate.ShowButtonBar = False
        Me.RibbonFormCreate.ShowMaximizeButton = False
        Me.RibbonFormCreate.ShowMinimizeButton = False
        Me.RibbonFormCreate.ShowResizeHandler = False
        Me.RibbonFormCreate.Size = New System.Drawing.Size(457, 518)
        Me.RibbonFormCreate.TabIndex = 0
        '
        'RibbonScrollablePanelCreate
        '
        Me.RibbonScrollablePanelCreate.BackColor = System.Drawing.Color.Transparent
        Me.RibbonScrollablePanelCreate.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Form
        Me.RibbonScrollablePanelCreate.InnerControl = Me.RibbonPanelCreate
        Me.RibbonScrollablePanelCreate.Location = New System.Drawing.Point(1, 28)
        Me.RibbonScrollablePanelCreate.Name = "RibbonScrollablePanelCreate"
        Me.RibbonScrollablePanelCreate.Size = New System.Drawing.Size(454, 487)
        Me.RibbonScrollablePanelCreate.TabIndex = 1
        '
        'RibbonPanelCreate
        '
        Me.RibbonPanelCreate.BackColor = System.Drawing.Color.Transparent
        Me.RibbonPanelCreate.Controls.Add(Me.ButtonOK)
        Me.RibbonPanelCreate.Controls.Add(Me.ButtonCancel)
        Me.RibbonPanelCreate.Controls.Add(Me.PanelMain)
        Me.RibbonPanelCreate.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Form
        Me.RibbonPanelCreate.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanelCreate.Name = "RibbonPanelCreate"
        Me.RibbonPanelCreate.Size = New System.Drawing.Size(454, 487)
        Me.RibbonPanelCreate.TabIndex = 0
        '
        'ButtonOK
        '
        Me.ButtonOK.Description = Nothing
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonOK.Location = New System.Drawing.Point(281, 445)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        ButtonStyleOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Style = ButtonStyleOK
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Description = Nothing
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancel.Location = New System.Drawing.Point(362, 445)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        ButtonStyleCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Style = ButtonStyleCancel
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "Cancel"
        '
        'PanelMain
        '
        Me.PanelMain.BackColor = System.Drawing.Color.White
        Me.PanelMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMain.Controls.Add(Me.CheckBoxDefault)
        Me.PanelMain.Controls.Add(Me.Label1)
        Me.PanelMain.Controls.Add(Me.CheckBoxSSL)
        Me.PanelMain.Controls.Add(Me.LabelPrefix)
        Me.PanelMain.Controls.Add(Me.ComboBoxPrefix)
        Me.PanelMain.Controls.Add(Me.LabelAccessKey)
        Me.PanelMain.Controls.Add(Me.ComboBoxBucket)
        Me.PanelMain.Controls.Add(Me.EditBoxSecretKey)
        Me.PanelMain.Controls.Add(Me.LabelDisplayName)
        Me.PanelMain.Controls.Add(Me.EditBoxAccessKey)
        Me.PanelMain.Controls.Add(Me.LabelBucket)
        Me.PanelMain.Controls.Add(Me.EditBoxDisplayName)
        Me.PanelMain.Controls.Add(Me.LabelSecretKey)
        Me.PanelMain.Controls.Add(Me.LabelNote)
        Me.PanelMain.Controls.Add(Me.PictureBoxLogo)
        Me.PanelMain.Controls.Add(Me.LabelTitle)
        Me.PanelMain.Controls.Add(Me.ButtonCreate)
        Me.PanelMain.Controls.Add(Me.LabelTitleDetail)
        Me.PanelMain.Location = New System.Drawing.Point(11, 25)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(426, 414)
        Me.PanelMain.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(129, 257)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 43)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Prefix can help distinguish between backups to same bucket from different source" & _
            "s. This prefix is set to computer name by default."
        '
        'CheckBoxSSL
        '
        Me.CheckBoxSSL.Description = Nothing
        Me.CheckBoxSSL.Location = New System.Drawing.Point(132, 233)
        Me.CheckBoxSSL.Name = "CheckBoxSSL"
        Me.CheckBoxSSL.Size = New System.Drawing.Size(85, 19)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.CheckBoxSSL.Style = CheckBoxStyle1
        Me.CheckBoxSSL.TabIndex = 28
        Me.CheckBoxSSL.Text = "Use SSL"
        '
        'LabelPrefix
        '
        Me.LabelPrefix.BackColor = System.Drawing.Color.Transparent
        Me.LabelPrefix.ForeColor = System.Drawing.Color.Black
        Me.LabelPrefix.Location = New System.Drawing.Point(24, 203)
        Me.LabelPrefix.Name = "LabelPrefix"
        Me.LabelPrefix.Size = New System.Drawing.Size(101, 20)
        LabelStyleParentStorage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPrefix.Style = LabelStyleParentStorage
        Me.LabelPrefix.TabIndex = 27
        Me.LabelPrefix.TabStop = False
        Me.LabelPrefix.Text = "Prefix:"
        '
        'ComboBoxPrefix
        '
        Me.ComboBoxPrefix.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ComboBoxPrefix.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ComboBoxPrefix.Description = Nothing
        MarkParentStorageAccount.Style = MarkStyleParentStorageAccount
        Me.ComboBoxPrefix.LeftMark = MarkParentStorageAccount
        Me.ComboBoxPrefix.Location = New System.Drawing.Point(132, 202)
        Me.ComboBoxPrefix.Name = "ComboBoxPrefix"
        MarkAdvancedConfigurationParentStorageAccount.Style = MarkStyleAdvancedConfigurationParentStorageAccount
        Me.ComboBoxPrefix.RightMark = MarkAdvancedConfigurationParentStorageAccount
        ScreenTip6.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip6.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip6.FadeColor = System.Drawing.Color.White
        ScreenTip6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPrefix.ScreenTip = ScreenTip6
        Me.ComboBoxPrefix.Size = New System.Drawing.Size(223, 20)
        Me.ComboBoxPrefix.StickyLabel = StickyLabel5
        ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
        ComboBoxStyle1.ListStyle = ComboBoxStyleList1
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        ComboBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.ComboBoxPrefix.Style = ComboBoxStyle1
        Me.ComboBoxPrefix.TabIndex = 26
        '
        'LabelAccessKey
        '
        Me.LabelAccessKey.BackColor = System.Drawing.Color.Transparent
        Me.LabelAccessKey.ForeColor = System.Drawing.Color.Black
        Me.LabelAccessKey.Location = New System.Drawing.Point(24, 121)
        Me.LabelAccessKey.Name = "LabelAccessKey"
        Me.LabelAccessKey.Size = New System.Drawing.Size(101, 20)
        LabelStyleConnection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAccessKey.Style = LabelStyleConnection
        Me.LabelAccessKey.TabIndex = 25
        Me.LabelAccessKey.TabStop = False
        Me.LabelAccessKey.Text = "Access Key:"
        '
        'ComboBoxBucket
        '
        Me.ComboBoxBucket.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ComboBoxBucket.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ComboBoxBucket.Description = Nothing
        Me.ComboBoxBucket.Items.Add("<Specify Bucket>")
        MarkSecondaryStorageAccount.Style = MarkStyleSecondaryStorage
        Me.ComboBoxBucket.LeftMark = MarkSecondaryStorageAccount
        Me.ComboBoxBucket.Location = New System.Drawing.Point(132, 176)
        Me.ComboBoxBucket.Name = "ComboBoxBucket"
        MarkPostProcessingAfterStorageAccount.Style = MarkStylePostProcessingAfterStorageAccount
        Me.ComboBoxBucket.RightMark = MarkPostProcessingAfterStorageAccount
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxBucket.ScreenTip = ScreenTip3
        Me.ComboBoxBucket.Size = New System.Drawing.Size(223, 20)
        Me.ComboBoxBucket.StickyLabel = StickyLabel6
        ComboBoxStyleList2.ItemStyle = ComboBoxStyleListItem2
        ComboBoxStyle2.ListStyle = ComboBoxStyleList2
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        ComboBoxStyle2.ProgressStyle = ControlProgressStyle2
        Me.ComboBoxBucket.Style = ComboBoxStyle2
        Me.ComboBoxBucket.TabIndex = 24
        '
        'EditBoxSecretKey
        '
        Me.EditBoxSecretKey.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxSecretKey.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxSecretKey.Description = Nothing
        Me.EditBoxSecretKey.HintText = ""
        Me.EditBoxSecretKey.LeftMark.Style = MarkStyleArchiveMediaFullControl
        Me.EditBoxSecretKey.Location = New System.Drawing.Point(132, 148)
        Me.EditBoxSecretKey.Name = "EditBoxSecretKey"
        Me.EditBoxSecretKey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.EditBoxSecretKey.RightMark.Style = MarkStyleMediaLabelFullControl
        ScreenTip7.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip7.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip7.FadeColor = System.Drawing.Color.White
        ScreenTip7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip7.ForeColor = System.Drawing.Color.Black
        Me.EditBoxSecretKey.ScreenTip = ScreenTip7
        Me.EditBoxSecretKey.Size = New System.Drawing.Size(223, 20)
        Me.EditBoxSecretKey.StickyLabel = StickyLabel7
        EditBoxStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        EditBoxStyle1.ProgressStyle = ControlProgressStyle3
        Me.EditBoxSecretKey.Style = EditBoxStyle1
        Me.EditBoxSecretKey.TabIndex = 23
        '
        'LabelDisplayName
        '
        Me.LabelDisplayName.BackColor = System.Drawing.Color.Transparent
        Me.LabelDisplayName.ForeColor = System.Drawing.Color.Black
        Me.LabelDisplayName.Location = New System.Drawing.Point(24, 93)
        Me.LabelDisplayName.Name = "LabelDisplayName"
        Me.LabelDisplayName.Size = New System.Drawing.Size(101, 20)
        LabelStyleOverwriteOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDisplayName.Style = LabelStyleOverwriteOptions
        Me.LabelDisplayName.TabIndex = 22
        Me.LabelDisplayName.TabStop = False
        Me.LabelDisplayName.Text = "Display Name:"
        '
        'EditBoxAccessKey
        '
        Me.EditBoxAccessKey.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxAccessKey.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxAccessKey.Description = Nothing
        Me.EditBoxAccessKey.HintText = ""
        Me.EditBoxAccessKey.LeftMark.Style = MarkStyleArchiveExtension
        Me.EditBoxAccessKey.Location = New System.Drawing.Point(132, 120)
        Me.EditBoxAccessKey.Name = "EditBoxAccessKey"
        Me.EditBoxAccessKey.RightMark.Style = MarkStyleArchiveExtension2
        ScreenTip8.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip8.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip8.FadeColor = System.Drawing.Color.White
        ScreenTip8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip8.ForeColor = System.Drawing.Color.Black
        Me.EditBoxAccessKey.ScreenTip = ScreenTip8
        Me.EditBoxAccessKey.Size = New System.Drawing.Size(223, 20)
        Me.EditBoxAccessKey.StickyLabel = StickyLabel8
        EditBoxStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle4.FadeColor = System.Drawing.Color.White
        EditBoxStyle2.ProgressStyle = ControlProgressStyle4
        Me.EditBoxAccessKey.Style = EditBoxStyle2
        Me.EditBoxAccessKey.TabIndex = 21
        '
        'LabelBucket
        '
        Me.LabelBucket.BackColor = System.Drawing.Color.Transparent
        Me.LabelBucket.ForeColor = System.Drawing.Color.Black
        Me.LabelBucket.Location = New System.Drawing.Point(24, 177)
        Me.LabelBucket.Name = "LabelBucket"
        Me.LabelBucket.Size = New System.Drawing.Size(101, 20)
        LabelStyleFallBackLocalPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBucket.Style = LabelStyleFallBackLocalPath
        Me.LabelBucket.TabIndex = 20
        Me.LabelBucket.TabStop = False
        Me.LabelBucket.Text = "Bucket:"
        '
        'EditBoxDisplayName
        '
        Me.EditBoxDisplayName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.EditBoxDisplayName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.EditBoxDisplayName.Description = Nothing
        Me.EditBoxDisplayName.HintText = ""
        Me.EditBoxDisplayName.LeftMark.Style = MarkStyleArchiveFallBackLocalPath2
        Me.EditBoxDisplayName.Location = New System.Drawing.Point(132, 92)
        Me.EditBoxDisplayName.Name = "EditBoxDisplayName"
        Me.EditBoxDisplayName.RightMark.Style = MarkStyleArchiveFallBackLocalPath1
        ScreenTip9.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip9.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip9.FadeColor = System.Drawing.Color.White
        ScreenTip9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip9.ForeColor = System.Drawing.Color.Black
        Me.EditBoxDisplayName.ScreenTip = ScreenTip9
        Me.EditBoxDisplayName.Size = New System.Drawing.Size(223, 20)
        Me.EditBoxDisplayName.StickyLabel = StickyLabel9
        EditBoxStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ControlProgressStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle5.FadeColor = System.Drawing.Color.White
        EditBoxStyle3.ProgressStyle = ControlProgressStyle5
        Me.EditBoxDisplayName.Style = EditBoxStyle3
        Me.EditBoxDisplayName.TabIndex = 19
        '
        'LabelSecretKey
        '
        Me.LabelSecretKey.BackColor = System.Drawing.Color.Transparent
        Me.LabelSecretKey.ForeColor = System.Drawing.Color.Black
        Me.LabelSecretKey.Location = New System.Drawing.Point(24, 149)
        Me.LabelSecretKey.Name = "LabelSecretKey"
        Me.LabelSecretKey.Size = New System.Drawing.Size(101, 20)
        LabelStyleFallBackFolderBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSecretKey.Style = LabelStyleFallBackFolderBrowse
        Me.LabelSecretKey.TabIndex = 18
        Me.LabelSecretKey.TabStop = False
        Me.LabelSecretKey.Text = "Secret Key:"
        '
        'LabelNote
        '
        Me.LabelNote.BackColor = System.Drawing.Color.Transparent
        Me.LabelNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNote.Location = New System.Drawing.Point(10, 369)
        Me.LabelNote.Name = "LabelNote"
        Me.LabelNote.Size = New System.Drawing.Size(364, 38)
        Me.LabelNote.TabIndex = 17
        Me.LabelNote.Text = "If you dont have a Amazon S3 Account, first create an S3 account with Amazon"
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxLogo.Location = New System.Drawing.Point(13, 12)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(48, 48)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxLogo.TabIndex = 16
        Me.PictureBoxLogo.TabStop = False
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(66, 18)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(199, 20)
        Me.LabelTitle.TabIndex = 15
        Me.LabelTitle.Text = "Amazon S3 Account setup"
        '
        'ButtonCreate
        '
        Me.ButtonCreate.Description = Nothing
        Me.ButtonCreate.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCreate.Location = New System.Drawing.Point(13, 343)
        Me.ButtonCreate.Name = "ButtonCreate"
        Me.ButtonCreate.Size = New System.Drawing.Size(164, 23)
        ButtonStyleCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCreate.Style = ButtonStyleCreate
        Me.ButtonCreate.TabIndex = 14
        Me.ButtonCreate.Text = "Create Amazon S3 Account"
        '
        'LabelTitleDetail
        '
        Me.LabelTitleDetail.AutoSize = True
        Me.LabelTitleDetail.BackColor = System.Drawing.Color.Transparent
        Me.LabelTitleDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitleDetail.Location = New System.Drawing.Point(67, 41)
        Me.LabelTitleDetail.Name = "LabelTitleDetail"
        Me.LabelTitleDetail.Size = New System.Drawing.Size(237, 15)
        Me.LabelTitleDetail.TabIndex = 10
        Me.LabelTitleDetail.Text = "Setup your Amazon S3 account for backup"
        '
        'CheckBoxDefault
        '
        Me.CheckBoxDefault.Description = Nothing
        Me.CheckBoxDefault.Location = New System.Drawing.Point(132, 308)
        Me.CheckBoxDefault.Name = "CheckBoxDefault"
        Me.CheckBoxDefault.Size = New System.Drawing.Size(200, 20)
        CheckBoxStyle2.CheckStyle = CheckSignStyle2
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
        Me.CheckBoxDefault.Style = CheckBoxStyle2
        Me.CheckBoxDefault.TabIndex = 30
        Me.CheckBoxDefault.Text = "Set this account as default storage"
        '
        'CreateAmazonS3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 518)
        Me.Controls.Add(Me.RibbonFormCreate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CreateAmazonS3"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "CreateStorageAccount"
        CType(Me.RibbonFormCreate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonFormCreate.ResumeLayout(False)
        CType(Me.RibbonScrollablePanelCreate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPanelCreate.ResumeLayout(False)
        CType(Me.ButtonOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMain.ResumeLayout(False)
        Me.PanelMain.PerformLayout()
        CType(Me.LabelPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxPrefix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelAccessKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxBucket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxSecretKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelDisplayName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxAccessKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelBucket, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditBoxDisplayName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelSecretKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonCreate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonFormCreate As PureComponents.ActionSet.RibbonUI.RibbonForm
    Friend WithEvents RibbonScrollablePanelCreate As PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
    Friend WithEvents RibbonPanelCreate As PureComponents.ActionSet.RibbonUI.RibbonPanel
    Friend WithEvents ButtonCancel As PureComponents.EntrySet.Controls.Button
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents ButtonCreate As PureComponents.EntrySet.Controls.Button
    Friend WithEvents LabelTitleDetail As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As PureComponents.EntrySet.Controls.Button
    Friend WithEvents LabelNote As System.Windows.Forms.Label
    Friend WithEvents LabelSecretKey As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxDisplayName As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents EditBoxSecretKey As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents LabelDisplayName As PureComponents.EntrySet.Controls.Label
    Friend WithEvents EditBoxAccessKey As PureComponents.EntrySet.Controls.EditBox
    Friend WithEvents LabelBucket As PureComponents.EntrySet.Controls.Label
    Friend WithEvents ComboBoxBucket As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents LabelAccessKey As PureComponents.EntrySet.Controls.Label
    Friend WithEvents ComboBoxPrefix As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents LabelPrefix As PureComponents.EntrySet.Controls.Label
    Friend WithEvents CheckBoxSSL As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDefault As PureComponents.EntrySet.Controls.CheckBox
End Class
End Namespace
#End Region
