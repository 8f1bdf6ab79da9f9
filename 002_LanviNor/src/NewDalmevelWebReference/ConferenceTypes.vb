' Holds the request and response message bodies for a set of conference and call operations, each
' a field-backed property bag that XmlSerializer turns into XML and back. Every type is an
' anonymous schema type in one shared XML namespace, so element names come from property names
' unless an attribute overrides them. Most requests carry a conference ID and a participant or
' entity ID plus a nil-able moderator PIN, and every response wraps a single OK value. Three
' requests send one Item string under either of two element names picked by an ignored selector
' enum. The participants response uses Specified flags so optional values can be left out
' entirely. Option Strict Off allows implicit narrowing conversions and late binding anywhere in
' the file.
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
    ''' Serializable allows runtime serialization of the private fields, and DebuggerStepThrough
    ''' makes the debugger skip over these accessors. AnonymousType marks the XML type as declared
    ''' inline in the schema, so no xsi:type is written. The Namespace argument must match the
    ''' service's messages exactly, or elements will not be matched when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class InviteToConferenceRequest

        ''' <summary>
        ''' With no IsNullable on its property, a Nothing value here makes the serializer leave the
        ''' conferenceID element out rather than write it as nil.
        ''' </summary>
        Private conferenceIDField As String

        ''' <summary>
        ''' Carries the text of whichever of the two choice elements was sent or received; the name
        ''' itself lives in itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Selector paired with itemField; the two must be set together, or the value goes out
        ''' under the wrong element name.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType

        Private moderatorPINField As String

        ''' <summary>
        ''' No XmlElement attribute, so the element name is the property name exactly, including its
        ''' lowercase first letter; renaming the property changes the XML.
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
        ''' XmlChoiceIdentifier makes the serializer read ItemElementName to decide whether this
        ''' value is written as entityID or invite, and on reading it sets ItemElementName from the
        ''' element that actually appeared. ItemChoiceType members are matched to these two names.
        ''' For example, Item "42" with the selector on its entityID member is written as an
        ''' entityID element containing 42. The order of the attributes has no effect.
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
        ''' XmlIgnore keeps the selector from being written as its own element; it only steers how
        ''' Item is named. If it is left unset, its default enum value decides the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable makes a Nothing PIN go out as an empty element marked xsi:nil="true" instead
        ''' of being left out, so the element is always present in the request.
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
    Public Class InviteToConferenceResponse

        ''' <summary>
        ''' Only field of the response; it stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK

        ''' <summary>
        ''' The property shares its type's name, which VB allows; the element is read and written as
        ''' OK.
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CancelOutboundCallRequest

        ''' <summary>
        ''' Plain string element with no IsNullable, so Nothing is omitted on the wire.
        ''' </summary>
        Private conferenceIDField As String

        ''' <summary>
        ''' Here entityID is a fixed element of its own, unlike the invite request where it is one
        ''' side of a choice.
        ''' </summary>
        Private entityIDField As String

        Private moderatorPINField As String

        ''' <summary>
        ''' Element name comes straight from the property name, so the casing of conferenceID
        ''' matters.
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
        ''' Nothing is not written as nil; the element simply disappears from the request.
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
        ''' Same nil rule as the other moderator PINs: Nothing becomes an xsi:nil element, never a
        ''' missing one.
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
    ''' Response body for the cancel call, with the same single-value shape as the other responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CancelOutboundCallResponse

        ''' <summary>
        ''' Stays Nothing after reading if the reply has no OK element.
        ''' </summary>
        Private okField As OK

        ''' <summary>
        ''' Element name OK comes from the property name.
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
    ''' Unlike the other conference requests, this one has no conference ID element of its own; the
    ''' conference is named through the Item choice below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class JoinConferenceRequest

        ''' <summary>
        ''' Holds either a conference ID or an extension, depending on itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Uses ItemChoiceType1, a selector type separate from the invite request's, because its
        ''' members must match this class's element names.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType1

        ''' <summary>
        ''' Backing store for PIN; the element is written as nil when this is Nothing.
        ''' </summary>
        Private pINField As String

        ''' <summary>
        ''' Optional reference number; it follows the same nil rule as PIN.
        ''' </summary>
        Private referenceNumberField As String

        ''' <summary>
        ''' Writes Item as a conferenceID or an extension element, following ItemElementName, and on
        ''' reading records which one arrived. For example, Item "1001" with the extension selector
        ''' becomes an extension element containing 1001.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("conferenceID", GetType(String)),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("extension", GetType(String))>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType1
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is the uppercase PIN from the property name. IsNullable writes Nothing
        ''' as nil.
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
        ''' Nothing is written as an xsi:nil element, so the element is always present in the join
        ''' request.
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

    ''' <summary>
    ''' Response body for a join by conference ID or extension.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class JoinConferenceResponse

        ''' <summary>
        ''' Stays Nothing after reading if the reply has no OK element.
        ''' </summary>
        Private okField As OK

        ''' <summary>
        ''' Same property-equals-type naming as the other responses.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class JoinIPCConferenceRequest
        
        ''' <summary>
        ''' Holds the part of the address before the domain; it is written under the hyphenated
        ''' element name set on its property.
        ''' </summary>
        Private localpartField As String
        
        ''' <summary>
        ''' Written as a plain domain element; Nothing leaves the element out.
        ''' </summary>
        Private domainField As String
        
        ''' <summary>
        ''' Nil-able PIN, as in the other join request.
        ''' </summary>
        Private pINField As String
        
        ''' <summary>
        ''' Nil-able reference number, matching the other join request's shape.
        ''' </summary>
        Private referenceNumberField As String
        
        ''' <summary>
        ''' local-part is not a valid VB identifier, so the attribute maps this property to the
        ''' hyphenated element name; renaming the property leaves the XML unchanged.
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
        ''' No attribute, so the element name is domain exactly.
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
        ''' Nothing goes out as an xsi:nil PIN element instead of no element.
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
        ''' IsNullable makes Nothing produce an explicit nil element.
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
        ''' Stays Nothing if the reply carries no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Element and property are both named OK.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class DirectCallRequest
        
        ''' <summary>
        ''' Holds the entity ID or invite text, with no conference ID or PIN alongside it.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Uses a third selector type, ItemChoiceType2, so this class's choice is separate from the
        ''' invite request's.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType2
        
        ''' <summary>
        ''' Offers the same entityID or invite choice as the invite request. The serializer names
        ''' the element from ItemElementName, and on reading it fills ItemElementName from the
        ''' element found.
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
        ''' Ignored by the serializer as an element, but it must be set in step with Item before the
        ''' request is sent.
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
        
        ''' <summary>
        ''' Stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Property named after its type; the element name is OK.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class GetParticipantsRequest
        
        ''' <summary>
        ''' Plain element; Nothing omits it.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Object-valued element; with no IsNullable, a Nothing filter is left out of the request
        ''' entirely.
        ''' </summary>
        Private filterField As Filter
        
        ''' <summary>
        ''' Nil-able moderator PIN, written as xsi:nil when Nothing.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Element name is taken from the property name as written.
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
        ''' Property and element share the Filter type's name; the serializer writes the filter's
        ''' own members as children of this element.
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
        ''' IsNullable keeps the element present even when no PIN is given.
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
        ''' A value type, so it is always written and reads back as 0 when the element is absent.
        ''' </summary>
        Private totalField As Integer
        
        ''' <summary>
        ''' Nullable so the reply can carry an explicit nil recorder ID; recorderIDFieldSpecified
        ''' decides whether the element appears at all.
        ''' </summary>
        Private recorderIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Companion flag read by the serializer through the recorderIDSpecified property.
        ''' </summary>
        Private recorderIDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string with nil support and no Specified flag.
        ''' </summary>
        Private recorderNameField As String
        
        ''' <summary>
        ''' Three states: True, False, or nil when the element is sent with xsi:nil.
        ''' </summary>
        Private pausedField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Companion flag for paused, read through pausedSpecified.
        ''' </summary>
        Private pausedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same three-state shape as paused.
        ''' </summary>
        Private webcastField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Companion flag for webcast, read through webcastSpecified.
        ''' </summary>
        Private webcastFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the repeated Entity elements; after reading, its length is the number of elements
        ''' received.
        ''' </summary>
        Private entityField() As Entity
        
        ''' <summary>
        ''' Kept as a separate value from the Entity array; nothing here checks that the two agree.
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
        ''' Written only when recorderIDSpecified is True: a value of 5 produces a recorderID
        ''' element containing 5, and Nothing produces an xsi:nil element. If the flag is False, the
        ''' element is omitted whatever the value is.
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
        ''' XmlSerializer links this to recorderID by its Specified suffix. On reading it becomes
        ''' True only when a recorderID element was present, which tells an absent ID apart from a
        ''' nil one.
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
        
        ''' <summary>
        ''' With no Specified flag, this element is always written, as nil when Nothing.
        ''' </summary>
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
        ''' Emitted only when pausedSpecified is True; set that flag when assigning a value, or the
        ''' element is dropped.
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
        ''' Set to True on reading when a paused element arrived, even if that element was nil.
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
        ''' Has the same Specified and nil rules as paused.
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
        ''' Controls whether webcast appears at all; False suppresses even a non-Nothing value.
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
        ''' XmlElement on an array writes each item as its own Entity element directly inside the
        ''' response, with no wrapping list element. A Nothing or empty array writes none.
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
        ''' Plain element; Nothing omits it.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' The participant to remove; Nothing leaves the element out rather than writing nil.
        ''' </summary>
        Private participantIDField As String
        
        ''' <summary>
        ''' Only this field is nil-able in the leave request.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Element named conferenceID exactly.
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
        ''' No attribute, so the wire name is participantID.
        ''' </summary>
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes an xsi:nil element when no PIN is given.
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
    Partial Public Class LeaveConferenceResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Element and property are both named OK.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class MuteAudioRequest
        
        ''' <summary>
        ''' This request has the same three fields as the leave, unmute and video requests and
        ''' differs only by class name.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Identifies the participant to mute; Nothing omits the element.
        ''' </summary>
        Private participantIDField As String
        
        ''' <summary>
        ''' Backing store for the nil-able moderator PIN.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Element name matches the property name exactly.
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
        ''' Plain element with no nil handling.
        ''' </summary>
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable turns a Nothing PIN into an explicit nil element.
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
    Partial Public Class MuteAudioResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Named after its type, as in every response here.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class UnmuteAudioRequest
        
        ''' <summary>
        ''' The mirror of the mute request, with the same three fields.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Nothing leaves the participantID element out.
        ''' </summary>
        Private participantIDField As String
        
        ''' <summary>
        ''' Moderator PIN, written as nil when absent.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Wire name is conferenceID, taken from the property.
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
        ''' Wire name is participantID, with no attribute override.
        ''' </summary>
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always emitted: a value, or xsi:nil when Nothing.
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
    Partial Public Class UnmuteAudioResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Element name OK comes from the property.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StartVideoRequest
        
        ''' <summary>
        ''' The first of the two video requests, each keyed by conference and participant.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Nothing omits this element from the request.
        ''' </summary>
        Private participantIDField As String
        
        ''' <summary>
        ''' Backing store for the nil-able PIN.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Property name doubles as the element name.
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
        ''' Plain element; a Nothing value is dropped from the XML.
        ''' </summary>
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Writes an explicit nil element when no PIN is supplied.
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
    Partial Public Class StartVideoResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Property named after its type; the element is OK.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class StopVideoRequest
        
        ''' <summary>
        ''' Has the same shape as the start-video request; only the class name differs.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Omitted from the XML when Nothing.
        ''' </summary>
        Private participantIDField As String
        
        ''' <summary>
        ''' Nil-able moderator PIN backing field.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Element named conferenceID exactly.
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
        ''' Wire name is participantID, taken from the property.
        ''' </summary>
        Public Property participantID() As String
            Get
                Return Me.participantIDField
            End Get
            Set
                Me.participantIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable keeps the PIN element present as xsi:nil when Nothing.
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
    Partial Public Class StopVideoResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no OK element.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' Last response body, with the same single OK element as the others.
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
    
End Namespace
