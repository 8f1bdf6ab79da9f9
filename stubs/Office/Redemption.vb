' Stand-in for Redemption (a COM library reached through RedemptionLoader): a SafeInspector
' that reads its inspector's editor and its item's body.
Namespace Redemption

    Public Interface SafeInspector
        Property Item() As Object
        ReadOnly Property WordEditor() As Object
        Property Text() As String
    End Interface

    Public NotInheritable Class RedemptionLoader
        Public Shared Function new_SafeInspector() As SafeInspector
            Return New InspectorText()
        End Function

        ' Item is an Outlook inspector: its WordEditor, and its current item's Body as the text.
        Private Class InspectorText
            Implements SafeInspector

            Public Property Item() As Object Implements SafeInspector.Item

            Public ReadOnly Property WordEditor() As Object Implements SafeInspector.WordEditor
                Get
                    Return Item.WordEditor
                End Get
            End Property

            Public Property Text() As String Implements SafeInspector.Text
                Get
                    Return Item.CurrentItem.Body
                End Get
                Set(ByVal value As String)
                    Item.CurrentItem.Body = value
                End Set
            End Property
        End Class
    End Class

End Namespace
