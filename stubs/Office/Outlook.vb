' Stand-in for Outlook's interop assembly (Microsoft.Office.Interop.Outlook): the objects the
' add-in uses, as interfaces with their events, for a host to implement.
Namespace Microsoft.Office.Interop.Outlook

    ''' <summary>
    ''' Only four of Outlook's item types are defined, with Outlook's values; olJournalItem and the
    ''' others are absent.
    ''' </summary>
    Public Enum OlItemType
        olMailItem = 0
        olAppointmentItem = 1
        olContactItem = 2
        olTaskItem = 3
    End Enum

    Public Enum OlDefaultFolders
        olFolderInbox = 6
        olFolderCalendar = 9
        olFolderContacts = 10
        olFolderTasks = 13
    End Enum

    ''' <summary>
    ''' Only olSave and olDiscard are defined; Outlook also has olPromptForSave (2).
    ''' </summary>
    Public Enum OlInspectorClose
        olSave = 0
        olDiscard = 1
    End Enum

    ''' <summary>
    ''' Only the first two values are defined; Outlook also has olMeetingReceived (3),
    ''' olMeetingCanceled (5) and olMeetingReceivedAndCanceled (7).
    ''' </summary>
    Public Enum OlMeetingStatus
        olNonMeeting = 0
        olMeeting = 1
    End Enum

    Public Interface Application
        ReadOnly Property ActiveExplorer() As Explorer
        ReadOnly Property Explorers() As Explorers
        ReadOnly Property Inspectors() As Inspectors
        ReadOnly Property Session() As [NameSpace]
        Event Startup()
        Event Quit()
        Event OptionsPagesAdd(ByVal Pages As PropertyPages)
    End Interface

    Public Interface [NameSpace]
        Function GetDefaultFolder(ByVal FolderType As OlDefaultFolders) As MAPIFolder
    End Interface

    Public Interface Explorers
        Inherits IEnumerable
        Event NewExplorer(ByVal Explorer As Explorer)
    End Interface

    Public Interface Explorer
        ReadOnly Property Caption() As String
        ReadOnly Property CurrentFolder() As MAPIFolder
        ReadOnly Property CurrentView() As Object
        ReadOnly Property Selection() As Selection
        Event Activate()
        Event Close()
    End Interface

    Public Interface Selection
        Inherits IEnumerable
        ReadOnly Property Count() As Integer
    End Interface

    Public Interface MAPIFolder
        ReadOnly Property DefaultItemType() As OlItemType
        ReadOnly Property Items() As Items
    End Interface

    Public Interface Items
        Inherits IEnumerable
        Function Add(Optional ByVal Type As Object = Nothing) As Object
    End Interface

    Public Interface CalendarView
        ReadOnly Property SelectedStartTime() As Date
        ReadOnly Property SelectedEndTime() As Date
    End Interface

    Public Interface AppointmentItem
        Property Subject() As String
        Property Start() As Date
        Property [End]() As Date
        Property MeetingStatus() As OlMeetingStatus
        ReadOnly Property Recipients() As Recipients
    End Interface

    Public Interface Recipients
        Inherits IEnumerable
        Function Add(ByVal Name As String) As Object
        Function ResolveAll() As Boolean
    End Interface

    Public Interface ContactItem
        ReadOnly Property FullName() As String
    End Interface

    Public Interface MailItem
        ReadOnly Property Sent() As Boolean
        Function ReplyAll() As MailItem
        Sub Display()
        ReadOnly Property GetInspector() As Inspector
    End Interface

    Public Interface Inspectors
        Function Add(ByVal Item As Object) As Inspector
    End Interface

    Public Interface _Inspector
        ReadOnly Property CurrentItem() As Object
        Sub Display()
        Sub Close(ByVal SaveMode As OlInspectorClose)
    End Interface

    Public Interface Inspector
        Inherits _Inspector
    End Interface

    Public Interface PropertyPages
        Sub Add(ByVal Page As Object, ByVal Title As String)
    End Interface

    Public Interface PropertyPage
        Sub Apply()
        ReadOnly Property Dirty() As Boolean
        Property PropSite() As PropertyPageSite
        Sub GetPageInfo(ByRef HelpFile As String, ByRef HelpContext As Integer)
    End Interface

    Public Interface PropertyPageSite
        Sub OnStatusChange()
    End Interface

End Namespace
