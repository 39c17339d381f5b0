''' <summary>
''' Account search popup of the journal entry. gornal puts the typed text in s1 and its own name
''' in f, calls fill_all_ac and shows it under the code box; a pick writes the account code and
''' name back into that screen's entry line.
''' </summary>
Public Class ac_in

    Public Sub fill_all_ac()
        Try
            ListView1.Items.Clear()
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Conn.Open()
            ' Only postable accounts (Acctype 2), matched by part of the code or of the name.
            Dim sql As String = "SELECT id_nom,ac_kind,ac_code,ac_name from acounts where (ac_code like '%' + @s1 + '%' or ac_name like '%' + @s1 + '%') and Acctype='2' ORDER BY ac_code"
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@s1", s1.Text)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table")
            For X As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim str(3) As String
                str(0) = ds.Tables(0).Rows(X).Item("id_nom").ToString
                str(1) = ds.Tables(0).Rows(X).Item("ac_kind").ToString
                str(2) = ds.Tables(0).Rows(X).Item("ac_code").ToString
                str(3) = ds.Tables(0).Rows(X).Item("ac_name").ToString
                ListView1.Items.Add(New ListViewItem(str))
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Sub in_ac()
        If ListView1.SelectedItems.Count > 0 Then
            Select Case f.Text
                Case "gornal"
                    gornal.ac_code0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                    gornal.ac_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
                    gornal.k_n_nom.Text = ListView1.SelectedItems(0).SubItems(2).Text
                    Close()
                    gornal.gor_m.Focus()
            End Select
        End If
    End Sub

    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        fill_all_ac()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        in_ac()
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        If e.KeyChar = ChrW(13) Then in_ac()
    End Sub

    Private Sub ListView1_KeyDown(sender As Object, e As KeyEventArgs) Handles ListView1.KeyDown
        ' Up on the first row goes back to the caller's code box and hides the popup.
        If e.KeyCode = Keys.Up AndAlso ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then
            If f.Text = "gornal" Then
                gornal.k_n_nom.Focus()
                gornal.k_n_nom.SelectAll()
            End If
            Close()
        End If
    End Sub

    Private Sub s1_KeyDown(sender As Object, e As KeyEventArgs) Handles s1.KeyDown
        If e.KeyCode = Keys.Down AndAlso ListView1.Items.Count > 0 Then
            ListView1.Focus()
            ListView1.Items(0).Selected = True
            ListView1.Items(0).Focused = True
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
    End Sub
End Class
