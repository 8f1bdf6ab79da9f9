Imports Microsoft.Win32
Public Class frmConfiguration

    Private Sub frmConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Fix the text on controls
        FixFormLabelTexts(Me)
        'Set the proper Product title in the header
        Me.Text = My.Resources.InstallingProduct.Replace("{ProductTitle}", ProductTitle).Replace("{ProductVersion}", Me.ProductVersion)
        cmdBack.Enabled = False
        tblScheduleSettings.Visible = False
        lblTitle.Text = "Setting Up User Account Info"

        'Read from the registry settings for backward compatibility
        txtUserName.Text = GetUserID()
        txtPassword.Text = GetPassword()
        txtServer.Text = GetServerAddress()


        'Get schedule settings from the registry
        Try
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                ' A missing value reads as 0, so a first run starts on the new-room option.
                ' Checking rbPreferredRoom fires its CheckedChanged handler, which disables
                ' chkAddPIN.
                rbScheduledRoom.Checked = Convert.ToInt32(regKey.GetValue("preferredRoom", 0)) = 0
                rbPreferredRoom.Checked = Convert.ToInt32(regKey.GetValue("preferredRoom", 0)) <> 0
                ' Only a stored 1 counts as checked. A non-numeric value throws and the empty
                ' Catch leaves the designer defaults.
                chkAddPIN.Checked = Convert.ToInt32(regKey.GetValue("addPIN", 0)) = 1
            End Using
        Catch
        End Try
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' The wizard has two pages, and which one is showing decides the step: account details
        ' first, scheduling options second.
        If tblAccountSettings.Visible Then
            'Till we know that the user account is valid, disable UI controsl from the user
            Me.Cursor = Cursors.WaitCursor
            ' The login call blocks, so the page and buttons are disabled to stop a second click,
            ' and Update repaints them before the wait.
            tblAccountSettings.Enabled = False
            tblFooter.Enabled = False
            Me.Update()

            'With user account details, determine the user's scheduled room feature
            Using vdyoWebCalls As New clsDalmevelWebCalls
                Dim actualServerAddress As String
                'Input the adderss as we get from user to vdyoWebCalls to see if auto redirection is in place. 
                actualServerAddress = txtServer.Text.Trim()
                'Try to log in
                If Not vdyoWebCalls.LogIn(txtUserName.Text.Trim(), txtPassword.Text.Trim(), actualServerAddress) Then
                    Dim frmAuthFailed As New frmAuthFailed
                    ' Retry returns to the account page with the fields unlocked. Any other answer
                    ' cancels the whole wizard.
                    If frmAuthFailed.ShowDialog(Me) = Windows.Forms.DialogResult.Retry Then
                        frmAuthFailed.Dispose()
                        Me.Cursor = Cursors.Arrow
                        tblAccountSettings.Enabled = True
                        tblFooter.Enabled = True
                        Return
                    Else
                        frmAuthFailed.Dispose()
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                        Me.Close()
                        Return
                    End If
                End If

                'Give a new user preference for scheduled room. Probabaly the first time he/she logs in!
                Dim userHasScheduledRoom As Boolean = vdyoWebCalls.HasScheduledRoomFeature(txtUserName.Text.Trim(), txtPassword.Text.Trim(), actualServerAddress)


                'Save user account settings
                'Set the scheduled room permission
                Using regKey As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                    'Save the server name and port to the registry
                    regKey.SetValue("Server", txtServer.Text.Trim())
                    'Save the actual receiving server address. Important for users who want to save themselves from auto-redirection with dalmevel portal management. 
                    regKey.SetValue("ServerActual", actualServerAddress)

                    'Encrypt username and password and store in the registry
                    Dim cryptoProvider As New CryptoProvider()
                    ' A blank entry is stored as a plain empty string rather than encrypted.
                    If txtUserName.Text.Trim() <> "" Then
                        regKey.SetValue("userName", cryptoProvider.EncryptStringUTF8(txtUserName.Text.Trim()))
                    Else
                        regKey.SetValue("userName", "")
                    End If

                    If txtPassword.Text.Trim() <> "" Then
                        regKey.SetValue("userPass", cryptoProvider.EncryptStringUTF8(txtPassword.Text.Trim()))
                    Else
                        regKey.SetValue("userPass", "")
                    End If

                    ' A Boolean written as DWord is stored as 1 or 0, which is what the Load
                    ' handler compares against.
                    regKey.SetValue("hasScheduledRoom", userHasScheduledRoom, Microsoft.Win32.RegistryValueKind.DWord)

                End Using


                'Finished
                Me.Cursor = Cursors.Arrow
                ' The footer must be enabled again, because Finish on the next page lives in it.
                tblAccountSettings.Enabled = True
                tblFooter.Enabled = True
                Me.Update()

                'Check if user selected a server with scheduled room option
                If userHasScheduledRoom Then
                    'Now ask the user about the scheduling options
                    Me.SuspendLayout()
                    tblAccountSettings.Visible = False
                    tblScheduleSettings.Visible = True
                    lblTitle.Text = "Setting Up Scheduling Options"
                    cmdBack.Enabled = True
                    ' The next click takes the Else branch and saves the scheduling options.
                    cmdNext.Text = "Finish"


                    Me.ResumeLayout()
                Else
                    'User's server has no scheduled room feature
                    cmdNext.Text = "Finish"
                    Me.Update()
                    MsgBox(My.Resources.ProductConfigured.Replace("{ProductTitle}", ProductTitle), MsgBoxStyle.Information, ProductTitle)
                    ' Without the scheduled-room feature, preferredRoom and addPIN are never
                    ' written.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            End Using
        Else
            'Write the scheduling options to the registry
            Using regKey As Microsoft.Win32.RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                regKey.SetValue("preferredRoom", rbPreferredRoom.Checked, Microsoft.Win32.RegistryValueKind.DWord)
                regKey.SetValue("addPIN", chkAddPIN.Checked, Microsoft.Win32.RegistryValueKind.DWord)
            End Using

            'All done
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Me.SuspendLayout()
        tblScheduleSettings.Visible = False
        tblAccountSettings.Visible = True
        lblTitle.Text = "Setting Up User Account Info"
        ' Focus moves off Back before it is disabled, so the keyboard focus stays on an enabled
        ' control.
        cmdNext.Focus()
        cmdBack.Enabled = False
        cmdNext.Text = "Next >"
        Me.ResumeLayout()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub rbPreferredRoom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPreferredRoom.CheckedChanged
        ' The checkbox is still saved while disabled.
        chkAddPIN.Enabled = Not (rbPreferredRoom.Checked)
    End Sub
End Class
