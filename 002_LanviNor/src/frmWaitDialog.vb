''' <summary>
''' Shows a message while a thread-pool worker builds meeting invitation text through web calls,
''' then closes itself with OK on success or Cancel on failure. Load queues GetInviteTextThreadProc
''' with the form as its state, and the worker runs GetInviteText, which fills InviteText. Errors
''' are reported through ShowErrorMessage before the worker calls CloseWaitDialog. Both of those
''' methods marshal onto the UI thread with Invoke, because they are called from the worker.
''' </summary>
Public Class frmWaitDialog
    ''' <summary>
    ''' Set only by a successful GetInviteText and empty otherwise, so it is meaningful only after
    ''' the dialog returns OK.
    ''' </summary>
    Public InviteText As String = String.Empty
    Private _message As String

    Public Sub New(ByVal message As String)
        _message = message

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub frmWaitDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Localize
        FixFormLabelTexts(Me)

        ' Assigned after FixFormLabelTexts, so the constructor's message is the label's final
        ' text.
        lblInfo.Text = _message

        'Retrieve the invite text on a different thread
        System.Threading.ThreadPool.QueueUserWorkItem(New Threading.WaitCallback(AddressOf GetInviteTextThreadProc), Me)
    End Sub

    Public Delegate Sub CloseWaitForm(ByVal result As System.Windows.Forms.DialogResult)
    Public Delegate Sub ShowMessageBox(ByVal message As String)

    ''' <summary>
    ''' Shared so it matches WaitCallback, and stateInfo must be the frmWaitDialog queued in Load.
    ''' Exceptions here are only traced.
    ''' </summary>
    Public Shared Sub GetInviteTextThreadProc(ByVal stateInfo As Object)
        Try
            Addtrace("Entering GetInviteTextThreadProc")

            'Retrieve the invite text. This will fail if not logged in or if the room is not scheduled

            Dim Wait As frmWaitDialog = CType(stateInfo, frmWaitDialog)

            ' Every failure inside GetInviteText, including caught exceptions, comes back as False
            ' and closes the dialog with Cancel.
            If Not Wait.GetInviteText() Then

                Wait.CloseWaitDialog(Windows.Forms.DialogResult.Cancel)

            Else

                Wait.CloseWaitDialog(Windows.Forms.DialogResult.OK)

            End If

            Addtrace("Exiting GetInviteTextThreadProc")

        Catch ex As Exception
            Addtrace("Exception in GetInviteTextThreadProc: " & ex.ToString)
        End Try
    End Sub

    Public Sub CloseWaitDialog(ByVal result As System.Windows.Forms.DialogResult)
        ' Invoke blocks the worker and re-enters this method on the UI thread, where
        ' InvokeRequired is False, so DialogResult and Close run there.
        If InvokeRequired Then
            Invoke(New CloseWaitForm(AddressOf CloseWaitDialog), New Object() {result})
        Else
            DialogResult = result
            Close()
        End If
    End Sub

    Public Sub ShowErrorMessage(ByVal message As String)
        ' Invoke is synchronous, so the error box is dismissed before GetInviteText returns False
        ' and the dialog closes.
        If InvokeRequired Then
            Invoke(New ShowMessageBox(AddressOf ShowErrorMessage), New Object() {message})
        Else
            MessageBox.Show(Me, message, ProductTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Public Function GetInviteText() As Boolean

        Try
            Addtrace("Entering GetInviteText")

            Using client As New clsDalmevelWebCalls

                Dim addPIN, hasScheduledRoom, preferredRoom As Boolean, ServerActual As String = String.Empty
                hasScheduledRoom = False
                preferredRoom = False
                addPIN = False

                Try
                    'Get current registry settings that Addtrace()/Localize() hasn't already cached...
                    Using key As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                        ' A missing value reads as 0. hasScheduledRoom and preferredRoom are true
                        ' for any nonzero value, but addPIN only for exactly 1, so a stored 2 sets
                        ' hasScheduledRoom and leaves addPIN False.
                        hasScheduledRoom = Convert.ToInt32(key.GetValue("hasScheduledRoom", 0)) <> 0
                        preferredRoom = Convert.ToInt32(key.GetValue("preferredRoom", 0)) <> 0
                        addPIN = Convert.ToInt32(key.GetValue("addPIN", 0)) = 1
                        key.GetValue("ServerActual", "").ToString()
                        'Log in under the current user
                        If String.IsNullOrEmpty(ServerActual) Then
                            ' Any registry or login exception is swallowed by the empty Catch. The
                            ' flags then stay False, which routes control into the account-info
                            ' branch below.
                            ServerActual = GetServerURL(Nothing)
                            client.LogIn(GetUserID, GetPassword, ServerActual)
                            key.SetValue("ServerActual", ServerActual, Microsoft.Win32.RegistryValueKind.String)
                        End If
                    End Using
                Catch
                End Try

                'If the user has never created a scheduled room using this plugin
                'or if "Send my preferred room information instead of my temporary conference information" is turned on
                If preferredRoom OrElse hasScheduledRoom = False Then

                    If client.GetAccountInfo(Nothing, Nothing, Nothing) = False Then
                        ShowErrorMessage(My.Resources.ScheduleMeetingFailed)
                        Return False
                    End If

                    ' A Nothing RoomURL is treated as fatal. An empty one means no room exists
                    ' yet, so a room is created and the account info is fetched again before
                    ' checking once more.
                    If client.RoomURL Is Nothing Then
                        ShowErrorMessage(My.Resources.UnableToRetrieveConferenceInfo)
                        Return False
                    ElseIf String.IsNullOrEmpty(client.RoomURL) = True Then
                        'Room does not exist so create one
                        client.CreateRoomURL()
                        'Now get room info
                        client.GetAccountInfo(Nothing, Nothing, Nothing)

                        'If we still couldn't find a room then bail
                        If String.IsNullOrEmpty(client.RoomURL) Then
                            ShowErrorMessage(My.Resources.UnableToRetrieveConferenceInfo)
                            Return False
                        End If
                    End If

                    ' GetMeetingBody supplies client.BodyText, which becomes the invite.
                    If client.GetMeetingBody() = False Then
                        ShowErrorMessage(My.Resources.ScheduleMeetingFailed)
                        Return False
                    End If

                    Me.InviteText = client.BodyText

                Else 'Create scheduled room instead

                    ' The scheduled-room branch takes its invite text directly from the BodyText
                    ' left by CreateScheduledRoom.
                    If client.CreateScheduledRoom(addPIN) = False Then
                        ShowErrorMessage(My.Resources.ScheduledRoomIsDisabled)
                        Return False
                    End If

                    Me.InviteText = client.BodyText

                End If

            End Using  'client 

            Addtrace("Exiting GetInviteText")
            Return True

        Catch ex As Exception
            Addtrace("Exception in GetInviteText: " & ex.ToString)

        End Try

        ' Reached only after an exception, since every other path has already returned.
        Return False

    End Function

End Class
