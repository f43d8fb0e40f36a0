' On load, fills a text box with a fixed restore summary built entirely from literal strings.
Imports PureComponents.EntrySet.Controls

Namespace UI.Wizard.Restore
Public Class Summary

    Private Sub Summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sections are joined with vbNewLine, and the doubled vbNewLine leaves one blank line
        ' before the destination section.
        EditBox1.Text = "Bucket name: branedor" & vbNewLine & _
            "Backup prefix: BRANEDOR" & vbNewLine & _
            "Restore Type: Latest version" & vbNewLine & _
            "Files to restore:" & vbNewLine & _
            "         Blue(hills.jpg)" & vbNewLine & vbNewLine & _
            "Destination folder:" & vbNewLine & _
            "         restore files to original location"
    End Sub

End Class
End Namespace
