''' <summary>
''' Declares an empty public class with no members or behavior.
''' </summary>
Public Class p_edah_1

End Class
