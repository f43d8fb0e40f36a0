' Ties each purge input's enabled state to its check box and selects the purge combo box's first
' entry on load.
Imports PureComponents.EntrySet
Imports PureComponents.EntrySet.Controls
Imports JaldaVia.UI.Base
Imports JaldaVia.ShellIcons

Namespace UI.Options

    Public Class Purging

        Private Sub CheckBoxPurge_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPurge.CheckedChanged
            ' The spin box and combo box share one check box, so both switch on and off together.
            SpinEditBoxPurge.Enabled = CheckBoxPurge.Checked
            ComboBoxPurge.Enabled = CheckBoxPurge.Checked

        End Sub

        Private Sub CheckBoxRecords_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxRecords.CheckedChanged
            SpinEditBoxRecords.Enabled = CheckBoxRecords.Checked

        End Sub

        Private Sub Purging_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            ' Starts the combo box with its first entry chosen instead of blank.
            ComboBoxPurge.SelectedIndex = 0

        End Sub
    End Class

End Namespace
