' Supplies Outlook's custom ribbon XML and the callbacks that XML names. GetCustomUI picks a
' resource for each ribbon ID and fills in the product name. Office then calls Ribbon_Load, whose
' IRibbonUI is kept so Invalidate can make Office re-query the label, visibility and image
' callbacks. Button callbacks turn the ribbon context into an item list or inspector and hand it
' to ExplorerColWrapper. The click callbacks and the folder and selection visibility callbacks log
' and swallow their exceptions.
Imports Office = Microsoft.Office.Core
Imports Outlook = Microsoft.Office.Interop.Outlook

''' <summary>
''' COM-visible so Office can reach this class and invoke its callbacks by the names given in the
''' ribbon XML.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
Public Class Ribbon
    Implements Microsoft.Office.Core.IRibbonExtensibility
    ''' <summary>
    ''' Nothing until Office calls Ribbon_Load.
    ''' </summary>
    Public ribbon As Office.IRibbonUI
    Public Sub New()
    End Sub

#Region "IRibbonExtensibility Members"

    Public Function GetCustomUI(ByVal ribbonID As String) As String Implements Office.IRibbonExtensibility.GetCustomUI
        Dim strRibbonXML As String = String.Empty

        Try
            ' Each Outlook window type gets its own XML. Any other ribbon ID returns an empty
            ' string, meaning no custom UI there.
            If ribbonID = "Microsoft.Outlook.Contact" Then
                strRibbonXML = My.Resources.RibbonContact
            ElseIf ribbonID = "Microsoft.Outlook.Appointment" Then
                strRibbonXML = My.Resources.RibbonAppointment
            ElseIf ribbonID = "Microsoft.Outlook.Task" Then
                strRibbonXML = My.Resources.RibbonTask
            ElseIf ribbonID = "Microsoft.Outlook.Mail.Read" Then
                strRibbonXML = My.Resources.RibbonMail
            ElseIf ribbonID = "Microsoft.Outlook.Mail.Compose" Then
                strRibbonXML = My.Resources.RibbonMailCompose
            ElseIf ribbonID = "Microsoft.Outlook.Explorer" Then
                strRibbonXML = My.Resources.RibbonExplorer
            End If

            ' Every {{ProductName}} token is replaced, so a label written as {{ProductName}}
            ' Meeting shows the product name followed by Meeting.
            strRibbonXML = strRibbonXML.Replace("{{ProductName}}", ProductName)
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in GetCustomUI - " + ex.ToString)
        End Try

        Return strRibbonXML
    End Function

#End Region

    ''' <summary>
    ''' Makes Office re-query every callback of this ribbon. Before Ribbon_Load it does nothing.
    ''' </summary>
    Public Sub Invalidate()
        If (ribbon IsNot Nothing) Then
            ribbon.Invalidate()
        End If
    End Sub

#Region "Ribbon Callbacks"
    Public Sub Ribbon_Load(ByVal ribbonUI As Office.IRibbonUI)
        ribbon = ribbonUI
    End Sub

    Public Sub btnSchedule_Click(ByVal ribbonCtrl As Office.IRibbonControl)
        Try
            mdlDalmevel.Addtrace("Entering btnSchedule_Click")
            Dim arrItems As Object = Nothing
            ' Selection comes from a context menu, Inspector from an open item and Explorer from
            ' the main window, and each is reduced to something enumerable. An empty selection, or
            ' a failure reading the context, leaves arrItems as Nothing, which is still passed on.
            Try
                If TypeOf ribbonCtrl.Context Is Outlook.Selection Then
                    If ribbonCtrl.Context.Count > 0 Then
                        arrItems = ribbonCtrl.Context
                    End If
                ElseIf TypeOf ribbonCtrl.Context Is Outlook.Inspector Then
                    If ribbonCtrl.Context.CurrentItem IsNot Nothing Then
                        arrItems = New Object() {ribbonCtrl.Context.CurrentItem}
                    End If
                ElseIf TypeOf ribbonCtrl.Context Is Outlook.Explorer Then
                    If ribbonCtrl.Context.Selection.Count > 0 Then
                        arrItems = ribbonCtrl.Context.Selection
                    End If
                End If
            Catch
            End Try

            ExplorerColWrapper.CreateDalmevelMeeting(arrItems)
            mdlDalmevel.Addtrace("Exiting btnSchedule_Click")
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in btnSchedule_Click: " + ex.ToString)
        End Try
    End Sub

    Public Sub btnInsert_Click(ByVal ribbonCtrl As Office.IRibbonControl)
        Try
            mdlDalmevel.Addtrace("Entering btnInsert_Click")
            ' For a mail whose Sent flag is True, a Reply All is created and shown, and the
            ' meeting details go into that reply's inspector rather than the original message.
            ' Otherwise the current context is used as is.
            If TypeOf ribbonCtrl.Context.CurrentItem Is Outlook.MailItem AndAlso ribbonCtrl.Context.CurrentItem.Sent Then
                Dim objItem As Outlook.MailItem = ribbonCtrl.Context.CurrentItem.ReplyAll()
                objItem.Display()
                ExplorerColWrapper.ScheduleDalmevelMeeting(objItem.GetInspector, False, False)
            Else
                ExplorerColWrapper.ScheduleDalmevelMeeting(ribbonCtrl.Context, False, False)
            End If

            mdlDalmevel.Addtrace("Exiting btnInsert_Click")
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in btnInsert_Click: " + ex.ToString)
        End Try
    End Sub

    Public Sub btnInsertSignature_Click(ByVal ribbonCtrl As Office.IRibbonControl)
        Try
            mdlDalmevel.Addtrace("Entering btnInsert_Click")
            ' Same call as the Insert button except that the third argument is True.
            ExplorerColWrapper.ScheduleDalmevelMeeting(ribbonCtrl.Context, False, True)
            mdlDalmevel.Addtrace("Exiting btnInsert_Click")
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in btnInsert_Click: " + ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' True only while the active explorer shows a folder whose default item type is appointments.
    ''' No explorer, or any error, gives False. The folder and explorer COM references are released
    ''' right after use.
    ''' </summary>
    Public Function TableView_GetVisible(ByVal ribbonCtrl As Office.IRibbonControl) As Boolean
        Dim blnVisible As Boolean = False

        Try
            Dim olExplorer As Outlook.Explorer = Globals.ThisAddIn.Application.ActiveExplorer

            If olExplorer IsNot Nothing Then
                Dim olCurFolder As Outlook.MAPIFolder = olExplorer.CurrentFolder
                If olCurFolder IsNot Nothing Then
                    blnVisible = (olCurFolder.DefaultItemType = Outlook.OlItemType.olAppointmentItem)
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(olCurFolder)
                End If
                System.Runtime.InteropServices.Marshal.ReleaseComObject(olExplorer)
            End If
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in TableView_GetVisible - " + ex.ToString)
        End Try
        Return blnVisible
    End Function

    Public Function MultipleItems_GetVisible(ByVal ribbonCtrl As Office.IRibbonControl) As Boolean
        Try
            Dim arrItems As Object = Nothing
            ' Uses the same context reduction as btnSchedule_Click and returns True as soon as one
            ' item is a ContactItem. A selection of two mails and one contact gives True, and an
            ' empty selection gives False.
            If TypeOf ribbonCtrl.Context Is Outlook.Selection Then
                If ribbonCtrl.Context.Count > 0 Then
                    arrItems = ribbonCtrl.Context
                End If
            ElseIf TypeOf ribbonCtrl.Context Is Outlook.Inspector Then
                If ribbonCtrl.Context.CurrentItem IsNot Nothing Then
                    arrItems = New Object() {ribbonCtrl.Context.CurrentItem}
                End If
            ElseIf TypeOf ribbonCtrl.Context Is Outlook.Explorer Then
                If ribbonCtrl.Context.Selection.Count > 0 Then
                    arrItems = ribbonCtrl.Context.Selection
                End If
            End If

            If arrItems IsNot Nothing Then
                For Each objItem As Object In CType(arrItems, IEnumerable)
                    If TypeOf objItem Is Outlook.ContactItem Then
                        Return True
                    End If
                Next
            End If
        Catch ex As Exception
            mdlDalmevel.Addtrace("Exception in MultipleItems_GetVisible - " + ex.ToString)
        End Try

        Return False
    End Function

    Public Function SignatureVisible(ByVal ctrlRibbon As Office.IRibbonControl) As Boolean
        ' blnSigTabExists is never changed, so this returns False and SignatureNotVisible returns
        ' True.
        Dim blnSigTabExists As Boolean = False

        Return blnSigTabExists
    End Function

    Public Function SignatureNotVisible(ByVal ctrlRibbon As Office.IRibbonControl) As Boolean
        Return Not SignatureVisible(ctrlRibbon)
    End Function

#End Region

#Region "btnGetLabel_Callback"
    ''' <summary>
    ''' Label callbacks whose strings are read again each time Office queries them, such as after
    ''' Invalidate.
    ''' </summary>
    Public Function GetCompanyName(ByVal ribbonCtrl As Office.IRibbonControl) As String
        Return CompanyName
    End Function

    Public Function GetInsertButtonLabel(ByVal ribbonCtrl As Office.IRibbonControl) As String
        Return My.Resources.InsertDalmevelMeetingInfo
    End Function

    Public Function GetMeetButtonLabel(ByVal ribbonCtrl As Office.IRibbonControl) As String
        Return My.Resources.MeetViaDalmevel
    End Function
#End Region
#Region "btnGetNewButtonLabel_Callback"
    Public Function GetNewButtonLabel(ByVal ribbonCtrl As Office.IRibbonControl) As String
        Return My.Resources.NewDalmevelMeeting
    End Function
#End Region


    Public Function GetImage(ByVal imageName As String) As stdole.IPictureDisp
        ' Only ImageDalmevel maps to an image, converted from the dalmevel resource by
        ' ConvertImage.Convert. Any other name returns Nothing.
        Select Case imageName
            Case "ImageDalmevel"
                Return ConvertImage.Convert(My.Resources.dalmevel)
            Case Else
                Return Nothing
        End Select
    End Function

End Class
