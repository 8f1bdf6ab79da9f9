Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32
Imports Xunit

' The tests share Mono's registry (under the test run's own HOME) and the X display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The portal stand-in, started on a free loopback port with the given data lines; Requests
''' holds what it printed of each request.
''' </summary>
Public NotInheritable Class Portal
    Implements IDisposable

    Public Const Account As String = "account=jsmith|secret|101|5001|John's room|http://127.0.0.1/join/jsmith|1234"

    Public ReadOnly Port As Integer
    Public ReadOnly Address As String
    Public ReadOnly Requests As New List(Of String)
    Private ReadOnly server As Process

    Public Sub New(ByVal ParamArray data As String())
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Address = "http://127.0.0.1:" & Port
        Dim dataFile As String = Path.GetTempFileName()
        File.WriteAllLines(dataFile, data)

        Dim listening As New Threading.ManualResetEvent(False)
        server = New Process()
        server.StartInfo = New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}""", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PortalServer.exe"), Port, dataFile)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        AddHandler server.OutputDataReceived, Sub(sender, e)
                                                  SyncLock Requests
                                                      Requests.Add(e.Data)
                                                  End SyncLock
                                                  listening.Set()
                                              End Sub
        server.Start()
        server.BeginOutputReadLine()
        Assert.True(listening.WaitOne(30000), "the portal stand-in did not start")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
    End Sub
End Class

''' <summary>The add-in's settings under HKCU, opened and closed at each step.</summary>
Public Module Stored

    ' Mono's registry lets go of a key that is open twice as soon as one of the two closes.
    Public ReadOnly KeyName As String = "HKEY_CURRENT_USER\" & GetRegistryPath()

    Public Sub Clear()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            For Each name As String In key.GetValueNames()
                key.DeleteValue(name)
            Next
        End Using
    End Sub

    Public Function Value(ByVal name As String) As Object
        Return Registry.GetValue(KeyName, name, Nothing)
    End Function

    Public Function Decrypted(ByVal name As String) As String
        Return New CryptoProvider().DecryptStringUTF8(CStr(Value(name)))
    End Function

    ''' <summary>Stores an account as the account wizard does.</summary>
    Public Sub SetAccount(ByVal server As String, Optional ByVal user As String = "jsmith", Optional ByVal password As String = "secret")
        Dim crypto As New CryptoProvider()
        Registry.SetValue(KeyName, "Server", server)
        Registry.SetValue(KeyName, "userName", crypto.EncryptStringUTF8(user))
        Registry.SetValue(KeyName, "userPass", crypto.EncryptStringUTF8(password))
    End Sub

End Module

''' <summary>
''' Answers a modal window that the code under test opens: a background thread waits for the first
''' open form of type T (and title, if given) and hands it to the answer on the form's own thread.
''' </summary>
Public Module Modal

    Public Sub Answer(Of T As Form)(ByVal answer As Action(Of T), Optional ByVal title As String = Nothing)
        Dim watcher As New Threading.Thread(
            Sub()
                Dim deadline As Date = Date.Now.AddSeconds(60)
                While Date.Now < deadline
                    Threading.Thread.Sleep(100)
                    Try
                        Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (title Is Nothing OrElse f.Text = title))
                        If form IsNot Nothing Then
                            form.BeginInvoke(answer, form)
                            Return
                        End If
                    Catch ex As InvalidOperationException
                    End Try
                End While
            End Sub)
        watcher.IsBackground = True
        watcher.Start()
    End Sub

    ''' <summary>Closes the next message box the add-in shows.</summary>
    Public Sub CloseMessageBox()
        Answer(Of Form)(Sub(box) box.Close(), "Dalmevel Extension for Microsoft Outlook")
    End Sub

End Module
