' Client proxy for a SOAP user-portal service, built on SoapHttpClientProtocol, plus serializable
' data classes for that service's messages. Each remote operation follows one pattern. A blocking
' method calls Invoke and casts the first result. Two Async overloads start InvokeAsync with a
' completion callback that is created once per operation and kept in a private field. That
' callback turns the base InvokeCompletedEventArgs into a typed per-operation event, and nothing
' is raised when no handler is attached. CancelAsync and the localhost URL check are small
' helpers, and LogInRequest, RoomProfile and Recorder shape the XML sent and received.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for getActiveSessions. It stays Nothing until the first asynchronous
        ''' call, then is reused by every later call of that operation, so all its pending calls
        ''' report through one delegate.
        ''' </summary>
        Private getActiveSessionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily filled callback cache, read and written only by the logoutAllOtherSessions
        ''' asynchronous path.
        ''' </summary>
        Private logoutAllOtherSessionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for disconnectConferenceAll; only its Async overload assigns it.
        ''' </summary>
        Private disconnectConferenceAllOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for muteAudioServerAll, shared by all pending calls of that
        ''' operation.
        ''' </summary>
        Private muteAudioServerAllOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for muteAudioClientAll.
        ''' </summary>
        Private muteAudioClientAllOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for muteVideoServerAll.
        ''' </summary>
        Private muteVideoServerAllOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for muteVideoClientAll.
        ''' </summary>
        Private muteVideoClientAllOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for getOnetimeAccessUrl.
        ''' </summary>
        Private getOnetimeAccessUrlOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for getRoomAccessOptions, whose completion carries an array
        ''' rather than a single response object.
        ''' </summary>
        Private getRoomAccessOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for getPortalPrefix.
        ''' </summary>
        Private getPortalPrefixOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for getLoginAndWelcomeBanner.
        ''' </summary>
        Private getLoginAndWelcomeBannerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for getUserAccountType, the last of the cached completion
        ''' delegates.
        ''' </summary>
        Private getUserAccountTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The first argument is the SOAP action sent with the call. With Literal use and Bare
        ''' style, the request object itself becomes the body element, and no wrapper element is
        ''' named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getActiveSessions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getActiveSessions(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetActiveSessionsRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("GetActiveSessionsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetActiveSessionsResponse
            ' Invoke serializes the one argument, posts it to the service and blocks until the
            ' reply is parsed. A SOAP fault surfaces here as an exception, not as a return value.
            ' Because the parameter is typed Object, the serializer builds the element from the
            ' runtime type of whatever is passed.
            Dim results() As Object = Me.Invoke("getActiveSessions", New Object() {GetActiveSessionsRequest})
            ' results(0) holds the deserialized GetActiveSessionsResponse element. CType throws
            ' InvalidCastException if the array holds some other type there.
            Return CType(results(0),GetActiveSessionsResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions of calls started this way cannot be told
        ''' apart by their state object.
        ''' </summary>
        Public Overloads Sub getActiveSessionsAsync(ByVal GetActiveSessionsRequest As Object)
            Me.getActiveSessionsAsync(GetActiveSessionsRequest, Nothing)
        End Sub
        
        Public Overloads Sub getActiveSessionsAsync(ByVal GetActiveSessionsRequest As Object, ByVal userState As Object)
            ' The delegate is built on first use and kept, so later calls skip creating it. Two
            ' threads racing here would only build equivalent delegates.
            If (Me.getActiveSessionsOperationCompleted Is Nothing) Then
                Me.getActiveSessionsOperationCompleted = AddressOf Me.OngetActiveSessionsOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback is later posted through the
            ' synchronization context captured at this call, so in a UI application the completion
            ' runs on the calling thread.
            Me.InvokeAsync("getActiveSessions", New Object() {GetActiveSessionsRequest}, Me.getActiveSessionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished call, whether it succeeded, failed or was cancelled. arg is
        ''' the base InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OngetActiveSessionsOperationCompleted(ByVal arg As Object)
            ' getActiveSessionsCompletedEvent is the hidden delegate field Visual Basic keeps for
            ' the getActiveSessionsCompleted event. With no handler attached, the finished result
            ' is dropped without notice.
            If (Not (Me.getActiveSessionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments, so
                ' handlers see the outcome without casting protocol types themselves.
                RaiseEvent getActiveSessionsCompleted(Me, New getActiveSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same Bare/Literal binding as getActiveSessions. The bracketed [Namespace] is only Visual
        ''' Basic keyword escaping and names the same attribute property as the unbracketed form
        ''' above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("logoutAllOtherSessions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function logoutAllOtherSessions(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal LogoutAllOtherSessionsRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("LogoutAllOtherSessionsResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> LogoutAllOtherSessionsResponse
            ' Blocks until the service answers. The Object-typed request is serialized by its
            ' runtime type.
            Dim results() As Object = Me.Invoke("logoutAllOtherSessions", New Object() {LogoutAllOtherSessionsRequest})
            ' Casts the single result to LogoutAllOtherSessionsResponse and throws if the reply
            ' held a different type.
            Return CType(results(0),LogoutAllOtherSessionsResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state, which CancelAsync can only target as Nothing.
        ''' </summary>
        Public Overloads Sub logoutAllOtherSessionsAsync(ByVal LogoutAllOtherSessionsRequest As Object)
            Me.logoutAllOtherSessionsAsync(LogoutAllOtherSessionsRequest, Nothing)
        End Sub
        
        Public Overloads Sub logoutAllOtherSessionsAsync(ByVal LogoutAllOtherSessionsRequest As Object, ByVal userState As Object)
            ' The callback is built once and reused for every asynchronous logout call.
            If (Me.logoutAllOtherSessionsOperationCompleted Is Nothing) Then
                Me.logoutAllOtherSessionsOperationCompleted = AddressOf Me.OnlogoutAllOtherSessionsOperationCompleted
            End If
            ' The request travels in a one-element array, matching the single Bare body element of
            ' this operation.
            Me.InvokeAsync("logoutAllOtherSessions", New Object() {LogoutAllOtherSessionsRequest}, Me.logoutAllOtherSessionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnlogoutAllOtherSessionsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed to logoutAllOtherSessionsCompleted.
            If (Not (Me.logoutAllOtherSessionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned unchanged, so a caller can match this completion to the
                ' call that started it.
                RaiseEvent logoutAllOtherSessionsCompleted(Me, New logoutAllOtherSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Object-typed operations, this request is strongly typed, so only a
        ''' disconnectConferenceAllRequest can be sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("disconnectConferenceAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function disconnectConferenceAll(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal disconnectConferenceAllRequest As disconnectConferenceAllRequest) As <System.Xml.Serialization.XmlElementAttribute("disconnectConferenceAllResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> disconnectConferenceAllResponse
            ' Synchronous call. The caller's thread waits for the whole round trip.
            Dim results() As Object = Me.Invoke("disconnectConferenceAll", New Object() {disconnectConferenceAllRequest})
            ' The first and only result is the disconnectConferenceAllResponse element.
            Return CType(results(0),disconnectConferenceAllResponse)
        End Function
        
        ''' <summary>
        ''' Shorthand overload with no state object.
        ''' </summary>
        Public Overloads Sub disconnectConferenceAllAsync(ByVal disconnectConferenceAllRequest As disconnectConferenceAllRequest)
            Me.disconnectConferenceAllAsync(disconnectConferenceAllRequest, Nothing)
        End Sub
        
        Public Overloads Sub disconnectConferenceAllAsync(ByVal disconnectConferenceAllRequest As disconnectConferenceAllRequest, ByVal userState As Object)
            ' Filled on the first asynchronous disconnect and kept for later ones.
            If (Me.disconnectConferenceAllOperationCompleted Is Nothing) Then
                Me.disconnectConferenceAllOperationCompleted = AddressOf Me.OndisconnectConferenceAllOperationCompleted
            End If
            ' Returns before the server replies. The outcome arrives only through the completion
            ' event.
            Me.InvokeAsync("disconnectConferenceAll", New Object() {disconnectConferenceAllRequest}, Me.disconnectConferenceAllOperationCompleted, userState)
        End Sub
        
        Private Sub OndisconnectConferenceAllOperationCompleted(ByVal arg As Object)
            ' A completion with no subscriber is discarded, including any error it carried.
            If (Not (Me.disconnectConferenceAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled when CancelAsync stopped it.
                RaiseEvent disconnectConferenceAllCompleted(Me, New disconnectConferenceAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed request and response pair for muteAudioServerAll, bound the same way as the other
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudioServerAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudioServerAll(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal muteAudioServerAllRequest As muteAudioServerAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteAudioServerAllResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> muteAudioServerAllResponse
            ' Waits for the service. Faults are thrown, not returned.
            Dim results() As Object = Me.Invoke("muteAudioServerAll", New Object() {muteAudioServerAllRequest})
            ' Unpacks the single response element.
            Return CType(results(0),muteAudioServerAllResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload forwarding to the full one.
        ''' </summary>
        Public Overloads Sub muteAudioServerAllAsync(ByVal muteAudioServerAllRequest As muteAudioServerAllRequest)
            Me.muteAudioServerAllAsync(muteAudioServerAllRequest, Nothing)
        End Sub
        
        Public Overloads Sub muteAudioServerAllAsync(ByVal muteAudioServerAllRequest As muteAudioServerAllRequest, ByVal userState As Object)
            ' The delegate is created once per proxy instance for this operation.
            If (Me.muteAudioServerAllOperationCompleted Is Nothing) Then
                Me.muteAudioServerAllOperationCompleted = AddressOf Me.OnmuteAudioServerAllOperationCompleted
            End If
            ' Starts the call without blocking.
            Me.InvokeAsync("muteAudioServerAll", New Object() {muteAudioServerAllRequest}, Me.muteAudioServerAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnmuteAudioServerAllOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no listener is attached.
            If (Not (Me.muteAudioServerAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base result fields into the operation's own event arguments.
                RaiseEvent muteAudioServerAllCompleted(Me, New muteAudioServerAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Bound like muteAudioServerAll, but sends its own request type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudioClientAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudioClientAll(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal muteAudioClientAllRequest As muteAudioClientAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteAudioClientAllResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> muteAudioClientAllResponse
            ' Blocks on the round trip to the service.
            Dim results() As Object = Me.Invoke("muteAudioClientAll", New Object() {muteAudioClientAllRequest})
            ' Throws on a type mismatch instead of returning Nothing.
            Return CType(results(0),muteAudioClientAllResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state.
        ''' </summary>
        Public Overloads Sub muteAudioClientAllAsync(ByVal muteAudioClientAllRequest As muteAudioClientAllRequest)
            Me.muteAudioClientAllAsync(muteAudioClientAllRequest, Nothing)
        End Sub
        
        Public Overloads Sub muteAudioClientAllAsync(ByVal muteAudioClientAllRequest As muteAudioClientAllRequest, ByVal userState As Object)
            ' The cached callback spares a new delegate on each call.
            If (Me.muteAudioClientAllOperationCompleted Is Nothing) Then
                Me.muteAudioClientAllOperationCompleted = AddressOf Me.OnmuteAudioClientAllOperationCompleted
            End If
            ' Non-blocking start. The completion is posted back through the captured context.
            Me.InvokeAsync("muteAudioClientAll", New Object() {muteAudioClientAllRequest}, Me.muteAudioClientAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnmuteAudioClientAllOperationCompleted(ByVal arg As Object)
            ' Guards against raising with no handlers.
            If (Not (Me.muteAudioClientAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the caller's userState back untouched.
                RaiseEvent muteAudioClientAllCompleted(Me, New muteAudioClientAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed request and response for muteVideoServerAll.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteVideoServerAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteVideoServerAll(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal muteVideoServerAllRequest As muteVideoServerAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteVideoServerAllResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> muteVideoServerAllResponse
            ' Single-argument synchronous invocation.
            Dim results() As Object = Me.Invoke("muteVideoServerAll", New Object() {muteVideoServerAllRequest})
            ' The first result slot carries the typed response.
            Return CType(results(0),muteVideoServerAllResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub muteVideoServerAllAsync(ByVal muteVideoServerAllRequest As muteVideoServerAllRequest)
            Me.muteVideoServerAllAsync(muteVideoServerAllRequest, Nothing)
        End Sub
        
        Public Overloads Sub muteVideoServerAllAsync(ByVal muteVideoServerAllRequest As muteVideoServerAllRequest, ByVal userState As Object)
            ' Lazy one-time delegate creation.
            If (Me.muteVideoServerAllOperationCompleted Is Nothing) Then
                Me.muteVideoServerAllOperationCompleted = AddressOf Me.OnmuteVideoServerAllOperationCompleted
            End If
            ' Returns immediately. The result arrives via muteVideoServerAllCompleted.
            Me.InvokeAsync("muteVideoServerAll", New Object() {muteVideoServerAllRequest}, Me.muteVideoServerAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnmuteVideoServerAllOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no result delivered.
            If (Not (Me.muteVideoServerAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base completion data into the typed arguments.
                RaiseEvent muteVideoServerAllCompleted(Me, New muteVideoServerAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed request and response for muteVideoClientAll.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteVideoClientAll", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteVideoClientAll(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal muteVideoClientAllRequest As muteVideoClientAllRequest) As <System.Xml.Serialization.XmlElementAttribute("muteVideoClientAllResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> muteVideoClientAllResponse
            ' Blocks until reply or fault.
            Dim results() As Object = Me.Invoke("muteVideoClientAll", New Object() {muteVideoClientAllRequest})
            ' Casts the single response element.
            Return CType(results(0),muteVideoClientAllResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub muteVideoClientAllAsync(ByVal muteVideoClientAllRequest As muteVideoClientAllRequest)
            Me.muteVideoClientAllAsync(muteVideoClientAllRequest, Nothing)
        End Sub
        
        Public Overloads Sub muteVideoClientAllAsync(ByVal muteVideoClientAllRequest As muteVideoClientAllRequest, ByVal userState As Object)
            ' Lazy one-time delegate creation for this operation.
            If (Me.muteVideoClientAllOperationCompleted Is Nothing) Then
                Me.muteVideoClientAllOperationCompleted = AddressOf Me.OnmuteVideoClientAllOperationCompleted
            End If
            ' Asynchronous start. The outcome comes only through the completion event.
            Me.InvokeAsync("muteVideoClientAll", New Object() {muteVideoClientAllRequest}, Me.muteVideoClientAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnmuteVideoClientAllOperationCompleted(ByVal arg As Object)
            ' Skipped when nothing listens.
            If (Not (Me.muteVideoClientAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes result, error, cancel flag and state on unchanged.
                RaiseEvent muteVideoClientAllCompleted(Me, New muteVideoClientAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request is Object-typed, like getActiveSessions. The response element name
        ''' OnetimeAccessResponse differs from the operation name, and the cast below relies on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getOnetimeAccessUrl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getOnetimeAccessUrl(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal OnetimeAccessRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("OnetimeAccessResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> OnetimeAccessResponse
            ' Synchronous call with the runtime-typed request.
            Dim results() As Object = Me.Invoke("getOnetimeAccessUrl", New Object() {OnetimeAccessRequest})
            ' Throws if the reply does not deserialize to OnetimeAccessResponse.
            Return CType(results(0),OnetimeAccessResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub getOnetimeAccessUrlAsync(ByVal OnetimeAccessRequest As Object)
            Me.getOnetimeAccessUrlAsync(OnetimeAccessRequest, Nothing)
        End Sub
        
        Public Overloads Sub getOnetimeAccessUrlAsync(ByVal OnetimeAccessRequest As Object, ByVal userState As Object)
            ' Callback built once and reused.
            If (Me.getOnetimeAccessUrlOperationCompleted Is Nothing) Then
                Me.getOnetimeAccessUrlOperationCompleted = AddressOf Me.OngetOnetimeAccessUrlOperationCompleted
            End If
            ' Starts without waiting for the service.
            Me.InvokeAsync("getOnetimeAccessUrl", New Object() {OnetimeAccessRequest}, Me.getOnetimeAccessUrlOperationCompleted, userState)
        End Sub
        
        Private Sub OngetOnetimeAccessUrlOperationCompleted(ByVal arg As Object)
            ' Result dropped when no handler is attached.
            If (Not (Me.getOnetimeAccessUrlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion fields for handlers of getOnetimeAccessUrlCompleted.
                RaiseEvent getOnetimeAccessUrlCompleted(Me, New getOnetimeAccessUrlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This response is an array, not a single object. XmlArray names the wrapper element, and
        ''' XmlArrayItem names each RoomAccessOption child. IsNullable false means items are not
        ''' written with an xsi:nil marker.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoomAccessOptions", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoomAccessOptions(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal RoomAccessOptionsRequest As RoomAccessOptionsRequest) As <System.Xml.Serialization.XmlArrayAttribute("RoomAccessOptionsResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1"), System.Xml.Serialization.XmlArrayItemAttribute("RoomAccessOption", IsNullable:=false)> RoomAccessOption()
            ' Invoke deserializes the wrapper and its children into one array stored in
            ' results(0).
            Dim results() As Object = Me.Invoke("getRoomAccessOptions", New Object() {RoomAccessOptionsRequest})
            ' The cast is to the array type RoomAccessOption(), not to a response class.
            Return CType(results(0),RoomAccessOption())
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub getRoomAccessOptionsAsync(ByVal RoomAccessOptionsRequest As RoomAccessOptionsRequest)
            Me.getRoomAccessOptionsAsync(RoomAccessOptionsRequest, Nothing)
        End Sub
        
        Public Overloads Sub getRoomAccessOptionsAsync(ByVal RoomAccessOptionsRequest As RoomAccessOptionsRequest, ByVal userState As Object)
            ' Lazy delegate creation, as for the other operations.
            If (Me.getRoomAccessOptionsOperationCompleted Is Nothing) Then
                Me.getRoomAccessOptionsOperationCompleted = AddressOf Me.OngetRoomAccessOptionsOperationCompleted
            End If
            ' Non-blocking start. The array reaches handlers through the event arguments.
            Me.InvokeAsync("getRoomAccessOptions", New Object() {RoomAccessOptionsRequest}, Me.getRoomAccessOptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRoomAccessOptionsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned options are discarded.
            If (Not (Me.getRoomAccessOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the array in slot zero, wrapped by the typed event
                ' arguments.
                RaiseEvent getRoomAccessOptionsCompleted(Me, New getRoomAccessOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Object-typed request, like the other untyped operations, and a PortalPrefixResponse
        ''' element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPortalPrefix", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPortalPrefix(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal PortalPrefixRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("PortalPrefixResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> PortalPrefixResponse
            ' Blocks for the reply.
            Dim results() As Object = Me.Invoke("getPortalPrefix", New Object() {PortalPrefixRequest})
            ' Unpacks the single response element.
            Return CType(results(0),PortalPrefixResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub getPortalPrefixAsync(ByVal PortalPrefixRequest As Object)
            Me.getPortalPrefixAsync(PortalPrefixRequest, Nothing)
        End Sub
        
        Public Overloads Sub getPortalPrefixAsync(ByVal PortalPrefixRequest As Object, ByVal userState As Object)
            ' Created once, then reused.
            If (Me.getPortalPrefixOperationCompleted Is Nothing) Then
                Me.getPortalPrefixOperationCompleted = AddressOf Me.OngetPortalPrefixOperationCompleted
            End If
            ' Returns immediately.
            Me.InvokeAsync("getPortalPrefix", New Object() {PortalPrefixRequest}, Me.getPortalPrefixOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPortalPrefixOperationCompleted(ByVal arg As Object)
            ' Skips raising when the event has no handlers.
            If (Not (Me.getPortalPrefixCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the base completion data.
                RaiseEvent getPortalPrefixCompleted(Me, New getPortalPrefixCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed request and response named after the operation itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getLoginAndWelcomeBanner", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLoginAndWelcomeBanner(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal getLoginAndWelcomeBannerRequest As getLoginAndWelcomeBannerRequest) As <System.Xml.Serialization.XmlElementAttribute("getLoginAndWelcomeBannerResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> getLoginAndWelcomeBannerResponse
            ' Synchronous round trip.
            Dim results() As Object = Me.Invoke("getLoginAndWelcomeBanner", New Object() {getLoginAndWelcomeBannerRequest})
            ' Casts the first result.
            Return CType(results(0),getLoginAndWelcomeBannerResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub getLoginAndWelcomeBannerAsync(ByVal getLoginAndWelcomeBannerRequest As getLoginAndWelcomeBannerRequest)
            Me.getLoginAndWelcomeBannerAsync(getLoginAndWelcomeBannerRequest, Nothing)
        End Sub
        
        Public Overloads Sub getLoginAndWelcomeBannerAsync(ByVal getLoginAndWelcomeBannerRequest As getLoginAndWelcomeBannerRequest, ByVal userState As Object)
            ' Lazy one-time delegate.
            If (Me.getLoginAndWelcomeBannerOperationCompleted Is Nothing) Then
                Me.getLoginAndWelcomeBannerOperationCompleted = AddressOf Me.OngetLoginAndWelcomeBannerOperationCompleted
            End If
            ' Asynchronous start.
            Me.InvokeAsync("getLoginAndWelcomeBanner", New Object() {getLoginAndWelcomeBannerRequest}, Me.getLoginAndWelcomeBannerOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLoginAndWelcomeBannerOperationCompleted(ByVal arg As Object)
            ' Nothing happens without a handler.
            If (Not (Me.getLoginAndWelcomeBannerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion for getLoginAndWelcomeBannerCompleted handlers.
                RaiseEvent getLoginAndWelcomeBannerCompleted(Me, New getLoginAndWelcomeBannerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed request and response for the account type query.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getUserAccountType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUserAccountType(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal getUserAccountTypeRequest As getUserAccountTypeRequest) As <System.Xml.Serialization.XmlElementAttribute("getUserAccountTypeResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> getUserAccountTypeResponse
            ' Blocks until answered.
            Dim results() As Object = Me.Invoke("getUserAccountType", New Object() {getUserAccountTypeRequest})
            ' Throws if the reply element has another type.
            Return CType(results(0),getUserAccountTypeResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload.
        ''' </summary>
        Public Overloads Sub getUserAccountTypeAsync(ByVal getUserAccountTypeRequest As getUserAccountTypeRequest)
            Me.getUserAccountTypeAsync(getUserAccountTypeRequest, Nothing)
        End Sub
        
        Public Overloads Sub getUserAccountTypeAsync(ByVal getUserAccountTypeRequest As getUserAccountTypeRequest, ByVal userState As Object)
            ' Lazily created and cached like every other completion callback here.
            If (Me.getUserAccountTypeOperationCompleted Is Nothing) Then
                Me.getUserAccountTypeOperationCompleted = AddressOf Me.OngetUserAccountTypeOperationCompleted
            End If
            ' Non-blocking start.
            Me.InvokeAsync("getUserAccountType", New Object() {getUserAccountTypeRequest}, Me.getUserAccountTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUserAccountTypeOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.getUserAccountTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Last of the typed completion wrappers.
                RaiseEvent getUserAccountTypeCompleted(Me, New getUserAccountTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member of the same signature and only forwards to it. A matching
        ''' pending call then completes with Cancelled set rather than with a result.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is the name localhost, in any letter
        ''' case, on port 1024 or higher. Host localhost on port 8080 gives True, while the numeric
        ''' loopback address gives False because only the host name is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A Nothing argument returns False before any parsing.
                Return false
            End If
            ' A relative or malformed string makes the Uri constructor throw UriFormatException,
            ' so such input raises an error instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A URL with no explicit port takes its scheme's default, 80 for http or 443 for
            ' https, and therefore fails this test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' AnonymousType true means this class has no named XML type and is matched through its
    ''' containing element. DebuggerStepThrough makes the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LogInRequest
        
        ''' <summary>
        ''' Holds the ClientType value, which is written to XML only while ClientTypeSpecified is
        ''' True.
        ''' </summary>
        Private clientTypeField As ClientType
        
        ''' <summary>
        ''' Defaults to False, so a new LogInRequest omits ClientType even after a value is assigned
        ''' unless this flag is also set.
        ''' </summary>
        Private clientTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer pairs this property with ClientTypeSpecified through the Specified name
        ''' suffix. Setting it does not set the flag.
        ''' </summary>
        Public Property ClientType() As ClientType
            Get
                Return Me.clientTypeField
            End Get
            Set
                Me.clientTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. When reading, the serializer sets it True if
        ''' the element was present, so False means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ClientTypeSpecified() As Boolean
            Get
                Return Me.clientTypeFieldSpecified
            End Get
            Set
                Me.clientTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two string children named exactly as the properties, in the service namespace. A Nothing
    ''' value is left out of the XML rather than sent as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RoomProfile
        
        Private roomProfileNameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' The property name is the element name on the wire, so renaming it changes what the
        ''' service receives.
        ''' </summary>
        Public Property roomProfileName() As String
            Get
                Return Me.roomProfileNameField
            End Get
            Set
                Me.roomProfileNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule: description is both the property and the element name.
        ''' </summary>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as RoomProfile, with recorderPrefix in place of roomProfileName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class Recorder
        
        Private recorderPrefixField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Serialized as a recorderPrefix element, which is omitted when the value is Nothing.
        ''' </summary>
        Public Property recorderPrefix() As String
            Get
                Return Me.recorderPrefixField
            End Get
            Set
                Me.recorderPrefixField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name description, matching the property exactly.
        ''' </summary>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
End Namespace
