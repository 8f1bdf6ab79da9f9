''' <summary>
''' The licence agreement, asked while the sinst value is "1". Accept answers OK; Decline and
''' closing the box answer Cancel.
''' </summary>
Public Class frmEula

    Private Sub frmEula_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FixFormLabelTexts(Me)
        Me.Text = ProductTitle
    End Sub
End Class
