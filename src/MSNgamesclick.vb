''' <summary>
''' Button1 is added before the docked browser, so it stays visible above it.
''' </summary>
Public Class MSNgamesclick

End Class
