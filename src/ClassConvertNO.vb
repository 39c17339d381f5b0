''' <summary>
''' class for convert Number to String (f_purch.Construction.vb:12). The twelve forms that hold one create it and
''' call none of its members, so it has none.
''' </summary>
Public Class ClassConvertNO
End Class
