''' <summary>
''' Employee picker (table hikal). Column 1 is the employee number and column 2 the name; the
''' opener reads the selected row after OK, so OK is returned only with a row selected.
''' </summary>
Public Class emplo_in

    ''' <summary>
    ''' Focus starts in the search box, so typing begins a search straight away.
    ''' </summary>
    Private Sub emplo_in_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        s1.Focus()
    End Sub

    Sub fill_all_acounts()
        ' The list is rebuilt from scratch on every change to s1. An empty box matches every row
        ' whose name or number is not null.
        ListView1.Items.Clear()
        Try
            ' The search text matches the name or the number.
            Dim sql As String = "SELECT k_oto, u_nom, emplo_name, edara FROM hikal where emplo_name like '%' + @name + '%' or u_nom like '%' + @name + '%' order by emplo_name"
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.AddWithValue("@name", s1.Text)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim ds As New DataSet
            Conn.Open()
            da.Fill(ds, "Table")
            Conn.Close()
            For X As Integer = 0 To ds.Tables(0).Rows.Count - 1
                ' Each list row holds four subitems in query order: k_oto, u_nom, emplo_name and
                ' edara.
                Dim str(3) As String
                str(0) = ds.Tables(0).Rows(X)("k_oto").ToString
                str(1) = ds.Tables(0).Rows(X)("u_nom").ToString
                str(2) = ds.Tables(0).Rows(X)("emplo_name").ToString
                str(3) = ds.Tables(0).Rows(X)("edara").ToString
                ListView1.Items.Add(New ListViewItem(str))
            Next
        Catch ex As Exception
            ' Any failure is swallowed, leaving the list empty or partly filled. Close also runs
            ' when Fill throws after Open has succeeded.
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
        ' With no selection nothing happens, so the form stays open.
        If ListView1.SelectedItems.Count > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub s1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles s1.KeyDown
        ' Down arrow moves into the list and selects the first row, so Enter picks it at once.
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
            ' Up on the first row goes back to the search box and selects its text, so new typing
            ' replaces the search.
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then s1.Focus() : s1.SelectAll()
        End If
    End Sub
End Class
