' Lets the user pick a row from the f_in table by a partial k_name match and copies its code, name
' and unit into whichever form frms.Text names. Each edit of s1 reruns the query and rebuilds
' ListView1. A double-click, or Enter on a selected row, writes sub-items 1 to 3 into stor_balanc
' or movment and closes this form with DialogResult OK. Every fill opens and closes the shared
' Conn.
Imports System.Data.SqlClient
Public Class kind_in_2

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_all_acounts()
        s1.Focus()
    End Sub


    Sub fill_all_acounts()

        ListView1.Items.Clear()
        Conn.Open()
        Try

        Dim sSQL As String = String.Empty
        ' The parameter is wrapped in % wildcards, so "ab" matches "cabin", and an empty s1
        ' matches every non-null k_name.
        sSQL = ("SELECT * from f_in where k_name like '%' + @k_name + '%' ")
        Dim cmd As New SqlCommand(sSQL, Conn)
        cmd.Parameters.AddWithValue("@k_name", s1.Text)
        Dim da As New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        da.Fill(ds, "Table")
        Dim cnt As Integer = 0

        For cnt = 0 To ds.Tables(0).Rows.Count - 1

            ' Column order is oto, k_code, k_name, k_unit_name, so sub-items 1, 2 and 3 read by
            ' the selection handlers are code, name and unit.
            Dim lvi = New ListViewItem((New String() {ds.Tables(0).Rows(cnt)("oto").ToString, ds.Tables(0).Rows(cnt)("k_code").ToString, ds.Tables(0).Rows(cnt)("k_name").ToString, ds.Tables(0).Rows(cnt)("k_unit_name").ToString, Nothing}))
            ListView1.Items.Add(lvi)

        Next
        Finally
            Conn.Close()
        End Try

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub s1_TextChanged(sender As Object, e As EventArgs) Handles s1.TextChanged
        fill_all_acounts()
    End Sub

    Private Sub ListView1_DoubleClick_1(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        ' This is set before the selection check, so the caller sees OK even when no row was
        ' selected.
        Me.DialogResult = DialogResult.OK
        If ListView1.SelectedItems.Count > 0 Then

            If frms.Text = "stor_balanc" Then

                stor_balanc.k_code0.Text = ListView1.SelectedItems(0).SubItems(1).Text
                stor_balanc.k_name0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                stor_balanc.k_unit_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "movment" Then
                movment.k_code0.Text = ListView1.SelectedItems(0).SubItems(1).Text
                movment.k_name0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                movment.k_unit_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            End If
        End If
        Me.Close()
    End Sub

    Private Sub ListView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ListView1.KeyPress
        ' Only Enter (character 13) acts; other keys leave the form open.
        If e.KeyChar = Chr(Keys.Return) Then
            If ListView1.SelectedItems.Count > 0 Then
                If frms.Text = "stor_balanc" Then

                    stor_balanc.k_code0.Text = ListView1.SelectedItems(0).SubItems(1).Text
                    stor_balanc.k_name0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                    stor_balanc.k_unit_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
                ElseIf frms.Text = "movment" Then

                    movment.k_code0.Text = ListView1.SelectedItems(0).SubItems(1).Text
                    movment.k_name0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                    movment.k_unit_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
                End If
            End If
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub


End Class
