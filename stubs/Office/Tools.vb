' Stand-in for the add-in runtime (Microsoft.Office.Tools and
' Microsoft.VisualStudio.Tools.Applications.Runtime): the base class a host creates add-ins from
' and the services it hands them.
Namespace Microsoft.VisualStudio.Tools.Applications.Runtime

    ''' <summary>Marks the class the host creates and starts.</summary>
    <AttributeUsage(AttributeTargets.Class)> _
    Public NotInheritable Class StartupObjectAttribute
        Inherits Attribute

        Public Sub New(ByVal index As Integer)
        End Sub
    End Class

    Public Interface IStartup
        Sub Initialize()
        Sub InitializeDataBindings()
        Sub FinishInitialization()
    End Interface

    Public Interface IRuntimeServiceProvider
        Function GetService(ByVal serviceType As Type) As Object
    End Interface

    Public Interface IHostItemProvider
        Sub GetHostObject(ByVal primaryType As String, ByVal primaryCookie As String, ByRef hostObject As Object)
    End Interface

    Public Interface ICachedDataProvider
        ReadOnly Property IsCacheInitialized() As Boolean
        Sub FillCachedData(ByVal hostItem As Object)
        Sub StartCaching(ByVal hostItem As Object, ByVal memberName As String)
        Sub StopCaching(ByVal hostItem As Object, ByVal memberName As String)
        Function IsCached(ByVal hostItem As Object, ByVal memberName As String) As Boolean
        Function NeedsFill(ByVal hostItem As Object, ByVal memberName As String) As Boolean
    End Interface

End Namespace

Namespace Microsoft.Office.Tools

    ''' <summary>
    ''' Base of an add-in: OnStartup raises Startup, OnShutdown raises Shutdown, and the host asks
    ''' HostRequestService for what the overridable RequestService returns.
    ''' </summary>
    Public Class AddIn
        Implements System.ComponentModel.ISupportInitialize

        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler

        ''' <summary>
        ''' Every argument is ignored here, so nothing reaches the host through this base. The
        ''' runtime's own AddIn keeps these arguments and uses them to reach its host item and
        ''' services.
        ''' </summary>
        Protected Sub New(ByVal hostItemProvider As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider, ByVal runtimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider, ByVal primaryCookie As String, ByVal container As Object, ByVal identifier As String)
        End Sub

        Public Overridable Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Public Overridable Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overridable Function RequestService(ByVal serviceGuid As Guid) As Object
            Return Nothing
        End Function

        Public Function HostRequestService(ByVal serviceGuid As Guid) As Object
            Return RequestService(serviceGuid)
        End Function
    End Class

    ''' <summary>The add-in's task panes; this host shows none.</summary>
    Public Class CustomTaskPaneCollection
        Implements System.ComponentModel.ISupportInitialize, IDisposable

        Public Sub New(ByVal hostItemProvider As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IHostItemProvider, ByVal runtimeCallback As Global.Microsoft.VisualStudio.Tools.Applications.Runtime.IRuntimeServiceProvider, ByVal primaryCookie As String, ByVal container As Object, ByVal identifier As String)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
