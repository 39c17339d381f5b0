''' <summary>
''' A dialog that closes as confirmed or cancelled, and a shared helper that sums one column of any
''' grid.
''' </summary>
Public Class f_edafi

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        Dim q As Decimal
        Dim i As Short

        For i = 0 To dg.RowCount - 1
            ' Val reads only the leading number of each cell's text, so "12abc" adds 12.
            q = q + Val(dg.Item(c, i).Value)
        Next
        Return q

    End Function
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' A caller using ShowDialog sees OK from this button.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


End Class
