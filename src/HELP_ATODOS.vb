''' <summary>
''' Declares a public class that has no members or behaviour in its own body.
''' </summary>
Public Class HELP_ATODOS

End Class
