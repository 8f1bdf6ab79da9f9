' Runs as a setup custom-action installer. Install shows the configuration dialog after the base
' install, parented to a running msiexec window when one is found. Uninstall removes the current
' user's settings key tree. Context parameters gate both steps, so a prior install skips the
' dialog and an upgrade keeps the settings.
Imports System.Configuration.Install
Imports System.ComponentModel
Imports System.Security.Permissions
Imports System
Imports Microsoft.Win32
Imports System.Diagnostics

<System.ComponentModel.RunInstaller(True)> Public Class DalmevelInstaller
    Inherits System.Configuration.Install.Installer

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'Installer overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    Public Sub New()
        MyBase.New()
        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    Public Overrides Sub Install(ByVal savedState As IDictionary)
        MyBase.Install(savedState)

        ' Only a present and non-empty prevInstalled value skips the dialog. For example,
        ' prevInstalled=1 returns here, while a missing or empty value continues.
        If (Me.Context.Parameters.ContainsKey("prevInstalled") AndAlso Not String.IsNullOrEmpty(Me.Context.Parameters("prevInstalled"))) Then
            Return
        End If

        ' Any failure while locating the window or showing the dialog is swallowed, so it never
        ' makes Install fail.
        Try

            Dim hWndMSI As IntPtr = IntPtr.Zero
            Dim lstMsiProcs As Process() = Process.GetProcessesByName("msiexec")

            If (lstMsiProcs IsNot Nothing AndAlso lstMsiProcs.Length > 0) Then
                For Each p As Process In lstMsiProcs
                    If (Not String.IsNullOrEmpty(p.MainWindowTitle) AndAlso
                        p.MainWindowTitle.StartsWith(ProductTitle, StringComparison.OrdinalIgnoreCase)) Then

                        hWndMSI = p.MainWindowHandle
                        Exit For
                    End If
                Next

                ' No window title starts with ProductTitle, so the first msiexec process is used
                ' instead. Its handle can still be zero, which selects the OutlookWindow owner
                ' below.
                If (hWndMSI = IntPtr.Zero) Then
                    hWndMSI = lstMsiProcs(0).MainWindowHandle
                End If
            End If

            ' Display Dalmevel Install window
            Dim objForm As frmConfiguration = New frmConfiguration
            If (hWndMSI <> IntPtr.Zero) Then
                objForm.ShowDialog(New WindowWrapper(hWndMSI))
            Else
                objForm.ShowDialog(New OutlookWindow)
            End If
        Catch
        End Try

    End Sub

    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        MyBase.Uninstall(savedState)

        ' A non-empty upgradingCode leaves the user's registry settings in place.
        If (Me.Context.Parameters.ContainsKey("upgradingCode") AndAlso Not String.IsNullOrEmpty(Me.Context.Parameters("upgradingCode"))) Then
            Return
        End If

        Try
            ' Errors such as the key not existing are ignored.
            My.Computer.Registry.CurrentUser.DeleteSubKeyTree(mdlDalmevel.GetRegistryPath)
        Catch ex As Exception
        End Try
    End Sub
End Class
