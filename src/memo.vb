''' <summary>
''' Item information popup of the voucher screens. The opener (Button13 and fill_rassed of
''' f_sale, f_purch, f_talab, ohd, entag) fills the prices, places, picture and the per-store
''' stock list, then shows it.
''' </summary>
Public Class memo

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
