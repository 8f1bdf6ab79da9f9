' Provides the Outlook options page where the user enters server, user name and password and picks
' scheduling preferences, which are kept under the current user's registry key. Outlook hosts the
' control through the PropertyPage interface. Load fills the controls from the stored settings,
' the change handlers raise the dirty flag through the page site, and Apply writes the values back
' and refreshes the add-in ribbon. The verify button logs in with the entered credentials, records
' the confirmed server address and whether the scheduled-room feature exists, and shows or hides
' the scheduling controls to match. isDirty, actualServerURL and hasScheduledRoom carry state
' between these handlers.
Option Explicit On
Option Strict On

Imports System.Reflection
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

<System.Runtime.InteropServices.ComVisible(True)> _
Partial Public Class DalmevelPropertyPage
    Implements Outlook.PropertyPage

    ''' <summary>
    ''' Backs Dirty; it changes only through SetDirtyFlag, and only while a page site is known.
    ''' </summary>
    Private isDirty As Boolean
    Private myPropSite As Outlook.PropertyPageSite
    Private m_caption As String
    ''' <summary>
    ''' Whether the account offers scheduled rooms, set by a verify or read from the registry; it
    ''' drives the scheduling controls' visibility and whether chkAddPIN can be enabled.
    ''' </summary>
    Private hasScheduledRoom As Boolean
    ''' <summary>
    ''' Server address confirmed by the last successful verify, cleared when verify fails or the
    ''' server text is edited, so Apply stores ServerActual only for an address that logged in.
    ''' </summary>
    Private actualServerURL As String = String.Empty

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblProductName.Text = lblProductName.Text.Replace("[ProductTitle]", ProductTitle)
        lblProductVersion.Text = lblProductVersion.Text.Replace("[ProductVersion]", ProductVersion)
        FixFormLabelTexts(Me)
    End Sub

    ''' <summary>
    ''' Outlook calls this to commit the page's edits; every text value is trimmed before it is
    ''' stored.
    ''' </summary>
    Public Sub Apply() Implements Microsoft.Office.Interop.Outlook.PropertyPage.Apply
        Addtrace("Applying changes to option page")

        'save dirty properties
        Using reg As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath)
            reg.SetValue("Server", txtServer.Text.Trim)
            reg.SetValue("ServerActual", actualServerURL, RegistryValueKind.String)
            Dim crypt As New CryptoProvider
            ' A blank user name is stored as an empty string rather than passed through
            ' EncryptStringUTF8, and the password below follows the same rule.
            If Not txtUserName.Text.Trim = "" Then
                reg.SetValue("userName", crypt.EncryptStringUTF8(txtUserName.Text.Trim))
            Else
                reg.SetValue("userName", "")
            End If
            If Not txtPassword.Text.Trim = "" Then
                reg.SetValue("userPass", crypt.EncryptStringUTF8(txtPassword.Text.Trim))
            Else
                reg.SetValue("userPass", "")
            End If
            ' Booleans are written as DWord values, which Load reads back through Convert.ToInt32
            ' with nonzero meaning True.
            reg.SetValue("hasScheduledRoom", hasScheduledRoom, RegistryValueKind.DWord)
            reg.SetValue("preferredRoom", rbPreferredRoom.Checked, RegistryValueKind.DWord)
            reg.SetValue("addPIN", chkAddPIN.Checked, RegistryValueKind.DWord)

            ' Clearing the flag tells Outlook through the site that nothing remains to apply.
            SetDirtyFlag(False)

            ' Invalidating makes Office ask the ribbon callbacks again, so they reflect the saved
            ' settings.
            If Not Globals.ThisAddIn.ribbon Is Nothing Then
                Globals.ThisAddIn.ribbon.Invalidate()
            End If
        End Using
    End Sub

    Public ReadOnly Property Dirty() As Boolean Implements Microsoft.Office.Interop.Outlook.PropertyPage.Dirty
        Get
            Return isDirty
        End Get
    End Property

    Public Property PropSite() As Microsoft.Office.Interop.Outlook.PropertyPageSite Implements Microsoft.Office.Interop.Outlook.PropertyPage.PropSite
        Set(ByVal value As Microsoft.Office.Interop.Outlook.PropertyPageSite)
            myPropSite = value
        End Set
        Get
            Return myPropSite
        End Get
    End Property

    Public Sub GetPageInfo(ByRef HelpFile As String, ByRef HelpContext As Integer) Implements Microsoft.Office.Interop.Outlook.PropertyPage.GetPageInfo
    End Sub

    ''' <summary>
    ''' Drops the site reference so the disposed page no longer holds the Outlook object.
    ''' </summary>
    Private Sub DalmevelPropertyPage_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        myPropSite = Nothing
    End Sub

    Private Sub DalmevelPropertyPage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Addtrace("Property page is loading ...")

        ' When PropSite has not been assigned yet, the site is fetched from the control's OLE
        ' client site by reflection over the Windows Forms IOleObject interface; TryCast leaves it
        ' Nothing if that site is not a PropertyPageSite.
        If (myPropSite Is Nothing) Then
            Dim t As System.Type = GetType(System.Windows.Forms.UserControl)
            Dim ut As System.Type = t.Assembly.GetType("System.Windows.Forms.UnsafeNativeMethods+IOleObject")
            Dim m As MethodInfo = ut.GetMethod("GetClientSite")
            myPropSite = TryCast(m.Invoke(Me, Nothing), Outlook.PropertyPageSite)
        End If

        'get the options and apply them to the form
        txtUserName.Text = GetUserID()
        txtPassword.Text = GetPassword()
        txtServer.Text = GetServerAddress()

        ' Any registry or conversion error is swallowed, leaving the controls with their designer
        ' defaults and the fields as they were.
        Try
            Using reg As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath)
                actualServerURL = reg.GetValue("ServerActual", "").ToString
                hasScheduledRoom = Convert.ToInt32(reg.GetValue("hasScheduledRoom", 0)) <> 0
                ShowSchedulingOptions(hasScheduledRoom)
                ' Both radio buttons come from the same preferredRoom value: 0 checks
                ' rbScheduledRoom, and any other value, such as 1, checks rbPreferredRoom.
                rbScheduledRoom.Checked = Convert.ToInt32(reg.GetValue("preferredRoom", 0)) = 0
                chkAddPIN.Checked = Convert.ToInt32(reg.GetValue("addPIN", 0)) = 1
                rbPreferredRoom.Checked = Convert.ToInt32(reg.GetValue("preferredRoom", 0)) <> 0
            End Using
        Catch
        End Try

        ' Filling the text boxes and check boxes above fires the change handlers, which mark the
        ' page dirty; this reset keeps an untouched page from looking edited.
        SetDirtyFlag(False)
        Addtrace("Option page loaded")
    End Sub

    ''' <summary>
    ''' Without a site the call does nothing; with one, OnStatusChange makes Outlook read Dirty
    ''' again.
    ''' </summary>
    Private Sub SetDirtyFlag(ByVal dirty As Boolean)
        If Not (Me.myPropSite Is Nothing) Then
            isDirty = dirty
            Me.myPropSite.OnStatusChange()
        End If
    End Sub

    ''' <summary>
    ''' Layout is suspended so the six visibility changes are laid out once, on ResumeLayout.
    ''' </summary>
    Private Sub ShowSchedulingOptions(ByVal visible As Boolean)
        Me.SuspendLayout()
        Me.lblSchedulingOptions.Visible = visible
        Me.lblLine2.Visible = visible
        Me.lblScheduleInfo.Visible = visible
        Me.rbScheduledRoom.Visible = visible
        Me.chkAddPIN.Visible = visible
        Me.rbPreferredRoom.Visible = visible
        Me.Update()
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' DispId -518 is the standard COM caption dispatch ID, through which Outlook reads the page's
    ''' tab caption, kept here in m_caption.
    ''' </summary>
    <System.Runtime.InteropServices.DispId(-518)> _
    Public Overrides Property Text() As String
        Set(ByVal Value As String)
            m_caption = Value
        End Set
        Get
            Return m_caption
        End Get
    End Property

    ''' <summary>
    ''' Any edit to the server address voids a prior verification, so the next Apply stores an empty
    ''' ServerActual until verify succeeds again.
    ''' </summary>
    Private Sub txtServer_SettingChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtServer.TextChanged
        SettingChanged(sender, e)
        actualServerURL = String.Empty
    End Sub

    ''' <summary>
    ''' rbPreferredRoom has its own handler, which also recalculates chkAddPIN.Enabled.
    ''' </summary>
    Private Sub SettingChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged, txtUserName.TextChanged, chkAddPIN.CheckedChanged, rbScheduledRoom.CheckedChanged
        SetDirtyFlag(True)
    End Sub

    ''' <summary>
    ''' The same trimmed credentials and server text are sent for both the login and the feature
    ''' check.
    ''' </summary>
    Private Sub cmdVerify_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdVerify.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.Update()
            Using dalmevelCalls As New clsDalmevelWebCalls()
                Dim fixedServerURL As String = txtServer.Text.Trim
                Dim isLoggedIn As Boolean = dalmevelCalls.LogIn(txtUserName.Text.Trim, txtPassword.Text.Trim, fixedServerURL)
                If isLoggedIn Then
                    actualServerURL = fixedServerURL
                    hasScheduledRoom = dalmevelCalls.HasScheduledRoomFeature(txtUserName.Text.Trim, txtPassword.Text.Trim, fixedServerURL)
                    ShowSchedulingOptions(hasScheduledRoom)
                    ' Called directly to recompute chkAddPIN.Enabled for the new hasScheduledRoom
                    ' value.
                    rbPreferredRoom_CheckedChanged(Nothing, Nothing)
                    MsgBox(My.Resources.AuthSuccess, MsgBoxStyle.Information, ProductTitle)
                Else
                    actualServerURL = String.Empty
                    hasScheduledRoom = False
                    ShowSchedulingOptions(False)
                    MsgBox(dalmevelCalls.LastError, MsgBoxStyle.Critical, ProductTitle)
                End If
            End Using
        Catch ex As Exception
            Addtrace("Exception in btnVerify_Click: " & ex.ToString)
        Finally
            ' Runs whether the login succeeded, failed or threw, so the page is marked dirty and
            ' Apply will store the verify outcome.
            SetDirtyFlag(True)
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub rbPreferredRoom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbPreferredRoom.CheckedChanged
        ' Example: hasScheduledRoom True with rbPreferredRoom unchecked gives Enabled True, while
        ' checking rbPreferredRoom or lacking the feature gives False.
        chkAddPIN.Enabled = hasScheduledRoom AndAlso Not rbPreferredRoom.Checked
        SetDirtyFlag(True)
    End Sub

    Private Sub pbLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Process.Start("http://www.vendor.example/")
        Catch ex As Exception
            Addtrace("Exception in pbLogo_Click: " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the logo resource at the panel's top-left corner on each repaint.
    ''' </summary>
    Private Sub pnlLogo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlLogo.Paint
        Dim g As Graphics = e.Graphics
        g.DrawImage(My.Resources.dalmevel, New Point(0, 0))
    End Sub

    ''' <summary>
    ''' Opens the vendor web page in the default browser; a failure to start it is only traced.
    ''' </summary>
    Private Sub pnlLogo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pnlLogo.Click
        Try
            Process.Start("http://www.vendor.example/")
        Catch ex As Exception
            Addtrace("Exception in pnlLogo_Click: " & ex.ToString)
        End Try
    End Sub

End Class
