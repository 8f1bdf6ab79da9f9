' Supplies the add-in's ribbon XML, chosen by the Outlook UI language, and answers the ribbon's
' callbacks. Office loads the markup through GetCustomUI and hands the IRibbonUI to Ribbon_Load.
' It then asks GetEnabled and GetVisible for each control id and routes clicks through Action to
' the add-in's process_action. Invalidate has the add-in's ribbon reference request those answers
' again.
Option Explicit On

Imports System.IO
Imports System.Xml
Imports System.Resources
Imports Microsoft.Win32
Imports Microsoft.Office.Core
Imports Microsoft.Office.Tools.Ribbon
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices

<ComVisible(True)> _
Public Class DalmevelRibbon
    Implements Office.IRibbonExtensibility

    ''' <summary>
    ''' IRibbonUI handed over by Office when the ribbon loads.
    ''' </summary>
    Private ribbon As Office.IRibbonUI

    Public Function GetCustomUI(ByVal ribbonID As String) As String Implements Office.IRibbonExtensibility.GetCustomUI
        Dim ribbonXml As String = Nothing
        Dim stream As Stream
        Dim streamReader As StreamReader

        Dim languageID As Integer = Globals.ThisAddIn.Application.LanguageSettings.LanguageID(MsoAppLanguageID.msoLanguageIDUI)
        ' The resource name is the UI language ID appended to "LanviNor.ribbon.xml", e.g. 1033
        ' gives "LanviNor.ribbon.xml1033". A language with no matching resource yields Nothing
        ' here, and the StreamReader constructor then throws.
        stream = Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("LanviNor.ribbon.xml" & languageID)
        streamReader = New System.IO.StreamReader(stream)
        ribbonXml = streamReader.ReadToEnd()
        streamReader.Close()
        stream.Close()

        Return ribbonXml
    End Function

    Public Sub Ribbon_Load(ByVal ribbon As Office.IRibbonUI)
        Me.ribbon = ribbon
    End Sub

#Region "Ribbon Callbacks"
    ''' <summary>
    ''' Passes only the control id, so process_action decides what each button does.
    ''' </summary>
    Public Sub Action(ByVal cntrl As IRibbonControl)
        Globals.ThisAddIn.process_action(cntrl.Id)
    End Sub

    ''' <summary>
    ''' The process check runs each time Office asks, and every control other than Launchbar is
    ''' enabled.
    ''' </summary>
    Public Function GetEnabled(ByVal cntrl As IRibbonControl) As Boolean
        Select Case cntrl.Id
            Case "Launchbar"
                ' Launchbar stays enabled only while no DalmevelDesktopInterface process is
                ' running, so the launcher cannot be started twice.
                Dim instance As Process() = Process.GetProcessesByName("DalmevelDesktopInterface")
                If instance.Length = 0 Then
                    Return True
                End If
                Return False
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' Ids not listed are hidden. DalmevelScheduleTab needs both the Upcoming registry setting and
    ''' the add-in's tab being visible, and NewDalmevelBridgeConference follows the add-in's own
    ''' control.
    ''' </summary>
    Public Function GetVisible(ByVal cntrl As IRibbonControl) As Boolean
        Select Case cntrl.Id
            Case "DalmevelScheduleTab"
                If MyRegistry.GetRegistry(MyRegistry.Registry_type.Upcoming) Then
                    Return Globals.ThisAddIn.DalmevelScheduleTab.Visible
                End If
                Return False
            Case "NewDalmevelBridgeConference"
                Return Globals.ThisAddIn.NewDalmevelBridgeConference.Visible
            Case "New_DalmevelRoom_Conference", "DalmevelTab"
                Return True
            Case Else
                Return False
        End Select
    End Function
#End Region

    ''' <summary>
    ''' Makes Office call GetEnabled and GetVisible again; for example, Launchbar becomes enabled
    ''' once the DalmevelDesktopInterface process has exited.
    ''' </summary>
    Public Sub Invalidate()
        If Globals.ThisAddIn.ribbon IsNot Nothing Then
            Globals.ThisAddIn.ribbon.Invalidate()
        End If
    End Sub
End Class
