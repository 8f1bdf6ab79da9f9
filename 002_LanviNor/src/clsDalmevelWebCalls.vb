' Wraps a SOAP-style portal service object to sign in, read account and feature data, create
' scheduled rooms and room URLs, and fetch meeting invite text, storing results in public fields
' for the caller to read. Each method follows the same pattern: set credentials and proxy values
' on the shared ObjService, call one service operation, and run inside a While (True) loop so some
' failures can retry. A keep-alive failure rebuilds the service object and retries. A 407 or 403
' shows a proxy dialog, and OK retries the call. LogIn, HasScheduledRoomFeature and GetAccountInfo
' set ObjService.Url, and the other calls reuse the Url set by whichever of these ran last.
Imports System.Net
Imports System.Windows.Forms

Public Class clsDalmevelWebCalls
    Implements IDisposable

    Public EntityID As Long 'dalmevel entity id
    Public EntityExtension As String 'dalmevel extension
    Public EntityDescription As String 'dalmevel room description
    Public RoomURL As String 'dalmevel room URL
    Public RoomPIN As String 'dalmevel room PIN
    Public BodyText As String 'meeting body text
    ''' <summary>
    ''' Session value copied from the logIn response; only LogIn writes it.
    ''' </summary>
    Public Pak As String
    ''' <summary>
    ''' Only ever assigned an error text and never cleared, so it keeps the last failure even after
    ''' a later call succeeds; read it only right after a method returns False.
    ''' </summary>
    Public LastError As String
    ''' <summary>
    ''' One service proxy shared by every method on this instance. LogIn and HasScheduledRoomFeature
    ''' replace it after a keep-alive failure, so the Url and credentials set before that
    ''' replacement are lost and must be set again.
    ''' </summary>
    Dim ObjService As DalmevelPortalUserServiceAuth = New DalmevelPortalUserServiceAuth()

    ''' <summary>
    ''' Disposes whichever service instance ObjService holds at that moment, which may be a
    ''' replacement created during a retry.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If ObjService IsNot Nothing Then
            ObjService.Dispose()
        End If
    End Sub

    'Login to Dalmevel system
    Public Function LogIn(ByVal userID As String, ByVal password As String, ByRef server As String) As Boolean
        ' Tries the server address and follows recoverable errors in a loop: a keep-alive failure
        ' rebuilds the service, a timeout on http switches to https, a same-host redirect moves to
        ' the new URI, and a proxy prompt retries on OK. On success the ByRef server gets the URI
        ' that worked. Every other failure ends with LastError set to WrongServerAddress, except
        ' 401 and a cancelled proxy prompt, which return their own messages.
        Addtrace("Entering LogIn")
        Try
            Dim uriString As String = GetServerURL(server)
            ' The builder is kept across loop passes, so scheme and redirect changes build on the
            ' previous attempt instead of starting again from the original address.
            Dim uriBuilder As UriBuilder = New UriBuilder(uriString)
            While (True)
                Try
                    ObjService.Url = uriBuilder.Uri.ToString
                    ' Credentials, URL and proxy values are set again on each pass so that a
                    ' rebuilt ObjService or a changed URI is picked up before the call.
                    ObjService.Credentials = New NetworkCredential(userID, password, uriBuilder.Uri.ToString)
                    ObjService.PreAuthenticate = True
                    ObjService.ProxyUserID = GetProxyUserID()
                    ObjService.ProxyPassword = GetProxyPassword()
                    Dim response As NewDalmevelWebReference.LogInResponse = ObjService.logIn(New NewDalmevelWebReference.LogInRequest)
                    If (Not response Is Nothing) Then
                        Addtrace("Response received")
                        Me.Pak = response.pak
                        server = uriBuilder.Uri.ToString
                        Return True
                    Else
                        Addtrace("No response received")
                        ' A Nothing response ends the loop and falls through to the
                        ' WrongServerAddress result at the end.
                        Exit While
                    End If
                Catch we As WebException
                    Try
                        If we.Status = WebExceptionStatus.KeepAliveFailure Then
                            ' The old connection is aborted and a fresh service object is created,
                            ' and Continue re-runs the setup lines, which configure the new
                            ' object.
                            ObjService.Abort()
                            ObjService = New DalmevelPortalUserServiceAuth()
                            Continue While
                        ElseIf we.Status = WebExceptionStatus.Timeout Then 'try changing http to https
                            Addtrace("Timeout occured while connecting to server - " & uriBuilder.ToString)
                            ' Only http is upgraded. A timeout that is already on https skips this
                            ' branch, gets traced and ends the loop through Exit While below.
                            If uriBuilder.Scheme = Uri.UriSchemeHttp Then
                                Addtrace("Trying Https...")
                                uriBuilder.Scheme = Uri.UriSchemeHttps
                                Continue While
                            End If
                        ElseIf we.Status = WebExceptionStatus.ProtocolError Then
                            If Not we.Response Is Nothing Then
                                If TypeOf (we.Response) Is HttpWebResponse Then 'New Code to Root Cause Defect ESTPP-4933
                                    Dim httpResp As HttpWebResponse = we.Response
                                    If (httpResp.StatusCode = HttpStatusCode.MultipleChoices _
                                        OrElse httpResp.StatusCode = HttpStatusCode.MovedPermanently _
                                        OrElse httpResp.StatusCode = HttpStatusCode.Redirect _
                                        OrElse httpResp.StatusCode = HttpStatusCode.SeeOther _
                                        OrElse httpResp.StatusCode = HttpStatusCode.TemporaryRedirect) Then
                                        Dim newLocation As String = httpResp.GetResponseHeader("Location")
                                        Addtrace("Received redirect to new location - " & newLocation)
                                        Try
                                            Dim newUri As UriBuilder = New UriBuilder(newLocation)
                                            If (String.Compare(newUri.ToString(), uriBuilder.ToString(), True) <> 0) Then
                                                If (String.Compare(newUri.Host, uriBuilder.Host, True) = 0) Then
                                                    ' Rebuilding from newUri.Uri gives the next pass a
                                                    ' normalized address, and that address is what ends
                                                    ' up in the ByRef server on success.
                                                    uriBuilder = New UriBuilder(newUri.Uri.ToString)
                                                    Continue While
                                                Else
                                                    Addtrace("Received redirect to the other than entered host")
                                                    ' Exit Try leaves only the redirect check block, so
                                                    ' control falls to the WebException trace and then
                                                    ' to Exit While, and the call fails with
                                                    ' WrongServerAddress.
                                                    Exit Try
                                                End If
                                            Else
                                                Addtrace("Received redirect to the same URI")
                                                Exit Try
                                            End If
                                        Catch ex As Exception
                                            Addtrace("Exception while checking for redirect location - " & ex.ToString)
                                            Exit Try
                                        End Try
                                    ElseIf (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                        Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                        If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                            Continue While
                                        Else
                                            LastError = My.Resources.ProxyInfoMissing
                                            Return False
                                        End If
                                    ElseIf (httpResp.StatusCode = HttpStatusCode.Unauthorized) Then
                                        Addtrace("HTTP Unauthorized status code received")
                                        LastError = My.Resources.UserAuthFailed
                                        Return False
                                    Else
                                        ' Any other HTTP status is traced here and then ends the
                                        ' loop as a failure.
                                        Addtrace(httpResp.StatusCode.ToString & " status code received")
                                    End If
                                End If
                            End If
                        End If
                        Addtrace("WebException while Login - " & we.ToString())
                    Finally
                        ' Runs on every exit from the WebException handler, including Continue and
                        ' Return, so the error response stream is closed before a retry or a
                        ' return. Errors from closing are ignored.
                        Try
                            If (we.Response IsNot Nothing) Then
                                we.Response.Close()
                            End If
                        Catch
                        End Try
                    End Try
                    Exit While
                Catch ex As Exception
                    Addtrace("Exception while Login - " & ex.ToString())
                    Exit While
                End Try
            End While
        Catch ex As Exception
            Addtrace("Exception while Login - " & ex.ToString())
        Finally
            Addtrace("Exiting LogIn")
        End Try
        ' Reached through every failure path that does not return earlier, including a Nothing
        ' response, an unexpected exception and an unhandled status.
        LastError = My.Resources.WrongServerAddress
        Return False
    End Function

    'Determine if we have the scheduled room feature
    Public Function HasScheduledRoomFeature(Optional ByVal userID As String = Nothing, _
                                            Optional ByVal password As String = Nothing, _
                                            Optional ByVal server As String = Nothing) As Boolean
        ' Loops only on keep-alive failures and accepted proxy prompts; every other outcome goes
        ' to Exit While and returns False.
        Addtrace("Entering HasScheduledRoomFeature")
        While (True)
            Try
                Dim uriString As String = GetServerURL(server)
                Dim uriBuilder As UriBuilder = New UriBuilder(uriString)
                ' Missing arguments are filled from GetUserID and GetPassword. Because the
                ' parameters are overwritten, later retries reuse the values fetched on the first
                ' pass.
                If (userID Is Nothing) Then userID = GetUserID()
                If (password Is Nothing) Then password = GetPassword()
                ObjService.Url = uriBuilder.Uri.ToString
                ObjService.Credentials = New NetworkCredential(userID, password, uriBuilder.Uri.ToString)
                ObjService.PreAuthenticate = True
                ObjService.ProxyUserID = GetProxyUserID()
                ObjService.ProxyPassword = GetProxyPassword()
                Dim response As NewDalmevelWebReference.PortalFeature() = ObjService.getPortalFeatures(New Object())
                If (Not response Is Nothing) Then
                    ' Returns the enable flag of the first feature whose name equals
                    ' "ScheduledRoom", ignoring case. For example, features Chat=True and
                    ' scheduledroom=False return False without setting LastError. LastError is set
                    ' only when no such feature exists.
                    For Each feature As NewDalmevelWebReference.PortalFeature In response
                        Addtrace("Response received, Feature:" & feature.feature & ", enable:" & feature.enable)
                        If (String.Compare(feature.feature, "ScheduledRoom", True) = 0) Then
                            Return feature.enable
                        End If
                    Next
                    LastError = My.Resources.ScheduledRoomFeatureNotSupported
                    Addtrace("ScheduledRoom feature is not supported")
                Else
                    LastError = My.Resources.NoResponseFromServer
                    Addtrace("No response received")
                End If
            Catch we As WebException
                Try
                    Addtrace("WebException while logIn - " & we.ToString())
                    If we.Status = WebExceptionStatus.KeepAliveFailure Then
                        ObjService.Abort()
                        ' Replaces the broken service object. The next pass sets Url and
                        ' credentials on the new instance.
                        ObjService = New DalmevelPortalUserServiceAuth()
                        Continue While
                    ElseIf we.Status = WebExceptionStatus.ProtocolError Then
                        If Not we.Response Is Nothing Then
                            If TypeOf (we.Response) Is HttpWebResponse Then
                                Dim httpResp As HttpWebResponse = we.Response
                                If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                    Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                    If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                        'Retry login
                                        Continue While
                                    Else
                                        ' Unlike LogIn, a cancelled proxy prompt shows a message
                                        ' box and leaves LastError unchanged.
                                        MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                    End If
                    LastError = we.Message
                    Addtrace("WebException while HasScheduledRoomFeature - " & we.ToString())
                Finally
                    Try
                        If (we.Response IsNot Nothing) Then
                            we.Response.Close()
                        End If
                    Catch
                    End Try
                End Try
            Catch ex As Exception
                LastError = ex.Message
                Addtrace("Exception while HasScheduledRoomFeature - " & ex.ToString())
            Finally
                ' This Finally runs on every pass, so the exit trace can appear once per retry
                ' before the method actually returns.
                Addtrace("Exiting HasScheduledRoomFeature")
            End Try
            Exit While
        End While
        Return False
    End Function

    'Get user's account info
    Public Function GetAccountInfo(Optional ByVal userID As String = Nothing, _
                                   Optional ByVal password As String = Nothing, _
                                   Optional ByVal server As String = Nothing) As Boolean
        ' Loads the account's entity and room details into the public fields and returns True.
        ' Only accepted proxy prompts cause a retry; a keep-alive failure here is handled like any
        ' other WebException and returns False with LastError set to its message.
        Addtrace("Entering GetAccountInfo")
        While (True)
            Try
                Dim uriString As String = GetServerURL(server)
                Dim uriBuilder As UriBuilder = New UriBuilder(uriString)
                If (userID Is Nothing) Then userID = GetUserID()
                If (password Is Nothing) Then password = GetPassword()
                ObjService.Url = uriBuilder.Uri.ToString
                ObjService.Credentials = New NetworkCredential(userID, password, uriBuilder.Uri.ToString)
                ObjService.ProxyUserID = GetProxyUserID()
                ObjService.ProxyPassword = GetProxyPassword()
                ObjService.PreAuthenticate = True
                Dim response As NewDalmevelWebReference.MyAccountResponse = ObjService.myAccount(New NewDalmevelWebReference.MyAccountRequest())
                If (Not response Is Nothing) Then
                    Addtrace("Response received")
                    ' If entityID is something CLng cannot convert, the exception lands in the
                    ' general catch, and LastError gets its message.
                    Me.EntityID = CLng(response.Entity.entityID)
                    Me.EntityExtension = response.Entity.extension
                    Me.EntityDescription = response.Entity.description
                    ' A missing room URL is stored as an empty string so callers can use RoomURL
                    ' without checking for Nothing; RoomPIN is copied as it comes back.
                    If response.Entity.RoomMode.roomURL Is Nothing Then
                        Me.RoomURL = ""
                    Else
                        Me.RoomURL = response.Entity.RoomMode.roomURL
                    End If
                    Me.RoomPIN = response.Entity.RoomMode.roomPIN
                    Addtrace(String.Format("EntityID: '{0}', Extension: '{1}', Description: '{2}', RoomURL: '{3}', RoomPIN: '{4}'", Me.EntityID, Me.EntityExtension, Me.EntityDescription, Me.RoomURL, Me.RoomPIN))
                    Return True
                Else
                    LastError = My.Resources.NoResponseFromServer
                    Addtrace("No response received")
                End If
            Catch we As WebException
                Try
                    Addtrace("WebException while myAccount - " & we.ToString())
                    If we.Status = WebExceptionStatus.ProtocolError Then
                        If Not we.Response Is Nothing Then
                            If TypeOf (we.Response) Is HttpWebResponse Then
                                Dim httpResp As HttpWebResponse = we.Response
                                If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                    Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                    If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                        'Retry login
                                        Continue While
                                    Else
                                        MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                    End If
                    LastError = we.Message
                    Addtrace("WebException while myAccount - " & we.ToString())
                Finally
                    Try
                        If (we.Response IsNot Nothing) Then
                            we.Response.Close()
                        End If
                    Catch
                    End Try
                End Try
            Catch ex As Exception
                LastError = ex.Message
                Addtrace("Exception while myAccount - " & ex.ToString())
            Finally
                Addtrace("Exiting myAccount")
            End Try
            Exit While
        End While
        Return False
    End Function

    'Create new scheduled room
    Public Function CreateScheduledRoom(ByVal addPIN As Boolean) As Boolean
        ' Relies on the Url already set on ObjService by an earlier LogIn, HasScheduledRoomFeature
        ' or GetAccountInfo call, because only credentials and proxy values are set here.
        Addtrace("Entering CreateScheduledRoom: addPin: " & addPIN)
        While (True)
            Try
                ObjService.Credentials = New NetworkCredential(GetUserID(), GetPassword(), GetServerURL())
                ObjService.ProxyUserID = GetProxyUserID()
                ObjService.ProxyPassword = GetProxyPassword()
                ObjService.PreAuthenticate = True
                Dim request As New NewDalmevelWebReference.CreateScheduledRoomRequest
                request.setPIN = addPIN
                ' The Specified flag must be True alongside setPIN so that the XML serializer
                ' includes setPIN in the request; otherwise the field is left out whatever its
                ' value.
                request.setPINSpecified = True
                Dim response As NewDalmevelWebReference.CreateScheduledRoomResponse = ObjService.createScheduledRoom(request)
                If (Not response Is Nothing) Then
                    Addtrace("Response received")
                    ' The invite text returned for the new room replaces any earlier BodyText.
                    Me.BodyText = response.inviteContent
                    Addtrace(String.Format("BodyText: '{0}'", Me.BodyText))
                    Return True
                Else
                    LastError = My.Resources.NoResponseFromServer
                    Addtrace("No response received")
                End If
            Catch we As WebException
                Try
                    Addtrace("WebException while myAccount - " & we.ToString())
                    If we.Status = WebExceptionStatus.ProtocolError Then
                        If Not we.Response Is Nothing Then
                            If TypeOf (we.Response) Is HttpWebResponse Then
                                Dim httpResp As HttpWebResponse = we.Response
                                If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                    Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                    If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                        'Retry login
                                        Continue While
                                    Else
                                        MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                    End If
                    LastError = we.Message
                    Addtrace("WebException while CreateScheduledRoom - " & we.ToString())
                Finally
                    Try
                        If (we.Response IsNot Nothing) Then
                            we.Response.Close()
                        End If
                    Catch
                    End Try
                End Try
            Catch ex As Exception
                LastError = ex.Message
                Addtrace("Exception while CreateScheduledRoom - " & ex.ToString())
            Finally
                Addtrace("Exiting CreateScheduledRoom")
            End Try
            Exit While
        End While
        Return False
    End Function

    'Create new roomUrl for the existing room
    Public Sub CreateRoomURL()
        ' Asks the server for a new room URL for the room in EntityID, so GetAccountInfo must have
        ' filled EntityID first; otherwise the request carries the Long default of 0. The response
        ' content is not read, no result is returned, and failures are only traced, never written
        ' to LastError.
        Addtrace("Entering CreateRoomURL")
        While (True)
            Try
                ObjService.Credentials = New NetworkCredential(GetUserID(), GetPassword(), GetServerURL())
                ObjService.PreAuthenticate = True
                ObjService.ProxyUserID = GetProxyUserID()
                ObjService.ProxyPassword = GetProxyPassword()
                Dim request As New NewDalmevelWebReference.CreateRoomURLRequest
                request.roomID = Me.EntityID
                Dim response As NewDalmevelWebReference.CreateRoomURLResponse = ObjService.createRoomURL(request)
                If (Not response Is Nothing) Then
                    Addtrace("Response received")
                Else
                    Addtrace("No response received")
                End If
            Catch we As WebException
                Try
                    Addtrace("WebException while createRoomURL - " & we.ToString())
                    If we.Status = WebExceptionStatus.ProtocolError Then
                        If Not we.Response Is Nothing Then
                            If TypeOf (we.Response) Is HttpWebResponse Then
                                Dim httpResp As HttpWebResponse = we.Response
                                If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                    Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                    If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                        'Retry login
                                        Continue While
                                    Else
                                        MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                        ' Being a Sub, a cancelled proxy prompt simply leaves the
                                        ' loop after the message box.
                                        Exit While
                                    End If
                                End If
                            End If
                        End If
                    End If
                    Addtrace("WebException while createRoomURL - " & we.ToString())
                Finally
                    Try
                        If (we.Response IsNot Nothing) Then
                            we.Response.Close()
                        End If
                    Catch
                    End Try
                End Try
            Catch ex As Exception
                Addtrace("Exception while createRoomURL - " & ex.ToString())
            Finally
                Addtrace("Exiting CreateRoomURL")
            End Try
            Exit While
        End While
    End Sub

    'Get meeting body
    Public Function GetMeetingBody() As Boolean
        ' Picks the invite-text source from the portal version. Version 2.2 or later uses
        ' getInviteContent. Older or unknown versions fetch GetServerURL() &
        ' "/ui/invite_content.ajax" through ObjService.GetMeetingBody and succeed only when the
        ' text is non-empty.
        Addtrace("Entering GetMeetingBody")
        Try
            ' All parts default to 0, so an unreadable or missing version counts as below 2.2 and
            ' takes the older fetch path.
            Dim portalMajorVer As Integer = 0
            Dim portalMinorVer As Integer = 0
            Dim portalRevNum As Integer = 0
            Dim portalBuildNum As Integer = 0
            Try
                Dim portalVersion As String = getPortalVersion()
                If Not String.IsNullOrEmpty(portalVersion) Then
                    Addtrace("portalVersion = " & portalVersion)
                    ' The pattern takes everything from the first digit to the end of the line.
                    ' For example, "Portal 2.3.1(45)" becomes "2.3.1(45)". Text with no digit,
                    ' such as the "False" that getPortalVersion returns after a cancelled proxy
                    ' prompt, gives an empty match and leaves every part at 0.
                    Dim strPortalVer As String = System.Text.RegularExpressions.Regex.Match(portalVersion, "\d+.*").Value
                    If Not String.IsNullOrEmpty(strPortalVer) Then
                        ' Splitting on '.', '(' and ')' with empty entries removed turns
                        ' "2.3.1(45)" into 2, 3, 1 and 45. A part that does not parse as an
                        ' integer becomes 0, and parts missing from a short string stay 0.
                        Dim portalArray() As String = strPortalVer.Split(".()".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
                        If portalArray.Length >= 1 Then
                            If Not Int32.TryParse(portalArray(0), portalMajorVer) Then portalMajorVer = 0
                        End If
                        If portalArray.Length >= 2 Then
                            If Not Int32.TryParse(portalArray(1), portalMinorVer) Then portalMinorVer = 0
                        End If
                        If portalArray.Length >= 3 Then
                            If Not Int32.TryParse(portalArray(2), portalRevNum) Then portalRevNum = 0
                        End If
                        If portalArray.Length >= 4 Then
                            If Not Int32.TryParse(portalArray(3), portalBuildNum) Then portalBuildNum = 0
                        End If
                        Addtrace("portalMajorVer = " & portalMajorVer & "; portalMinorVer = " & portalMinorVer & "; portalRevNum = " & portalRevNum & "; portalBuildNum = " & portalBuildNum)
                    End If
                End If
            Catch
                'Do nothing
            End Try
            ' Worked cases: 3.0 gives major 3 and uses getInviteContent; 2.2 and 2.5 also use it;
            ' 2.1 and 1.9 fall through to the older fetch below.
            If portalMajorVer > 2 OrElse (portalMajorVer = 2 AndAlso portalMinorVer >= 2) Then
                Return getInviteContent() 'Dalmevel Portal Ver 2.2 or higher supports getInviteContent method
            End If
            While (True)
                Try
                    ObjService.Credentials = New NetworkCredential(GetUserID(), GetPassword(), GetServerURL())
                    ObjService.PreAuthenticate = True
                    ObjService.ProxyUserID = GetProxyUserID()
                    ObjService.ProxyPassword = GetProxyPassword()
                    Me.BodyText = ObjService.GetMeetingBody(GetServerURL() & "/ui/invite_content.ajax")
                    Addtrace(String.Format("BodyText: '{0}'", Me.BodyText))
                    ' Returns True only when the fetched text is non-empty, and the text is stored
                    ' in BodyText either way.
                    Return (Not String.IsNullOrEmpty(Me.BodyText))
                Catch we As WebException
                    Try
                        Addtrace("WebException while GetMeetingBody - " & we.ToString())
                        If we.Status = WebExceptionStatus.ProtocolError Then
                            If Not we.Response Is Nothing Then
                                If TypeOf (we.Response) Is HttpWebResponse Then
                                    Dim httpResp As HttpWebResponse = we.Response
                                    If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                        Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                        If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                            'Retry login
                                            Continue While
                                        Else
                                            MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                            Return False
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        LastError = we.Message
                        Addtrace("WebException while GetMeetingBody - " & we.ToString())
                    Finally
                        Try
                            If (we.Response IsNot Nothing) Then
                                we.Response.Close()
                            End If
                        Catch
                        End Try
                    End Try
                    ' The inner Try has no general catch, so exceptions other than WebException
                    ' propagate to the outer handler, which sets LastError to their message.
                    Exit While
                End Try
            End While
        Catch ex As Exception
            LastError = ex.Message
            Addtrace("Exception while GetMeetingBody - " & ex.ToString())
        Finally
            Addtrace("Exiting GetMeetingBody")
        End Try
        Return False
    End Function

    'Get Portal version
    Public Function getPortalVersion() As String
        ' Returns the server's version text, or String.Empty when there is no response or an error
        ' other than a cancelled proxy prompt. It never sets LastError.
        Addtrace("Entering getPortalVersion")
        While (True)
            Try
                ObjService.Credentials = New NetworkCredential(GetUserID(), GetPassword(), GetServerURL())
                ObjService.PreAuthenticate = True
                ObjService.ProxyUserID = GetProxyUserID()
                ObjService.ProxyPassword = GetProxyPassword()
                Addtrace("Calling webservice method getPortalVersion")
                Dim response As NewDalmevelWebReference.GetPortalVersionResponse = ObjService.getPortalVersion(New NewDalmevelWebReference.GetPortalVersionRequest())
                If (Not response Is Nothing) Then
                    Addtrace("Response Obtained")
                    Return response.portalVersion
                Else
                    Addtrace("No response received")
                End If
            Catch we As WebException
                Try
                    Addtrace("Exception while getPortalVersion - " & we.ToString())
                    If we.Status = WebExceptionStatus.ProtocolError Then
                        If Not we.Response Is Nothing Then
                            If TypeOf (we.Response) Is HttpWebResponse Then
                                Dim httpResp As HttpWebResponse = we.Response
                                If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                                    Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                                    If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                        Continue While
                                    Else
                                        MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                        ' On a cancelled proxy prompt the method returns the text
                                        ' of False rather than a version. GetMeetingBody treats
                                        ' that text as version 0.
                                        Return CStr(False)
                                    End If
                                End If
                            End If
                        End If
                    End If
                    Addtrace("WebException while getPortalVersion - " & we.ToString())
                Finally
                    Try
                        If (we.Response IsNot Nothing) Then
                            we.Response.Close()
                        End If
                    Catch
                    End Try
                End Try
            Catch ex As Exception
                Addtrace("Exception while getPortalVersion - " & ex.ToString())
            End Try
            Exit While
        End While
        Return String.Empty
    End Function

    Public Function getInviteContent() As Boolean
        ' Loads BodyText from the server's invite content. True means a response object arrived,
        ' even if its content is empty or Nothing.
        Addtrace("Entering getInviteContent")
        While (True)
            Try
                ObjService.Credentials = New NetworkCredential(GetUserID(), GetPassword(), GetServerURL())
                ObjService.PreAuthenticate = True
                ObjService.ProxyUserID = GetProxyUserID()
                ObjService.ProxyPassword = GetProxyPassword()
                Addtrace("Calling webservice method getInviteContent")
                Dim response As NewDalmevelWebReference.GetInviteContentResponse = ObjService.getInviteContent(New NewDalmevelWebReference.GetInviteContentRequest())
                If (Not response Is Nothing) Then
                    Addtrace("Response Obtained")
                    Me.BodyText = response.content
                    Addtrace(String.Format("BodyText: '{0}'", Me.BodyText))
                    Return True
                Else
                    LastError = My.Resources.NoResponseFromServer
                    Addtrace("No response received")
                End If
            Catch we As WebException
                Try
                    Addtrace("Exception while getInviteContent - " & we.ToString())
                    ' The chained AndAlso tests are evaluated left to right, so the response is
                    ' checked for Nothing and for its type before it is cast on the next line.
                    If we.Status = WebExceptionStatus.ProtocolError AndAlso Not we.Response Is Nothing AndAlso TypeOf (we.Response) Is HttpWebResponse Then
                        Dim httpResp As HttpWebResponse = we.Response
                        If (httpResp.StatusCode = HttpStatusCode.ProxyAuthenticationRequired OrElse httpResp.StatusCode = HttpStatusCode.Forbidden) Then 'Prompt user for Proxy
                            Dim proxyCreds As frmProxyCredentials = New frmProxyCredentials()
                            If (proxyCreds.ShowDialog() = DialogResult.OK) Then
                                Continue While
                            Else
                                MsgBox(My.Resources.ProxyInfoMissing, MsgBoxStyle.Critical, ProductTitle)
                                Return False
                            End If
                        End If
                    End If
                    LastError = we.Message
                    Addtrace("WebException while getInviteContent - " & we.ToString())
                Finally
                    Try
                        If (we.Response IsNot Nothing) Then
                            we.Response.Close()
                        End If
                    Catch
                    End Try
                End Try
            Catch ex As Exception
                LastError = ex.Message
                Addtrace("Exception while getInviteContent - " & ex.ToString())
            End Try
            Exit While
        End While
        Return False
    End Function

End Class
