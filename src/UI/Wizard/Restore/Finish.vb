' Fills the restore wizard's final page with a summary text when the page loads.
Namespace UI.Wizard.Restore
Public Class Finish

    Private Sub Finish_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The summary is one fixed literal joined by vbCrLf breaks: a status line, restored and
        ' skipped counts, elapsed time, a blank line, then four file paths, one per line; nothing
        ' here reads values from earlier wizard steps.
        EditBox1.Text = "Files were successfully restored to" & vbCrLf & _
                        "original location" & vbCrLf & _
                        "Restored files count: 0" & vbCrLf & _
                        "Elapsed time: 00:00:00" & vbCrLf & _
                        "Existing files skip count: 4" & vbCrLf & vbCrLf & _
                        "C:\Documents and Settings\All Users\Documents\My Pictures\Sample Pictures\Blue hills.jpg" & vbCrLf & _
                        "C:\Documents and Settings\All Users\Documents\My Pictures\Sample Pictures\Sunset.jpg" & vbCrLf & _
                        "C:\Documents and Settings\All Users\Documents\My Pictures\Sample Pictures\Water lilies.jpg" & vbCrLf & _
                        "C:\Documents and Settings\All Users\Documents\My Pictures\Sample Pictures\Winter.jpg"

    End Sub
End Class
End Namespace
