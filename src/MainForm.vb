''' <summary>
''' Builds a small web browser around a WebBrowser control, with the URL text box as the shared
''' address. On load and on Home, the code writes one fixed start address into that box and then
''' navigates to the box's text. Go navigates to whatever the user typed. Back and Forward use On
''' Error Resume Next, so a click with no history in that direction is ignored instead of raising an
''' error. Refresh and Reload make the same Refresh call. About opens AboutForm's default instance
''' without blocking this window.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        URL.Text = "http://www.baidu.com/index.html?yc"
        WebBrowser1.Navigate(URL.Text)
    End Sub

    Private Sub GoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoButton.Click
        WebBrowser1.Navigate(URL.Text)
    End Sub

    Private Sub URL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URL.TextChanged

    End Sub

    Private Sub ForwardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardButton.Click
        On Error Resume Next
        WebBrowser1.GoForward()
    End Sub

    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        On Error Resume Next
        WebBrowser1.GoBack()
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        WebBrowser1.Refresh()

    End Sub

    Private Sub HomeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HomeButton.Click
        URL.Text = "http://www.baidu.com/index.html?yc"
        WebBrowser1.Navigate(URL.Text)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub

    Private Sub ReloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadButton.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub AboutButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutButton.Click
        AboutForm.Show()
    End Sub
End Class
