Public Class frmProxyCredentials
    Private Sub frmProxyCredentials_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Localize
        FixFormLabelTexts(Me)

        'Set form caption
        Me.Text = ProductTitle

        'Set proxy credentials in the textboxes
        txtUser.Text = GetProxyUserID()
        txtPassword.Text = GetProxyPassword()

        ' CreateSubKey opens the key or creates it, so it is never Nothing here. A missing
        ' saveCredentials value comes back as Nothing and leaves the box unchecked.
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(GetRegistryPath)

            'Get the values from the registry
            chkSaveCredentials.Checked = key.GetValue("saveCredentials")

        End Using

        'Are we here because user auth has failed?
        If (Not String.IsNullOrEmpty(txtUser.Text)) Then

            lblTop.Text = My.Resources.AuthFailed & vbCrLf & lblTop.Text

        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Addtrace("Applying changes...")

        Dim objCrypto As New CryptoProvider

        'Open the Dalmevel regkey
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(GetRegistryPath)

        'Write proxy credentials to registry
        If chkSaveCredentials.Checked = True Then

            ' When the box is unchecked, the stored user name and password are left as they were
            ' and only the flag is rewritten. Blank input is stored as an empty string, not
            ' encrypted.
            If txtUser.Text.Trim <> "" Then

                key.SetValue("proxyUserID", objCrypto.EncryptStringUTF8(txtUser.Text.Trim))

            Else

                key.SetValue("proxyUserID", "")

            End If

            If txtPassword.Text.Trim <> "" Then

                key.SetValue("proxyPassword", objCrypto.EncryptStringUTF8(txtPassword.Text.Trim))

            Else

                key.SetValue("proxyPassword", "")

            End If

        End If

        'Write saveCredentials to registry
        key.SetValue("saveCredentials", chkSaveCredentials.Checked)
        key.Close()

        'Close the form

        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
