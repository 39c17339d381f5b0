' Handles clicks on the action columns of a grid that lists vouchers and invoices of several
' kinds. Each row carries its own key (id_ky), a kind label (snd_kind), a posted flag (ck) and the
' key of its journal entry (gor_id_ky). Every action first copies the row's three values into the
' form's id_ky0, snd and gor_id_ky0 boxes. "tar" and "des" then branch on the kind label: "tar"
' calls a kind-specific in_gor_ routine and "des" sets lok='True' on the matching source-table
' row, and both then call fill_gor_in. "opn" ignores the kind and opens the linked journal entry
' read-only in the gornal form.
Partial Public Class sanad_gor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Values are read from dg.SelectedRows(0), not from e.RowIndex, so the row acted on is the
    ''' first selected row.
    ''' </summary>
    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        ' With no selected row nothing happens, which also guards every SelectedRows(0) lookup
        ' below.
        If dg.SelectedRows.Count > 0 Then
            ' A negative column index comes from a click on the row header; Columns(-1) would
            ' throw, so such a click is ignored.
            If e.ColumnIndex < 0 Then Exit Sub
            If dg.Columns(e.ColumnIndex).Name = "tar" Then
                ' The three boxes are filled before the posted check, so even a refused click
                ' leaves them holding this row's values.
                id_ky0.Text = dg.SelectedRows(0).Cells("id_ky").Value
                snd.Text = dg.SelectedRows(0).Cells("snd_kind").Value
                gor_id_ky0.Text = dg.SelectedRows(0).Cells("gor_id_ky").Value

                ' A row is refused only when ck reads "True" and a journal key is present; a row
                ' with ck "True" but an empty gor_id_ky passes on. VB's And evaluates both
                ' operands, so both cells are read in every case.
                If dg.SelectedRows(0).Cells("ck").Value = "True" And Not String.IsNullOrEmpty(dg.SelectedRows(0).Cells("gor_id_ky").Value) Then
                    msgbox_f0("هذا السند مرحل من قبل")
                    Exit Sub
                End If

                ' Each kind label is tested with its own If rather than ElseIf. A label matching
                ' none of the strings runs nothing, and every matched branch calls fill_gor_in
                ' right after its in_gor_ routine.
                If snd.Text = "سندات القبض" Then
                    in_gor_kabd()
                    fill_gor_in()
                End If
                If snd.Text = "سندات الصرف" Then
                    in_gor_sarf()
                    fill_gor_in()
                End If
                If snd.Text = "سندات التحويل" Then
                    in_gor_tranc()
                    fill_gor_in()
                End If

                If snd.Text = "فواتير المبيعات" Then
                    in_gor_f_sale()
                    fill_gor_in()
                End If

                If snd.Text = "مردودات المبيعات" Then
                    in_gor_re_f_sale()
                    fill_gor_in()
                End If

                If snd.Text = "فواتير المشتريات" Then
                    in_gor_f_purch()
                    fill_gor_in()
                End If

                If snd.Text = "مردودات المشتريات" Then
                    in_gor_f_re_purch()
                    fill_gor_in()
                End If
                If snd.Text = "ترصيد إفتتاحي" Then
                    in_gor_eftt()
                    fill_gor_in()
                End If

                If snd.Text = "ترصيد افتتاحي بضاعة" Then
                    in_gor_kinds()
                    fill_gor_in()
                End If

                ' The three inventory-count kinds and the stock adjustment each have their own
                ' routine, in_gor_gard1 to in_gor_gard4, although the "des" branch marks all four
                ' in the same gard table.
                If snd.Text = "جرد افتتاحي بضاعة" Then
                    in_gor_gard1()
                    fill_gor_in()
                End If

                If snd.Text = "جرد افتتاحي السنة المالية" Then
                    in_gor_gard2()
                    fill_gor_in()
                End If

                If snd.Text = "جرد إغلاق السنة المالية" Then
                    in_gor_gard3()
                    fill_gor_in()
                End If

                If snd.Text = "تسوية بضاعة" Then
                    in_gor_gard4()
                    fill_gor_in()
                End If

            ElseIf dg.Columns(e.ColumnIndex).Name = "opn" Then

                ' The same three boxes are filled as in "tar", so gor_id_ky0 holds the journal key
                ' used by the queries below.
                id_ky0.Text = dg.SelectedRows(0).Cells("id_ky").Value
                snd.Text = dg.SelectedRows(0).Cells("snd_kind").Value
                gor_id_ky0.Text = dg.SelectedRows(0).Cells("gor_id_ky").Value
                ' Unlike "tar", opening needs an existing journal key, and the ck flag is not
                ' consulted here.
                If String.IsNullOrEmpty(dg.SelectedRows(0).Cells("gor_id_ky").Value) Then
                    msgbox_f0("هذا السند غير مرحل وليس له قيد")
                    Exit Sub
                End If
                ' Any open gornal form, whatever entry it shows, blocks the action. The loop body
                ' exits on its first pass, so it only tests whether at least one exists.
                For Each f In Application.OpenForms.OfType(Of gornal)()

                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق قبل الاستمرار")
                    Exit Sub
                Next


                ' These settings go on the gornal default instance, the same object the check
                ' above finds once it is shown, so a second click is refused until the user closes
                ' it.
                gornal.hala.Text = "view"
                gornal.hala2.Text = "عرض"
                gornal.id_ky.Text = gor_id_ky0.Text
                ' Setting MdiParent before Show makes the form appear as a child inside
                ' g_mainform.
                gornal.MdiParent = g_mainform
                gornal.Show()

                ' Doubling each single quote keeps the key a single SQL string literal; for
                ' example, a key O'5 yields id_ky='O''5'. Both queries filter their tables by the
                ' same journal key.
                SQLstr_gornal = "SELECT * FROM gornal WHERE id_ky='" & Replace(gor_id_ky0.Text, "'", "''") & "'"
                SQLstr_sub_gornal = "SELECT * FROM sub_gornal WHERE id_ky='" & Replace(gor_id_ky0.Text, "'", "''") & "'"
                ' The two query strings are assigned just before t_Open_gornal, so anything it
                ' reads from SQLstr_gornal or SQLstr_sub_gornal sees this row's key.
                gornal.t_Open_gornal()
                ' After loading, only Button5 of these four buttons stays enabled, and the gornal
                ' grid is disabled, so the shown entry cannot be changed through that grid.
                gornal.Button5.Enabled = True
                gornal.Button4.Enabled = False
                gornal.Button6.Enabled = False
                gornal.Button1.Enabled = False
                gornal.dg.Enabled = False

            ElseIf dg.Columns(e.ColumnIndex).Name = "des" Then

                ' The same copy and the same posted check as "tar" apply before anything is
                ' marked.
                id_ky0.Text = dg.SelectedRows(0).Cells("id_ky").Value
                snd.Text = dg.SelectedRows(0).Cells("snd_kind").Value
                gor_id_ky0.Text = dg.SelectedRows(0).Cells("gor_id_ky").Value

                If dg.SelectedRows(0).Cells("ck").Value = "True" And Not String.IsNullOrEmpty(dg.SelectedRows(0).Cells("gor_id_ky").Value) Then
                    msgbox_f0("هذا السند مرحل من قبل")
                    Exit Sub
                End If

                ' Each kind writes the string 'True' into the lok column of its own table. The key
                ' is passed as a parameter, so unlike the "opn" queries it needs no quote
                ' doubling.
                If snd.Text = "سندات القبض" Then


                    ' The command runs on the shared Conn, which is closed and then reopened right
                    ' before execution, so it is open from a known state even if an earlier caller
                    ' left it open.
                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE kabd SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        ' Any failure, whether in opening the connection or in running the update,
                        ' is swallowed after Conn is closed, and no message is shown.
                        Conn.Close()
                    End Try
                    ' fill_gor_in runs whether or not the update succeeded, and also when the
                    ' update matched no row.
                    fill_gor_in()
                End If

                If snd.Text = "سندات الصرف" Then


                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE sarf SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If


                ' The same close, open, execute and close sequence repeats for every kind below.
                ' Only the table name changes, and for one kind the key column as well.
                If snd.Text = "سندات التحويل" Then


                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE trans_to_box SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                If snd.Text = "فواتير المبيعات" Then


                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE f_sale SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If


                If snd.Text = "مردودات المبيعات" Then


                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE re_sale SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If


                If snd.Text = "فواتير المشتريات" Then


                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE f_purch SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If


                If snd.Text = "مردودات المشتريات" Then


                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE f_re_purch SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                ' The opening-balance kind marks its row in sub_acounts, matched by id_ky.
                If snd.Text = "ترصيد إفتتاحي" Then

                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE sub_acounts SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                If snd.Text = "ترصيد افتتاحي بضاعة" Then

                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        ' This kind matches on the oto column rather than id_ky, still using
                        ' id_ky0 as the value, so a change to the key column must be made here
                        ' separately.
                        cmed.CommandText = "UPDATE kinds_frist_r SET lok='True' WHERE oto=@oto"
                        cmed.Parameters.AddWithValue("@oto", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                ' The four inventory kinds from here on all update the gard table by id_ky, so
                ' these branches differ only in the label they test.
                If snd.Text = "جرد افتتاحي بضاعة" Then

                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE gard SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                If snd.Text = "جرد افتتاحي السنة المالية" Then

                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE gard SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                If snd.Text = "جرد إغلاق السنة المالية" Then

                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE gard SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    fill_gor_in()
                End If

                If snd.Text = "تسوية بضاعة" Then

                    Dim cmed As New System.Data.SqlClient.SqlCommand
                    Try
                        cmed.Connection = Conn

                        cmed.CommandType = CommandType.Text
                        cmed.CommandText = "UPDATE gard SET lok='True' WHERE id_ky=@id_ky"
                        cmed.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                        Conn.Close()
                        Conn.Open()
                        cmed.ExecuteNonQuery()
                        Conn.Close()
                    Catch ex As Exception
                        Conn.Close()
                    End Try
                    ' As in every branch, fill_gor_in is the last step. A label matching none of
                    ' the kinds leaves the database untouched and never reaches it.
                    fill_gor_in()
                End If

            End If
        End If

    End Sub
End Class
