' Outlook's Tools > Options for the stand-in host: a dialog with the add-in's page, whose site it
' is. Apply is enabled while the page is dirty; OK and Apply call the page's Apply.
Imports Outlook = Microsoft.Office.Interop.Outlook

Public Class OptionsDialog
    Inherits Form
    Implements Outlook.PropertyPageSite

    Public ReadOnly Page As Outlook.PropertyPage
    Public ReadOnly OKButton As New Button() With {.Text = "OK"}
    Public ReadOnly CancelDialogButton As New Button() With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
    Public ReadOnly ApplyButton As New Button() With {.Text = "Apply", .Enabled = False}

    Public Sub New(ByVal page As Outlook.PropertyPage, ByVal caption As String)
        Me.Page = page
        Text = "Options - " & caption
        page.PropSite = Me
        Dim pageControl As Control = CType(page, Control)
        pageControl.Location = New Point(8, 8)
        ClientSize = New Size(pageControl.Width + 16, pageControl.Height + 48)
        Dim x As Integer = ClientSize.Width - 3 * 83
        For Each button As Button In {OKButton, CancelDialogButton, ApplyButton}
            button.SetBounds(x, ClientSize.Height - 32, 75, 23)
            x += 83
            Controls.Add(button)
        Next
        Controls.Add(pageControl)
        CancelButton = CancelDialogButton
        AddHandler OKButton.Click, Sub()
                                       If page.Dirty Then page.Apply()
                                       DialogResult = DialogResult.OK
                                   End Sub
        AddHandler ApplyButton.Click, Sub() page.Apply()
    End Sub

    Public Sub OnStatusChange() Implements Outlook.PropertyPageSite.OnStatusChange
        ApplyButton.Enabled = Page.Dirty
    End Sub
End Class

Public Class HostPropertyPages
    Implements Outlook.PropertyPages

    Public ReadOnly Pages As New List(Of Tuple(Of Object, String))

    Public Sub Add(ByVal Page As Object, ByVal Title As String) Implements Outlook.PropertyPages.Add
        Pages.Add(Tuple.Create(Page, Title))
    End Sub
End Class
