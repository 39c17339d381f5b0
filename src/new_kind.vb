''' <summary>
''' Quick "new item" from the item picker: kind_in puts the searched text in s1 and its marker in
''' form_m. The user chooses the quick one-unit entry (sim_kind) or the full item card (kinds);
''' both close this form when they close.
''' </summary>
Public Class new_kind

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        sim_kind.Show()
        sim_kind.k_name.Text = s1.Text
        sim_kind.maxid_kinds()
        sim_kind.Focus()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Application.OpenForms().OfType(Of kinds).Any Then
            msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
            kinds.Focus()
            Exit Sub
        End If
        Dim f As New all_kinds
        f.new_kinds()
        kinds.k_name.Text = s1.Text
        f.Dispose()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
End Class
