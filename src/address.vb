''' <summary>
''' Module exposing one public string WPAQG, readable and writable anywhere in the program.
''' </summary>
Module address
    Public WPAQG As String
End Module
