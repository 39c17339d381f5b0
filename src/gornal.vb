' Edits one journal entry: a header row in the gornal table and its lines in sub_gornal, joined by
' id_ky, which is gor_id, branch and year of the entry date joined with dashes. The text of hala
' sets the mode ("new", "edit" or "view"). In new mode, Button1 adds lines to an unbound grid. sav
' then inserts the header and every line in one transaction, reloads the lines into DSet2, binds
' the grid to them and the form moves to edit. In edit mode, lines live in DSet2 and sav writes
' them back through a command builder after updating the header by oto. Grid columns 3 and 4 are
' re-summed into the two totals after each change, and taw shows whether they match.
Imports System.Data.SqlClient
Imports getnumber
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports ConsoleApplication1.xrep
Imports System.IO
Public Class gornal
   Dim DSet1 As New DataSet
   ''' <summary>
   ''' Holds the sub_gornal lines of the current entry once the grid is bound to it; edit-mode saves
   ''' send its pending row changes to the database.
   ''' </summary>
   Dim DSet2 As New DataSet
   Dim da1 As New SqlDataAdapter(SQLstr_gornal, Conn)
   Dim CON As New ClassConvertNO
   ''' <summary>
   ''' Set by sav and read by Button4 and Button6, which go on only when the save succeeded.
   ''' </summary>
   Dim sav_ok As Boolean
   ''' <summary>
   ''' Carries the insert transaction from sav into in_sub_gornal so the header and its lines commit
   ''' together; sav resets it to Nothing afterwards.
   ''' </summary>
   Dim sav_tr As SqlTransaction
   ''' <summary>
   ''' Locks the header fields, the add-line button and the approval choice, and enables Button6 and
   ''' Button5; unlok_b does the reverse when a new entry starts.
   ''' </summary>
   Public Sub lok_b()
      gor_kind.Enabled = False
      gor_memo.Enabled = False
      gor_ref.Enabled = False
      Button1.Enabled = False
      aprove.Enabled = False
      Button6.Enabled = True
      Button5.Enabled = True
   End Sub
   Public Sub unlok_b()
      gor_kind.Enabled = True
      gor_memo.Enabled = True
      gor_ref.Enabled = True
      Button1.Enabled = True
      aprove.Enabled = True
      Button6.Enabled = False
      Button5.Enabled = False
   End Sub
   Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
      Me.Close()
      Me.Dispose()
      ' From here errors are ignored, so closing kind_in cannot stop the form from finishing its
      ' close.
      On Error Resume Next
      kind_in.Close()
   End Sub
   Private Sub f_sale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
      k_n_nom.Focus()
      On Error Resume Next
      ' A new entry starts dated today with the next number (sanad_gor opens entries in "view").
      If hala.Text = "new" Then cleartxt2() : maxid_gornal()
   End Sub
   ''' <summary>
   ''' Resets only the line-entry fields so the next line can be typed; the header and the grid stay
   ''' as they are.
   ''' </summary>
   Sub cleartxt()
      k_n_nom.Text = ""
      ac_code0.Text = ""
      gor_m.Text = "0"
      gor_d.Text = "0"
      ac_name0.Text = ""
      Serv_discount0.Text = "0"
      k_n_nom.Focus()
   End Sub
   ''' <summary>
   ''' Also resets the header date, time, reference and both totals. It ends with taw, so the status
   ''' shows the 0 = 0 case as balanced.
   ''' </summary>
   Sub cleartxt2()
      k_n_nom.Text = ""
      ac_code0.Text = ""
      gor_m.Text = "0"
      gor_d.Text = "0"
      ac_name0.Text = ""
      Serv_discount0.Text = "0"
      gor_date.EditValue = DateTime.Today
      gor_time.EditValue = DateTime.Now
      gor_ref.Text = ""
      total_ac_maden.Text = 0
      total_ac_dayen.Text = 0
      taw()
      k_n_nom.Focus()
   End Sub
   ''' <summary>
   ''' Appends the line typed in the entry fields. In new mode the row goes straight into the
   ''' unbound grid. In edit mode it goes into DSet2's table, and the bound grid shows it from
   ''' there.
   ''' </summary>
   Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
      Select Case hala.Text
         Case "new"
            With Me.dg
               .Rows.Add()
               ' Read after Rows.Add, so the count already includes the new row: the first line
               ' gets 1, the second 2.
               .Rows(.Rows.Count - 1).Cells("s").Value = dg.RowCount
               .Rows(.Rows.Count - 1).Cells("ac_code").Value = ac_code0.Text
               .Rows(.Rows.Count - 1).Cells("ac_name").Value = ac_name0.Text
               .Rows(.Rows.Count - 1).Cells("ac_maden").Value = gor_m.Text
               .Rows(.Rows.Count - 1).Cells("ac_dayen").Value = gor_d.Text
               .Rows(.Rows.Count - 1).Cells("gor_id").Value = gor_id0.Text
               .Rows(.Rows.Count - 1).Cells("ac_memo").Value = ""
               ' in_sub_gornal inserts only rows marked "new", so every line added here is written
               ' on the first save.
               .Rows(.Rows.Count - 1).Cells("stu").Value = "new"
               ' With gor_id 15 and branch 2, the key is "15-2-" followed by the year of gor_date,
               ' the same value sav gives the header.
               .Rows(.Rows.Count - 1).Cells("id_ky0").Value = gor_id0.Text & "-" & c_Branch_Id & "-" & Year(CDate(gor_date.Text))

            End With
            cleartxt()
            ' Columns 3 and 4 are summed for the two totals; Val reads the text, so the totals
            ' stay numeric.
            total_ac_maden.Text = Val(gerTotal(dg, 3))
            total_ac_dayen.Text = Val(gerTotal(dg, 4))
            taw()
            kind_in.Close()
            dg.ClearSelection()
         Case "edit"
            Dim NewRow As DataRow
            NewRow = DSet2.Tables("sub_gornal").NewRow
            ' Column 0 is set to the count before the row is added; the loop below renumbers every
            ' row from 1 anyway.
            NewRow(0) = dg.RowCount
            NewRow.Item("ac_code") = ac_code0.Text
            NewRow.Item("ac_name") = ac_name0.Text
            NewRow.Item("ac_maden") = gor_m.Text
            NewRow.Item("ac_dayen") = gor_d.Text
            NewRow.Item("gor_id") = gor_id0.Text
            NewRow.Item("ac_memo") = ""
            NewRow.Item("id_ky") = gor_id0.Text & "-" & c_Branch_Id & "-" & Year(CDate(gor_date.Text))

            DSet2.Tables("sub_gornal").Rows.Add(NewRow)
            Dim j1 As Integer
            For j1 = 0 To dg.RowCount - 1
                dg.Rows(j1).Cells(0).Value = j1 + 1
            Next

            cleartxt()
            total_ac_maden.Text = Val(gerTotal(dg, 3))
            total_ac_dayen.Text = Val(gerTotal(dg, 4))
            taw()
            ac_in.Close()
            dg.ClearSelection()
      End Select
   End Sub
   ''' <summary>
   ''' Compares the two totals with Val, so empty text counts as 0. For example, 100 against 90
   ''' turns the label red and forces aprove to the preliminary text. sav sets lok only for the
   ''' approved text, so an unbalanced entry cannot be saved with lok set.
   ''' </summary>
   Sub taw()
      If Val(total_ac_maden.Text) = Val(total_ac_dayen.Text) Then
         taz.Text = "قيد متوازن"
         taz.ForeColor = Color.Green
      Else
         taz.Text = "قيد غير متوازن"
         taz.ForeColor = Color.Red
         aprove.Text = "قيد مبدئي"
      End If
   End Sub
   ''' <summary>
   ''' Returns the first row whose column c matches s without regard to case, or -1 when no row
   ''' matches.
   ''' </summary>
   Public Shared Function checkGrid(s As String, dg As DataGridView, c As Short) As Integer
      Dim index As Short = -1
      Dim r As Short
      For r = 0 To dg.RowCount - 1
         If s.ToUpper = dg.Item(c, r).Value.ToString.ToUpper Then
            index = r
            Exit For
         End If
      Next
      Return index
   End Function

   ''' <summary>
   ''' Adds the Val of each cell in column c. Text that is not a number counts as 0, so "100",
   ''' "50.5" and "" give 150.5.
   ''' </summary>
   Public Shared Function gerTotal(dg As DataGridView, c As Integer) As Decimal
      Dim t As Decimal
      Dim r As Short
      For r = 0 To dg.RowCount - 1
         t = t + Val(dg.Item(c, r).Value)
      Next
      Return t
   End Function
   Private Sub k_n_nom_Leave(sender As Object, e As EventArgs) Handles k_n_nom.Leave
      leave_code()
   End Sub
   ''' <summary>
   ''' Decides on leaving the code box. Non-numeric text with no account chosen, or numeric text
   ''' under 8 characters with no account, sends focus back. Numeric text longer than 8 characters
   ''' is left alone. Otherwise ac_code0 is looked up and the user is asked when it is not found.
   ''' Text of exactly 8 digits therefore reaches the lookup.
   ''' </summary>
   Sub leave_code()
      ac_in.Close()
      If Not (IsNumeric(k_n_nom.Text)) And (ac_code0.Text.Length = 0) And k_n_nom.Text.Length <> 0 Then
         k_n_nom.Focus()
      ElseIf (IsNumeric(k_n_nom.Text)) And (ac_code0.Text.Length = 0) And Not (k_n_nom.Text.Length >= 8) Then
         k_n_nom.Focus()
      ElseIf (IsNumeric(k_n_nom.Text)) And (k_n_nom.Text.Length > 8) Then
         Exit Sub
      ElseIf NZ(lookup_ac_code(ac_code0.Text)) = 0 Then
         msgbox_30("خدمة غير مسجل .. هل تريد تكويد خدمة جديد ؟")
         If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
         End If
      End If
   End Sub
   ''' <summary>
   ''' Returns DBNull.Value rather than Nothing when no row matches, so the caller deals with a
   ''' single not-found value. Conn is closed in the Finally even if it was already open on entry.
   ''' </summary>
   Private Function lookup_ac_code(code As String) As Object
      ' The code is matched exactly, so only an account with this very code is returned.
      Dim cmd As New SqlCommand("SELECT TOP 1 ac_code FROM acounts WHERE ac_code = @ac_code", Conn)
      cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = code
      Try
         If Conn.State <> ConnectionState.Open Then Conn.Open()
         Dim found As Object = cmd.ExecuteScalar()
         If found Is Nothing Then found = DBNull.Value
         Return found
      Finally
         Conn.Close()
      End Try
   End Function
   ''' <summary>
   ''' Refreshes the ac_in list only while that form is already open. The typed text is passed to
   ''' it, fill_all_ac runs again, and focus returns to k_n_nom so typing carries on.
   ''' </summary>
   Private Sub k_n_nom_KeyUp(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyUp
      If Application.OpenForms.OfType(Of ac_in).Any Then
         If k_n_nom.Text.Length > 0 Then
            ac_in.s1.Text = k_n_nom.Text
            ac_in.f.Text = "gornal"
            ac_in.fill_all_ac()
            ac_in.Show()
            k_n_nom.Focus()
         End If
      End If
   End Sub
   ''' <summary>
   ''' Enter on an empty box keeps focus there; Enter on a filled box returns early.
   ''' </summary>
   Private Sub k_n_nom_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_n_nom.KeyPress
      If e.KeyChar = ChrW(13) Then
         If k_n_nom.Text.Length = 0 Then
            k_n_nom.Focus()
         Else
            Exit Sub
         End If

      End If
      If e.KeyChar = "(" Then
         MsgBox("f")
      End If
   End Sub


   ''' <summary>
   ''' Opens acount_in modally with "invo1" in its frms field and an empty search.
   ''' </summary>
   Private Sub Button2_Click(sender As Object, e As EventArgs)

      acount_in.frms.Text = "invo1"
      acount_in.s1.Text = ""
      acount_in.s1.Focus()
      acount_in.ShowDialog()
      acount_in.s1.Focus()
   End Sub

   ''' <summary>
   ''' Acts on hala's text. "view" closes the form without writing, "new" inserts, and "edit"
   ''' updates. sav_ok reports the result to the caller.
   ''' </summary>
   Sub sav()
      sav_ok = False
      If hala.Text = "view" Then
         Me.Close()
      ElseIf hala.Text = "new" Then
         ' The next number is read again at save time, replacing the one shown when the entry was
         ' started.
         maxid_gornal()
         id_ky.Text = gor_id0.Text & "-" & c_Branch_Id & "-" & Year(CDate(gor_date.EditValue))
         Try
            Dim qin = "INSERT INTO gornal (gor_id,gor_date,gor_time,gor_kind,gor_ref,gor_memo,total_ac_maden,total_ac_dayen,aprove,user_add,date_add,Branch_Id,id_ky,yr,lok)values (@gor_id,@gor_date,@gor_time,@gor_kind,@gor_ref,@gor_memo,@total_ac_maden,@total_ac_dayen,@aprove,@user_add,@date_add,@Branch_Id,@id_ky,@yr,@lok)"

            Dim cmd As New SqlCommand(qin, Conn)
            Conn.Open()
            sav_tr = Conn.BeginTransaction()
            cmd.Transaction = sav_tr
            cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = gor_id0.Text
            cmd.Parameters.Add("@gor_date", SqlDbType.Date).Value = gor_date.EditValue
            ' The saved time is the clock at the moment of saving, not the value shown in
            ' gor_time.
            cmd.Parameters.Add("@gor_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
            cmd.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = gor_kind.Text
            cmd.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = gor_ref.Text
            cmd.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = gor_memo.Text
            cmd.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = total_ac_maden.Text
            cmd.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = total_ac_dayen.Text
            cmd.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = aprove.Text
            cmd.Parameters.Add("@user_add", SqlDbType.NVarChar).Value = My.Settings.user_in
            cmd.Parameters.Add("@date_add", SqlDbType.DateTime).Value = DateTime.Now
            cmd.Parameters.Add("@Branch_Id", SqlDbType.Int).Value = c_Branch_Id
            cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = gor_id0.Text & "-" & c_Branch_Id & "-" & Year(CDate(gor_date.Text))
            ' The year is stored as text; maxid_gornal filters on it when numbering restarts each
            ' year.
            cmd.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(CDate(gor_date.EditValue))
            ' lok is set only for the approved status text; every other status saves it as False.
            If aprove.Text = "قيد معتمد" Then
               cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = True
            Else
               cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = False
            End If

            ' A nonzero affected-row count reads as True. Conn stays open so in_sub_gornal
            ' writes the lines inside the same transaction.
            If cmd.ExecuteNonQuery Then
               in_sub_gornal()
               ' The edit path that follows the save matches the header by oto and saves the lines
               ' through DSet2, so both are read back from the entry just written.
               cmd = New SqlCommand("SELECT oto FROM gornal WHERE id_ky=@id_ky", Conn, sav_tr)
               cmd.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
               oto.Text = cmd.ExecuteScalar()
               cmd.CommandText = "SELECT * FROM sub_gornal WHERE id_ky=@id_ky"
               ' Cleared before Fill so lines from an earlier entry do not stay in the table.
               DSet2.Clear()
               Dim da As New SqlDataAdapter(cmd)
               da.Fill(DSet2, "sub_gornal")
               sav_tr.Commit()
               sav_ok = True
               ' The grid is bound to those lines as t_Open_gornal binds it. The cell left in edit
               ' mode is let go first: under Mono its editor keeps the text it had before the value
               ' was set, cannot commit it, and so stays current on a cleared row.
               dg.CancelEdit()
               dg.Rows.Clear()
               dg.AutoGenerateColumns = False
               dg.Columns("oto_sub").DataPropertyName = "oto"
               dg.Columns("id_ky0").DataPropertyName = "id_ky"
               dg.Columns("gor_id").DataPropertyName = "gor_id"
               dg.Columns("ac_code").DataPropertyName = "ac_code"
               dg.Columns("ac_name").DataPropertyName = "ac_name"
               dg.Columns("ac_maden").DataPropertyName = "ac_maden"
               dg.Columns("ac_dayen").DataPropertyName = "ac_dayen"
               dg.Columns("ac_memo").DataPropertyName = "ac_memo"
               dg.Columns("stu").DataPropertyName = "edit"
               dg.DataSource = DSet2
               dg.DataMember = "sub_gornal"
               Dim j1 As Integer
               ' Column 0 has no data binding, so the row numbers are written again after binding.
               For j1 = 0 To dg.RowCount - 1
                  dg.Rows(j1).Cells(0).Value = j1 + 1
               Next
               msgbox_save2n("تم حفظ القيد بنجاح ")
            End If
            Conn.Close()
         Catch ex As Exception
            ' The transaction was never committed, so closing the connection leaves neither the
            ' header nor any line in the table.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
         End Try
         sav_tr = Nothing
      ElseIf hala.Text = "edit" Then
         ' Starts as True and is cleared by either Catch, so the success message appears only when
         ' both the header and the lines were written.
         sav_ok = True
         If String.IsNullOrEmpty(q_inv_oto.Text) Then
            q_inv_oto.Text = 0
         End If
         Try
            Dim cmd = New SqlCommand
            cmd.Connection = Conn
            cmd.CommandType = CommandType.Text
            ' The row is found by oto, which comes from the bound header or from the read-back
            ' after an insert.
            cmd.CommandText = "UPDATE gornal SET gor_date=@gor_date,gor_time=@gor_time,gor_kind=@gor_kind,gor_ref=@gor_ref,yr=@yr,lok=@lok,gor_memo=@gor_memo,total_ac_maden=@total_ac_maden,total_ac_dayen=@total_ac_dayen,aprove=@aprove,user_mod=@user_mod,date_mod=@date_mod WHERE oto=@oto "
            cmd.Parameters.Add("@gor_date", SqlDbType.Date).Value = gor_date.EditValue
            cmd.Parameters.Add("@gor_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
            cmd.Parameters.Add("@gor_kind", SqlDbType.NVarChar).Value = gor_kind.Text
            cmd.Parameters.Add("@gor_ref", SqlDbType.NVarChar).Value = gor_ref.Text
            cmd.Parameters.Add("@gor_memo", SqlDbType.NVarChar).Value = gor_memo.Text
            cmd.Parameters.Add("@total_ac_maden", SqlDbType.Decimal).Value = total_ac_maden.Text
            cmd.Parameters.Add("@total_ac_dayen", SqlDbType.Decimal).Value = total_ac_dayen.Text
            cmd.Parameters.Add("@aprove", SqlDbType.NVarChar).Value = aprove.Text
            cmd.Parameters.Add("@user_mod", SqlDbType.NVarChar).Value = My.Settings.user_in
            cmd.Parameters.Add("@date_mod", SqlDbType.DateTime).Value = DateTime.Now
            cmd.Parameters.Add("@oto", SqlDbType.Int).Value = oto.Text
            cmd.Parameters.Add("@yr", SqlDbType.NVarChar).Value = Year(CDate(gor_date.EditValue))
            If aprove.Text = "قيد معتمد" Then
               cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = True
            Else
               cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = False
            End If
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()

         Catch ex As Exception
            sav_ok = False
            MsgBox(ex.ToString)
            msgbox_f0("حدث خطأ 01 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
         End Try

         ' The lines step runs even when the header update failed; sav_ok then stays False.
         Try

            Dim ds As New DataSet
            Dim dsChangesS As New DataSet
            ' SqlCommandBuilder builds the insert, update and delete commands from this select. It
            ' needs the select to return a key column for updates and deletes.
            Dim da1 As New SqlDataAdapter(SQLstr_sub_gornal, Conn)
            Dim cmdbSub As New SqlCommandBuilder(da1)
            ' Commits any cell still being edited into DSet2, so HasChanges sees it.
            Me.BindingContext(DSet2, "sub_gornal").EndCurrentEdit()

            ' Changes are sent as modified, then added, then deleted, each from DSet2's own rows,
            ' which Update accepts as each is written: a retry after a later pass fails does not
            ' send them again.
            If DSet2.HasChanges Then
               ds = DSet2.GetChanges()
               dsChangesS = ds.GetChanges(DataRowState.Modified)
               If Not dsChangesS Is Nothing Then
                  da1.Update(DSet2.Tables("sub_gornal").Select("", "", DataViewRowState.ModifiedCurrent))
               End If
               dsChangesS = ds.GetChanges(DataRowState.Added)
               If Not dsChangesS Is Nothing Then
                  da1.Update(DSet2.Tables("sub_gornal").Select("", "", DataViewRowState.Added))
               End If
               dsChangesS = ds.GetChanges(DataRowState.Deleted)
               If Not dsChangesS Is Nothing Then
                  da1.Update(DSet2.Tables("sub_gornal").Select("", "", DataViewRowState.Deleted))
               End If
               ' Marks the remaining rows unchanged, so the next save sends only later edits.
               DSet2.AcceptChanges()

            End If
         Catch ex As Exception
            sav_ok = False
            msgbox_f0("حدث خطأ 02 غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
         End Try
         If sav_ok Then msgbox_save2n("تم حفظ القيد بنجاح ")
      End If

   End Sub
   ''' <summary>
   ''' Refuses to save without at least one line, a kind and a status. The form moves to edit only
   ''' when sav reports success.
   ''' </summary>
   Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
      If dg.RowCount > 0 Then
      Else
         msgbox_f0("لا يمكن حفظ قيد لا يحتوي على حسابات")
         Exit Sub
      End If
      If String.IsNullOrEmpty(gor_kind.Text) Then
         msgbox_f0("لا يمكن حفظ القيد بدون نوع القيد")
         Exit Sub
      End If
      If String.IsNullOrEmpty(aprove.Text) Then
         msgbox_f0("لا يمكن حفظ القيد بدون حالة القيد")
         Exit Sub
      End If
      sav()
      If Not sav_ok Then Exit Sub
      lok_b()
      ' After a successful save the form stays on the same entry in edit mode with the header locked.
      hala.Text = "edit"
      hala2.Text = "تعديل"

   End Sub

   ''' <summary>
   ''' Inserts only rows whose stu cell is "new". In new mode these are all the rows Button1 added.
   ''' id_ky is built the same way as the header's, so the print join finds them.
   ''' </summary>
   Sub in_sub_gornal()
      Dim j As Integer
      ' The lines go in on sav's open connection, within its transaction; an error goes back to
      ' sav, whose Catch closes Conn and so rolls the header back with them.
      For j = 0 To dg.RowCount - 1

         If dg.Item("stu", j).Value = "new" Then
            Dim qin2 = "INSERT INTO sub_gornal (gor_id,ac_code,ac_name,ac_maden,ac_dayen,ac_memo,id_ky)values (@gor_id,@ac_code,@ac_name,@ac_maden,@ac_dayen,@ac_memo,@id_ky)"
            Dim cmd2 As New SqlCommand(qin2, Conn, sav_tr)
            cmd2.Parameters.Add("@gor_id", SqlDbType.Int).Value = gor_id0.Text
            cmd2.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = dg.Item("ac_code", j).Value
            cmd2.Parameters.Add("@ac_name", SqlDbType.NVarChar).Value = dg.Item("ac_name", j).Value
            cmd2.Parameters.Add("@ac_maden", SqlDbType.Decimal).Value = dg.Item("ac_maden", j).Value
            cmd2.Parameters.Add("@ac_dayen", SqlDbType.Decimal).Value = dg.Item("ac_dayen", j).Value
            cmd2.Parameters.Add("@ac_memo", SqlDbType.NVarChar).Value = dg.Item("ac_memo", j).Value
            cmd2.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = gor_id0.Text & "-" & c_Branch_Id & "-" & Year(CDate(gor_date.Text))
            cmd2.ExecuteNonQuery()
         ElseIf dg.Item(17, j).Value = "edit" Then

         End If
      Next
   End Sub
   ''' <summary>
   ''' Builds the printed entry from one query joining the header to its lines on id_ky. The header
   ''' columns repeat on every line row, so header and line controls bind to the same "gornal2"
   ''' table. The logo is loaded only when its file exists.
   ''' </summary>
   Sub print_invoice()
      Dim r As New p_gornal
      If File.Exists(logopath) Then
         r.Pic.Image = ImageCopy(logopath)
      End If
      r.copmpany_a.Text = copmpany_a_t
      r.copmpany_e.Text = copmpany_e_t
      r.eta.Text = eta_t
      r.ete.Text = ete_t
      Dim str_r As String = ""
      Dim da_r As SqlDataAdapter
      Dim ds_r As DataSet
      ds_r = New DataSet
      str_r = "SELECT gornal.*,  sub_gornal.* FROM gornal INNER JOIN sub_gornal ON gornal.id_ky = sub_gornal.id_ky "
      str_r = str_r + " WHERE gornal.id_ky = @id_ky ORDER BY sub_gornal.oto "
      da_r = New SqlDataAdapter(str_r, Conn)
      da_r.SelectCommand.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
      ds_r.Clear()
      da_r.Fill(ds_r, "gornal2")
      With r
         .DataAdapter = da_r
         .DataMember = "gornal2"
         .DataSource = ds_r

         Dim gor_idc As New XRBinding("Text", ds_r, "gornal2.gor_id")
         r.gor_id.DataBindings.Add(gor_idc)
         ' The slashes are quoted so they print as "/" whatever the culture's date separator is.
         Dim gor_datec As New XRBinding("Text", ds_r, "gornal2.gor_date", "{0:dd'/'MM'/'yyyy}")
         r.gor_date.DataBindings.Add(gor_datec)
         Dim gor_kindc As New XRBinding("Text", ds_r, "gornal2.gor_kind")
         r.gor_kind.DataBindings.Add(gor_kindc)

         Dim gor_refc As New XRBinding("Text", ds_r, "gornal2.gor_ref")
         r.gor_ref.DataBindings.Add(gor_refc)
         Dim total_ac_maden_sc As New XRBinding("Text", ds_r, "gornal2.total_ac_maden")
         r.total_ac_maden_s.DataBindings.Add(total_ac_maden_sc)


         Dim total_ac_dayen_sc As New XRBinding("Text", ds_r, "gornal2.total_ac_dayen")
         r.total_ac_dayen_s.DataBindings.Add(total_ac_dayen_sc)


         Dim aprovec As New XRBinding("Text", ds_r, "gornal2.aprove")
         r.aprove.DataBindings.Add(aprovec)
         Dim user_namec As New XRBinding("Text", ds_r, "gornal2.user_name")
         r.user_name.DataBindings.Add(user_namec)
         Dim gor_memoc As New XRBinding("Text", ds_r, "gornal2.gor_memo")
         r.gor_memo.DataBindings.Add(gor_memoc)

         Dim ac_codec As New XRBinding("Text", ds_r, "gornal2.ac_code")
         r.ac_code.DataBindings.Add(ac_codec)

         Dim ac_namec As New XRBinding("Text", ds_r, "gornal2.ac_name")
         r.ac_name.DataBindings.Add(ac_namec)

         Dim ac_madenc As New XRBinding("Text", ds_r, "gornal2.ac_maden")
         r.ac_maden.DataBindings.Add(ac_madenc)
         Dim ac_dayenc As New XRBinding("Text", ds_r, "gornal2.ac_dayen")
         r.ac_dayen.DataBindings.Add(ac_dayenc)

      End With

      ' When printing starts, the copy count is taken from c_print.
      AddHandler r.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
      r.ShowPreview()
   End Sub
   Private Sub ReportOnStartPrint(sender As Object, e As PrintDocumentEventArgs)
      'Set current copy count. 
      e.PrintDocument.PrinterSettings.Copies = c_print
   End Sub
   ''' <summary>
   ''' Sets gor_id0 to the highest gor_id plus 1. CONVERT to INT compares the ids as numbers, so
   ''' with "9" and "10" the maximum is 10, not "9". When u_separeat is "True", only rows of the
   ''' same yr count, so each year starts its own sequence. An empty set gives NULL, which goes
   ''' through NZ before the 1 is added. On any error gor_id0 keeps its previous value.
   ''' </summary>
   Sub maxid_gornal()
      Try
         Dim sc As String
         If u_separeat = "True" Then

            sc = "SELECT max(CONVERT(INT, gor_id)) as id FROM gornal  where yr = @yr"
         Else

            sc = "Select max(CONVERT(INT, gor_id)) As id FROM gornal"
         End If
         Dim cmdbarcode As New SqlCommand(sc, Conn)
         cmdbarcode.Parameters.Add("@yr", SqlDbType.NVarChar).Value = CStr(Year(CDate(gor_date.EditValue)))
         Conn.Open()
         Dim row As SqlDataReader = cmdbarcode.ExecuteReader
         row.Read()
         gor_id0.Text = NZ(row("id")) + 1
         row.Close()
         Conn.Close()
      Catch ex As Exception
         Conn.Close()
      End Try
   End Sub
   ''' <summary>
   ''' Binds the header controls to the first row that SQLstr_gornal returns, which is the current
   ''' position of that table after Fill. It then loads SQLstr_sub_gornal into DSet2 and binds the
   ''' grid to it with the same column mapping sav uses after an insert. Finally it renumbers the
   ''' rows and refreshes the balance label from the bound totals.
   ''' </summary>
   Sub t_Open_gornal()
      Try
         Dim DSet1 As New DataSet
         Dim da As New SqlDataAdapter(SQLstr_gornal, Conn)
         DSet1.Clear()
         da.Fill(DSet1, "gornal")

         oto.DataBindings.Add("Text", DSet1, "gornal.oto")
         gor_id0.DataBindings.Add("text", DSet1, "gornal.gor_id")
         id_ky.DataBindings.Add("text", DSet1, "gornal.id_ky")
         gor_date.DataBindings.Add("EditValue", DSet1, "gornal.gor_date")
         gor_time.DataBindings.Add("EditValue", DSet1, "gornal.gor_time")
         gor_ref.DataBindings.Add("Text", DSet1, "gornal.gor_ref")
         gor_kind.DataBindings.Add("Text", DSet1, "gornal.gor_kind")
         aprove.DataBindings.Add("Text", DSet1, "gornal.aprove")
         total_ac_maden.DataBindings.Add("Text", DSet1, "gornal.total_ac_maden")
         total_ac_dayen.DataBindings.Add("Text", DSet1, "gornal.total_ac_dayen")
         gor_memo.DataBindings.Add("Text", DSet1, "gornal.gor_memo")
         user_add.DataBindings.Add("Text", DSet1, "gornal.user_add")
         date_add.DataBindings.Add("Text", DSet1, "gornal.date_add")
         user_mod.DataBindings.Add("Text", DSet1, "gornal.user_mod")
         date_mod.DataBindings.Add("Text", DSet1, "gornal.date_mod")
         s_kind.DataBindings.Add("Text", DSet1, "gornal.s_kind")

      Catch exp As SqlException
         MsgBox(exp.Message, vbCritical, "SQL Error")
      Catch ex As Exception
         MsgBox(ex.Message, vbCritical, "General Error")
      End Try
      Try
         dg.Rows.Clear()
         Conn.Open()
         Dim da As New SqlDataAdapter(SQLstr_sub_gornal, Conn)
         da.Fill(DSet2, "sub_gornal")
         Conn.Close()
         dg.AutoGenerateColumns = False
         dg.Columns("oto_sub").DataPropertyName = "oto"
         dg.Columns("id_ky0").DataPropertyName = "id_ky"
         dg.Columns("gor_id").DataPropertyName = "gor_id"
         dg.Columns("ac_code").DataPropertyName = "ac_code"
         dg.Columns("ac_name").DataPropertyName = "ac_name"
         dg.Columns("ac_maden").DataPropertyName = "ac_maden"
         dg.Columns("ac_dayen").DataPropertyName = "ac_dayen"
         dg.Columns("ac_memo").DataPropertyName = "ac_memo"
         ' The stu column is bound to the "edit" field, so loaded rows are never marked "new".
         dg.Columns("stu").DataPropertyName = "edit"
         dg.DataSource = DSet2
         dg.DataMember = "sub_gornal"
      Catch exp As SqlException
         MsgBox(exp.Message, vbCritical, "SQL Error")
      Catch ex As Exception
         MsgBox(ex.Message, vbCritical, "General Error")
      End Try
      Dim j1 As Integer
      For j1 = 0 To dg.RowCount - 1
         dg.Rows(j1).Cells(0).Value = j1 + 1
      Next
      taw()
   End Sub

   Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
      ' The current entry is saved before the form switches to a new one; a failed save keeps it.
      sav()
      If Not sav_ok Then Exit Sub
      gor_date.EditValue = DateTime.Today
      gor_time.EditValue = DateTime.Now
      hala.Text = "new"
      hala2.Text = "جديد"
      maxid_gornal()
      cleartxt2()
      ' The grid is unbound first because Rows.Clear throws on a grid that has a DataSource.
      dg.DataSource = Nothing
      dg.DataMember = Nothing
      dg.Rows.Clear()

      unlok_b()
   End Sub

   ''' <summary>
   ''' F9 saves, F11 prints, F3 opens the account list, and Escape closes kind_in.
   ''' </summary>
   Private Sub f_sale_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
      If e.KeyCode = Keys.F9 Then Button4.PerformClick()
      If e.KeyCode = Keys.F11 Then Button5.PerformClick()
      If (e.KeyCode = Keys.Escape) Then kind_in.Close()
      If (e.KeyCode = Keys.F3) Then But7.PerformClick()
   End Sub

   ''' <summary>
   ''' The Down arrow opens or refreshes the account list and moves focus to its first item. Errors
   ''' are ignored, so an empty list, which has no item 0, does nothing.
   ''' </summary>
   Private Sub k_n_nom_KeyDown(sender As Object, e As KeyEventArgs) Handles k_n_nom.KeyDown
      If e.KeyCode = Keys.Down Then
         If k_n_nom.Text.Length > 0 Then
            ac_in.s1.Text = k_n_nom.Text
            ac_in.f.Text = "gornal"
            ac_in.fill_all_ac()
            ac_in.Show()
            k_n_nom.Focus()
         End If
         On Error Resume Next
         ac_in.Focus()
         ac_in.ListView1.Items(0).Selected = True
         ac_in.ListView1.Items(0).Focused = True


      End If
   End Sub

   ''' <summary>
   ''' Shows the chosen account code in a message box twice.
   ''' </summary>
   Private Sub Button36_Click_2(sender As Object, e As EventArgs)
      MsgBox(ac_code0.Text)
      MsgBox(ac_code0.Text)
   End Sub

   ''' <summary>
   ''' The "del" column removes a row after the user confirms, then recalculates the totals. On a
   ''' grid bound to DSet2 the removal marks the row deleted, and sav's deleted pass sends it.
   ''' </summary>
   Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
      On Error Resume Next
      If dg.Columns(e.ColumnIndex).Index = -1 Then Exit Sub
      Select Case dg.Columns(e.ColumnIndex).Name

         Case "del"
            msgbox_30("هل أنت متأكد   ")
            If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
               dg.Rows.RemoveAt(e.RowIndex)
               total_ac_maden.Text = Val(gerTotal(dg, 3))
               total_ac_dayen.Text = Val(gerTotal(dg, 4))
               taw()
               dg.ClearSelection()
            End If
      End Select
   End Sub

   ''' <summary>
   ''' Shows the form's name.
   ''' </summary>
   Private Sub Button7_Click_1(sender As Object, e As EventArgs)
      MsgBox(Me.Name)
   End Sub

   ''' <summary>
   ''' Places kind_in under k_n_nom, with its right edge on k_n_nom's right edge, three box heights
   ''' plus 5 pixels down, then fills it with kinds.
   ''' </summary>
   Private Sub CheckButton1_CheckedChanged_2(sender As Object, e As EventArgs)
      kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
      kind_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5
      kind_in.s1.Text = k_n_nom.Text
      kind_in.f.Text = "gornal"
      kind_in.fill_all_kinds()
      kind_in.Show()
      k_n_nom.Focus()
   End Sub

   ''' <summary>
   ''' Prints the current entry.
   ''' </summary>
   Private Sub Button7_Click_2(sender As Object, e As EventArgs)
      print_invoice()
   End Sub

   ''' <summary>
   ''' Places ac_in the same way as kind_in, using kind_in's width for the right alignment, then
   ''' fills it with accounts.
   ''' </summary>
   Private Sub But7_Click(sender As Object, e As EventArgs) Handles But7.Click
      ac_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
      ac_in.Top = k_n_nom.Top + (3 * k_n_nom.Height) + 5
      ac_in.s1.Text = k_n_nom.Text
      ac_in.f.Text = "gornal"
      ac_in.fill_all_ac()
      ac_in.Show()
      k_n_nom.Focus()
   End Sub

   ''' <summary>
   ''' Prints the current entry by its id_ky.
   ''' </summary>
   Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
      print_invoice()
   End Sub

   ''' <summary>
   ''' Shows a message when "(" is typed.
   ''' </summary>
   Private Sub Serv_count0_KeyPress(sender As Object, e As KeyPressEventArgs)
      If e.KeyChar = "(" Then
         MsgBox("f")
      End If
   End Sub

   ''' <summary>
   ''' Stops with a message when no account is chosen.
   ''' </summary>
   Private Sub Button7_Click_3(sender As Object, e As EventArgs)
      If String.IsNullOrEmpty(ac_code0.Text) Then
         msgbox_f0("يجب اختيار الحساب أولا")
         Exit Sub
      End If
   End Sub


   ''' <summary>
   ''' Column 10 is painted normally, then a delete icon is drawn 9 pixels in and 3 pixels down.
   ''' Handled stops the default painting. RowIndex 0 or above skips the header cell.
   ''' </summary>
   Private Sub dg_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles dg.CellPainting
      If e.ColumnIndex = 10 AndAlso e.RowIndex >= 0 Then
         e.Paint(e.CellBounds, DataGridViewPaintParts.All)
         Using pic As Bitmap = My.Resources.Resources.delete
            e.Graphics.DrawImageUnscaled(pic, e.CellBounds.Left + 9, e.CellBounds.Top + 3)
         End Using
         e.Handled = True

      End If
   End Sub
   ''' <summary>
   ''' A DBNull in either amount cell of the current row becomes 0 before the totals are
   ''' recalculated. Setting the cell raises this event again, but the value is no longer DBNull, so
   ''' the second pass only re-sums.
   ''' </summary>
   Private Sub dg_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellValueChanged
      If dg.Columns(e.ColumnIndex).Name = "ac_maden" Or dg.Columns(e.ColumnIndex).Name = "ac_dayen" Then
         If IsDBNull(dg.CurrentRow.Cells("ac_maden").Value) Then
            dg.CurrentRow.Cells("ac_maden").Value = 0
         End If
         If IsDBNull(dg.CurrentRow.Cells("ac_dayen").Value) Then
            dg.CurrentRow.Cells("ac_dayen").Value = 0
         End If
         total_ac_maden.Text = Val(gerTotal(dg, 3))
         total_ac_dayen.Text = Val(gerTotal(dg, 4))
         taw()
      End If
   End Sub

   Private Sub dg_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dg.RowsRemoved
   End Sub

   ''' <summary>
   ''' Approving an unbalanced entry is refused and the status goes back to the preliminary text;
   ''' the same Val comparison as in taw is used.
   ''' </summary>
   Private Sub aprove_SelectedIndexChanged(sender As Object, e As EventArgs) Handles aprove.SelectedIndexChanged
      If Not (Val(total_ac_maden.Text) = Val(total_ac_dayen.Text)) Then
         msgbox_f0("لا يمكن اعتماد قيد غير متوازن")
         aprove.Text = "قيد مبدئي"
         Exit Sub
      End If
   End Sub

End Class
