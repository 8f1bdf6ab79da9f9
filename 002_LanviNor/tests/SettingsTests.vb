Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' Stored settings (mdlDalmevel, CryptoProvider). The test run's own HOME gives Mono an empty
''' registry; each test starts with no values under the add-in's key.
''' </summary>
Public Class SettingsTests

    ' Mono's registry lets go of a key that is open twice as soon as one of the two closes, so
    ' each step opens and closes the key itself.
    Private ReadOnly HKCU As String = "HKEY_CURRENT_USER\" & GetRegistryPath()

    Public Sub New()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            For Each name As String In key.GetValueNames()
                key.DeleteValue(name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EncryptionReadsBackWhatItWrote()
        Dim crypto As New CryptoProvider()
        Assert.Equal("Zoë Müller", crypto.DecryptStringUTF8(crypto.EncryptStringUTF8("Zoë Müller")))
        Dim stored As String = crypto.EncryptStringASCII("jsmith")
        Assert.NotEqual("jsmith", stored)
        Assert.Equal("jsmith", crypto.DecryptStringASCII(stored))
    End Sub

    <Fact>
    Public Sub EncryptionRefusesEmptyInput()
        Dim crypto As New CryptoProvider()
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
        Registry.SetValue(HKCU, "Server", "entered.example")
        Assert.Equal("http://entered.example/services/v1_1/DalmevelPortalUserService", GetServerURL())
        Registry.SetValue(HKCU, "ServerActual", "http://reached.example/portal/")
        Assert.Equal("http://reached.example/portal/services/v1_1/DalmevelPortalUserService", GetServerURL())
    End Sub

    <Fact>
    Public Sub OldAccountValuesMoveToTheNewNamesOnce()
        Dim crypto As New CryptoProvider()
        Registry.SetValue(HKCU, "userID", crypto.EncryptStringASCII("jsmith"))
        Registry.SetValue(HKCU, "Password", crypto.EncryptStringASCII("secret"))

        Assert.Equal("jsmith", GetUserID())
        Assert.Equal("secret", GetPassword())

        Assert.Null(Registry.GetValue(HKCU, "userID", Nothing))
        Assert.Null(Registry.GetValue(HKCU, "Password", Nothing))
        Assert.Equal("jsmith", crypto.DecryptStringUTF8(CStr(Registry.GetValue(HKCU, "userName", Nothing))))
        Assert.Equal("secret", crypto.DecryptStringUTF8(CStr(Registry.GetValue(HKCU, "userPass", Nothing))))
        Assert.Equal("jsmith", GetUserID())
    End Sub

End Class
