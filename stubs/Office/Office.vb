' Stand-in for Office's core types (Microsoft.Office.Core): the ribbon interfaces the add-in
' implements and calls.
Namespace Microsoft.Office.Core

    <System.Runtime.InteropServices.Guid("000C0396-0000-0000-C000-000000000046")> _
    Public Interface IRibbonExtensibility
        Function GetCustomUI(ByVal RibbonID As String) As String
    End Interface

    Public Interface IRibbonUI
        Sub Invalidate()
    End Interface

    Public Interface IRibbonControl
        ReadOnly Property Context() As Object
    End Interface

End Namespace
