' Declares the emplo_move class; this declaration adds no members or behaviour.
Imports System.Drawing.Printing
Public Class emplo_move

End Class
