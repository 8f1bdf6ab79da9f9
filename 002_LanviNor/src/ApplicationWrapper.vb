' Keeps every Outlook explorer window registered with one shared ExplorerHelperClass instance, and
' adds a custom page to Outlook's Options dialog. Startup registers the explorers already open and
' stores the Explorers collection. Storing it enables NewExplorer, which registers windows opened
' later. Quit drops both references.
Imports Microsoft.Office.Interop.Outlook

Public Class ApplicationWrapper
    Private WithEvents Application As Microsoft.Office.Interop.Outlook.Application = Globals.ThisAddIn.Application

    Public WithEvents myExplorers As Explorers
    Public allExplorerHelper As New ExplorerHelperClass

    Public Sub New()
        ' This setting is process-wide, so HTTP requests sent through ServicePointManager include
        ' their body at once instead of waiting for a 100-Continue reply.
        System.Net.ServicePointManager.Expect100Continue = False
    End Sub

    Private Sub myExplorers_NewExplorer(ByVal Explorer As _
    Microsoft.Office.Interop.Outlook.Explorer) Handles myExplorers.NewExplorer
        Addtrace("Opening New Explorer Start")
        allExplorerHelper.AddExplorer(Explorer)
    End Sub

    Private Sub Application_OptionsPagesAdd(ByVal Pages As _
             Microsoft.Office.Interop.Outlook.PropertyPages) Handles Application.OptionsPagesAdd
        Dim dalmevelOptions As New DalmevelPropertyPage

        Addtrace("Entering Application_OptionsPagesAdd")
        Try

            dalmevelOptions.Text = ProductTitle
            Pages.Add(dalmevelOptions, Nothing)

            dalmevelOptions = Nothing
        Catch e As System.SystemException
            Addtrace("Exception in Application_OptionsPagesAdd - " + e.Message)
        Finally
            dalmevelOptions = Nothing
            Addtrace("Exiting Application_OptionsPagesAdd")
        End Try
    End Sub

    Private Sub Application_Quit() Handles Application.Quit
        ' Setting a WithEvents field to Nothing detaches its handlers, so NewExplorer stops
        ' firing.
        myExplorers = Nothing
        allExplorerHelper = Nothing
    End Sub

    Private Sub Application_Startup() Handles Application.Startup
        Addtrace("Entering Application_Startup")
        Dim exp As Explorer

        Try
            ' The NewExplorer handler only runs once this field is assigned, so explorers opened
            ' before Startup are caught by the loop instead.
            myExplorers = Application.Explorers
            For Each exp In myExplorers
                allExplorerHelper.AddExplorer(exp)
            Next
        Catch ex As System.Exception
            Addtrace("Exception in Application_Startup: " + ex.ToString())
        End Try
    End Sub

End Class
