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
        
        ''' <summary>
        ''' No XmlElement attribute renames this property, so the serializer looks for an element
        ''' named exactly Entity. If the property is renamed, the reply's element is no longer
        ''' matched and the property stays Nothing.
        ''' </summary>
        Public Property Entity() As Entity
            Get
                ' Returns the stored reference itself rather than a copy, so changes a caller
                ' makes to the returned Entity are seen by every later read of this property.
                Return Me.entityField
            End Get
            Set
                ' The serializer fills this property through the setter while reading a reply. A
                ' get-only version would be skipped by the serializer, and the Entity element
                ' would never be read.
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
        
        ''' <summary>
        ''' Because there is no XmlElement attribute, the serializer treats an empty string
        ''' differently from Nothing. An empty string is written as an empty roomID element, while
        ''' Nothing leaves the element out, so the two reach the service differently.
        ''' </summary>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                ' The value is stored exactly as given, with no trimming, format check or length
                ' check. Any rule about valid room IDs is applied only by the service.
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
        
        ''' <summary>
        ''' Under the Serializable attribute, binary serialization records private fields by their
        ''' names. The XML message uses only the public property below, so renaming this field
        ''' leaves the XML unchanged.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' The element matched is named OK, with that exact case, because XML names are case
        ''' sensitive and the property name is used as it stands.
        ''' </summary>
        Public Property OK() As OK
            Get
                ' This is Nothing after deserialization if the reply carried no OK element. Test
                ' it before use.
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
        
        ''' <summary>
        ''' This has the same shape as CreateRoomURLRequest.roomID. Each request class maps its own
        ''' element, so a change made here does not carry over to the other room requests.
        ''' </summary>
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                ' This is a plain assignment. Setting the property twice keeps only the last
                ' value, and nothing is sent until the request is serialized.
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
        
        ''' <summary>
        ''' The property must stay read-write so the serializer can set it when it reads the reply.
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
    Partial Public Class CreateRoomPINRequest
        
        ''' <summary>
        ''' The room ID and the PIN are serialized as two separate elements, in the order their
        ''' properties are declared below.
        ''' </summary>
        Private roomIDField As String
        
        ''' <summary>
        ''' The PIN is held as a String, so leading zeros survive exactly as typed. It is written as
        ''' element text with no check on length or characters.
        ''' </summary>
        Private pINField As String
        
        Public Property roomID() As String
            Get
                ' Returns the stored string unchanged. A Nothing value here means no roomID
                ' element is written.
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
                ' Returns the stored PIN unchanged. Nothing is never replaced by a default value.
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
        
        ''' <summary>
        ''' Binary serialization stores this field by its name. The XML reply fills it only through
        ''' the OK property.
        ''' </summary>
        Private okField As OK
        
        Public Property OK() As OK
            Get
                ' This is Nothing when the reply held no OK element.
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
        
        ''' <summary>
        ''' Only the room ID goes out. A PIN set earlier on a CreateRoomPINRequest has no bearing on
        ''' this request.
        ''' </summary>
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                ' The value is stored with no validation. An empty string still produces an empty
                ' roomID element.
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
        
        ''' <summary>
        ''' Like the other response classes here, this exposes the reply only through a read-write
        ''' property named after its element.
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
    Partial Public Class CreateRoomRequest
        
        ''' <summary>
        ''' Request to create a room from a name and an extension. Either is left out of the message
        ''' when Nothing. The reply returns the new room as an Entity.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' The extension is kept as text, so values with leading zeros or non-digit characters pass
        ''' through unchanged.
        ''' </summary>
        Private extensionField As String
        
        ''' <summary>
        ''' The serializer writes this as a lowercase name element, because the property name is
        ''' used as the element name without change.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                ' The name is stored as given. Nothing omits the element, but an empty string
                ' sends an empty name element.
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the identifier and do not become part of the element name. It
        ''' is written as extension.
        ''' </summary>
        Public Property [extension]() As String
            Get
                ' The getter and setter touch only extensionField. The escaping brackets around
                ' the property name have no effect on them.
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
        
        ''' <summary>
        ''' The element name Entity comes from the property name. Renaming the property would break
        ''' the match with the reply.
        ''' </summary>
        Public Property Entity() As Entity
            Get
                Return Me.entityField
            End Get
            Set
                ' The serializer calls this setter while reading, so the setter must stay public.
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
        
        ''' <summary>
        ''' The room ID is the only data in this request. If it is Nothing, the element is left out
        ''' and the request carries no room ID at all.
        ''' </summary>
        Private roomIDField As String
        
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                ' The value is stored as given and not checked here.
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
        
        ''' <summary>
        ''' The element name OK comes from the property name and is matched case sensitively.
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
    Partial Public Class UpdatePasswordRequest
        
        ''' <summary>
        ''' The password travels as element text in the message body. Anything that logs or dumps
        ''' request objects will include it.
        ''' </summary>
        Private passwordField As String
        
        ''' <summary>
        ''' This is written as a lowercase password element. A Nothing value leaves the element out,
        ''' so the request then carries no password.
        ''' </summary>
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                ' The value is stored with no length check or content check. Any password rules
                ' are applied only by the service.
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
        
        ''' <summary>
        ''' The property is read-write because the serializer fills it through the setter.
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
    Partial Public Class UpdateLanguageRequest
        
        ''' <summary>
        ''' The property has the same name as its type, Language. The element is written under that
        ''' name.
        ''' </summary>
        Private languageField As Language
        
        ''' <summary>
        ''' No XmlElement attribute changes the name, so whatever the serializer writes for the
        ''' Language type goes into an element named Language.
        ''' </summary>
        Public Property Language() As Language
            Get
                Return Me.languageField
            End Get
            Set
                ' The value is stored with no conversion. The serializer reads it back through the
                ' getter when the request is written.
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
        
        ''' <summary>
        ''' This is Nothing if the reply had no OK element.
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
    Partial Public Class LockRoomRequest
        
        ''' <summary>
        ''' Lock and unlock share this shape: a room ID plus an optional moderator PIN, which is
        ''' sent as nil when Nothing.
        ''' </summary>
        Private roomIDField As String
        
        ''' <summary>
        ''' An empty string is not the same as Nothing here. It is written as an empty moderatorPIN
        ''' element, not as a nil one.
        ''' </summary>
        Private moderatorPINField As String
        
        ''' <summary>
        ''' Unlike moderatorPIN, this property has no IsNullable attribute, so a Nothing room ID is
        ''' left out rather than sent as nil.
        ''' </summary>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes the serializer write a Nothing value as an element marked
        ''' xsi:nil="true". Without the attribute, the element would be left out instead, which
        ''' changes the message the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                Return Me.moderatorPINField
            End Get
            Set
                ' The value is stored as given, and the PIN is not checked here.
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
        
        ''' <summary>
        ''' The reply is read into this property by element name, so its name must stay OK.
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
    Partial Public Class UnlockRoomRequest
        
        ''' <summary>
        ''' This has the same layout as LockRoomRequest. Keep the two in step, because each class
        ''' maps its own element independently.
        ''' </summary>
        Private roomIDField As String
        
        Private moderatorPINField As String
        
        ''' <summary>
        ''' A Nothing room ID is left out of the message, as in LockRoomRequest.
        ''' </summary>
        Public Property roomID() As String
            Get
                Return Me.roomIDField
            End Get
            Set
                Me.roomIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This attribute must match the one on LockRoomRequest.moderatorPIN. Without it, a Nothing
        ''' PIN would be omitted here but sent as nil for a lock request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moderatorPIN() As String
            Get
                Return Me.moderatorPINField
            End Get
            Set
                ' The value is stored unchanged.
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
        
        ''' <summary>
        ''' This is Nothing when the reply had no OK element.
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
    Partial Public Class SetMemberModeRequest
        
        ''' <summary>
        ''' The property and element share the name MemberMode with their type. This request carries
        ''' nothing else.
        ''' </summary>
        Private memberModeField As MemberMode
        
        ''' <summary>
        ''' The getter and setter pass the stored value through unchanged. Its serialized form
        ''' depends entirely on the MemberMode type.
        ''' </summary>
        Public Property MemberMode() As MemberMode
            Get
                Return Me.memberModeField
            End Get
            Set
                ' The serializer calls this setter when it reads the request back.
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
        
        ''' <summary>
        ''' As in every response class here, test this for Nothing before use. A reply with no OK
        ''' element leaves it unset.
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
