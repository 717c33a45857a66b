''' <summary>
''' Declares a public class whose body holds no members or logic at all.
''' </summary>
Public Class LiveMesh

End Class
