' Stand-in for Outlook as the add-in's host: it loads the add-in assembly named on its command line
' as Outlook's add-in runtime does (the StartupObject class, Initialize, InitializeDataBindings,
' FinishInitialization, the ribbon service), raises Application.Startup with one explorer open on
' the calendar, and then takes typed commands, one a line on standard input (see Help).
' Usage: OutlookHost ADDIN.dll
Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualStudio.Tools.Applications.Runtime
Imports Office = Microsoft.Office.Core
Imports Outlook = Microsoft.Office.Interop.Outlook

Module Program
    Sub Main(ByVal args As String())
        Dim host As New Host(Console.Out)
        host.Load(args(0))
        Console.WriteLine(Host.Help)
        Do
            Dim line As String = Console.ReadLine()
            If line Is Nothing Then line = "quit"
            host.Execute(line)
            If line.Trim() = "quit" Then Exit Do
        Loop
    End Sub
End Module

Public Class Host
    Implements IRuntimeServiceProvider, IHostItemProvider, Office.IRibbonUI

    Public Const Help As String = "Commands: folder Calendar|Contacts|Inbox|Tasks; add contact|appointment|mail|task NAME; select NAME[, NAME...]; " &
        "time START END (e.g. 2026-12-16T10:00); open NAME; compose; ribbon ID; click ID BUTTON (ID: Explorer, Contact, Appointment, Task, Mail.Read, Mail.Compose); " &
        "item; options; explorer; close; quit"

    Public ReadOnly Application As New HostApplication()
    Public ReadOnly Output As TextWriter
    Public AddIn As Global.Microsoft.Office.Tools.AddIn
    ''' <summary>What the add-in gave for IRibbonExtensibility (Nothing for none).</summary>
    Public RibbonService As Object
    Private ReadOnly ribbons As New Dictionary(Of String, HostRibbon)

    Public Sub New(ByVal output As TextWriter)
        Me.Output = output
    End Sub

    Public Sub Load(ByVal path As String)
        Dim assembly As Assembly = Assembly.LoadFrom(IO.Path.GetFullPath(path))
        ' What the add-in loads by name comes from its own folder, where it is installed.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(sender, e) As Assembly
                Dim file As String = IO.Path.Combine(IO.Path.GetDirectoryName(assembly.Location), New AssemblyName(e.Name).Name & ".dll")
                Return If(IO.File.Exists(file), Assembly.LoadFrom(file), Nothing)
            End Function
        Dim startupType As Type = assembly.GetTypes().First(Function(t) t.IsDefined(GetType(StartupObjectAttribute), False))
        AddIn = CType(Activator.CreateInstance(startupType, New Object() {Me}), Global.Microsoft.Office.Tools.AddIn)
        Dim startup As IStartup = CType(AddIn, IStartup)
        startup.Initialize()
        startup.InitializeDataBindings()
        startup.FinishInitialization()
        RibbonService = AddIn.HostRequestService(GetType(Office.IRibbonExtensibility).GUID)
        Output.WriteLine("Loaded " & startupType.FullName & If(TypeOf RibbonService Is Office.IRibbonExtensibility, " with its ribbon", " without a ribbon"))
        Application.OpenExplorer("Calendar")
        Application.RaiseStartup()
        Application.AllExplorers.List.Last().RaiseActivate()
        Ribbon("Explorer")
    End Sub

    Public Function GetService(ByVal serviceType As Type) As Object Implements IRuntimeServiceProvider.GetService
        Return If(serviceType Is GetType(IHostItemProvider), Me, Nothing)
    End Function

    ''' <summary>
    ''' Both arguments are ignored, and the application comes back for every request. The runtime's
    ''' provider hands back the host object for the type and cookie asked.
    ''' </summary>
    Public Sub GetHostObject(ByVal primaryType As String, ByVal primaryCookie As String, ByRef hostObject As Object) Implements IHostItemProvider.GetHostObject
        hostObject = Application
    End Sub

    Private ReadOnly Property Explorer() As HostExplorer
        Get
            Return CType(Application.ActiveExplorer, HostExplorer)
        End Get
    End Property

    ''' <summary>The ribbon of the id (after "Microsoft.Outlook."), loaded when first needed.</summary>
    Public Function Ribbon(ByVal id As String) As HostRibbon
        If RibbonService Is Nothing Then Return Nothing
        If Not ribbons.ContainsKey(id) Then
            ribbons(id) = HostRibbon.Load(RibbonService, "Microsoft.Outlook." & id, Function() If(id = "Explorer", CObj(Explorer), Application.OpenInspector), Output, Me)
        End If
        Return ribbons(id)
    End Function

    ''' <summary>The add-in's ribbon UI: reads the loaded ribbons' labels and visibility again.</summary>
    Public Sub Invalidate() Implements Office.IRibbonUI.Invalidate
        For Each ribbon As HostRibbon In ribbons.Values.Where(Function(r) r IsNot Nothing)
            ribbon.Refresh()
        Next
        Output.WriteLine("ribbon invalidated: labels and visibility read again")
    End Sub

    Public Sub Execute(ByVal line As String)
        Dim words As String() = line.Trim().Split(New Char() {" "c}, 2)
        Dim rest As String = If(words.Length > 1, words(1).Trim(), "")
        Try
            Select Case words(0)
                Case "folder"
                    Explorer.Folder = Application.Folders(rest)
                    Explorer.Selected.Clear()
                    Output.WriteLine("folder " & rest)
                Case "add"
                    Dim kind As String() = rest.Split(New Char() {" "c}, 2)
                    Dim item As HostItem = AddItem(kind(0), kind(1))
                    Output.WriteLine("added " & item.GetType().Name.Substring(4) & " """ & item.Subject & """")
                Case "select"
                    Explorer.Selected.Clear()
                    Explorer.Selected.AddRange(rest.Split(","c).Select(Function(name) Explorer.Folder.List.First(Function(i) i.Subject = name.Trim())))
                    Output.WriteLine("selected " & Explorer.Selected.Count)
                Case "time"
                    Dim times As String() = rest.Split(" "c)
                    Explorer.SelectedStart = Date.Parse(times(0))
                    Explorer.SelectedEnd = Date.Parse(times(1))
                    Output.WriteLine("selected time " & Explorer.SelectedStart.ToString("yyyy-MM-dd HH:mm") & " to " & Explorer.SelectedEnd.ToString("yyyy-MM-dd HH:mm"))
                Case "open"
                    Dim item As HostItem = Application.Folders.Values.SelectMany(Function(f) f.List).First(Function(i) i.Subject = rest)
                    Application.Add(item).Display()
                    Output.WriteLine("opened " & item.GetType().Name.Substring(4) & " """ & item.Subject & """")
                Case "compose"
                    Application.Add(New HostMail(Application)).Display()
                    Output.WriteLine("opened a new Mail")
                Case "ribbon"
                    Dim ribbon As HostRibbon = Me.Ribbon(rest)
                    If ribbon Is Nothing Then
                        Output.WriteLine("no ribbon for " & rest)
                    Else
                        ribbon.Refresh()
                        Output.WriteLine("group """ & ribbon.GroupLabel & """")
                        For Each button In ribbon.Buttons
                            Output.WriteLine(String.Format("  {0} ""{1}"" {2}", button.Item1, button.Item2, If(button.Item3, "visible", "hidden")))
                        Next
                    End If
                Case "click"
                    Dim target As String() = rest.Split(" "c)
                    Dim ribbon As HostRibbon = Me.Ribbon(target(0))
                    Output.WriteLine(If(ribbon IsNot Nothing AndAlso ribbon.Click(target(1)), "clicked " & target(1), "no button " & rest))
                Case "item"
                    PrintItem()
                Case "options"
                    Dim pages As New HostPropertyPages()
                    Application.RaiseOptionsPagesAdd(pages)
                    For Each page In pages.Pages
                        Using dialog As New OptionsDialog(CType(page.Item1, Outlook.PropertyPage), CType(page.Item1, Control).Text)
                            Output.WriteLine("options page """ & CType(page.Item1, Control).Text & """: " & dialog.ShowDialog().ToString())
                        End Using
                    Next
                Case "explorer"
                    Application.OpenExplorer(If(rest = "", "Inbox", rest))
                    Output.WriteLine("explorers " & Application.AllExplorers.List.Count)
                Case "close"
                    Explorer.CloseWindow()
                    Output.WriteLine("explorers " & Application.AllExplorers.List.Count)
                Case "quit"
                    Application.RaiseQuit()
                    AddIn.OnShutdown()
                    Output.WriteLine("quit")
                Case Else
                    Output.WriteLine(Help)
            End Select
        Catch ex As Exception
            Output.WriteLine(words(0) & " failed: " & ex.GetType().Name & ": " & ex.Message)
        End Try
    End Sub

    Public Function AddItem(ByVal kind As String, ByVal name As String) As HostItem
        Dim folder As String = New Dictionary(Of String, String) From {{"contact", "Contacts"}, {"appointment", "Calendar"}, {"mail", "Inbox"}, {"task", "Tasks"}}(kind)
        Dim item As HostItem = CType(Application.Folders(folder).Add(), HostItem)
        item.Subject = name
        If TypeOf item Is HostMail Then
            item = New HostMail(Application) With {.Subject = name, .From = "Ann Lee", .IsSent = True}
            item.RecipientNames.Names.Add("Me")
        End If
        Application.Folders(folder).List.Add(item)
        Return item
    End Function

    Private Sub PrintItem()
        Dim inspector As HostInspector = Application.OpenInspector
        If inspector Is Nothing Then
            Output.WriteLine("no open item")
            Return
        End If
        Dim item As HostItem = inspector.Item
        Output.WriteLine(item.GetType().Name.Substring(4) & " """ & item.Subject & """" & If(inspector.Shown, "", " (not displayed)"))
        Dim appointment As HostAppointment = TryCast(item, HostAppointment)
        If appointment IsNot Nothing Then
            Output.WriteLine(String.Format("start {0:yyyy-MM-dd HH:mm}, end {1:yyyy-MM-dd HH:mm}, meeting status {2}", appointment.StartTime, appointment.EndTime, appointment.Status))
        End If
        Output.WriteLine("recipients: " & String.Join("; ", item.RecipientNames.Names))
        Output.WriteLine("body:" & vbLf & item.Body)
        For Each link In item.Links
            Output.WriteLine(String.Format("link ""{0}"" -> {1}", item.Body.Substring(link.Item1, link.Item2), link.Item3))
        Next
    End Sub
End Class
