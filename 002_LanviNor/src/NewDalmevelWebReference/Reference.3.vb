Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class JoinIPCConferenceRequest
        
        ''' <summary>
        ''' Request to join a conference by address, split into local-part and domain, with an
        ''' optional PIN and reference number. These types are anonymous in the schema. The
        ''' namespace on the class must match the service exactly, or elements will not be
        ''' recognised when read.
        ''' </summary>
        Private localpartField As String
        
        Private domainField As String
        
        Private pINField As String
        
        Private referenceNumberField As String
        
        ''' <summary>
        ''' The element name on the wire contains a hyphen, which a VB identifier cannot hold, so
        ''' the attribute maps it. The property can be renamed freely. Changing the string
        ''' "local-part" changes the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("local-part")>  _
        Public Property localpart() As String
            Get
                Return Me.localpartField
            End Get
            Set
                Me.localpartField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no attribute here, so the element name is taken from the property name, domain.
        ''' Renaming this property changes the element sent. A Nothing value leaves the element out.
        ''' </summary>
        Public Property domain() As String
            Get
                Return Me.domainField
            End Get
            Set
                Me.domainField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable means a Nothing PIN is still sent as an element marked xsi:nil, not dropped.
        ''' Compare CreateRoomPINRequest.PIN, which has no such attribute, so Nothing there leaves
        ''' the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PIN() As String
            Get
                Return Me.pINField
            End Get
            Set
                Me.pINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This works like PIN: Nothing is sent as a nil referenceNumber element, not omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property referenceNumber() As String
            Get
                Return Me.referenceNumberField
            End Get
            Set
                Me.referenceNumberField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class JoinIPCConferenceResponse
        
        ''' <summary>
        ''' Each response with an OK property carries a single OK element. When that element is
        ''' absent from the reply, the property reads as Nothing, so test it before using it.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class DirectCallRequest
        
        ''' <summary>
        ''' This holds the value of whichever choice element was chosen. The text is the same type
        ''' for both choices, so the string by itself does not show which one it is.
        ''' </summary>
        Private itemField As String
        
        Private itemElementNameField As ItemChoiceType2
        
        ''' <summary>
        ''' Item is written under one of two element names, entityID or invite. The
        ''' XmlChoiceIdentifier tells the serializer to take the name from ItemElementName, so both
        ''' properties must be set together. Setting Item alone sends it under whatever name
        ''' ItemElementName still holds. Only one of the two elements can be in the message, never
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("entityID", GetType(String)),  _
         System.Xml.Serialization.XmlElementAttribute("invite", GetType(String)),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemElementName is not written as an element of its own. It only selects the element
        ''' name for Item. When a response or request is read back, the serializer sets it to the
        ''' name that actually arrived. Callers should check it before reading Item as an entity ID
        ''' or as an invite.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType2
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class DirectCallResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class GetParticipantsRequest
        
        Private conferenceIDField As String
        
        Private filterField As Filter
        
        Private moderatorPINField As String
        
        ''' <summary>
        ''' There is no IsNullable here, so a Nothing conferenceID leaves the element out of the
        ''' message entirely.
        ''' </summary>
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type, which VB allows. The element is named
        ''' Filter. When the value is Nothing, the element is not written.
        ''' </summary>
        Public Property Filter() As Filter
            Get
                Return Me.filterField
            End Get
            Set
                Me.filterField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable, a missing moderator PIN is sent as a nil moderatorPIN element rather
        ''' than left out. The same holds for every moderatorPIN property in these requests.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class GetParticipantsResponse
        
        ''' <summary>
        ''' Response to a participant query. Several members are optional and use the Specified
        ''' flags below. Read each flag before trusting its value.
        ''' </summary>
        Private totalField As Integer
        
        Private recorderIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' This is the backing flag for recorderIDSpecified. Keep it paired with recorderIDField,
        ''' because the serializer finds the pair by name.
        ''' </summary>
        Private recorderIDFieldSpecified As Boolean
        
        Private recorderNameField As String
        
        Private pausedField As System.Nullable(Of Boolean)
        
        Private pausedFieldSpecified As Boolean
        
        Private webcastField As System.Nullable(Of Boolean)
        
        Private webcastFieldSpecified As Boolean
        
        Private entityField() As Entity
        
        ''' <summary>
        ''' total is its own element and is not computed from the Entity array here. Do not assume
        ''' it equals Entity.Length. If the element is absent, it reads as 0.
        ''' </summary>
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable together with a Nullable(Of Integer) lets the element arrive as xsi:nil. A
        ''' nil value and a missing element both read as Nothing here. The matching
        ''' recorderIDSpecified property is the only way to tell them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recorderID() As System.Nullable(Of Integer)
            Get
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the serializer's xxxSpecified convention. When it is False, the recorderID
        ''' element is left out on writing. On reading, it becomes True only if the element was
        ''' present. recorderID is Nothing both when the element is missing and when it is nil, so
        ''' check this flag to tell those cases apart.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recorderIDSpecified() As Boolean
            Get
                Return Me.recorderIDFieldSpecified
            End Get
            Set
                Me.recorderIDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recorderName() As String
            Get
                Return Me.recorderNameField
            End Get
            Set
                Me.recorderNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' paused has three states, True, False or Nothing. Nothing covers both a nil element and a
        ''' missing one. Do not treat Nothing as False without checking pausedSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paused() As System.Nullable(Of Boolean)
            Get
                Return Me.pausedField
            End Get
            Set
                Me.pausedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Specified pattern as recorderIDSpecified. If it is False, paused is neither written
        ''' nor trusted on reading, whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pausedSpecified() As Boolean
            Get
                Return Me.pausedFieldSpecified
            End Get
            Set
                Me.pausedFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here webcast is a nullable, optional response value. In StartRecordingRequest the same
        ''' name is a plain Boolean that is always sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property webcast() As System.Nullable(Of Boolean)
            Get
                Return Me.webcastField
            End Get
            Set
                Me.webcastField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the Specified flag for webcast, and it works the same way as pausedSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property webcastSpecified() As Boolean
            Get
                Return Me.webcastFieldSpecified
            End Get
            Set
                Me.webcastFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Entity elements repeat directly inside the response, with no wrapping element. When
        ''' none arrive, this array may be Nothing rather than empty, so check for Nothing before
        ''' looping.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LeaveConferenceRequest
        
        ''' <summary>
        ''' Leave, mute, unmute, start-video and stop-video requests share this layout:
        ''' conferenceID, participantID and a nillable moderatorPIN. Each class still maps its own
        ''' elements, so a change to one does not carry over to the others.
        ''' </summary>
        Private conferenceIDField As String
        
        Private participantIDField As String
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LeaveConferenceResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MuteAudioRequest
        
        Private conferenceIDField As String
        
        Private participantIDField As String
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MuteAudioResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UnmuteAudioRequest
        
        Private conferenceIDField As String
        
        Private participantIDField As String
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UnmuteAudioResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StartVideoRequest
        
        Private conferenceIDField As String
        
        Private participantIDField As String
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StartVideoResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StopVideoRequest
        
        Private conferenceIDField As String
        
        Private participantIDField As String
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StopVideoResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MyAccountRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MyAccountResponse
        
        ''' <summary>
        ''' This is the caller's own account, returned as a single Entity. It is Nothing if the
        ''' element is missing.
        ''' </summary>
        Private entityField As Entity
        
        Public Property Entity() As Entity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class CreateRoomURLRequest
        
        ''' <summary>
        ''' Create and remove for room URLs and room PINs all identify the room by roomID only. A
        ''' Nothing roomID leaves the element out instead of sending it as nil.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class CreateRoomURLResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RemoveRoomURLRequest
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RemoveRoomURLResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class CreateRoomPINRequest
        
        Private roomIDField As String
        
        Private pINField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This element is not nullable. A Nothing PIN leaves out the PIN element, whereas the
        ''' nullable PIN in JoinIPCConferenceRequest would be sent as nil.
        ''' </summary>
        Public Property PIN() As String
            Get
                Return Me.pINField
            End Get
            Set
                Me.pINField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class CreateRoomPINResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RemoveRoomPINRequest
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class RemoveRoomPINResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class CreateRoomRequest
        
        ''' <summary>
        ''' Request to create a room from a name and an extension. Either is left out of the message
        ''' when Nothing. The reply returns the new room as an Entity.
        ''' </summary>
        Private nameField As String
        
        Private extensionField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the identifier and do not become part of the element name. It
        ''' is written as extension.
        ''' </summary>
        Public Property [extension]() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class CreateRoomResponse
        
        ''' <summary>
        ''' This is Nothing when the reply holds no Entity element. Check it before reading the new
        ''' room's details.
        ''' </summary>
        Private entityField As Entity
        
        Public Property Entity() As Entity
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class DeleteRoomRequest
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class DeleteRoomResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UpdatePasswordRequest
        
        ''' <summary>
        ''' The password travels as element text in the message body. Anything that logs or dumps
        ''' request objects will include it.
        ''' </summary>
        Private passwordField As String
        
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UpdatePasswordResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UpdateLanguageRequest
        
        ''' <summary>
        ''' The property has the same name as its type, Language. The element is written under that
        ''' name.
        ''' </summary>
        Private languageField As Language
        
        Public Property Language() As Language
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UpdateLanguageResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LockRoomRequest
        
        ''' <summary>
        ''' Lock and unlock share this shape: a room ID plus an optional moderator PIN, which is
        ''' sent as nil when Nothing.
        ''' </summary>
        Private roomIDField As String
        
        Private moderatorPINField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class LockRoomResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UnlockRoomRequest
        
        ''' <summary>
        ''' This has the same layout as LockRoomRequest. Keep the two in step, because each class
        ''' maps its own element independently.
        ''' </summary>
        Private roomIDField As String
        
        Private moderatorPINField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UnlockRoomResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class SetMemberModeRequest
        
        ''' <summary>
        ''' The property and element share the name MemberMode with their type. This request carries
        ''' nothing else.
        ''' </summary>
        Private memberModeField As MemberMode
        
        Public Property MemberMode() As MemberMode
            Get
                Return Me.memberModeField
            End Get
            Set
                Me.memberModeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class SetMemberModeResponse
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class GetRecordingProfilesRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class GetRecordingProfilesResponse
        
        Private totalField As Integer
        
        Private recorderField() As Recorder
        
        ''' <summary>
        ''' Like GetParticipantsResponse.total, this count comes from its own element. It can differ
        ''' from recorder.Length, which also counts nil entries.
        ''' </summary>
        Public Property total() As Integer
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The recorder elements repeat without a wrapper, and IsNullable lets single items be nil.
        ''' Expect Nothing entries inside the array as well as a Nothing array when no recorder
        ''' elements arrive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("recorder", IsNullable:=true)>  _
        Public Property recorder() As Recorder()
            Get
                Return Me.recorderField
            End Get
            Set
                Me.recorderField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StartRecordingRequest
        
        ''' <summary>
        ''' Request to start recording a conference. conferenceID and recorderPrefix are left out of
        ''' the message when Nothing. moderatorPIN is sent as nil instead, and webcast is always
        ''' present.
        ''' </summary>
        Private conferenceIDField As String
        
        Private recorderPrefixField As String
        
        Private webcastField As Boolean
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' recorderPrefix is a plain string with no IsNullable, so Nothing omits the element.
        ''' </summary>
        Public Property recorderPrefix() As String
            Get
                Return Me.recorderPrefixField
            End Get
            Set
                Me.recorderPrefixField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a plain Boolean with no Specified companion, so the element is always sent.
        ''' Leaving it unset sends False, not an omitted value.
        ''' </summary>
        Public Property webcast() As Boolean
            Get
                Return Me.webcastField
            End Get
            Set
                Me.webcastField = value
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StartRecordingResponse
        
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
    
End Namespace
