Namespace UI.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DirectoryExplorer
    Inherits System.Windows.Forms.UserControl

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
        Me.SplitContainerExplorer = New System.Windows.Forms.SplitContainer
        Me.TreeViewDirectories = New System.Windows.Forms.TreeView
        Me.ListViewFiles = New System.Windows.Forms.ListView
        Me.ColumnHeaderName = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeaderSize = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeaderModified = New System.Windows.Forms.ColumnHeader
        Me.LabelError = New System.Windows.Forms.Label
        Me.SplitContainerExplorer.Panel1.SuspendLayout()
        Me.SplitContainerExplorer.Panel2.SuspendLayout()
        Me.SplitContainerExplorer.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerExplorer
        '
        Me.SplitContainerExplorer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerExplorer.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerExplorer.Name = "SplitContainerExplorer"
        Me.SplitContainerExplorer.Panel1.Controls.Add(Me.TreeViewDirectories)
        Me.SplitContainerExplorer.Panel2.Controls.Add(Me.ListViewFiles)
        Me.SplitContainerExplorer.Size = New System.Drawing.Size(450, 319)
        Me.SplitContainerExplorer.SplitterDistance = 180
        Me.SplitContainerExplorer.TabIndex = 0
        '
        'TreeViewDirectories
        '
        Me.TreeViewDirectories.CheckBoxes = True
        Me.TreeViewDirectories.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewDirectories.HideSelection = False
        Me.TreeViewDirectories.Name = "TreeViewDirectories"
        Me.TreeViewDirectories.TabIndex = 0
        '
        'ListViewFiles
        '
        Me.ListViewFiles.CheckBoxes = True
        Me.ListViewFiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderName, Me.ColumnHeaderSize, Me.ColumnHeaderModified})
        Me.ListViewFiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewFiles.Name = "ListViewFiles"
        Me.ListViewFiles.TabIndex = 0
        Me.ListViewFiles.UseCompatibleStateImageBehavior = False
        Me.ListViewFiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderName
        '
        Me.ColumnHeaderName.Text = "Name"
        Me.ColumnHeaderName.Width = 130
        '
        'ColumnHeaderSize
        '
        Me.ColumnHeaderSize.Text = "Size"
        Me.ColumnHeaderSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ColumnHeaderModified
        '
        Me.ColumnHeaderModified.Text = "Modified"
        Me.ColumnHeaderModified.Width = 110
        '
        'LabelError
        '
        Me.LabelError.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelError.Name = "LabelError"
        Me.LabelError.TabIndex = 1
        Me.LabelError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelError.Visible = False
        '
        'DirectoryExplorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerExplorer)
        Me.Controls.Add(Me.LabelError)
        Me.Name = "DirectoryExplorer"
        Me.Size = New System.Drawing.Size(450, 319)
        Me.SplitContainerExplorer.Panel1.ResumeLayout(False)
        Me.SplitContainerExplorer.Panel2.ResumeLayout(False)
        Me.SplitContainerExplorer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerExplorer As System.Windows.Forms.SplitContainer
    Friend WithEvents TreeViewDirectories As System.Windows.Forms.TreeView
    Friend WithEvents ListViewFiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderModified As System.Windows.Forms.ColumnHeader
    Friend WithEvents LabelError As System.Windows.Forms.Label

End Class
End Namespace
