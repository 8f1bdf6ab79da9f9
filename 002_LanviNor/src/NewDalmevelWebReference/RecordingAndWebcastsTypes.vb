' Defines the XML message bodies exchanged with the portal web service for recording control, the
' portal version, and webcast URL and PIN handling, as request and response class pairs.
' XmlSerializer maps each public property to a child element with the property's exact name, in
' the namespace set on the class, and reads and writes the private field behind it. AnonymousType
' marks each class as a schema type defined inline in its element's declaration, with no type name
' of its own. The classes hold no logic and share no state. Each one is filled, serialized and
' read on its own.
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
    Partial Public Class GetRecordingProfilesRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Partial Public Class GetRecordingProfilesResponse
        
        ''' <summary>
        ''' Filled from the reply's total element. As an Integer it stays 0 when the reply has no
        ''' such element. Nothing here ties it to the number of entries in recorderField.
        ''' </summary>
        Private totalField As Integer
        
        ''' <summary>
        ''' Starts as Nothing. The serializer fills it through the recorder setter when it reads a
        ''' reply.
        ''' </summary>
        Private recorderField() As Recorder
        
        ''' <summary>
        ''' The property name is the element name, case included. Renaming any property in this file
        ''' changes the XML it reads and writes, so the new name would no longer match the service's
        ''' elements.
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
        ''' Because this is named "recorder" and has no XmlArray wrapper, each entry is its own
        ''' recorder element placed directly in the reply. For example, three recorders arrive as
        ''' three sibling recorder elements and become a three-item array. IsNullable lets a Nothing
        ''' entry travel as an element marked xsi:nil instead of being dropped.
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
        ''' Its property has no IsNullable, so a Nothing conference ID is left out of the request
        ''' entirely. A Nothing moderatorPIN is handled differently.
        ''' </summary>
        Private conferenceIDField As String
        
        Private recorderPrefixField As String
        
        ''' <summary>
        ''' A Boolean with no Specified companion is always written. A request that never sets it
        ''' therefore sends false rather than leaving the element out.
        ''' </summary>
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
        
        Public Property recorderPrefix() As String
            Get
                Return Me.recorderPrefixField
            End Get
            Set
                Me.recorderPrefixField = value
            End Set
        End Property
        
        Public Property webcast() As Boolean
            Get
                Return Me.webcastField
            End Get
            Set
                Me.webcastField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable, a Nothing PIN goes out as an empty element marked xsi:nil="true"
        ''' instead of being omitted, so the element appears in every request. An empty string goes
        ''' out as an empty element without the nil mark.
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
    Partial Public Class StartRecordingResponse
        
        ''' <summary>
        ''' Set by the serializer from the reply's OK element. It stays Nothing when the reply has
        ''' none, so check it before reading anything from it.
        ''' </summary>
        Private okField As OK
        
        ''' <summary>
        ''' The element name comes from this property, so it is written and matched as OK, in upper
        ''' case.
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
    ''' The first four classes above are Partial and this one and all later ones are not, so members
    ''' can be added to them from another file only after that keyword is added. DebuggerStepThrough
    ''' makes the debugger step over these accessors rather than into them. DesignerCategory("code")
    ''' opens the file as code instead of in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetPortalVersionRequest
        
    End Class
    
    ''' <summary>
    ''' The version arrives as a plain string. A reply without portalVersion leaves it Nothing, so
    ''' code that compares or parses it must allow for that.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetPortalVersionResponse
        
        Private portalVersionField As String
        
        Public Property portalVersion() As String
            Get
                Return Me.portalVersionField
            End Get
            Set
                Me.portalVersionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The Pause, Resume and Stop requests share this shape: a conference by string ID, a recorder
    ''' within it by number, and the moderator PIN. The Start request instead names a recorder
    ''' prefix and a webcast flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class PauseRecordingRequest
        
        Private conferenceIDField As String
        
        ''' <summary>
        ''' An Integer, so it is always serialized. A request built without setting it sends 0.
        ''' </summary>
        Private recorderIDField As Integer
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property recorderID() As Integer
            Get
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in StartRecordingRequest, a Nothing PIN is sent as a nil element rather than being
        ''' left out.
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
    ''' This reply holds only an OK element and no other result data. The other Create, Remove
    ''' and recording replies in this file have the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class PauseRecordingResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply lacks an OK element.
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
    
    ''' <summary>
    ''' Same three members and the same rules as PauseRecordingRequest: the conference ID is omitted
    ''' when Nothing, the recorder number is always sent, and the PIN is sent as nil when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class ResumeRecordingRequest
        
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Sent even when unset, as 0.
        ''' </summary>
        Private recorderIDField As Integer
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property recorderID() As Integer
            Get
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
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
    Public Class ResumeRecordingResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply has no OK element.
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
    
    ''' <summary>
    ''' Same members and rules as the Pause and Resume requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class StopRecordingRequest
        
        Private conferenceIDField As String
        
        ''' <summary>
        ''' Always serialized, so an unset value is sent as 0.
        ''' </summary>
        Private recorderIDField As Integer
        
        Private moderatorPINField As String
        
        Public Property conferenceID() As String
            Get
                Return Me.conferenceIDField
            End Get
            Set
                Me.conferenceIDField = value
            End Set
        End Property
        
        Public Property recorderID() As Integer
            Get
                Return Me.recorderIDField
            End Get
            Set
                Me.recorderIDField = value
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
    Public Class StopRecordingResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply has no OK element.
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
    
    ''' <summary>
    ''' The webcast requests from here on address a room by its string roomID rather than by a
    ''' conference and recorder. Without IsNullable, a Nothing roomID is omitted from the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateWebcastURLRequest
        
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
    ''' Has no URL property of its own. GetWebcastURLResponse is the shape in this file that carries
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateWebcastURLResponse
        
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
    ''' Sends the room and the PIN as two plain string elements. Neither has IsNullable, so either
    ''' one is left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateWebcastPINRequest
        
        Private roomIDField As String
        
        ''' <summary>
        ''' The field is spelled with a lower-case p, but the element name comes from the PIN
        ''' property, so it is written as PIN.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class CreateWebcastPINResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply has no OK element.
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
    
    ''' <summary>
    ''' Takes only the room, like CreateWebcastURLRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveWebcastURLRequest
        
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
    Public Class RemoveWebcastURLResponse
        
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
    ''' Takes only the room and no PIN value, unlike CreateWebcastPINRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class RemoveWebcastPINRequest
        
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
    Public Class RemoveWebcastPINResponse
        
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
    ''' Takes only the room. The answer comes back in GetWebcastURLResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetWebcastURLRequest
        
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
    ''' Unlike the other webcast replies, this one carries data: the URL, and whether the room has a
    ''' PIN, with a flag telling whether that second answer was sent at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Class GetWebcastURLResponse
        
        ''' <summary>
        ''' Note the capital C in webCastURL and hasWebCastPIN here, against webcast in
        ''' StartRecordingRequest. Each name matches its own element exactly.
        ''' </summary>
        Private webCastURLField As String
        
        Private hasWebCastPINField As Boolean
        
        Private hasWebCastPINFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nil element and a missing element both leave this Nothing, so a room without a URL
        ''' reads as Nothing and not as an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property webCastURL() As String
            Get
                Return Me.webCastURLField
            End Get
            Set
                Me.webCastURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Meaningful only when hasWebCastPINSpecified is True. A reply without the element leaves
        ''' this False, which looks the same as an explicit false.
        ''' </summary>
        Public Property hasWebCastPIN() As Boolean
            Get
                Return Me.hasWebCastPINField
            End Get
            Set
                Me.hasWebCastPINField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs a member named X with one named XSpecified. When reading, it sets
        ''' this to True if hasWebCastPIN was present. When writing, it emits hasWebCastPIN only
        ''' while this is True. XmlIgnore keeps the flag itself out of the XML. For example, a
        ''' hasWebCastPIN element holding false gives False and True, while no element at all gives
        ''' False and False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hasWebCastPINSpecified() As Boolean
            Get
                Return Me.hasWebCastPINFieldSpecified
            End Get
            Set
                Me.hasWebCastPINFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
