''' <summary>
''' Button1 opens the Google home page and sets a flag; the next completed page load puts TextBox1's
''' text into element "q" and clicks element "btnG".
''' </summary>
Public Class Search
    Dim automate As Boolean
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        automate = True
        WebBrowser1.Navigate("https://www.google.com/")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If automate = True Then
            ' The flag is cleared first so that loading the results page does not submit the
            ' search again.
            automate = False
            Dim element As HtmlElement = WebBrowser1.Document.GetElementById("q")
            Dim element2 As HtmlElement = WebBrowser1.Document.GetElementById("btnG")
            element.SetAttribute("value", TextBox1.Text)
            element2.InvokeMember("click")
        End If
    End Sub
End Class
