' Stand-in for Word's interop assembly (Microsoft.Office.Interop.Word): the document an
' inspector's editor hands the add-in, for a host to implement.
Namespace Microsoft.Office.Interop.Word

    ''' <summary>
    ''' Only wdAllowOnlyReading is named here. Word's enum also has wdNoProtection as -1, the value
    ''' HostDocument casts for an unprotected document.
    ''' </summary>
    Public Enum WdProtectionType
        wdAllowOnlyReading = 3
    End Enum

    Public Enum WdGoToItem
        wdGoToLine = 3
    End Enum

    Public Enum WdGoToDirection
        wdGoToFirst = 1
    End Enum

    Public Interface Document
        ReadOnly Property ProtectionType() As WdProtectionType
        Sub Unprotect()
        ReadOnly Property Application() As Application
        ReadOnly Property Hyperlinks() As Hyperlinks
    End Interface

    Public Interface Application
        ReadOnly Property Selection() As Selection
    End Interface

    Public Interface Selection
        Sub TypeText(ByVal Text As String)
        ReadOnly Property Range() As Range
        Function [GoTo](ByVal What As Object, ByVal Which As Object, ByVal Count As Object, ByVal Name As Object) As Range
    End Interface

    Public Interface Range
    End Interface

    Public Interface Hyperlinks
        Function Add(ByVal Anchor As Object, ByVal Address As Object, ByVal SubAddress As Object, ByVal ScreenTip As Object, ByVal TextToDisplay As Object, ByVal Target As Object) As Object
    End Interface

End Namespace
