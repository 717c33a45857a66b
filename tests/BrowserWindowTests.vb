<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class BrowserWindowTests

    ''' <summary>
    ''' Finds the browser by its designer name, so every window under test must host a control named
    ''' WebBrowser1.
    ''' </summary>
    Private Shared Function Browser(window As Form) As WebBrowser
        Return CType(window.Controls("WebBrowser1"), WebBrowser)
    End Function

    ''' <summary>
    ''' Shows and checks the windows one at a time; the Finally closes every window in the
    ''' dictionary, including any never shown because an earlier check failed.
    ''' </summary>
    Private Shared Sub ShowEach(starts As Dictionary(Of Form, String), check As Action(Of Form, Uri))
        Try
            For Each start In starts
                start.Key.Show()
                check(start.Key, New Uri(start.Value))
            Next
        Finally
            For Each window In starts.Keys
                window.Close()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub EachWindowOpensAtItsStartAddress()
        ShowEach(New Dictionary(Of Form, String) From {
            {New IEclick(), "http://www.bing.com"},
            {New MSNgamesclick(), "http://games.msn.com"},
            {New yahoogamesclick(), "http://games.yahoo.com"},
            {New SkyDriveclick(), "http://skydrive.live.com"},
            {New LiveMesh(), "http://www.mesh.com"},
            {New WAclick(), "http://www.wolframalpha.com"},
            {New HELP_ATODOS(), "http://odos.codeplex.com/documentation"}},
            Sub(window, start) Assert.Equal(start, Browser(window).Url))
    End Sub

    <Fact>
    Public Sub InternetWindowGoesToTheTypedAddressAndStaysOnAnEmptyOne()
        Using window As New IEclick()
            window.Show()
            Dim go = CType(window.Controls("Button1"), Button)
            Dim expected As Uri = Nothing
            For Each address In {"http://example.com/", "http://example.org/page", ""}
                window.Controls("TextBox1").Text = address
                go.PerformClick()
                If address <> "" Then expected = New Uri(address)
                Assert.Equal(expected, Browser(window).Url)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub GamesBackButtonsReturnToTheStartPage()
        ShowEach(New Dictionary(Of Form, String) From {
            {New yahoogamesclick(), "http://games.yahoo.com"},
            {New MSNgamesclick(), "http://games.msn.com"}},
            Sub(window, start)
                Browser(window).Navigate("http://example.com/")
                Assert.Equal(New Uri("http://example.com/"), Browser(window).Url)
                ' Button1 on these two windows is the back button, tested by first leaving the
                ' start page for example.com.
                CType(window.Controls("Button1"), Button).PerformClick()
                Assert.Equal(start, Browser(window).Url)
            End Sub)
    End Sub

End Class
