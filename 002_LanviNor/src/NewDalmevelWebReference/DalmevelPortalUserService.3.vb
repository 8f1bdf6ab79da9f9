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
        Public Overloads Sub removeFromMyContactsAsync(ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field. Later calls for
            ' this operation reuse the same callback and do not allocate a new one.
            If (Me.removeFromMyContactsOperationCompleted Is Nothing) Then
                Me.removeFromMyContactsOperationCompleted = AddressOf Me.OnremoveFromMyContactsOperationCompleted
            End If
            ' This call returns at once. The reply, a SOAP fault or a transport error reaches the
            ' caller only through removeFromMyContactsCompleted. userState comes back in the event
            ' args and is the token CancelAsync takes, so overlapping calls need distinct values
            ' to be told apart.
            Me.InvokeAsync("removeFromMyContacts", New Object() {RemoveFromMyContactsRequest}, Me.removeFromMyContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request finishes, fails or is cancelled. arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync built for this call.
        ''' </summary>
        Private Sub OnremoveFromMyContactsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the response and any error are dropped without notice.
            If (Not (Me.removeFromMyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so handlers must check them
                ' before reading the result.
                RaiseEvent removeFromMyContactsCompleted(Me, New removeFromMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("search", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function search(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchRequest As SearchRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchResponse
            ' The string must equal this method's name, because Invoke looks up the SOAP metadata
            ' of the function by that name. Renaming the function without changing the string
            ' fails at run time. The style is Bare and the XmlElement attribute gives no name, so
            ' the parameter name SearchRequest becomes the body element name, and renaming the
            ' parameter changes the message sent. Invoke throws a SoapException for a server fault
            ' and a WebException for a network failure.
            Dim results() As Object = Me.Invoke("search", New Object() {SearchRequest})
            ' With the Bare style the reply body carries a single element, so only the first entry
            ' of results holds the response.
            Return CType(results(0),SearchResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchAsync(ByVal SearchRequest As SearchRequest)
            ' Passing Nothing as userState leaves no token for telling this call apart from other
            ' pending calls or for cancelling it alone.
            Me.searchAsync(SearchRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchAsync(ByVal SearchRequest As SearchRequest, ByVal userState As Object)
            ' The delegate is shared by every searchAsync call, and each call is kept apart by its
            ' userState, not by a separate callback.
            If (Me.searchOperationCompleted Is Nothing) Then
                Me.searchOperationCompleted = AddressOf Me.OnsearchOperationCompleted
            End If
            ' searchCompleted is the only place a failure of this call appears, because nothing is
            ' thrown back to the caller here.
            Me.InvokeAsync("search", New Object() {SearchRequest}, Me.searchOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchOperationCompleted(ByVal arg As Object)
            ' No handler means the search result is discarded.
            If (Not (Me.searchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchCompleted(Me, New searchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchByEntityID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchByEntityID(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchByEntityIDRequest As SearchByEntityIDRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchByEntityIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchByEntityIDResponse
            ' As with search, the name passed to Invoke and the parameter name
            ' SearchByEntityIDRequest are both part of the wire contract.
            Dim results() As Object = Me.Invoke("searchByEntityID", New Object() {SearchByEntityIDRequest})
            ' Holds the single response element from the Bare reply.
            Return CType(results(0),SearchByEntityIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchByEntityIDAsync(ByVal SearchByEntityIDRequest As SearchByEntityIDRequest)
            ' Sends with no userState, so completion cannot be matched to a specific request.
            Me.searchByEntityIDAsync(SearchByEntityIDRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchByEntityIDAsync(ByVal SearchByEntityIDRequest As SearchByEntityIDRequest, ByVal userState As Object)
            ' Created once and reused for every later searchByEntityIDAsync call.
            If (Me.searchByEntityIDOperationCompleted Is Nothing) Then
                Me.searchByEntityIDOperationCompleted = AddressOf Me.OnsearchByEntityIDOperationCompleted
            End If
            ' Returns immediately, and the outcome arrives only in searchByEntityIDCompleted.
            Me.InvokeAsync("searchByEntityID", New Object() {SearchByEntityIDRequest}, Me.searchByEntityIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchByEntityIDOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result and any error are lost.
            If (Not (Me.searchByEntityIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchByEntityIDCompleted(Me, New searchByEntityIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchByEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchByEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchByEmailRequest As SearchByEmailRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchByEmailResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchByEmailResponse
            ' The string "searchByEmail" must match this function's name for Invoke to find its
            ' metadata. Server faults are thrown from here as SoapException.
            Dim results() As Object = Me.Invoke("searchByEmail", New Object() {SearchByEmailRequest})
            ' Holds the single response element from the Bare reply.
            Return CType(results(0),SearchByEmailResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchByEmailAsync(ByVal SearchByEmailRequest As SearchByEmailRequest)
            ' No userState is supplied, so overlapping e-mail searches cannot be distinguished in
            ' the completed event.
            Me.searchByEmailAsync(SearchByEmailRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchByEmailAsync(ByVal SearchByEmailRequest As SearchByEmailRequest, ByVal userState As Object)
            ' The callback delegate is built once and then shared.
            If (Me.searchByEmailOperationCompleted Is Nothing) Then
                Me.searchByEmailOperationCompleted = AddressOf Me.OnsearchByEmailOperationCompleted
            End If
            ' Errors from this request surface as Error in searchByEmailCompleted, not as
            ' exceptions here.
            Me.InvokeAsync("searchByEmail", New Object() {SearchByEmailRequest}, Me.searchByEmailOperationCompleted, userState)
        End Sub
        
        Private Sub OnsearchByEmailOperationCompleted(ByVal arg As Object)
            ' If nothing subscribes, the reply is silently discarded.
            If (Not (Me.searchByEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchByEmailCompleted(Me, New searchByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getEntityByEntityID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getEntityByEntityID(<System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entityID", IsNullable:=false)> ByVal GetEntityByEntityIDRequest() As String) As <System.Xml.Serialization.XmlElementAttribute("GetEntityByEntityIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetEntityByEntityIDResponse
            ' Unlike the other operations, this one sends a bare String array. It is written as
            ' one wrapper element named after the parameter, with one entityID child per item.
            ' Because IsNullable is false, Nothing items are left out and are not sent as nil
            ' elements.
            Dim results() As Object = Me.Invoke("getEntityByEntityID", New Object() {GetEntityByEntityIDRequest})
            ' Holds the single response element, cast to GetEntityByEntityIDResponse.
            Return CType(results(0),GetEntityByEntityIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEntityByEntityIDAsync(ByVal GetEntityByEntityIDRequest() As String)
            ' The array is passed on as is with no userState.
            Me.getEntityByEntityIDAsync(GetEntityByEntityIDRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEntityByEntityIDAsync(ByVal GetEntityByEntityIDRequest() As String, ByVal userState As Object)
            ' The delegate is created lazily and reused for later lookups.
            If (Me.getEntityByEntityIDOperationCompleted Is Nothing) Then
                Me.getEntityByEntityIDOperationCompleted = AddressOf Me.OngetEntityByEntityIDOperationCompleted
            End If
            ' The array is wrapped in an Object array of one item, so it travels as a single body
            ' element and is not spread over several parameters.
            Me.InvokeAsync("getEntityByEntityID", New Object() {GetEntityByEntityIDRequest}, Me.getEntityByEntityIDOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEntityByEntityIDOperationCompleted(ByVal arg As Object)
            ' No handler means the lookup result and any error vanish.
            If (Not (Me.getEntityByEntityIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEntityByEntityIDCompleted(Me, New getEntityByEntityIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("inviteToConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function inviteToConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal InviteToConferenceRequest As InviteToConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("InviteToConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> InviteToConferenceResponse
            ' Invoke blocks until the server replies or the request times out, and a fault is
            ' thrown as SoapException.
            Dim results() As Object = Me.Invoke("inviteToConference", New Object() {InviteToConferenceRequest})
            Return CType(results(0),InviteToConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub inviteToConferenceAsync(ByVal InviteToConferenceRequest As InviteToConferenceRequest)
            ' Overlapping invitations sent through this overload share the Nothing state and
            ' cannot be told apart on completion.
            Me.inviteToConferenceAsync(InviteToConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub inviteToConferenceAsync(ByVal InviteToConferenceRequest As InviteToConferenceRequest, ByVal userState As Object)
            ' The callback is built once per proxy instance.
            If (Me.inviteToConferenceOperationCompleted Is Nothing) Then
                Me.inviteToConferenceOperationCompleted = AddressOf Me.OninviteToConferenceOperationCompleted
            End If
            ' The outcome is reported only through inviteToConferenceCompleted.
            Me.InvokeAsync("inviteToConference", New Object() {InviteToConferenceRequest}, Me.inviteToConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OninviteToConferenceOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, an invitation failure goes unreported.
            If (Not (Me.inviteToConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inviteToConferenceCompleted(Me, New inviteToConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("cancelOutboundCall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function cancelOutboundCall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CancelOutboundCallRequest As CancelOutboundCallRequest) As <System.Xml.Serialization.XmlElementAttribute("CancelOutboundCallResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CancelOutboundCallResponse
            ' The name string must stay in step with the function name, as Invoke resolves the
            ' operation by it.
            Dim results() As Object = Me.Invoke("cancelOutboundCall", New Object() {CancelOutboundCallRequest})
            Return CType(results(0),CancelOutboundCallResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub cancelOutboundCallAsync(ByVal CancelOutboundCallRequest As CancelOutboundCallRequest)
            ' No userState is given, so this cancel request cannot itself be cancelled on its own
            ' through CancelAsync.
            Me.cancelOutboundCallAsync(CancelOutboundCallRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub cancelOutboundCallAsync(ByVal CancelOutboundCallRequest As CancelOutboundCallRequest, ByVal userState As Object)
            ' The delegate is reused across calls.
            If (Me.cancelOutboundCallOperationCompleted Is Nothing) Then
                Me.cancelOutboundCallOperationCompleted = AddressOf Me.OncancelOutboundCallOperationCompleted
            End If
            ' Returns before the server acts, and the result arrives in
            ' cancelOutboundCallCompleted.
            Me.InvokeAsync("cancelOutboundCall", New Object() {CancelOutboundCallRequest}, Me.cancelOutboundCallOperationCompleted, userState)
        End Sub
        
        Private Sub OncancelOutboundCallOperationCompleted(ByVal arg As Object)
            ' An unobserved completion drops the response and any error.
            If (Not (Me.cancelOutboundCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent cancelOutboundCallCompleted(Me, New cancelOutboundCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("joinConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function joinConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal JoinConferenceRequest As JoinConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("JoinConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> JoinConferenceResponse
            ' A server fault is raised here as SoapException, and a network failure as
            ' WebException.
            Dim results() As Object = Me.Invoke("joinConference", New Object() {JoinConferenceRequest})
            Return CType(results(0),JoinConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub joinConferenceAsync(ByVal JoinConferenceRequest As JoinConferenceRequest)
            ' Calls the two-argument overload with Nothing as userState.
            Me.joinConferenceAsync(JoinConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub joinConferenceAsync(ByVal JoinConferenceRequest As JoinConferenceRequest, ByVal userState As Object)
            ' The callback is allocated once and then shared.
            If (Me.joinConferenceOperationCompleted Is Nothing) Then
                Me.joinConferenceOperationCompleted = AddressOf Me.OnjoinConferenceOperationCompleted
            End If
            ' Completion, failure and cancellation all arrive through joinConferenceCompleted.
            Me.InvokeAsync("joinConference", New Object() {JoinConferenceRequest}, Me.joinConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnjoinConferenceOperationCompleted(ByVal arg As Object)
            ' With no handler the join result is discarded.
            If (Not (Me.joinConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent joinConferenceCompleted(Me, New joinConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("joinIPCConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function joinIPCConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("JoinIPCConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> JoinIPCConferenceResponse
            ' Has the same wire rules as the other operations: the Invoke name and the parameter
            ' name form part of the message.
            Dim results() As Object = Me.Invoke("joinIPCConference", New Object() {JoinIPCConferenceRequest})
            Return CType(results(0),JoinIPCConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub joinIPCConferenceAsync(ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest)
            ' No userState, so the completion cannot be tied to a particular join request.
            Me.joinIPCConferenceAsync(JoinIPCConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub joinIPCConferenceAsync(ByVal JoinIPCConferenceRequest As JoinIPCConferenceRequest, ByVal userState As Object)
            ' The delegate is kept in a field after first use.
            If (Me.joinIPCConferenceOperationCompleted Is Nothing) Then
                Me.joinIPCConferenceOperationCompleted = AddressOf Me.OnjoinIPCConferenceOperationCompleted
            End If
            ' Only joinIPCConferenceCompleted reports the outcome.
            Me.InvokeAsync("joinIPCConference", New Object() {JoinIPCConferenceRequest}, Me.joinIPCConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnjoinIPCConferenceOperationCompleted(ByVal arg As Object)
            ' If no one listens, errors from this call are lost.
            If (Not (Me.joinIPCConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent joinIPCConferenceCompleted(Me, New joinIPCConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("directCall", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function directCall(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal DirectCallRequest As DirectCallRequest) As <System.Xml.Serialization.XmlElementAttribute("DirectCallResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> DirectCallResponse
            ' Blocks the calling thread until the reply arrives, and faults are thrown as
            ' SoapException.
            Dim results() As Object = Me.Invoke("directCall", New Object() {DirectCallRequest})
            Return CType(results(0),DirectCallResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub directCallAsync(ByVal DirectCallRequest As DirectCallRequest)
            ' Delegates to the overload with Nothing as userState.
            Me.directCallAsync(DirectCallRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub directCallAsync(ByVal DirectCallRequest As DirectCallRequest, ByVal userState As Object)
            ' The callback is created on first use and then reused.
            If (Me.directCallOperationCompleted Is Nothing) Then
                Me.directCallOperationCompleted = AddressOf Me.OndirectCallOperationCompleted
            End If
            ' Returns before the call is placed, and the outcome comes back through
            ' directCallCompleted.
            Me.InvokeAsync("directCall", New Object() {DirectCallRequest}, Me.directCallOperationCompleted, userState)
        End Sub
        
        Private Sub OndirectCallOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the call result and any error are dropped.
            If (Not (Me.directCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent directCallCompleted(Me, New directCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getParticipants", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getParticipants(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetParticipantsRequest As GetParticipantsRequest) As <System.Xml.Serialization.XmlElementAttribute("GetParticipantsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetParticipantsResponse
            ' Invoke resolves this operation by the string "getParticipants", so the string must
            ' match the function name.
            Dim results() As Object = Me.Invoke("getParticipants", New Object() {GetParticipantsRequest})
            Return CType(results(0),GetParticipantsResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getParticipantsAsync(ByVal GetParticipantsRequest As GetParticipantsRequest)
            ' With no userState, simultaneous participant queries cannot be told apart.
            Me.getParticipantsAsync(GetParticipantsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getParticipantsAsync(ByVal GetParticipantsRequest As GetParticipantsRequest, ByVal userState As Object)
            ' The delegate is built once per proxy.
            If (Me.getParticipantsOperationCompleted Is Nothing) Then
                Me.getParticipantsOperationCompleted = AddressOf Me.OngetParticipantsOperationCompleted
            End If
            ' The participant list is delivered only in getParticipantsCompleted.
            Me.InvokeAsync("getParticipants", New Object() {GetParticipantsRequest}, Me.getParticipantsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetParticipantsOperationCompleted(ByVal arg As Object)
            ' No handler means the list is discarded.
            If (Not (Me.getParticipantsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getParticipantsCompleted(Me, New getParticipantsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("leaveConference", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function leaveConference(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LeaveConferenceRequest As LeaveConferenceRequest) As <System.Xml.Serialization.XmlElementAttribute("LeaveConferenceResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LeaveConferenceResponse
            ' A fault from the server is thrown here as SoapException.
            Dim results() As Object = Me.Invoke("leaveConference", New Object() {LeaveConferenceRequest})
            Return CType(results(0),LeaveConferenceResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub leaveConferenceAsync(ByVal LeaveConferenceRequest As LeaveConferenceRequest)
            ' Passes Nothing as userState.
            Me.leaveConferenceAsync(LeaveConferenceRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub leaveConferenceAsync(ByVal LeaveConferenceRequest As LeaveConferenceRequest, ByVal userState As Object)
            ' The callback is created lazily and shared.
            If (Me.leaveConferenceOperationCompleted Is Nothing) Then
                Me.leaveConferenceOperationCompleted = AddressOf Me.OnleaveConferenceOperationCompleted
            End If
            ' Completion is reported only through leaveConferenceCompleted.
            Me.InvokeAsync("leaveConference", New Object() {LeaveConferenceRequest}, Me.leaveConferenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnleaveConferenceOperationCompleted(ByVal arg As Object)
            ' Unobserved completions lose any error from leaving.
            If (Not (Me.leaveConferenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent leaveConferenceCompleted(Me, New leaveConferenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("muteAudio", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function muteAudio(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MuteAudioRequest As MuteAudioRequest) As <System.Xml.Serialization.XmlElementAttribute("MuteAudioResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MuteAudioResponse
            ' The name string must match the function name for Invoke.
            Dim results() As Object = Me.Invoke("muteAudio", New Object() {MuteAudioRequest})
            Return CType(results(0),MuteAudioResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub muteAudioAsync(ByVal MuteAudioRequest As MuteAudioRequest)
            ' No userState is given, so mute requests in flight are indistinguishable on
            ' completion.
            Me.muteAudioAsync(MuteAudioRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub muteAudioAsync(ByVal MuteAudioRequest As MuteAudioRequest, ByVal userState As Object)
            ' The delegate is allocated once.
            If (Me.muteAudioOperationCompleted Is Nothing) Then
                Me.muteAudioOperationCompleted = AddressOf Me.OnmuteAudioOperationCompleted
            End If
            ' The result of muting arrives in muteAudioCompleted, not here.
            Me.InvokeAsync("muteAudio", New Object() {MuteAudioRequest}, Me.muteAudioOperationCompleted, userState)
        End Sub
        
        Private Sub OnmuteAudioOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed mute goes unreported.
            If (Not (Me.muteAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent muteAudioCompleted(Me, New muteAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("unmuteAudio", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function unmuteAudio(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UnmuteAudioRequest As UnmuteAudioRequest) As <System.Xml.Serialization.XmlElementAttribute("UnmuteAudioResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UnmuteAudioResponse
            ' Faults surface as SoapException thrown from this call.
            Dim results() As Object = Me.Invoke("unmuteAudio", New Object() {UnmuteAudioRequest})
            Return CType(results(0),UnmuteAudioResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub unmuteAudioAsync(ByVal UnmuteAudioRequest As UnmuteAudioRequest)
            ' Calls the overload with Nothing as userState.
            Me.unmuteAudioAsync(UnmuteAudioRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub unmuteAudioAsync(ByVal UnmuteAudioRequest As UnmuteAudioRequest, ByVal userState As Object)
            ' The callback is created on first use.
            If (Me.unmuteAudioOperationCompleted Is Nothing) Then
                Me.unmuteAudioOperationCompleted = AddressOf Me.OnunmuteAudioOperationCompleted
            End If
            ' Completion, error or cancellation are reported through unmuteAudioCompleted only.
            Me.InvokeAsync("unmuteAudio", New Object() {UnmuteAudioRequest}, Me.unmuteAudioOperationCompleted, userState)
        End Sub
        
        Private Sub OnunmuteAudioOperationCompleted(ByVal arg As Object)
            ' No handler means the unmute result and any error are dropped.
            If (Not (Me.unmuteAudioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent unmuteAudioCompleted(Me, New unmuteAudioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("startVideo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function startVideo(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal StartVideoRequest As StartVideoRequest) As <System.Xml.Serialization.XmlElementAttribute("StartVideoResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> StartVideoResponse
            ' The name string must stay equal to the function name, and server faults are thrown
            ' as SoapException.
            Dim results() As Object = Me.Invoke("startVideo", New Object() {StartVideoRequest})
            Return CType(results(0),StartVideoResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub startVideoAsync(ByVal StartVideoRequest As StartVideoRequest)
            ' Passes Nothing as userState, so the request cannot be matched or cancelled on its
            ' own.
            Me.startVideoAsync(StartVideoRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub startVideoAsync(ByVal StartVideoRequest As StartVideoRequest, ByVal userState As Object)
            ' The completion delegate is created once and reused by later startVideoAsync calls.
            If (Me.startVideoOperationCompleted Is Nothing) Then
                Me.startVideoOperationCompleted = AddressOf Me.OnstartVideoOperationCompleted
            End If
            ' Returns immediately, and the outcome is delivered only through the completion
            ' callback.
            Me.InvokeAsync("startVideo", New Object() {StartVideoRequest}, Me.startVideoOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
