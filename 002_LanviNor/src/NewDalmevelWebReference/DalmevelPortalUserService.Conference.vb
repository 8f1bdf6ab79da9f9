' Client-side SOAP proxy operations for a conference and call portal user service, each sending
' one request element over HTTP and getting back one response element. Every operation follows the
' same pattern. A blocking function passes its request to the base class Invoke and casts the
' first result. Two async overloads route to InvokeAsync, with the shorter one supplying Nothing
' as the user state. A private callback turns the base class's completion arguments into a typed
' completed event, and each operation's callback delegate field is created on first async use and
' then reused.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("inviteToConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function inviteToConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal InviteToConferenceRequest As InviteToConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("InviteToConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> InviteToConferenceResponse
            ' Invoke finds this function by the name string, serializes the request as the whole
            ' SOAP body (bare, literal XML), posts it and blocks until the reply arrives. The name
            ' string must match this function's name exactly, or the base class cannot find its
            ' serialization details. A SOAP fault or HTTP failure surfaces here as an exception,
            ' not as a result.
            Dim results() As Object = Me.Invoke("inviteToConference", New Object() {InviteToConferenceRequest})
            ' Element 0 holds the function's return value. If it is Nothing the cast returns
            ' Nothing, so callers should check before reading members.
            Return CType(results(0),InviteToConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub inviteToConferenceAsync(ByVal InviteToConferenceRequest As InviteToConferenceRequest)
            ' The user state is Nothing here. Use the two-argument overload when several
            ' invitations may be outstanding and the handler must tell them apart, or when a
            ' specific call may need cancelling.
            Me.inviteToConferenceAsync(InviteToConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub inviteToConferenceAsync(ByVal InviteToConferenceRequest As InviteToConferenceRequest, ByVal userState As Object)
            ' The delegate is created once per proxy instance and cached in the field, so later
            ' async calls of this operation reuse it instead of allocating a new one.
            If (Me.inviteToConferenceOperationCompleted Is Nothing) Then
                Me.inviteToConferenceOperationCompleted = AddressOf Me.OninviteToConferenceOperationCompleted
            End If
            ' InvokeAsync starts the request and returns at once. When the call ends, the cached
            ' delegate receives an InvokeCompletedEventArgs carrying the results, any error, the
            ' cancelled flag and this userState, posted through the synchronization context
            ' captured at the start, so in a UI application the handler runs on the starting
            ' thread. The same userState is the token the base class CancelAsync accepts to cancel
            ' this call.
            Me.InvokeAsync("inviteToConference", New Object() {InviteToConferenceRequest}, Me.inviteToConferenceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion arguments as Object and relays them to subscribers
        ''' of inviteToConferenceCompleted.
        ''' </summary>
        Private Sub OninviteToConferenceOperationCompleted(ByVal arg As Object)
            ' The field tested is the event's hidden backing delegate, which stays Nothing while
            ' no handler is attached. In that case nothing is allocated and the outcome, including
            ' any error, is dropped.
            If (Not (Me.inviteToConferenceCompletedEvent) Is Nothing) Then
                ' The argument is the InvokeCompletedEventArgs built by InvokeAsync, so this cast
                ' matches what the base class passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the same four values unchanged. Handlers should check
                ' Error and Cancelled before reading the response.
                RaiseEvent inviteToConferenceCompleted(Me, New inviteToConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("cancelOutboundCall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function cancelOutboundCall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CancelOutboundCallRequest As CancelOutboundCallRequest) As <System.Xml.Serialization.XmlElementAttribute("CancelOutboundCallResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CancelOutboundCallResponse
            ' Same blocking path as the other operations: the single request object becomes the
            ' SOAP body, and the call waits for the matching response element.
            Dim results() As Object = Me.Invoke("cancelOutboundCall", New Object() {CancelOutboundCallRequest})
            Return CType(results(0),CancelOutboundCallResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cancelOutboundCallAsync(ByVal CancelOutboundCallRequest As CancelOutboundCallRequest)
            ' Delegates to the two-argument overload, so both async entry points share one code
            ' path and one cached callback.
            Me.cancelOutboundCallAsync(CancelOutboundCallRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cancelOutboundCallAsync(ByVal CancelOutboundCallRequest As CancelOutboundCallRequest, ByVal userState As Object)
            ' Each operation has its own callback field, so a completion can only be routed to
            ' that operation's typed event.
            If (Me.cancelOutboundCallOperationCompleted Is Nothing) Then
                Me.cancelOutboundCallOperationCompleted = AddressOf Me.OncancelOutboundCallOperationCompleted
            End If
            Me.InvokeAsync("cancelOutboundCall", New Object() {CancelOutboundCallRequest}, Me.cancelOutboundCallOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelOutboundCallOperationCompleted(ByVal arg As Object)
            ' With no handler attached to cancelOutboundCallCompleted, an async cancel request
            ' finishes silently, and any fault it returned goes unseen.
            If (Not (Me.cancelOutboundCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelOutboundCallCompleted(Me, New cancelOutboundCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("joinConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function joinConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal JoinConferenceRequest As JoinConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("JoinConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> JoinConferenceResponse
            ' Worked trace: joinConference(req) sends the array {req}, the reply deserializes to a
            ' one-element array, and element 0 is returned as the JoinConferenceResponse.
            Dim results() As Object = Me.Invoke("joinConference", New Object() {JoinConferenceRequest})
            Return CType(results(0),JoinConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub joinConferenceAsync(ByVal JoinConferenceRequest As JoinConferenceRequest)
            Me.joinConferenceAsync(JoinConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub joinConferenceAsync(ByVal JoinConferenceRequest As JoinConferenceRequest, ByVal userState As Object)
            ' Assigned only while the field is still Nothing, so repeated async joins on one proxy
            ' keep the first delegate.
            If (Me.joinConferenceOperationCompleted Is Nothing) Then
                Me.joinConferenceOperationCompleted = AddressOf Me.OnjoinConferenceOperationCompleted
            End If
            ' Several joins may be in flight on one proxy. The userState passed here is the only
            ' value in the completed event that tells them apart.
            Me.InvokeAsync("joinConference", New Object() {JoinConferenceRequest}, Me.joinConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnjoinConferenceOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when joinConferenceCompleted has no subscribers, so attach
            ' handlers before starting the async call.
            If (Not (Me.joinConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent joinConferenceCompleted(Me, New joinConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("joinIPCConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function joinIPCConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("JoinIPCConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> JoinIPCConferenceResponse
            ' Blocks the calling thread for the full round trip. In UI code, prefer
            ' joinIPCConferenceAsync so the interface stays responsive.
            Dim results() As Object = Me.Invoke("joinIPCConference", New Object() {JoinIPCConferenceRequest})
            Return CType(results(0),JoinIPCConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub joinIPCConferenceAsync(ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest)
            Me.joinIPCConferenceAsync(JoinIPCConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub joinIPCConferenceAsync(ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest, ByVal userState As Object)
            ' The cached delegate points at OnjoinIPCConferenceOperationCompleted, which maps the
            ' generic completion onto the typed joinIPCConference event.
            If (Me.joinIPCConferenceOperationCompleted Is Nothing) Then
                Me.joinIPCConferenceOperationCompleted = AddressOf Me.OnjoinIPCConferenceOperationCompleted
            End If
            ' The request array and the operation name mirror the synchronous joinIPCConference.
            ' Changing one without the other breaks the lookup the base class does by name.
            Me.InvokeAsync("joinIPCConference", New Object() {JoinIPCConferenceRequest}, Me.joinIPCConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnjoinIPCConferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.joinIPCConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event's sender is this proxy instance, so one handler shared among several
                ' proxies can tell which one finished.
                RaiseEvent joinIPCConferenceCompleted(Me, New joinIPCConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("directCall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function directCall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal DirectCallRequest As DirectCallRequest) As <System.Xml.Serialization.XmlElementAttribute("DirectCallResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> DirectCallResponse
            ' The directCall request travels alone as the body element, and exceptions from
            ' transport or SOAP faults propagate to the caller unchanged.
            Dim results() As Object = Me.Invoke("directCall", New Object() {DirectCallRequest})
            Return CType(results(0),DirectCallResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub directCallAsync(ByVal DirectCallRequest As DirectCallRequest)
            ' A convenience overload that sets no user state. Completed events raised from it
            ' report Nothing as UserState.
            Me.directCallAsync(DirectCallRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub directCallAsync(ByVal DirectCallRequest As DirectCallRequest, ByVal userState As Object)
            If (Me.directCallOperationCompleted Is Nothing) Then
                Me.directCallOperationCompleted = AddressOf Me.OndirectCallOperationCompleted
            End If
            ' Returns before the call is placed on the network. The outcome arrives only through
            ' directCallCompleted, raised from OndirectCallOperationCompleted.
            Me.InvokeAsync("directCall", New Object() {DirectCallRequest}, Me.directCallOperationCompleted, userState)
        End Sub
        
        Private Sub OndirectCallOperationCompleted(ByVal arg As Object)
            If (Not (Me.directCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If the call failed, Error holds the exception and the handler receives it here
                ' instead of a thrown exception.
                RaiseEvent directCallCompleted(Me, New directCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getParticipants", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getParticipants(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetParticipantsRequest As GetParticipantsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetParticipantsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetParticipantsResponse
            ' The participant list comes back inside the GetParticipantsResponse element that
            ' element 0 holds once deserialized.
            Dim results() As Object = Me.Invoke("getParticipants", New Object() {GetParticipantsRequest})
            Return CType(results(0),GetParticipantsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getParticipantsAsync(ByVal GetParticipantsRequest As GetParticipantsRequest)
            Me.getParticipantsAsync(GetParticipantsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getParticipantsAsync(ByVal GetParticipantsRequest As GetParticipantsRequest, ByVal userState As Object)
            ' The lazy assignment makes the first async call on a proxy slightly costlier than
            ' later ones. The behavior is the same either way.
            If (Me.getParticipantsOperationCompleted Is Nothing) Then
                Me.getParticipantsOperationCompleted = AddressOf Me.OngetParticipantsOperationCompleted
            End If
            ' Completion of the participants query is reported through getParticipantsCompleted.
            ' Cancelling with the same userState ends this query alone.
            Me.InvokeAsync("getParticipants", New Object() {GetParticipantsRequest}, Me.getParticipantsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetParticipantsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getParticipantsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array. The typed argument class decides how the
                ' response is exposed to handlers.
                RaiseEvent getParticipantsCompleted(Me, New getParticipantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("leaveConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function leaveConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LeaveConferenceRequest As LeaveConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("LeaveConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LeaveConferenceResponse
            ' Sends the leave request and waits. A thrown exception means the server's response
            ' was not obtained, so the caller cannot assume the leave took effect.
            Dim results() As Object = Me.Invoke("leaveConference", New Object() {LeaveConferenceRequest})
            Return CType(results(0),LeaveConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub leaveConferenceAsync(ByVal LeaveConferenceRequest As LeaveConferenceRequest)
            Me.leaveConferenceAsync(LeaveConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub leaveConferenceAsync(ByVal LeaveConferenceRequest As LeaveConferenceRequest, ByVal userState As Object)
            ' The leave callback is cached separately from the join callbacks, so joining and
            ' leaving can complete independently on the same proxy.
            If (Me.leaveConferenceOperationCompleted Is Nothing) Then
                Me.leaveConferenceOperationCompleted = AddressOf Me.OnleaveConferenceOperationCompleted
            End If
            ' The userState supplied here is echoed back in leaveConferenceCompleted. This lets a
            ' handler match the completion to the conference it was leaving.
            Me.InvokeAsync("leaveConference", New Object() {LeaveConferenceRequest}, Me.leaveConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnleaveConferenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.leaveConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent leaveConferenceCompleted(Me, New leaveConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudio", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudio(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MuteAudioRequest As MuteAudioRequest) As <System.Xml.Serialization.XmlElementAttribute("MuteAudioResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MuteAudioResponse
            ' The mute request is sent as its own body element. The returned MuteAudioResponse is
            ' the only confirmation this function gives.
            Dim results() As Object = Me.Invoke("muteAudio", New Object() {MuteAudioRequest})
            Return CType(results(0),MuteAudioResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub muteAudioAsync(ByVal MuteAudioRequest As MuteAudioRequest)
            Me.muteAudioAsync(MuteAudioRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub muteAudioAsync(ByVal MuteAudioRequest As MuteAudioRequest, ByVal userState As Object)
            ' Like every other operation here, the callback field is filled on first use and never
            ' cleared afterwards.
            If (Me.muteAudioOperationCompleted Is Nothing) Then
                Me.muteAudioOperationCompleted = AddressOf Me.OnmuteAudioOperationCompleted
            End If
            ' Starts the mute asynchronously. If the caller needs ordering between mute and
            ' unmute, it must wait for muteAudioCompleted before starting unmuteAudioAsync.
            Me.InvokeAsync("muteAudio", New Object() {MuteAudioRequest}, Me.muteAudioOperationCompleted, userState)
        End Sub
        
        Private Sub OnmuteAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.muteAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteAudioCompleted(Me, New muteAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("unmuteAudio", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function unmuteAudio(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UnmuteAudioRequest As UnmuteAudioRequest) As <System.Xml.Serialization.XmlElementAttribute("UnmuteAudioResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UnmuteAudioResponse
            ' Mirrors muteAudio: one request element is sent, and element 0 of the reply is cast
            ' to UnmuteAudioResponse.
            Dim results() As Object = Me.Invoke("unmuteAudio", New Object() {UnmuteAudioRequest})
            Return CType(results(0),UnmuteAudioResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub unmuteAudioAsync(ByVal UnmuteAudioRequest As UnmuteAudioRequest)
            Me.unmuteAudioAsync(UnmuteAudioRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub unmuteAudioAsync(ByVal UnmuteAudioRequest As UnmuteAudioRequest, ByVal userState As Object)
            If (Me.unmuteAudioOperationCompleted Is Nothing) Then
                Me.unmuteAudioOperationCompleted = AddressOf Me.OnunmuteAudioOperationCompleted
            End If
            ' Started independently of any pending mute call. Completions of the two operations
            ' arrive through separate events.
            Me.InvokeAsync("unmuteAudio", New Object() {UnmuteAudioRequest}, Me.unmuteAudioOperationCompleted, userState)
        End Sub
        
        Private Sub OnunmuteAudioOperationCompleted(ByVal arg As Object)
            If (Not (Me.unmuteAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four completion values pass through untouched, so Cancelled is true only
                ' when the base class reports this call as cancelled.
                RaiseEvent unmuteAudioCompleted(Me, New unmuteAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("startVideo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function startVideo(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StartVideoRequest As StartVideoRequest) As <System.Xml.Serialization.XmlElementAttribute("StartVideoResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StartVideoResponse
            ' Sends the start request and blocks. The returned StartVideoResponse is Nothing if
            ' element 0 is Nothing.
            Dim results() As Object = Me.Invoke("startVideo", New Object() {StartVideoRequest})
            Return CType(results(0),StartVideoResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub startVideoAsync(ByVal StartVideoRequest As StartVideoRequest)
            Me.startVideoAsync(StartVideoRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub startVideoAsync(ByVal StartVideoRequest As StartVideoRequest, ByVal userState As Object)
            If (Me.startVideoOperationCompleted Is Nothing) Then
                Me.startVideoOperationCompleted = AddressOf Me.OnstartVideoOperationCompleted
            End If
            ' The start and stop operations each keep their own callback and event, so a pending
            ' start and a pending stop report separately.
            Me.InvokeAsync("startVideo", New Object() {StartVideoRequest}, Me.startVideoOperationCompleted, userState)
        End Sub
        
        Private Sub OnstartVideoOperationCompleted(ByVal arg As Object)
            If (Not (Me.startVideoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent startVideoCompleted(Me, New startVideoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute fixes the SOAP action to stopVideo with bare, literal message style,
        ''' matching every other operation here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("stopVideo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function stopVideo(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StopVideoRequest As StopVideoRequest) As <System.Xml.Serialization.XmlElementAttribute("StopVideoResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StopVideoResponse
            Dim results() As Object = Me.Invoke("stopVideo", New Object() {StopVideoRequest})
            Return CType(results(0),StopVideoResponse)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as the user state and forwards to the two-argument overload below.
        ''' </summary>
        Public Overloads Sub stopVideoAsync(ByVal StopVideoRequest As StopVideoRequest)
            Me.stopVideoAsync(StopVideoRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full async entry point: it ensures the callback exists and then queues the stop
        ''' request with the caller's state.
        ''' </summary>
        Public Overloads Sub stopVideoAsync(ByVal StopVideoRequest As StopVideoRequest, ByVal userState As Object)
            If (Me.stopVideoOperationCompleted Is Nothing) Then
                Me.stopVideoOperationCompleted = AddressOf Me.OnstopVideoOperationCompleted
            End If
            ' The operation name must match the synchronous stopVideo function, since the base
            ' class reads that function's attributes to build the message.
            Me.InvokeAsync("stopVideo", New Object() {StopVideoRequest}, Me.stopVideoOperationCompleted, userState)
        End Sub
        
        Private Sub OnstopVideoOperationCompleted(ByVal arg As Object)
            If (Not (Me.stopVideoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured synchronization context, so subscribers of
                ' stopVideoCompleted receive the outcome on the thread that started the call when
                ' one was captured.
                RaiseEvent stopVideoCompleted(Me, New stopVideoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
