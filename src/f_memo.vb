''' <summary>
''' Form whose Button9 closes it with an OK dialog result and Button10 closes it without setting
''' one; gerTotal sums one column of any grid.
''' </summary>
Public Class f_memo

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Me.Close()
    End Sub

    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        Dim tot As Decimal
        For Y As Short = 0 To dg.RowCount - 1
            ' Val parses leading numeric text, so text cells add zero; the Short counter limits
            ' the loop to Short-range row indexes.
            tot += Val(dg.Item(c, Y).Value)
        Next
        Return tot
    End Function
   
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
