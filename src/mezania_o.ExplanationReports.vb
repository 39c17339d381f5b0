Partial Public Class mezania_o

    ''' <summary>
    ''' Both buttons pass the printing to dakhl.print_edah with a new report instance, a key string
    ''' and this screen's period.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        dakhl.print_edah(New p_edah_1, "a04", date_from.Text, date_to.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        dakhl.print_edah(New p_edah_3, "edahat_18", date_from.Text, date_to.Text)
    End Sub
End Class
