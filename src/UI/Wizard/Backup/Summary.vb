' When the form loads, its edit box is filled with a fixed, multi-line summary of a backup job's
' settings, one setting per line.
Namespace UI.Wizard.Backup
Public Class Summary

    ''' <summary>
    ''' Load fires once, before the form is first shown, so the summary is in place when it appears.
    ''' </summary>
    Private Sub Summary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' vbCrLf pairs separate the lines. A doubled pair leaves a blank line before the sources,
        ' and eight leading spaces indent each value under its heading.
        EditBox1.Text = "Job name: Backup job 3/26/2011 6:00 pm" + vbCrLf + _
                        "Bucket name: jsmith" + vbCrLf + _
                        "Backup prefix: JSMITH" + vbCrLf + vbCrLf + _
                        "Backup sources:" + vbCrLf + _
                        "        C:\Documents and Settings\All Users\Documents\My Pictures\Sample Pictures\Blue hills.jpg" + vbCrLf + _
                        "File filter:" + vbCrLf + _
                        "        Backup all files, except system and hidden files" + vbCrLf + _
                        "Compression options:" + vbCrLf + _
                        "        Do not compress files" + vbCrLf + _
                        "Purge options:" + vbCrLf + _
                        "        Do not delete files" + vbCrLf + _
                        "Backup is not scheduled" + vbCrLf + _
                        "Notification options:" + vbCrLf + _
                        "        Do not send notification"
    End Sub

End Class
End Namespace
