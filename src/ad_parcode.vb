''' <summary>
''' Joins entries typed into p into one dash-separated string in all_P, which Button2 copies to
''' n_units.k_unit_barcode before closing.
''' </summary>
Public Class ad_parcode

    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim x As String = ""
        x = p.Text
        If x = "" Then Exit Sub
        ' The first entry goes in without a dash, so a then b gives a-b.
        If all_P.Text = "" Then
            all_P.Text = x
        Else
            all_P.Text = all_P.Text & "-" & x
        End If
        p.Text = ""
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        n_units.k_unit_barcode.Text = all_P.Text
        Me.Close()
    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
