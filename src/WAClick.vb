''' <summary>
''' Form class whose WebBrowser1 DocumentCompleted handler currently does nothing when pages finish.
''' </summary>
Public Class WAclick

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub

End Class
