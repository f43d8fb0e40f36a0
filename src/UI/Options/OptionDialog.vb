Namespace UI.Options
''' <summary>
''' The options dialog: the chosen page, General, Advanced, Proxy or Purging, fills the page panel.
''' Each page is made once and kept while the dialog lives, so its entries survive switching pages.
''' The pages keep their values nowhere else, so OK and Cancel both close the dialog.
''' </summary>
Public Class OptionDialog

    Private ReadOnly pages As New Dictionary(Of String, Control)

    Private Sub OptionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBoxPages.SelectedIndex = 0
    End Sub

    Private Sub ListBoxPages_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPages.SelectedIndexChanged
        Dim name As String = CStr(ListBoxPages.SelectedItem)
        Dim page As Control = Nothing
        If Not pages.TryGetValue(name, page) Then
            Select Case name
                Case "General"
                    page = New General
                Case "Advanced"
                    page = New Advanced
                Case "Proxy"
                    page = New Proxy
                Case "Purging"
                    page = New Purging
            End Select
            page.Dock = DockStyle.Fill
            pages.Add(name, page)
        End If
        PanelOptions.Controls.Clear()
        PanelOptions.Controls.Add(page)
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Close()
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

End Class
End Namespace
