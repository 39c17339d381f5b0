''' <summary>
''' A form for editing one line item's quantity, price, discount and tax. It keeps the discount
''' percent, the discount amount and the totals in step as the fields lose focus. Leaving the
''' percent box first derives the amount, then calls lev, which recomputes the percent from that
''' amount, the after-discount total, the tax and the grand total. Button9 closes the form with an
''' OK result, while Button10 closes it without one.
''' </summary>
Public Class edit_count2
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Me.Close()
    End Sub
    ''' <summary>
    ''' Adds up column c across every row of dg and returns 0 for an empty grid.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal

        Dim total As Decimal
        Dim r As Short
        For r = 0 To dg.RowCount - 1
            total += CDbl(dg(c, r).Value)
        Next
        gerTotal = total

    End Function
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub n_count_KeyPress(sender As Object, e As KeyPressEventArgs) Handles n_count.KeyPress
        ' Lets only digits, backspace and the decimal point through; setting Handled drops any
        ' other key.
        If (Not IsNumeric(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub n_price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles n_price.KeyPress
        If (Not IsNumeric(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub


    Private Sub k_khasm0_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_khasm0.KeyPress
        If (Not IsNumeric(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub k_khasm0_c_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_khasm0_c.KeyPress
        If (Not IsNumeric(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub k_khasm0_Leave(sender As Object, e As EventArgs) Handles k_khasm0.Leave
        ' Turns the percent into an amount, so count 2, price 50 and 10 percent give 10.
        k_khasm0_c.Text = sf_count.Text * sf_sale.Text * CDbl(Mod2.NZ(k_khasm0.Text)) / 100
        lev()
    End Sub
    Private Sub k_khasm0_c_Leave(sender As Object, e As EventArgs) Handles k_khasm0_c.Leave
        lev()
    End Sub
    Sub lev()
        ' Rechecks for a zero product before dividing. For example, count 2, price 50 and amount
        ' 10 give 10 percent and a total of 90; a 15 percent tax then adds 13.5, for 103.5.
        If CDbl(Mod2.NZ(CDbl(sf_count.Text) * Mod2.NZ(CDbl(sf_sale.Text)))) <> 0 Then
            k_khasm0.Text = CDbl(Mod2.NZ(k_khasm0_c.Text) * 100 / (Mod2.NZ(CDbl(sf_count.Text) * Mod2.NZ(CDbl(sf_sale.Text)))))
        Else
            k_khasm0.Text = 0
        End If
        sf_a_total.Text = sf_count.Text * CDbl(Mod2.NZ(sf_sale.Text)) - CDbl(Mod2.NZ(k_khasm0_c.Text))
        ' Tax applies only when the global flag and the checkbox are both set.
        If GlobalVariables.tax_ok0 = True Then
            If k_tax.Checked = True Then
                sf_tax.Text = sf_a_total.Text * k_tax_valu.Text / 100
            Else
                sf_tax.Text = 0
            End If
        Else
            sf_tax.Text = 0
        End If
        sf_total.Text = CDbl(sf_a_total.Text) + CDbl(sf_tax.Text)
    End Sub

    Private Sub edit_count_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click


        If CDbl(sf_count.Text) = 0 OrElse CDbl(sf_total.Text) = 0 Then Exit Sub
        Dim con As Decimal = sf_total.Text / sf_count.Text ' بعد الضريبة
        ' Divides the squared price by the unit price after tax, so price 10, count 2 and total 23
        ' give 100 / 11.5 ≈ 8.70.
        n_price.Text = (sf_sale.Text * sf_sale.Text) / (con)
    End Sub
End Class
