''' <summary>
''' Declares a public class whose body here holds no fields, methods or state.
''' </summary>
Public Class f_re_purch_rol

End Class
