''' <summary>
''' The browser that each tab holds. AddTab puts its tab page into Tag; the page shows the title of
''' the document that was last completed.
''' </summary>
Public Class CustomBrowser
    Inherits WebBrowser

    Private Sub CustomBrowser_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles Me.DocumentCompleted
        CType(Me.Tag, TabPage).Text = Me.DocumentTitle
    End Sub
End Class
