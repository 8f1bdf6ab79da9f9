' Stand-in for the conferencing portal: the SOAP user service at
' /services/v1_1/DalmevelPortalUserService (namespace http://portal.dalmevel.com/user/v1_1,
' document/literal, HTTP Basic credentials) with the operations the add-in calls, and the old
' portals' /ui/invite_content.ajax page. Usage: PortalServer PORT DATAFILE (see portal.txt).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Xml.Linq

Module Program

    Const ServicePath As String = "/services/v1_1/DalmevelPortalUserService"
    ReadOnly Ns As XNamespace = "http://portal.dalmevel.com/user/v1_1"
    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Class Account
        Public User, Password, EntityID, Extension, Description, RoomURL, RoomPIN As String
    End Class

    Dim Version As String = ""
    Dim ScheduledRoom As String = Nothing
    Dim ProxyUser As String = Nothing
    Dim ProxyPassword As String = ""
    Dim Invite As String = "Join my Dalmevel meeting: {0}" & vbLf & "Extension: {1}"
    ReadOnly Accounts As New List(Of Account)
    ReadOnly Random As New Random()
    Dim Address As String

    Sub Main(ByVal args As String())
        For Each line As String In File.ReadAllLines(args(1))
            Dim equals As Integer = line.IndexOf("="c)
            If line.StartsWith("#") OrElse equals < 0 Then Continue For
            Dim value As String = line.Substring(equals + 1)
            Select Case line.Substring(0, equals)
                Case "version" : Version = value
                Case "scheduledRoom" : ScheduledRoom = value
                Case "proxyUser" : ProxyUser = value
                Case "proxyPassword" : ProxyPassword = value
                Case "invite" : Invite = value
                Case "account"
                    Dim f As String() = value.Split("|"c)
                    Accounts.Add(New Account With {.User = f(0), .Password = f(1), .EntityID = f(2), .Extension = f(3), .Description = f(4), .RoomURL = f(5), .RoomPIN = f(6)})
            End Select
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Address = "http://127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port
        Console.WriteLine("Portal stand-in listening on " & Address & ServicePath)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Threading.ThreadPool.QueueUserWorkItem(Sub() Serve(client))
        Loop
    End Sub

    ' One request a connection: the add-in turns keep-alive off.
    Sub Serve(ByVal client As TcpClient)
        Using client
            Try
                Dim stream As NetworkStream = client.GetStream()
                Dim requestLine As String = ReadLine(stream)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Do
                    Dim header As String = ReadLine(stream)
                    If header = "" Then Exit Do
                    Dim colon As Integer = header.IndexOf(":"c)
                    headers(header.Substring(0, colon)) = header.Substring(colon + 1).Trim()
                Loop
                If headers.ContainsKey("Expect") Then
                    Dim goOn As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    stream.Write(goOn, 0, goOn.Length)
                End If
                ' A body sent with chunked transfer coding and no Content-Length header is read
                ' here as empty, whereas an HTTP/1.1 server must be able to parse chunked request
                ' bodies.
                Dim body(If(headers.ContainsKey("Content-Length"), Integer.Parse(headers("Content-Length")), 0) - 1) As Byte
                Dim read As Integer = 0
                While read < body.Length
                    read += stream.Read(body, read, body.Length - read)
                End While
                Dim reply As Byte() = Answer(requestLine.Split(" "c), headers, Encoding.UTF8.GetString(body))
                stream.Write(reply, 0, reply.Length)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            End Try
        End Using
    End Sub

    Function ReadLine(ByVal stream As Stream) As String
        Dim line As New StringBuilder()
        Do
            Dim c As Integer = stream.ReadByte()
            If c < 0 OrElse c = 10 Then Return line.ToString().TrimEnd(ChrW(13))
            line.Append(ChrW(c))
        Loop
    End Function

    ' Prints each request (its request line, and the operation a SOAP call names) as it comes.
    Function Answer(ByVal request As String(), ByVal headers As Dictionary(Of String, String), ByVal body As String) As Byte()
        Console.WriteLine(String.Join(" ", request))
        Dim target As String = request(1)
        ' A request in proxy form names the whole URI: this server is then the proxy in front of
        ' itself, and asks for the proxy account when the data names one.
        If target.StartsWith("http://") Then
            If ProxyUser IsNot Nothing AndAlso Not IsBasic(headers, "Proxy-Authorization", ProxyUser, ProxyPassword) Then
                Return Reply("407 Proxy Authentication Required", "text/plain", "Proxy authentication required", "Proxy-Authenticate: Basic realm=""proxy""")
            End If
            target = New Uri(target).PathAndQuery
        End If
        Dim path As String = target.Split("?"c)(0)

        If path <> ServicePath AndAlso path <> ServicePath & "/ui/invite_content.ajax" Then
            If path.EndsWith(ServicePath) Then
                Return Reply("301 Moved Permanently", "text/plain", "Moved", "Location: " & Address & ServicePath)
            End If
            Return Reply("404 Not Found", "text/plain", "Not found")
        End If

        Dim caller As Account = Accounts.Find(Function(a) IsBasic(headers, "Authorization", a.User, a.Password))
        If caller Is Nothing Then
            Return Reply("401 Unauthorized", "text/plain", "Unauthorized", "WWW-Authenticate: Basic realm=""portal""")
        End If

        If path.EndsWith(".ajax") Then
            Return Reply("200 OK", "text/plain; charset=utf-8", InviteText(caller.RoomURL, caller.Extension, caller.RoomPIN))
        End If

        Dim operation As XElement = XDocument.Parse(body).Root.Element(Soap + "Body").Elements().First()
        Console.WriteLine(operation.Name.LocalName)
        Dim result As XElement
        SyncLock Accounts
            Select Case operation.Name.LocalName
                Case "LogInRequest"
                    result = New XElement(Ns + "LogInResponse", New XElement(Ns + "pak", Guid.NewGuid().ToString("N")))
                Case "GetPortalFeaturesRequest"
                    result = New XElement(Ns + "GetPortalFeaturesResponse")
                    If ScheduledRoom IsNot Nothing Then
                        result.Add(New XElement(Ns + "PortalFeature", New XElement(Ns + "feature", "ScheduledRoom"), New XElement(Ns + "enable", If(ScheduledRoom = "on", "true", "false"))))
                    End If
                Case "MyAccountRequest"
                    result = New XElement(Ns + "MyAccountResponse", New XElement(Ns + "Entity",
                        New XElement(Ns + "entityID", caller.EntityID),
                        New XElement(Ns + "EntityType", "Member"),
                        New XElement(Ns + "displayName", caller.User),
                        New XElement(Ns + "extension", caller.Extension),
                        New XElement(Ns + "description", caller.Description),
                        New XElement(Ns + "RoomMode",
                            New XElement(Ns + "roomURL", caller.RoomURL),
                            New XElement(Ns + "isLocked", "false"),
                            New XElement(Ns + "hasPIN", If(caller.RoomPIN = "", "false", "true")),
                            New XElement(Ns + "roomPIN", caller.RoomPIN))))
                Case "CreateRoomURLRequest"
                    Dim room As Account = Accounts.Find(Function(a) a.EntityID = CStr(operation.Element(Ns + "roomID")))
                    If room Is Nothing Then Return Fault("No such room")
                    room.RoomURL = NewRoomURL()
                    result = New XElement(Ns + "CreateRoomURLResponse", New XElement(Ns + "OK", "OK"))
                Case "CreateScheduledRoomRequest"
                    If ScheduledRoom <> "on" Then Return Fault("Scheduled rooms are disabled")
                    Dim extension As String = caller.Extension & Random.Next(1000, 9999)
                    Dim url As String = NewRoomURL()
                    Dim pin As String = If(CStr(operation.Element(Ns + "setPIN")) = "true", CStr(Random.Next(1000, 9999)), "")
                    result = New XElement(Ns + "CreateScheduledRoomResponse",
                        New XElement(Ns + "extension", extension),
                        New XElement(Ns + "pin", pin),
                        New XElement(Ns + "inviteContent", InviteText(url, extension, pin)),
                        New XElement(Ns + "roomURL", url))
                Case "GetPortalVersionRequest"
                    result = New XElement(Ns + "GetPortalVersionResponse", New XElement(Ns + "portalVersion", Version))
                Case "GetInviteContentRequest"
                    result = New XElement(Ns + "GetInviteContentResponse", New XElement(Ns + "content", InviteText(caller.RoomURL, caller.Extension, caller.RoomPIN)))
                Case Else
                    Return Fault("Unknown operation " & operation.Name.LocalName)
            End Select
        End SyncLock
        Return Reply("200 OK", "text/xml; charset=utf-8", Envelope(result))
    End Function

    ' Basic credentials; a user given as DOMAIN\user counts as user (Mono's NetworkCredential
    ' puts the domain the add-in passes in front of the name).
    Function IsBasic(ByVal headers As Dictionary(Of String, String), ByVal header As String, ByVal user As String, ByVal password As String) As Boolean
        If Not headers.ContainsKey(header) OrElse Not headers(header).StartsWith("Basic ") Then Return False
        Dim pair As String = Encoding.UTF8.GetString(Convert.FromBase64String(headers(header).Substring(6)))
        Return pair = user & ":" & password OrElse pair.EndsWith("\" & user & ":" & password)
    End Function

    Function NewRoomURL() As String
        Return Address & "/join/" & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    Function InviteText(ByVal url As String, ByVal extension As String, ByVal pin As String) As String
        Dim text As String = String.Format(Invite, url, extension)
        Return If(pin = "", text, text & vbLf & "PIN: " & pin)
    End Function

    Function Envelope(ByVal content As XElement) As String
        Return New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", content))).ToString()
    End Function

    Function Fault(ByVal message As String) As Byte()
        Return Reply("500 Internal Server Error", "text/xml; charset=utf-8", Envelope(New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", message))))
    End Function

    Function Reply(ByVal status As String, ByVal contentType As String, ByVal content As String, Optional ByVal header As String = Nothing) As Byte()
        Dim data As Byte() = Encoding.UTF8.GetBytes(content)
        Dim head As String = "HTTP/1.1 " & status & vbCrLf & "Content-Type: " & contentType & vbCrLf & "Content-Length: " & data.Length & vbCrLf & "Connection: close" & vbCrLf
        If header IsNot Nothing Then head &= header & vbCrLf
        Return Encoding.ASCII.GetBytes(head & vbCrLf).Concat(data).ToArray()
    End Function

End Module
