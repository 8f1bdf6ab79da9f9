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
        
        ''' <summary>
        ''' The attribute's first argument is sent as the SOAPAction header. Literal use with Bare
        ''' style means the MyAccountRequest object is serialized as the whole SOAP body element,
        ''' with no wrapper named after the method. The XmlElement attributes on the parameter and
        ''' on the return value place both elements in the v1_1 namespace, so a reply under any
        ''' other element name or namespace will not deserialize into MyAccountResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("myAccount", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function myAccount(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MyAccountRequest As MyAccountRequest) As <System.Xml.Serialization.XmlElementAttribute("MyAccountResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MyAccountResponse
            ' Same blocking Invoke as stopVideo. The response element must be "MyAccountResponse"
            ' in the v1_1 namespace.
            Dim results() As Object = Me.Invoke("myAccount", New Object() {MyAccountRequest})
            ' The string passed to Invoke must equal this method's own name, because the base
            ' class looks up this method's SOAP attributes by that name; renaming one without the
            ' other fails at call time. With Bare style and a single return value, Invoke returns
            ' a one-element array holding the deserialized body, so index 0 is the response.
            Return CType(results(0),MyAccountResponse)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a completion handler cannot use UserState to tell apart
        ''' overlapping calls started through this overload.
        ''' </summary>
        Public Overloads Sub myAccountAsync(ByVal MyAccountRequest As MyAccountRequest)
            Me.myAccountAsync(MyAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping myAccount calls each need a distinct userState. Results arrive through
        ''' myAccountCompleted on the starting thread's context.
        ''' </summary>
        Public Overloads Sub myAccountAsync(ByVal MyAccountRequest As MyAccountRequest, ByVal userState As Object)
            ' The completion delegate is built on the first async call and kept in this field for
            ' every later myAccount call on this instance. All pending myAccount calls share it
            ' and are told apart only by their UserState.
            If (Me.myAccountOperationCompleted Is Nothing) Then
                Me.myAccountOperationCompleted = AddressOf Me.OnmyAccountOperationCompleted
            End If
            ' InvokeAsync returns before the exchange finishes. The cached delegate is called
            ' later with an InvokeCompletedEventArgs once a response, a fault or a cancellation is
            ' in, and the userState given here is carried into those args unchanged.
            Me.InvokeAsync("myAccount", New Object() {MyAccountRequest}, Me.myAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed Object because the base class calls back through a SendOrPostCallback. It
        ''' carries the InvokeCompletedEventArgs that the base class built for this operation.
        ''' </summary>
        Private Sub OnmyAccountOperationCompleted(ByVal arg As Object)
            ' myAccountCompletedEvent is the backing delegate field that Visual Basic generates
            ' for the myAccountCompleted event. It is Nothing when no handler is attached, and in
            ' that case the outcome of the call, including any Error, is dropped without being
            ' reported.
            If (Not (Me.myAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A handler
                ' should check Error and Cancelled before it reads the result, because Results
                ' holds the deserialized response only when the call succeeded.
                RaiseEvent myAccountCompleted(Me, New myAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header carries "createRoomURL", and the literal bare body is the
        ''' CreateRoomURLRequest element itself. The reply is read only if its body element is
        ''' CreateRoomURLResponse in the same namespace as the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoomURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createRoomURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateRoomURLRequest As CreateRoomURLRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateRoomURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateRoomURLResponse
            ' This call blocks the caller. If a WebException is thrown after the request was sent,
            ' the room URL may still have been created on the server.
            Dim results() As Object = Me.Invoke("createRoomURL", New Object() {CreateRoomURLRequest})
            ' If Invoke throws a SoapException or WebException, this cast is never reached.
            ' Reaching it means a response body came back and was deserialized.
            Return CType(results(0),CreateRoomURLResponse)
        End Function
        
        Public Overloads Sub createRoomURLAsync(ByVal CreateRoomURLRequest As CreateRoomURLRequest)
            Me.createRoomURLAsync(CreateRoomURLRequest, Nothing)
        End Sub
        
        Public Overloads Sub createRoomURLAsync(ByVal CreateRoomURLRequest As CreateRoomURLRequest, ByVal userState As Object)
            ' This delegate field serves createRoomURL only, so its completions are routed only to
            ' createRoomURLCompleted, even while calls of other operations on the same instance
            ' are pending.
            If (Me.createRoomURLOperationCompleted Is Nothing) Then
                Me.createRoomURLOperationCompleted = AddressOf Me.OncreateRoomURLOperationCompleted
            End If
            Me.InvokeAsync("createRoomURL", New Object() {CreateRoomURLRequest}, Me.createRoomURLOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateRoomURLOperationCompleted(ByVal arg As Object)
            ' With no handler attached to createRoomURLCompleted, a finished call raises nothing,
            ' whether it succeeded or failed. Attach the handler before calling createRoomURLAsync
            ' so the outcome is not missed.
            If (Not (Me.createRoomURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createRoomURLCompleted(Me, New createRoomURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and response elements are RemoveRoomURLRequest and RemoveRoomURLResponse in
        ''' the v1_1 namespace. Changing either XmlElement name here changes the XML sent on the
        ''' wire, and the service will no longer match it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeRoomURL(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveRoomURLRequest As RemoveRoomURLRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveRoomURLResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveRoomURLResponse
            ' The request is sent as is, with no local check. Any rule about which URL may be
            ' removed is applied only by the service and comes back as a SoapException.
            Dim results() As Object = Me.Invoke("removeRoomURL", New Object() {RemoveRoomURLRequest})
            ' Index 0 is the only element Invoke returns for this bare, single-result operation,
            ' and it is cast straight to RemoveRoomURLResponse.
            Return CType(results(0),RemoveRoomURLResponse)
        End Function
        
        Public Overloads Sub removeRoomURLAsync(ByVal RemoveRoomURLRequest As RemoveRoomURLRequest)
            Me.removeRoomURLAsync(RemoveRoomURLRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Code that removes several room URLs at once should pass its own distinct userState, for
        ''' example the request object. With the one-argument overload, each completion arrives with
        ''' a UserState of Nothing.
        ''' </summary>
        Public Overloads Sub removeRoomURLAsync(ByVal RemoveRoomURLRequest As RemoveRoomURLRequest, ByVal userState As Object)
            If (Me.removeRoomURLOperationCompleted Is Nothing) Then
                Me.removeRoomURLOperationCompleted = AddressOf Me.OnremoveRoomURLOperationCompleted
            End If
            Me.InvokeAsync("removeRoomURL", New Object() {RemoveRoomURLRequest}, Me.removeRoomURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveRoomURLOperationCompleted(ByVal arg As Object)
            ' The typed removeRoomURLCompletedEventArgs wraps the same four values the base class
            ' produced, so cancellation and error information reach the handler unchanged.
            If (Not (Me.removeRoomURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeRoomURLCompleted(Me, New removeRoomURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header carries "createRoomPIN", and the bare literal body is the
        ''' CreateRoomPINRequest element in the v1_1 namespace. The reply must be
        ''' CreateRoomPINResponse in that same namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoomPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createRoomPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateRoomPINRequest As CreateRoomPINRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateRoomPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateRoomPINResponse
            ' This call blocks the caller. The PIN travels inside the XML body, so its protection
            ' on the wire depends on the scheme of the endpoint Url.
            Dim results() As Object = Me.Invoke("createRoomPIN", New Object() {CreateRoomPINRequest})
            ' Reaching this cast means Invoke neither faulted nor failed in transport, and the
            ' single returned object is the deserialized CreateRoomPINResponse.
            Return CType(results(0),CreateRoomPINResponse)
        End Function
        
        Public Overloads Sub createRoomPINAsync(ByVal CreateRoomPINRequest As CreateRoomPINRequest)
            Me.createRoomPINAsync(CreateRoomPINRequest, Nothing)
        End Sub
        
        Public Overloads Sub createRoomPINAsync(ByVal CreateRoomPINRequest As CreateRoomPINRequest, ByVal userState As Object)
            ' The delegate is created lazily and then reused. Until the first createRoomPINAsync
            ' call the field is Nothing, and after that it points at
            ' OncreateRoomPINOperationCompleted for the life of this instance.
            If (Me.createRoomPINOperationCompleted Is Nothing) Then
                Me.createRoomPINOperationCompleted = AddressOf Me.OncreateRoomPINOperationCompleted
            End If
            Me.InvokeAsync("createRoomPIN", New Object() {CreateRoomPINRequest}, Me.createRoomPINOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateRoomPINOperationCompleted(ByVal arg As Object)
            ' The result of a createRoomPIN call made through the async path is visible only to a
            ' handler attached to createRoomPINCompleted. With no handler, the outcome is
            ' discarded here.
            If (Not (Me.createRoomPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createRoomPINCompleted(Me, New createRoomPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation follows the same bare literal pattern: the RemoveRoomPINRequest object is
        ''' the body element, and the SOAPAction header is "removeRoomPIN".
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeRoomPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeRoomPIN(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveRoomPINRequest As RemoveRoomPINRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveRoomPINResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveRoomPINResponse
            ' The request is sent as is, with no local check. A fault returned by the service is
            ' raised as SoapException.
            Dim results() As Object = Me.Invoke("removeRoomPIN", New Object() {RemoveRoomPINRequest})
            ' The only element of the results array is cast to RemoveRoomPINResponse. With Option
            ' Strict Off, a reply of another type would fail here with an InvalidCastException.
            Return CType(results(0),RemoveRoomPINResponse)
        End Function
        
        Public Overloads Sub removeRoomPINAsync(ByVal RemoveRoomPINRequest As RemoveRoomPINRequest)
            Me.removeRoomPINAsync(RemoveRoomPINRequest, Nothing)
        End Sub
        
        Public Overloads Sub removeRoomPINAsync(ByVal RemoveRoomPINRequest As RemoveRoomPINRequest, ByVal userState As Object)
            ' The removeRoomPIN completion delegate is separate from the createRoomPIN one, so a
            ' handler on removeRoomPINCompleted never receives createRoomPIN results.
            If (Me.removeRoomPINOperationCompleted Is Nothing) Then
                Me.removeRoomPINOperationCompleted = AddressOf Me.OnremoveRoomPINOperationCompleted
            End If
            Me.InvokeAsync("removeRoomPIN", New Object() {RemoveRoomPINRequest}, Me.removeRoomPINOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveRoomPINOperationCompleted(ByVal arg As Object)
            ' The handler check happens when the call completes, not when it starts, so a handler
            ' attached after removeRoomPINAsync but before the response arrives still receives the
            ' result.
            If (Not (Me.removeRoomPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeRoomPINCompleted(Me, New removeRoomPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "createRoom". The body is the CreateRoomRequest element, and
        ''' CreateRoomResponse is expected back in the v1_1 namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateRoomRequest As CreateRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> CreateRoomResponse
            ' This call blocks the caller. After a timeout it is unknown whether the room exists,
            ' so a retry may try to create the same room twice.
            Dim results() As Object = Me.Invoke("createRoom", New Object() {CreateRoomRequest})
            ' Index 0 holds the deserialized CreateRoomResponse. Any failure has already surfaced
            ' from Invoke as an exception before this line runs.
            Return CType(results(0),CreateRoomResponse)
        End Function
        
        Public Overloads Sub createRoomAsync(ByVal CreateRoomRequest As CreateRoomRequest)
            Me.createRoomAsync(CreateRoomRequest, Nothing)
        End Sub
        
        Public Overloads Sub createRoomAsync(ByVal CreateRoomRequest As CreateRoomRequest, ByVal userState As Object)
            ' The createRoomOperationCompleted delegate is set once and shared by every pending
            ' createRoom call on this instance, which are told apart only by their userState.
            If (Me.createRoomOperationCompleted Is Nothing) Then
                Me.createRoomOperationCompleted = AddressOf Me.OncreateRoomOperationCompleted
            End If
            Me.InvokeAsync("createRoom", New Object() {CreateRoomRequest}, Me.createRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateRoomOperationCompleted(ByVal arg As Object)
            ' Only createRoomCompleted handlers see createRoom outcomes. With none attached, the
            ' result and any error are dropped.
            If (Not (Me.createRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createRoomCompleted(Me, New createRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "deleteRoom". The bare literal body is the DeleteRoomRequest
        ''' element, and DeleteRoomResponse is the element read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("deleteRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function deleteRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal DeleteRoomRequest As DeleteRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("DeleteRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> DeleteRoomResponse
            ' This call blocks the caller. A WebException does not show whether the room was
            ' already deleted before the connection failed.
            Dim results() As Object = Me.Invoke("deleteRoom", New Object() {DeleteRoomRequest})
            ' The deserialized DeleteRoomResponse is the single entry in the array Invoke
            ' returned.
            Return CType(results(0),DeleteRoomResponse)
        End Function
        
        Public Overloads Sub deleteRoomAsync(ByVal DeleteRoomRequest As DeleteRoomRequest)
            Me.deleteRoomAsync(DeleteRoomRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like every async overload here, this method returns at once. Failures come back only
        ''' through the Error property of deleteRoomCompleted.
        ''' </summary>
        Public Overloads Sub deleteRoomAsync(ByVal DeleteRoomRequest As DeleteRoomRequest, ByVal userState As Object)
            ' This caches the delegate to OndeleteRoomOperationCompleted on the first use, so
            ' later deleteRoomAsync calls skip creating it again.
            If (Me.deleteRoomOperationCompleted Is Nothing) Then
                Me.deleteRoomOperationCompleted = AddressOf Me.OndeleteRoomOperationCompleted
            End If
            Me.InvokeAsync("deleteRoom", New Object() {DeleteRoomRequest}, Me.deleteRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteRoomOperationCompleted(ByVal arg As Object)
            ' Without a deleteRoomCompleted handler, the Error that the async path reports is
            ' discarded here, so a failed delete started asynchronously would go unnoticed.
            If (Not (Me.deleteRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteRoomCompleted(Me, New deleteRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "updatePassword". The UpdatePasswordRequest object is
        ''' serialized as the whole body element, and UpdatePasswordResponse is expected back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("updatePassword", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function updatePassword(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UpdatePasswordRequest As UpdatePasswordRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdatePasswordResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UpdatePasswordResponse
            ' The password is sent in the XML body of the request. Whether it is encrypted on the
            ' wire depends only on the scheme of the endpoint Url.
            Dim results() As Object = Me.Invoke("updatePassword", New Object() {UpdatePasswordRequest})
            ' A fault from the service never reaches this cast, because Invoke throws a
            ' SoapException before returning.
            Return CType(results(0),UpdatePasswordResponse)
        End Function
        
        Public Overloads Sub updatePasswordAsync(ByVal UpdatePasswordRequest As UpdatePasswordRequest)
            Me.updatePasswordAsync(UpdatePasswordRequest, Nothing)
        End Sub
        
        Public Overloads Sub updatePasswordAsync(ByVal UpdatePasswordRequest As UpdatePasswordRequest, ByVal userState As Object)
            ' The updatePassword completion delegate is separate from those of the other
            ' operations, so password results go only to updatePasswordCompleted.
            If (Me.updatePasswordOperationCompleted Is Nothing) Then
                Me.updatePasswordOperationCompleted = AddressOf Me.OnupdatePasswordOperationCompleted
            End If
            Me.InvokeAsync("updatePassword", New Object() {UpdatePasswordRequest}, Me.updatePasswordOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdatePasswordOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing delegate at completion time. With no handler
            ' attached, the outcome is not reported.
            If (Not (Me.updatePasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updatePasswordCompleted(Me, New updatePasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "updateLanguage". The bare body is the UpdateLanguageRequest
        ''' element, and the reply element must be UpdateLanguageResponse in the v1_1 namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("updateLanguage", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function updateLanguage(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UpdateLanguageRequest As UpdateLanguageRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdateLanguageResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UpdateLanguageResponse
            ' This call blocks the caller. The language value is passed through unchecked, so an
            ' unknown value comes back as a SoapException.
            Dim results() As Object = Me.Invoke("updateLanguage", New Object() {UpdateLanguageRequest})
            ' Index 0 is the deserialized UpdateLanguageResponse, the only value Invoke returns
            ' for this operation.
            Return CType(results(0),UpdateLanguageResponse)
        End Function
        
        Public Overloads Sub updateLanguageAsync(ByVal UpdateLanguageRequest As UpdateLanguageRequest)
            Me.updateLanguageAsync(UpdateLanguageRequest, Nothing)
        End Sub
        
        Public Overloads Sub updateLanguageAsync(ByVal UpdateLanguageRequest As UpdateLanguageRequest, ByVal userState As Object)
            ' The delegate is built on the first updateLanguageAsync call and reused by every
            ' later call on this instance.
            If (Me.updateLanguageOperationCompleted Is Nothing) Then
                Me.updateLanguageOperationCompleted = AddressOf Me.OnupdateLanguageOperationCompleted
            End If
            Me.InvokeAsync("updateLanguage", New Object() {UpdateLanguageRequest}, Me.updateLanguageOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdateLanguageOperationCompleted(ByVal arg As Object)
            ' Completions for updateLanguage are raised only through updateLanguageCompleted, and
            ' only when a handler is attached.
            If (Not (Me.updateLanguageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updateLanguageCompleted(Me, New updateLanguageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "lockRoom". The LockRoomRequest object is the whole body
        ''' element, and LockRoomResponse is the element read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("lockRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function lockRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LockRoomRequest As LockRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("LockRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LockRoomResponse
            ' lockRoom and unlockRoom are separate SOAP actions. Running both at once, async with
            ' different userStates, gives no guarantee about the order the server applies them.
            Dim results() As Object = Me.Invoke("lockRoom", New Object() {LockRoomRequest})
            ' Reaching this line means Invoke returned normally, and its single result is cast to
            ' LockRoomResponse.
            Return CType(results(0),LockRoomResponse)
        End Function
        
        Public Overloads Sub lockRoomAsync(ByVal LockRoomRequest As LockRoomRequest)
            Me.lockRoomAsync(LockRoomRequest, Nothing)
        End Sub
        
        Public Overloads Sub lockRoomAsync(ByVal LockRoomRequest As LockRoomRequest, ByVal userState As Object)
            ' lockRoom keeps its own completion delegate, distinct from unlockRoom's, so lock and
            ' unlock results arrive through different events.
            If (Me.lockRoomOperationCompleted Is Nothing) Then
                Me.lockRoomOperationCompleted = AddressOf Me.OnlockRoomOperationCompleted
            End If
            Me.InvokeAsync("lockRoom", New Object() {LockRoomRequest}, Me.lockRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OnlockRoomOperationCompleted(ByVal arg As Object)
            ' When no lockRoomCompleted handler is attached, a finished lock call raises nothing.
            If (Not (Me.lockRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent lockRoomCompleted(Me, New lockRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "unlockRoom", and the bare literal body is the
        ''' UnlockRoomRequest element in the v1_1 namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("unlockRoom", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function unlockRoom(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal UnlockRoomRequest As UnlockRoomRequest) As <System.Xml.Serialization.XmlElementAttribute("UnlockRoomResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> UnlockRoomResponse
            ' This call blocks the caller. The response must be "UnlockRoomResponse" in the v1_1
            ' namespace.
            Dim results() As Object = Me.Invoke("unlockRoom", New Object() {UnlockRoomRequest})
            ' The single entry of the results array is the deserialized UnlockRoomResponse.
            Return CType(results(0),UnlockRoomResponse)
        End Function
        
        Public Overloads Sub unlockRoomAsync(ByVal UnlockRoomRequest As UnlockRoomRequest)
            Me.unlockRoomAsync(UnlockRoomRequest, Nothing)
        End Sub
        
        Public Overloads Sub unlockRoomAsync(ByVal UnlockRoomRequest As UnlockRoomRequest, ByVal userState As Object)
            ' The delegate is created on first use and shared by all pending unlockRoom calls on
            ' this instance.
            If (Me.unlockRoomOperationCompleted Is Nothing) Then
                Me.unlockRoomOperationCompleted = AddressOf Me.OnunlockRoomOperationCompleted
            End If
            Me.InvokeAsync("unlockRoom", New Object() {UnlockRoomRequest}, Me.unlockRoomOperationCompleted, userState)
        End Sub
        
        Private Sub OnunlockRoomOperationCompleted(ByVal arg As Object)
            ' unlockRoom outcomes reach only unlockRoomCompleted handlers, and are dropped when
            ' none is attached.
            If (Not (Me.unlockRoomCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent unlockRoomCompleted(Me, New unlockRoomCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction header is "setMemberMode". The SetMemberModeRequest object is serialized
        ''' as the body element, and SetMemberModeResponse is expected back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("setMemberMode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function setMemberMode(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SetMemberModeRequest As SetMemberModeRequest) As <System.Xml.Serialization.XmlElementAttribute("SetMemberModeResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SetMemberModeResponse
            ' The request is sent as is, with no local check. The mode value is applied by the
            ' service, and a fault comes back as SoapException.
            Dim results() As Object = Me.Invoke("setMemberMode", New Object() {SetMemberModeRequest})
            ' Index 0 holds the deserialized SetMemberModeResponse. A fault or a transport failure
            ' has already been thrown by Invoke.
            Return CType(results(0),SetMemberModeResponse)
        End Function
        
        Public Overloads Sub setMemberModeAsync(ByVal SetMemberModeRequest As SetMemberModeRequest)
            Me.setMemberModeAsync(SetMemberModeRequest, Nothing)
        End Sub
        
        Public Overloads Sub setMemberModeAsync(ByVal SetMemberModeRequest As SetMemberModeRequest, ByVal userState As Object)
            ' The delegate for setMemberMode is cached on the first async call, and its
            ' completions go only to setMemberModeCompleted.
            If (Me.setMemberModeOperationCompleted Is Nothing) Then
                Me.setMemberModeOperationCompleted = AddressOf Me.OnsetMemberModeOperationCompleted
            End If
            Me.InvokeAsync("setMemberMode", New Object() {SetMemberModeRequest}, Me.setMemberModeOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetMemberModeOperationCompleted(ByVal arg As Object)
            ' The backing delegate of setMemberModeCompleted is read when the call completes. If
            ' it is Nothing, the result and any error are discarded.
            If (Not (Me.setMemberModeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setMemberModeCompleted(Me, New setMemberModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
