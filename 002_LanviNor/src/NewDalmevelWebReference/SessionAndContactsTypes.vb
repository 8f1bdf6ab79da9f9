' Defines the XML-serializable message bodies and shared records for a user-portal SOAP service:
' login and logout, linking an endpoint, endpoint status, contact search, adding and removing
' contacts, and lookups by entity ID or email. Every class is a plain field-backed data holder
' placed in one XML namespace, so System.Xml.Serialization decides how each one appears on the
' wire. Entity is the shared record: LinkEndpointResponse returns one, and each search and lookup
' response returns a flattened array of them alongside a total. Filter is the shared paging,
' sorting and query block reused by four request types. Many optional values come with an
' XmlIgnore'd ...Specified Boolean. The serializer writes such a value only when that flag is
' True, and sets the flag to True when the element is read, so callers must set these flags before
' sending.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference

    ''' <summary>
    ''' Holds what a login call returns. AnonymousType:=true means no named schema type is emitted
    ''' for this class. The Namespace setting puts its child elements in the service namespace. If
    ''' that namespace string no longer matches the XML, the serializer treats the incoming children
    ''' as unknown and skips them, so every property stays Nothing without any error.
    ''' SerializableAttribute also allows other formatters to use the class, and DebuggerStepThrough
    ''' makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LogInResponse

        Private pakField As String

        Private vmaddressField As String

        Private proxyaddressField As String

        Private loctagField As String

        Private pak2Field As String

        ''' <summary>
        ''' pak has no IsNullable attribute. When it is Nothing, the element is left out of the XML
        ''' entirely, while the other four properties are written as nil elements.
        ''' </summary>
        Public Property pak() As String
            Get
                Return Me.pakField
            End Get
            Set
                Me.pakField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=true writes a Nothing value as an empty element marked xsi:nil="true"
        ''' instead of dropping it. On reading, a nil element maps back to Nothing. proxyaddress,
        ''' loctag and pak2 below follow the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vmaddress() As String
            Get
                Return Me.vmaddressField
            End Get
            Set
                Me.vmaddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property proxyaddress() As String
            Get
                Return Me.proxyaddressField
            End Get
            Set
                Me.proxyaddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property loctag() As String
            Get
                Return Me.loctagField
            End Get
            Set
                Me.loctagField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pak2() As String
            Get
                Return Me.pak2Field
            End Get
            Set
                Me.pak2Field = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Carries the values sent when linking an endpoint. All seven properties are strings without
    ''' IsNullable, so any left as Nothing are omitted from the request rather than sent empty. An
    ''' empty string is different: it still produces an empty element. Elements are written in the
    ''' order the properties are declared, so reordering them changes the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LinkEndpointRequest

        Private eIDField As String

        Private vrIPField As String

        Private clientTypeField As String

        Private applicationNameField As String

        Private applicationVersionField As String

        Private applicationOsField As String

        Private deviceModelField As String

        ''' <summary>
        ''' The XML element name comes from the property name, so this value is written as EID even
        ''' though its backing field is eIDField.
        ''' </summary>
        Public Property EID() As String
            Get
                Return Me.eIDField
            End Get
            Set
                Me.eIDField = value
            End Set
        End Property

        Public Property vrIP() As String
            Get
                Return Me.vrIPField
            End Get
            Set
                Me.vrIPField = value
            End Set
        End Property

        Public Property clientType() As String
            Get
                Return Me.clientTypeField
            End Get
            Set
                Me.clientTypeField = value
            End Set
        End Property

        Public Property applicationName() As String
            Get
                Return Me.applicationNameField
            End Get
            Set
                Me.applicationNameField = value
            End Set
        End Property

        Public Property applicationVersion() As String
            Get
                Return Me.applicationVersionField
            End Get
            Set
                Me.applicationVersionField = value
            End Set
        End Property

        Public Property applicationOs() As String
            Get
                Return Me.applicationOsField
            End Get
            Set
                Me.applicationOsField = value
            End Set
        End Property

        Public Property deviceModel() As String
            Get
                Return Me.deviceModelField
            End Get
            Set
                Me.deviceModelField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps one Entity. If the response carries no Entity element, the property stays Nothing, so
    ''' callers should test it before reading any of its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LinkEndpointResponse

        Private entityField As Entity

        ''' <summary>
        ''' Renaming this property would change the expected element name, and the incoming Entity
        ''' element would then be ignored.
        ''' </summary>
        Public Property Entity() As Entity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes one directory entity, with identity, contact details, membership and room state,
    ''' and per-entity flags. Most optional members come in pairs: a value property plus an
    ''' XmlIgnore'd ...Specified Boolean. When writing, the value is emitted only if its flag is
    ''' True. When reading, the flag becomes True only if the element was present. A False flag
    ''' therefore means the element was absent, not that the value equals its default. Members
    ''' without a flag are governed only by their own value and IsNullable setting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class Entity

        Private entityIDField As String

        Private participantIDField As String

        ''' <summary>
        ''' Unlike Filter's EntityType, this one has no Specified partner, so the serializer never
        ''' skips it on the basis of a flag.
        ''' </summary>
        Private entityTypeField As EntityType

        Private ownerIDField As String

        Private displayNameField As String

        Private extensionField As String

        Private emailAddressField As String

        Private tenantField As String

        Private descriptionField As String

        Private languageField As Language

        ''' <summary>
        ''' Backs LanguageSpecified. It starts False, so a Language assigned by code is not sent
        ''' until this flag is also set.
        ''' </summary>
        Private languageFieldSpecified As Boolean

        Private memberStatusField As MemberStatus

        Private memberStatusFieldSpecified As Boolean

        Private memberModeField As MemberMode

        Private memberModeFieldSpecified As Boolean

        Private canCallDirectField As Boolean

        Private canCallDirectFieldSpecified As Boolean

        Private canJoinMeetingField As Boolean

        Private canJoinMeetingFieldSpecified As Boolean

        Private canRecordMeetingField As Boolean

        Private canRecordMeetingFieldSpecified As Boolean

        Private isInMyContactsField As Boolean

        Private isInMyContactsFieldSpecified As Boolean

        Private roomStatusField As RoomStatus

        Private roomStatusFieldSpecified As Boolean

        Private roomModeField As RoomMode

        Private canControlField As Boolean

        Private canControlFieldSpecified As Boolean

        ''' <summary>
        ''' audio, video and appshare combine Nullable(Of Boolean), IsNullable and a Specified flag,
        ''' which gives three wire states. With the flag False, the element is omitted. With the
        ''' flag True and the value Nothing, an xsi:nil element is written. With the flag True and a
        ''' value, true or false is written.
        ''' </summary>
        Private audioField As System.Nullable(Of Boolean)

        Private audioFieldSpecified As Boolean

        Private videoField As System.Nullable(Of Boolean)

        Private videoFieldSpecified As Boolean

        Private appshareField As System.Nullable(Of Boolean)

        Private appshareFieldSpecified As Boolean

        ''' <summary>
        ''' entityID, displayName, extension and description are strings without IsNullable. Nothing
        ''' drops their element, while an empty string still writes an empty one.
        ''' </summary>
        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property

        ''' <summary>
        ''' Marked nullable, so Nothing is sent as an explicit nil element. ownerID, emailAddress
        ''' and tenant below behave the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property

        Public Property EntityType() As EntityType
            Get
                Return Me.entityTypeField
            End Get
            Set
                Me.entityTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ownerID() As String
            Get
                Return Me.ownerIDField
            End Get
            Set
                Me.ownerIDField = value
            End Set
        End Property

        Public Property displayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set
                Me.displayNameField = value
            End Set
        End Property

        Public Property extension() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tenant() As String
            Get
                Return Me.tenantField
            End Get
            Set
                Me.tenantField = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Language alone changes nothing on the wire. LanguageSpecified must also be True
        ''' or the element is skipped.
        ''' </summary>
        Public Property Language() As Language
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer recognizes the
        ''' ...Specified name pattern and uses the flag only to decide whether Language is written.
        ''' It sets the flag to True when Language is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LanguageSpecified() As Boolean
            Get
                Return Me.languageFieldSpecified
            End Get
            Set
                Me.languageFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' MemberStatus is gated by MemberStatusSpecified just as Language is. After a read, check
        ''' that flag before trusting this value.
        ''' </summary>
        Public Property MemberStatus() As MemberStatus
            Get
                Return Me.memberStatusField
            End Get
            Set
                Me.memberStatusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MemberStatusSpecified() As Boolean
            Get
                Return Me.memberStatusFieldSpecified
            End Get
            Set
                Me.memberStatusFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' MemberMode is emitted only when MemberModeSpecified is True. A response without it
        ''' leaves MemberMode at its default with the flag False.
        ''' </summary>
        Public Property MemberMode() As MemberMode
            Get
                Return Me.memberModeField
            End Get
            Set
                Me.memberModeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property MemberModeSpecified() As Boolean
            Get
                Return Me.memberModeFieldSpecified
            End Get
            Set
                Me.memberModeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' The capability flags are plain Booleans that default to False. After a read, a False
        ''' value with canCallDirectSpecified also False means the element was absent, not that
        ''' false was sent. Check the flag to tell the two cases apart.
        ''' </summary>
        Public Property canCallDirect() As Boolean
            Get
                Return Me.canCallDirectField
            End Get
            Set
                Me.canCallDirectField = value
            End Set
        End Property

        ''' <summary>
        ''' The same flag rule applies to canJoinMeeting, canRecordMeeting, isInMyContacts and
        ''' canControl through their own ...Specified partners.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canCallDirectSpecified() As Boolean
            Get
                Return Me.canCallDirectFieldSpecified
            End Get
            Set
                Me.canCallDirectFieldSpecified = value
            End Set
        End Property

        Public Property canJoinMeeting() As Boolean
            Get
                Return Me.canJoinMeetingField
            End Get
            Set
                Me.canJoinMeetingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canJoinMeetingSpecified() As Boolean
            Get
                Return Me.canJoinMeetingFieldSpecified
            End Get
            Set
                Me.canJoinMeetingFieldSpecified = value
            End Set
        End Property

        Public Property canRecordMeeting() As Boolean
            Get
                Return Me.canRecordMeetingField
            End Get
            Set
                Me.canRecordMeetingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canRecordMeetingSpecified() As Boolean
            Get
                Return Me.canRecordMeetingFieldSpecified
            End Get
            Set
                Me.canRecordMeetingFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' For example, to send isInMyContacts as false explicitly, set isInMyContacts = False and
        ''' isInMyContactsSpecified = True. Leaving the flag False sends nothing for this member.
        ''' </summary>
        Public Property isInMyContacts() As Boolean
            Get
                Return Me.isInMyContactsField
            End Get
            Set
                Me.isInMyContactsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInMyContactsSpecified() As Boolean
            Get
                Return Me.isInMyContactsFieldSpecified
            End Get
            Set
                Me.isInMyContactsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Gated by RoomStatusSpecified. Reading code should check that flag before relying on this
        ''' value.
        ''' </summary>
        Public Property RoomStatus() As RoomStatus
            Get
                Return Me.roomStatusField
            End Get
            Set
                Me.roomStatusField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RoomStatusSpecified() As Boolean
            Get
                Return Me.roomStatusFieldSpecified
            End Get
            Set
                Me.roomStatusFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' RoomMode has neither a Specified partner nor IsNullable. When it is Nothing the element
        ''' is simply left out. When set, its children are written as laid out in the RoomMode
        ''' class.
        ''' </summary>
        Public Property RoomMode() As RoomMode
            Get
                Return Me.roomModeField
            End Get
            Set
                Me.roomModeField = value
            End Set
        End Property

        ''' <summary>
        ''' canControl follows the same rule as the other capability flags: it is written only when
        ''' canControlSpecified is True.
        ''' </summary>
        Public Property canControl() As Boolean
            Get
                Return Me.canControlField
            End Get
            Set
                Me.canControlField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property canControlSpecified() As Boolean
            Get
                Return Me.canControlFieldSpecified
            End Get
            Set
                Me.canControlFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a nil audio element gives Nothing. A value of Nothing with audioSpecified False
        ''' means the element was absent altogether.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property audio() As System.Nullable(Of Boolean)
            Get
                Return Me.audioField
            End Get
            Set
                Me.audioField = value
            End Set
        End Property

        ''' <summary>
        ''' With this False, audio is skipped on output even if it holds True. It must be set
        ''' together with audio whenever the value has to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property audioSpecified() As Boolean
            Get
                Return Me.audioFieldSpecified
            End Get
            Set
                Me.audioFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' video uses the same three-state scheme as audio, gated by videoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property video() As System.Nullable(Of Boolean)
            Get
                Return Me.videoField
            End Get
            Set
                Me.videoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property videoSpecified() As Boolean
            Get
                Return Me.videoFieldSpecified
            End Get
            Set
                Me.videoFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' appshare uses the same three-state scheme as audio, gated by appshareSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property appshare() As System.Nullable(Of Boolean)
            Get
                Return Me.appshareField
            End Get
            Set
                Me.appshareField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property appshareSpecified() As Boolean
            Get
                Return Me.appshareFieldSpecified
            End Get
            Set
                Me.appshareFieldSpecified = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds a room's access details, nested inside Entity. isLocked and hasPIN are plain Booleans
    ''' with no Specified flag, so both are always written and read back as False when absent.
    ''' hasModeratorPIN instead uses the three-state nullable scheme.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RoomMode

        Private roomURLField As String

        Private isLockedField As Boolean

        Private hasPINField As Boolean

        Private roomPINField As String

        Private hasModeratorPINField As System.Nullable(Of Boolean)

        Private hasModeratorPINFieldSpecified As Boolean

        Private moderatorPINField As String

        ''' <summary>
        ''' Nullable, so a room without a URL is sent as an explicit nil element rather than
        ''' omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property roomURL() As String
            Get
                Return Me.roomURLField
            End Get
            Set
                Me.roomURLField = value
            End Set
        End Property

        Public Property isLocked() As Boolean
            Get
                Return Me.isLockedField
            End Get
            Set
                Me.isLockedField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing in this class ties hasPIN to roomPIN. Each is written independently, so a caller
        ''' changing one should set the other to match.
        ''' </summary>
        Public Property hasPIN() As Boolean
            Get
                Return Me.hasPINField
            End Get
            Set
                Me.hasPINField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property roomPIN() As String
            Get
                Return Me.roomPINField
            End Get
            Set
                Me.roomPINField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when hasModeratorPINSpecified is True. With the flag True and the value
        ''' Nothing, an xsi:nil element is produced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hasModeratorPIN() As System.Nullable(Of Boolean)
            Get
                Return Me.hasModeratorPINField
            End Get
            Set
                Me.hasModeratorPINField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hasModeratorPINSpecified() As Boolean
            Get
                Return Me.hasModeratorPINFieldSpecified
            End Get
            Set
                Me.hasModeratorPINFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Written independently of hasModeratorPIN. Because it is nullable, Nothing produces a nil
        ''' element and never an absent one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                Return Me.moderatorPINField
            End Get
            Set
                Me.moderatorPINField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has no members, so it serializes as an empty element in the service namespace. Its presence
    ''' is the whole request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LogOutRequest
    End Class

    ''' <summary>
    ''' Carries only an OK value. If the response lacks that element, the property stays at its
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LogOutResponse

        Private okField As OK

        Public Property OK() As OK
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Empty like LogOutRequest: the element alone forms the request body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class MyEndpointStatusRequest
    End Class

    ''' <summary>
    ''' Unlike Entity's MemberStatus, this one has no Specified flag. An absent element leaves it at
    ''' its default, which cannot be told apart from a default that was actually sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class MyEndpointStatusResponse

        Private memberStatusField As MemberStatus

        Public Property MemberStatus() As MemberStatus
            Get
                Return Me.memberStatusField
            End Get
            Set
                Me.memberStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Sends only a Filter. If Filter is Nothing the element is omitted, leaving an empty request
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchMyContactsRequest

        Private filterField As Filter

        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Controls paging, sorting, entity type and free-text query for every search request here.
    ''' start, limit, dir and EntityType are each gated by a Specified flag. For example, setting
    ''' start = 20 and limit = 10 without touching startSpecified and limitSpecified sends neither
    ''' element. Only after both flags are True are &lt;start&gt;20&lt;/start&gt; and
    ''' &lt;limit&gt;10&lt;/limit&gt; written. sortBy and query have no flag and are nullable
    ''' strings, so Nothing still produces a nil element for each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class Filter

        Private startField As System.Nullable(Of Integer)

        Private startFieldSpecified As Boolean

        Private limitField As System.Nullable(Of Integer)

        Private limitFieldSpecified As Boolean

        Private sortByField As String

        Private dirField As System.Nullable(Of sortDir)

        Private dirFieldSpecified As Boolean

        Private entityTypeField As EntityType

        Private entityTypeFieldSpecified As Boolean

        Private queryField As String

        ''' <summary>
        ''' With startSpecified True and start Nothing, an xsi:nil start element is sent, which
        ''' differs from leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property start() As System.Nullable(Of Integer)
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startSpecified() As Boolean
            Get
                Return Me.startFieldSpecified
            End Get
            Set
                Me.startFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' limit follows the same three-state scheme as start, gated by limitSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property limit() As System.Nullable(Of Integer)
            Get
                Return Me.limitField
            End Get
            Set
                Me.limitField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property limitSpecified() As Boolean
            Get
                Return Me.limitFieldSpecified
            End Get
            Set
                Me.limitFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' With no Specified partner, this element always appears: as nil when sortBy is Nothing,
        ''' otherwise with its text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sortBy() As String
            Get
                Return Me.sortByField
            End Get
            Set
                Me.sortByField = value
            End Set
        End Property

        ''' <summary>
        ''' dir is a nullable sortDir. It is sent only when dirSpecified is True, and as nil if the
        ''' value is Nothing at that point.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dir() As System.Nullable(Of sortDir)
            Get
                Return Me.dirField
            End Get
            Set
                Me.dirField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dirSpecified() As Boolean
            Get
                Return Me.dirFieldSpecified
            End Get
            Set
                Me.dirFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Here EntityType does have a Specified partner, unlike on Entity. A Filter that should
        ''' match every type leaves EntityTypeSpecified False.
        ''' </summary>
        Public Property EntityType() As EntityType
            Get
                Return Me.entityTypeField
            End Get
            Set
                Me.entityTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EntityTypeSpecified() As Boolean
            Get
                Return Me.entityTypeFieldSpecified
            End Get
            Set
                Me.entityTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Always emitted because there is no flag. Nothing is sent as nil, and an empty string as
        ''' an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property query() As String
            Get
                Return Me.queryField
            End Get
            Set
                Me.queryField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a total count with the matching entities. Nothing here ties total to the length of the
    ''' Entity array, so read both rather than deriving one from the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchMyContactsResponse

        Private totalField As Integer

        Private entityField() As Entity

        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        ''' <summary>
        ''' The array is flattened: each item appears as a sibling Entity element directly under the
        ''' response, with no wrapping array element. When no Entity elements arrive, the array may
        ''' be Nothing rather than empty, so check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Entity")>  _
        Public Property Entity() As Entity()
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Sends a single entityID. Without IsNullable, a Nothing ID is dropped from the message rather
    ''' than sent as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class AddToMyContactsRequest

        Private entityIDField As String

        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Returns only an OK value, which stays at its default if the element is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class AddToMyContactsResponse

        Private okField As OK

        Public Property OK() As OK
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape as AddToMyContactsRequest: one entityID, omitted from the XML when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveFromMyContactsRequest

        Private entityIDField As String

        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the other OK-only responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveFromMyContactsResponse

        Private okField As OK

        Public Property OK() As OK
            Get
                Return Me.okField
            End Get
            Set
                Me.okField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Wraps a Filter exactly as SearchMyContactsRequest does. The two differ only in their element
    ''' name and namespace placement.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchRequest

        Private filterField As Filter

        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same total plus flattened Entity layout as SearchMyContactsResponse, so the same Nothing
    ''' check on the array applies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchResponse

        Private totalField As Integer

        Private entityField() As Entity

        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Entity")>  _
        Public Property Entity() As Entity()
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Sends an entityID followed by a Filter, in declaration order. Either is omitted when
    ''' Nothing, because neither is marked nullable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchByEntityIDRequest

        Private entityIDField As String

        Private filterField As Filter

        Public Property entityID() As String
            Get
                Return Me.entityIDField
            End Get
            Set
                Me.entityIDField = value
            End Set
        End Property

        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Returns a total and a flattened Entity array, so even a lookup by one ID yields an array
    ''' that callers must index or loop over.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchByEntityIDResponse

        Private totalField As Integer

        Private entityField() As Entity

        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Entity")>  _
        Public Property Entity() As Entity()
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Here emailAddress carries no IsNullable, unlike Entity.emailAddress. A Nothing value is
    ''' therefore omitted rather than sent as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchByEmailRequest

        Private emailAddressField As String

        Private filterField As Filter

        Public Property emailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property

        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same result layout as the other search responses: total plus zero or more sibling Entity
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SearchByEmailResponse

        Private totalField As Integer

        Private entityField() As Entity

        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Entity")>  _
        Public Property Entity() As Entity()
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Has the same total plus flattened Entity shape as the search responses, so the same handling
    ''' applies, including a possibly Nothing array when no Entity elements are present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetEntityByEntityIDResponse

        Private totalField As Integer

        Private entityField() As Entity

        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement("Entity") flattens the array here as well. Renaming the attribute's element
        ''' name would leave the array unfilled on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Entity")>  _
        Public Property Entity() As Entity()
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class

End Namespace
