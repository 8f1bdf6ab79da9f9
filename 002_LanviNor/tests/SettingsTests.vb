Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' Stored settings (mdlDalmevel, CryptoProvider). The test run's own HOME gives Mono an empty
''' registry; each test starts with no values under the add-in's key.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Runs before each test. It clears only the user's values, so the machine-policy test removes
    ''' its own HKLM key.
    ''' </summary>
    Public Sub New()
        Stored.Clear()
    End Sub

    <Fact>
    Public Sub EncryptionReadsBackWhatItWrote()
        Dim crypto As New CryptoProvider()
        ' The UTF-8 pair keeps non-ASCII letters. The ASCII pair stores something other than the
        ' plain text and reads it back.
        Assert.Equal("Zoë Müller", crypto.DecryptStringUTF8(crypto.EncryptStringUTF8("Zoë Müller")))
        Dim stored As String = crypto.EncryptStringASCII("jsmith")
        Assert.NotEqual("jsmith", stored)
        Assert.Equal("jsmith", crypto.DecryptStringASCII(stored))
    End Sub

    <Fact>
    Public Sub EncryptionRefusesEmptyInput()
        Dim crypto As New CryptoProvider()
        ' Blank text and Nothing are both refused with ArgumentException instead of being
        ' encrypted or decrypted.
        Assert.Throws(Of ArgumentException)(Function() crypto.EncryptStringUTF8("  "))
        Assert.Throws(Of ArgumentException)(Function() crypto.DecryptStringASCII(Nothing))
    End Sub

    <Fact>
    Public Sub ServerUrlAddsTheServicePath()
        Assert.Equal("http://portal.example/services/v1_1/DalmevelPortalUserService", GetServerURL("portal.example"))
        Assert.Equal("https://portal.example/base/services/v1_1/DalmevelPortalUserService", GetServerURL("https://portal.example/base"))
        Assert.Equal("http://portal.example/x/DalmevelPortalUserService", GetServerURL("http://portal.example/x/DalmevelPortalUserService"))
    End Sub

    <Fact>
    Public Sub ServerUrlPrefersTheAddressReached()
        ' With no argument the stored address is used, and ServerActual (the address a login
        ' reached) wins over Server; its trailing slash is not doubled.
        Registry.SetValue(KeyName, "Server", "entered.example")
        Assert.Equal("http://entered.example/services/v1_1/DalmevelPortalUserService", GetServerURL())
        Registry.SetValue(KeyName, "ServerActual", "http://reached.example/portal/")
        Assert.Equal("http://reached.example/portal/services/v1_1/DalmevelPortalUserService", GetServerURL())
    End Sub

    <Fact>
    Public Sub OldAccountValuesMoveToTheNewNamesOnce()
        Dim crypto As New CryptoProvider()
        Registry.SetValue(KeyName, "userID", crypto.EncryptStringASCII("jsmith"))
        Registry.SetValue(KeyName, "Password", crypto.EncryptStringASCII("secret"))

        Assert.Equal("jsmith", GetUserID())
        Assert.Equal("secret", GetPassword())

        Assert.Null(Stored.Value("userID"))
        Assert.Null(Stored.Value("Password"))
        Assert.Equal("jsmith", Stored.Decrypted("userName"))
        Assert.Equal("secret", Stored.Decrypted("userPass"))
        Assert.Equal("jsmith", GetUserID())
    End Sub

    ' Mono keeps HKLM under /etc/mono/registry: the test removes the key it writes there.
    <Fact>
    Public Sub MachinePolicyServesWhenTheUserHasNoAccount()
        ' While the user has no account, the machine key's UserName and Server are used.
        ' useSystemUser=1 swaps in the login name, and a stored user account wins over both.
        Dim machineKey As String = "HKEY_LOCAL_MACHINE\" & GetRegistryPath()
        Try
            Registry.SetValue(machineKey, "UserName", "policyuser")
            Registry.SetValue(machineKey, "Server", "policy.example")
            Assert.Equal("policyuser", GetUserID())
            Assert.Equal("policy.example", GetServerAddress())

            Registry.SetValue(machineKey, "useSystemUser", 1)
            Assert.Equal(Environment.UserName, GetUserID())

            Stored.SetAccount("user.example", "jsmith")
            Assert.Equal("jsmith", GetUserID())
            Assert.Equal("user.example", GetServerAddress())
        Finally
            ' False lets the cleanup pass when the key is already gone.
            Registry.LocalMachine.DeleteSubKeyTree(GetRegistryPath(), False)
        End Try
    End Sub

End Class
