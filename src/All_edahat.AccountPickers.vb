' Fills a set of account code boxes and their matching name boxes on this form. Each picker button
' opens a new acount_in dialog and, on OK, copies the first selected row's third column into a
' code box. For the fourteen edahat pairs (edahat_4 with edahat_40 through edahat_17 with
' edahat_170), it also copies the fourth column into the paired name box. When NavigationPane1
' changes page, every name box is refilled by looking up ac_name in acounts for its code box, so a
' code typed by hand rather than picked gets its name then. The tak, tak2, g_purch3 and g_purch4
' pickers set only a code.
Partial Public Class all_edahat
    Inherits System.Windows.Forms.Form

    Private Sub NavigationPane2_SelectedPageIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigationPane1.SelectedPageIndexChanged
        ' With On Error Resume Next, a failing lookup does not stop the handler. The statement
        ' that raised the error is skipped, so that name box keeps its old text, and the remaining
        ' rows still run.
        On Error Resume Next

        ' Each code is quoted by doubling its apostrophes so it stays one SQL string literal, so a
        ' code A'1 gives the criteria ac_code='A''1'.
        edahat_40.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_4.Text.Replace("'", "''") & "'"))
        edahat_50.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_5.Text.Replace("'", "''") & "'"))
        edahat_60.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_6.Text.Replace("'", "''") & "'"))
        edahat_70.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_7.Text.Replace("'", "''") & "'"))
        edahat_80.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_8.Text.Replace("'", "''") & "'"))
        edahat_90.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_9.Text.Replace("'", "''") & "'"))
        edahat_100.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_10.Text.Replace("'", "''") & "'"))
        edahat_110.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_11.Text.Replace("'", "''") & "'"))
        edahat_120.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_12.Text.Replace("'", "''") & "'"))
        edahat_130.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_13.Text.Replace("'", "''") & "'"))
        edahat_140.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_14.Text.Replace("'", "''") & "'"))
        edahat_150.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_15.Text.Replace("'", "''") & "'"))
        edahat_160.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_16.Text.Replace("'", "''") & "'"))
        ' edahat_17 is the last pair, so a new pair needs its own lookup line here as well as a
        ' picker handler below.
        edahat_170.Text = NZ(DLookup("ac_name", "acounts", "ac_code='" & edahat_17.Text.Replace("'", "''") & "'"))

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until acount_in closes, so the selection is read only after the user
    ''' confirms, and any result other than OK leaves tak unchanged.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Reads the first selected row, so the dialog is expected to return OK only with a row
            ' selected. SubItems(2), the third column, is the same column the edahat pickers put
            ' into their code boxes.
            tak.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub


    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            g_purch3.Text = F.ListView1.SelectedItems(0).SubItems(2).Text

        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Button21 fills g_purch4 and Button19 fills g_purch3, and like the tak pickers they
            ' set only a code with no name box beside it.
            g_purch4.Text = F.ListView1.SelectedItems(0).SubItems(2).Text

        End If
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            tak2.Text = F.ListView1.SelectedItems(0).SubItems(2).Text

        End If
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Picks both code and name for the first edahat pair, so the name shows at once without
    ''' waiting for the page-change lookup.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_4.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            ' SubItems(3) lands in the box that the page-change handler fills with ac_name, so the
            ' fourth column should hold the same name the lookup returns for the code in the
            ' third.
            edahat_40.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_5.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_50.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_6.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_60.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_7.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_70.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_8.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_80.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_9.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_90.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    ''' <summary>
    ''' Button numbers do not follow the box order (Button34 fills edahat_10, Button32 fills
    ''' edahat_11), so match handlers by the boxes they write, not by their names.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_10.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_100.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_11.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_110.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_12.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_120.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_13.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_130.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_14.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_140.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_15.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_150.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_16.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_160.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

    ''' <summary>
    ''' Last pair, edahat_17 and edahat_170. Like every picker here, this handler creates its own
    ''' acount_in instance rather than reusing one.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_17.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_170.Text = F.ListView1.SelectedItems(0).SubItems(3).Text

        End If
    End Sub

End Class
