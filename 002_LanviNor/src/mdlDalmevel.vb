''' <summary>
''' Reads the add-in's connection settings and credentials from the registry, and also provides a
''' file-based trace log and a helper for form text rendering. Per-user values under HKCU take
''' precedence, and several getters fall back to machine-wide values under HKLM. Credentials pass
''' through CryptoProvider, and the user name and password getters convert older ASCII-encrypted
''' values to UTF-8-encrypted ones on first read. GetServerURL builds the web service endpoint from
''' the server getters and sends its failures to Addtrace. Most getters swallow exceptions and
''' return an empty string.
''' </summary>
Module mdlDalmevel

    Public Const ProductName As String = "DalmevelConferencing"
    Public Const ProductTitle As String = "Dalmevel Extension for Microsoft Outlook"
    Public Const CompanyName As String = "Dalmevel"
    Public Const CompanyURL As String = "http://www.conferencing-vendor.example/"
    Public Const ProductVersion As String = "2.4.4.0015"
    Public Const CopyrightText As String = "Copyright © Dalmevel Inc. 2008-2016"

    Public eulaChecked As Boolean = False

    ''' <summary>
    ''' Relative path "Software\DalmevelConferencing", opened under both HKCU and HKLM, so per-user
    ''' and machine settings share one layout.
    ''' </summary>
    Public Function GetRegistryPath() As String
        Return IO.Path.Combine("Software", ProductName)
    End Function

    ''' <summary>
    ''' Resolves the user name in this order: the legacy HKCU "userID" value, then HKCU "userName",
    ''' then HKLM policy ("useSystemUser", then "UserName"). Any failure, including a missing HKLM
    ''' key (OpenSubKey returns Nothing), yields an empty string.
    ''' </summary>
    Public Function GetUserID() As String
        Try
            ' CreateSubKey opens the key or creates it, so the HKCU read never meets a missing
            ' key.
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                Dim cp As New CryptoProvider()

                ' For compatibility
                Dim userID As String = regKey.GetValue("userID", String.Empty).ToString()
                If Not String.IsNullOrEmpty(userID) Then
                    ' A legacy value is decrypted as ASCII, stored again under "userName" with
                    ' UTF-8 encryption, and then deleted, so later calls take the "userName"
                    ' branch.
                    userID = cp.DecryptStringASCII(userID)

                    ' Save as userName
                    regKey.SetValue("userName", cp.EncryptStringUTF8(userID))

                    regKey.DeleteValue("userID")

                    Return userID
                End If

                ' Encrypted using HKCU
                Dim userName As String = regKey.GetValue("userName", String.Empty).ToString()
                If Not String.IsNullOrEmpty(userName) Then
                    Return cp.DecryptStringUTF8(userName)
                End If
            End Using

            Using localMachineKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(GetRegistryPath(), False)

                ' A nonzero "useSystemUser" overrides any "UserName" policy value and returns the
                ' Windows logon name instead.
                If CInt(localMachineKey.GetValue("useSystemUser", 0)) <> 0 Then
                    'This equals to System.Environment.GetEnvironmentVariable("userName") but userName is case senstivie in SDK
                    Return Environment.UserName
                End If

                ' Machine policy: could be encrypted (if coming from Adm) or plain (if from reg file)
                Dim userName As String = localMachineKey.GetValue("UserName", String.Empty).ToString()
                If Not String.IsNullOrEmpty(userName) Then
                    ' The machine value is returned exactly as stored, without decryption.
                    Return userName
                End If

            End Using

        Catch
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' Uses the same lookup and one-time conversion as GetUserID, moving "Password" to "userPass",
    ''' but has no machine-wide fallback.
    ''' </summary>
    Public Function GetPassword() As String
        Try
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                Dim cp As New CryptoProvider()

                ' For compatibility
                Dim password As String = regKey.GetValue("Password", String.Empty).ToString()
                If Not String.IsNullOrEmpty(password) Then
                    password = cp.DecryptStringASCII(password)

                    ' Save as userPass
                    regKey.SetValue("userPass", cp.EncryptStringUTF8(password))

                    regKey.DeleteValue("Password")

                    Return password
                End If

                ' Encrypted using HKCU
                Dim userPass As String = regKey.GetValue("userPass", String.Empty).ToString()
                If Not String.IsNullOrEmpty(userPass) Then
                    Return cp.DecryptStringUTF8(userPass)
                End If

            End Using
        Catch
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' A non-empty per-user "Server" wins; otherwise the HKLM "Server" value is returned, and that
    ''' value may itself be empty.
    ''' </summary>
    Public Function GetServerAddress() As String
        Try
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                Dim serverAddress As String = regKey.GetValue("Server", "").ToString()
                If Not String.IsNullOrEmpty(serverAddress) Then
                    Return serverAddress
                End If
            End Using

            Using localMachineKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(GetRegistryPath(), False)
                Return localMachineKey.GetValue("Server", "").ToString()
            End Using

        Catch
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' Reads only HKCU and has no exception handling, so registry errors reach the caller.
    ''' </summary>
    Public Function GetServerActualAddress() As String
        Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            Return regKey.GetValue("ServerActual", "").ToString()
        End Using

    End Function

    ''' <summary>
    ''' Passing Nothing looks up "ServerActual" first and then "Server"; passing an empty string
    ''' skips that lookup.
    ''' </summary>
    Public Function GetServerURL(Optional ByVal serverAddress As String = Nothing) As String
        Try
            If serverAddress Is Nothing Then
                serverAddress = GetServerActualAddress()
                If String.IsNullOrEmpty(serverAddress) Then
                    serverAddress = GetServerAddress()
                End If
            End If

            ' An address UriBuilder cannot parse throws here, is logged below, and produces an
            ' empty result.
            Dim uri As New UriBuilder(serverAddress)
            If Not String.IsNullOrEmpty(uri.Path) Then
                If Not uri.Path.EndsWith("/") AndAlso uri.ToString().EndsWith("DalmevelPortalUserService", StringComparison.OrdinalIgnoreCase) Then
                    GoTo Return_uri
                End If
            End If

            If Not uri.Path.EndsWith("/") Then
                uri.Path &= "/"
            End If

            uri.Path &= "services/v1_1/DalmevelPortalUserService"

Return_uri:
            Return uri.Uri.ToString()

        Catch ex As Exception
            Addtrace("Exception in GetServerURL - " & ex.ToString())
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' Proxy credentials come only from HKCU and are always decrypted as UTF-8; there is no legacy
    ''' conversion.
    ''' </summary>
    Public Function GetProxyUserID() As String
        Try
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                Dim userID As String = regKey.GetValue("proxyUserID", String.Empty).ToString()
                If Not String.IsNullOrEmpty(userID) Then
                    Dim cp As New CryptoProvider()
                    Return cp.DecryptStringUTF8(userID)
                End If
            End Using

        Catch
        End Try

        Return String.Empty
    End Function

    Public Function GetProxyPassword() As String
        Try
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                Dim pass As String = regKey.GetValue("proxyPassword", String.Empty).ToString()
                If Not String.IsNullOrEmpty(pass) Then
                    Dim cp As New CryptoProvider()
                    Return cp.DecryptStringUTF8(pass)
                End If
            End Using

        Catch
        End Try

        Return String.Empty
    End Function

    ''' <summary>
    ''' Tracing is on only when the HKCU "Trace" value exists and is not "0".
    ''' </summary>
    Public Sub Addtrace(ByVal str As String)

        Try
            Using regkey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                Dim trace As String = CStr(regkey.GetValue("Trace", ""))
                ' A missing value is created as "0", yet this call still writes its line; later
                ' calls then stop at the check below.
                If String.IsNullOrEmpty(trace) Then
                    regkey.SetValue("Trace", "0")
                Else
                    If trace.Trim() = "0" Then
                        Exit Sub
                    End If
                End If
            End Using

            Dim dirName As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ProductName)
            If Not My.Computer.FileSystem.DirectoryExists(dirName) Then
                My.Computer.FileSystem.CreateDirectory(dirName)
            End If

            ' Appends one line per call to %AppData%\DalmevelConferencing\DalmevelConferencing.txt,
            ' prefixed with the local time.
            IO.File.AppendAllText(IO.Path.Combine(dirName, "DalmevelConferencing.txt"), CStr(Now) & " :- " & str & vbCrLf)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Recursively turns off compatible (GDI+) text rendering on every Label and ButtonBase in the
    ''' control tree, so they draw text through GDI.
    ''' </summary>
    Public Sub FixFormLabelTexts(ByVal ctrl As Windows.Forms.Control)
        Dim c As Windows.Forms.Control
        Try
            ' An error anywhere in the walk is swallowed, so controls after the failing one keep
            ' their setting.
            For Each c In ctrl.Controls
                If TypeOf c Is Windows.Forms.Label Then
                    CType(c, Windows.Forms.Label).UseCompatibleTextRendering = False
                ElseIf TypeOf c Is Windows.Forms.ButtonBase Then
                    CType(c, Windows.Forms.ButtonBase).UseCompatibleTextRendering = False
                End If

                ' Recursion reaches controls inside nested containers such as panels and group
                ' boxes.
                If c.HasChildren Then
                    FixFormLabelTexts(c)
                End If
            Next
        Catch
        End Try
    End Sub

End Module
