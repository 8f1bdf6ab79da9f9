' The ribbons as Office joins them: the add-in's XML for a ribbon id, its callbacks found by the
' names in the XML and called on the add-in's ribbon object. A callback that throws is reported
' on the output, and the host goes on.
Imports System.Reflection
Imports System.Xml.Linq
Imports Office = Microsoft.Office.Core

Public Class HostRibbon

    ''' <summary>
    ''' Only this customUI namespace is read, but Office also loads ribbon XML written in its 2009
    ''' customUI namespace, and this stub would find no groups or buttons in such XML.
    ''' </summary>
    Private Shared ReadOnly Ns As XNamespace = "http://schemas.microsoft.com/office/2006/01/customui"

    Public ReadOnly Id As String
    Private ReadOnly service As Object
    Private ReadOnly xml As XElement
    Private ReadOnly context As Func(Of Object)
    Public ReadOnly Output As IO.TextWriter
    ''' <summary>Each button as last read: id, label, visible.</summary>
    Public ReadOnly Buttons As New List(Of Tuple(Of String, String, Boolean))
    Public GroupLabel As String

    ''' <summary>
    ''' Loads the ribbon id's XML (Nothing when the add-in gives none) and calls its onLoad with the
    ''' host's ribbon UI.
    ''' </summary>
    Public Shared Function Load(ByVal service As Object, ByVal id As String, ByVal context As Func(Of Object), ByVal output As IO.TextWriter, ByVal ribbonUI As Office.IRibbonUI) As HostRibbon
        Dim customUI As String = CType(service, Office.IRibbonExtensibility).GetCustomUI(id)
        If String.IsNullOrEmpty(customUI) Then Return Nothing
        Dim ribbon As New HostRibbon(service, id, XElement.Parse(customUI), context, output)
        ribbon.Callback(CStr(ribbon.xml.Attribute("onLoad")), ribbonUI)
        For Each image As String In ribbon.xml.Descendants().Select(Function(e) CStr(e.Attribute("image"))).Where(Function(name) name IsNot Nothing).Distinct()
            ribbon.Callback(CStr(ribbon.xml.Attribute("loadImage")), image)
        Next
        ribbon.Refresh()
        Return ribbon
    End Function

    Private Sub New(ByVal service As Object, ByVal id As String, ByVal xml As XElement, ByVal context As Func(Of Object), ByVal output As IO.TextWriter)
        Me.service = service
        Me.Id = id
        Me.xml = xml
        Me.context = context
        Me.Output = output
    End Sub

    Public Sub Refresh()
        ' Only the first group's label is kept, whereas Office shows every group the XML declares.
        Dim group As XElement = xml.Descendants(Ns + "group").FirstOrDefault()
        If group IsNot Nothing Then GroupLabel = Text(group, "label")
        Buttons.Clear()
        For Each button As XElement In xml.Descendants(Ns + "button")
            Dim visible As Object = If(button.Attribute("getVisible") IsNot Nothing, Callback(CStr(button.Attribute("getVisible")), Control(button)), If(CStr(button.Attribute("visible")), "true"))
            Buttons.Add(Tuple.Create(CStr(button.Attribute("id")), Text(button, "label"), CStr(visible).ToLower() = "true"))
        Next
    End Sub

    ''' <summary>Calls the button's onAction; False when the ribbon has no such button.</summary>
    Public Function Click(ByVal buttonId As String) As Boolean
        Dim button As XElement = xml.Descendants(Ns + "button").FirstOrDefault(Function(b) CStr(b.Attribute("id")).EndsWith(buttonId))
        If button Is Nothing Then Return False
        Callback(CStr(button.Attribute("onAction")), Control(button))
        Return True
    End Function

    Private Function Text(ByVal element As XElement, ByVal name As String) As String
        Dim getter As String = CStr(element.Attribute("get" & Char.ToUpper(name(0)) & name.Substring(1)))
        Return If(getter Is Nothing, CStr(element.Attribute(name)), CStr(Callback(getter, Control(element))))
    End Function

    Private Function Control(ByVal element As XElement) As HostRibbonControl
        Return New HostRibbonControl(CStr(element.Attribute("id")), context())
    End Function

    Private Function Callback(ByVal name As String, ByVal argument As Object) As Object
        If name Is Nothing Then Return Nothing
        Try
            Dim method As MethodInfo = service.GetType().GetMethod(name)
            If method Is Nothing Then Throw New MissingMethodException(service.GetType().Name, name)
            Return method.Invoke(service, New Object() {argument})
        Catch ex As Exception
            Dim cause As Exception = If(TypeOf ex Is TargetInvocationException, ex.InnerException, ex)
            Output.WriteLine(String.Format("{0}: callback {1} failed: {2}: {3}", Id, name, cause.GetType().Name, cause.Message))
            Return Nothing
        End Try
    End Function
End Class

Public Class HostRibbonControl
    Implements Office.IRibbonControl

    Public ReadOnly Id As String
    Private ReadOnly contextObject As Object

    Public Sub New(ByVal id As String, ByVal context As Object)
        Me.Id = id
        contextObject = context
    End Sub

    Public ReadOnly Property Context() As Object Implements Office.IRibbonControl.Context
        Get
            Return contextObject
        End Get
    End Property
End Class
