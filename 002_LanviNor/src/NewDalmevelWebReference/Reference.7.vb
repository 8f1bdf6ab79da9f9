Option Strict On
Option Explicit On


Namespace NewDalmevelWebReference
    
    ''' <summary>
    ''' Completion arguments for the asynchronous createScheduledRoom call. Each class below repeats
    ''' this shape for one operation and differs only in the type Result casts to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class createScheduledRoomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values. Only element 0, the single return value, is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these. Handlers of the completed event
        ''' only read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference, not copied, so changes the creator makes afterwards
            ' show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CreateScheduledRoomResponse
            Get
                ' Throws if the call was cancelled or failed, with Error as the InnerException.
                ' Check Cancelled and Error before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType throws InvalidCastException if element 0 holds another type. A Nothing
                ' element comes back as Nothing.
                Return CType(Me.results(0),CreateScheduledRoomResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getPortalFeatures. Unlike the single-object results, Result here is
    ''' an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalFeaturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes Error, Cancelled and UserState to the base class, which keeps them for
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PortalFeature()
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives a Nothing array, not an empty one, so test for Nothing
                ' before looping.
                Return CType(Me.results(0),PortalFeature())
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getActiveSessions, returning one GetActiveSessionsResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getActiveSessionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetActiveSessionsResponse
            Get
                ' Like every Result here, this throws after a failed or cancelled call rather than
                ' returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetActiveSessionsResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for logoutAllOtherSessions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class logoutAllOtherSessionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LogoutAllOtherSessionsResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast target must match the element the creator put in slot 0. A mismatch
                ' only shows up here, at read time.
                Return CType(Me.results(0),LogoutAllOtherSessionsResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for disconnectConferenceAll.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class disconnectConferenceAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As disconnectConferenceAllResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),disconnectConferenceAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for muteAudioServerAll. The three mute classes that follow differ only
    ''' in their response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteAudioServerAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteAudioServerAllResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),muteAudioServerAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for muteAudioClientAll.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteAudioClientAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteAudioClientAllResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),muteAudioClientAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for muteVideoServerAll.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteVideoServerAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteVideoServerAllResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),muteVideoServerAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for muteVideoClientAll.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class muteVideoClientAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As muteVideoClientAllResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),muteVideoClientAllResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getOnetimeAccessUrl, returning an OnetimeAccessResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getOnetimeAccessUrlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As OnetimeAccessResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 may be Nothing even when Error is empty, and the cast passes it
                ' through unchanged.
                Return CType(Me.results(0),OnetimeAccessResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getRoomAccessOptions. Result is an array, as in getPortalFeatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRoomAccessOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As RoomAccessOption()
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing when element 0 is Nothing, so callers must test before taking Length or
                ' looping.
                Return CType(Me.results(0),RoomAccessOption())
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getPortalPrefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPortalPrefixCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PortalPrefixResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is read without a bounds check, so an empty results array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),PortalPrefixResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getLoginAndWelcomeBanner.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLoginAndWelcomeBannerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As getLoginAndWelcomeBannerResponse
            Get
                Me.RaiseExceptionIfNecessary
                ' UserState, passed in the constructor, lets a handler match this result to the
                ' call that started it.
                Return CType(Me.results(0),getLoginAndWelcomeBannerResponse)
            End Get
        End Property
    End Class
    
    
    ''' <summary>
    ''' Completion arguments for getUserAccountType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getUserAccountTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As getUserAccountTypeResponse
            Get
                ' Reading Result twice repeats the check and the cast. The stored array is never
                ' cleared.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),getUserAccountTypeResponse)
            End Get
        End Property
    End Class
    
End Namespace
