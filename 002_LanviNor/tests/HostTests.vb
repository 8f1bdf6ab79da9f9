Imports System.IO
Imports System.Xml.Linq
Imports OutlookHost
Imports Microsoft.Win32
Imports Xunit
Imports Res = LanviNor.My.Resources

''' <summary>
''' The add-in loaded as Outlook loads it, in the Outlook stand-in host (stubs/OutlookHost): start,
''' explorers, ribbons, meetings, the options page and the trace.
''' </summary>
Public Class HostTests
    Implements IDisposable

    ''' <summary>
    ''' Collects what the host writes; the tests look in it for lines such as "quit", "ribbon
    ''' invalidated" and "callback GetImage failed".
    ''' </summary>
    Private ReadOnly output As New StringWriter()
    Private ReadOnly host As New Host(output)
    ''' <summary>
    ''' Stays Nothing unless a test starts a portal; Dispose then stops that portal's process after
    ''' the test.
    ''' </summary>
    Private portal As Portal

    ''' <summary>
    ''' xUnit builds a new instance for each test, but the add-in's eulaChecked flag and the shared
    ''' ExplorerHelperClass.ExplorerList last for the whole run. They are reset here along with the
    ''' stored settings, so one test's state does not carry into the next test's Load.
    ''' </summary>
    Public Sub New()
        Stored.Clear()
        eulaChecked = False
        ExplorerHelperClass.ExplorerList.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If portal IsNot Nothing Then portal.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the add-in from the test's output folder and runs its startup in the host; the tests
    ''' below check the effects of that startup.
    ''' </summary>
    Private Sub Load()
        host.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LanviNor.dll"))
    End Sub

    ''' <summary>A portal stand-in whose account jsmith is stored, as the account wizard leaves it.</summary>
    Private Sub StartPortal(Optional ByVal password As String = "secret")
        ' The account fields, as the web-call tests read them back, are user, password, entity ID,
        ' extension, description, room URL and PIN. "scheduledRoom=on" makes this portal offer
        ' scheduled rooms.
        portal = New Portal("version=2.3", "scheduledRoom=on", Portal.Account)
        Stored.SetAccount(portal.Address, "jsmith", password)
        ' Keeps inserts on the account's own room even though the portal offers scheduled rooms;
        ' InviteTextFollowsTheRoomSettings sets this to 1, which switches to
        ' CreateScheduledRoomRequest.
        Registry.SetValue(KeyName, "hasScheduledRoom", 0)
    End Sub

    ''' <summary>
    ''' The item in the inspector the host has open, where inserted text, new appointments and
    ''' replies show up.
    ''' </summary>
    Private Function OpenItem() As HostItem
        Return host.Application.OpenInspector.Item
    End Function

    ''' <summary>
    ''' With no "sinst" value (the constructor clears it), Load asks nothing and starts fully. The
    ''' ribbon service is found through the Guid on the IRibbonExtensibility interface.
    ''' </summary>
    <Fact>
    Public Sub StartsWithNoAgreementPending()
        Load()
        Assert.Same(host.AddIn, Globals.ThisAddIn)
        Assert.NotNull(Globals.ThisAddIn.myApplicationWrapper)
        Assert.IsType(Of Ribbon)(host.RibbonService)
        Assert.Same(host.RibbonService, host.AddIn.HostRequestService(GetType(Microsoft.Office.Core.IRibbonExtensibility).GUID))
    End Sub

    ''' <summary>
    ''' A "sinst" value makes Load show the agreement. The answer is queued before Load because the
    ''' dialog is modal and Load does not return until it closes. Declining leaves no wrapper, no
    ''' ribbon service and the value still in place.
    ''' </summary>
    <Fact>
    Public Sub PendingAgreementDeclinedLeavesTheAddInInactive()
        Registry.SetValue(KeyName, "sinst", "1")
        Modal.Answer(Of frmEula)(Sub(eula) eula.cmdDecline.PerformClick())
        Load()
        Assert.Null(Globals.ThisAddIn.myApplicationWrapper)
        Assert.Null(host.RibbonService)
        Assert.Equal("1", Stored.Value("sinst"))
    End Sub

    ''' <summary>
    ''' Accepting starts the add-in and deletes "sinst", so nothing is left that would make a later
    ''' start ask again.
    ''' </summary>
    <Fact>
    Public Sub PendingAgreementAcceptedIsNotAskedAgain()
        Registry.SetValue(KeyName, "sinst", "1")
        Modal.Answer(Of frmEula)(Sub(eula) eula.cmdAccept.PerformClick())
        Load()
        Assert.NotNull(Globals.ThisAddIn.myApplicationWrapper)
        Assert.IsType(Of Ribbon)(host.RibbonService)
        Assert.Null(Stored.Value("sinst"))
    End Sub

    ''' <summary>
    ''' The host's first explorer is tracked at startup. "explorer" adds one, "close" removes one,
    ''' and "quit" drops the helper altogether.
    ''' </summary>
    <Fact>
    Public Sub ExplorersAreTrackedFromStartupToQuit()
        Load()
        Assert.Equal(1, ExplorerHelperClass.ExplorerList.Count)
        host.Execute("explorer")
        Assert.Equal(2, ExplorerHelperClass.ExplorerList.Count)
        host.Execute("close")
        Assert.Equal(1, ExplorerHelperClass.ExplorerList.Count)
        host.Execute("quit")
        Assert.Null(Globals.ThisAddIn.myApplicationWrapper.allExplorerHelper)
        Assert.Contains("quit", output.ToString())
    End Sub

    ''' <summary>
    ''' Each listed ribbon id must give XML with the product name filled in and at least one
    ''' onAction. Every callback attribute must name a public method of Ribbon, since GetMethod with
    ''' a bare name finds only public ones. An id outside the list, such as Journal, gives "".
    ''' </summary>
    <Fact>
    Public Sub EachRibbonIdGivesXmlWhoseCallbacksExist()
        Load()
        Dim ribbon As Ribbon = CType(host.RibbonService, Ribbon)
        For Each id As String In {"Explorer", "Contact", "Appointment", "Task", "Mail.Read", "Mail.Compose"}
            Dim customUI As XElement = XElement.Parse(ribbon.GetCustomUI("Microsoft.Outlook." & id))
            Assert.DoesNotContain("{{ProductName}}", customUI.ToString())
            Dim callbacks = customUI.DescendantsAndSelf().Attributes().Where(Function(a) {"onLoad", "loadImage", "getLabel", "getVisible", "onAction"}.Contains(a.Name.LocalName))
            Assert.Contains(callbacks, Function(a) a.Name.LocalName = "onAction")
            For Each callback As XAttribute In callbacks
                Assert.True(GetType(Ribbon).GetMethod(callback.Value) IsNot Nothing, id & ": " & callback.Value)
            Next
        Next
        Assert.Equal("", ribbon.GetCustomUI("Microsoft.Outlook.Journal"))
    End Sub

    ''' <summary>
    ''' Buttons are (id, label, visible) tuples. In Contacts with a contact selected, only Meet via
    ''' shows; in Inbox with a mail selected, neither shows.
    ''' </summary>
    <Fact>
    Public Sub RibbonLabelsAndVisibilityFollowTheExplorer()
        Load()
        host.AddItem("contact", "Ann Lee")
        host.AddItem("mail", "Hello")
        Dim explorer As HostRibbon = host.Ribbon("Explorer")
        Assert.Equal("Dalmevel", explorer.GroupLabel)
        ' In the starting view, New meeting is visible and Meet via is hidden.
        Assert.Equal({Tuple.Create("DalmevelConferencingNewMeeting", Res.NewDalmevelMeeting, True), Tuple.Create("DalmevelConferencingMeetVia", Res.MeetViaDalmevel, False)}, explorer.Buttons)

        host.Execute("folder Contacts")
        host.Execute("select Ann Lee")
        explorer.Refresh()
        Assert.Equal({False, True}, explorer.Buttons.Select(Function(b) b.Item3))

        host.Execute("folder Inbox")
        host.Execute("select Hello")
        explorer.Refresh()
        Assert.Equal({False, False}, explorer.Buttons.Select(Function(b) b.Item3))

        host.Execute("compose")
        ' Both compose buttons carry the InsertDalmevelMeetingInfo label, and only the insert
        ' button is visible.
        Assert.Equal({Tuple.Create("DalmevelConferencingInsertMeetingInfo", Res.InsertDalmevelMeetingInfo, True), Tuple.Create("DalmevelConferencingInsertSignature", Res.InsertDalmevelMeetingInfo, False)}, host.Ribbon("Mail.Compose").Buttons)
        ' The image callback fails in the host; the buttons are still read above, so the host logs
        ' the failure and carries on.
        Assert.Contains("callback GetImage failed", output.ToString())
    End Sub

    ''' <summary>
    ''' Without an account, Meet via opens the configuration wizard; cancelling it leaves the
    ''' contact open and makes no appointment. The wizard's answer is queued first because the click
    ''' blocks while the wizard is shown.
    ''' </summary>
    <Fact>
    Public Sub NewMeetingAsksForTheAccountFirstThenMakesTheAppointment()
        Load()
        host.AddItem("contact", "Ann Lee")
        ' Sets the calendar time the host reports as selected, which becomes the appointment's
        ' start and end.
        host.Execute("time 2026-12-16T10:00 2026-12-16T11:00")
        host.Execute("open Ann Lee")
        Modal.Answer(Of frmConfiguration)(Sub(wizard) wizard.cmdCancel.PerformClick())
        host.Execute("click Contact MeetVia")
        Assert.IsType(Of HostContact)(OpenItem())

        ' No portal is started: a stored account is enough for Meet via to build the appointment.
        Stored.SetAccount("portal.example")
        host.Execute("click Contact MeetVia")
        Dim appointment As HostAppointment = Assert.IsType(Of HostAppointment)(OpenItem())
        Assert.Equal(Res.DalmevelMeetingInvitation, appointment.Subject)
        Assert.Equal(New Date(2026, 12, 16, 10, 0, 0), appointment.StartTime)
        Assert.Equal(New Date(2026, 12, 16, 11, 0, 0), appointment.EndTime)
        Assert.Equal(Microsoft.Office.Interop.Outlook.OlMeetingStatus.olMeeting, appointment.Status)
        ' The open contact becomes the only recipient.
        Assert.Equal({"Ann Lee"}, appointment.RecipientNames.Names)
    End Sub

    ''' <summary>
    ''' The body is the portal's invite with its lines joined by LF, and the add-in appends CRLF at
    ''' the end. Links are (start, length, URL): "Join my Dalmevel meeting: " is 26 characters and
    ''' the URL is 28, hence (26, 28).
    ''' </summary>
    <Fact>
    Public Sub InsertPutsThePortalsInviteIntoTheMailWithItsLink()
        StartPortal()
        Load()
        host.Execute("compose")
        host.Execute("click Mail.Compose InsertMeetingInfo")
        Assert.Equal("Join my Dalmevel meeting: http://127.0.0.1/join/jsmith" & vbLf & "Extension: 5001" & vbLf & "PIN: 1234" & vbCrLf, OpenItem().Body)
        Assert.Equal({Tuple.Create(26, 28, "http://127.0.0.1/join/jsmith")}, OpenItem().Links)

        host.AddItem("mail", "Kickoff")
        host.Execute("open Kickoff")
        ' On a received mail, Insert makes a reply-all ("RE: Kickoff", to Ann Lee and Me) and puts
        ' the invite there. The received mail's body stays "".
        host.Execute("click Mail.Read InsertMeetingInfo")
        Dim reply As HostMail = Assert.IsType(Of HostMail)(OpenItem())
        Assert.Equal("RE: Kickoff", reply.Subject)
        Assert.Equal({"Ann Lee", "Me"}, reply.RecipientNames.Names)
        Assert.StartsWith("Join my Dalmevel meeting: ", reply.Body)
        Assert.Equal("", host.Application.Folders("Inbox").List.Single().Body)

        ' An invite that starts with its link and names it twice.
        portal.Dispose()
        ' This template names the link twice, so each occurrence gets its own link; the second
        ' starts at 28 plus the 9 characters of " or open ", which is 37.
        portal = New Portal("version=2.3", "invite={0} or open {0}", Portal.Account)
        Stored.SetAccount(portal.Address, "jsmith", "secret")
        host.Execute("compose")
        host.Execute("click Mail.Compose InsertMeetingInfo")
        Assert.Equal("http://127.0.0.1/join/jsmith or open http://127.0.0.1/join/jsmith" & vbLf & "PIN: 1234" & vbCrLf, OpenItem().Body)
        Assert.Equal({Tuple.Create(0, 28, "http://127.0.0.1/join/jsmith"), Tuple.Create(37, 28, "http://127.0.0.1/join/jsmith")}, OpenItem().Links)
    End Sub

    <Fact>
    Public Sub InviteTextFollowsTheRoomSettings()
        StartPortal()
        Load()
        ' These values are set after Load and still take effect, so the settings are read at each
        ' insert. With hasScheduledRoom and addPIN on, the invite uses a new scheduled room:
        ' extension 5001 plus four digits, and a four-digit PIN.
        Registry.SetValue(KeyName, "hasScheduledRoom", 1)
        Registry.SetValue(KeyName, "addPIN", 1)
        host.Execute("compose")
        host.Execute("click Mail.Compose InsertMeetingInfo")
        Assert.Contains("CreateScheduledRoomRequest", portal.Requests)
        Assert.Matches("^Join my Dalmevel meeting: http://127\.0\.0\.1:\d+/join/\w+\nExtension: 5001\d{4}\nPIN: \d{4}\r\n$", OpenItem().Body)

        ' With preferredRoom on and an account that has no room URL, the portal receives
        ' CreateRoomURLRequest instead. Anne has no PIN, so the body has no PIN line.
        Registry.SetValue(KeyName, "preferredRoom", 1)
        portal.Dispose()
        portal = New Portal("version=2.3", "scheduledRoom=on", "account=anne|pw|102|5002|Anne's room||")
        Stored.SetAccount(portal.Address, "anne", "pw")
        host.Execute("compose")
        host.Execute("click Mail.Compose InsertMeetingInfo")
        Assert.Contains("CreateRoomURLRequest", portal.Requests)
        Assert.Matches("^Join my Dalmevel meeting: http://127\.0\.0\.1:\d+/join/\w+\nExtension: 5002\r\n$", OpenItem().Body)
    End Sub

    ''' <summary>
    ''' A wrong stored password makes the portal refuse. The add-in shows its message box, answered
    ''' here, and leaves the body empty.
    ''' </summary>
    <Fact>
    Public Sub APortalThatRefusesShowsTheFailureAndLeavesTheBody()
        StartPortal("wrong")
        Load()
        host.Execute("compose")
        Dim shown As Boolean = False
        Modal.Answer(Of Form)(Sub(box)
                                  shown = True
                                  box.Close()
                              End Sub, "Dalmevel Extension for Microsoft Outlook")
        host.Execute("click Mail.Compose InsertMeetingInfo")
        Assert.True(shown)
        Assert.Equal("", OpenItem().Body)
    End Sub

    ''' <summary>
    ''' The answer runs on the dialog's thread while "options" waits for the dialog to close, so
    ''' seen is complete when the call returns.
    ''' </summary>
    <Fact>
    Public Sub OptionsPageShowsVerifiesAndAppliesTheSettings()
        StartPortal()
        Load()
        Dim seen As New List(Of String)
        Modal.Answer(Of OptionsDialog)(
            Sub(dialog)
                Dim page As DalmevelPropertyPage = CType(dialog.Page, DalmevelPropertyPage)
                ' Each snapshot is server|user|Dirty|Apply enabled|preferred room visible.
                seen.Add(page.txtServer.Text & "|" & page.txtUserName.Text & "|" & page.Dirty & "|" & dialog.ApplyButton.Enabled & "|" & page.rbPreferredRoom.Visible)
                ' Verify shows a message box modally on this same thread, so its answer must be
                ' queued before the click.
                Modal.CloseMessageBox()
                page.cmdVerify.PerformClick()
                page.rbPreferredRoom.Checked = True
                ' After Verify against a portal with scheduledRoom=on, the preferred-room choice
                ' shows. Checking it marks the page dirty and enables Apply.
                seen.Add(page.rbPreferredRoom.Visible & "|" & page.Dirty & "|" & dialog.ApplyButton.Enabled)
                dialog.ApplyButton.PerformClick()
                seen.Add(page.Dirty & "|" & dialog.ApplyButton.Enabled)
                dialog.OKButton.PerformClick()
            End Sub)
        host.Execute("options")
        Assert.Equal({portal.Address & "|jsmith|False|False|False", "True|True|True", "False|False"}, seen)
        ' Apply stored the choice, the verified feature, the full service URL that was reached and
        ' the user name, and it invalidated the ribbon.
        Assert.Equal(1, Stored.Value("preferredRoom"))
        Assert.Equal(1, Stored.Value("hasScheduledRoom"))
        Assert.Equal(portal.Address & "/services/v1_1/DalmevelPortalUserService", Stored.Value("ServerActual"))
        Assert.Equal("jsmith", Stored.Decrypted("userName"))
        Assert.Contains("ribbon invalidated", output.ToString())
    End Sub

    <Fact>
    Public Sub TraceLinesAreWrittenOnlyWhileTraceIsNotZero()
        Dim log As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "DalmevelConferencing", "DalmevelConferencing.txt")
        File.Delete(log)
        ' The first trace call creates "Trace" as "0" and also creates the log file, since
        ' FileInfo.Length would throw on a missing file.
        Addtrace("first use")
        Assert.Equal("0", Stored.Value("Trace"))
        Dim length As Long = New FileInfo(log).Length

        ' While Trace is "0", startup adds nothing to the file.
        Load()
        Assert.Equal(length, New FileInfo(log).Length)

        Registry.SetValue(KeyName, "Trace", "1")
        host.Execute("quit")
        ' With Trace set to "1", quit appends an entry that ends in a "*** ThisAddIn Exited ***"
        ' line followed by a blank line.
        Assert.Matches("\r\n\S.* :- \*+ ThisAddIn Exited \*+\r\n\r\n$", File.ReadAllText(log))
    End Sub

End Class
