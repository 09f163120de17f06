''' <summary>
''' Shows PictureBox3 when the WebKit browser starts navigating; the other handlers, including Load,
''' are empty.
''' </summary>
Public Class PopUp

    Private Sub WebKitBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs)

    End Sub

    Private Sub WebKitBrowser1_Navigating(ByVal sender As Object, ByVal e As WebKit.WebKitBrowserNavigatingEventArgs)
        ' Runs as navigation begins, before the page loads; nothing in this class hides
        ' PictureBox3 again.
        PictureBox3.Visible = True
    End Sub

    Private Sub WebKitBrowser1_PopupCreated(ByVal sender As Object, ByVal e As WebKit.NewWindowCreatedEventArgs)

    End Sub

    Private Sub PopUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
