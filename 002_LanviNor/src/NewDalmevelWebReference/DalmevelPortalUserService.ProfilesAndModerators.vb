' Client-side SOAP calls to the portal user service for user names, room entities, invitation
' content, room profiles, moderator URLs and PINs, conference IDs, auth tokens, scheduled rooms
' and portal features. Each operation comes as a set of four members: a blocking function that
' hands its request object to the base class's Invoke and casts the first result, two Async subs
' that start the same call through InvokeAsync, and a private handler that turns the finished call
' into the operation's Completed event. The Async path keeps one completion delegate field per
' operation, filled on first use and reused afterwards. Callers of the Async methods must attach
' the Completed handler before the reply arrives and must read failures from the event's Error
' value, because nothing is thrown on that path.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace NewDalmevelWebReference
    
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal with Bare parameters: the GetUserNameRequest object itself is
        ''' serialized as the SOAP body element in the service's namespace, with no wrapper element
        ''' named after the operation, and the reply body is read back as a GetUserNameResponse
        ''' element. The first attribute argument is the SOAPAction value sent with the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getUserName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUserName(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal GetUserNameRequest As GetUserNameRequest) As <System.Xml.Serialization.XmlElementAttribute("GetUserNameResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> GetUserNameResponse
            ' Invoke blocks the calling thread until the reply arrives or the client's Timeout
            ' runs out. It finds this method's SOAP metadata by the name string, so the string
            ' must equal the function's own name. A SOAP fault is thrown as a SoapException rather
            ' than returned, so the next line runs only on a successful reply.
            Dim results() As Object = Me.Invoke("getUserName", New Object() {GetUserNameRequest})
            ' Index 0 of the results array holds the deserialized return value; Bare style with a
            ' single request object leaves no out values after it.
            Return CType(results(0),GetUserNameResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUserNameAsync(ByVal GetUserNameRequest As GetUserNameRequest)
            ' Forwarding Nothing as userState means the Completed event reports UserState as
            ' Nothing, so a caller that starts several getUserName calls at once cannot tell the
            ' replies apart through this overload and should use the two-argument form with a
            ' distinct state object per call.
            Me.getUserNameAsync(GetUserNameRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUserNameAsync(ByVal GetUserNameRequest As GetUserNameRequest, ByVal userState As Object)
            ' The completion delegate is built on the first async call and stored in the field;
            ' later calls find it set and reuse it. For example, the first getUserNameAsync call
            ' assigns the field, and the second skips this block and passes the same delegate.
            ' There is no lock, so two threads racing here may each assign one, and both point at
            ' the same handler.
            If (Me.getUserNameOperationCompleted Is Nothing) Then
                Me.getUserNameOperationCompleted = AddressOf Me.OngetUserNameOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, it
            ' calls the stored delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context that was current when this call began, so a call started on
            ' a UI thread reports back on that thread.
            Me.InvokeAsync("getUserName", New Object() {GetUserNameRequest}, Me.getUserNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished async getUserName call and converts the base class's generic
        ''' completion arguments into the operation-specific event arguments.
        ''' </summary>
        Private Sub OngetUserNameOperationCompleted(ByVal arg As Object)
            ' getUserNameCompletedEvent is the hidden backing delegate that Visual Basic creates
            ' for the getUserNameCompleted event. It is Nothing while nobody has subscribed, and
            ' in that case the result is dropped without building any event arguments.
            If (Not (Me.getUserNameCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always handing its callback an
                ' InvokeCompletedEventArgs. Any other object would throw InvalidCastException
                ' here, on the thread that delivers the completion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values pass through unchanged. On success, Results carries the response
                ' at index 0. On a failed call, Error holds the exception that the blocking
                ' function would have thrown. On a cancelled call, Cancelled is True. The
                ' userState given to the Async call comes back as UserState.
                RaiseEvent getUserNameCompleted(Me, New getUserNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document/literal Bare binding: the GetEntityByRoomKeyRequest becomes the body
        ''' element, and a GetEntityByRoomKeyResponse element is expected back in the same
        ''' namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getEntityByRoomKey", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getEntityByRoomKey(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal GetEntityByRoomKeyRequest As GetEntityByRoomKeyRequest) As <System.Xml.Serialization.XmlElementAttribute("GetEntityByRoomKeyResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> GetEntityByRoomKeyResponse
            ' Blocks like the other synchronous calls. The string has to match this function's
            ' name for Invoke to find the serialization metadata built from the attributes above.
            Dim results() As Object = Me.Invoke("getEntityByRoomKey", New Object() {GetEntityByRoomKeyRequest})
            ' Reached only when no fault was thrown; element 0 is the typed response.
            Return CType(results(0),GetEntityByRoomKeyResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEntityByRoomKeyAsync(ByVal GetEntityByRoomKeyRequest As GetEntityByRoomKeyRequest)
            ' Convenience overload that forwards with a Nothing userState, so concurrent calls
            ' made through it share the same empty state.
            Me.getEntityByRoomKeyAsync(GetEntityByRoomKeyRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEntityByRoomKeyAsync(ByVal GetEntityByRoomKeyRequest As GetEntityByRoomKeyRequest, ByVal userState As Object)
            ' This delegate field belongs to getEntityByRoomKey alone. The first async call of
            ' each operation sets only its own field, and other operations are unaffected.
            If (Me.getEntityByRoomKeyOperationCompleted Is Nothing) Then
                Me.getEntityByRoomKeyOperationCompleted = AddressOf Me.OngetEntityByRoomKeyOperationCompleted
            End If
            ' The argument array has exactly one element because Bare style maps the whole request
            ' object to one body element. Adding a second element would not match the signature
            ' the metadata describes.
            Me.InvokeAsync("getEntityByRoomKey", New Object() {GetEntityByRoomKeyRequest}, Me.getEntityByRoomKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished getEntityByRoomKey calls. A subscriber attached after the reply has
        ''' been delivered never sees that result.
        ''' </summary>
        Private Sub OngetEntityByRoomKeyOperationCompleted(ByVal arg As Object)
            ' The check on the backing delegate avoids allocating event arguments when there are
            ' no listeners.
            If (Not (Me.getEntityByRoomKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For example, a call started with userState 7 that fails reaches here with Error
                ' set, Cancelled False and UserState 7, and subscribers receive exactly those
                ' values.
                RaiseEvent getEntityByRoomKeyCompleted(Me, New getEntityByRoomKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The invite-content request is serialized as the body element itself. The reply must be a
        ''' GetInviteContentResponse element in the service namespace, or deserialization fails
        ''' inside Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getInviteContent", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getInviteContent(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal GetInviteContentRequest As GetInviteContentRequest) As <System.Xml.Serialization.XmlElementAttribute("GetInviteContentResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> GetInviteContentResponse
            ' A synchronous round trip; the calling thread waits for the whole reply, including
            ' any invitation content it carries.
            Dim results() As Object = Me.Invoke("getInviteContent", New Object() {GetInviteContentRequest})
            ' Index 0 is cast to the typed response object that the caller reads.
            Return CType(results(0),GetInviteContentResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getInviteContentAsync(ByVal GetInviteContentRequest As GetInviteContentRequest)
            ' Forwards to the two-argument overload with no caller state.
            Me.getInviteContentAsync(GetInviteContentRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getInviteContentAsync(ByVal GetInviteContentRequest As GetInviteContentRequest, ByVal userState As Object)
            ' Lazily stores the getInviteContent completion delegate, so repeated async calls do
            ' not allocate a new delegate each time.
            If (Me.getInviteContentOperationCompleted Is Nothing) Then
                Me.getInviteContentOperationCompleted = AddressOf Me.OngetInviteContentOperationCompleted
            End If
            ' The stored delegate receives the outcome; this sub itself never reports success or
            ' failure to its caller.
            Me.InvokeAsync("getInviteContent", New Object() {GetInviteContentRequest}, Me.getInviteContentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers getInviteContent outcomes to subscribers of getInviteContentCompleted.
        ''' </summary>
        Private Sub OngetInviteContentOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no handlers.
            If (Not (Me.getInviteContentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the raw Results array, and the reply object sits at its
                ' index 0 after a successful call.
                RaiseEvent getInviteContentCompleted(Me, New getInviteContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, the request parameter is declared As Object. No
        ''' compile-time check ties the argument to a particular request shape, and the value is
        ''' written under the GetRoomProfilesRequest element name in the service namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoomProfiles", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoomProfiles(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal GetRoomProfilesRequest As Object) As <System.Xml.Serialization.XmlElementAttribute("GetRoomProfilesResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> GetRoomProfilesResponse
            ' The Object-typed argument is passed along as is. Whatever it holds is handed to the
            ' serializer at call time, and a type it cannot handle fails inside Invoke.
            Dim results() As Object = Me.Invoke("getRoomProfiles", New Object() {GetRoomProfilesRequest})
            ' The reply, by contrast, is strongly typed as GetRoomProfilesResponse.
            Return CType(results(0),GetRoomProfilesResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getRoomProfilesAsync(ByVal GetRoomProfilesRequest As Object)
            ' Also takes Object, matching the blocking form, and forwards with Nothing as
            ' userState.
            Me.getRoomProfilesAsync(GetRoomProfilesRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getRoomProfilesAsync(ByVal GetRoomProfilesRequest As Object, ByVal userState As Object)
            ' Stores the getRoomProfiles completion delegate on first use.
            If (Me.getRoomProfilesOperationCompleted Is Nothing) Then
                Me.getRoomProfilesOperationCompleted = AddressOf Me.OngetRoomProfilesOperationCompleted
            End If
            ' Same Object-typed request as the blocking call, sent without waiting.
            Me.InvokeAsync("getRoomProfiles", New Object() {GetRoomProfilesRequest}, Me.getRoomProfilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getRoomProfiles.
        ''' </summary>
        Private Sub OngetRoomProfilesOperationCompleted(ByVal arg As Object)
            ' Skipped when no code has subscribed to getRoomProfilesCompleted.
            If (Not (Me.getRoomProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the base-class outcome copied field by field.
                RaiseEvent getRoomProfilesCompleted(Me, New getRoomProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-profile read: the GetRoomProfileRequest is the body element, and the
        ''' GetRoomProfileResponse element is expected back. Unlike getRoomProfiles just above, the
        ''' request here is strongly typed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoomProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoomProfile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetRoomProfileRequest As GetRoomProfileRequest) As <System.Xml.Serialization.XmlElementAttribute("GetRoomProfileResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetRoomProfileResponse
            ' Waits for the service and throws on faults or transport errors.
            Dim results() As Object = Me.Invoke("getRoomProfile", New Object() {GetRoomProfileRequest})
            ' The first result is the deserialized profile response.
            Return CType(results(0),GetRoomProfileResponse)
        End Function
        
        ''' <summary>
        ''' No-state overload for getRoomProfile.
        ''' </summary>
        Public Overloads Sub getRoomProfileAsync(ByVal GetRoomProfileRequest As GetRoomProfileRequest)
            Me.getRoomProfileAsync(GetRoomProfileRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caller state passes through InvokeAsync and returns in the Completed event, which lets a
        ''' caller match replies to requests.
        ''' </summary>
        Public Overloads Sub getRoomProfileAsync(ByVal GetRoomProfileRequest As GetRoomProfileRequest, ByVal userState As Object)
            ' Creates the getRoomProfile completion delegate once and reuses it afterwards.
            If (Me.getRoomProfileOperationCompleted Is Nothing) Then
                Me.getRoomProfileOperationCompleted = AddressOf Me.OngetRoomProfileOperationCompleted
            End If
            ' Starts the call and returns immediately; the result arrives only through
            ' getRoomProfileCompleted.
            Me.InvokeAsync("getRoomProfile", New Object() {GetRoomProfileRequest}, Me.getRoomProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into getRoomProfileCompletedEventArgs.
        ''' </summary>
        Private Sub OngetRoomProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRoomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, so listeners must check them before using the
                ' result.
                RaiseEvent getRoomProfileCompleted(Me, New getRoomProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A write operation with the same document/literal Bare binding. The SetRoomProfileRequest
        ''' body is sent, and a SetRoomProfileResponse element still comes back and is returned to
        ''' the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("setRoomProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function setRoomProfile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SetRoomProfileRequest As SetRoomProfileRequest) As <System.Xml.Serialization.XmlElementAttribute("SetRoomProfileResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SetRoomProfileResponse
            ' A SOAP fault from the service surfaces here as an exception. Callers of this
            ' blocking form must catch it to learn that the update was rejected.
            Dim results() As Object = Me.Invoke("setRoomProfile", New Object() {SetRoomProfileRequest})
            ' Returns the response object the service sent for the update.
            Return CType(results(0),SetRoomProfileResponse)
        End Function
        
        ''' <summary>
        ''' Starts setRoomProfile without caller state.
        ''' </summary>
        Public Overloads Sub setRoomProfileAsync(ByVal SetRoomProfileRequest As SetRoomProfileRequest)
            Me.setRoomProfileAsync(SetRoomProfileRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form of the update. Its outcome, including any rejection, is reported only
        ''' through setRoomProfileCompleted.
        ''' </summary>
        Public Overloads Sub setRoomProfileAsync(ByVal SetRoomProfileRequest As SetRoomProfileRequest, ByVal userState As Object)
            ' Fills the setRoomProfile completion delegate field on the first async call.
            If (Me.setRoomProfileOperationCompleted Is Nothing) Then
                Me.setRoomProfileOperationCompleted = AddressOf Me.OnsetRoomProfileOperationCompleted
            End If
            ' Sends the update without blocking the caller.
            Me.InvokeAsync("setRoomProfile", New Object() {SetRoomProfileRequest}, Me.setRoomProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for setRoomProfile.
        ''' </summary>
        Private Sub OnsetRoomProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.setRoomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the update's outcome to listeners; a failed update shows up as a
                ' non-Nothing Error.
                RaiseEvent setRoomProfileCompleted(Me, New setRoomProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete operation: the RemoveRoomProfileRequest body is sent, and a
        ''' RemoveRoomProfileResponse element is read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeRoomProfile(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveRoomProfileRequest As RemoveRoomProfileRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveRoomProfileResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveRoomProfileResponse
            ' Blocks until the removal is answered; faults are thrown.
            Dim results() As Object = Me.Invoke("removeRoomProfile", New Object() {RemoveRoomProfileRequest})
            ' Casts the removal reply.
            Return CType(results(0),RemoveRoomProfileResponse)
        End Function
        
        ''' <summary>
        ''' Starts removeRoomProfile with Nothing as state.
        ''' </summary>
        Public Overloads Sub removeRoomProfileAsync(ByVal RemoveRoomProfileRequest As RemoveRoomProfileRequest)
            Me.removeRoomProfileAsync(RemoveRoomProfileRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async removal; the caller learns the outcome only from the Completed event.
        ''' </summary>
        Public Overloads Sub removeRoomProfileAsync(ByVal RemoveRoomProfileRequest As RemoveRoomProfileRequest, ByVal userState As Object)
            ' Lazily stores the removeRoomProfile completion delegate.
            If (Me.removeRoomProfileOperationCompleted Is Nothing) Then
                Me.removeRoomProfileOperationCompleted = AddressOf Me.OnremoveRoomProfileOperationCompleted
            End If
            ' Sends the removal request.
            Me.InvokeAsync("removeRoomProfile", New Object() {RemoveRoomProfileRequest}, Me.removeRoomProfileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles finished removeRoomProfile calls.
        ''' </summary>
        Private Sub OnremoveRoomProfileOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeRoomProfileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the removal outcome unchanged to subscribers.
                RaiseEvent removeRoomProfileCompleted(Me, New removeRoomProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a CreateModeratorURLRequest as the body element and expects a
        ''' CreateModeratorURLResponse back in the service namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createModeratorURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createModeratorURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateModeratorURLRequest As CreateModeratorURLRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateModeratorURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateModeratorURLResponse
            ' Synchronous create call; a fault is thrown here instead of reaching the cast below.
            Dim results() As Object = Me.Invoke("createModeratorURL", New Object() {CreateModeratorURLRequest})
            ' Element 0 is the typed response.
            Return CType(results(0),CreateModeratorURLResponse)
        End Function
        
        ''' <summary>
        ''' Starts createModeratorURL without state.
        ''' </summary>
        Public Overloads Sub createModeratorURLAsync(ByVal CreateModeratorURLRequest As CreateModeratorURLRequest)
            Me.createModeratorURLAsync(CreateModeratorURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caller state comes back in createModeratorURLCompleted, so overlapping calls can be
        ''' matched to their replies.
        ''' </summary>
        Public Overloads Sub createModeratorURLAsync(ByVal CreateModeratorURLRequest As CreateModeratorURLRequest, ByVal userState As Object)
            ' Fills the delegate field for this operation on first use.
            If (Me.createModeratorURLOperationCompleted Is Nothing) Then
                Me.createModeratorURLOperationCompleted = AddressOf Me.OncreateModeratorURLOperationCompleted
            End If
            ' Starts the create call without blocking the caller.
            Me.InvokeAsync("createModeratorURL", New Object() {CreateModeratorURLRequest}, Me.createModeratorURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for createModeratorURL.
        ''' </summary>
        Private Sub OncreateModeratorURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.createModeratorURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises createModeratorURLCompleted with the outcome of the call.
                RaiseEvent createModeratorURLCompleted(Me, New createModeratorURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a RemoveModeratorURLRequest body and reads a RemoveModeratorURLResponse element
        ''' back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeModeratorURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeModeratorURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveModeratorURLRequest As RemoveModeratorURLRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveModeratorURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveModeratorURLResponse
            ' Blocks until the service answers the removal.
            Dim results() As Object = Me.Invoke("removeModeratorURL", New Object() {RemoveModeratorURLRequest})
            ' Returns the removal response.
            Return CType(results(0),RemoveModeratorURLResponse)
        End Function
        
        ''' <summary>
        ''' Starts removeModeratorURL with no caller state.
        ''' </summary>
        Public Overloads Sub removeModeratorURLAsync(ByVal RemoveModeratorURLRequest As RemoveModeratorURLRequest)
            Me.removeModeratorURLAsync(RemoveModeratorURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async removal; the reply arrives only through the removeModeratorURLCompleted event.
        ''' </summary>
        Public Overloads Sub removeModeratorURLAsync(ByVal RemoveModeratorURLRequest As RemoveModeratorURLRequest, ByVal userState As Object)
            ' Lazily stores the removeModeratorURL completion delegate.
            If (Me.removeModeratorURLOperationCompleted Is Nothing) Then
                Me.removeModeratorURLOperationCompleted = AddressOf Me.OnremoveModeratorURLOperationCompleted
            End If
            ' Sends the removal request without waiting.
            Me.InvokeAsync("removeModeratorURL", New Object() {RemoveModeratorURLRequest}, Me.removeModeratorURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles finished removeModeratorURL calls.
        ''' </summary>
        Private Sub OnremoveModeratorURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeModeratorURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome to listeners, including any error or cancellation.
                RaiseEvent removeModeratorURLCompleted(Me, New removeModeratorURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Read call: the GetModeratorURLRequest body goes out, and a GetModeratorURLResponse
        ''' element comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getModeratorURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getModeratorURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetModeratorURLRequest As GetModeratorURLRequest) As <System.Xml.Serialization.XmlElementAttribute("GetModeratorURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetModeratorURLResponse
            ' Synchronous read that waits for the reply.
            Dim results() As Object = Me.Invoke("getModeratorURL", New Object() {GetModeratorURLRequest})
            ' The response at index 0 carries whatever the service returned for the moderator URL
            ' request.
            Return CType(results(0),GetModeratorURLResponse)
        End Function
        
        ''' <summary>
        ''' Starts getModeratorURL with Nothing as state.
        ''' </summary>
        Public Overloads Sub getModeratorURLAsync(ByVal GetModeratorURLRequest As GetModeratorURLRequest)
            Me.getModeratorURLAsync(GetModeratorURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async read; the result is delivered through getModeratorURLCompleted.
        ''' </summary>
        Public Overloads Sub getModeratorURLAsync(ByVal GetModeratorURLRequest As GetModeratorURLRequest, ByVal userState As Object)
            ' Stores the getModeratorURL completion delegate once.
            If (Me.getModeratorURLOperationCompleted Is Nothing) Then
                Me.getModeratorURLOperationCompleted = AddressOf Me.OngetModeratorURLOperationCompleted
            End If
            ' Sends the read request and returns at once.
            Me.InvokeAsync("getModeratorURL", New Object() {GetModeratorURLRequest}, Me.getModeratorURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished getModeratorURL calls.
        ''' </summary>
        Private Sub OngetModeratorURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.getModeratorURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's event when at least one handler is attached.
                RaiseEvent getModeratorURLCompleted(Me, New getModeratorURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation from getModeratorURL, with its own request and response element
        ''' names. It is invoked under its own name and cannot be substituted for the call above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getModeratorURLWithToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getModeratorURLWithToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetModeratorURLWithTokenRequest As GetModeratorURLWithTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("GetModeratorURLWithTokenResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetModeratorURLWithTokenResponse
            ' Waits for the service and throws on faults.
            Dim results() As Object = Me.Invoke("getModeratorURLWithToken", New Object() {GetModeratorURLWithTokenRequest})
            ' Casts to GetModeratorURLWithTokenResponse.
            Return CType(results(0),GetModeratorURLWithTokenResponse)
        End Function
        
        ''' <summary>
        ''' Starts getModeratorURLWithToken without caller state.
        ''' </summary>
        Public Overloads Sub getModeratorURLWithTokenAsync(ByVal GetModeratorURLWithTokenRequest As GetModeratorURLWithTokenRequest)
            Me.getModeratorURLWithTokenAsync(GetModeratorURLWithTokenRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async variant; the outcome arrives through getModeratorURLWithTokenCompleted.
        ''' </summary>
        Public Overloads Sub getModeratorURLWithTokenAsync(ByVal GetModeratorURLWithTokenRequest As GetModeratorURLWithTokenRequest, ByVal userState As Object)
            ' Fills this operation's completion delegate field once.
            If (Me.getModeratorURLWithTokenOperationCompleted Is Nothing) Then
                Me.getModeratorURLWithTokenOperationCompleted = AddressOf Me.OngetModeratorURLWithTokenOperationCompleted
            End If
            ' Starts the call without blocking the caller.
            Me.InvokeAsync("getModeratorURLWithToken", New Object() {GetModeratorURLWithTokenRequest}, Me.getModeratorURLWithTokenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles finished getModeratorURLWithToken calls.
        ''' </summary>
        Private Sub OngetModeratorURLWithTokenOperationCompleted(ByVal arg As Object)
            If (Not (Me.getModeratorURLWithTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome unchanged to subscribers.
                RaiseEvent getModeratorURLWithTokenCompleted(Me, New getModeratorURLWithTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction value sent on the wire comes from this attribute's first argument,
        ''' createRoomModeratorPIN. Invoke below finds the method by its own name,
        ''' createModeratorPIN. The two strings serve different purposes, so renaming the function
        ''' means changing both the Invoke and the InvokeAsync strings, while the attribute text
        ''' controls only the header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoomModeratorPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createModeratorPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateModeratorPINRequest As CreateModeratorPINRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateModeratorPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateModeratorPINResponse
            ' Looks up this function's metadata by the name createModeratorPIN and blocks until
            ' the reply or a fault arrives.
            Dim results() As Object = Me.Invoke("createModeratorPIN", New Object() {CreateModeratorPINRequest})
            ' Index 0 is the PIN creation response.
            Return CType(results(0),CreateModeratorPINResponse)
        End Function
        
        ''' <summary>
        ''' Starts createModeratorPIN with Nothing as state.
        ''' </summary>
        Public Overloads Sub createModeratorPINAsync(ByVal CreateModeratorPINRequest As CreateModeratorPINRequest)
            Me.createModeratorPINAsync(CreateModeratorPINRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form uses the same method-name string as the blocking call, so both paths send
        ''' identical requests.
        ''' </summary>
        Public Overloads Sub createModeratorPINAsync(ByVal CreateModeratorPINRequest As CreateModeratorPINRequest, ByVal userState As Object)
            ' Lazily stores the createModeratorPIN completion delegate.
            If (Me.createModeratorPINOperationCompleted Is Nothing) Then
                Me.createModeratorPINOperationCompleted = AddressOf Me.OncreateModeratorPINOperationCompleted
            End If
            ' Starts the PIN creation without waiting.
            Me.InvokeAsync("createModeratorPIN", New Object() {CreateModeratorPINRequest}, Me.createModeratorPINOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished createModeratorPIN calls.
        ''' </summary>
        Private Sub OncreateModeratorPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.createModeratorPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises createModeratorPINCompleted with the outcome of the call.
                RaiseEvent createModeratorPINCompleted(Me, New createModeratorPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with PIN creation, the header action here is removeRoomModeratorPIN while the Invoke
        ''' lookup uses the function name removeModeratorPIN. Each string must stay consistent with
        ''' its own counterpart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomModeratorPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeModeratorPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveModeratorPINRequest As RemoveModeratorPINRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveModeratorPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveModeratorPINResponse
            ' Blocks for the removal reply; faults are thrown.
            Dim results() As Object = Me.Invoke("removeModeratorPIN", New Object() {RemoveModeratorPINRequest})
            ' Returns the PIN removal response.
            Return CType(results(0),RemoveModeratorPINResponse)
        End Function
        
        ''' <summary>
        ''' Starts removeModeratorPIN without caller state.
        ''' </summary>
        Public Overloads Sub removeModeratorPINAsync(ByVal RemoveModeratorPINRequest As RemoveModeratorPINRequest)
            Me.removeModeratorPINAsync(RemoveModeratorPINRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async removal, reported through removeModeratorPINCompleted.
        ''' </summary>
        Public Overloads Sub removeModeratorPINAsync(ByVal RemoveModeratorPINRequest As RemoveModeratorPINRequest, ByVal userState As Object)
            ' Stores this operation's completion delegate on first use.
            If (Me.removeModeratorPINOperationCompleted Is Nothing) Then
                Me.removeModeratorPINOperationCompleted = AddressOf Me.OnremoveModeratorPINOperationCompleted
            End If
            ' Sends the removal without blocking the caller.
            Me.InvokeAsync("removeModeratorPIN", New Object() {RemoveModeratorPINRequest}, Me.removeModeratorPINOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles finished removeModeratorPIN calls.
        ''' </summary>
        Private Sub OnremoveModeratorPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeModeratorPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState to listeners.
                RaiseEvent removeModeratorPINCompleted(Me, New removeModeratorPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a GetConferenceIDRequest body and expects a GetConferenceIDResponse element back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getConferenceID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getConferenceID(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetConferenceIDRequest As GetConferenceIDRequest) As <System.Xml.Serialization.XmlElementAttribute("GetConferenceIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetConferenceIDResponse
            ' Synchronous lookup; the caller waits for the reply.
            Dim results() As Object = Me.Invoke("getConferenceID", New Object() {GetConferenceIDRequest})
            ' Casts the conference ID response.
            Return CType(results(0),GetConferenceIDResponse)
        End Function
        
        ''' <summary>
        ''' Starts getConferenceID with Nothing as state.
        ''' </summary>
        Public Overloads Sub getConferenceIDAsync(ByVal GetConferenceIDRequest As GetConferenceIDRequest)
            Me.getConferenceIDAsync(GetConferenceIDRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async lookup; the reply arrives through getConferenceIDCompleted.
        ''' </summary>
        Public Overloads Sub getConferenceIDAsync(ByVal GetConferenceIDRequest As GetConferenceIDRequest, ByVal userState As Object)
            ' Fills the getConferenceID completion delegate field once.
            If (Me.getConferenceIDOperationCompleted Is Nothing) Then
                Me.getConferenceIDOperationCompleted = AddressOf Me.OngetConferenceIDOperationCompleted
            End If
            ' Starts the lookup and returns at once.
            Me.InvokeAsync("getConferenceID", New Object() {GetConferenceIDRequest}, Me.getConferenceIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished getConferenceID calls.
        ''' </summary>
        Private Sub OngetConferenceIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.getConferenceIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event only when at least one handler is attached.
                RaiseEvent getConferenceIDCompleted(Me, New getConferenceIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a GenerateAuthTokenRequest body and reads a GenerateAuthTokenResponse element back
        ''' in the service namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("generateAuthToken", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function generateAuthToken(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GenerateAuthTokenRequest As GenerateAuthTokenRequest) As <System.Xml.Serialization.XmlElementAttribute("GenerateAuthTokenResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GenerateAuthTokenResponse
            ' Blocks until the service returns a response or a fault.
            Dim results() As Object = Me.Invoke("generateAuthToken", New Object() {GenerateAuthTokenRequest})
            ' Index 0 holds the token response object.
            Return CType(results(0),GenerateAuthTokenResponse)
        End Function
        
        ''' <summary>
        ''' Starts generateAuthToken without caller state.
        ''' </summary>
        Public Overloads Sub generateAuthTokenAsync(ByVal GenerateAuthTokenRequest As GenerateAuthTokenRequest)
            Me.generateAuthTokenAsync(GenerateAuthTokenRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form; the response is delivered only to generateAuthTokenCompleted subscribers.
        ''' </summary>
        Public Overloads Sub generateAuthTokenAsync(ByVal GenerateAuthTokenRequest As GenerateAuthTokenRequest, ByVal userState As Object)
            ' Stores the generateAuthToken completion delegate on first use.
            If (Me.generateAuthTokenOperationCompleted Is Nothing) Then
                Me.generateAuthTokenOperationCompleted = AddressOf Me.OngenerateAuthTokenOperationCompleted
            End If
            ' Starts the request without waiting.
            Me.InvokeAsync("generateAuthToken", New Object() {GenerateAuthTokenRequest}, Me.generateAuthTokenOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles finished generateAuthToken calls.
        ''' </summary>
        Private Sub OngenerateAuthTokenOperationCompleted(ByVal arg As Object)
            If (Not (Me.generateAuthTokenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the outcome through; with no subscribers, the response is dropped at the
                ' check above.
                RaiseEvent generateAuthTokenCompleted(Me, New generateAuthTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a CreateScheduledRoomRequest body and expects a CreateScheduledRoomResponse
        ''' element back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createScheduledRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createScheduledRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateScheduledRoomRequest As CreateScheduledRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateScheduledRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateScheduledRoomResponse
            ' Synchronous create; a fault is thrown instead of returned.
            Dim results() As Object = Me.Invoke("createScheduledRoom", New Object() {CreateScheduledRoomRequest})
            ' Returns the scheduled-room response.
            Return CType(results(0),CreateScheduledRoomResponse)
        End Function
        
        ''' <summary>
        ''' Starts createScheduledRoom with Nothing as state.
        ''' </summary>
        Public Overloads Sub createScheduledRoomAsync(ByVal CreateScheduledRoomRequest As CreateScheduledRoomRequest)
            Me.createScheduledRoomAsync(CreateScheduledRoomRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async create; its outcome is reported through createScheduledRoomCompleted.
        ''' </summary>
        Public Overloads Sub createScheduledRoomAsync(ByVal CreateScheduledRoomRequest As CreateScheduledRoomRequest, ByVal userState As Object)
            ' Fills this operation's completion delegate once.
            If (Me.createScheduledRoomOperationCompleted Is Nothing) Then
                Me.createScheduledRoomOperationCompleted = AddressOf Me.OncreateScheduledRoomOperationCompleted
            End If
            ' Sends the create request without blocking the caller.
            Me.InvokeAsync("createScheduledRoom", New Object() {CreateScheduledRoomRequest}, Me.createScheduledRoomOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for finished createScheduledRoom calls.
        ''' </summary>
        Private Sub OncreateScheduledRoomOperationCompleted(ByVal arg As Object)
            If (Not (Me.createScheduledRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises createScheduledRoomCompleted with the forwarded outcome.
                RaiseEvent createScheduledRoomCompleted(Me, New createScheduledRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This reply has no wrapper type. XmlArrayAttribute makes the GetPortalFeaturesResponse
        ''' element the array container, and XmlArrayItemAttribute names each child PortalFeature.
        ''' For example, a body with three PortalFeature children becomes a three-element array.
        ''' IsNullable False means null entries are left out when written rather than sent as nil
        ''' elements. The request is again an untyped Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPortalFeatures", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPortalFeatures(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetPortalFeaturesRequest As Object) As <System.Xml.Serialization.XmlArrayItemAttribute("PortalFeature", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("GetPortalFeaturesResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> PortalFeature()
            ' The Object-typed request is passed through unchanged, so only the serializer checks
            ' its shape, at call time.
            Dim results() As Object = Me.Invoke("getPortalFeatures", New Object() {GetPortalFeaturesRequest})
            ' The cast is to an array type, so callers index the features directly instead of
            ' reading a response object.
            Return CType(results(0),PortalFeature())
        End Function
        
        ''' <summary>
        ''' Takes Object, like the blocking form, and forwards with Nothing as state.
        ''' </summary>
        Public Overloads Sub getPortalFeaturesAsync(ByVal GetPortalFeaturesRequest As Object)
            Me.getPortalFeaturesAsync(GetPortalFeaturesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of the feature list request; the array arrives inside the Completed event's
        ''' results.
        ''' </summary>
        Public Overloads Sub getPortalFeaturesAsync(ByVal GetPortalFeaturesRequest As Object, ByVal userState As Object)
            ' Stores the getPortalFeatures completion delegate on first use.
            If (Me.getPortalFeaturesOperationCompleted Is Nothing) Then
                Me.getPortalFeaturesOperationCompleted = AddressOf Me.OngetPortalFeaturesOperationCompleted
            End If
            ' Starts the request and returns immediately.
            Me.InvokeAsync("getPortalFeatures", New Object() {GetPortalFeaturesRequest}, Me.getPortalFeaturesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles finished getPortalFeatures calls.
        ''' </summary>
        Private Sub OngetPortalFeaturesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPortalFeaturesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array passed here holds the PortalFeature array at index 0 after a
                ' successful call, not a response wrapper object.
                RaiseEvent getPortalFeaturesCompleted(Me, New getPortalFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
