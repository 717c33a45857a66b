''' <summary>
''' Clicking Button1 makes WebBrowser1 open one fixed, hard-coded web address, and nothing else.
''' </summary>
Public Class MSNgamesclick

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Navigate("http://games.msn.com")
    End Sub

End Class
