Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Windows.Forms
Imports Outlook = Microsoft.Office.Interop.Outlook
Imports Word = Microsoft.Office.Interop.Word

''' <summary>
''' Keyed store of explorer wrappers; ExplorerHelperClass keeps the single shared instance and uses
''' each wrapper's integer id as the key.
''' </summary>
Public Class ExplorerWrapperCollection : Inherits System.Collections.DictionaryBase

    ''' <summary>
    ''' The underlying DictionaryBase hashtable throws ArgumentException if the key is already
    ''' present.
    ''' </summary>
    Public Sub Add(ByVal myWrap As ExplorerColWrapper, ByVal myKey As Integer)
        Dictionary.Add(myKey, myWrap)
    End Sub

    ''' <summary>
    ''' Default property, so callers can write ExplorerList(id). The getter yields Nothing for an
    ''' unknown key, and the setter adds the key or replaces its value.
    ''' </summary>
    Default Public Property GetItem(ByVal theKey As Integer) As ExplorerColWrapper
        Get
            Addtrace("Getting item for key - " & theKey)
            GetItem = TryCast(Dictionary(theKey), ExplorerColWrapper)
        End Get

        Set(ByVal Value As ExplorerColWrapper)
            Addtrace("Setting item for key - " & theKey)
            Dictionary(theKey) = Value
        End Set

    End Property

    ''' <summary>
    ''' Exposes the values of the underlying hashtable directly, not a copy.
    ''' </summary>
    Public ReadOnly Property Values() As ICollection
        Get
            Return Dictionary.Values
        End Get
    End Property
    ''' <summary>
    ''' Removing a key that is not present does nothing.
    ''' </summary>
    Sub Remove(ByVal theKey As Integer)
        Dictionary.Remove(theKey)

    End Sub
End Class

''' <summary>
''' Holds one Outlook Explorer through WithEvents so that its Activate and Close events reach this
''' instance, and hosts the shared routines that create and fill meeting requests.
''' </summary>
Public Class ExplorerColWrapper

    Friend WithEvents CurrentExplorer As Outlook.Explorer
    Private _intID As Integer

    Sub New()
        CurrentExplorer = Nothing
    End Sub
    ''' <summary>
    ''' Exposed as Long but stored as Integer; CInt throws OverflowException for values outside the
    ''' Integer range, e.g. 3000000000.
    ''' </summary>
    Property Key() As Long
        Get
            Return _intID
        End Get
        Set(ByVal Value As Long)
            _intID = CInt(Value)
        End Set
    End Property

    ''' <summary>
    ''' Both accessors read Caption for tracing, so they throw if the explorer is Nothing. Setting
    ''' it also runs CreateToolbar once per wrapper, guarded by flagCreated.
    ''' </summary>
    Property Explorer() As Outlook.Explorer
        Get
            Addtrace("Getting Explorer - " & CurrentExplorer.Caption)
            Return CurrentExplorer
        End Get
        Set(ByVal value As Outlook.Explorer)
            Addtrace("Setting Explorer - " & value.Caption)
            CurrentExplorer = value
            If flagCreated = False Then
                CreateToolbar()
                flagCreated = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' The same flagCreated guard as the Explorer setter, so the toolbar is created only once, by
    ''' whichever of the two runs first.
    ''' </summary>
    Private Sub CurrentExplorer_Activate() Handles CurrentExplorer.Activate

        If flagCreated = False Then
            CreateToolbar()
            flagCreated = True
        End If
        Addtrace("Opening New Explorer End")

    End Sub
    ''' <summary>
    ''' Caption is read before CurrentExplorer is cleared. The wrapper then asks the add-in's helper
    ''' to drop it from the shared list by its own id.
    ''' </summary>
    Private Sub CurrentExplorer_Close() Handles CurrentExplorer.Close
        Addtrace("Closing the Explorer Start with caption - " & CurrentExplorer.Caption)
        RemoveToolbar()
        Globals.ThisAddIn.myApplicationWrapper.allExplorerHelper.KillExplorer(_intID, Me)

        CurrentExplorer = Nothing
    End Sub
    Sub CreateToolbar()
        Addtrace("Creating toolbar End")

    End Sub
    Function RemoveToolbar() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' These carry the wait dialog's outcome from WaitDlgThreadProc back to
    ''' ScheduleDalmevelMeeting. They are shared by all wrappers and are read only after the dialog
    ''' thread has been joined.
    ''' </summary>
    Private Shared WaitDlgResult As DialogResult = DialogResult.Cancel
    Private Shared InviteText As String = String.Empty
    Private flagCreated As Boolean
    ''' <summary>
    ''' Makes sure credentials exist, then creates an appointment. It uses the current calendar
    ''' folder and the selected time span if possible, otherwise the default calendar. The
    ''' appointment becomes a meeting with any selected contacts as recipients and is opened in a
    ''' new inspector. ScheduleDalmevelMeeting is then called with closeOnError True, so a failed
    ''' lookup discards the new item.
    ''' </summary>
    Public Shared Sub CreateDalmevelMeeting(Optional ByVal items As Object = Nothing)
        Try
            Addtrace("Entering CreateDalmevelMeeting")
            ' CreateSubKey opens or creates the key, so reading never fails on a missing key. The
            ' configuration dialog appears only when both userID and userName are empty.
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                If String.IsNullOrEmpty(CStr(key.GetValue("userID", ""))) AndAlso _
                   String.IsNullOrEmpty(CStr(key.GetValue("userName", ""))) Then
                    Addtrace("UserID is empty. Showing frmCredentials...")
                    Dim credentialsDlg As New frmConfiguration
                    ' Cancelling configuration exits before any Outlook item is created.
                    If (Not credentialsDlg.ShowDialog() = DialogResult.OK) Then
                        credentialsDlg.Dispose()
                        Addtrace("frmCredentials cancelled.")
                        Exit Sub
                    End If
                    credentialsDlg.Dispose()
                End If
            End Using
            Dim appt As Outlook.AppointmentItem = Nothing
            Addtrace("Getting ActiveExplorer...")
            Dim exp As Outlook.Explorer = Globals.ThisAddIn.Application.ActiveExplorer
            Try
                ' Used only when the current folder holds appointments; any COM failure here is
                ' traced, and appt stays Nothing so the default calendar is used below.
                If (exp IsNot Nothing) AndAlso (exp.CurrentFolder.DefaultItemType = Outlook.OlItemType.olAppointmentItem) Then
                    Addtrace("Current Folder type is Calendar. Creating new item...")
                    'Create new appointment in the current folder
                    appt = CType(exp.CurrentFolder.Items.Add(), Outlook.AppointmentItem)
                    'Get selected start/end date/time
                    Addtrace("Setting selected date/time into appointment...")
                    ' Selected start and end times are copied only from a CalendarView; otherwise
                    ' the item keeps whatever times Items.Add gave it.
                    If (exp IsNot Nothing) AndAlso (TypeOf exp.CurrentView Is Outlook.CalendarView) Then
                        Dim view As Outlook.CalendarView = CType(exp.CurrentView, Outlook.CalendarView)
                        appt.Start = view.SelectedStartTime
                        appt.End = view.SelectedEndTime
                        Marshal.ReleaseComObject(view)
                        view = Nothing
                    End If
                End If
            Catch exc As Exception
                Addtrace("Exception creating appointment in current folder: " & exc.ToString)
            End Try
            If (appt Is Nothing) Then
                Addtrace("Creating new item in default Calendar folder...")
                'Create new appointment in the default calendar folder
                Dim folder As Outlook.MAPIFolder = _
                    Globals.ThisAddIn.Application.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderCalendar)
                If (folder IsNot Nothing) Then
                    ' The default folder is fetched a second time to add the item, then the first
                    ' reference is released.
                    appt = CType(Globals.ThisAddIn.Application.Session.GetDefaultFolder(Outlook.OlDefaultFolders.olFolderCalendar).Items.Add(), Outlook.AppointmentItem)
                    Marshal.ReleaseComObject(folder)
                    folder = Nothing
                Else
                    MsgBox(My.Resources.NoDefaultCalendarFolder, MsgBoxStyle.Critical, ProductTitle)
                    Exit Sub
                End If
            End If
            'Set subject as meeting topic for new contact
            Addtrace("Setting item subject...")
            appt.Subject = My.Resources.DalmevelMeetingInvitation
            'Set meeting status
            Addtrace("Setting item meeting status...")
            ' Setting olMeeting turns the appointment into a meeting request, so the recipients
            ' added below are invitees.
            appt.MeetingStatus = Outlook.OlMeetingStatus.olMeeting
            'If 'items' specified then these are SELECTED contacts to add into new appointment recipients list
            If (items IsNot Nothing) Then
                Addtrace("Checking for selected contact items...")
                ' items must be enumerable, or DirectCast throws and the outer Catch ends the
                ' routine. Non-contact entries are skipped, and a failure on one entry is
                ' swallowed so the rest are still added.
                For Each item As Object In DirectCast(items, IEnumerable)
                    Try
                        If TypeOf item Is Outlook.ContactItem Then
                            Dim contact As Outlook.ContactItem = CType(item, Outlook.ContactItem)
                            Addtrace("Adding '" & contact.FullName & "' into recipients list...")
                            appt.Recipients.Add(contact.FullName)
                            Marshal.ReleaseComObject(contact)
                            contact = Nothing
                        End If
                    Catch
                    End Try
                Next
                Addtrace("Resolving items recipients...")
                ' Names are resolved once, after every recipient has been added.
                appt.Recipients.ResolveAll()
            End If

            Addtrace("Creating new inspector...")
            'Create new inspector for our appointment
            Dim inspector As Outlook.Inspector = Globals.ThisAddIn.Application.Inspectors.Add(appt)
            ' The appointment reference is released once the inspector exists; after this point
            ' the item is reached only through the inspector.
            Marshal.ReleaseComObject(appt)
            appt = Nothing
            Addtrace("Showing inspector...")
            'Show inspector
            CType(inspector, Outlook._Inspector).Display()
            'Retrieve Lanvinor info
            ScheduleDalmevelMeeting(inspector, True)
            ' Released after ScheduleDalmevelMeeting returns, which may already have closed the
            ' inspector with olDiscard.
            Marshal.ReleaseComObject(inspector)
            inspector = Nothing
            Addtrace("Exiting CreateDalmevelMeeting")
        Catch exc As Exception
            Addtrace("Exception in CreateDalmevelMeeting: " & exc.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Repeats the credential check so it can also be called directly on an existing inspector. It
    ''' runs the wait dialog on its own thread and waits up to 60000 ms (one minute). On OK it
    ''' writes InviteText into the item body, turning URLs into hyperlinks when a Word editor is
    ''' available.
    ''' </summary>
    Public Shared Sub ScheduleDalmevelMeeting(ByVal inspector As Outlook.Inspector, ByVal closeOnError As Boolean, Optional ByVal insertSignature As Boolean = False)
        Try
            Addtrace("Entering ScheduleDalmevelMeeting")
            Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                If String.IsNullOrEmpty(CStr(key.GetValue("userID", ""))) AndAlso _
                   String.IsNullOrEmpty(CStr(key.GetValue("userName", ""))) Then
                    Addtrace("UserID is empty. Showing frmCredentials...")
                    Dim credentialsDlg As New frmConfiguration
                    If (Not credentialsDlg.ShowDialog() = DialogResult.OK) Then
                        credentialsDlg.Dispose()
                        Addtrace("frmCredentials cancelled.")
                        If (closeOnError) Then
                            Addtrace("Closing inspector...")
                            inspector.Close(Outlook.OlInspectorClose.olDiscard)
                        End If
                        Exit Sub
                    End If
                    credentialsDlg.Dispose()
                End If
            End Using
            'Create and show dialog in separate thread
            Addtrace("Creating wait dialog thread...")
            ' ShowDialog blocks the new thread while this thread blocks in Join, so the results
            ' are read only after the dialog has closed.
            Dim dlgThread As New Threading.Thread(New Threading.ParameterizedThreadStart(AddressOf WaitDlgThreadProc))
            Addtrace("Starting wait dialog thread...")
            dlgThread.Start()
            Addtrace("Waiting for dialog thread...")
            If (dlgThread.Join(60000)) Then
                ' A result other than OK or Cancel leaves the inspector open and the body
                ' unchanged.
                Addtrace("Thread finished. Result: " & CInt(WaitDlgResult))
                'Close inspector on error
                If (WaitDlgResult = DialogResult.Cancel) Then
                    Addtrace("Dialog returned error.")
                    If (closeOnError) Then
                        Addtrace("Closing inspector...")
                        inspector.Close(Outlook.OlInspectorClose.olDiscard)
                    End If
                End If
                If (WaitDlgResult = DialogResult.OK) Then
                    Addtrace("Dialog returned success.")
                    ' SafeInspector is used here to reach the item's Word editor through
                    ' WordEditor.
                    Dim safeInspector As Global.Redemption.SafeInspector = Redemption.RedemptionLoader.new_SafeInspector()
                    safeInspector.Item = inspector
                    Addtrace("Adding invite text into message body...")
                    Dim document As Word.Document = DirectCast(safeInspector.WordEditor, Word.Document)
                    If (document IsNot Nothing) Then
                        ' A read-only protected body is unprotected first so that typing into it
                        ' does not fail.
                        If (document.ProtectionType = Word.WdProtectionType.wdAllowOnlyReading) Then
                            document.Unprotect()
                        End If
                        Dim selection As Word.Selection = document.Application.Selection
                        Dim matches As System.Text.RegularExpressions.MatchCollection = System.Text.RegularExpressions.Regex.Matches(InviteText, "(http|https):\/\/[\w\-_]+(\.[\w\-_]+)+([\w\-\.,@?^=%&amp;:/~\+#]*[\w\-\@?^=%&amp;/~\+#])")
                        If (matches.Count > 0) Then
                            For Each m As System.Text.RegularExpressions.Match In matches
                                Dim textBeforeLink As String = InviteText.Substring(0, InviteText.IndexOf(m.Value))
                                InviteText = InviteText.Remove(0, textBeforeLink.Length)
                                InviteText = InviteText.Remove(0, m.Value.Length)
                                selection.TypeText(textBeforeLink)
                                document.Hyperlinks.Add(selection.Range, m.Value, "", "", m.Value, "")
                            Next
                            selection.TypeText(InviteText + vbCrLf)
                        Else
                            selection.TypeText(InviteText + vbCrLf)
                        End If
                        ' Moves the insertion point back to the first line once the text is in.
                        selection.GoTo(Word.WdGoToItem.wdGoToLine, Word.WdGoToDirection.wdGoToFirst, Nothing, Nothing)
                        Marshal.ReleaseComObject(document)
                        document = Nothing
                    Else
                        ' Without a Word editor the text is appended as plain text, with no
                        ' hyperlinks.
                        safeInspector.Text += InviteText + vbCrLf
                    End If
                    Marshal.ReleaseComObject(safeInspector)
                    safeInspector = Nothing
                End If
            Else
                Addtrace("Thread execution took more than 1 minute...")
                ' After a timeout the dialog thread is aborted and an error is shown; the
                ' inspector stays open whatever closeOnError says.
                dlgThread.Abort()
                MessageBox.Show(My.Resources.UnableToRetrieveConferenceInfo, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Addtrace("Exiting ScheduleDalmevelMeeting")
        Catch exc As Exception
            Addtrace("Exception in ScheduleDalmevelMeeting: " & exc.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the dialog thread. It shows frmWaitDialog modally, owned by an OutlookWindow, then
    ''' copies its result and invite text into the shared fields for the waiting caller.
    ''' </summary>
    Public Shared Sub WaitDlgThreadProc(ByVal stateInfo As Object)
        Dim dlg As frmWaitDialog = Nothing
        Try
            Addtrace("Entering WaitDlgThreadProc")
            dlg = New frmWaitDialog(My.Resources.CreatingDalmevelMeeting)
            WaitDlgResult = dlg.ShowDialog(New OutlookWindow)
            ' Read after ShowDialog returns and before Dispose, while the dialog object is still
            ' usable.
            InviteText = dlg.InviteText
            dlg.Dispose()
            Addtrace("Exiting WaitDlgThreadProc")
        Catch thrdExc As Threading.ThreadAbortException
            If (dlg IsNot Nothing) Then
                dlg.Dispose()
                dlg = Nothing
            End If
            ' Cancels the abort raised by dlgThread.Abort, so the ThreadAbortException is not
            ' rethrown when this Catch ends.
            Threading.Thread.ResetAbort()
        Catch exc As Exception
            Addtrace("Exception in WaitDlgThreadProc: " & exc.ToString)
        Finally
            dlg = Nothing
        End Try
    End Sub
End Class

''' <summary>
''' Registers each opened Explorer in the shared ExplorerList under a rising integer id. Wrappers
''' remove themselves through KillExplorer when their explorer closes.
''' </summary>
Public Class ExplorerHelperClass

    ''' <summary>
    ''' Next id to hand out; it starts at 0 and grows by one only after a successful add.
    ''' </summary>
    Dim intID As Integer

    Public Shared ExplorerList As New ExplorerWrapperCollection


    Public Sub AddExplorer(ByVal Explorer As Outlook.Explorer)
        Addtrace("Adding Explorer Start")
        Try


            Dim newItem As New ExplorerColWrapper

            ' Assigning the explorer first runs CreateToolbar, before the wrapper has its key.
            newItem.Explorer = Explorer
            Addtrace("Explorer Set")

            newItem.Key = intID
            Addtrace("Explorer Key - " & intID)

            ' Add throws on a duplicate id. The exception is then traced and intID is not
            ' advanced; the indexer line after it stores the same object again.
            ExplorerList.Add(newItem, intID)

            ExplorerList(intID) = newItem
            Addtrace("Explorer added to the list")
            intID = intID + 1
        Catch ex As Exception
            Addtrace("Exception in AddExplorer: " & ex.ToString)
        End Try
        Addtrace("Adding Explorer End")
    End Sub
    Public Sub KillExplorer(ByVal intID As Integer, ByVal expWrap As ExplorerColWrapper)
        Addtrace("Killing Explorer Start")
        Dim ColWrap As ExplorerColWrapper
        Try


            ' An id that is not in the list returns Nothing, and that case is only traced.
            ColWrap = ExplorerList.GetItem(intID)
            If Not ColWrap Is Nothing Then
                Addtrace("Explorer found in the collection")
                ExplorerList.Remove(intID)
                Addtrace("Explorer removed from the list")
            Else
                Addtrace("Explorer not found")
            End If
        Catch ex As Exception
            Addtrace("Exception in KillExplorer: " & ex.ToString)
        End Try
        Addtrace("Killing Explorer End")
    End Sub

End Class

''' <summary>
''' Derives from AxHost only to reach its protected shared GetIPictureDispFromPicture; the private
''' constructor keeps the class from being instantiated.
''' </summary>
Friend Class PictureConverter
    Inherits System.Windows.Forms.AxHost

    Private Sub New()
        MyBase.New(String.Empty)
    End Sub

    Public Shared Function ImageToPictureDisp(ByVal image As Image) As stdole.IPictureDisp
        Return DirectCast(AxHost.GetIPictureDispFromPicture(image), stdole.IPictureDisp)
    End Function

    Public Shared Function IconToPictureDisp(ByVal icon As Icon) As stdole.IPictureDisp
        ' Icons are converted to a Bitmap first and then go through the same Image path.
        Return ImageToPictureDisp(icon.ToBitmap())
    End Function
End Class 'PictureConverter
