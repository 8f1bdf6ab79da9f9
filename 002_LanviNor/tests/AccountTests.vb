Imports System.Configuration.Install
Imports System.Net
Imports Xunit

''' <summary>
''' The account wizard (frmConfiguration with frmAuthFailed), the proxy prompt and setup
''' (DalmevelInstaller), against the portal stand-in.
''' </summary>
Public Class AccountTests

    ''' <summary>
    ''' The constructor runs Stored.Clear, and xUnit builds a new instance for each test, so every
    ''' test starts with no stored settings and the Null checks on values such as preferredRoom and
    ''' userName hold.
    ''' </summary>
    Public Sub New()
        Stored.Clear()
    End Sub

    <Fact>
    Public Sub WizardStoresTheAccountAndTheSchedulingOptions()
        Using portal As New Portal("version=2.3", "scheduledRoom=on", Portal.Account), wizard As New frmConfiguration()
            wizard.Show()
            ' The typed server ends in "/old", but ServerActual is asserted as the full service
            ' path, so the wizard keeps what was typed under Server and the endpoint it reached
            ' under ServerActual.
            wizard.txtServer.Text = portal.Address & "/old"
            wizard.txtUserName.Text = "jsmith"
            wizard.txtPassword.Text = "secret"
            wizard.cmdNext.PerformClick()

            ' With scheduledRoom on, the first Next opens the schedule page instead of closing the
            ' dialog, and the account is already stored by then.
            Assert.True(wizard.tblScheduleSettings.Visible)
            Assert.Equal(portal.Address & "/old", Stored.Value("Server"))
            Assert.Equal(portal.Address & "/services/v1_1/DalmevelPortalUserService", Stored.Value("ServerActual"))
            ' The credentials are read back through Stored.Decrypted, so they are expected in the
            ' store in encrypted form.
            Assert.Equal("jsmith", Stored.Decrypted("userName"))
            Assert.Equal("secret", Stored.Decrypted("userPass"))
            Assert.Equal(1, Stored.Value("hasScheduledRoom"))

            wizard.rbPreferredRoom.Checked = True
            wizard.chkAddPIN.Checked = True
            wizard.cmdNext.PerformClick()
            Assert.Equal(DialogResult.OK, wizard.DialogResult)
            Assert.Equal(1, Stored.Value("preferredRoom"))
            Assert.Equal(1, Stored.Value("addPIN"))
        End Using
    End Sub

    <Fact>
    Public Sub WizardWithoutTheFeatureEndsAfterTheAccount()
        Using portal As New Portal("version=2.3", "scheduledRoom=off", Portal.Account), wizard As New frmConfiguration()
            wizard.Show()
            wizard.txtServer.Text = portal.Address
            wizard.txtUserName.Text = "jsmith"
            wizard.txtPassword.Text = "secret"
            ' The message box answer is set up before the click because the click blocks on that
            ' box. With the feature off, the wizard then closes with OK straight after the account
            ' page.
            Modal.CloseMessageBox()
            wizard.cmdNext.PerformClick()

            Assert.Equal(DialogResult.OK, wizard.DialogResult)
            Assert.Equal(0, Stored.Value("hasScheduledRoom"))
            Assert.Null(Stored.Value("preferredRoom"))
        End Using
    End Sub

    <Fact>
    Public Sub FailedLoginOffersTryAgainAndSkip()
        Using portal As New Portal("version=2.3", Portal.Account), wizard As New frmConfiguration()
            wizard.Show()
            wizard.txtServer.Text = portal.Address
            wizard.txtUserName.Text = "jsmith"
            wizard.txtPassword.Text = "wrong"

            ' Each Modal.Answer is registered before the click that opens frmAuthFailed. Try Again
            ' leaves the wizard visible with the account page editable again.
            Modal.Answer(Of frmAuthFailed)(Sub(box) box.cmdTryAgain.PerformClick())
            wizard.cmdNext.PerformClick()
            Assert.True(wizard.tblAccountSettings.Enabled)
            Assert.True(wizard.Visible)

            ' Skip ends the wizard with Cancel, and no account is stored.
            Modal.Answer(Of frmAuthFailed)(Sub(box) box.cmdSkip.PerformClick())
            wizard.cmdNext.PerformClick()
            Assert.Equal(DialogResult.Cancel, wizard.DialogResult)
            Assert.Null(Stored.Value("userName"))
        End Using
    End Sub

    ' Under Mono a request sent with PreAuthenticate, as the add-in sends each call, is not sent
    ' again with the proxy's credentials after a 407, so the retried call meets the proxy's 407
    ' again and the prompt comes back, filled from the stored account.
    <Fact>
    Public Sub ProxyPromptStoresTheProxyAccountAndRetries()
        Dim direct As IWebProxy = WebRequest.DefaultWebProxy
        Dim prompts As New List(Of String)
        Using portal As New Portal("version=2.3", "proxyUser=proxyuser", "proxyPassword=proxysecret", Portal.Account), calls As New clsDalmevelWebCalls()
            WebRequest.DefaultWebProxy = New WebProxy(portal.Address)
            Try
                ' The first prompt opens with an empty user name. Its handler registers the answer
                ' for the second prompt before pressing OK, because OK starts the retry that opens
                ' that prompt.
                Modal.Answer(Of frmProxyCredentials)(
                    Sub(box)
                        prompts.Add(box.txtUser.Text)
                        box.txtUser.Text = "proxyuser"
                        box.txtPassword.Text = "proxysecret"
                        box.chkSaveCredentials.Checked = True
                        Modal.Answer(Of frmProxyCredentials)(
                            Sub(again)
                                ' The second prompt is expected to be filled with the values just
                                ' entered and a top label beginning with the AuthFailed text, and
                                ' it is cancelled.
                                prompts.Add(again.txtUser.Text & "|" & again.txtPassword.Text & "|" & again.lblTop.Text.StartsWith(Global.LanviNor.My.Resources.AuthFailed))
                                again.cmdCancel.PerformClick()
                            End Sub)
                        box.cmdOK.PerformClick()
                    End Sub)
                Assert.False(calls.LogIn("jsmith", "secret", "http://portal:" & portal.Port))
            Finally
                ' Restoring the proxy in Finally keeps later tests from being routed through the
                ' portal.
                WebRequest.DefaultWebProxy = direct
            End Try
            ' Cancelling the second prompt makes LogIn return False with ProxyInfoMissing as its
            ' error.
            Assert.Equal(Global.LanviNor.My.Resources.ProxyInfoMissing, calls.LastError)
            Assert.Equal({"", "proxyuser|proxysecret|True"}, prompts)
            ' Two POSTs reach the proxy: the first call and the retry after OK.
            Assert.Equal(2, portal.Requests.Where(Function(line) line.StartsWith("POST http://portal:")).Count())
            ' With save checked, the password is stored but not as plain text, and
            ' GetProxyPassword recovers it.
            Assert.NotEqual("proxysecret", Stored.Value("proxyPassword"))
            Assert.Equal("proxysecret", GetProxyPassword())
        End Using
    End Sub

    <Fact>
    Public Sub InstallShowsTheWizardUnlessInstalledBefore()
        Dim shown As Integer = 0
        Modal.Answer(Of frmConfiguration)(Sub(wizard)
                                               shown += 1
                                               wizard.cmdCancel.PerformClick()
                                           End Sub)
        Using installer As New DalmevelInstaller()
            installer.Context = New InstallContext()
            ' prevInstalled "1" makes Install skip the wizard. The next Install, on a fresh
            ' context without that parameter, shows it once, and the registered answer cancels it.
            installer.Context.Parameters("prevInstalled") = "1"
            installer.Install(New Hashtable())
            Assert.Equal(0, shown)

            installer.Context = New InstallContext()
            installer.Install(New Hashtable())
            Assert.Equal(1, shown)
        End Using
    End Sub

    <Fact>
    Public Sub UninstallDeletesTheSettingsUnlessUpgrading()
        Stored.SetAccount("portal.example")
        Using installer As New DalmevelInstaller()
            installer.Context = New InstallContext()
            ' With an upgradingCode, Uninstall keeps the settings. Without one, it deletes the
            ' registry key at GetRegistryPath, so OpenSubKey returns Nothing.
            installer.Context.Parameters("upgradingCode") = "{1}"
            installer.Uninstall(Nothing)
            Assert.Equal("portal.example", Stored.Value("Server"))

            installer.Context = New InstallContext()
            installer.Uninstall(Nothing)
            Assert.Null(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(GetRegistryPath()))
        End Using
    End Sub

End Class
