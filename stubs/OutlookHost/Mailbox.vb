' Outlook's objects for the stand-in host: an application with one mailbox in memory (Calendar,
' Contacts, Inbox, Tasks), its explorers and inspectors.
Imports Outlook = Microsoft.Office.Interop.Outlook

Public Class HostApplication
    Implements Outlook.Application, Outlook.NameSpace, Outlook.Inspectors

    Public ReadOnly Folders As New Dictionary(Of String, HostFolder)
    Public ReadOnly AllExplorers As New HostExplorers()
    ''' <summary>The inspector last added or displayed.</summary>
    Public OpenInspector As HostInspector

    Public Event Startup() Implements Outlook.Application.Startup
    Public Event Quit() Implements Outlook.Application.Quit
    Public Event OptionsPagesAdd(ByVal Pages As Outlook.PropertyPages) Implements Outlook.Application.OptionsPagesAdd

    Public Sub New()
        For Each folder As HostFolder In {New HostFolder("Calendar", Outlook.OlItemType.olAppointmentItem), New HostFolder("Contacts", Outlook.OlItemType.olContactItem),
                                         New HostFolder("Inbox", Outlook.OlItemType.olMailItem), New HostFolder("Tasks", Outlook.OlItemType.olTaskItem)}
            Folders.Add(folder.Name, folder)
        Next
    End Sub

    Public Sub RaiseStartup()
        RaiseEvent Startup()
    End Sub

    Public Sub RaiseQuit()
        RaiseEvent Quit()
    End Sub

    Public Sub RaiseOptionsPagesAdd(ByVal pages As Outlook.PropertyPages)
        RaiseEvent OptionsPagesAdd(pages)
    End Sub

    Public ReadOnly Property ActiveExplorer() As Outlook.Explorer Implements Outlook.Application.ActiveExplorer
        Get
            ' This is the last explorer opened and not yet closed, whatever was activated since.
            ' Outlook gives the explorer window that has focus; both give Nothing when no explorer
            ' is open.
            Return AllExplorers.List.LastOrDefault()
        End Get
    End Property

    Public ReadOnly Property Explorers() As Outlook.Explorers Implements Outlook.Application.Explorers
        Get
            Return AllExplorers
        End Get
    End Property

    Public ReadOnly Property Inspectors() As Outlook.Inspectors Implements Outlook.Application.Inspectors
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Session() As Outlook.NameSpace Implements Outlook.Application.Session
        Get
            Return Me
        End Get
    End Property

    Public Function GetDefaultFolder(ByVal FolderType As Outlook.OlDefaultFolders) As Outlook.MAPIFolder Implements Outlook.NameSpace.GetDefaultFolder
        ' Only the four folders made in New can be found. The enum's name loses its "olFolder"
        ' prefix, so olFolderCalendar gives "Calendar", while a type such as olFolderOutbox raises
        ' KeyNotFoundException instead of giving Outlook's Outbox.
        Return Folders(FolderType.ToString().Substring("olFolder".Length))
    End Function

    Public Function Add(ByVal Item As Object) As Outlook.Inspector Implements Outlook.Inspectors.Add
        ' Only one inspector is tracked: each Add replaces OpenInspector, unlike Outlook, which
        ' keeps every open inspector in its Inspectors collection.
        OpenInspector = New HostInspector(Me, CType(Item, HostItem))
        Return OpenInspector
    End Function

    Public Sub OpenExplorer(ByVal folder As String)
        AllExplorers.Open(New HostExplorer(Me, Folders(folder)))
    End Sub
End Class

Public Class HostExplorers
    Implements Outlook.Explorers

    Public ReadOnly List As New List(Of HostExplorer)
    Public Event NewExplorer(ByVal Explorer As Outlook.Explorer) Implements Outlook.Explorers.NewExplorer

    Public Sub Open(ByVal explorer As HostExplorer)
        List.Add(explorer)
        RaiseEvent NewExplorer(explorer)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return List.ToList().GetEnumerator()
    End Function
End Class

Public Class HostExplorer
    Implements Outlook.Explorer, Outlook.Selection, Outlook.CalendarView

    Private ReadOnly application As HostApplication
    Public Folder As HostFolder
    Public ReadOnly Selected As New List(Of HostItem)
    Public SelectedStart As Date = Date.Today.AddHours(9)
    Public SelectedEnd As Date = Date.Today.AddHours(9.5)

    Public Event Activate() Implements Outlook.Explorer.Activate
    Public Event Close() Implements Outlook.Explorer.Close

    Public Sub New(ByVal application As HostApplication, ByVal folder As HostFolder)
        Me.application = application
        Me.Folder = folder
    End Sub

    Public Sub RaiseActivate()
        RaiseEvent Activate()
    End Sub

    Public Sub CloseWindow()
        application.AllExplorers.List.Remove(Me)
        RaiseEvent Close()
    End Sub

    Public ReadOnly Property Caption() As String Implements Outlook.Explorer.Caption
        Get
            Return Folder.Name & " - Outlook"
        End Get
    End Property

    Public ReadOnly Property CurrentFolder() As Outlook.MAPIFolder Implements Outlook.Explorer.CurrentFolder
        Get
            Return Folder
        End Get
    End Property

    ''' <summary>A calendar shows a calendar view (this explorer, with its selected time).</summary>
    Public ReadOnly Property CurrentView() As Object Implements Outlook.Explorer.CurrentView
        Get
            ' Any other folder gets a bare Object that is no view. Outlook returns a View object
            ' for every folder.
            Return If(Folder.DefaultItemType = Outlook.OlItemType.olAppointmentItem, Me, New Object())
        End Get
    End Property

    Public ReadOnly Property Selection() As Outlook.Selection Implements Outlook.Explorer.Selection
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Count() As Integer Implements Outlook.Selection.Count
        Get
            Return Selected.Count
        End Get
    End Property

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Selected.ToList().GetEnumerator()
    End Function

    Public ReadOnly Property SelectedStartTime() As Date Implements Outlook.CalendarView.SelectedStartTime
        Get
            Return SelectedStart
        End Get
    End Property

    Public ReadOnly Property SelectedEndTime() As Date Implements Outlook.CalendarView.SelectedEndTime
        Get
            Return SelectedEnd
        End Get
    End Property
End Class

Public Class HostFolder
    Implements Outlook.MAPIFolder, Outlook.Items

    Public ReadOnly Name As String
    Public ReadOnly ItemType As Outlook.OlItemType
    Public ReadOnly List As New List(Of HostItem)

    Public Sub New(ByVal name As String, ByVal itemType As Outlook.OlItemType)
        Me.Name = name
        Me.ItemType = itemType
    End Sub

    Public ReadOnly Property DefaultItemType() As Outlook.OlItemType Implements Outlook.MAPIFolder.DefaultItemType
        Get
            Return ItemType
        End Get
    End Property

    Public ReadOnly Property Items() As Outlook.Items Implements Outlook.MAPIFolder.Items
        Get
            Return Me
        End Get
    End Property

    ''' <summary>A new item of the folder's type; it stays out of the folder until saved.</summary>
    Public Function Add(Optional ByVal Type As Object = Nothing) As Object Implements Outlook.Items.Add
        ' Type is ignored, and the folder's own item type decides. Outlook's Items.Add uses Type,
        ' when given, to choose the kind of item.
        Select Case ItemType
            Case Outlook.OlItemType.olAppointmentItem : Return New HostAppointment()
            Case Outlook.OlItemType.olContactItem : Return New HostContact()
            Case Outlook.OlItemType.olMailItem : Return New HostMail(Nothing)
            Case Else : Return New HostTask()
        End Select
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return List.GetEnumerator()
    End Function
End Class

''' <summary>What every item has: a subject (a contact's is its full name), recipients and a body with links.</summary>
Public MustInherit Class HostItem
    Public Subject As String = ""
    Public Body As String = ""
    ''' <summary>The body's links: where each starts, its length and its address.</summary>
    Public ReadOnly Links As New List(Of Tuple(Of Integer, Integer, String))
    Public ReadOnly RecipientNames As New HostRecipients()
End Class

Public Class HostRecipients
    Implements Outlook.Recipients

    Public ReadOnly Names As New List(Of String)

    ''' <summary>
    ''' This returns the name itself, whereas Outlook returns a Recipient object.
    ''' </summary>
    Public Function Add(ByVal Name As String) As Object Implements Outlook.Recipients.Add
        Names.Add(Name)
        Return Name
    End Function

    Public Function ResolveAll() As Boolean Implements Outlook.Recipients.ResolveAll
        ' Nothing is resolved, and True comes back even for an unknown name. Outlook checks each
        ' recipient against the address book and returns False if any fails.
        Return True
    End Function

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Names.GetEnumerator()
    End Function
End Class

Public Class HostAppointment
    Inherits HostItem
    Implements Outlook.AppointmentItem

    Public StartTime, EndTime As Date
    Public Status As Outlook.OlMeetingStatus

    Public Property AppointmentSubject() As String Implements Outlook.AppointmentItem.Subject
        Get
            Return Subject
        End Get
        Set(ByVal value As String)
            Subject = value
        End Set
    End Property

    Public Property Start() As Date Implements Outlook.AppointmentItem.Start
        Get
            Return StartTime
        End Get
        Set(ByVal value As Date)
            StartTime = value
        End Set
    End Property

    Public Property [End]() As Date Implements Outlook.AppointmentItem.End
        Get
            Return EndTime
        End Get
        Set(ByVal value As Date)
            EndTime = value
        End Set
    End Property

    Public Property MeetingStatus() As Outlook.OlMeetingStatus Implements Outlook.AppointmentItem.MeetingStatus
        Get
            Return Status
        End Get
        Set(ByVal value As Outlook.OlMeetingStatus)
            Status = value
        End Set
    End Property

    Public ReadOnly Property Recipients() As Outlook.Recipients Implements Outlook.AppointmentItem.Recipients
        Get
            Return RecipientNames
        End Get
    End Property
End Class

Public Class HostContact
    Inherits HostItem
    Implements Outlook.ContactItem

    Public ReadOnly Property FullName() As String Implements Outlook.ContactItem.FullName
        Get
            Return Subject
        End Get
    End Property
End Class

Public Class HostTask
    Inherits HostItem
End Class

Public Class HostMail
    Inherits HostItem
    Implements Outlook.MailItem

    Private ReadOnly application As HostApplication
    Public From As String = ""
    Public IsSent As Boolean

    ''' <summary>A mail in the mailbox of the given application (Nothing for a new one).</summary>
    Public Sub New(ByVal application As HostApplication)
        Me.application = application
    End Sub

    Public ReadOnly Property Sent() As Boolean Implements Outlook.MailItem.Sent
        Get
            Return IsSent
        End Get
    End Property

    ''' <summary>A new mail to the sender and the other recipients.</summary>
    Public Function ReplyAll() As Outlook.MailItem Implements Outlook.MailItem.ReplyAll
        ' The reply's body stays empty, whereas Outlook's ReplyAll quotes the original message in
        ' it.
        Dim reply As New HostMail(application) With {.Subject = "RE: " & Subject}
        reply.RecipientNames.Names.AddRange({From}.Concat(RecipientNames.Names).Where(Function(name) name <> ""))
        Return reply
    End Function

    Public Sub Display() Implements Outlook.MailItem.Display
        application.Add(Me).Display()
    End Sub

    Public ReadOnly Property GetInspector() As Outlook.Inspector Implements Outlook.MailItem.GetInspector
        Get
            If application.OpenInspector Is Nothing OrElse application.OpenInspector.Item IsNot Me Then application.Add(Me)
            Return application.OpenInspector
        End Get
    End Property
End Class

Public Class HostInspector
    Implements Outlook.Inspector

    Private ReadOnly application As HostApplication
    Public ReadOnly Item As HostItem
    Public Shown As Boolean
    Private ReadOnly document As HostDocument

    Public Sub New(ByVal application As HostApplication, ByVal item As HostItem)
        Me.application = application
        Me.Item = item
        document = New HostDocument(item)
    End Sub

    Public ReadOnly Property CurrentItem() As Object Implements Outlook._Inspector.CurrentItem
        Get
            Return Item
        End Get
    End Property

    ''' <summary>The editor Redemption's SafeInspector hands on: a Word document of the item's body.</summary>
    Public ReadOnly Property WordEditor() As Object
        Get
            Return document
        End Get
    End Property

    Public Sub Display() Implements Outlook._Inspector.Display
        Shown = True
        application.OpenInspector = Me
    End Sub

    Public Sub Close(ByVal SaveMode As Outlook.OlInspectorClose) Implements Outlook._Inspector.Close
        ' SaveMode is ignored and nothing is saved or discarded; only the tracked inspector is
        ' forgotten. Outlook saves, discards or prompts as the mode says.
        If application.OpenInspector Is Me Then application.OpenInspector = Nothing
    End Sub
End Class
