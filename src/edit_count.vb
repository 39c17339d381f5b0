' Dialog for editing a count and cost, returning OK to the caller when accepted. The numeric text
' boxes drop any keystroke that is not a digit, backspace or period, and loading enables n_matlop
' according to the u_v_matlop flag.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class edit_count
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Closing a modal form this way leaves DialogResult as Cancel, so the caller can tell it
        ' apart from Button9.
        Me.Close()
    End Sub
    Public Shared Function gerTotal(dg As DataGridView, c As Int32) As Decimal
        Dim total As Decimal
        ' Sums column c over every row; an empty grid returns 0. The Short counter limits this to
        ' 32767 rows.
        For y As Short = 0 To dg.RowCount - 1
            total += CDbl(dg(c, y).Value)
        Next
        Return total
    End Function
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub n_count_KeyPress(sender As Object, e As KeyPressEventArgs) Handles n_count.KeyPress
        ' Setting Handled swallows the key. More than one period can still be typed, and pasted
        ' text is not checked here.
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = Chr(Keys.Back) Then
                If Not e.KeyChar = "."c Then
                    e.Handled = True
                End If
            End If

        End If
    End Sub
    Private Sub n_price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles n_sf_cost.KeyPress
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = Chr(Keys.Back) Then
                If Not e.KeyChar = "."c Then
                    e.Handled = True
                End If
            End If

        End If
    End Sub
    Private Sub k_khasm0_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = Chr(Keys.Back) Then
                If Not e.KeyChar = "."c Then
                    e.Handled = True
                End If
            End If

        End If
    End Sub
    Private Sub k_khasm0_c_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) Then
            If Not e.KeyChar = Chr(Keys.Back) Then
                If Not e.KeyChar = "."c Then
                    e.Handled = True
                End If
            End If

        End If
    End Sub

    Private Sub edit_count_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' n_matlop is editable only when u_v_matlop is True.
        If u_v_matlop Then
            Me.n_matlop.Enabled = True
        Else
            Me.n_matlop.Enabled = False
        End If
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs)
        Dim x As Decimal = sf_total.Text / sf_count.Text
        Me.n_sf_cost.Text = sf_cost.Text * sf_cost.Text / x

    End Sub
End Class
