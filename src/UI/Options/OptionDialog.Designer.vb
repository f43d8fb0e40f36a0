Namespace UI.Options
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionDialog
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
        Dim ButtonStyleOK As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Dim ButtonStyleCancel As PureComponents.EntrySet.Controls.ButtonStyle = New PureComponents.EntrySet.Controls.ButtonStyle
        Me.RibbonFormOptions = New PureComponents.ActionSet.RibbonUI.RibbonForm
        Me.RibbonScrollablePanelOptions = New PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
        Me.RibbonPanelOptions = New PureComponents.ActionSet.RibbonUI.RibbonPanel
        Me.ListBoxPages = New System.Windows.Forms.ListBox
        Me.PanelOptions = New System.Windows.Forms.Panel
        Me.PanelLine = New System.Windows.Forms.Panel
        Me.ButtonOK = New PureComponents.EntrySet.Controls.Button
        Me.ButtonCancel = New PureComponents.EntrySet.Controls.Button
        CType(Me.RibbonFormOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonFormOptions.SuspendLayout()
        CType(Me.RibbonScrollablePanelOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPanelOptions.SuspendLayout()
        CType(Me.ButtonOK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonFormOptions
        '
        Me.RibbonFormOptions.ClientContainer = Me.RibbonScrollablePanelOptions
        Me.RibbonFormOptions.Controls.Add(Me.RibbonScrollablePanelOptions)
        Me.RibbonFormOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonFormOptions.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Default
        Me.RibbonFormOptions.Location = New System.Drawing.Point(0, 0)
        Me.RibbonFormOptions.Name = "RibbonFormOptions"
        Me.RibbonFormOptions.ShowButtonBar = False
        Me.RibbonFormOptions.ShowMaximizeButton = False
        Me.RibbonFormOptions.ShowMinimizeButton = False
        Me.RibbonFormOptions.ShowResizeHandler = False
        Me.RibbonFormOptions.Size = New System.Drawing.Size(662, 448)
        Me.RibbonFormOptions.TabIndex = 0
        Me.RibbonFormOptions.Text = "JaldaVia - Options"
        '
        'RibbonScrollablePanelOptions
        '
        Me.RibbonScrollablePanelOptions.BackColor = System.Drawing.Color.Transparent
        Me.RibbonScrollablePanelOptions.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Default
        Me.RibbonScrollablePanelOptions.InnerControl = Me.RibbonPanelOptions
        Me.RibbonScrollablePanelOptions.Location = New System.Drawing.Point(1, 28)
        Me.RibbonScrollablePanelOptions.Name = "RibbonScrollablePanelOptions"
        Me.RibbonScrollablePanelOptions.Size = New System.Drawing.Size(659, 417)
        Me.RibbonScrollablePanelOptions.TabIndex = 1
        '
        'RibbonPanelOptions
        '
        Me.RibbonPanelOptions.BackColor = System.Drawing.Color.Transparent
        Me.RibbonPanelOptions.Controls.Add(Me.ListBoxPages)
        Me.RibbonPanelOptions.Controls.Add(Me.PanelOptions)
        Me.RibbonPanelOptions.Controls.Add(Me.PanelLine)
        Me.RibbonPanelOptions.Controls.Add(Me.ButtonOK)
        Me.RibbonPanelOptions.Controls.Add(Me.ButtonCancel)
        Me.RibbonPanelOptions.FormBackground = PureComponents.ActionSet.RibbonUI.RibbonBackground.Default
        Me.RibbonPanelOptions.Location = New System.Drawing.Point(0, 0)
        Me.RibbonPanelOptions.Name = "RibbonPanelOptions"
        Me.RibbonPanelOptions.Size = New System.Drawing.Size(659, 417)
        Me.RibbonPanelOptions.TabIndex = 0
        '
        'ListBoxPages
        '
        Me.ListBoxPages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListBoxPages.IntegralHeight = False
        Me.ListBoxPages.Items.AddRange(New Object() {"General", "Advanced", "Proxy", "Purging"})
        Me.ListBoxPages.Location = New System.Drawing.Point(8, 8)
        Me.ListBoxPages.Name = "ListBoxPages"
        Me.ListBoxPages.Size = New System.Drawing.Size(140, 360)
        Me.ListBoxPages.TabIndex = 0
        '
        'PanelOptions
        '
        Me.PanelOptions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelOptions.Location = New System.Drawing.Point(154, 8)
        Me.PanelOptions.Name = "PanelOptions"
        Me.PanelOptions.Size = New System.Drawing.Size(500, 360)
        Me.PanelOptions.TabIndex = 1
        '
        'PanelLine
        '
        Me.PanelLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelLine.Location = New System.Drawing.Point(8, 374)
        Me.PanelLine.Name = "PanelLine"
        Me.PanelLine.Size = New System.Drawing.Size(646, 1)
        Me.PanelLine.TabIndex = 4
        '
        'ButtonOK
        '
        Me.ButtonOK.Description = Nothing
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonOK.Location = New System.Drawing.Point(498, 383)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        ButtonStyleOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonOK.Style = ButtonStyleOK
        Me.ButtonOK.TabIndex = 2
        Me.ButtonOK.Text = "OK"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Description = Nothing
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ButtonCancel.Location = New System.Drawing.Point(579, 383)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        ButtonStyleCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancel.Style = ButtonStyleCancel
        Me.ButtonCancel.TabIndex = 3
        Me.ButtonCancel.Text = "Cancel"
        '
        'OptionDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 448)
        Me.Controls.Add(Me.RibbonFormOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JaldaVia - Options"
        CType(Me.RibbonFormOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonFormOptions.ResumeLayout(False)
        CType(Me.RibbonScrollablePanelOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPanelOptions.ResumeLayout(False)
        CType(Me.ButtonOK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonCancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonFormOptions As PureComponents.ActionSet.RibbonUI.RibbonForm
    Friend WithEvents RibbonScrollablePanelOptions As PureComponents.ActionSet.RibbonUI.RibbonScrollablePanel
    Friend WithEvents RibbonPanelOptions As PureComponents.ActionSet.RibbonUI.RibbonPanel
    Friend WithEvents ListBoxPages As System.Windows.Forms.ListBox
    Friend WithEvents PanelOptions As System.Windows.Forms.Panel
    Friend WithEvents PanelLine As System.Windows.Forms.Panel
    Friend WithEvents ButtonOK As PureComponents.EntrySet.Controls.Button
    Friend WithEvents ButtonCancel As PureComponents.EntrySet.Controls.Button
End Class
End Namespace
