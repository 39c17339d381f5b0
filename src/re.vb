''' <summary>
''' Form that closes on Button10, or on Button9 first copies the re_sale fs_baki value for the
''' entered code into resale and returns OK.
''' </summary>
Public Class re

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Doubling single quotes keeps the typed code inside one quoted literal of the DLookup
        ' criteria, and NZ wraps the lookup result.
        resale.Text = NZ(DLookup("fs_baki", "re_sale", "fs_code ='" & fs_code.Text.Replace("'", "''") & "'"))
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        resale.Text = NZ(DLookup("fs_baki", "re_sale", "fs_code ='" & fs_code.Text.Replace("'", "''") & "'"))
    End Sub
End Class
