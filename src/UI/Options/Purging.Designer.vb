Namespace UI.Options
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Purging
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
        Dim HeaderStyle1 As PureComponents.EntrySet.Controls.HeaderStyle = New PureComponents.EntrySet.Controls.HeaderStyle()
        Dim HeaderBorderStyle1 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle2 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle3 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim HeaderBorderStyle4 As PureComponents.EntrySet.Controls.HeaderBorderStyle = New PureComponents.EntrySet.Controls.HeaderBorderStyle()
        Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim LabelStyle1 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim SpinEditBoxStyle1 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle()
        Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim Mark3 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle3 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim Mark4 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle4 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip2 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel2 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim ComboBoxStyle1 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle()
        Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList()
        Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem()
        Dim ControlProgressStyle2 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle()
        Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle()
        Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle()
        Dim LabelStyle2 As PureComponents.EntrySet.Controls.LabelStyle = New PureComponents.EntrySet.Controls.LabelStyle()
        Dim Mark5 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle5 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim Mark6 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark()
        Dim MarkStyle6 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle()
        Dim ScreenTip3 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip()
        Dim StickyLabel3 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel()
        Dim SpinEditBoxStyle2 As PureComponents.EntrySet.Controls.SpinEditBoxStyle = New PureComponents.EntrySet.Controls.SpinEditBoxStyle()
        Dim ControlProgressStyle3 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle()
        Me.HeaderTitle = New PureComponents.EntrySet.Controls.Header()
        Me.CheckBoxPurge = New PureComponents.EntrySet.Controls.CheckBox()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.LabelPurge = New PureComponents.EntrySet.Controls.Label()
        Me.SpinEditBoxPurge = New PureComponents.EntrySet.Controls.SpinEditBox()
        Me.ComboBoxPurge = New PureComponents.EntrySet.Controls.ComboBox()
        Me.CheckBoxRecords = New PureComponents.EntrySet.Controls.CheckBox()
        Me.LabelRecords = New PureComponents.EntrySet.Controls.Label()
        Me.SpinEditBoxRecords = New PureComponents.EntrySet.Controls.SpinEditBox()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelPurge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxPurge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxPurge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEditBoxRecords, System.ComponentModel.ISupportInitialize).BeginInit()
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
        HeaderBorderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle1.LineColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(197, Byte), Integer))
        HeaderBorderStyle2.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.LineColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle2.Width = 0
        HeaderBorderStyle3.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.LineColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle3.Width = 0
        HeaderBorderStyle4.FadeColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.LineColor = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(245, Byte), Integer))
        HeaderBorderStyle4.Width = 0
        HeaderStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(238, Byte), Integer))
        HeaderStyle1.BorderBottom = HeaderBorderStyle1
        HeaderStyle1.BorderLeft = HeaderBorderStyle2
        HeaderStyle1.BorderRight = HeaderBorderStyle3
        HeaderStyle1.BorderTop = HeaderBorderStyle4
        HeaderStyle1.FadeColor = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(246, Byte), Integer))
        HeaderStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        HeaderStyle1.FontSubstring = New System.Drawing.Font("Verdana", 8.25!)
        HeaderStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.HeaderTitle.Style = HeaderStyle1
        Me.HeaderTitle.TabIndex = 0
        Me.HeaderTitle.Text = "History purging options"
        Me.HeaderTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBoxPurge
        '
        Me.CheckBoxPurge.Description = Nothing
        Me.CheckBoxPurge.Location = New System.Drawing.Point(15, 88)
        Me.CheckBoxPurge.Name = "CheckBoxPurge"
        Me.CheckBoxPurge.Size = New System.Drawing.Size(358, 19)
        CheckBoxStyle1.CheckStyle = CheckSignStyle1
        CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
        Me.CheckBoxPurge.Style = CheckBoxStyle1
        Me.CheckBoxPurge.TabIndex = 4
        Me.CheckBoxPurge.Text = "Purge records older than"
        '
        'LabelTitle
        '
        Me.LabelTitle.AutoSize = True
        Me.LabelTitle.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.Location = New System.Drawing.Point(49, 27)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(126, 16)
        Me.LabelTitle.TabIndex = 5
        Me.LabelTitle.Text = "Setup purge settings"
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
        'LabelPurge
        '
        Me.LabelPurge.BackColor = System.Drawing.Color.Transparent
        Me.LabelPurge.ForeColor = System.Drawing.Color.Black
        Me.LabelPurge.Location = New System.Drawing.Point(34, 114)
        Me.LabelPurge.Name = "LabelPurge"
        Me.LabelPurge.Size = New System.Drawing.Size(104, 23)
        LabelStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPurge.Style = LabelStyle1
        Me.LabelPurge.TabIndex = 7
        Me.LabelPurge.TabStop = False
        Me.LabelPurge.Text = "History file age:"
        '
        'SpinEditBoxPurge
        '
        Me.SpinEditBoxPurge.DecimalPlaces = 0
        Me.SpinEditBoxPurge.Description = Nothing
        Me.SpinEditBoxPurge.Enabled = False
        Me.SpinEditBoxPurge.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Mark1.Style = MarkStyle1
        Me.SpinEditBoxPurge.LeftMark = Mark1
        Me.SpinEditBoxPurge.Location = New System.Drawing.Point(144, 113)
        Me.SpinEditBoxPurge.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditBoxPurge.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxPurge.Name = "SpinEditBoxPurge"
        Me.SpinEditBoxPurge.Prefix = ""
        Mark2.Style = MarkStyle2
        Me.SpinEditBoxPurge.RightMark = Mark2
        ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip1.FadeColor = System.Drawing.Color.White
        ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip1.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxPurge.ScreenTip = ScreenTip1
        Me.SpinEditBoxPurge.Size = New System.Drawing.Size(94, 20)
        Me.SpinEditBoxPurge.StickyLabel = StickyLabel1
        ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle1.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle1.ProgressStyle = ControlProgressStyle1
        Me.SpinEditBoxPurge.Style = SpinEditBoxStyle1
        Me.SpinEditBoxPurge.Suffix = ""
        Me.SpinEditBoxPurge.TabIndex = 8
        Me.SpinEditBoxPurge.Text = "0"
        Me.SpinEditBoxPurge.ThousandsSeparator = False
        Me.SpinEditBoxPurge.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ComboBoxPurge
        '
        Me.ComboBoxPurge.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ComboBoxPurge.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.ComboBoxPurge.Description = Nothing
        Me.ComboBoxPurge.DropDownMode = PureComponents.EntrySet.Controls.DropDownMode.DropDownList
        Me.ComboBoxPurge.Enabled = False
        Me.ComboBoxPurge.Items.Add("Day")
        Me.ComboBoxPurge.Items.Add("Week")
        Me.ComboBoxPurge.Items.Add("Month")
        Me.ComboBoxPurge.Items.Add("Year")
        Mark3.Style = MarkStyle3
        Me.ComboBoxPurge.LeftMark = Mark3
        Me.ComboBoxPurge.Location = New System.Drawing.Point(244, 113)
        Me.ComboBoxPurge.Name = "ComboBoxPurge"
        Me.ComboBoxPurge.ReadOnly = True
        Mark4.Style = MarkStyle4
        Me.ComboBoxPurge.RightMark = Mark4
        ScreenTip2.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip2.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip2.FadeColor = System.Drawing.Color.White
        ScreenTip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPurge.ScreenTip = ScreenTip2
        Me.ComboBoxPurge.Size = New System.Drawing.Size(94, 20)
        Me.ComboBoxPurge.StickyLabel = StickyLabel2
        ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
        ComboBoxStyle1.ListStyle = ComboBoxStyleList1
        ControlProgressStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle2.FadeColor = System.Drawing.Color.White
        ComboBoxStyle1.ProgressStyle = ControlProgressStyle2
        Me.ComboBoxPurge.Style = ComboBoxStyle1
        Me.ComboBoxPurge.TabIndex = 9
        '
        'CheckBoxRecords
        '
        Me.CheckBoxRecords.Description = Nothing
        Me.CheckBoxRecords.Location = New System.Drawing.Point(15, 148)
        Me.CheckBoxRecords.Name = "CheckBoxRecords"
        Me.CheckBoxRecords.Size = New System.Drawing.Size(358, 20)
        CheckBoxStyle2.CheckStyle = CheckSignStyle2
        CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
        Me.CheckBoxRecords.Style = CheckBoxStyle2
        Me.CheckBoxRecords.TabIndex = 10
        Me.CheckBoxRecords.Text = "Keep number of records"
        '
        'LabelRecords
        '
        Me.LabelRecords.BackColor = System.Drawing.Color.Transparent
        Me.LabelRecords.ForeColor = System.Drawing.Color.Black
        Me.LabelRecords.Location = New System.Drawing.Point(34, 174)
        Me.LabelRecords.Name = "LabelRecords"
        Me.LabelRecords.Size = New System.Drawing.Size(104, 23)
        LabelStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRecords.Style = LabelStyle2
        Me.LabelRecords.TabIndex = 11
        Me.LabelRecords.TabStop = False
        Me.LabelRecords.Text = "Number of records:"
        '
        'SpinEditBoxRecords
        '
        Me.SpinEditBoxRecords.DecimalPlaces = 0
        Me.SpinEditBoxRecords.Description = Nothing
        Me.SpinEditBoxRecords.Enabled = False
        Me.SpinEditBoxRecords.Increment = New Decimal(New Integer() {1, 0, 0, 0})
        Mark5.Style = MarkStyle5
        Me.SpinEditBoxRecords.LeftMark = Mark5
        Me.SpinEditBoxRecords.Location = New System.Drawing.Point(144, 173)
        Me.SpinEditBoxRecords.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinEditBoxRecords.Minimum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEditBoxRecords.Name = "SpinEditBoxRecords"
        Me.SpinEditBoxRecords.Prefix = ""
        Mark6.Style = MarkStyle6
        Me.SpinEditBoxRecords.RightMark = Mark6
        ScreenTip3.BackColor = System.Drawing.Color.WhiteSmoke
        ScreenTip3.BorderColor = System.Drawing.Color.DarkGray
        ScreenTip3.FadeColor = System.Drawing.Color.White
        ScreenTip3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        ScreenTip3.ForeColor = System.Drawing.Color.Black
        Me.SpinEditBoxRecords.ScreenTip = ScreenTip3
        Me.SpinEditBoxRecords.Size = New System.Drawing.Size(94, 20)
        Me.SpinEditBoxRecords.StickyLabel = StickyLabel3
        ControlProgressStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
        ControlProgressStyle3.FadeColor = System.Drawing.Color.White
        SpinEditBoxStyle2.ProgressStyle = ControlProgressStyle3
        Me.SpinEditBoxRecords.Style = SpinEditBoxStyle2
        Me.SpinEditBoxRecords.Suffix = ""
        Me.SpinEditBoxRecords.TabIndex = 12
        Me.SpinEditBoxRecords.Text = "0"
        Me.SpinEditBoxRecords.ThousandsSeparator = False
        Me.SpinEditBoxRecords.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Purging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SpinEditBoxRecords)
        Me.Controls.Add(Me.LabelRecords)
        Me.Controls.Add(Me.CheckBoxRecords)
        Me.Controls.Add(Me.ComboBoxPurge)
        Me.Controls.Add(Me.SpinEditBoxPurge)
        Me.Controls.Add(Me.LabelPurge)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.CheckBoxPurge)
        Me.Controls.Add(Me.HeaderTitle)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Purging"
        Me.Size = New System.Drawing.Size(500, 330)
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelPurge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxPurge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxPurge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEditBoxRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeaderTitle As PureComponents.EntrySet.Controls.Header
    Friend WithEvents CheckBoxPurge As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelPurge As PureComponents.EntrySet.Controls.Label
    Friend WithEvents SpinEditBoxPurge As PureComponents.EntrySet.Controls.SpinEditBox
    Friend WithEvents ComboBoxPurge As PureComponents.EntrySet.Controls.ComboBox
    Friend WithEvents CheckBoxRecords As PureComponents.EntrySet.Controls.CheckBox
    Friend WithEvents LabelRecords As PureComponents.EntrySet.Controls.Label
    Friend WithEvents SpinEditBoxRecords As PureComponents.EntrySet.Controls.SpinEditBox

End Class
End Namespace
