' Client proxy for a SOAP portal user service that covers recording profiles, starting, pausing,
' resuming and stopping recordings, the portal version, and creating, removing and looking up
' webcast URLs and PINs. Each operation has a blocking function that sends one request object as
' the bare message body and casts the first returned value to the typed response. Each also has
' two async overloads: the short one forwards Nothing as the user state, and the long one creates
' a per-operation completion delegate once, keeps it in a field, and starts InvokeAsync. When the
' exchange ends, the base class calls the private handler, which wraps the outcome in typed event
' args and raises the matching Completed event only if it has subscribers. Handlers must therefore
' be attached before the async call is made.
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
        ''' The first attribute argument is the SOAPAction sent with the request. Literal use with
        ''' Bare parameters means the request object itself becomes the body element, with no
        ''' wrapper element named after the operation, and the response body element is read back as
        ''' the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRecordingProfiles", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRecordingProfiles(<System.Xml.Serialization.XmlElementAttribute(Namespace:="http://portal.dalmevel.com/user/v1_1")> ByVal GetRecordingProfilesRequest As GetRecordingProfilesRequest) As <System.Xml.Serialization.XmlElementAttribute("GetRecordingProfilesResponse", Namespace:="http://portal.dalmevel.com/user/v1_1")> GetRecordingProfilesResponse
            ' Invoke looks up this method's metadata by the name string, so the literal must stay
            ' identical to the function's own name. It serializes the one-element parameter array,
            ' blocks until the reply arrives, and throws a SoapException when the service answers
            ' with a fault.
            Dim results() As Object = Me.Invoke("getRecordingProfiles", New Object() {GetRecordingProfilesRequest})
            ' A bare response carries one return value, so the array is read at index 0. CType
            ' yields Nothing if that value is Nothing and throws InvalidCastException if it is of
            ' another type.
            Return CType(results(0),GetRecordingProfilesResponse)
        End Function
        
        ''' <summary>
        ''' Use this overload when concurrent calls need not be told apart; it passes Nothing as the
        ''' user state to the full overload below.
        ''' </summary>
        Public Overloads Sub getRecordingProfilesAsync(ByVal GetRecordingProfilesRequest As GetRecordingProfilesRequest)
            Me.getRecordingProfilesAsync(GetRecordingProfilesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels unchanged through InvokeAsync into the completion event args, so a
        ''' caller with several calls in flight can match each event to its own request.
        ''' </summary>
        Public Overloads Sub getRecordingProfilesAsync(ByVal GetRecordingProfilesRequest As GetRecordingProfilesRequest, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so later calls
            ' reuse one instance instead of allocating a new delegate each time. The check has no
            ' lock, but any thread that assigns the field stores a delegate to the same handler.
            If (Me.getRecordingProfilesOperationCompleted Is Nothing) Then
                Me.getRecordingProfilesOperationCompleted = AddressOf Me.OngetRecordingProfilesOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange succeeds, fails or is cancelled, the
            ' base class posts the stored delegate through the AsyncOperation it captured here. In
            ' a UI application this means the handler runs on the calling thread's context.
            Me.InvokeAsync("getRecordingProfiles", New Object() {GetRecordingProfilesRequest}, Me.getRecordingProfilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed Object because the stored delegate is a SendOrPostCallback; the cast below
        ''' relies on the base class passing an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OngetRecordingProfilesOperationCompleted(ByVal arg As Object)
            ' getRecordingProfilesCompletedEvent is the hidden backing field VB creates for the
            ' event. If nobody has subscribed it is Nothing, and the result, including any error,
            ' is dropped without notice.
            If (Not (Me.getRecordingProfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args, so
                ' handlers should check Error and Cancelled before reading the response.
                RaiseEvent getRecordingProfilesCompleted(Me, New getRecordingProfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding settings as every other operation here: literal use and a bare
        ''' body holding one request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("startRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function startRecording(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal StartRecordingRequest As StartRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("StartRecordingResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> StartRecordingResponse
            ' Runs on the caller's thread and waits until the response arrives or the base class
            ' Timeout elapses. That Timeout defaults to 100000 milliseconds, so an unresponsive
            ' service holds the caller for 100 seconds before a WebException is thrown.
            Dim results() As Object = Me.Invoke("startRecording", New Object() {StartRecordingRequest})
            ' Returns the deserialized StartRecordingResponse. A type mismatch surfaces here as
            ' InvalidCastException rather than during the network call.
            Return CType(results(0),StartRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub startRecordingAsync(ByVal StartRecordingRequest As StartRecordingRequest)
            ' Forwarding Nothing means any completion event raised by this call reports UserState
            ' as Nothing.
            Me.startRecordingAsync(StartRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub startRecordingAsync(ByVal StartRecordingRequest As StartRecordingRequest, ByVal userState As Object)
            ' The field is shared by all startRecording async calls on this proxy instance, so
            ' concurrent calls are told apart only by their userState, not by distinct delegates.
            If (Me.startRecordingOperationCompleted Is Nothing) Then
                Me.startRecordingOperationCompleted = AddressOf Me.OnstartRecordingOperationCompleted
            End If
            ' To cancel a pending start through the base class's CancelAsync, pass it the same
            ' userState object given here. The event then arrives with Cancelled set to True.
            Me.InvokeAsync("startRecording", New Object() {StartRecordingRequest}, Me.startRecordingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class after the startRecording exchange ends, whatever its outcome.
        ''' </summary>
        Private Sub OnstartRecordingOperationCompleted(ByVal arg As Object)
            ' The check against the backing field means a handler attached after completion never
            ' sees this result.
            If (Not (Me.startRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passing Me as sender lets one handler serve several proxy instances and still
                ' tell which one finished.
                RaiseEvent startRecordingCompleted(Me, New startRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response element name GetPortalVersionResponse and the service namespace must match
        ''' what the reply carries. Otherwise the deserializer does not recognize the body and no
        ''' response value is produced.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPortalVersion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPortalVersion(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal GetPortalVersionRequest As GetPortalVersionRequest) As <System.Xml.Serialization.XmlElementAttribute("GetPortalVersionResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> GetPortalVersionResponse
            ' The request is wrapped in a new one-element array because Invoke takes its
            ' parameters positionally, in the order this method declares them.
            Dim results() As Object = Me.Invoke("getPortalVersion", New Object() {GetPortalVersionRequest})
            ' Nothing is returned here if the reply body yielded no value, so callers should test
            ' the result before reading its members.
            Return CType(results(0),GetPortalVersionResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPortalVersionAsync(ByVal GetPortalVersionRequest As GetPortalVersionRequest)
            ' Delegates to the two-argument overload, so both entry points share one delegate
            ' field and one completion path.
            Me.getPortalVersionAsync(GetPortalVersionRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPortalVersionAsync(ByVal GetPortalVersionRequest As GetPortalVersionRequest, ByVal userState As Object)
            ' Lazy creation here mirrors the other operations. Each operation owns a separate
            ' field, so handlers for different operations never share a delegate.
            If (Me.getPortalVersionOperationCompleted Is Nothing) Then
                Me.getPortalVersionOperationCompleted = AddressOf Me.OngetPortalVersionOperationCompleted
            End If
            ' Several getPortalVersion calls can be started back to back. Each one completes
            ' independently and raises its own event.
            Me.InvokeAsync("getPortalVersion", New Object() {GetPortalVersionRequest}, Me.getPortalVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPortalVersionOperationCompleted(ByVal arg As Object)
            ' Reading the backing field directly avoids raising an event that has no handlers.
            ' RaiseEvent itself also skips raising when the field is Nothing.
            If (Not (Me.getPortalVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args are built from InvokeCompletedEventArgs fields in the order
                ' results, error, cancelled, state, which the args constructor must follow.
                RaiseEvent getPortalVersionCompleted(Me, New getPortalVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("pauseRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function pauseRecording(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal PauseRecordingRequest As PauseRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("PauseRecordingResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> PauseRecordingResponse
            ' A service fault makes Invoke throw, so code after this line runs only when a
            ' response was deserialized.
            Dim results() As Object = Me.Invoke("pauseRecording", New Object() {PauseRecordingRequest})
            ' The cast assumes the serializer mapped the body to PauseRecordingResponse, as
            ' declared by the return-value attribute above.
            Return CType(results(0),PauseRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub pauseRecordingAsync(ByVal PauseRecordingRequest As PauseRecordingRequest)
            ' Same forwarding pattern: Nothing becomes the user state.
            Me.pauseRecordingAsync(PauseRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub pauseRecordingAsync(ByVal PauseRecordingRequest As PauseRecordingRequest, ByVal userState As Object)
            ' The field stays Nothing until the first async pause, so the blocking pauseRecording
            ' path never allocates this delegate.
            If (Me.pauseRecordingOperationCompleted Is Nothing) Then
                Me.pauseRecordingOperationCompleted = AddressOf Me.OnpauseRecordingOperationCompleted
            End If
            ' Errors such as a timeout or a fault do not throw here. They are delivered later
            ' through the Error property of the completion event.
            Me.InvokeAsync("pauseRecording", New Object() {PauseRecordingRequest}, Me.pauseRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnpauseRecordingOperationCompleted(ByVal arg As Object)
            ' Without subscribers, any failure of the pause call is lost, because nothing else
            ' inspects it.
            If (Not (Me.pauseRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at the InvokeAsync call, not necessarily on a
                ' thread-pool thread.
                RaiseEvent pauseRecordingCompleted(Me, New pauseRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("resumeRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function resumeRecording(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal ResumeRecordingRequest As ResumeRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("ResumeRecordingResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> ResumeRecordingResponse
            ' The operation name passed to Invoke and the SOAPAction in the attribute above are
            ' both "resumeRecording". Both must change together if the operation is renamed.
            Dim results() As Object = Me.Invoke("resumeRecording", New Object() {ResumeRecordingRequest})
            ' A single response value is expected at index 0, as with every bare operation here.
            Return CType(results(0),ResumeRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub resumeRecordingAsync(ByVal ResumeRecordingRequest As ResumeRecordingRequest)
            ' Callers that issue one resume at a time can use this overload safely, since the
            ' event's UserState is not needed to identify the call.
            Me.resumeRecordingAsync(ResumeRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub resumeRecordingAsync(ByVal ResumeRecordingRequest As ResumeRecordingRequest, ByVal userState As Object)
            ' The delegate is bound to this instance's handler, so events are raised by the same
            ' proxy that started the call.
            If (Me.resumeRecordingOperationCompleted Is Nothing) Then
                Me.resumeRecordingOperationCompleted = AddressOf Me.OnresumeRecordingOperationCompleted
            End If
            ' The request array holds the ResumeRecordingRequest object, which is serialized when
            ' the request is sent.
            Me.InvokeAsync("resumeRecording", New Object() {ResumeRecordingRequest}, Me.resumeRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnresumeRecordingOperationCompleted(ByVal arg As Object)
            ' The check and raise follow the same pattern as every other handler in this class.
            If (Not (Me.resumeRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args expose whatever Results the base class collected, so the response is
                ' available only when Error is Nothing and Cancelled is False.
                RaiseEvent resumeRecordingCompleted(Me, New resumeRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("stopRecording", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function stopRecording(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal StopRecordingRequest As StopRecordingRequest) As <System.Xml.Serialization.XmlElementAttribute("StopRecordingResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> StopRecordingResponse
            ' This is the blocking counterpart of stopRecordingAsync. It throws where the async
            ' form reports errors in the event args.
            Dim results() As Object = Me.Invoke("stopRecording", New Object() {StopRecordingRequest})
            ' The first result is cast to StopRecordingResponse; a Nothing body passes through as
            ' Nothing.
            Return CType(results(0),StopRecordingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub stopRecordingAsync(ByVal StopRecordingRequest As StopRecordingRequest)
            ' Trace: stopRecordingAsync(req) calls stopRecordingAsync(req, Nothing), which calls
            ' InvokeAsync("stopRecording", {req}, delegate, Nothing). On completion
            ' OnstopRecordingOperationCompleted runs and raises stopRecordingCompleted with
            ' UserState Nothing.
            Me.stopRecordingAsync(StopRecordingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub stopRecordingAsync(ByVal StopRecordingRequest As StopRecordingRequest, ByVal userState As Object)
            ' The first call stores the delegate; the second and later calls skip this block and
            ' reuse it.
            If (Me.stopRecordingOperationCompleted Is Nothing) Then
                Me.stopRecordingOperationCompleted = AddressOf Me.OnstopRecordingOperationCompleted
            End If
            ' The base class keeps the userState for the pending call until completion, when it is
            ' handed back in the event args.
            Me.InvokeAsync("stopRecording", New Object() {StopRecordingRequest}, Me.stopRecordingOperationCompleted, userState)
        End Sub
        
        Private Sub OnstopRecordingOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the call's outcome is dropped here.
            If (Not (Me.stopRecordingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the typed args and can read Error to learn whether the stop
                ' request failed.
                RaiseEvent stopRecordingCompleted(Me, New stopRecordingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createWebcastURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createWebcastURL(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateWebcastURLRequest As CreateWebcastURLRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateWebcastURLResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> CreateWebcastURLResponse
            ' Sends the URL-creation request and waits for the reply, so a slow service blocks the
            ' calling thread for up to the configured Timeout.
            Dim results() As Object = Me.Invoke("createWebcastURL", New Object() {CreateWebcastURLRequest})
            ' Returns the CreateWebcastURLResponse taken from index 0 of the results array.
            Return CType(results(0),CreateWebcastURLResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createWebcastURLAsync(ByVal CreateWebcastURLRequest As CreateWebcastURLRequest)
            ' Passing Nothing for state is fine when only one createWebcastURL call is outstanding
            ' at a time.
            Me.createWebcastURLAsync(CreateWebcastURLRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createWebcastURLAsync(ByVal CreateWebcastURLRequest As CreateWebcastURLRequest, ByVal userState As Object)
            ' The delegate field is specific to createWebcastURL, so initializing it does not
            ' affect the other operations' async paths.
            If (Me.createWebcastURLOperationCompleted Is Nothing) Then
                Me.createWebcastURLOperationCompleted = AddressOf Me.OncreateWebcastURLOperationCompleted
            End If
            ' Starts the call without blocking; the result arrives only through
            ' createWebcastURLCompleted.
            Me.InvokeAsync("createWebcastURL", New Object() {CreateWebcastURLRequest}, Me.createWebcastURLOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateWebcastURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.createWebcastURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The wrapped Results array carries the CreateWebcastURLResponse at index 0 when
                ' the call succeeded.
                RaiseEvent createWebcastURLCompleted(Me, New createWebcastURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("createWebcastPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function createWebcastPIN(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal CreateWebcastPINRequest As CreateWebcastPINRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateWebcastPINResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> CreateWebcastPINResponse
            ' The request element is serialized in the service namespace set by the parameter
            ' attribute. A wrong namespace would send an element the service does not match to
            ' this operation.
            Dim results() As Object = Me.Invoke("createWebcastPIN", New Object() {CreateWebcastPINRequest})
            ' The cast relies on the return-value attribute naming CreateWebcastPINResponse as the
            ' expected body element.
            Return CType(results(0),CreateWebcastPINResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub createWebcastPINAsync(ByVal CreateWebcastPINRequest As CreateWebcastPINRequest)
            ' Forwards to the full overload with no user state.
            Me.createWebcastPINAsync(CreateWebcastPINRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub createWebcastPINAsync(ByVal CreateWebcastPINRequest As CreateWebcastPINRequest, ByVal userState As Object)
            ' Lazy creation avoids building a delegate for operations that are never called
            ' asynchronously.
            If (Me.createWebcastPINOperationCompleted Is Nothing) Then
                Me.createWebcastPINOperationCompleted = AddressOf Me.OncreateWebcastPINOperationCompleted
            End If
            ' The same userState given here reappears in createWebcastPINCompleted, letting the
            ' caller correlate PIN creation requests.
            Me.InvokeAsync("createWebcastPIN", New Object() {CreateWebcastPINRequest}, Me.createWebcastPINOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateWebcastPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.createWebcastPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and the args carry the outcome of the PIN creation
                ' call.
                RaiseEvent createWebcastPINCompleted(Me, New createWebcastPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeWebcastURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeWebcastURL(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveWebcastURLRequest As RemoveWebcastURLRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveWebcastURLResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> RemoveWebcastURLResponse
            ' Blocking call; a fault returned by the service surfaces as a SoapException thrown
            ' from Invoke.
            Dim results() As Object = Me.Invoke("removeWebcastURL", New Object() {RemoveWebcastURLRequest})
            ' Returns the RemoveWebcastURLResponse deserialized from the single bare result.
            Return CType(results(0),RemoveWebcastURLResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removeWebcastURLAsync(ByVal RemoveWebcastURLRequest As RemoveWebcastURLRequest)
            ' The one-argument form is a shorthand for a null user state.
            Me.removeWebcastURLAsync(RemoveWebcastURLRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeWebcastURLAsync(ByVal RemoveWebcastURLRequest As RemoveWebcastURLRequest, ByVal userState As Object)
            ' The delegate field is assigned once per proxy instance and never cleared here.
            If (Me.removeWebcastURLOperationCompleted Is Nothing) Then
                Me.removeWebcastURLOperationCompleted = AddressOf Me.OnremoveWebcastURLOperationCompleted
            End If
            ' The completion is delivered through OnremoveWebcastURLOperationCompleted via the
            ' stored delegate.
            Me.InvokeAsync("removeWebcastURL", New Object() {RemoveWebcastURLRequest}, Me.removeWebcastURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveWebcastURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeWebcastURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call is reported with Cancelled set to True, so handlers should not
                ' read a response in that case.
                RaiseEvent removeWebcastURLCompleted(Me, New removeWebcastURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("removeWebcastPIN", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function removeWebcastPIN(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal RemoveWebcastPINRequest As RemoveWebcastPINRequest) As <System.Xml.Serialization.XmlElementAttribute("RemoveWebcastPINResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> RemoveWebcastPINResponse
            ' The Invoke name literal must match this function's name, or the base class cannot
            ' find its SOAP metadata.
            Dim results() As Object = Me.Invoke("removeWebcastPIN", New Object() {RemoveWebcastPINRequest})
            ' Index 0 holds the only return value of a bare response.
            Return CType(results(0),RemoveWebcastPINResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub removeWebcastPINAsync(ByVal RemoveWebcastPINRequest As RemoveWebcastPINRequest)
            ' Passes Nothing, so removeWebcastPINCompleted events from this overload carry no
            ' identifying state.
            Me.removeWebcastPINAsync(RemoveWebcastPINRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub removeWebcastPINAsync(ByVal RemoveWebcastPINRequest As RemoveWebcastPINRequest, ByVal userState As Object)
            ' As in every async overload here, the delegate is created once and reused.
            If (Me.removeWebcastPINOperationCompleted Is Nothing) Then
                Me.removeWebcastPINOperationCompleted = AddressOf Me.OnremoveWebcastPINOperationCompleted
            End If
            ' Returns immediately; any exception from the exchange is deferred to the Error
            ' property of the event args.
            Me.InvokeAsync("removeWebcastPIN", New Object() {RemoveWebcastPINRequest}, Me.removeWebcastPINOperationCompleted, userState)
        End Sub
        
        Private Sub OnremoveWebcastPINOperationCompleted(ByVal arg As Object)
            If (Not (Me.removeWebcastPINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when at least one handler is attached, as checked above.
                RaiseEvent removeWebcastPINCompleted(Me, New removeWebcastPINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getWebcastURL", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getWebcastURL(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")> ByVal GetWebcastURLRequest As GetWebcastURLRequest) As <System.Xml.Serialization.XmlElementAttribute("GetWebcastURLResponse", [Namespace]:="http://portal.dalmevel.com/user/v1_1")> GetWebcastURLResponse
            ' Requests the webcast URL and blocks until the service replies, a fault is thrown, or
            ' the Timeout elapses.
            Dim results() As Object = Me.Invoke("getWebcastURL", New Object() {GetWebcastURLRequest})
            ' The cast to GetWebcastURLResponse is unchecked apart from CType's own type check.
            Return CType(results(0),GetWebcastURLResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getWebcastURLAsync(ByVal GetWebcastURLRequest As GetWebcastURLRequest)
            ' Convenience overload that forwards with a null user state.
            Me.getWebcastURLAsync(GetWebcastURLRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getWebcastURLAsync(ByVal GetWebcastURLRequest As GetWebcastURLRequest, ByVal userState As Object)
            ' Each getWebcastURL async call after the first reuses the stored delegate.
            If (Me.getWebcastURLOperationCompleted Is Nothing) Then
                Me.getWebcastURLOperationCompleted = AddressOf Me.OngetWebcastURLOperationCompleted
            End If
            ' The InvokeCompletedEventArgs handed to the callback carries this userState back.
            Me.InvokeAsync("getWebcastURL", New Object() {GetWebcastURLRequest}, Me.getWebcastURLOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWebcastURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWebcastURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last handler in the class; like the others, it converts the
                ' base-class args into the typed getWebcastURLCompletedEventArgs for subscribers.
                RaiseEvent getWebcastURLCompleted(Me, New getWebcastURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
