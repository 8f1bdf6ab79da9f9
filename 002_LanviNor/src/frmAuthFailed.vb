' Asks the user what to do after authentication fails, returning Retry for try again or Cancel for
' skip through DialogResult to the code that shows the form.
Imports VB = Microsoft.VisualBasic
Public Class frmAuthFailed

    Private Sub cmdTryAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTryAgain.Click
        ' Setting DialogResult before Close lets the caller read the choice once the dialog ends.
        Me.DialogResult = Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub

    Private Sub cmdSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkip.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmAuthFailed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Label fixes run before the title is set, on every load.
        FixFormLabelTexts(Me)
        Me.Text = ProductTitle
    End Sub
End Class
