''' <summary>
''' Cost-centre picker (tree w_s_kind of props). Column 1 is the centre's id, column 2 its name and
''' column 3 its full path (w_s_kind.full_path, or the name while no path is stored). The opener
''' reads the selected row after OK, so OK is returned only with a row selected.
''' </summary>
Public Class cost_center

    Private Sub cost_center_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        s1.Focus()
    End Sub

    Sub fill_all_acounts()
        ListView1.Items.Clear()
        Try
            Dim da As New SqlClient.SqlDataAdapter("SELECT id, w_s, full_path FROM w_s_kind WHERE dell='False' order by full_path, w_s", Conn)
            Dim dt As New DataTable
            Conn.Open()
            da.Fill(dt)
            Conn.Close()
            For X As Integer = 0 To dt.Rows.Count - 1
                Dim str(3) As String
                str(0) = ""
                str(1) = dt.Rows(X)("id").ToString
                str(2) = dt.Rows(X)("w_s").ToString
                str(3) = dt.Rows(X)("full_path").ToString
                If str(3) = "" Then str(3) = str(2)
                ' The search text may match any level of the path, so a main location lists its
                ' sub locations too.
                If InStr(str(3), s1.Text) > 0 Then ListView1.Items.Add(New ListViewItem(str))
            Next
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub s1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s1.TextChanged
        Call fill_all_acounts()
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        in_ac()
    End Sub

    Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        If e.KeyChar = Chr(13) Then in_ac()
    End Sub

    Sub in_ac()
        If ListView1.SelectedItems.Count > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub s1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles s1.KeyDown
        If e.KeyCode = Keys.Down Then
            If ListView1.Items.Count > 0 Then
                ListView1.Focus()
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True
            End If
        End If
    End Sub

    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Up Then
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then s1.Focus() : s1.SelectAll()
        End If
    End Sub
End Class
