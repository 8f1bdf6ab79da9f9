' Defines the request and response message bodies exchanged with the portal's user web service,
' each as a plain class whose properties map one-to-one onto child elements that XmlSerializer
' writes and reads. Every class is an anonymous schema type in the same service namespace, so an
' instance stands for the content of one operation's element rather than a named, reusable schema
' type. Most operations come in pairs: a caller fills a ...Request object, the serializer writes
' it out, and the reply is read back into the matching ...Response object. A few members follow
' the serializer's conventions for optional values (a companion ...Specified flag) and for nil
' elements (IsNullable), and those conventions decide what is actually sent and received. By
' default the serializer uses each public property's name as its XML element name, so renaming a
' property changes the wire format even when no calling code breaks.
Option Strict On
Option Explicit On


Namespace NewDalmevelWebReference
    
    ''' <summary>
    ''' Has no members, so serializing it produces an empty element; the operation takes no input
    ''' beyond the element's presence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetUserNameRequest
        
    End Class
    
    ''' <summary>
    ''' Carries a single string back from the user-name operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetUserNameResponse
        
        ''' <summary>
        ''' Backing store only; the serializer works through the public property, not this private
        ''' field.
        ''' </summary>
        Private realUserNameField As String
        
        ''' <summary>
        ''' Has no IsNullable setting, so a Nothing value is left out of the written XML instead of
        ''' becoming a nil element. A reply without this element leaves the property at Nothing.
        ''' </summary>
        Public Property realUserName() As String
            Get
                Return Me.realUserNameField
            End Get
            Set
                Me.realUserNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Looks an item up by a key string rather than by a room ID, unlike most requests in this
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetEntityByRoomKeyRequest
        
        Private roomKeyField As String
        
        ''' <summary>
        ''' Goes on the wire as an element named roomKey, taken from this property's name, so the
        ''' casing here must match what the service expects.
        ''' </summary>
        Public Property roomKey() As String
            Get
                Return Me.roomKeyField
            End Get
            Set
                Me.roomKeyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one Entity value as its only member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetEntityByRoomKeyResponse
        
        Private entityField As Entity
        
        ''' <summary>
        ''' The property shares its type's name, which Visual Basic allows; the element name, Entity
        ''' with a capital E, comes from the property, not the field.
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
    ''' Identifies the room by roomID alone; the invite text comes back in the response type below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetInviteContentRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the invite as one opaque string; nothing here parses or checks its format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetInviteContentResponse
        
        Private contentField As String
        
        Public Property content() As String
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a count next to a flat list of profiles. Nothing in this class ties the count to the
    ''' list's length, so each value is whatever the reply contained.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetRoomProfilesResponse
        
        ''' <summary>
        ''' An Integer with no ...Specified companion is always written, and a reply missing the
        ''' element reads as 0, which cannot be told apart from a real count of zero.
        ''' </summary>
        Private totalField As Integer
        
        Private roomProfileField() As RoomProfile
        
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement sits on an array property, items are written as repeated sibling
        ''' roomProfile elements directly inside the response, with no wrapping list element; three
        ''' profiles produce three roomProfile elements in a row. IsNullable lets a Nothing entry in
        ''' the array appear as a nil roomProfile element instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("roomProfile", IsNullable:=true)>  _
        Public Property roomProfile() As RoomProfile()
            Get
                Return Me.roomProfileField
            End Get
            Set
                Me.roomProfileField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Asks for the profile of one room, named by roomID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetRoomProfileRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns at most one profile, not an array as in the list response above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetRoomProfileResponse
        
        Private roomProfileField As RoomProfile
        
        ''' <summary>
        ''' IsNullable allows the reply to carry a nil roomProfile element, which reads back as
        ''' Nothing, so callers must check for Nothing before using the result.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property roomProfile() As RoomProfile
            Get
                Return Me.roomProfileField
            End Get
            Set
                Me.roomProfileField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends two strings: the room to change and the profile to apply, which is identified by name
    ''' rather than by a RoomProfile object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SetRoomProfileRequest
        
        Private roomIDField As String
        
        Private roomProfileNameField As String
        
        ''' <summary>
        ''' Declared before roomProfileName; by default the serializer emits elements in member
        ''' order, so reordering the two properties can change the element order in the request.
        ''' </summary>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        Public Property roomProfileName() As String
            Get
                Return Me.roomProfileNameField
            End Get
            Set
                Me.roomProfileNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply's only member is an OK value; no other data comes back from this operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class SetRoomProfileResponse
        
        Private okField As OK
        
        ''' <summary>
        ''' Named after its own type, like the other OK properties in this namespace, so its element
        ''' name is OK.
        ''' </summary>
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
    ''' Needs only the room ID; the profile being removed is not named in the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveRoomProfileRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the other replies that carry only an OK member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveRoomProfileResponse
        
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
    ''' Takes just a room ID; no URL is sent, and the reply carries only an OK value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateModeratorURLRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns only an OK member; the URL itself is fetched by the get operation below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateModeratorURLResponse
        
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
    ''' Identifies the room whose moderator URL is removed; no other input is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveModeratorURLRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same single OK member as the other remove replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveModeratorURLResponse
        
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
    ''' Reads the moderator URL of one room, named by roomID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetModeratorURLRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the URL with an optional flag that tells whether a moderator PIN exists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetModeratorURLResponse
        
        Private moderatorURLField As String
        
        ''' <summary>
        ''' Meaningful only when the companion flag below is True; on its own a False here proves
        ''' nothing.
        ''' </summary>
        Private hasModeratorPINField As Boolean
        
        ''' <summary>
        ''' Backs the ...Specified property that XmlSerializer links to hasModeratorPIN by name.
        ''' </summary>
        Private hasModeratorPINFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nil moderatorURL element in the reply reads as Nothing, which is how a room without a
        ''' moderator URL can come back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorURL() As String
            Get
                Return Me.moderatorURLField
            End Get
            Set
                Me.moderatorURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When a reply is read, the serializer sets hasModeratorPINSpecified to True only if this
        ''' element was present. If the element is absent both stay False, so hasModeratorPIN =
        ''' False with Specified = False means the reply said nothing, not that there is no PIN.
        ''' </summary>
        Public Property hasModeratorPIN() As Boolean
            Get
                Return Me.hasModeratorPINField
            End Get
            Set
                Me.hasModeratorPINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; the serializer finds it only through the
        ''' name pattern hasModeratorPIN plus Specified, so renaming either property breaks the link
        ''' and the flag stops being set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hasModeratorPINSpecified() As Boolean
            Get
                Return Me.hasModeratorPINFieldSpecified
            End Get
            Set
                Me.hasModeratorPINFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same input as the plain get request: a single roomID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetModeratorURLWithTokenRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the plain get reply, this one has no PIN flag and returns only the URL.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetModeratorURLWithTokenResponse
        
        Private moderatorURLField As String
        
        ''' <summary>
        ''' A nil moderatorURL element reads back as Nothing here too, so callers check for Nothing
        ''' before building a link from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorURL() As String
            Get
                Return Me.moderatorURLField
            End Get
            Set
                Me.moderatorURLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends the room and the PIN to set as two strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateModeratorPINRequest
        
        Private roomIDField As String
        
        ''' <summary>
        ''' The field is spelled pINField, but the element name comes from the property, PIN. As a
        ''' string, a PIN such as 0042 keeps its leading zeros, which an Integer would drop.
        ''' </summary>
        Private pINField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        Public Property PIN() As String
            Get
                Return Me.pINField
            End Get
            Set
                Me.pINField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns only an OK member; the PIN is not echoed back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateModeratorPINResponse
        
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
    ''' Clears the PIN for one room; the old PIN does not need to be supplied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveModeratorPINRequest
        
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-member shape as the other remove replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveModeratorPINResponse
        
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
    ''' Has no members; the conference ID comes back in the response without any input.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetConferenceIDRequest
        
    End Class
    
    ''' <summary>
    ''' Holds the conference ID as a string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetConferenceIDResponse
        
        Private conferenceIDField As String
        
        ''' <summary>
        ''' IsNullable means the reply may carry a nil conferenceID element, which reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sends a validity time and an endpoint ID to the token operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GenerateAuthTokenRequest
        
        ''' <summary>
        ''' With no ...Specified companion, this Integer is always written; left unset, the request
        ''' goes out with validityTime = 0.
        ''' </summary>
        Private validityTimeField As Integer
        
        ''' <summary>
        ''' Unlike validityTime, a Nothing string is left out of the request rather than sent as an
        ''' empty element.
        ''' </summary>
        Private endpointIdField As String
        
        Public Property validityTime() As Integer
            Get
                Return Me.validityTimeField
            End Get
            Set
                Me.validityTimeField = value
            End Set
        End Property
        
        Public Property endpointId() As String
            Get
                Return Me.endpointIdField
            End Get
            Set
                Me.endpointIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the token as one opaque string; nothing here checks its format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GenerateAuthTokenResponse
        
        Private authTokenField As String
        
        Public Property authToken() As String
            Get
                Return Me.authTokenField
            End Get
            Set
                Me.authTokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both members are optional. Each value is sent only when its matching ...Specified flag is
    ''' True; other room details are not part of this request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateScheduledRoomRequest
        
        ''' <summary>
        ''' Worked case: setting recurring = 1 but leaving recurringSpecified False yields a request
        ''' with no recurring element at all, so callers must set both.
        ''' </summary>
        Private recurringField As Integer
        
        Private recurringFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same rule applies here: setPIN = True is dropped from the request unless
        ''' setPINSpecified is also True.
        ''' </summary>
        Private setPINField As Boolean
        
        Private setPINFieldSpecified As Boolean
        
        Public Property recurring() As Integer
            Get
                Return Me.recurringField
            End Get
            Set
                Me.recurringField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag off the wire; the serializer pairs it with recurring only by
        ''' the name recurring plus Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recurringSpecified() As Boolean
            Get
                Return Me.recurringFieldSpecified
            End Get
            Set
                Me.recurringFieldSpecified = value
            End Set
        End Property
        
        Public Property setPIN() As Boolean
            Get
                Return Me.setPINField
            End Get
            Set
                Me.setPINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired by name with setPIN in the same way; renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property setPINSpecified() As Boolean
            Get
                Return Me.setPINFieldSpecified
            End Get
            Set
                Me.setPINFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Returns four strings describing the created room: extension, PIN, invite text and room URL.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateScheduledRoomResponse
        
        Private extensionField As String
        
        Private pinField As String
        
        Private inviteContentField As String
        
        Private roomURLField As String
        
        ''' <summary>
        ''' The brackets only escape the identifier; the element name is still extension.
        ''' </summary>
        Public Property [extension]() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lower-case pin here, unlike PIN in CreateModeratorPINRequest; each element name follows
        ''' its own property, so the two cannot be merged without changing the wire format.
        ''' </summary>
        Public Property pin() As String
            Get
                Return Me.pinField
            End Get
            Set
                Me.pinField = value
            End Set
        End Property
        
        Public Property inviteContent() As String
            Get
                Return Me.inviteContentField
            End Get
            Set
                Me.inviteContentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType anyURI maps the value to the schema's anyURI type, but it stays a plain string;
        ''' nothing here parses it into a Uri or checks that it is well formed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
        Public Property roomURL() As String
            Get
                Return Me.roomURLField
            End Get
            Set
                Me.roomURLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a feature name with an on/off flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class PortalFeature
        
        Private featureField As String
        
        ''' <summary>
        ''' Has no ...Specified companion, so False is always written and an absent element reads as
        ''' False.
        ''' </summary>
        Private enableField As Boolean
        
        Public Property feature() As String
            Get
                Return Me.featureField
            End Get
            Set
                Me.featureField = value
            End Set
        End Property
        
        Public Property enable() As Boolean
            Get
                Return Me.enableField
            End Get
            Set
                Me.enableField = value
            End Set
        End Property
    End Class
    
End Namespace
