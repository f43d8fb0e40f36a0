Namespace UI.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScrollablePanel
    Inherits System.Windows.Forms.FlowLayoutPanel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ScrollablePanel
        '
        Me.AutoScroll = True
        Me.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.WrapContents = False
        Me.Name = "ScrollablePanel"
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
