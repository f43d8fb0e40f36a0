' Proxy options panel that enables each group of inputs only while its option is on: address and
' port follow the manual-proxy choice, credentials follow the authentication box.
Imports JaldaVia.UI.Base

Namespace UI.Options

    Public Class Proxy
        Inherits BaseUserControl

        Private Sub RadioButtonManualProxy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonManualProxy.CheckedChanged
            ' CheckedChanged fires on both check and uncheck, so the fields switch each time.
            EditBoxProxyAddress.Enabled = RadioButtonManualProxy.Checked
            SpinEditBoxPort.Enabled = RadioButtonManualProxy.Checked
        End Sub

        Private Sub CheckBoxAuthentication_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAuthentication.CheckedChanged
            EditBoxDomain.Enabled = CheckBoxAuthentication.Checked
            EditBoxUser.Enabled = CheckBoxAuthentication.Checked
            EditBoxPassword.Enabled = CheckBoxAuthentication.Checked
        End Sub

    End Class

End Namespace
