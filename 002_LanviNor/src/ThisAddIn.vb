' Runs an Outlook add-in under the Office tools runtime, which constructs it with a service
' provider and then calls Initialize, FinishInitialization and InitializeDataBindings in that
' order. Initialize fetches the Outlook Application and creates the task pane collection, and
' BeginInit and EndInit bracket the setup until data binding ends. Startup and RequestService both
' read a "sinst" value under the current user's registry path and, when it is "1", show a license
' dialog. Accepting deletes the value, while declining sets eulaChecked, after which neither the
' wrapper nor the ribbon is created.
Imports Microsoft.Win32
Imports Microsoft.Office.Interop

<Global.System.Runtime.InteropServices.ComVisible(False)> _
<Global.Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(0)> _
<Global.System.Security.Permissions.PermissionSet(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Public NotInheritable Class ThisAddIn
    Inherits Global.Microsoft.Office.Tools.AddIn
    Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup

    ''' <summary>
    ''' Created in InitializeControls and disposed in OnShutdown; it must exist before
    ''' BeginInitialization calls BeginInit on it.
    ''' </summary>
    Friend WithEvents CustomTaskPanes As Global.Microsoft.Office.Tools.CustomTaskPaneCollection

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private RuntimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private HostItemHost As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private DataHost As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider

    ''' <summary>
    ''' Filled from the host object in Initialize, so it is Nothing during the constructor.
    ''' </summary>
    Friend WithEvents Application As Global.Microsoft.Office.Interop.Outlook.Application

    ''' <summary>
    ''' Stays Nothing when Startup exits because the license was declined.
    ''' </summary>
    Public myApplicationWrapper As ApplicationWrapper

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal RuntimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider)
        ' The base receives the host item provider taken from the same callback, which is also
        ' kept for the service lookups in Initialize.
        MyBase.New(CType(RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider), RuntimeCallback, "AddIn", Nothing, "ThisAddIn")
        Me.RuntimeCallback = RuntimeCallback
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub Initialize() Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.Initialize
        Me.HostItemHost = CType(Me.RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)), Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider)
        Me.DataHost = CType(Me.RuntimeCallback.GetService(GetType(Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)), Global.Microsoft.VisualStudio.Tools.Applications.Runtime.ICachedDataProvider)
        Dim hostObject As Object = Nothing
        ' The host object comes back through the ByRef third argument, not a return value.
        Me.HostItemHost.GetHostObject("Microsoft.Office.Interop.Outlook.Application", "Application", hostObject)
        Me.Application = CType(hostObject, Global.Microsoft.Office.Interop.Outlook.Application)
        ' Registered before the init steps so code run by them can reach this instance through
        ' Globals.
        Globals.ThisAddIn = Me
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        ' BeginInitialization must stay after InitializeControls, otherwise CustomTaskPanes is
        ' still Nothing when BeginInit is called on it.
        Me.InitializeCachedData()
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
        Me.BeginInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub FinishInitialization() Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.FinishInitialization
        ' OnStartup raises the Startup event, which runs ThisAddIn_Startup below.
        Me.OnStartup()
    End Sub

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub InitializeDataBindings() Implements Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IStartup.InitializeDataBindings
        Me.BindToData()
        ' Closes the BeginInit bracket opened in Initialize, ending the panes before the add-in,
        ' the reverse of the opening order.
        Me.EndInitialization()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Overrides Sub OnShutdown()
        ' Task panes are released before the base class finishes its own shutdown.
        Me.CustomTaskPanes.Dispose()
        MyBase.OnShutdown()
    End Sub

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeCachedData()
        ' With no cached data service there is nothing to fill, so the step is skipped.
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub BindToData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        ' Unlike InitializeCachedData, this and the other cache helpers use DataHost without a
        ' Nothing check.
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub BeginInitialization()
        Me.BeginInit()
        Me.CustomTaskPanes.BeginInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub EndInitialization()
        Me.CustomTaskPanes.EndInit()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
        Me.CustomTaskPanes = New Global.Microsoft.Office.Tools.CustomTaskPaneCollection(Me.HostItemHost, Me.RuntimeCallback, "CustomTaskPanes", Me, "CustomTaskPanes")
    End Sub

    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponents()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    Private Sub ThisAddIn_Startup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Startup
        ' Trace failures are swallowed so logging can never stop startup.
        Try
            Addtrace("********** ThisAddIn Started **********")
            Addtrace("Version: 2.4.2.0008")
        Catch ex As Exception
        End Try

        ' CreateSubKey opens the key or creates it, so RegKey is not Nothing; a missing "sinst"
        ' value reads as the default "0" and skips the dialog.
        Using RegKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            If RegKey.GetValue("sinst", "0").ToString() = "1" Then
                Dim eu As New frmEula
                ' AndAlso means that once eulaChecked is True the dialog is not shown again and
                ' the Else branch runs directly. For example, with "sinst" = "1" and Cancel
                ' pressed, eulaChecked becomes True and Startup returns before the wrapper is
                ' made.
                If eulaChecked = False AndAlso eu.ShowDialog(New OutlookWindow) = Windows.Forms.DialogResult.OK Then
                    eu.Dispose()
                    ' Removing the value makes later reads fall back to "0", so the dialog does
                    ' not appear again for this user.
                    RegKey.DeleteValue("sinst")
                Else
                    eu.Dispose()
                    eulaChecked = True
                    Exit Sub
                End If
            End If
        End Using

        ' Reached only when "sinst" is not "1" or the license was accepted.
        myApplicationWrapper = New ApplicationWrapper()
    End Sub

    Private Sub ThisAddIn_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
        Try
            ' The handler logs through the same Addtrace call that may have thrown, so a failure
            ' there leaves the handler.
            Addtrace("********** ThisAddIn Exited **********" & vbCrLf)
        Catch ex As Exception
            Addtrace("Exception in ThisAddIn_Shutdown - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the single Ribbon instance handed out by RequestService.
    ''' </summary>
    Friend ribbon As Ribbon
    Protected Overrides Function RequestService(ByVal serviceGuid As Guid) As Object
        Addtrace("ThisAddin.RequestService: guid = " & serviceGuid.ToString)
        ' Only the ribbon extensibility request is handled here, and every other service GUID goes
        ' to the base class.
        If serviceGuid = GetType(Microsoft.Office.Core.IRibbonExtensibility).GUID Then
            Using RegKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey(GetRegistryPath())
                If RegKey.GetValue("sinst", "0").ToString() = "1" Then
                    Dim eu As New frmEula
                    ' Same license check as in Startup, so whichever runs first shows the dialog
                    ' and the other sees the deleted value or eulaChecked set.
                    If eulaChecked = False AndAlso eu.ShowDialog(New OutlookWindow) = Windows.Forms.DialogResult.OK Then
                        eu.Dispose()
                        RegKey.DeleteValue("sinst")
                    Else
                        eu.Dispose()
                        eulaChecked = True
                        ' After a decline, the base class answers instead of the add-in's Ribbon,
                        ' so no custom ribbon is supplied.
                        Return MyBase.RequestService(serviceGuid)
                    End If
                End If
            End Using

            Addtrace("ThisAddin.RequestService: creating ribbon")
            ' Reuses the existing Ribbon when the request repeats instead of building a second
            ' one.
            If ribbon Is Nothing Then
                ribbon = New Ribbon()
            End If
            Return ribbon
        Else
            Return MyBase.RequestService(serviceGuid)
        End If
    End Function
End Class
