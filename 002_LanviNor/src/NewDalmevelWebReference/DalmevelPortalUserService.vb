' Client proxy for the portal's SOAP user service. It derives from SoapHttpClientProtocol, so
' requests go over HTTP to the base class's Url using the base class's credential settings. The
' constructor reads the endpoint address from application settings and decides whether to use the
' process's default credentials. The shadowed Url and UseDefaultCredentials properties then share
' the useDefaultCredentialsSetExplicitly flag. A credential choice the constructor made for a
' local-file endpoint is dropped when the address moves elsewhere, while a choice made by a caller
' is kept. The per-operation SendOrPostCallback fields and Completed events form the asynchronous
' side of the class.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    <System.Web.Services.WebServiceBindingAttribute(Name:="DalmevelPortalUserServiceBinding", [Namespace]:="http://portal.dalmevel.com/user/v1_1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DalmevelPortalUserService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field below holds a SendOrPostCallback for one service
        ''' operation. Private fields start as Nothing, so every one of them is Nothing until code
        ''' assigns it.
        ''' </summary>
        Private logInOperationCompleted As System.Threading.SendOrPostCallback
        
        Private linkEndpointOperationCompleted As System.Threading.SendOrPostCallback
        
        Private logOutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private myEndpointStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchMyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addToMyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeFromMyContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchByEntityIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private searchByEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEntityByEntityIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inviteToConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private cancelOutboundCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private joinConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private joinIPCConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private directCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getParticipantsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private leaveConferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private muteAudioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private unmuteAudioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private startVideoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private stopVideoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private myAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createRoomURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRoomURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createRoomPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRoomPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updatePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updateLanguageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private lockRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private unlockRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setMemberModeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRecordingProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private startRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPortalVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private pauseRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private resumeRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private stopRecordingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createWebcastURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createWebcastPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeWebcastURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeWebcastPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWebcastURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUserNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEntityByRoomKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getInviteContentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRoomProfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRoomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setRoomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeRoomProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createModeratorURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeModeratorURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getModeratorURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getModeratorURLWithTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createModeratorPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private removeModeratorPINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConferenceIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private generateAuthTokenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createScheduledRoomOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPortalFeaturesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means the current UseDefaultCredentials value was chosen by the constructor for a
        ''' local-file endpoint and may be undone by the Url setter. True means a caller set it, or
        ''' the endpoint was not local, so Url changes leave credentials alone. Like any Boolean
        ''' field it is False until the constructor sets it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order of steps matters: the Url must be stored first so the local-file test below
        ''' sees the configured address, and the flag must be written last in each branch.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment runs through the shadowed Url setter below. The flag is still False
            ' here, so that setter compares the base class's starting Url with the configured one
            ' before storing it.
            Me.Url = Global.LanviNor.My.MySettings.Default.LanviNor_NewDalmevelWebReference_DalmevelPortalUserService
            ' Only the local-file case turns default credentials on; any other address keeps the
            ' base class's current UseDefaultCredentials value.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which forces the
                ' flag to True as a side effect.
                Me.UseDefaultCredentials = true
                ' This must come after the line above so that it undoes the True that setter just
                ' wrote. If the two lines were swapped, the flag would stay True and the Url
                ' setter would never withdraw these automatic credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint nothing was set automatically. Marking the flag True
                ' means later Url changes never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides: the credential check below runs only when the property is
        ''' reached through a DalmevelPortalUserService reference. Code holding the object as
        ''' SoapHttpClientProtocol or WebClientProtocol sets the base Url directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the old address is local, the credentials were chosen
                ' automatically, and the new address is not local. For example, after the
                ' constructor has stored a local path, UseDefaultCredentials is True and the flag
                ' is False. Assigning an HTTP address then resets credentials to False. If a
                ' caller had assigned UseDefaultCredentials in between, the flag is True and the
                ' value is kept. Moving from one local path to another also keeps it.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the flag stays False. Going
                    ' through Me.UseDefaultCredentials would set the flag to True and stop any
                    ' later Url change from adjusting credentials.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the test, because the test reads the old
                ' address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Url, this shadows the base member. Only assignments made through a reference typed
        ''' as DalmevelPortalUserService set the explicit flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reading the value never changes the flag; only assignment does.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment counts as explicit, including False or the value already in
                ' place. From then on the Url setter leaves credentials as the caller left them.
                MyBase.UseDefaultCredentials = value
                ' Once True, the flag is never cleared again by the code here; the constructor's
                ' local-file branch is the only place that writes False.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each operation has its own public Completed event with a dedicated delegate type. A
        ''' consumer subscribes with AddHandler, or with Handles on a WithEvents variable, and gets
        ''' a handler signature specific to that operation.
        ''' </summary>
        Public Event logInCompleted As logInCompletedEventHandler
        
        Public Event linkEndpointCompleted As linkEndpointCompletedEventHandler
        
        Public Event logOutCompleted As logOutCompletedEventHandler
        
        Public Event myEndpointStatusCompleted As myEndpointStatusCompletedEventHandler
        
        Public Event searchMyContactsCompleted As searchMyContactsCompletedEventHandler
        
        Public Event addToMyContactsCompleted As addToMyContactsCompletedEventHandler
        
        Public Event removeFromMyContactsCompleted As removeFromMyContactsCompletedEventHandler
        
        ''' <summary>
        ''' The search events cover several lookups, by general query, entity ID and email, each
        ''' reported through its own event rather than one shared one. A handler for one will not
        ''' see the others' results.
        ''' </summary>
        Public Event searchCompleted As searchCompletedEventHandler
        
        Public Event searchByEntityIDCompleted As searchByEntityIDCompletedEventHandler
        
        Public Event searchByEmailCompleted As searchByEmailCompletedEventHandler
        
        Public Event getEntityByEntityIDCompleted As getEntityByEntityIDCompletedEventHandler
        
        Public Event inviteToConferenceCompleted As inviteToConferenceCompletedEventHandler
        
        Public Event cancelOutboundCallCompleted As cancelOutboundCallCompletedEventHandler
        
        ''' <summary>
        ''' The conference control events for joining, leaving, muting, video and participants are
        ''' separate. A consumer tracking one call's state must subscribe to each event it cares
        ''' about.
        ''' </summary>
        Public Event joinConferenceCompleted As joinConferenceCompletedEventHandler
        
        Public Event joinIPCConferenceCompleted As joinIPCConferenceCompletedEventHandler
        
        Public Event directCallCompleted As directCallCompletedEventHandler
        
        Public Event getParticipantsCompleted As getParticipantsCompletedEventHandler
        
        Public Event leaveConferenceCompleted As leaveConferenceCompletedEventHandler
        
        Public Event muteAudioCompleted As muteAudioCompletedEventHandler
        
        Public Event unmuteAudioCompleted As unmuteAudioCompletedEventHandler
        
        Public Event startVideoCompleted As startVideoCompletedEventHandler
        
        Public Event stopVideoCompleted As stopVideoCompletedEventHandler
        
        Public Event myAccountCompleted As myAccountCompletedEventHandler
        
        Public Event createRoomURLCompleted As createRoomURLCompletedEventHandler
        
        Public Event removeRoomURLCompleted As removeRoomURLCompletedEventHandler
        
        Public Event createRoomPINCompleted As createRoomPINCompletedEventHandler
        
        Public Event removeRoomPINCompleted As removeRoomPINCompletedEventHandler
        
        Public Event createRoomCompleted As createRoomCompletedEventHandler
        
        Public Event deleteRoomCompleted As deleteRoomCompletedEventHandler
        
        Public Event updatePasswordCompleted As updatePasswordCompletedEventHandler
        
        Public Event updateLanguageCompleted As updateLanguageCompletedEventHandler
        
        Public Event lockRoomCompleted As lockRoomCompletedEventHandler
        
        Public Event unlockRoomCompleted As unlockRoomCompletedEventHandler
        
        Public Event setMemberModeCompleted As setMemberModeCompletedEventHandler
        
        Public Event getRecordingProfilesCompleted As getRecordingProfilesCompletedEventHandler
        
        ''' <summary>
        ''' The recording events for starting, pausing, resuming and stopping are separate, so each
        ''' step of a recording is reported through its own event.
        ''' </summary>
        Public Event startRecordingCompleted As startRecordingCompletedEventHandler
        
        Public Event getPortalVersionCompleted As getPortalVersionCompletedEventHandler
        
        Public Event pauseRecordingCompleted As pauseRecordingCompletedEventHandler
        
        Public Event resumeRecordingCompleted As resumeRecordingCompletedEventHandler
        
        Public Event stopRecordingCompleted As stopRecordingCompletedEventHandler
        
        Public Event createWebcastURLCompleted As createWebcastURLCompletedEventHandler
        
        Public Event createWebcastPINCompleted As createWebcastPINCompletedEventHandler
        
        Public Event removeWebcastURLCompleted As removeWebcastURLCompletedEventHandler
        
        Public Event removeWebcastPINCompleted As removeWebcastPINCompletedEventHandler
        
        Public Event getWebcastURLCompleted As getWebcastURLCompletedEventHandler
        
        Public Event getUserNameCompleted As getUserNameCompletedEventHandler
        
        Public Event getEntityByRoomKeyCompleted As getEntityByRoomKeyCompletedEventHandler
        
        Public Event getInviteContentCompleted As getInviteContentCompletedEventHandler
        
        Public Event getRoomProfilesCompleted As getRoomProfilesCompletedEventHandler
        
        Public Event getRoomProfileCompleted As getRoomProfileCompletedEventHandler
        
        Public Event setRoomProfileCompleted As setRoomProfileCompletedEventHandler
        
        Public Event removeRoomProfileCompleted As removeRoomProfileCompletedEventHandler
        
        Public Event createModeratorURLCompleted As createModeratorURLCompletedEventHandler
        
        Public Event removeModeratorURLCompleted As removeModeratorURLCompletedEventHandler
        
        Public Event getModeratorURLCompleted As getModeratorURLCompletedEventHandler
        
        Public Event getModeratorURLWithTokenCompleted As getModeratorURLWithTokenCompletedEventHandler
        
        Public Event createModeratorPINCompleted As createModeratorPINCompletedEventHandler
        
        Public Event removeModeratorPINCompleted As removeModeratorPINCompletedEventHandler
        
        Public Event getConferenceIDCompleted As getConferenceIDCompletedEventHandler
        
        Public Event generateAuthTokenCompleted As generateAuthTokenCompletedEventHandler
        
        Public Event createScheduledRoomCompleted As createScheduledRoomCompletedEventHandler
        
        Public Event getPortalFeaturesCompleted As getPortalFeaturesCompletedEventHandler
        
        ''' <summary>
        ''' The events from here to the end follow the same one-event-per-operation pattern, each
        ''' typed by its own EventHandler delegate.
        ''' </summary>
        Public Event getActiveSessionsCompleted As getActiveSessionsCompletedEventHandler
        
        Public Event logoutAllOtherSessionsCompleted As logoutAllOtherSessionsCompletedEventHandler
        
        Public Event disconnectConferenceAllCompleted As disconnectConferenceAllCompletedEventHandler
        
        Public Event muteAudioServerAllCompleted As muteAudioServerAllCompletedEventHandler
        
        Public Event muteAudioClientAllCompleted As muteAudioClientAllCompletedEventHandler
        
        Public Event muteVideoServerAllCompleted As muteVideoServerAllCompletedEventHandler
        
        Public Event muteVideoClientAllCompleted As muteVideoClientAllCompletedEventHandler
        
        Public Event getOnetimeAccessUrlCompleted As getOnetimeAccessUrlCompletedEventHandler
        
        Public Event getRoomAccessOptionsCompleted As getRoomAccessOptionsCompletedEventHandler
        
        Public Event getPortalPrefixCompleted As getPortalPrefixCompletedEventHandler
        
        Public Event getLoginAndWelcomeBannerCompleted As getLoginAndWelcomeBannerCompletedEventHandler
        
        ''' <summary>
        ''' Last of the Completed events. Like the others, it uses a named delegate type rather than
        ''' EventHandler(Of T), so its handlers take the parameter types declared by
        ''' getUserAccountTypeCompletedEventHandler.
        ''' </summary>
        Public Event getUserAccountTypeCompleted As getUserAccountTypeCompletedEventHandler
        
    End Class
    
End Namespace
