Namespace NewDalmevelWebReference

    ' Handlers of the service's *Completed events: each gets the service and that operation's
    ' completed-event arguments.

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub stopRecordingCompletedEventHandler(ByVal sender As Object, ByVal e As stopRecordingCompletedEventArgs)
    
    ''' <summary>
    ''' The first numbered line declares a type, so it gets no overview. Like each delegate here, it
    ''' is a Sub, so a handler returns nothing to whatever raises the event; anything the handler
    ''' needs comes in through e, and anything it produces has to be stored elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createWebcastURLCompletedEventHandler(ByVal sender As Object, ByVal e As createWebcastURLCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is typed Object, so the signature does not fix what raised the event. A
    ''' handler that needs a specific type has to convert sender itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createWebcastPINCompletedEventHandler(ByVal sender As Object, ByVal e As createWebcastPINCompletedEventArgs)
    
    ''' <summary>
    ''' Every delegate here pairs one operation's name with its own completed-event argument type. A
    ''' handler written for one operation's e type is not declared against another's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeWebcastURLCompletedEventHandler(ByVal sender As Object, ByVal e As removeWebcastURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeWebcastPINCompletedEventHandler(ByVal sender As Object, ByVal e As removeWebcastPINCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getWebcastURLCompletedEventHandler(ByVal sender As Object, ByVal e As getWebcastURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getUserNameCompletedEventHandler(ByVal sender As Object, ByVal e As getUserNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getEntityByRoomKeyCompletedEventHandler(ByVal sender As Object, ByVal e As getEntityByRoomKeyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getInviteContentCompletedEventHandler(ByVal sender As Object, ByVal e As getInviteContentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getRoomProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As getRoomProfilesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getRoomProfileCompletedEventHandler(ByVal sender As Object, ByVal e As getRoomProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub setRoomProfileCompletedEventHandler(ByVal sender As Object, ByVal e As setRoomProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeRoomProfileCompletedEventHandler(ByVal sender As Object, ByVal e As removeRoomProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createModeratorURLCompletedEventHandler(ByVal sender As Object, ByVal e As createModeratorURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeModeratorURLCompletedEventHandler(ByVal sender As Object, ByVal e As removeModeratorURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getModeratorURLCompletedEventHandler(ByVal sender As Object, ByVal e As getModeratorURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getModeratorURLWithTokenCompletedEventHandler(ByVal sender As Object, ByVal e As getModeratorURLWithTokenCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createModeratorPINCompletedEventHandler(ByVal sender As Object, ByVal e As createModeratorPINCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeModeratorPINCompletedEventHandler(ByVal sender As Object, ByVal e As removeModeratorPINCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getConferenceIDCompletedEventHandler(ByVal sender As Object, ByVal e As getConferenceIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub generateAuthTokenCompletedEventHandler(ByVal sender As Object, ByVal e As generateAuthTokenCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createScheduledRoomCompletedEventHandler(ByVal sender As Object, ByVal e As createScheduledRoomCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getPortalFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As getPortalFeaturesCompletedEventArgs)
    
    ''' <summary>
    ''' If several handlers are combined on this delegate, they run in the order they were attached.
    ''' An exception thrown by one of them stops the handlers after it from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getActiveSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As getActiveSessionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub logoutAllOtherSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As logoutAllOtherSessionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub disconnectConferenceAllCompletedEventHandler(ByVal sender As Object, ByVal e As disconnectConferenceAllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub muteAudioServerAllCompletedEventHandler(ByVal sender As Object, ByVal e As muteAudioServerAllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub muteAudioClientAllCompletedEventHandler(ByVal sender As Object, ByVal e As muteAudioClientAllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub muteVideoServerAllCompletedEventHandler(ByVal sender As Object, ByVal e As muteVideoServerAllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub muteVideoClientAllCompletedEventHandler(ByVal sender As Object, ByVal e As muteVideoClientAllCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getOnetimeAccessUrlCompletedEventHandler(ByVal sender As Object, ByVal e As getOnetimeAccessUrlCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getRoomAccessOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As getRoomAccessOptionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getPortalPrefixCompletedEventHandler(ByVal sender As Object, ByVal e As getPortalPrefixCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getLoginAndWelcomeBannerCompletedEventHandler(ByVal sender As Object, ByVal e As getLoginAndWelcomeBannerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getUserAccountTypeCompletedEventHandler(ByVal sender As Object, ByVal e As getUserAccountTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub logInCompletedEventHandler(ByVal sender As Object, ByVal e As logInCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub linkEndpointCompletedEventHandler(ByVal sender As Object, ByVal e As linkEndpointCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub logOutCompletedEventHandler(ByVal sender As Object, ByVal e As logOutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub myEndpointStatusCompletedEventHandler(ByVal sender As Object, ByVal e As myEndpointStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub searchMyContactsCompletedEventHandler(ByVal sender As Object, ByVal e As searchMyContactsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub addToMyContactsCompletedEventHandler(ByVal sender As Object, ByVal e As addToMyContactsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeFromMyContactsCompletedEventHandler(ByVal sender As Object, ByVal e As removeFromMyContactsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub searchCompletedEventHandler(ByVal sender As Object, ByVal e As searchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub searchByEntityIDCompletedEventHandler(ByVal sender As Object, ByVal e As searchByEntityIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub searchByEmailCompletedEventHandler(ByVal sender As Object, ByVal e As searchByEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getEntityByEntityIDCompletedEventHandler(ByVal sender As Object, ByVal e As getEntityByEntityIDCompletedEventArgs)
    
    ''' <summary>
    ''' The e type here is inviteToConferenceCompletedEventArgs. It is a separate type from
    ''' InviteToConferenceResponse, and the shown code does not link the two directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub inviteToConferenceCompletedEventHandler(ByVal sender As Object, ByVal e As inviteToConferenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub cancelOutboundCallCompletedEventHandler(ByVal sender As Object, ByVal e As cancelOutboundCallCompletedEventArgs)
    
    ''' <summary>
    ''' The join, IPC-join and direct-call delegates follow the same two-parameter shape as the
    ''' rest. Only the e type differs, so attaching a handler to the wrong event fails to bind at
    ''' compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub joinConferenceCompletedEventHandler(ByVal sender As Object, ByVal e As joinConferenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub joinIPCConferenceCompletedEventHandler(ByVal sender As Object, ByVal e As joinIPCConferenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub directCallCompletedEventHandler(ByVal sender As Object, ByVal e As directCallCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getParticipantsCompletedEventHandler(ByVal sender As Object, ByVal e As getParticipantsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub leaveConferenceCompletedEventHandler(ByVal sender As Object, ByVal e As leaveConferenceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub muteAudioCompletedEventHandler(ByVal sender As Object, ByVal e As muteAudioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub unmuteAudioCompletedEventHandler(ByVal sender As Object, ByVal e As unmuteAudioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub startVideoCompletedEventHandler(ByVal sender As Object, ByVal e As startVideoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub stopVideoCompletedEventHandler(ByVal sender As Object, ByVal e As stopVideoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub myAccountCompletedEventHandler(ByVal sender As Object, ByVal e As myAccountCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createRoomURLCompletedEventHandler(ByVal sender As Object, ByVal e As createRoomURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeRoomURLCompletedEventHandler(ByVal sender As Object, ByVal e As removeRoomURLCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createRoomPINCompletedEventHandler(ByVal sender As Object, ByVal e As createRoomPINCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub removeRoomPINCompletedEventHandler(ByVal sender As Object, ByVal e As removeRoomPINCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub createRoomCompletedEventHandler(ByVal sender As Object, ByVal e As createRoomCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub deleteRoomCompletedEventHandler(ByVal sender As Object, ByVal e As deleteRoomCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub updatePasswordCompletedEventHandler(ByVal sender As Object, ByVal e As updatePasswordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub updateLanguageCompletedEventHandler(ByVal sender As Object, ByVal e As updateLanguageCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub lockRoomCompletedEventHandler(ByVal sender As Object, ByVal e As lockRoomCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub unlockRoomCompletedEventHandler(ByVal sender As Object, ByVal e As unlockRoomCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub setMemberModeCompletedEventHandler(ByVal sender As Object, ByVal e As setMemberModeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getRecordingProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As getRecordingProfilesCompletedEventArgs)
    
    ''' <summary>
    ''' The start, pause, resume and stop recording delegates each take their own argument type. A
    ''' single handler declared for one of them does not serve all four.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub startRecordingCompletedEventHandler(ByVal sender As Object, ByVal e As startRecordingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getPortalVersionCompletedEventHandler(ByVal sender As Object, ByVal e As getPortalVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub pauseRecordingCompletedEventHandler(ByVal sender As Object, ByVal e As pauseRecordingCompletedEventArgs)
    
    ''' <summary>
    ''' This is the last delegate in the namespace. Adding another operation means declaring a
    ''' matching delegate of this same shape next to the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub resumeRecordingCompletedEventHandler(ByVal sender As Object, ByVal e As resumeRecordingCompletedEventArgs)
End Namespace
