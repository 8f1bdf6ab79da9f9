' Client proxy for the portal user SOAP service that controls how each call is sent. GetWebRequest
' turns off automatic redirects and keep-alive and applies proxy credentials from ProxyUserID and
' ProxyPassword. When PreAuthenticate is set, it also adds a Basic Authorization header up front.
' GetWebResponse then turns redirect replies into a WebException. GetMeetingBody reuses
' GetWebRequest, so plain URL fetches get the same proxy and auth setup.
Imports System.Net
Imports System.Web.Services.Protocols
Imports System.Text
Imports System.IO
Imports System.Windows.Forms

Public Class DalmevelPortalUserServiceAuth
    Inherits NewDalmevelWebReference.DalmevelPortalUserService

    Public ProxyUserID As String
    Public ProxyPassword As String

    Public Sub New()
        ' If GetServerURL throws, Url keeps the web reference's default.
        Try
            Me.Url = GetServerURL(Nothing)
        Catch
        End Try
    End Sub

    ' Override to prevent automatic retry on default credentials, and also for redirect handling
    Protected Overrides Function GetWebResponse(ByVal request As System.Net.WebRequest) As System.Net.WebResponse
        Dim response As System.Net.WebResponse = MyBase.GetWebResponse(request)
        If (TypeOf response Is System.Net.HttpWebResponse) Then
            Dim httpResponse As System.Net.HttpWebResponse = CType(response, System.Net.HttpWebResponse)
            ' Because AllowAutoRedirect is off, 300, 301, 302, 303 and 307 replies arrive here as
            ' normal responses. They are raised as a protocol-error WebException that carries the
            ' response, so the SOAP layer does not try to parse a redirect page.
            If (httpResponse.StatusCode = System.Net.HttpStatusCode.MultipleChoices OrElse _
                httpResponse.StatusCode = System.Net.HttpStatusCode.MovedPermanently OrElse _
                httpResponse.StatusCode = System.Net.HttpStatusCode.Found OrElse _
                httpResponse.StatusCode = System.Net.HttpStatusCode.SeeOther OrElse _
                httpResponse.StatusCode = System.Net.HttpStatusCode.TemporaryRedirect) Then

                Throw New System.Net.WebException(String.Empty, Nothing, System.Net.WebExceptionStatus.ProtocolError, response)
            End If
        End If

        Return response
    End Function

    Protected Overrides Function GetWebRequest(ByVal uri As System.Uri) As System.Net.WebRequest
        Addtrace("GetWebRequest: URI: " + uri.ToString())
        ' Set before the base call so the new request is created with this user agent.
        Me.UserAgent = "DalmevelDesktop"
        Dim request As System.Net.WebRequest = MyBase.GetWebRequest(uri)

        If (TypeOf request Is HttpWebRequest) Then
            Dim httpWebReq As System.Net.HttpWebRequest = CType(request, System.Net.HttpWebRequest)
            httpWebReq.AllowAutoRedirect = False

            ' For SSL session requets, Windows caches the SSL session for a single SOAP service instance.
            ' Subsequent SSL session requests can fail, so we are forcing ssl sessions for every SOAP call.
            httpWebReq.KeepAlive = False
        End If

        If (Not request.Proxy Is Nothing) Then
            If (Not String.IsNullOrEmpty(ProxyUserID)) Then
                ' Splits on backslash and drops empty parts. CORP\jdoe gives user jdoe and domain
                ' CORP, A\B\C gives user C and domain A, and a plain jdoe is used whole with no
                ' domain.
                Dim userTrusted As String() = ProxyUserID.Split("\\".ToCharArray(), StringSplitOptions.RemoveEmptyEntries)
                If (userTrusted.Length <= 1) Then
                    request.Proxy.Credentials = New NetworkCredential(ProxyUserID, ProxyPassword)
                Else
                    request.Proxy.Credentials = New NetworkCredential(userTrusted(userTrusted.Length - 1), ProxyPassword, userTrusted(0))
                End If
            Else
                ' With no proxy user, the proxy gets no credentials.
                request.Proxy.Credentials = Nothing
            End If
        End If

        If (Me.PreAuthenticate = True) Then
            ' Sends Basic credentials on the first request instead of waiting for a 401 challenge.
            ' The header is user:password encoded with RequestEncoding when that is set, else
            ' UTF-8, then Base64. A missing Basic credential throws.
            Dim netCredential As NetworkCredential = Me.Credentials.GetCredential(uri, "Basic")
            If Not netCredential Is Nothing Then
                Dim authInfo As Byte()
                Dim objEncoding As Encoding = Encoding.UTF8
                If (TypeOf Me Is System.Web.Services.Protocols.WebClientProtocol AndAlso Me.RequestEncoding IsNot Nothing) Then
                    objEncoding = Me.RequestEncoding
                    ' ASP.NET XML Web service clients use UTF-8 for sending request messages to an XML Web service.
                End If

                authInfo = objEncoding.GetBytes(netCredential.UserName + ":" + netCredential.Password)
                request.Headers("Authorization") = "Basic " + Convert.ToBase64String(authInfo)
            Else
                Throw New System.ApplicationException(My.Resources.NoNetworkCredentials)
            End If
        End If
        Return request
    End Function

    ''' <summary>
    ''' Fetches strRequestURL through GetWebRequest, so the same proxy, no-redirect and auth
    ''' settings apply, and returns the whole body as text. It returns Nothing when no response was
    ''' received, and error statuses surface as exceptions from GetResponse.
    ''' </summary>
    Public Function GetMeetingBody(ByVal strRequestURL As String) As String
        Dim strRet As String
        Dim httpRequest As HttpWebRequest
        Dim httpResponse As HttpWebResponse = Nothing
        httpRequest = GetWebRequest(New Uri(strRequestURL))
        httpResponse = DirectCast(httpRequest.GetResponse(), HttpWebResponse)

        ' Check HttpStatus code and return NULL if response is not available
        If (httpRequest.HaveResponse) Then
            Addtrace("Connection Response : " + httpResponse.StatusDescription)

            Using reader As StreamReader = New StreamReader(httpResponse.GetResponseStream())
                strRet = reader.ReadToEnd()
            End Using
        Else
            Addtrace("No Response")
            Return Nothing
        End If

        Return strRet
    End Function

End Class
