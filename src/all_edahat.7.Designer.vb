Partial Class all_edahat
    Inherits System.Windows.Forms.Form

End Class
