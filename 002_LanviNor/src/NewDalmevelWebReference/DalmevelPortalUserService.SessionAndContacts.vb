' Wraps each portal user-service SOAP operation (log in, log out, endpoint linking and status,
' contact list edits, and several search and lookup calls) in one blocking function and two
' asynchronous overloads built on SoapHttpClientProtocol. Each blocking function puts its single
' request into a one-element array, passes it with the operation name to Invoke, and casts the
' first result to the typed response. The asynchronous path goes through InvokeAsync with a
' callback delegate per operation, created on first use and cached in a field of the instance.
' That callback turns the framework's InvokeCompletedEventArgs into the operation's typed
' completed event. Option Strict Off allows implicit narrowing and late binding in this file,
' while Option Explicit On still requires every variable to be declared.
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
        ''' The first attribute argument is sent as the SOAPAction header. Literal use with Bare
        ''' parameters makes the request object itself the SOAP body element, named after the
        ''' parameter and placed in the portal user namespace, instead of wrapping it in an element
        ''' named after the operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("logIn", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function logIn(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LogInRequest As LogInRequest) As <System.Xml.Serialization.XmlElementAttribute("LogInResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LogInResponse
            ' Invoke serializes the argument array, posts it and blocks until the reply arrives.
            ' The string must stay identical to this function's name, because Invoke finds the
            ' serialization metadata by looking up the method with that name. A SOAP fault
            ' surfaces here as a SoapException and is not caught.
            Dim results() As Object = Me.Invoke("logIn", New Object() {LogInRequest})
            ' Slot 0 holds the deserialized LogInResponse element. The bare signature has no ByRef
            ' parameters, so no later slots are read.
            Return CType(results(0),LogInResponse)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as the state means the completed event reports a null UserState, so the
        ''' caller cannot tell overlapping logIn calls apart by state.
        ''' </summary>
        Public Overloads Sub logInAsync(ByVal LogInRequest As LogInRequest)
            Me.logInAsync(LogInRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState reaches the completed event unchanged and also identifies this call to the
        ''' base class's CancelAsync.
        ''' </summary>
        Public Overloads Sub logInAsync(ByVal LogInRequest As LogInRequest, ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call and is then
            ' reused by every later logIn call on this instance.
            If (Me.logInOperationCompleted Is Nothing) Then
                Me.logInOperationCompleted = AddressOf Me.OnlogInOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange finishes, the cached callback runs
            ' through the synchronization context captured at the start, so a UI caller receives
            ' the event on its own thread.
            Me.InvokeAsync("logIn", New Object() {LogInRequest}, Me.logInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed Object only to fit the SendOrPostCallback signature that InvokeAsync
        ''' expects.
        ''' </summary>
        Private Sub OnlogInOperationCompleted(ByVal arg As Object)
            ' logInCompletedEvent is the hidden delegate field that the language creates for the
            ' logInCompleted event. When nobody has subscribed it is Nothing, and the result,
            ' including any error, is dropped without notice.
            If (Not (Me.logInCompletedEvent) Is Nothing) Then
                ' This handler is private and reached only through the callback passed to
                ' InvokeAsync, so the cast receives the base class's completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed across unchanged. A failed or
                ' cancelled call still raises the event, with Error set or Cancelled true, instead
                ' of throwing on this thread.
                RaiseEvent logInCompleted(Me, New logInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same document/literal bare binding as logIn. The SOAPAction is linkEndpoint,
        ''' and the LinkEndpointRequest element is written directly as the body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("linkEndpoint", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function linkEndpoint(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LinkEndpointRequest As LinkEndpointRequest) As <System.Xml.Serialization.XmlElementAttribute("LinkEndpointResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LinkEndpointResponse
            ' Blocking round trip. Changing the operation string without renaming the function, or
            ' the reverse, stops Invoke from finding the method metadata.
            Dim results() As Object = Me.Invoke("linkEndpoint", New Object() {LinkEndpointRequest})
            Return CType(results(0),LinkEndpointResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no caller state.
        ''' </summary>
        Public Overloads Sub linkEndpointAsync(ByVal LinkEndpointRequest As LinkEndpointRequest)
            Me.linkEndpointAsync(LinkEndpointRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a non-blocking linkEndpoint exchange, whose outcome arrives only through
        ''' linkEndpointCompleted.
        ''' </summary>
        Public Overloads Sub linkEndpointAsync(ByVal LinkEndpointRequest As LinkEndpointRequest, ByVal userState As Object)
            If (Me.linkEndpointOperationCompleted Is Nothing) Then
                Me.linkEndpointOperationCompleted = AddressOf Me.OnlinkEndpointOperationCompleted
            End If
            ' Because the delegate field is shared, every outstanding linkEndpoint call on this
            ' proxy reports through the same handler, and only userState tells them apart.
            Me.InvokeAsync("linkEndpoint", New Object() {LinkEndpointRequest}, Me.linkEndpointOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished linkEndpoint call, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnlinkEndpointOperationCompleted(ByVal arg As Object)
            If (Not (Me.linkEndpointCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires in every outcome, so handlers must check Error and Cancelled
                ' before reading Results.
                RaiseEvent linkEndpointCompleted(Me, New linkEndpointCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' logOut has the same binding shape. The reply is read from an element named
        ''' LogOutResponse in the same namespace as the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("logOut", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function logOut(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal LogOutRequest As LogOutRequest) As <System.Xml.Serialization.XmlElementAttribute("LogOutResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> LogOutResponse
            ' As with the other blocking calls, the calling thread waits for the full HTTP
            ' exchange, which is bounded by the base class's Timeout property.
            Dim results() As Object = Me.Invoke("logOut", New Object() {LogOutRequest})
            Return CType(results(0),LogOutResponse)
        End Function
        
        ''' <summary>
        ''' Forwards with a null state.
        ''' </summary>
        Public Overloads Sub logOutAsync(ByVal LogOutRequest As LogOutRequest)
            Me.logOutAsync(LogOutRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The null check means the logOut delegate is allocated once per proxy instance.
        ''' </summary>
        Public Overloads Sub logOutAsync(ByVal LogOutRequest As LogOutRequest, ByVal userState As Object)
            If (Me.logOutOperationCompleted Is Nothing) Then
                Me.logOutOperationCompleted = AddressOf Me.OnlogOutOperationCompleted
            End If
            ' The operation name here must match the attributed logOut function, just as on the
            ' blocking path, or the asynchronous call cannot find its metadata.
            Me.InvokeAsync("logOut", New Object() {LogOutRequest}, Me.logOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion into logOutCompletedEventArgs for subscribers of
        ''' logOutCompleted.
        ''' </summary>
        Private Sub OnlogOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.logOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent logOutCompleted(Me, New logOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' myEndpointStatus follows the same bare literal pattern, taking one request element and
        ''' returning one response element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("myEndpointStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function myEndpointStatus(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal MyEndpointStatusRequest As MyEndpointStatusRequest) As <System.Xml.Serialization.XmlElementAttribute("MyEndpointStatusResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> MyEndpointStatusResponse
            ' The typed response is cast from slot 0 of the object array, as for the earlier
            ' operations.
            Dim results() As Object = Me.Invoke("myEndpointStatus", New Object() {MyEndpointStatusRequest})
            Return CType(results(0),MyEndpointStatusResponse)
        End Function
        
        Public Overloads Sub myEndpointStatusAsync(ByVal MyEndpointStatusRequest As MyEndpointStatusRequest)
            Me.myEndpointStatusAsync(MyEndpointStatusRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached myEndpointStatus delegate after the first call.
        ''' </summary>
        Public Overloads Sub myEndpointStatusAsync(ByVal MyEndpointStatusRequest As MyEndpointStatusRequest, ByVal userState As Object)
            If (Me.myEndpointStatusOperationCompleted Is Nothing) Then
                Me.myEndpointStatusOperationCompleted = AddressOf Me.OnmyEndpointStatusOperationCompleted
            End If
            ' Nothing is returned here. The status arrives only through myEndpointStatusCompleted.
            Me.InvokeAsync("myEndpointStatus", New Object() {MyEndpointStatusRequest}, Me.myEndpointStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips all work when no handler is attached to myEndpointStatusCompleted.
        ''' </summary>
        Private Sub OnmyEndpointStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.myEndpointStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent myEndpointStatusCompleted(Me, New myEndpointStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search parameters travel only inside SearchMyContactsRequest, which this method sends
        ''' unchanged as the body element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchMyContacts", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchMyContacts(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchMyContactsRequest As SearchMyContactsRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchMyContactsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchMyContactsResponse
            ' Blocking search call. A fault from the server propagates to the caller as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("searchMyContacts", New Object() {SearchMyContactsRequest})
            Return CType(results(0),SearchMyContactsResponse)
        End Function
        
        Public Overloads Sub searchMyContactsAsync(ByVal SearchMyContactsRequest As SearchMyContactsRequest)
            Me.searchMyContactsAsync(SearchMyContactsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state object lets a caller match each searchMyContactsCompleted event to the search
        ''' that produced it when several are outstanding.
        ''' </summary>
        Public Overloads Sub searchMyContactsAsync(ByVal SearchMyContactsRequest As SearchMyContactsRequest, ByVal userState As Object)
            If (Me.searchMyContactsOperationCompleted Is Nothing) Then
                Me.searchMyContactsOperationCompleted = AddressOf Me.OnsearchMyContactsOperationCompleted
            End If
            ' Hands the request, the cached callback and the state to the base class, which
            ' performs the HTTP exchange in the background.
            Me.InvokeAsync("searchMyContacts", New Object() {SearchMyContactsRequest}, Me.searchMyContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion in searchMyContactsCompletedEventArgs only when there is a
        ''' subscriber to receive it.
        ''' </summary>
        Private Sub OnsearchMyContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchMyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchMyContactsCompleted(Me, New searchMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' addToMyContacts changes data on the server, so retrying after a timeout may repeat the
        ''' change. Nothing here deduplicates calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("addToMyContacts", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function addToMyContacts(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal AddToMyContactsRequest As AddToMyContactsRequest) As <System.Xml.Serialization.XmlElementAttribute("AddToMyContactsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> AddToMyContactsResponse
            ' The server's answer comes back as an AddToMyContactsResponse element and is cast
            ' without any further checks.
            Dim results() As Object = Me.Invoke("addToMyContacts", New Object() {AddToMyContactsRequest})
            Return CType(results(0),AddToMyContactsResponse)
        End Function
        
        Public Overloads Sub addToMyContactsAsync(ByVal AddToMyContactsRequest As AddToMyContactsRequest)
            Me.addToMyContactsAsync(AddToMyContactsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the completion delegate for addToMyContacts before starting
        ''' the call.
        ''' </summary>
        Public Overloads Sub addToMyContactsAsync(ByVal AddToMyContactsRequest As AddToMyContactsRequest, ByVal userState As Object)
            If (Me.addToMyContactsOperationCompleted Is Nothing) Then
                Me.addToMyContactsOperationCompleted = AddressOf Me.OnaddToMyContactsOperationCompleted
            End If
            Me.InvokeAsync("addToMyContacts", New Object() {AddToMyContactsRequest}, Me.addToMyContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a handler on addToMyContactsCompleted, the outcome of the change, including
        ''' failure, is not reported anywhere.
        ''' </summary>
        Private Sub OnaddToMyContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.addToMyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addToMyContactsCompleted(Me, New addToMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' removeFromMyContacts uses the same bare binding, with RemoveFromMyContactsRequest as the
        ''' body element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeFromMyContacts", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeFromMyContacts(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveFromMyContactsResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> RemoveFromMyContactsResponse
            ' Blocking call that returns the typed RemoveFromMyContactsResponse from slot 0.
            Dim results() As Object = Me.Invoke("removeFromMyContacts", New Object() {RemoveFromMyContactsRequest})
            Return CType(results(0),RemoveFromMyContactsResponse)
        End Function
        
        Public Overloads Sub removeFromMyContactsAsync(ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest)
            Me.removeFromMyContactsAsync(RemoveFromMyContactsRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeFromMyContactsAsync(ByVal RemoveFromMyContactsRequest As RemoveFromMyContactsRequest, ByVal userState As Object)
            ' Delegate creation is deferred to the first asynchronous remove and shared by later
            ' removes on this instance.
            If (Me.removeFromMyContactsOperationCompleted Is Nothing) Then
                Me.removeFromMyContactsOperationCompleted = AddressOf Me.OnremoveFromMyContactsOperationCompleted
            End If
            Me.InvokeAsync("removeFromMyContacts", New Object() {RemoveFromMyContactsRequest}, Me.removeFromMyContactsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises removeFromMyContactsCompleted with the base class's results, error, cancel flag
        ''' and state.
        ''' </summary>
        Private Sub OnremoveFromMyContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeFromMyContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent removeFromMyContactsCompleted(Me, New removeFromMyContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("search", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function search(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchRequest As SearchRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchResponse
            ' The general search operation is called synchronously, with SearchRequest sent as the
            ' bare body element.
            Dim results() As Object = Me.Invoke("search", New Object() {SearchRequest})
            Return CType(results(0),SearchResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchAsync(ByVal SearchRequest As SearchRequest)
            Me.searchAsync(SearchRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchAsync(ByVal SearchRequest As SearchRequest, ByVal userState As Object)
            ' The null check keeps one searchOperationCompleted delegate for the life of the
            ' proxy.
            If (Me.searchOperationCompleted Is Nothing) Then
                Me.searchOperationCompleted = AddressOf Me.OnsearchOperationCompleted
            End If
            Me.InvokeAsync("search", New Object() {SearchRequest}, Me.searchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the captured synchronization context once the search exchange has finished.
        ''' </summary>
        Private Sub OnsearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchCompleted(Me, New searchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchByEntityID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchByEntityID(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchByEntityIDRequest As SearchByEntityIDRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchByEntityIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchByEntityIDResponse
            ' Sends SearchByEntityIDRequest as a bare element and casts the reply to
            ' SearchByEntityIDResponse.
            Dim results() As Object = Me.Invoke("searchByEntityID", New Object() {SearchByEntityIDRequest})
            Return CType(results(0),SearchByEntityIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchByEntityIDAsync(ByVal SearchByEntityIDRequest As SearchByEntityIDRequest)
            Me.searchByEntityIDAsync(SearchByEntityIDRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchByEntityIDAsync(ByVal SearchByEntityIDRequest As SearchByEntityIDRequest, ByVal userState As Object)
            ' Builds the searchByEntityID callback on first use only.
            If (Me.searchByEntityIDOperationCompleted Is Nothing) Then
                Me.searchByEntityIDOperationCompleted = AddressOf Me.OnsearchByEntityIDOperationCompleted
            End If
            Me.InvokeAsync("searchByEntityID", New Object() {SearchByEntityIDRequest}, Me.searchByEntityIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Has no effect unless searchByEntityIDCompleted has at least one handler.
        ''' </summary>
        Private Sub OnsearchByEntityIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchByEntityIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchByEntityIDCompleted(Me, New searchByEntityIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchByEmail", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function searchByEmail(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal SearchByEmailRequest As SearchByEmailRequest) As <System.Xml.Serialization.XmlElementAttribute("SearchByEmailResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> SearchByEmailResponse
            ' Sends SearchByEmailRequest unchanged. Any validation of the address happens outside
            ' this method.
            Dim results() As Object = Me.Invoke("searchByEmail", New Object() {SearchByEmailRequest})
            Return CType(results(0),SearchByEmailResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub searchByEmailAsync(ByVal SearchByEmailRequest As SearchByEmailRequest)
            Me.searchByEmailAsync(SearchByEmailRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub searchByEmailAsync(ByVal SearchByEmailRequest As SearchByEmailRequest, ByVal userState As Object)
            ' Caches the searchByEmail completion delegate so that repeated calls do not allocate
            ' a new one.
            If (Me.searchByEmailOperationCompleted Is Nothing) Then
                Me.searchByEmailOperationCompleted = AddressOf Me.OnsearchByEmailOperationCompleted
            End If
            Me.InvokeAsync("searchByEmail", New Object() {SearchByEmailRequest}, Me.searchByEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the generic completion to searchByEmailCompletedEventArgs for the typed event.
        ''' </summary>
        Private Sub OnsearchByEmailOperationCompleted(ByVal arg As Object)
            If (Not (Me.searchByEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent searchByEmailCompleted(Me, New searchByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getEntityByEntityID", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getEntityByEntityID(<System.Xml.Serialization.XmlArrayAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1"),  _
         System.Xml.Serialization.XmlArrayItemAttribute("entityID", IsNullable:=false)> ByVal GetEntityByEntityIDRequest() As String) As <System.Xml.Serialization.XmlElementAttribute("GetEntityByEntityIDResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetEntityByEntityIDResponse
            ' Unlike the other operations, the argument is a String array. XmlArrayAttribute turns
            ' it into one element in the user namespace, with each string written as an entityID
            ' child. IsNullable false means a Nothing entry is left out instead of being written
            ' as a nil element.
            Dim results() As Object = Me.Invoke("getEntityByEntityID", New Object() {GetEntityByEntityIDRequest})
            Return CType(results(0),GetEntityByEntityIDResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEntityByEntityIDAsync(ByVal GetEntityByEntityIDRequest() As String)
            ' Passes the same array reference on with a null state.
            Me.getEntityByEntityIDAsync(GetEntityByEntityIDRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEntityByEntityIDAsync(ByVal GetEntityByEntityIDRequest() As String, ByVal userState As Object)
            ' Creates the getEntityByEntityID callback once and reuses it afterwards.
            If (Me.getEntityByEntityIDOperationCompleted Is Nothing) Then
                Me.getEntityByEntityIDOperationCompleted = AddressOf Me.OngetEntityByEntityIDOperationCompleted
            End If
            ' The array is wrapped as the only item of the argument array, so Invoke treats it as
            ' one bare parameter rather than spreading its strings as separate arguments.
            Me.InvokeAsync("getEntityByEntityID", New Object() {GetEntityByEntityIDRequest}, Me.getEntityByEntityIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the lookup finishes and hands the outcome to getEntityByEntityIDCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OngetEntityByEntityIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEntityByEntityIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with every operation here, the event also fires on failure or cancellation,
                ' so handlers must check Error and Cancelled first.
                RaiseEvent getEntityByEntityIDCompleted(Me, New getEntityByEntityIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
