Namespace UI.Wizard.Backup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectAccount
    Inherits JaldaVia.UI.Base.BaseUserControl

    'UserControl1 overrides dispose to clean up the component list.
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
    Dim Mark1 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
    Dim MarkStyle1 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
    Dim Mark2 As PureComponents.EntrySet.Mark = New PureComponents.EntrySet.Mark
    Dim MarkStyle2 As PureComponents.EntrySet.MarkStyle = New PureComponents.EntrySet.MarkStyle
    Dim ScreenTip1 As PureComponents.EntrySet.Controls.ScreenTip = New PureComponents.EntrySet.Controls.ScreenTip
    Dim StickyLabel1 As PureComponents.EntrySet.Controls.StickyLabel = New PureComponents.EntrySet.Controls.StickyLabel
    Dim ComboBoxStyle1 As PureComponents.EntrySet.Controls.ComboBoxStyle = New PureComponents.EntrySet.Controls.ComboBoxStyle
    Dim ComboBoxStyleList1 As PureComponents.EntrySet.Controls.ComboBoxStyleList = New PureComponents.EntrySet.Controls.ComboBoxStyleList
    Dim ComboBoxStyleListItem1 As PureComponents.EntrySet.Controls.ComboBoxStyleListItem = New PureComponents.EntrySet.Controls.ComboBoxStyleListItem
    Dim ControlProgressStyle1 As PureComponents.EntrySet.Controls.ControlProgressStyle = New PureComponents.EntrySet.Controls.ControlProgressStyle
    Dim CheckBoxStyle1 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
    Dim CheckSignStyle1 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
    Dim CheckBoxLabelStyle1 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
    Dim CheckBoxStyle2 As PureComponents.EntrySet.Controls.CheckBoxStyle = New PureComponents.EntrySet.Controls.CheckBoxStyle
    Dim CheckSignStyle2 As PureComponents.EntrySet.Controls.CheckSignStyle = New PureComponents.EntrySet.Controls.CheckSignStyle
    Dim CheckBoxLabelStyle2 As PureComponents.EntrySet.Controls.CheckBoxLabelStyle = New PureComponents.EntrySet.Controls.CheckBoxLabelStyle
    Me.Label1 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.Panel1 = New System.Windows.Forms.Panel
    Me.PictureBox2 = New System.Windows.Forms.PictureBox
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.ComboBoxAccount = New PureComponents.EntrySet.Controls.ComboBox
    Me.CheckBox1 = New PureComponents.EntrySet.Controls.CheckBox
    Me.RadioButton3 = New PureComponents.EntrySet.Controls.RadioButton
    Me.Panel1.SuspendLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ComboBoxAccount, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.RadioButton3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(21, 11)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(152, 14)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Select Storage Account"
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(43, 33)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(339, 35)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "Select Storage account for your Backup or create new account now."
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.White
    Me.Panel1.Controls.Add(Me.PictureBox2)
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Controls.Add(Me.Label2)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(470, 79)
    Me.Panel1.TabIndex = 0
    '
    'PictureBox2
    '
    Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureBox2.Image = Global.JaldaVia.My.Resources.Resources.JaldaVia48
    Me.PictureBox2.Location = New System.Drawing.Point(407, 11)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
    Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox2.TabIndex = 4
    Me.PictureBox2.TabStop = False
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = Global.JaldaVia.My.Resources.Resources.amazon_s3_icon48
    Me.PictureBox1.Location = New System.Drawing.Point(24, 102)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 2
    Me.PictureBox1.TabStop = False
    '
    'ComboBoxAccount
    '
    Me.ComboBoxAccount.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
    Me.ComboBoxAccount.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
    Me.ComboBoxAccount.Description = Nothing
    Me.ComboBoxAccount.DropDownMode = PureComponents.EntrySet.Controls.DropDownMode.DropDownList
    Me.ComboBoxAccount.Items.Add("Select Amazon S3 account")
    Mark1.Style = MarkStyle1
    Me.ComboBoxAccount.LeftMark = Mark1
    Me.ComboBoxAccount.Location = New System.Drawing.Point(78, 130)
    Me.ComboBoxAccount.Name = "ComboBoxAccount"
    Me.ComboBoxAccount.ReadOnly = True
    Mark2.Style = MarkStyle2
    Me.ComboBoxAccount.RightMark = Mark2
    ScreenTip1.BackColor = System.Drawing.Color.WhiteSmoke
    ScreenTip1.BorderColor = System.Drawing.Color.DarkGray
    ScreenTip1.FadeColor = System.Drawing.Color.White
    ScreenTip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    ScreenTip1.ForeColor = System.Drawing.Color.Black
    Me.ComboBoxAccount.ScreenTip = ScreenTip1
    Me.ComboBoxAccount.Size = New System.Drawing.Size(304, 20)
    Me.ComboBoxAccount.StickyLabel = StickyLabel1
    ComboBoxStyleList1.ItemStyle = ComboBoxStyleListItem1
    ComboBoxStyle1.ListStyle = ComboBoxStyleList1
    ControlProgressStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(187, Byte), Integer))
    ControlProgressStyle1.FadeColor = System.Drawing.Color.White
    ComboBoxStyle1.ProgressStyle = ControlProgressStyle1
    Me.ComboBoxAccount.Style = ComboBoxStyle1
    Me.ComboBoxAccount.TabIndex = 11
    '
    'CheckBox1
    '
    Me.CheckBox1.Description = Nothing
    Me.CheckBox1.Location = New System.Drawing.Point(24, 380)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(358, 19)
    CheckSignStyle1.BorderColor = System.Drawing.Color.MidnightBlue
    CheckSignStyle1.ForeColor = System.Drawing.Color.RoyalBlue
    CheckBoxStyle1.CheckStyle = CheckSignStyle1
    CheckBoxLabelStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
    CheckBoxStyle1.LabelStyle = CheckBoxLabelStyle1
    CheckBoxStyle1.Theme = PureComponents.EntrySet.Controls.CheckBoxTheme.MicrosoftAltWindowsUIVista
    Me.CheckBox1.Style = CheckBoxStyle1
    Me.CheckBox1.TabIndex = 12
    Me.CheckBox1.Text = "Use selected account as default for future backups"
    '
    'RadioButton3
    '
    Me.RadioButton3.Checked = True
    Me.RadioButton3.Description = Nothing
    Me.RadioButton3.Location = New System.Drawing.Point(78, 105)
    Me.RadioButton3.Name = "RadioButton3"
    Me.RadioButton3.Size = New System.Drawing.Size(129, 19)
    CheckBoxStyle2.CheckStyle = CheckSignStyle2
    CheckBoxLabelStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    CheckBoxStyle2.LabelStyle = CheckBoxLabelStyle2
    Me.RadioButton3.Style = CheckBoxStyle2
    Me.RadioButton3.TabIndex = 13
    Me.RadioButton3.Text = "Amazon S3 Account"
    '
    'SelectAccount
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.RadioButton3)
    Me.Controls.Add(Me.CheckBox1)
    Me.Controls.Add(Me.ComboBoxAccount)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Panel1)
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Name = "SelectAccount"
    Me.Size = New System.Drawing.Size(470, 418)
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ComboBoxAccount, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.RadioButton3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents ComboBoxAccount As PureComponents.EntrySet.Controls.ComboBox
  Friend WithEvents CheckBox1 As PureComponents.EntrySet.Controls.CheckBox
  Friend WithEvents RadioButton3 As PureComponents.EntrySet.Controls.RadioButton

End Class
End Namespace
