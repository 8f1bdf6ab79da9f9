''' <summary>
''' Holds the running add-in. ThisAddIn.Initialize sets it; the other classes read it.
''' </summary>
Public NotInheritable Class Globals

    Public Shared ThisAddIn As ThisAddIn

    Private Sub New()
    End Sub

End Class
