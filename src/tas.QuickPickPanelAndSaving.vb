' Adds to the tas form a collapsible quick-pick panel of twenty buttons, plus the logic that
' stores a sheet's header and item rows in SQL Server. Opening the panel the first time fills each
' button's Tag and caption from the kinds_units and f_in tables, matched by touch slot. Saving
' flows from Button4_Click into sav. sav checks the grid and store name, then either inserts a new
' tas header and calls in_sub_tas, or updates the header by oto and pushes the sub_tas DataSet
' changes through a command-built adapter. sav reports success through the shared sav_ok field,
' and hala.Text decides which path the next save takes; it is set to "edit" after a successful
' save.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class tas
    Inherits System.Windows.Forms.Form

    Friend WithEvents fs_memo As System.Windows.Forms.TextBox
    Friend WithEvents fs_ref As System.Windows.Forms.TextBox
    Friend WithEvents s_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents hala2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid sits in Panel1, and Panel2 holds the twenty btuch buttons; Button11_Click shows and
    ''' hides Panel2.
    ''' </summary>
    Friend WithEvents Split1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' Each btuch button keeps in Tag the k_unit_barcode assigned to its touch slot, and its Text
    ''' shows the matching k_name; the slot number is the same as the digit in the button's name.
    ''' </summary>
    Friend WithEvents btuch1 As System.Windows.Forms.Button
    Friend WithEvents btuch2 As System.Windows.Forms.Button
    Friend WithEvents btuch3 As System.Windows.Forms.Button
    Friend WithEvents btuch4 As System.Windows.Forms.Button
    Friend WithEvents btuch5 As System.Windows.Forms.Button
    Friend WithEvents btuch6 As System.Windows.Forms.Button
    Friend WithEvents btuch7 As System.Windows.Forms.Button
    Friend WithEvents btuch8 As System.Windows.Forms.Button
    Friend WithEvents btuch20 As System.Windows.Forms.Button
    Friend WithEvents btuch19 As System.Windows.Forms.Button
    Friend WithEvents btuch11 As System.Windows.Forms.Button
    Friend WithEvents btuch12 As System.Windows.Forms.Button
    Friend WithEvents btuch13 As System.Windows.Forms.Button
    Friend WithEvents btuch14 As System.Windows.Forms.Button
    Friend WithEvents btuch15 As System.Windows.Forms.Button
    Friend WithEvents btuch16 As System.Windows.Forms.Button
    Friend WithEvents btuch17 As System.Windows.Forms.Button
    Friend WithEvents btuch18 As System.Windows.Forms.Button
    Friend WithEvents btuch10 As System.Windows.Forms.Button
    Friend WithEvents btuch9 As System.Windows.Forms.Button
    Friend WithEvents fs_khasm_p As System.Windows.Forms.TextBox
    Friend WithEvents fs_tak As System.Windows.Forms.TextBox
    Friend WithEvents fs_reph As System.Windows.Forms.TextBox
    Friend WithEvents user_mod As System.Windows.Forms.TextBox
    Friend WithEvents date_add As System.Windows.Forms.TextBox
    Friend WithEvents user_add As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Cleared at the start of sav and set only on a path that wrote to the database; Button4_Click
    ''' reads it to decide whether to lock the sheet and switch to edit mode.
    ''' </summary>
    Private sav_ok As Boolean

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        ' Opening the panel loads the button data, and closing it only collapses it; both paths
        ' reset the splitter.
        If Split1.Panel2Collapsed Then
            Split1.Panel2Collapsed = False
            ' Only btuch1.Tag is tested, so the twenty lookups run on the first opening; later
            ' openings reuse the captions already loaded.
            If String.IsNullOrEmpty(btuch1.Tag) Then
                btuch1.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='1'"))
                ' A Tag of "0" skips the name lookup, so that button keeps its designer caption.
                If btuch1.Tag <> "0" Then
                    btuch1.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch1.Tag & "'")
                End If
                btuch2.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='2'"))
                If btuch2.Tag <> "0" Then
                    btuch2.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch2.Tag & "'")
                End If
                btuch3.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='3'"))
                If btuch3.Tag <> "0" Then
                    btuch3.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch3.Tag & "'")
                End If
                btuch4.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='4'"))
                If btuch4.Tag <> "0" Then
                    btuch4.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch4.Tag & "'")
                End If
                btuch5.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='5'"))
                If btuch5.Tag <> "0" Then
                    btuch5.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch5.Tag & "'")
                End If
                btuch6.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='6'"))
                If btuch6.Tag <> "0" Then
                    btuch6.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch6.Tag & "'")
                End If
                btuch7.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='7'"))
                If btuch7.Tag <> "0" Then
                    btuch7.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch7.Tag & "'")
                End If
                btuch8.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='8'"))
                If btuch8.Tag <> "0" Then
                    btuch8.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch8.Tag & "'")
                End If
                btuch9.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='9'"))
                If btuch9.Tag <> "0" Then
                    btuch9.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch9.Tag & "'")
                End If
                btuch10.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='10'"))
                If btuch10.Tag <> "0" Then
                    btuch10.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch10.Tag & "'")
                End If
                btuch11.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='11'"))
                If btuch11.Tag <> "0" Then
                    btuch11.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch11.Tag & "'")
                End If
                btuch12.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='12'"))
                If btuch12.Tag <> "0" Then
                    btuch12.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch12.Tag & "'")
                End If
                btuch13.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='13'"))
                If btuch13.Tag <> "0" Then
                    btuch13.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch13.Tag & "'")
                End If
                btuch14.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='14'"))
                If btuch14.Tag <> "0" Then
                    btuch14.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch14.Tag & "'")
                End If
                btuch15.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='15'"))
                If btuch15.Tag <> "0" Then
                    btuch15.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch15.Tag & "'")
                End If
                btuch16.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='16'"))
                If btuch16.Tag <> "0" Then
                    btuch16.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch16.Tag & "'")
                End If
                btuch17.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='17'"))
                If btuch17.Tag <> "0" Then
                    btuch17.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch17.Tag & "'")
                End If
                btuch18.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='18'"))
                If btuch18.Tag <> "0" Then
                    btuch18.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch18.Tag & "'")
                End If
                btuch19.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='19'"))
                If btuch19.Tag <> "0" Then
                    btuch19.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch19.Tag & "'")
                End If
                btuch20.Tag = NZ(DLookup("k_unit_barcode", "kinds_units", "touch='20'"))
                If btuch20.Tag <> "0" Then
                    btuch20.Text = DLookup("k_name", "f_in", "k_unit_barcode='" & btuch20.Tag & "'")
                End If
            End If
            ' Keeps Panel1 at 145 pixels less than the container height; for example, a height of
            ' 600 gives a splitter distance of 455.
            Split1.SplitterDistance = Val(Split1.Height) - 145
        Else
            ' This test repeats the Else condition, so its body always runs here.
            If Not Split1.Panel2Collapsed Then
                Split1.Panel2Collapsed = True
                Split1.SplitterDistance = Val(Split1.Height) - 145
            End If
        End If
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        If dg.SelectedRows.Count > 0 Then
            ' Only the first selected row is removed, even if several are selected.
            dg.Rows.Remove(dg.SelectedRows(0))
            ' The totals are refreshed after the removal so they match the remaining rows: column
            ' index 7 feeds both fs_total and TotalAmount, and column index 5 feeds unit_count.
            fs_total.Text = Val(gerTotal(dg, 7))
            TotalAmount.Text = Val(gerTotal(dg, 7))
            unit_count.Text = Val(gerTotal(dg, 5))
            ' Clearing the selection means the next click needs a fresh pick, or it reaches the
            ' prompt below.
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
        End If
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

    End Sub
    Sub sav()
        ' Reset first, so any early exit or failure below leaves sav_ok False for the caller.
        sav_ok = False

        If dg.RowCount > 0 Then
            ' A non-empty grid is not enough: the store name must also be filled before anything
            ' is written.
            If String.IsNullOrEmpty(stor_name.Text) Then
                msgbox_f0("لا يمكن حفظ كشف لا تحتوي على المخون المحول منه والمحول إليه")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ كشف لا تحتوي على أصناف")
            Exit Sub
        End If
        ' hala.Text holds the form's mode; a value other than "new" or "edit" falls through both
        ' branches, and nothing is saved.
        If hala.Text = "new" Then
            ' Runs before id_ky is built, because the key is derived from fs_code.
            maxid_tas()
            ' For example, an fs_code of 15 gives "15-1-" followed by the four-digit year of
            ' s_date.
            id_ky.Text = fs_code.Text & "-1-" & Year(s_date.EditValue)
            Try
                Dim str As String = "INSERT INTO tas (fs_code,fs_date,fs_time,stor_name,fs_ref,fs_total,fs_khasm_p,fs_tak,fs_reph,fs_memo,user_add,date_add,to_stor,yr,branch_id,id_ky,gor_id,gor_id_ky,lok)" _
                       & "values (@fs_code,@fs_date,@fs_time,@stor_name,@fs_ref,@fs_total,@fs_khasm_p,@fs_tak,@fs_reph,@fs_memo,@user_add,@date_add,@to_stor,@yr,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok)"
                Dim cmd As SqlCommand = New SqlCommand(str, Conn)
                Conn.Open()
                ' Text-box values are given to typed parameters and converted only on execution;
                ' non-numeric text there throws inside the Try, so sav_ok stays False.
                cmd.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                cmd.Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.EditValue
                cmd.Parameters.Add("@fs_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                cmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                ' A new sheet is stored with an empty to_stor, a zero gor_id, an empty gor_id_ky
                ' and lok as False (0).
                cmd.Parameters.Add("@to_stor", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                cmd.Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                cmd.Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                cmd.Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                cmd.Parameters.Add("@fs_reph", SqlDbType.Decimal).Value = fs_reph.Text
                cmd.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                cmd.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                cmd.Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now
                cmd.Parameters.Add("@yr", SqlDbType.Int).Value = Year(s_date.EditValue)
                cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = GlobalVariables.c_Branch_Id
                cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                cmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@lok", SqlDbType.Int).Value = False
                Dim Rows As Integer = cmd.ExecuteNonQuery()
                ' The success flag and the detail insert depend on the header insert affecting at
                ' least one row.
                If Rows <> 0 Then
                    ' Conn is closed before in_sub_tas runs, so that routine starts with the
                    ' connection closed.
                    Conn.Close()
                    sav_ok = True
                    in_sub_tas()
                    msgbox_save2n("تم حفظ الكشف بنجاح ")
                End If
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        ElseIf hala.Text = "edit" Then
            ' Set True up front; each of the two Try blocks below clears it on failure, so the
            ' success message needs both of them to finish.
            sav_ok = True
            Try
                Dim strSQL1 As New SqlCommand
                strSQL1.Connection = Conn
                strSQL1.CommandType = CommandType.Text
                ' Only the header fields listed here change in edit mode; the code, date, branch
                ' and key values set at insert stay as they were.
                strSQL1.CommandText = "UPDATE tas SET stor_name=@stor_name,fs_ref=@fs_ref,fs_total=@fs_total" & _
                ",fs_khasm_p=@fs_khasm_p,fs_tak=@fs_tak" & _
                ",fs_reph=@fs_reph,fs_memo=@fs_memo" & _
                ",user_mod=@user_mod" & _
                " WHERE oto=@oto"
                strSQL1.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                strSQL1.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                strSQL1.Parameters.Add("@fs_total", SqlDbType.NVarChar).Value = fs_total.Text
                strSQL1.Parameters.Add("@fs_khasm_p", SqlDbType.NVarChar).Value = fs_khasm_p.Text
                strSQL1.Parameters.Add("@fs_tak", SqlDbType.NVarChar).Value = fs_tak.Text
                strSQL1.Parameters.Add("@fs_reph", SqlDbType.NVarChar).Value = fs_reph.Text
                strSQL1.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                strSQL1.Parameters.Add("@user_mod", SqlDbType.NVarChar).Value = My.Settings.user_in & ""
                ' oto identifies the existing tas row; the update affects no rows if oto does not
                ' match one.
                strSQL1.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text
                Conn.Open()
                strSQL1.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                sav_ok = False
                Conn.Close()
            End Try
            Try

                Dim DSet As DataSet = New DataSet
                Dim tmp_Set As DataSet = New DataSet
                ' The adapter's SELECT comes from GlobalVariables.SQLstr_sub_tas, and the
                ' SqlCommandBuilder generates the UPDATE, INSERT and DELETE commands from it.
                Dim adapter As SqlDataAdapter = New SqlDataAdapter(GlobalVariables.SQLstr_sub_tas, Conn)
                Dim cmd As SqlCommandBuilder = New SqlCommandBuilder(adapter)
                ' Commits any row still being edited in the bound sub_tas table, so HasChanges and
                ' GetChanges include it.
                BindingContext(DSet2, "sub_tas").EndCurrentEdit()

                If DSet2.HasChanges Then

                    ' Works on a copy of the pending rows, so the adapter's updates do not reset
                    ' the states in DSet2 itself.
                    DSet = DSet2.GetChanges()

                    ' The changes are sent by state: modified rows first, then added rows, then
                    ' deleted rows; GetChanges returns Nothing when no row has that state, which
                    ' the checks skip.
                    tmp_Set = DSet.GetChanges(DataRowState.Modified)
                    If Not tmp_Set Is Nothing Then
                        adapter.Update(tmp_Set.Tables(0))
                    End If
                    tmp_Set = DSet.GetChanges(DataRowState.Added)
                    If Not tmp_Set Is Nothing Then
                        adapter.Update(tmp_Set.Tables(0))
                    End If
                    tmp_Set = DSet.GetChanges(DataRowState.Deleted)
                    If Not tmp_Set Is Nothing Then
                        adapter.Update(tmp_Set.Tables(0))
                    End If

                    ' Clears the pending states in DSet2 only after all three batches succeed; if
                    ' one throws, this line is skipped and the same rows are sent again on the
                    ' next save.
                    DSet2.AcceptChanges()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ 02 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                sav_ok = False
                Conn.Close()
            End Try
            If sav_ok Then msgbox_save2n("تم حفظ الكشف بنجاح ")
        End If
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' The empty-grid check here repeats the one inside sav.
        If dg.RowCount > 0 Then
        Else
            msgbox_f0("لا يمكن حفظ كشف لا تحتوي على أصناف")
            Exit Sub
        End If
        sav()
        ' Locking and switching modes happen only after a save that wrote data, so the next save
        ' updates the same sheet instead of inserting another.
        If Not sav_ok Then Exit Sub
        lok_b()
        hala.Text = "edit"
        ' The visible label follows the mode in hala.Text.
        hala2.Text = "تعديل"
    End Sub

End Class
