''' <summary>
''' Declares a public class that defines no members of its own, so its instances hold no state.
''' </summary>
Public Class emplo_safi

End Class
