' Word's document for the stand-in host: an inspector's editor over its item's body. TypeText
' inserts at the selection, Hyperlinks.Add inserts a link at a range, GoTo moves the selection.
Imports Word = Microsoft.Office.Interop.Word

Public Class HostDocument
    Implements Word.Document, Word.Application, Word.Selection, Word.Hyperlinks

    Private ReadOnly item As HostItem
    Private position As Integer
    ''' <summary>
    ''' Nothing here ever sets another value, so the document always reports -1 (Word's
    ''' wdNoProtection) and Unprotect has nothing to undo. Word reports whatever protection is
    ''' actually applied.
    ''' </summary>
    Private protection As Word.WdProtectionType = CType(-1, Word.WdProtectionType)

    Public Sub New(ByVal item As HostItem)
        Me.item = item
    End Sub

    Public ReadOnly Property ProtectionType() As Word.WdProtectionType Implements Word.Document.ProtectionType
        Get
            Return protection
        End Get
    End Property

    Public Sub Unprotect() Implements Word.Document.Unprotect
        protection = CType(-1, Word.WdProtectionType)
    End Sub

    Public ReadOnly Property Application() As Word.Application Implements Word.Document.Application
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Hyperlinks() As Word.Hyperlinks Implements Word.Document.Hyperlinks
        Get
            Return Me
        End Get
    End Property

    Public ReadOnly Property Selection() As Word.Selection Implements Word.Application.Selection
        Get
            Return Me
        End Get
    End Property

    Public Sub TypeText(ByVal Text As String) Implements Word.Selection.TypeText
        Insert(Text)
    End Sub

    Public ReadOnly Property Range() As Word.Range Implements Word.Selection.Range
        Get
            Return New HostRange(position)
        End Get
    End Property

    ''' <summary>Only the first line is a place to go.</summary>
    Public Function [GoTo](ByVal What As Object, ByVal Which As Object, ByVal Count As Object, ByVal Name As Object) As Word.Range Implements Word.Selection.GoTo
        ' What, Which, Count and Name are ignored. Word moves to the item they name, while here
        ' every call returns to the body's start.
        position = 0
        Return Range
    End Function

    ''' <summary>Inserts the link's text at the (collapsed) anchor; the selection follows it.</summary>
    Public Function Add(ByVal Anchor As Object, ByVal Address As Object, ByVal SubAddress As Object, ByVal ScreenTip As Object, ByVal TextToDisplay As Object, ByVal Target As Object) As Object Implements Word.Hyperlinks.Add
        position = CType(Anchor, HostRange).Start
        Dim text As String = If(CStr(TextToDisplay) = "", CStr(Address), CStr(TextToDisplay))
        Dim start As Integer = position
        Insert(text)
        Dim link = Tuple.Create(start, text.Length, CStr(Address))
        item.Links.Add(link)
        Return link
    End Function

    Private Sub Insert(ByVal text As String)
        item.Body = item.Body.Insert(position, text)
        For i As Integer = 0 To item.Links.Count - 1
            If item.Links(i).Item1 >= position Then item.Links(i) = Tuple.Create(item.Links(i).Item1 + text.Length, item.Links(i).Item2, item.Links(i).Item3)
        Next
        position += text.Length
    End Sub
End Class

Public Class HostRange
    Implements Word.Range

    Public ReadOnly Start As Integer

    Public Sub New(ByVal start As Integer)
        Me.Start = start
    End Sub
End Class
