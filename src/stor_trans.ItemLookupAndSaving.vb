' Resolves a typed barcode into an item on a store-transfer form and saves the transfer with its
' item rows to SQL Server. When the item field loses focus, leave_code looks up the item, its
' balance in the source store and its cost, and fills the hidden fields that later item rows are
' built from. If no item matches, it offers to open the kind_in picker, which KeyUp keeps filtered
' while it is open. sav writes a new transfer as a header row followed by one row per grid line,
' or updates an edited header and pushes the bound DSet2 changes. Button4 switches the form to
' view mode only when sav reports success through sav_ok.
Imports System.Data.SqlClient


Partial Public Class stor_trans
    Inherits Form

    ''' <summary>
    ''' Reset at the start of every sav call and set True only after the header is stored, so
    ''' Button4 can tell whether to lock the form.
    ''' </summary>
    Private sav_ok As Boolean

    ''' <summary>
    ''' Sums column c over every grid row, reading each cell with Val so empty or non-numeric cells
    ''' count as 0 and "12abc" counts as 12; for example, cells 10, 2.5 and "" give 12.5.
    ''' </summary>
    Public Shared Function gerTotal(dg As DataGridView, c As Integer) As Decimal
        Dim total As Decimal
        For i As Short = 0 To dg.RowCount - 1
            total += Val(dg.Item(c, i).Value)
        Next
        Return total
    End Function
    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal, for example
    ''' O'Neil becomes O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlLiteral(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    Private Sub k_n_nom_Leave(sender As Object, e As EventArgs) Handles k_n_nom.Leave
        leave_code()
    End Sub
    Sub leave_code()
        ' Any open picker is closed first; the not-found branch below reopens it when the user
        ' asks for it.
        kind_in.Close()
        ' The last And term is an Integer, so the whole test is true only for non-numeric,
        ' non-empty text when no item code is resolved yet; focus stays in the field.
        If Not (IsNumeric(k_n_nom.Text)) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length Then
            k_n_nom.Focus()
            '# 2 if input enter number less than 8 letters number #
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()
            '# 2 if input enter number of 8 or more letters number #
        ElseIf IsNumeric(k_n_nom.Text) And k_n_nom.Text.Length >= 8 Then
            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches.
            If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")) <> 0 Then
                ' The balance is read only when the item has a row for the selected source store;
                ' with no row, s_raseed keeps its previous value.
                If Not (IsDBNull(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%' and stor_name='" & SqlLiteral(stor_name.Text) & "'"))) Then
                    ' Items flagged k_nosale always show a balance of 0, whatever their stock in
                    ' the store.
                    If DLookup("k_nosale", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%' ") = True Then
                        s_raseed.Text = 0
                    Else
                        s_raseed.Text = NZ(DLookup("raseed", "f_in_2", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%' and stor_name='" & SqlLiteral(stor_name.Text) & "'"))
                    End If

                End If
                k_n_nom0.Text = DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")
                k_name0.Text = DLookup("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")
                k_unit_name0.Text = DLookup("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")
                ' The prop setting picks the cost source: 1 is the unit purchase price stored on
                ' the item, 2 is taken by DLast from purchase lines, and 3 is the purchase average
                ' rounded to 2 places; any other value leaves sale_p unchanged.
                Select Case (DLookup2("g_cost", "prop"))
                    Case "1"
                        sale_p.Text = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & SqlLiteral(k_n_nom0.Text) & "' and k_unit_name ='" & SqlLiteral(k_unit_name0.Text) & "'"))
                    Case "2"
                        sale_p.Text = NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & SqlLiteral(k_n_nom0.Text) & "' and sf_k_unit_name='" & SqlLiteral(k_unit_name0.Text) & "'"))
                    Case "3"
                        sale_p.Text = Math.Round(NZ(DLookup("av", "purch_av", "sf_k_code= '" & SqlLiteral(k_n_nom0.Text) & "' and sf_k_unit_name= '" & SqlLiteral(k_unit_name0.Text) & "'")), 2)
                End Select
                ' Joins code and unit with a dash, for example code 15 and unit box give "15-box".
                tot0.Text = k_n_nom0.Text & "-" & k_unit_name0.Text
                ' Replacing the barcode with the item name makes the text non-numeric while
                ' k_n_nom0 is filled, so a later Leave matches none of the branches and does not
                ' look the item up again.
                k_n_nom.Text = k_name0.Text
                ' end available in stor #
                If ChkB1.Checked = True Then
                    ' With ChkB1 checked, a resolved item triggers Button1 at once without a
                    ' separate click.
                    Button1.PerformClick()
                End If
            Else
                ' # if enter nubmers (k_code not defined) #
                If NZ(DLookup("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-" & SqlLiteral(k_n_nom.Text) & "-%'")) = 0 Then
                    ' The message asks whether to code a new item; the answer is read back from
                    ' msgbox_3.DialogResult.
                    msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                    If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                        ' Right-aligns the picker with the field and places it three field heights
                        ' plus 5 pixels below the field's top; for example Left 100, Width 200,
                        ' picker width 250 and Top 40, Height 20 give Left 50 and Top 105.
                        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                        kind_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5
                        ' The search text, source store and calling form name are all set before
                        ' fill_all_kinds is called.
                        kind_in.s1.Text = k_n_nom.Text
                        kind_in.stor_name0.Text = stor_name.Text
                        kind_in.f.Text = "stor_trans"
                        kind_in.fill_all_kinds()
                        kind_in.Show()
                        ' Focus returns to the field so the user can keep typing while the picker
                        ' stays open.
                        k_n_nom.Focus()
                    ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                        k_n_nom.Focus()
                        k_n_nom.SelectAll()
                    ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then

                        k_n_nom.Focus()
                        k_n_nom.SelectAll()
                    End If
                End If
                ' #   end msgbox
            End If
            ' #   end input over 8 letters & numbers
        End If
    End Sub
    ''' <summary>
    ''' Shows the picker first and then moves it, using the same placement rule as leave_code.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        kind_in.Show()

        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
        kind_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5
    End Sub

    Private Sub k_n_nom_KeyUp(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyUp
        ' Refreshes the picker on each key only while a kind_in form is open; empty text leaves
        ' the last list in place.
        If Application.OpenForms().OfType(Of kind_in).Any Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = stor_name.Text
                kind_in.f.Text = "stor_trans"
                kind_in.fill_all_kinds()
                kind_in.Show()
                k_n_nom.Focus()
            End If
        End If
    End Sub

    Private Sub k_n_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_n_nom.KeyPress
        If e.KeyChar = CType(ChrW(13), Char) Then
            ' Enter on an empty field only keeps focus there, and other keys pass through
            ' unchanged.
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else
            End If

        Else
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        acount_in.frms.Text = "stor_trans"
        ' ShowDialog blocks, so s1 gets focus only after the account dialog has closed.
        acount_in.ShowDialog()
        acount_in.s1.Focus()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If dg.SelectedRows.Count > 0 Then
            ' Only the first selected row is removed, and totals are then rebuilt from the
            ' remaining rows: column 7 feeds both amount fields and column 5 the unit count.
            dg.Rows.Remove(dg.SelectedRows(0))
            fs_total.Text = Val(gerTotal(dg, 7))
            TotalAmount.Text = Val(gerTotal(dg, 7))
            unit_count.Text = Val(gerTotal(dg, 5))
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صنف لحذفه")
            Return
        End If
    End Sub
   
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
       
    End Sub
    Sub sav()
        ' Cleared before validation so every early exit reports failure to the caller.
        sav_ok = False
        ' The same checks as Button4, repeated so that sav rejects an empty or storeless transfer
        ' on its own.
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(stor_name.Text) Or String.IsNullOrEmpty(to_stor.Text) Then
                msgbox_f0("لا يمكن حفظ تحويل لا تحتوي على المخزن المحول منه والمحول إليه")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ تحويل لا تحتوي على أصناف")
            Exit Sub
        End If
        If hala.Text = "new" Then
            ' Runs before id_ky is built because the key starts with fs_code.
            Call maxid_stor_trans()

            ' For example, fs_code 25 and branch 3 give "25-3-" followed by the year of s_date, a
            ' dash and the last four characters of s_date_h.
            id_ky.Text = fs_code.Text & "-" & c_Branch_Id & "-" & Year(s_date.Text) & "-" & Strings.Right(s_date_h.Text, 4)
            Try

                Dim sqltext As String = "INSERT INTO stor_trans (fs_code,fs_date,fs_time,stor_name,fs_ref,fs_total,fs_khasm_p,fs_tak,fs_reph,fs_memo,user_add,date_add,to_stor,yr,branch_id,id_ky,gor_id,gor_id_ky,lok,fs_date_h,stor_id,stor_id_to,t_hala,yr_h)values (@fs_code,@fs_date,@fs_time,@stor_name,@fs_ref,@fs_total,@fs_khasm_p,@fs_tak,@fs_reph,@fs_memo,@user_add,@date_add,@to_stor,@yr,@branch_id,@id_ky,@gor_id,@gor_id_ky,@lok,@fs_date_h,@stor_id,@stor_id_to,@t_hala,@yr_h)"
                Dim sqlcmd As New SqlCommand(sqltext, Conn)
                Conn.Open()
                ' Text values are given to typed parameters and converted when the command runs,
                ' so a non-numeric total or an invalid date fails there and lands in the Catch.
                sqlcmd.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                sqlcmd.Parameters.Add("@fs_date", SqlDbType.Date).Value = s_date.Text
                sqlcmd.Parameters.Add("@fs_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                sqlcmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name.Text
                sqlcmd.Parameters.Add("@fs_ref", SqlDbType.NVarChar).Value = fs_ref.Text
                sqlcmd.Parameters.Add("@to_stor", SqlDbType.NVarChar).Value = to_stor.Text
                sqlcmd.Parameters.Add("@fs_total", SqlDbType.Decimal).Value = fs_total.Text
                sqlcmd.Parameters.Add("@fs_khasm_p", SqlDbType.Decimal).Value = fs_khasm_p.Text
                sqlcmd.Parameters.Add("@fs_tak", SqlDbType.Decimal).Value = fs_tak.Text
                sqlcmd.Parameters.Add("@fs_reph", SqlDbType.Decimal).Value = fs_reph.Text
                sqlcmd.Parameters.Add("@fs_memo", SqlDbType.NVarChar).Value = fs_memo.Text
                sqlcmd.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
                sqlcmd.Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now

                sqlcmd.Parameters.Add("@yr", SqlDbType.Int).Value = Year(CDate(s_date.Text))
                sqlcmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                sqlcmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                sqlcmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = 0
                sqlcmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                ' False is stored in the Int column as 0, so a new transfer starts unlocked.
                sqlcmd.Parameters.Add("@lok", SqlDbType.Int).Value = False
                sqlcmd.Parameters.Add("@fs_date_h", SqlDbType.NVarChar).Value = s_date_h.Text
                sqlcmd.Parameters.Add("@stor_id", SqlDbType.NVarChar).Value = stor_id.Text
                sqlcmd.Parameters.Add("@stor_id_to", SqlDbType.NVarChar).Value = stor_id_to.Text
                sqlcmd.Parameters.Add("@yr_h", SqlDbType.NVarChar).Value = Strings.Right(s_date_h.Text, 4)
                sqlcmd.Parameters.Add("@t_hala", SqlDbType.NVarChar).Value = t_hala.Text
                ' ExecuteNonQuery returns the affected row count, and any non-zero count counts as
                ' success.
                If sqlcmd.ExecuteNonQuery() Then
                    ' The connection is closed before in_sub_stor_trans because that method opens
                    ' Conn again for each row.
                    Conn.Close()
                    sav_ok = True
                    Call in_sub_stor_trans()
                    msgbox_save2n("تم حفظ التحويل بنجاح ")

                End If
                ' Closing an already closed connection does nothing, so this line only matters
                ' when no row was inserted.
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى00 ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            Try
                Dim sqlcmd As New SqlCommand
                sqlcmd.Connection = Conn
                sqlcmd.CommandType = CommandType.Text
                ' Only header fields are changed; fs_code, branch, year and id_ky keep the values
                ' stored when the transfer was created.
                sqlcmd.CommandText = "UPDATE stor_trans SET stor_name=@stor_name,to_stor=@to_stor,fs_ref=@fs_ref,fs_total=@fs_total,fs_khasm_p=@fs_khasm_p,fs_tak=@fs_tak,fs_reph=@fs_reph,fs_memo=@fs_memo,user_mod=@user_mod,fs_date=@fs_date,fs_date_h=@fs_date_h,stor_id=@stor_id,stor_id_to=@stor_id_to,t_hala=@t_hala,yr_h=@yr_h WHERE oto=@oto"
                sqlcmd.Parameters.AddWithValue("@stor_name", stor_name.Text)
                sqlcmd.Parameters.AddWithValue("@to_stor", to_stor.Text)
                sqlcmd.Parameters.AddWithValue("@fs_ref", fs_ref.Text)
                sqlcmd.Parameters.AddWithValue("@fs_total", fs_total.Text)
                sqlcmd.Parameters.AddWithValue("@fs_khasm_p", fs_khasm_p.Text)
                sqlcmd.Parameters.AddWithValue("@fs_tak", fs_tak.Text)
                sqlcmd.Parameters.AddWithValue("@fs_reph", fs_reph.Text)
                sqlcmd.Parameters.AddWithValue("@fs_memo", fs_memo.Text)
                sqlcmd.Parameters.AddWithValue("@user_mod", My.Settings.user_in)
                sqlcmd.Parameters.AddWithValue("@fs_date", s_date.Text)
                sqlcmd.Parameters.AddWithValue("@fs_date_h", s_date_h.Text)
                sqlcmd.Parameters.AddWithValue("@stor_id", stor_id.Text)
                sqlcmd.Parameters.AddWithValue("@stor_id_to", stor_id_to.Text)
                sqlcmd.Parameters.AddWithValue("@t_hala", t_hala.Text)
                sqlcmd.Parameters.AddWithValue("@yr_h", Strings.Right(s_date_h.Text, 4))
                sqlcmd.Parameters.AddWithValue("@oto", oto.Text)
                Conn.Open()
                sqlcmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                ' A failed header update stops here, so item rows are not touched and sav_ok stays
                ' False.
                Exit Sub
            End Try
            ' update sub items
            Try
                Dim ds As New DataSet
                Dim ds2 As New DataSet
                ' The command builder derives insert, update and delete commands from the
                ' sqlstr_sub_stor_trans query, and the adapter opens and closes Conn itself during
                ' Update.
                Dim adapter As New SqlDataAdapter(sqlstr_sub_stor_trans, Conn)
                Dim sqlbuilder As New SqlCommandBuilder(adapter)
                ' Commits the edit still pending in the bound control so HasChanges sees the last
                ' cell typed.
                BindingContext(DSet2, "sub_stor_trans").EndCurrentEdit() 'manually end edit
                If DSet2.HasChanges() Then
                    Dim changeDS As DataSet = DSet2.GetChanges()
                    ' Modified rows go first, then added and finally deleted rows, each as its own
                    ' Update call on a separate copy of the changes.
                    ds2 = changeDS.GetChanges(DataRowState.Modified)
                    If (Not ds2 Is Nothing) Then adapter.Update(ds2.Tables(0))
                    ds2 = changeDS.GetChanges(DataRowState.Added)
                    If (Not ds2 Is Nothing) Then adapter.Update(ds2.Tables(0))
                    ds2 = changeDS.GetChanges(DataRowState.Deleted)
                    If (Not ds2 Is Nothing) Then adapter.Update(ds2.Tables(0))
                    ' Marks all rows unchanged so a later save does not send the same changes
                    ' again.
                    DSet2.AcceptChanges()
                End If
            Catch ex As Exception
                msgbox_f0("حدث خطأ 02 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
                Exit Sub
            End Try
            sav_ok = True
            msgbox_save2n("تم حفظ التحويل بنجاح ")
        End If
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Checks stores and rows here as well as in sav, so the messages appear before sav is
        ' called.
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(stor_name.Text) Or String.IsNullOrEmpty(to_stor.Text) Then
                msgbox_f0("لا يمكن حفظ تحويل لا تحتوي على المخزن المحول منه والمحول إليه")
                Exit Sub
            End If
        Else
            msgbox_f0("لا يمكن حفظ تحويل لا تحتوي على أصناف")
            Exit Sub
        End If
        sav()
        ' On failure the form stays in its current mode and keeps its data for another attempt.
        If Not sav_ok Then Exit Sub
        ' Locking and the mode change happen only after a successful save.
        lok_b()
        hala.Text = "view"
        hala2.Text = "عرض"
    End Sub
    
    ''' <summary>
    ''' Column 13 holds each grid row's state. "new" rows are inserted, "edit" rows are updated by
    ''' oto, and any other value is skipped. Any exception ends the loop and is passed to the caller, so rows before
    ''' the failing one stay written and the rest are not.
    ''' </summary>
    Sub in_sub_stor_trans()
        Try
            ' Each row opens and closes its own connection, and rows whose column 13 holds neither
            ' "new" nor "edit" are skipped.
            For x As Integer = 0 To dg.RowCount - 1
                If dg.Item(13, x).Value = "new" Then
                    Dim sqltext As String = "INSERT INTO sub_stor_trans (fs_code,sf_k_code,sf_k_name,sf_k_unit_name,sf_raseed,sf_count,sf_cost,sf_total,serials,shohna,tot,wasf,model,id_ky)values (@fs_code,@sf_k_code,@sf_k_name,@sf_k_unit_name,@sf_raseed,@sf_count,@sf_cost,@sf_total,@serials,@shohna,@tot,@wasf,@model,@id_ky)"
                    Dim sqlcmd As New SqlCommand(sqltext, Conn)
                    Conn.Open()
                    sqlcmd.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                    sqlcmd.Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg.Item("sf_k_code", x).Value
                    sqlcmd.Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_name", x).Value
                    sqlcmd.Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg.Item("sf_k_unit_name", x).Value
                    sqlcmd.Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg.Item("sf_raseed", x).Value
                    sqlcmd.Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg.Item("sf_count", x).Value
                    sqlcmd.Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg.Item("sf_cost", x).Value
                    sqlcmd.Parameters.Add("@sf_total", SqlDbType.Decimal).Value = dg.Item("sf_total", x).Value
                    sqlcmd.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item("serials", x).Value
                    sqlcmd.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item("shohna", x).Value
                    sqlcmd.Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg.Item("tot", x).Value
                    sqlcmd.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item("model", x).Value
                    sqlcmd.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item("wasf", x).Value
                    ' Every detail row gets the header's id_ky and fs_code, which link it to the
                    ' stor_trans row saved just before.
                    sqlcmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    sqlcmd.ExecuteNonQuery()
                    Conn.Close()
                ElseIf dg.Item(13, x).Value = "edit" Then
                    Dim sqlcmd As New SqlCommand
                    sqlcmd.Connection = Conn
                    sqlcmd.CommandType = CommandType.Text
                    sqlcmd.CommandText = "UPDATE sub_stor_trans SET sf_count=@sf_count,sf_cost=@sf_cost,sf_total=@sf_total,sf_reph=@sf_reph,serials=@serials,shohna=@shohna,wasf=@wasf,model=@model WHERE oto=@oto"
                    ' Appending "" turns empty cells into empty strings, so the update never sends
                    ' a null parameter value.
                    sqlcmd.Parameters.AddWithValue("@sf_count", dg.Item("sf_count", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@sf_cost", dg.Item("sf_cost", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@sf_total", dg.Item("sf_total", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@sf_reph", dg.Item("sf_reph", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@serials", dg.Item("serials", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@shohna", dg.Item("shohna", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@wasf", dg.Item("wasf", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@model", dg.Item("model", x).Value & "")
                    sqlcmd.Parameters.AddWithValue("@oto", dg.Item("oto", x).Value & "")
                    Conn.Open()
                    sqlcmd.ExecuteNonQuery()
                    Conn.Close()
                End If
            Next
        Catch ex As Exception
            Conn.Close()
            ' Rethrows after closing the connection, so sav's Catch reports the failure.
            Throw
        End Try
    End Sub

   
    Private Sub Button37_Click(sender As Object, e As EventArgs)
        ' Passes the total through Val, so a non-numeric total shows as 0.
        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.Show()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' With Resume Next, any line that fails is skipped and the rest still run, including the
        ' dialog.
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "stor_trans"
            ' The edits are applied only when kind_prop returns OK.
            If kind_prop.ShowDialog() = DialogResult.OK Then
                ' If kind_prop has switched frm to "ard", the values go to the last grid row
                ' rather than the selected one.
                If kind_prop.frm.Text = "ard" Then
                    dg.Rows(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text
                ElseIf kind_prop.frm.Text = "edit" Then
                    ' In edit mode the values are written back to the same selected row they were
                    ' read from.
                    dg.SelectedRows(0).Cells("serials").Value = kind_prop.serials.Text
                    dg.SelectedRows(0).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.SelectedRows(0).Cells("wasf").Value = kind_prop.wasf.Text
                End If
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub
End Class
