''' <summary>
''' Clicking Button1 sends WebBrowser1 to whatever address is typed into TextBox1, and the Load
''' handler does nothing.
''' </summary>
Public Class IEclick

    Private Sub IEclick_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WebBrowser1.Navigate(TextBox1.Text)
    End Sub
End Class
