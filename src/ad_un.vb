''' <summary>
''' Double-clicking a row copies its third and fourth columns into n_first's unit number and name
''' boxes.
''' </summary>
Public Class ad_un
    Private Sub units_list_DoubleClick(sender As Object, e As EventArgs) Handles units_list.DoubleClick
        On Error Resume Next
        If units_list.SelectedItems.Count > 0 Then
            n_first.k_unit_nom.Text = units_list.SelectedItems(0).SubItems(2).Text ' رقم الوحده
            n_first.k_unit_name.Text = units_list.SelectedItems(0).SubItems(3).Text 'اسم الوحده
        End If
        ' The form closes even when no row is selected.
        Me.Close()
    End Sub
End Class
