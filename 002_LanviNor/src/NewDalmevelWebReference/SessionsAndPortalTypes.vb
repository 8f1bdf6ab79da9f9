' Plain data classes that the .NET XmlSerializer maps to and from SOAP message bodies for a web
' service covering session counts, conference-wide disconnect and mute commands, one-time access
' links, room access options, a portal prefix, login and welcome banners, and the user account
' type. Most operations pair a Request class, whose properties the caller fills before the call,
' with a Response class that the serializer fills from the reply. The classes hold no logic and
' share no state. Each property's name becomes its XML element name, and its attributes decide
' whether Nothing is left out or sent as nil.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace NewDalmevelWebReference
    
    ''' <summary>
    ''' Every class in this namespace carries this same attribute block. Serializable allows
    ''' field-based runtime serialization. DebuggerStepThrough makes the debugger step over these
    ''' accessors. DesignerCategory("code") opens the file as code, not in a designer. XmlType with
    ''' AnonymousType:=True maps the class to an inline, unnamed schema type inside its element,
    ''' qualified by the given namespace. If the namespace changes, replies no longer match on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetActiveSessionsResponse
        
        ''' <summary>
        ''' This is an Integer with no Specified companion, so it starts at 0 and is always written.
        ''' A reply that leaves out count and a reply that sends 0 both read back as 0.
        ''' </summary>
        Private countField As Integer
        
        ''' <summary>
        ''' XML names are case-sensitive, so the property name has to stay exactly "count". Renaming
        ''' it would make the serializer silently skip the element on read.
        ''' </summary>
        Public Property count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply carries only an OK element. The serializer fills the OK property from it, and
    ''' callers read that property to learn the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LogoutAllOtherSessionsResponse
        
        Private okField As OK
        
        ''' <summary>
        ''' The property shares its name with its type. The element name on the wire is "OK", taken
        ''' from the property name, so renaming the property breaks reading the reply.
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
    ''' Asks for a whole conference to be disconnected, identified by conferenceID. A moderatorPIN
    ''' may travel with it and may be sent as an explicit nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class disconnectConferenceAllRequest
        
        ''' <summary>
        ''' conferenceID has no IsNullable setting, so when the value is Nothing the element is left
        ''' out entirely rather than sent as nil.
        ''' </summary>
        Private conferenceIDField As String
        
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
        ''' IsNullable:=True makes a Nothing PIN go out as an empty element marked xsi:nil="true"
        ''' instead of being dropped. On read, a nil element comes back as Nothing.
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
    ''' Same shape as the other conference-wide replies: one OK element holds the result of the
    ''' disconnect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class disconnectConferenceAllResponse
        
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
    ''' Holds a conference-wide server-side audio mute command. Unlike the client variant, it
    ''' carries a muteState flag that chooses the target state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteAudioServerAllRequest
        
        ''' <summary>
        ''' The serializer writes elements in the order the members are declared. If the order of
        ''' conferenceID, muteState and moderatorPIN changes, a receiver that checks sequence order
        ''' may reject the message.
        ''' </summary>
        Private conferenceIDField As String
        
        ''' <summary>
        ''' A Boolean has no Specified companion, so it is always written. A request whose muteState
        ''' is never set sends false.
        ''' </summary>
        Private muteStateField As Boolean
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property muteState() As Boolean
            Get
                Return Me.muteStateField
            End Get
            Set
                Me.muteStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A PIN left as Nothing is sent as an explicit nil element rather than being omitted.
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
    ''' Reply to the server-side audio mute. The single OK element reports the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteAudioServerAllResponse
        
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
    ''' The client-side audio variant has no muteState member. Only the conference and the optional
    ''' PIN are sent, so the request carries no target state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteAudioClientAllRequest
        
        Private conferenceIDField As String
        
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
        ''' Nothing is written as xsi:nil, just as in the other requests that carry a PIN.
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
    ''' Reply to the client-side audio request, with the same single OK element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteAudioClientAllResponse
        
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
    ''' The video counterpart of the server audio request: the same three members in the same order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteVideoServerAllRequest
        
        Private conferenceIDField As String
        
        ''' <summary>
        ''' This flag is always serialized, and it defaults to false when left unset.
        ''' </summary>
        Private muteStateField As Boolean
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property muteState() As Boolean
            Get
                Return Me.muteStateField
            End Get
            Set
                Me.muteStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is sent as nil, not left out.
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
    ''' Reply to the server-side video mute, holding one OK element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteVideoServerAllResponse
        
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
    ''' The client-side video request has no muteState, matching the audio client request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteVideoClientAllRequest
        
        Private conferenceIDField As String
        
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
        ''' Nothing is sent as an xsi:nil element.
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
    ''' Reply to the client-side video request, holding one OK element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class muteVideoClientAllResponse
        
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
    ''' The reply holds a single url element. Callers read the url property after the call returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class OnetimeAccessResponse
        
        Private urlField As String
        
        ''' <summary>
        ''' The value stays a plain String. DataType "anyURI" only marks the element as xs:anyURI
        ''' for the serializer, so code that needs a Uri object must parse the string itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Names the room whose access options are requested. If roomID is Nothing, the element is left
    ''' out, not sent as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RoomAccessOptionsRequest
        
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
    ''' A pair of an access option name and its text value. Both travel as child elements in
    ''' declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RoomAccessOption
        
        Private accessOptionField As AccessOptionName
        
        Private valueField As String
        
        Public Property accessOption() As AccessOptionName
            Get
                Return Me.accessOptionField
            End Get
            Set
                Me.accessOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inside this setter, the bare name value refers to the implicit setter parameter, not to
        ''' this property. The assignment therefore stores the incoming value and does not call the
        ''' property again.
        ''' </summary>
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The reply carries only the portalPrefix string, passed through as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class PortalPrefixResponse
        
        Private portalPrefixField As String
        
        Public Property portalPrefix() As String
            Get
                Return Me.portalPrefixField
            End Get
            Set
                Me.portalPrefixField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The class has no members, so it serializes to an empty element. The operation takes no input
    ''' beyond the call itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class getLoginAndWelcomeBannerRequest
    End Class
    
    ''' <summary>
    ''' Combines a nullable login banner string with a nested WelcomeBannerContent object. Either
    ''' part can be absent or nil in a reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class getLoginAndWelcomeBannerResponse
        
        Private loginBannerTextField As String
        
        ''' <summary>
        ''' The field's type, the property and the element all share the name WelcomeBannerContent.
        ''' </summary>
        Private welcomeBannerContentField As WelcomeBannerContent
        
        ''' <summary>
        ''' A Nothing login banner is sent as xsi:nil, and a nil element in a reply reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property loginBannerText() As String
            Get
                Return Me.loginBannerTextField
            End Get
            Set
                Me.loginBannerTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property has no IsNullable setting. A Nothing value leaves the element out, and a
        ''' reply without it leaves the property as Nothing, so callers must check before reading
        ''' nested members.
        ''' </summary>
        Public Property WelcomeBannerContent() As WelcomeBannerContent
            Get
                Return Me.welcomeBannerContentField
            End Get
            Set
                Me.welcomeBannerContentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the welcome text, a list of login attempts, and an optional password expiry date
    ''' whose presence is tracked by a separate Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class WelcomeBannerContent
        
        Private welcomeBannerTextField As String
        
        ''' <summary>
        ''' The array is written as flat LoginAttempt elements. Both Nothing and an empty array
        ''' produce no LoginAttempt elements.
        ''' </summary>
        Private loginAttemptField() As LoginAttempt
        
        ''' <summary>
        ''' Date is a value type, so the field starts at Date.MinValue. Its Specified companion
        ''' decides whether that value is ever written.
        ''' </summary>
        Private welcomeBannerPasswordExpiryDateField As Date
        
        ''' <summary>
        ''' The serializer recognizes a member named after a property plus "Specified". When it is
        ''' False, the date element is not written. When a reply contains the date element, the
        ''' serializer sets it to True.
        ''' </summary>
        Private welcomeBannerPasswordExpiryDateFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property welcomeBannerText() As String
            Get
                Return Me.welcomeBannerTextField
            End Get
            Set
                Me.welcomeBannerTextField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Naming the element on an array property removes the wrapper element. For example, three
        ''' entries become three sibling LoginAttempt elements directly inside WelcomeBannerContent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("LoginAttempt")>  _
        Public Property LoginAttempt() As LoginAttempt()
            Get
                Return Me.loginAttemptField
            End Get
            Set
                Me.loginAttemptField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property does not change the Specified flag. A caller that assigns a date
        ''' but leaves welcomeBannerPasswordExpiryDateSpecified False still sends no date element.
        ''' </summary>
        Public Property welcomeBannerPasswordExpiryDate() As Date
            Get
                Return Me.welcomeBannerPasswordExpiryDateField
            End Get
            Set
                Me.welcomeBannerPasswordExpiryDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. It only controls whether the date
        ''' element is written and records whether one was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property welcomeBannerPasswordExpiryDateSpecified() As Boolean
            Get
                Return Me.welcomeBannerPasswordExpiryDateFieldSpecified
            End Get
            Set
                Me.welcomeBannerPasswordExpiryDateFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One login attempt: a result string, a nullable source address, and a timestamp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class LoginAttempt
        
        ''' <summary>
        ''' The result is kept as free text and is not checked against any fixed set of values.
        ''' </summary>
        Private resultField As String
        
        Private sourceIPAddressField As String
        
        ''' <summary>
        ''' attemptTime has no Specified companion, so it is always written. A LoginAttempt built
        ''' without a time sends Date.MinValue.
        ''' </summary>
        Private attemptTimeField As Date
        
        Public Property result() As String
            Get
                Return Me.resultField
            End Get
            Set
                Me.resultField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing address is sent as xsi:nil rather than being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sourceIPAddress() As String
            Get
                Return Me.sourceIPAddressField
            End Get
            Set
                Me.sourceIPAddressField = value
            End Set
        End Property
        
        Public Property attemptTime() As Date
            Get
                Return Me.attemptTimeField
            End Get
            Set
                Me.attemptTimeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The class has no members, so the request body is just an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class getUserAccountTypeRequest
    End Class
    
    ''' <summary>
    ''' The reply holds only the account type string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class getUserAccountTypeResponse
        
        Private userAccountTypeField As String
        
        ''' <summary>
        ''' The element name comes from the property, so it is "UserAccountType" with a capital U,
        ''' even though the field name starts lower-case. Changing that capital letter breaks
        ''' reading the reply.
        ''' </summary>
        Public Property UserAccountType() As String
            Get
                Return Me.userAccountTypeField
            End Get
            Set
                Me.userAccountTypeField = value
            End Set
        End Property
    End Class
    
End Namespace
