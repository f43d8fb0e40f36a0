Namespace UI.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AmazonS3DirectoryExplorer
    Inherits JaldaVia.UI.Controls.DirectoryExplorer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'AmazonS3DirectoryExplorer
        '
        Me.Name = "AmazonS3DirectoryExplorer"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
