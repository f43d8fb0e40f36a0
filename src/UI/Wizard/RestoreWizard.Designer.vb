Namespace UI.Wizard
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RestoreWizard
    Inherits JaldaVia.UI.Base.BaseDialogForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            ' Pages that are off the panel are not the form's children, so they are disposed here.
            If disposing Then
                For Each page As Control In New Control() {RestoreWelcome, RestoreSelectAccount, RestoreSelectSource, RestoreSelectDestination, RestoreSummary, RestoreFinish}
                    If page IsNot Nothing Then page.Dispose()
                Next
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RestoreWizard))
        Dim ButtonStyle1 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ButtonStyle2 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Dim ButtonStyle3 As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle()
        Me.RibbonFormWizard = New PureComponents.ActionSet.RibbonUI.RibbonForm()
        Me.RibbonScrollablePanel1 = New PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel()
        Me.RibbonPanelWizard = New PureComponents.ActionSet.RibbonUI.RibbonPanel()
        Me.PanelWizard = New System.Windows.Forms.Panel()
        Me.PanelLine = New System.Windows.Forms.Panel()
        Me.ButtonBack = New PureComponents.EntrySet.Controls.Button()
        Me.ButtonCancel = New PureComponents.EntrySet.Controls.Button()
        Me.ButtonNext = New PureComponents.EntrySet.Controls.Button()
        Me.PictureBoxWizard = New System.Windows.Forms.PictureBox()
        CType(Me.RibbonFormWizard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonFormWizard.SuspendLayout()
        CType(Me.RibbonScrollablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPanelWizard.SuspendLayout()
        CType(Me.ButtonBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonNext, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxWizard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonFormWizard
        '
        Me.RibbonFormWizard.ClientContainer = Me.RibbonScrollablePanel1
        Me.RibbonFormWizard.Controls.Add(Me.RibbonScrollablePanel1)
        Me.RibbonFormWizard.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonFormWizard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonFormWizard.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Default
        Me.RibbonFormWizard.Icon = CType(resources.GetObject("RibbonFormWizard.Icon"), System.Drawing.Image)
        Me.RibbonFormWizard.Location = New System.Drawing.Point(0, 0)
        Me.RibbonFormWizard.Name = "RibbonFormWizard"
        Me.RibbonFormWizard.ShowButtonBar = False
        Me.RibbonFormWizard.ShowMaximizeButton = False
        Me.RibbonFormWizard.ShowMinimizeButton = False
        Me.RibbonFormWizard.ShowResizeHandler = False
        Me.RibbonFormWizard.Size = New System.Drawing.Size(662, 508)
        Me.RibbonFormWizard.TabIndex = 0
        '
        'RibbonScrollablePanel1
        '
        Me.RibbonScrollablePanel1.BackColor = System.Drawing.Color.Transparent
        Me.RibbonScrollablePanel1.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Default
        Me.RibbonScrollablePanel1.InnerControl = Me.RibbonPanelWizard
        Me.RibbonScrollablePanel1.Location = New System.Drawing.Point(1, 28)
        Me.RibbonScrollablePanel1.Name = "RibbonScrollablePanel1"
        Me.RibbonScrollablePanel1.Size = New System.Drawing.Size(659, 477)
        Me.RibbonScrollablePanel1.TabIndex = 1
        '
        'RibbonPanelWizard
        '
        Me.RibbonPanelWizard.BackColor = System.Drawing.Color.Transparent
        Me.RibbonPanelWizard.Controls.Add(Me.PanelWizard)
        Me.RibbonPanelWizard.Controls.Add(Me.PanelLine)
        Me.RibbonPanelWizard.Controls.Add(Me.ButtonBack)
        Me.RibbonPanelWizard.Controls.Add(Me.ButtonCancel)
        Me.RibbonPanelWizard.Controls.Add(Me.ButtonNext)
        Me.RibbonPanelWizard.Controls.Add(Me.PictureBoxWizard)
        Me.RibbonPanelWizard.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Default
        Me.RibbonPanelWizard.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanelWizard.Name = "RibbonPanelWizard"
        Me.RibbonPanelWizard.Size = New System.Drawing.Size(659, 477)
        Me.RibbonPanelWizard.TabIndex = 0
        '
        'PanelWizard
        '
        Me.PanelWizard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelWizard.Location = New System.Drawing.Point(175, 0)
        Me.PanelWizard.Name = "PanelWizard"
        Me.PanelWizard.Size = New System.Drawing.Size(483, 421)
        Me.PanelWizard.TabIndex = 1
        '
        'PanelLine
        '
        Me.PanelLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLine.Location = New System.Drawing.Point(175, 427)
        Me.PanelLine.Name = "PanelLine"
        Me.PanelLine.Size = New System.Drawing.Size(483, 1)
        Me.PanelLine.TabIndex = 6
        '
        'ButtonBack
        '
        Me.ButtonBack.Description = Nothing
        Me.ButtonBack.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonBack.Enabled = False
        Me.ButtonBack.Location = New System.Drawing.Point(401, 431)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.Size = New System.Drawing.Size(75, 23)
        ButtonStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBack.Style = ButtonStyle1
        Me.ButtonBack.TabIndex = 5
        Me.ButtonBack.Text = "< Back"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Description = Nothing
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancel.Location = New System.Drawing.Point(563, 431)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        ButtonStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Style = ButtonStyle2
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "Cancel"
        '
        'ButtonNext
        '
        Me.ButtonNext.Description = Nothing
        Me.ButtonNext.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonNext.Location = New System.Drawing.Point(482, 431)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(75, 23)
        ButtonStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.Style = ButtonStyle3
        Me.ButtonNext.TabIndex = 3
        Me.ButtonNext.Text = "Next >"
        '
        'PictureBoxWizard
        '
        Me.PictureBoxWizard.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxWizard.Image = My.Resources.Resources.Wizard
        Me.PictureBoxWizard.Location = New System.Drawing.Point(0, 0)
        Me.PictureBoxWizard.Name = "PictureBoxWizard"
        Me.PictureBoxWizard.Size = New System.Drawing.Size(175, 475)
        Me.PictureBoxWizard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxWizard.TabIndex = 0
        Me.PictureBoxWizard.TabStop = False
        '
        'RestoreWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 508)
        Me.Controls.Add(Me.RibbonFormWizard)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RestoreWizard"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "RestoreWizard"
        CType(Me.RibbonFormWizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonFormWizard.ResumeLayout(False)
        CType(Me.RibbonScrollablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPanelWizard.ResumeLayout(False)
        CType(Me.ButtonBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonNext, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxWizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonFormWizard As PureComponents.ActionSet.RibbonUI.RibbonForm
    Friend WithEvents RibbonScrollablePanel1 As PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
    Friend WithEvents RibbonPanelWizard As PureComponents.ActionSet.RibbonUI.RibbonPanel
    Friend WithEvents PictureBoxWizard As System.Windows.Forms.PictureBox
    Friend WithEvents PanelWizard As System.Windows.Forms.Panel
    Friend WithEvents ButtonBack As PureComponents.EntrySet.Controls.Button
    Friend WithEvents ButtonCancel As PureComponents.EntrySet.Controls.Button
    Friend WithEvents ButtonNext As PureComponents.EntrySet.Controls.Button
    Friend WithEvents PanelLine As System.Windows.Forms.Panel
End Class
End Namespace
