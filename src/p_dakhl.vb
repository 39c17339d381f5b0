''' <summary>
''' Declares a public class with no fields, properties, methods or events.
''' </summary>
Public Class p_dakhl


End Class
