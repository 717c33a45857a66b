''' <summary>
''' Clicks the main window's buttons in order and checks that each opens a window of the matching
''' type, closing all open forms afterwards.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub EachButtonOpensTheWindowItNames()
        Dim main As New ODOS.Form1()
        main.Show()
        Dim names = {"IEclick", "MSNgamesclick", "yahoogamesclick", "SkyDriveclick", "LiveMesh", "WAclick", "HELP_ATODOS"}
        Try
            Dim number = 0
            For Each name In names
                number += 1
                CType(main.Controls("Button" & number), Button).PerformClick()
                Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType().Name = name)
            Next
        Finally
            ' ToList copies OpenForms first, since closing a form removes it from the collection
            ' being looped over.
            For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                f.Close()
            Next
        End Try
    End Sub

End Class
