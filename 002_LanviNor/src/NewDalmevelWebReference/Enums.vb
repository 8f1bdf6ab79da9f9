Namespace NewDalmevelWebReference

    ''' <summary>The element InviteToConferenceRequest.Item is sent as.</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType
        ''' <summary>
        ''' Each member name is written as the exact, case-sensitive local name of the element that
        ''' carries Item, so renaming a member changes which element is sent or read;
        ''' IncludeInSchema false keeps this helper enum out of any exported schema.
        ''' </summary>
        entityID
        invite
    End Enum
    
    ''' <summary>The element JoinConferenceRequest.Item is sent as.</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType1
        ''' <summary>
        ''' The same rule holds here: conferenceID and extension must match the element names letter
        ''' for letter.
        ''' </summary>
        conferenceID
        extension
    End Enum
    
    ''' <summary>The element the Item of JoinIPCConferenceRequest is sent as.</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType2
        ''' <summary>
        ''' Its members repeat ItemChoiceType, but it is a distinct type, so a change made to one
        ''' does not reach the other.
        ''' </summary>
        entityID
        invite
    End Enum
    
    ''' <summary>
    ''' OK has a single member, so reply text other than "OK" makes XmlSerializer throw while
    ''' reading, and an unset OK field already holds OK.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum OK
        OK
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum MemberStatus
        ''' <summary>
        ''' The wire text of an enum value is its member name; the first member has value 0 and is
        ''' what an unset field holds, so an unset status is Offline.
        ''' </summary>
        Offline
        Online
        Busy
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum MemberMode
        ''' <summary>
        ''' By the same rule an unset mode is Available.
        ''' </summary>
        Available
        Away
        DoNotDisturb
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum Language
        ''' <summary>
        ''' en is the only member, so any other language text in a reply fails to deserialize.
        ''' </summary>
        en
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum EntityType
        ''' <summary>
        ''' Reordering members changes their numbers and the default, but not the XML text.
        ''' </summary>
        Member
        Room
        Legacy
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum sortDir
        ''' <summary>
        ''' Values are sent in upper case exactly as written here.
        ''' </summary>
        ASC
        DESC
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum RoomStatus
        ''' <summary>
        ''' An unset RoomStatus holds Empty.
        ''' </summary>
        Empty
        Occupied
        Full
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum ClientType
        ''' <summary>
        ''' W and M are the complete wire values.
        ''' </summary>
        W
        M
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1015"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://portal.dalmevel.com/user/v1_1")>  _
    Public Enum AccessOptionName
        ''' <summary>
        ''' Guest is value 0 and the default.
        ''' </summary>
        Guest
        Moderator
    End Enum
End Namespace
