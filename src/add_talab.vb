''' <summary>
''' Picks an issue request (f_talab) for the issue voucher. s1 holds the request number in and
''' out; List2 holds the request's lines, columns 1 to 4 being item code, item name, unit and
''' quantity, which f_sale copies line by line after OK.
''' </summary>
Public Class add_talab

    Private Sub add_talab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_talab()
        s1.Focus()
    End Sub

    ''' <summary>
    ''' The requests, newest first.
    ''' </summary>
    Sub fill_talab()
        List1.Items.Clear()
        Try
            Dim da As New SqlClient.SqlDataAdapter("SELECT oto, fs_code, fs_date, emplo_emplo_name, stor_name FROM f_talab order by fs_date desc, fs_code desc", Conn)
            Dim ds As New DataSet
            Conn.Open()
            da.Fill(ds, "Table")
            Conn.Close()
            ' Each row becomes a List1 item: oto in column 0, then the request number in column 1,
            ' which List1_SelectedIndexChanged reads back, then date, employee and store name.
            For X As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim str(4) As String
                str(0) = ds.Tables(0).Rows(X)("oto").ToString
                str(1) = ds.Tables(0).Rows(X)("fs_code").ToString
                ' A null date leaves that column empty instead of formatting DBNull.
                If Not IsDBNull(ds.Tables(0).Rows(X)("fs_date")) Then str(2) = Format(ds.Tables(0).Rows(X)("fs_date"), "dd/MM/yyyy")
                str(3) = ds.Tables(0).Rows(X)("emplo_emplo_name").ToString
                str(4) = ds.Tables(0).Rows(X)("stor_name").ToString
                List1.Items.Add(New ListViewItem(str))
            Next
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The lines of the request whose number is in s1.
    ''' </summary>
    Sub fil_sf_talab()
        List2.Items.Clear()
        Try
            ' Lines are tied to their header through id_ky and chosen by the header's fs_code, in
            ' oto order.
            Dim sql As String = "SELECT s.oto, s.sf_k_code, s.sf_k_name, s.sf_k_unit_name, s.matlop FROM sf_talab s INNER JOIN f_talab f ON s.id_ky = f.id_ky WHERE f.fs_code = @fs_code order by s.oto"
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            ' Val gives 0 for a blank or non-numeric s1, so that text looks up request number 0.
            cmd.Parameters.Add("@fs_code", SqlDbType.Int).Value = Val(s1.Text)
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim ds As New DataSet
            Conn.Open()
            da.Fill(ds, "Table")
            Conn.Close()
            For X As Integer = 0 To ds.Tables(0).Rows.Count - 1
                Dim str(4) As String
                ' The five columns are copied by position, so the item's text is the line's oto
                ' and columns 1 to 4 follow the SELECT order.
                For c As Integer = 0 To 4
                    str(c) = ds.Tables(0).Rows(X)(c).ToString
                Next
                List2.Items.Add(New ListViewItem(str))
            Next
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub s1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s1.TextChanged
        ' Every change of s1, whether typed or set from List1, reloads List2.
        fil_sf_talab()
    End Sub

    Private Sub List1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles List1.SelectedIndexChanged
        ' Setting s1 raises s1_TextChanged, which refills List2 with the picked request's lines.
        If List1.SelectedItems.Count > 0 Then s1.Text = List1.SelectedItems(0).SubItems(1).Text
    End Sub

    Private Sub List1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles List1.DoubleClick
        ' A double-click acts as OK and goes through the same empty-lines check.
        Button1.PerformClick()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' OK is refused while List2 is empty, so the caller never receives a request without
        ' lines.
        If List2.Items.Count = 0 Then
            msgbox_f0("يرجى اختيار طلب صرف به أصناف")
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
