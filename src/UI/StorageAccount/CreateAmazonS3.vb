' Dialog for entering Amazon S3 account details: on load it fills the prefix list with the
' computer name, and OK copies every field into My.Settings and saves them before closing.
Imports JaldaVia.UI.Base
Imports JaldaVia.UI.Base.Common

Namespace UI.StorageAccount
Public Class CreateAmazonS3

    Private Sub CreateAmazonS3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = TitleCreateAmazonS3Dialog
        RibbonFormCreate.Text = TitleCreateAmazonS3Dialog


        PictureBoxLogo.Image = My.Resources.amazon_s3_icon48
        ' Selecting index 0 picks the computer name only if the prefix list held no items before
        ' this Add.
        ComboBoxPrefix.Items.Add(My.Computer.Name)
        ComboBoxPrefix.SelectedIndex = 0
        ' The bucket list needs at least one item here, or setting index 0 throws.
        ComboBoxBucket.SelectedIndex = 0

    End Sub
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Closes without writing anything to My.Settings.
        Close()

    End Sub

    ''' <summary>
    ''' Saves the account as typed, and the SSL choice, in My.Settings.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        My.Settings.S3DisplayName = EditBoxDisplayName.Text
        My.Settings.S3AccessKey = EditBoxAccessKey.Text
        My.Settings.S3SecretKey = EditBoxSecretKey.Text
        My.Settings.S3Bucket = ComboBoxBucket.Text
        My.Settings.S3Prefix = ComboBoxPrefix.Text
        My.Settings.S3UseSsl = CheckBoxSSL.Checked
        ' Without Save, the assigned values are not persisted past this session.
        My.Settings.Save()
        Close()
    End Sub

    Private Sub ButtonCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCreate.Click
        LaunchAmazonS3Website()
    End Sub

    Private Sub ComboBoxBucket_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxBucket.Enter
        ' Entering while the first item is selected clears the text so a bucket name can be typed.
        If ComboBoxBucket.SelectedIndex = 0 Then
            ComboBoxBucket.Text = ""
        End If

    End Sub
End Class
End Namespace
