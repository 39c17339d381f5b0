''' <summary>
''' Declares a public class whose body here holds no members or state.
''' </summary>
Public Class bar1

End Class
