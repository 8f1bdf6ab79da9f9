Namespace My.Resources

    ''' <summary>
    ''' The add-in's strings, ribbon XML and images, from My Project/Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("LanviNor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property AuthFailed() As String
            Get
                Return ResourceManager.GetString("AuthFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AuthSuccess() As String
            Get
                Return ResourceManager.GetString("AuthSuccess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CreatingDalmevelMeeting() As String
            Get
                Return ResourceManager.GetString("CreatingDalmevelMeeting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DalmevelMeetingInvitation() As String
            Get
                Return ResourceManager.GetString("DalmevelMeetingInvitation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InsertDalmevelMeetingInfo() As String
            Get
                Return ResourceManager.GetString("InsertDalmevelMeetingInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property InstallingProduct() As String
            Get
                Return ResourceManager.GetString("InstallingProduct", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property MeetViaDalmevel() As String
            Get
                Return ResourceManager.GetString("MeetViaDalmevel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NewDalmevelMeeting() As String
            Get
                Return ResourceManager.GetString("NewDalmevelMeeting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoDefaultCalendarFolder() As String
            Get
                Return ResourceManager.GetString("NoDefaultCalendarFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoNetworkCredentials() As String
            Get
                Return ResourceManager.GetString("NoNetworkCredentials", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NoResponseFromServer() As String
            Get
                Return ResourceManager.GetString("NoResponseFromServer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProductConfigured() As String
            Get
                Return ResourceManager.GetString("ProductConfigured", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ProxyInfoMissing() As String
            Get
                Return ResourceManager.GetString("ProxyInfoMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RibbonAppointment() As String
            Get
                Return ResourceManager.GetString("RibbonAppointment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RibbonContact() As String
            Get
                Return ResourceManager.GetString("RibbonContact", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RibbonExplorer() As String
            Get
                Return ResourceManager.GetString("RibbonExplorer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RibbonMail() As String
            Get
                Return ResourceManager.GetString("RibbonMail", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RibbonMailCompose() As String
            Get
                Return ResourceManager.GetString("RibbonMailCompose", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RibbonTask() As String
            Get
                Return ResourceManager.GetString("RibbonTask", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ScheduleMeetingFailed() As String
            Get
                Return ResourceManager.GetString("ScheduleMeetingFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ScheduledRoomFeatureNotSupported() As String
            Get
                Return ResourceManager.GetString("ScheduledRoomFeatureNotSupported", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ScheduledRoomIsDisabled() As String
            Get
                Return ResourceManager.GetString("ScheduledRoomIsDisabled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UnableToRetrieveConferenceInfo() As String
            Get
                Return ResourceManager.GetString("UnableToRetrieveConferenceInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UserAuthFailed() As String
            Get
                Return ResourceManager.GetString("UserAuthFailed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WrongServerAddress() As String
            Get
                Return ResourceManager.GetString("WrongServerAddress", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property dalmevel() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dalmevel", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _error() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("error", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
