' Each class here carries the outcome of one asynchronous web-service call to its completion
' handler, on top of System.ComponentModel.AsyncCompletedEventArgs. Code in the same assembly
' builds an instance once, passing a result array, any exception, a cancelled flag and the
' caller's user state. The base class keeps the last three and exposes them as Error, Cancelled
' and UserState. The class keeps the array. Result re-checks Error and Cancelled on every read,
' then casts element 0 of the array to the call's response type, so a handler should test Error
' and Cancelled before reading Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    ''' <summary>
    ''' These event argument types sit in LanviNor.NewDalmevelWebReference, the namespace of the
    ''' data types in the files beside this one. DesignerCategory "code" keeps Visual Studio from
    ''' opening a designer for these classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logInCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array given to the constructor. Only element 0 is ever read, by Result, so any
        ''' further elements are kept but ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code compiled into this assembly can create these arguments. The
        ''' four values are set once here and nothing in the class changes them later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores these values and exposes them as Error, Cancelled and
            ' UserState. A handler serving several calls can compare UserState to the token it
            ' passed when starting the call, to tell completions apart.
            MyBase.New(exception, cancelled, userState)
            ' Array assignment copies only the reference. If the creator changes element 0 after
            ' this point, Result sees the change.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached: each read repeats the error check and the cast, so reading twice on a
        ''' failed call throws twice.
        ''' </summary>
        Public ReadOnly Property Result() As LogInResponse
            Get
                ' If Error is not Nothing, this throws a TargetInvocationException whose
                ' InnerException is Error. Otherwise, if Cancelled is True, it throws
                ' InvalidOperationException. The cast below runs only when both are clear. For
                ' example, exception = Nothing and cancelled = True still throws.
                Me.RaiseExceptionIfNecessary
                ' Examples: results = {resp} returns resp; {Nothing} returns Nothing; an empty
                ' array throws IndexOutOfRangeException; a Nothing array throws
                ' NullReferenceException; an element of another class throws InvalidCastException.
                Return CType(Me.results(0),LogInResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Built the same way as the log-in arguments, but typed for LinkEndpointResponse. Failure and
    ''' cancellation surface as exceptions from Result, never as a Nothing value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class linkEndpointCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 of this array feeds Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception and cancelled flag passed here decide whether Result throws or returns, so
        ''' the creator must set them before handing the arguments to a handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LinkEndpointResponse
            Get
                ' Error takes priority over Cancelled: when both are set, the
                ' TargetInvocationException wrapping Error is the one that surfaces.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType from Object is a runtime check. Any element 0 that
                ' is not a LinkEndpointResponse and not Nothing fails here with
                ' InvalidCastException.
                Return CType(Me.results(0),LinkEndpointResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion of the log-out call, with Result typed as LogOutResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logOutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shares the array reference with whoever built the instance; no copy is taken.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here comes back unchanged through the base UserState property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LogOutResponse
            Get
                ' A handler that reads Result inside an unguarded block would rethrow the call's
                ' failure there, so test Error first.
                Me.RaiseExceptionIfNecessary
                ' Element 0 holding Nothing gives Nothing here with no exception, so a successful
                ' call can still yield a Nothing response.
                Return CType(Me.results(0),LogOutResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the endpoint-status completion; Result is typed MyEndpointStatusResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class myEndpointStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once by the constructor and never reassigned.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference so Result can index it later, after the base fields are in
            ' place.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MyEndpointStatusResponse
            Get
                ' Checks the stored error and cancellation before the array is touched, so a
                ' failed call never reaches the index below even if the array is empty.
                Me.RaiseExceptionIfNecessary
                ' Reads only index 0. A two-element array {resp, extra} still returns resp.
                Return CType(Me.results(0),MyEndpointStatusResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the contact-search completion; Result is typed SearchMyContactsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchMyContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result's only source of data; the base class holds the error state.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Creating the object does not validate anything: a Nothing or empty array is accepted and
        ''' only fails when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SearchMyContactsResponse
            Get
                ' Reading Result on a cancelled search throws InvalidOperationException instead of
                ' returning partial data.
                Me.RaiseExceptionIfNecessary
                ' Conversion is by reference, so the handler receives the very object stored in
                ' element 0.
                Return CType(Me.results(0),SearchMyContactsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the outcome of adding a contact, typed as AddToMyContactsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class addToMyContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' All four values pass straight through; the exception and flag go to the base class, the
        ''' array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AddToMyContactsResponse
            Get
                ' Any fault recorded for the call is rethrown wrapped, so the original exception
                ' is found in InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to AddToMyContactsResponse; a mismatched type raises
                ' InvalidCastException at this point.
                Return CType(Me.results(0),AddToMyContactsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the outcome of removing a contact, typed as RemoveFromMyContactsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class removeFromMyContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the result array; only its first slot matters.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RemoveFromMyContactsResponse
            Get
                ' Throws for an error or a cancellation before any result is returned.
                Me.RaiseExceptionIfNecessary
                ' Element 0 equal to Nothing returns Nothing, so callers should allow for it after
                ' the error check passes.
                Return CType(Me.results(0),RemoveFromMyContactsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the general search completion; Result is typed SearchResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept by reference, so the array's lifetime is tied to this instance and its creator.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can call this constructor, so handlers elsewhere receive
        ''' instances but cannot make their own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SearchResponse
            Get
                ' Cancellation is reported here, not through the return value; check Cancelled
                ' first to avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored SearchResponse; no filtering or copying takes place.
                Return CType(Me.results(0),SearchResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the search-by-entity-ID completion, typed SearchByEntityIDResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchByEntityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base class receives exception, cancelled and userState in that order, matching its
        ''' own constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SearchByEntityIDResponse
            Get
                ' Example: a call that failed with a SoapException throws
                ' TargetInvocationException here, with that SoapException as InnerException.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is hard-coded. A result placed at any other index is never seen by this
                ' property.
                Return CType(Me.results(0),SearchByEntityIDResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the search-by-email completion, typed SearchByEmailResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchByEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled once at construction; later reads of Result all index this same array.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SearchByEmailResponse
            Get
                ' Repeated reads re-run this check, so a handler catching the first exception gets
                ' the same failure again on a second read.
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds for a SearchByEmailResponse or a class derived from it.
                Return CType(Me.results(0),SearchByEmailResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the completion of fetching an entity by ID, typed GetEntityByEntityIDResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEntityByEntityIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the results so Result can read them after the handler receives this instance.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetEntityByEntityIDResponse
            Get
                ' Errors take precedence over the returned value; no response is returned when
                ' Error is set, even if element 0 holds one.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as GetEntityByEntityIDResponse; Nothing passes through
                ' unchanged.
                Return CType(Me.results(0),GetEntityByEntityIDResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion of a conference invitation, with Result typed as
    ''' InviteToConferenceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inviteToConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The exception parameter decides whether Result can ever succeed: any non-Nothing value
        ''' makes every read throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As InviteToConferenceResponse
            Get
                ' Raises the stored failure or the cancellation before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' An element 0 of the wrong class throws InvalidCastException here, after the
                ' error checks have passed.
                Return CType(Me.results(0),InviteToConferenceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion of cancelling an outbound call, typed CancelOutboundCallResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class cancelOutboundCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first slot of this array is consulted.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CancelOutboundCallResponse
            Get
                ' If the cancel request was itself cancelled, Cancelled is True and this line
                ' throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored response object without copying it.
                Return CType(Me.results(0),CancelOutboundCallResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the join-conference completion, typed JoinConferenceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class joinConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the raw result array plus status values; nothing is checked until Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As JoinConferenceResponse
            Get
                ' A handler should read Error and Cancelled first, because this call converts both
                ' into exceptions.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {r} with r a JoinConferenceResponse returns r; results =
                ' {Nothing} returns Nothing.
                Return CType(Me.results(0),JoinConferenceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the joinIPCConference completion, typed JoinIPCConferenceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class joinIPCConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The stored userState lets one handler serve several joins and tell them apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As JoinIPCConferenceResponse
            Get
                ' The error check comes first, so a failed call with an empty array throws
                ' TargetInvocationException rather than IndexOutOfRangeException.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to JoinIPCConferenceResponse at runtime.
                Return CType(Me.results(0),JoinIPCConferenceResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the direct-call completion, typed DirectCallResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class directCallCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array reference given by the creator; Result reads slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DirectCallResponse
            Get
                ' Wraps any recorded error in a TargetInvocationException, so catch that type and
                ' inspect InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as DirectCallResponse, or Nothing if that slot is Nothing.
                Return CType(Me.results(0),DirectCallResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the participant-list completion, typed GetParticipantsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getParticipantsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; handlers outside this assembly only read instances made here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As GetParticipantsResponse
            Get
                ' Each read of Result repeats this check; keep the returned value in a local
                ' variable to avoid repeating it.
                Me.RaiseExceptionIfNecessary
                ' Returns the same GetParticipantsResponse object on every successful read.
                Return CType(Me.results(0),GetParticipantsResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the leave-conference completion, typed LeaveConferenceResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class leaveConferenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag given here makes every later read of Result throw
        ''' InvalidOperationException, unless an error is also set, in which case the error's
        ''' wrapper is thrown.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LeaveConferenceResponse
            Get
                ' Throws before returning when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is returned as LeaveConferenceResponse.
                Return CType(Me.results(0),LeaveConferenceResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class muteAudioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the mute-audio call; only element 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the status values in the base class and keeps the array here, with no validation
        ''' at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MuteAudioResponse
            Get
                ' Makes failure or cancellation of the mute request visible as an exception from
                ' Result.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 cast to MuteAudioResponse; a Nothing element returns Nothing.
                Return CType(Me.results(0),MuteAudioResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class unmuteAudioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the unmute-audio call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-value construction as the mute arguments, typed for UnmuteAudioResponse on
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnmuteAudioResponse
            Get
                ' Throws TargetInvocationException for a stored error, then
                ' InvalidOperationException for cancellation, in that order.
                Me.RaiseExceptionIfNecessary
                ' Returns the UnmuteAudioResponse stored at index 0.
                Return CType(Me.results(0),UnmuteAudioResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class startVideoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the start-video call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array by reference; the creator should not reuse it for another call while
        ''' this instance is in use.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartVideoResponse
            Get
                ' Raises any stored error before the response can be read.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to StartVideoResponse, throwing InvalidCastException for another
                ' class.
                Return CType(Me.results(0),StartVideoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class stopVideoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the stop-video call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancelled flag and userState go to the base class unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StopVideoResponse
            Get
                ' A cancelled stop request makes this throw, so check Cancelled if cancellation is
                ' expected.
                Me.RaiseExceptionIfNecessary
                ' Returns the StopVideoResponse at index 0.
                Return CType(Me.results(0),StopVideoResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class myAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the account-details call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built once by code in this assembly; fields are not changed afterwards.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MyAccountResponse
            Get
                ' Each read re-checks Error and Cancelled, so the outcome is the same on every
                ' access.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as MyAccountResponse.
                Return CType(Me.results(0),MyAccountResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createRoomURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a room URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Hands status values to the base class and keeps the array for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateRoomURLResponse
            Get
                ' A failed URL creation surfaces here as a TargetInvocationException whose
                ' InnerException is the original error.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreateRoomURLResponse stored at index 0.
                Return CType(Me.results(0),CreateRoomURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeRoomURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a room URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument checks run here; a malformed array shows up only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveRoomURLResponse
            Get
                ' Checks failure and cancellation first.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to RemoveRoomURLResponse.
                Return CType(Me.results(0),RemoveRoomURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createRoomPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a room PIN.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The userState passed here is returned as-is through the UserState property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateRoomPINResponse
            Get
                ' Converts a stored error or cancellation into an exception before returning
                ' anything.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as CreateRoomPINResponse; extra elements are ignored.
                Return CType(Me.results(0),CreateRoomPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeRoomPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a room PIN.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the values for later reads; nothing is computed at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveRoomPINResponse
            Get
                ' Any error recorded for the removal is rethrown wrapped here.
                Me.RaiseExceptionIfNecessary
                ' Returns the RemoveRoomPINResponse at index 0.
                Return CType(Me.results(0),RemoveRoomPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a room.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as every other class here: the base class keeps the status, this class
        ''' keeps the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateRoomResponse
            Get
                ' Throws when room creation failed or was cancelled, so Result never hands back a
                ' response for an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to CreateRoomResponse.
                Return CType(Me.results(0),CreateRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class deleteRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for deleting a room.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the array without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DeleteRoomResponse
            Get
                ' Error is checked before Cancelled; only when both are clear does the cast run.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as DeleteRoomResponse.
                Return CType(Me.results(0),DeleteRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updatePasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the password update.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status values go to the base class; the array is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdatePasswordResponse
            Get
                ' A failed password update raises here instead of returning a response.
                Me.RaiseExceptionIfNecessary
                ' Returns the UpdatePasswordResponse stored in slot 0.
                Return CType(Me.results(0),UpdatePasswordResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateLanguageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the language update.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction only stores values; Result does the checking later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UpdateLanguageResponse
            Get
                ' Throws if an error was recorded or the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to UpdateLanguageResponse.
                Return CType(Me.results(0),UpdateLanguageResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class lockRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for locking a room.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The Friend constructor limits creation to this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LockRoomResponse
            Get
                ' Rethrows a failed lock request, wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as LockRoomResponse.
                Return CType(Me.results(0),LockRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class unlockRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for unlocking a room.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to the base class in its parameter order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As UnlockRoomResponse
            Get
                ' Checks error and cancellation first.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as UnlockRoomResponse, or Nothing if the slot is empty.
                Return CType(Me.results(0),UnlockRoomResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class setMemberModeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for setting a member mode.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference for Result; the status is stored by the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetMemberModeResponse
            Get
                ' Throws before the cast whenever the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to SetMemberModeResponse.
                Return CType(Me.results(0),SetMemberModeResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getRecordingProfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for reading recording profiles.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copy of the array is made, so the caller and this instance share it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRecordingProfilesResponse
            Get
                ' Rethrows any failure of the profile request.
                Me.RaiseExceptionIfNecessary
                ' Returns the GetRecordingProfilesResponse held at index 0.
                Return CType(Me.results(0),GetRecordingProfilesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class startRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for starting a recording.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Values are stored once; all later reads of Result see the same inputs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StartRecordingResponse
            Get
                ' A cancelled start request raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to StartRecordingResponse.
                Return CType(Me.results(0),StartRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getPortalVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the portal-version call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the four constructor values for later use by Result and the base properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetPortalVersionResponse
            Get
                ' Error first, then cancellation; each produces its own exception type.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as GetPortalVersionResponse.
                Return CType(Me.results(0),GetPortalVersionResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class pauseRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for pausing a recording.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is checked at construction time.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PauseRecordingResponse
            Get
                ' A failed pause is rethrown here, with the original error as InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns the PauseRecordingResponse at index 0.
                Return CType(Me.results(0),PauseRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class resumeRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for resuming a recording.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class receives the status values; the array stays with this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ResumeRecordingResponse
            Get
                ' Raises on failure or cancellation before reading the array.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to ResumeRecordingResponse.
                Return CType(Me.results(0),ResumeRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class stopRecordingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for stopping a recording.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Instances are made only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StopRecordingResponse
            Get
                ' A stop request that failed rethrows here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as StopRecordingResponse.
                Return CType(Me.results(0),StopRecordingResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createWebcastURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a webcast URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array by reference for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateWebcastURLResponse
            Get
                ' Checks the recorded error and cancellation before returning.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to CreateWebcastURLResponse.
                Return CType(Me.results(0),CreateWebcastURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createWebcastPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a webcast PIN.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the values without checking them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateWebcastPINResponse
            Get
                ' Turns a stored failure into a TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the CreateWebcastPINResponse at index 0.
                Return CType(Me.results(0),CreateWebcastPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeWebcastURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a webcast URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status goes to the base class, results stay here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveWebcastURLResponse
            Get
                ' Throws if the removal failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to RemoveWebcastURLResponse.
                Return CType(Me.results(0),RemoveWebcastURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeWebcastPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a webcast PIN.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same four-value construction as the webcast URL removal.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveWebcastPINResponse
            Get
                ' Checks error first, then cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as RemoveWebcastPINResponse.
                Return CType(Me.results(0),RemoveWebcastPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getWebcastURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for fetching the webcast URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the array is shared, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetWebcastURLResponse
            Get
                ' Rethrows any failure of the fetch.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to GetWebcastURLResponse; Nothing passes through.
                Return CType(Me.results(0),GetWebcastURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getUserNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the user-name call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the inputs for later reads by Result and the base properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetUserNameResponse
            Get
                ' Throws instead of returning when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as GetUserNameResponse.
                Return CType(Me.results(0),GetUserNameResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getEntityByRoomKeyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for looking up an entity by room key.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation happens here; an empty array only fails later in Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetEntityByRoomKeyResponse
            Get
                ' The error check runs first, so an empty array with an error set throws
                ' TargetInvocationException rather than IndexOutOfRangeException.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to GetEntityByRoomKeyResponse.
                Return CType(Me.results(0),GetEntityByRoomKeyResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getInviteContentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for fetching invitation content.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference and passes the status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetInviteContentResponse
            Get
                ' Rethrows a failed request or reports cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the GetInviteContentResponse at index 0.
                Return CType(Me.results(0),GetInviteContentResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getRoomProfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for listing room profiles.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the values once at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRoomProfilesResponse
            Get
                ' Checks the stored error and cancellation before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to GetRoomProfilesResponse.
                Return CType(Me.results(0),GetRoomProfilesResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getRoomProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for fetching a single room profile.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as the room-profile list arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetRoomProfileResponse
            Get
                ' Throws for a failed or cancelled fetch.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as GetRoomProfileResponse.
                Return CType(Me.results(0),GetRoomProfileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class setRoomProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for setting a room profile.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only code in this assembly can create instances.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As SetRoomProfileResponse
            Get
                ' Rethrows any error recorded for the set request.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to SetRoomProfileResponse.
                Return CType(Me.results(0),SetRoomProfileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeRoomProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a room profile.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveRoomProfileResponse
            Get
                ' Raises on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as RemoveRoomProfileResponse.
                Return CType(Me.results(0),RemoveRoomProfileResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createModeratorURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a moderator URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status values go to the base class; the array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateModeratorURLResponse
            Get
                ' Checks failure before cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to CreateModeratorURLResponse.
                Return CType(Me.results(0),CreateModeratorURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeModeratorURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a moderator URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Values are stored once and never changed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveModeratorURLResponse
            Get
                ' Throws when the removal did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as RemoveModeratorURLResponse.
                Return CType(Me.results(0),RemoveModeratorURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getModeratorURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for fetching a moderator URL.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the caller's userState for the base UserState property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetModeratorURLResponse
            Get
                ' Rethrows a failed fetch, wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to GetModeratorURLResponse.
                Return CType(Me.results(0),GetModeratorURLResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getModeratorURLWithTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the token-bearing moderator URL call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Kept apart from the plain moderator URL arguments because Result returns a different
        ''' type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetModeratorURLWithTokenResponse
            Get
                ' Checks error and cancellation first.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as GetModeratorURLWithTokenResponse; a GetModeratorURLResponse
                ' in that slot would fail the cast unless it derives from this type.
                Return CType(Me.results(0),GetModeratorURLWithTokenResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class createModeratorPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for creating a moderator PIN.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No checks at construction; problems surface when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateModeratorPINResponse
            Get
                ' Throws for a failed or cancelled request.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to CreateModeratorPINResponse.
                Return CType(Me.results(0),CreateModeratorPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class removeModeratorPINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for removing a moderator PIN.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the values for Result and the base properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RemoveModeratorPINResponse
            Get
                ' Rethrows any stored error before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as RemoveModeratorPINResponse.
                Return CType(Me.results(0),RemoveModeratorPINResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getConferenceIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the conference-ID call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is shared by reference with the creator.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetConferenceIDResponse
            Get
                ' Raises a wrapped error or reports cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to GetConferenceIDResponse.
                Return CType(Me.results(0),GetConferenceIDResponse)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class generateAuthTokenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for generating an auth token.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; only this assembly supplies the token result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GenerateAuthTokenResponse
            Get
                ' A failed token request throws here, so a handler never receives a response
                ' object from an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as GenerateAuthTokenResponse.
                Return CType(Me.results(0),GenerateAuthTokenResponse)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the completion of creating a scheduled room, with Result typed
    ''' CreateScheduledRoomResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createScheduledRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 of this array feeds Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the status values in the base class and the array here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateScheduledRoomResponse
            Get
                ' Checks error, then cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to CreateScheduledRoomResponse.
                Return CType(Me.results(0),CreateScheduledRoomResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Unlike most classes here, Result is an array of PortalFeature rather than a single response
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalFeaturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 of this array is itself expected to hold a PortalFeature array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts the nested array without checking its shape.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PortalFeature()
            Get
                ' Throws on a failed or cancelled request before the inner array is read.
                Me.RaiseExceptionIfNecessary
                ' Returns the inner array itself, not a copy. For example, a stored three-item
                ' PortalFeature() comes back as those same three items, and changes to them are
                ' seen by every reader of this instance.
                Return CType(Me.results(0),PortalFeature())
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the active-sessions completion, typed GetActiveSessionsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getActiveSessionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array whose first slot carries the sessions response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the values once; nothing is validated here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetActiveSessionsResponse
            Get
                ' Rethrows a failed sessions request.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to GetActiveSessionsResponse.
                Return CType(Me.results(0),GetActiveSessionsResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the completion of logging out all other sessions, typed
    ''' LogoutAllOtherSessionsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logoutAllOtherSessionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Status goes to the base class; the array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LogoutAllOtherSessionsResponse
            Get
                ' Throws when the logout request failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as LogoutAllOtherSessionsResponse.
                Return CType(Me.results(0),LogoutAllOtherSessionsResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the completion of disconnecting everyone from a conference, typed
    ''' disconnectConferenceAllResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class disconnectConferenceAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the disconnect call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored by reference, without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As disconnectConferenceAllResponse
            Get
                ' Error is checked before cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to disconnectConferenceAllResponse.
                Return CType(Me.results(0),disconnectConferenceAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the completion of the server-side audio mute for everyone, typed
    ''' muteAudioServerAllResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteAudioServerAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array whose slot 0 carries the mute response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; instances come from this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteAudioServerAllResponse
            Get
                ' Rethrows any error recorded for the request.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as muteAudioServerAllResponse.
                Return CType(Me.results(0),muteAudioServerAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the client-side audio mute for everyone, typed muteAudioClientAllResponse; keep it
    ''' apart from the server variant, because the casts differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteAudioClientAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the client audio mute.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the four values without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteAudioClientAllResponse
            Get
                ' Throws on a failed or cancelled request.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to muteAudioClientAllResponse.
                Return CType(Me.results(0),muteAudioClientAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the server-side video mute for everyone, typed muteVideoServerAllResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteVideoServerAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the server video mute.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteVideoServerAllResponse
            Get
                ' Checks error first, then cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as muteVideoServerAllResponse.
                Return CType(Me.results(0),muteVideoServerAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the client-side video mute for everyone, typed muteVideoClientAllResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteVideoClientAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the client video mute.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference for Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteVideoClientAllResponse
            Get
                ' Rethrows a failed or cancelled request.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to muteVideoClientAllResponse.
                Return CType(Me.results(0),muteVideoClientAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Result is typed OnetimeAccessResponse, whose name differs from the getOnetimeAccessUrl
    ''' prefix of this class, so the creator must store that exact type in slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getOnetimeAccessUrlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 must hold an OnetimeAccessResponse or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No type check here; a mismatch appears only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OnetimeAccessResponse
            Get
                ' Throws for a stored error or cancellation before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to OnetimeAccessResponse, raising InvalidCastException for any
                ' other class.
                Return CType(Me.results(0),OnetimeAccessResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Result is an array of RoomAccessOption, so slot 0 must hold an array rather than a single
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRoomAccessOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 of this array is expected to be a RoomAccessOption array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the nested array without checking it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RoomAccessOption()
            Get
                ' Raises on failure or cancellation before the inner array is returned.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored RoomAccessOption array itself. A zero-length array comes back
                ' as zero-length, while Nothing in slot 0 comes back as Nothing, so callers should
                ' handle both.
                Return CType(Me.results(0),RoomAccessOption())
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Result is typed PortalPrefixResponse, whose name differs from the getPortalPrefix prefix of
    ''' this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalPrefixCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the prefix response.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; stores the values once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PortalPrefixResponse
            Get
                ' Throws when the prefix request failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to PortalPrefixResponse.
                Return CType(Me.results(0),PortalPrefixResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the completion of fetching the login and welcome banner, typed
    ''' getLoginAndWelcomeBannerResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLoginAndWelcomeBannerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for the banner call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array and passes the status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As getLoginAndWelcomeBannerResponse
            Get
                ' Rethrows any recorded failure before reading the array.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as getLoginAndWelcomeBannerResponse.
                Return CType(Me.results(0),getLoginAndWelcomeBannerResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Holds the completion of the account-type call, typed getUserAccountTypeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getUserAccountTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 of this array is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation at construction; the array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As getUserAccountTypeResponse
            Get
                ' Throws for an error first, then for cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to getUserAccountTypeResponse; Nothing passes through unchanged.
                Return CType(Me.results(0),getUserAccountTypeResponse)
            End Get
        End Property
    End Class
    
End Namespace
