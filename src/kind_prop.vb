' Collects serial numbers plus shohna and wasf values for one grid row, then writes them into a
' grid on another open form. Serials are typed into p or generated at random, and they build up in
' serials joined by hyphens. Typing a serial also looks up a cost to show. The fields f and frm
' must be set before the user confirms: they choose which form's grid gets the values and whether
' the last row or the selected row is updated.
Imports System
Imports System.Data.SqlClient

Public Class kind_prop

    ''' <summary>
    ''' Closes and disposes the dialog without writing anything back, so any serials collected are
    ''' dropped.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Rejects a serial shorter than 10 characters before anything is appended, and leaves p as
        ' it is so the user can correct it.
        If p.Text.Length < 10 Then
            MsgBox("يجب ألا يقل طول السريال عن 10 أرقام")
            Exit Sub
        End If
        If p.Text = "0" Then
            p.Text = ""
        End If
        Dim din As String = ""
        din = p.Text
        ' Serials build up as one hyphen-separated string: "1234567890" and then "9876543210" give
        ' "1234567890-9876543210".
        If serials.Text = "" Then
            serials.Text = din
        Else
            serials.Text = serials.Text & "-" & din

        End If
        ' Both cost lookups match any stored serials text that contains the entered serial, and
        ' single quotes are doubled so the value stays inside the SQL string literal.
        Dim ts_cost As Double = NZ(DLast("oto", "sf_cost", "sub_entag1", "serials like'%" & p.Text.Replace("'", "''") & "%'"))
        Dim p_cost As Double = NZ(DLast("oto", "sf_cost", "sub_purch", "serials like'%" & p.Text.Replace("'", "''") & "%'"))
        ' The sub_entag1 cost wins; the sub_purch cost is used only when the first is zero, and
        ' cost keeps its old value when both are zero.
        If ts_cost > 0 Then
            cost.Text = ts_cost
        ElseIf ts_cost = 0 Then
            If p_cost > 0 Then
                cost.Text = p_cost
            End If
        End If
        ' Clearing p readies it for the next serial.
        p.Text = ""

    End Sub

    Private Sub p_KeyPress(sender As Object, e As KeyPressEventArgs) Handles p.KeyPress
        ' Pressing Enter in the serial box acts as the add button, so serials can be entered one
        ' after another.
        If e.KeyChar = ChrW(13) Then
            Button3.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Sums column col over every row, reading each cell with Val so text that isn't a number
    ''' counts as 0; cells "3", "4.5" and "abc" give 7.5.
    ''' </summary>
    Public Shared Function gerTotal(dg As DataGridView, col As Integer) As Decimal
        Dim totalQty As Decimal
        For i As Int16 = 0 To dg.RowCount - 1
            totalQty += Val(dg(col, i).Value)
        Next
        Return totalQty
    End Function

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' DialogResult is set first so a caller that opened the dialog modally sees it as
        ' accepted.
        DialogResult = DialogResult.OK

        ' f.Text names the target form; a value that matches no case writes nothing but still
        ' closes the dialog.
        Select Case f.Text
            Case "gard"
                ' "new" fills the grid's last row and "edit" fills the first selected row, so the
                ' caller must have added or selected a row first.
                If (frm.Text = "new") Then
                    gard.dg.Rows(gard.dg.RowCount - 1).Cells("serials").Value = serials.Text
                    gard.dg.Rows(gard.dg.RowCount - 1).Cells("shohna").Value = shohna.Text
                    gard.dg.Rows(gard.dg.RowCount - 1).Cells("wasf").Value = wasf.Text
                ElseIf (frm.Text = "edit") Then
                    gard.dg.SelectedRows(0).Cells("serials").Value = serials.Text
                    gard.dg.SelectedRows(0).Cells("shohna").Value = shohna.Text
                    gard.dg.SelectedRows(0).Cells("wasf").Value = wasf.Text
                End If
                Me.Close()

            Case "entag_1"
                If (frm.Text = "new") Then
                    entag.dg.Rows(entag.dg.RowCount - 1).Cells("serials").Value = serials.Text
                    entag.dg.Rows(entag.dg.RowCount - 1).Cells("shohna").Value = shohna.Text
                    entag.dg.Rows(entag.dg.RowCount - 1).Cells("wasf").Value = wasf.Text
                ElseIf (frm.Text = "edit") Then
                    entag.dg.SelectedRows(0).Cells("serials").Value = serials.Text
                    entag.dg.SelectedRows(0).Cells("shohna").Value = shohna.Text
                    entag.dg.SelectedRows(0).Cells("wasf").Value = wasf.Text
                End If
                Me.Close()

            ' This case writes to the second grid on the entag form, whose columns end in _ent.
            Case "entag_2"
                If (frm.Text = "new") Then
                    entag.dg_ent.Rows(entag.dg_ent.RowCount - 1).Cells("serials_ent").Value = serials.Text
                    entag.dg_ent.Rows(entag.dg_ent.RowCount - 1).Cells("shohna_ent").Value = shohna.Text
                    entag.dg_ent.Rows(entag.dg_ent.RowCount - 1).Cells("wasf_ent").Value = wasf.Text
                ElseIf (frm.Text = "edit") Then
                    entag.dg_ent.SelectedRows(0).Cells("serials_ent").Value = serials.Text
                    entag.dg_ent.SelectedRows(0).Cells("shohna_ent").Value = shohna.Text
                    entag.dg_ent.SelectedRows(0).Cells("wasf_ent").Value = wasf.Text
                End If
                Me.Close()

            Case "stor_trans"
                If (frm.Text = "new") Then
                    stor_trans.dg.Rows(stor_trans.dg.RowCount - 1).Cells("serials").Value = serials.Text
                    stor_trans.dg.Rows(stor_trans.dg.RowCount - 1).Cells("shohna").Value = shohna.Text
                    stor_trans.dg.Rows(stor_trans.dg.RowCount - 1).Cells("wasf").Value = wasf.Text
                ElseIf (frm.Text = "edit") Then
                    stor_trans.dg.SelectedRows(0).Cells("serials").Value = serials.Text
                    stor_trans.dg.SelectedRows(0).Cells("shohna").Value = shohna.Text
                    stor_trans.dg.SelectedRows(0).Cells("wasf").Value = wasf.Text
                End If
                Me.Close()


            Case "tas"
                If (frm.Text = "new") Then
                    tas.dg.Rows(tas.dg.RowCount - 1).Cells("serials").Value = serials.Text
                    tas.dg.Rows(tas.dg.RowCount - 1).Cells("shohna").Value = shohna.Text
                    tas.dg.Rows(tas.dg.RowCount - 1).Cells("wasf").Value = wasf.Text
                    ' The "tas" grid takes serials and shipment code by name, like the other grids.
                    ' Its totals are recomputed from sf_total (column 7) after each write.
                    tas.fs_total.Text = Convert.ToDouble(gerTotal(tas.dg, 7))
                    tas.TotalAmount.Text = Convert.ToDouble(gerTotal(tas.dg, 7))

                ElseIf (frm.Text = "edit") Then
                    tas.dg.SelectedRows(0).Cells("serials").Value = serials.Text
                    tas.dg.SelectedRows(0).Cells("shohna").Value = shohna.Text
                    tas.dg.SelectedRows(0).Cells("wasf").Value = wasf.Text
                    tas.fs_total.Text = Val(gerTotal(tas.dg, 7))
                    tas.TotalAmount.Text = Convert.ToDouble(gerTotal(tas.dg, 7))
                End If

                Me.Close()

        End Select
        Me.Close()
    End Sub

    Private Sub kind_prop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Comparison binds tighter than And, so this reads u_use_serial And (u_cost_view =
        ' "True"); the cost box and its label show only when both hold.
        If (u_use_serial And u_cost_view = "True") Then
            cost.Visible = True
            Label3.Visible = True

        Else
            cost.Visible = False
            Label3.Visible = False
        End If

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim code_serial As String
        Dim rand As New Random()
        Dim rand1 As Integer = rand.Next(0, 999999998)

        ' The second generator is seeded from the hash of a new GUID instead of using the default
        ' seed.
        Dim rand8 As New Random(Guid.NewGuid().GetHashCode())
        Dim rand81 As Integer = rand8.Next(1, 777777778)

        ' The two numbers are joined as text, and LSet pads with spaces or cuts to exactly 13
        ' characters: 42 and 7 give "427" plus ten spaces, and two nine-digit numbers keep only
        ' the first 13 of their 18 digits.
        code_serial = LSet((rand1 & rand81), 13)
        If serials.Text = "" Then
            serials.Text = code_serial
        Else
            ' Generated codes are joined to existing serials with a hyphen just like typed ones,
            ' but they skip the length check and the cost lookup.
            serials.Text = serials.Text & "-" & code_serial
        End If
    End Sub

End Class
