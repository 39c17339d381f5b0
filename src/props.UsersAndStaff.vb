' Form code for the settings screen that manages users, administrations, sections, employees and
' the asset tree, plus the image and backup folder choices. Every database step shares the one
' `Conn` connection: each method opens it just before its command and closes it afterwards, and
' some close it first in case it is still open. Permission checks compare `u_level` and the
' `u_a..`/`u_oh_..` flags before any work. The `*_list_SelectedIndexChanged` handlers copy the
' chosen row's keys into `a_e`, `a_k`, `a2` and `u_nom0`, and the edit and delete buttons read
' those boxes. After a delete, the lists and trees are rebuilt from the tables by the fill
' methods.
Imports System.Data.SqlClient

Partial Public Class props
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' `add_s_to_k` reads this list's `SubItems(1)` as the store id and `SubItems(2)` as the store
    ''' name.
    ''' </summary>
    Friend WithEvents stors_list As System.Windows.Forms.ListView
    Friend WithEvents stor_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents stor_id As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' Holds the folder chosen in `Button16_Click`; its first data binding is pushed to its source
    ''' as soon as the folder is picked.
    ''' </summary>
    Friend WithEvents img_path As System.Windows.Forms.TextBox
    Friend WithEvents bak As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Holds the key of the chosen user; `Button12_Click` treats an empty value as "no user
    ''' selected".
    ''' </summary>
    Friend WithEvents a3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Selects the last row of `stors_list` and inserts one `kinds_frist_r` row for that store for
    ''' each row in `kinds_units`. The list must hold at least one row, because index Count - 1 is
    ''' used directly.
    ''' </summary>
    Sub add_s_to_k()

        Try


            ' With three stores, `ii` is 2 and the third store becomes the selection that the next
            ' lines read.
            Dim ii As Integer = stors_list.Items.Count - 1
            stors_list.Focus()

            stors_list.Items(ii).Selected = True
            stors_list.Items(ii).Focused = True


            ' The row was just selected, so this exit only matters if the selection did not take.
            If stors_list.SelectedIndices.Count = 0 Then Exit Sub
            Dim id_s As String = stors_list.SelectedItems(0).SubItems(1).Text
            Dim name_s As String = stors_list.SelectedItems(0).SubItems(2).Text


            ' All of `kinds_units` is loaded into memory and the connection is closed before the
            ' insert loop, which opens it again for each row.
            Conn.Open()


            Dim cmd As SqlCommand
            Dim adapter As SqlDataAdapter
            Dim source As DataSet
            Dim SQLstr_k As String = String.Empty
            SQLstr_k = "SELECT * from kinds_units "
            cmd = New SqlCommand(SQLstr_k, Conn)
            adapter = New SqlDataAdapter(cmd)
            source = New DataSet()
            adapter.Fill(source, "Table")
            Conn.Close()

            For i As Integer = 0 To source.Tables(0).Rows.Count - 1

                ' Columns are read by position: 1 is the code, 2 the unit number and 3 the unit
                ' name, so a change in the table's column order changes what gets inserted.
                Dim k_code As String = source.Tables(0).Rows(i)(1).ToString
                Dim k_unit_nom As String = source.Tables(0).Rows(i)(2).ToString
                Dim k_unit_name As String = source.Tables(0).Rows(i)(3).ToString

                Dim str3 As String = "INSERT INTO kinds_frist_r " & _
                       "(k_code,k_unit_nom,k_unit_name,stor_id,stor_name,raseed_f,raseed_date,yr,branch_id,unit_cost,raseed_date_h,raseed_time,yr_h,gor_id,gor_id_ky,lok,des)" & _
                       "values (@k_code,@k_unit_nom,@k_unit_name,@stor_id,@stor_name,@raseed_f,@raseed_date,@yr,@branch_id,@unit_cost,@raseed_date_h,@raseed_time,@yr_h,@gor_id,@gor_id_ky,@lok,@des)"


                Dim b1 As New SqlCommand(str3, Conn)


                ' The connection is opened and closed around each single insert, so a failure
                ' leaves earlier rows already written.
                Conn.Open()


                b1.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code
                b1.Parameters.Add("@k_unit_nom", SqlDbType.NVarChar).Value = k_unit_nom
                b1.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name
                ' `id_s` is text from the list; it is converted to Int when the command runs, so a
                ' non-numeric id fails at `ExecuteNonQuery`.
                b1.Parameters.Add("@stor_id", SqlDbType.Int).Value = id_s
                b1.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = name_s
                b1.Parameters.Add("@raseed_f", SqlDbType.NVarChar).Value = "kinds"
                ' The date, the year, the `DateConvert` text and its year, and the time of day are
                ' all taken from the current clock.
                b1.Parameters.Add("@raseed_date", SqlDbType.Date).Value = Date.Now.Date
                b1.Parameters.Add("@yr", SqlDbType.Int).Value = Year(Date.Now.Date)
                b1.Parameters.Add("@branch_id", SqlDbType.NVarChar).Value = c_Branch_Id
                ' `unit_cost` and `gor_id` start at zero, and the row is stored unlocked with
                ' empty `gor_id_ky` and `des`.
                b1.Parameters.Add("@unit_cost", SqlDbType.Int).Value = "0"
                b1.Parameters.Add("@raseed_date_h", SqlDbType.NVarChar).Value = DateConvert(Date.Now.Date)
                b1.Parameters.Add("@raseed_time", SqlDbType.Time).Value = Date.Now.TimeOfDay
                b1.Parameters.Add("@yr_h", SqlDbType.Int).Value = Year(DateConvert(Date.Now.Date))
                b1.Parameters.Add("@gor_id", SqlDbType.Int).Value = "0"
                b1.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                b1.Parameters.Add("@lok", SqlDbType.Bit).Value = False
                b1.Parameters.Add("@des", SqlDbType.NVarChar).Value = ""
                b1.ExecuteNonQuery()
                Conn.Close()


            Next

        Catch ex As SqlException
            ' Only `SqlException` is caught here; any other exception leaves this method with the
            ' connection as it was.
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Opens the user dialog for a new user with only the current year in its year list. The dialog
    ''' is modal, so the users list is refilled only after it returns OK.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' A plain user needs `u_a09`; any other level passes.
        If u_level = "مستخدم" And Not u_a09 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        userscontrol.yr_List.Items.Clear()
        userscontrol.yr_List.Items.Add(Year(Date.Today))
        userscontrol.yyr.Text = Year(Date.Today)
        Dim x As DialogResult = userscontrol.ShowDialog()
        If x = DialogResult.OK Then

            users_list_fill()
            userscontrol.Button17.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the user form in edit mode for the user whose key is in `a3`.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If u_level = "مستخدم" And Not u_a09 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a3.Text) Then
            msgbox_f0("يرجى اختيار مستخدم للتعديل عليه ")
        Else

            userscontrol.hala.Text = "edit"
            userscontrol.hala2.Text = "تعديل "
            userscontrol.oto.Text = a3.Text
            ' This reads the first selected row of `users_list`, so a row must be selected
            ' whenever `a3` is not empty.
            userscontrol.U_username.Text = users_list.SelectedItems(0).SubItems(1).Text

            ' `SQLstr_users` is assigned before `t_Open_users` is called. Quotes are doubled, so a
            ' key `ab'c` becomes `'ab''c'` in the statement.
            SQLstr_users = "SELECT * FROM users WHERE oto='" & Replace(a3.Text, "'", "''") & "'"
            userscontrol.t_Open_users()
            userscontrol.Button17.Enabled = True
            userscontrol.yyr.Text = Year(Date.Today)
            userscontrol.Button2.Enabled = True
            ' `Show` is modeless, so the users list is not refilled when this edit finishes,
            ' unlike the modal add in `Button11_Click`.
            userscontrol.Show()


        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick the item image folder, starting from the application folder.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim drt As New FolderBrowserDialog With _
        {
            .RootFolder = Environment.SpecialFolder.Desktop,
            .SelectedPath = Application.StartupPath,
            .Description = "اختر مسار حفظ صور الأصناف"
         }
        If drt.ShowDialog = Windows.Forms.DialogResult.OK Then
            img_path.Text = drt.SelectedPath
            ' Setting `Text` in code does not by itself update the bound source; `WriteValue`
            ' pushes the new path to it at once.
            img_path.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim drt As New FolderBrowserDialog With _
        {
            .RootFolder = Environment.SpecialFolder.Desktop,
            .SelectedPath = Application.StartupPath,
            .Description = "اختر مسار حفظ النسخة الإحتياطية"
         }
        ' Only the text box changes here; this handler forces no binding write.
        If drt.ShowDialog = Windows.Forms.DialogResult.OK Then
            bak.Text = drt.SelectedPath
        End If
    End Sub

    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A plain user needs `u_a06` to open `barcode_disin`.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        If u_level = "مستخدم" And Not u_a06 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        barcode_disin.Show()
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
   

    ''' <summary>
    ''' The row text is the administration key later used by the edit and delete buttons.
    ''' </summary>
    Private Sub edarat_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edarat_list.SelectedIndexChanged
        If edarat_list.SelectedItems.Count > 0 Then
            a_e.Text = edarat_list.SelectedItems(0).Text
        End If
    End Sub

    Private Sub aksam_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aksam_list.SelectedIndexChanged
        If aksam_list.SelectedItems.Count > 0 Then
            a_k.Text = aksam_list.SelectedItems(0).Text
        End If
    End Sub


    ''' <summary>
    ''' The item text is the employee key (`oto`) and `SubItems(2)` is `u_nom`, matching the column
    ''' order built in `emplo_list_fill`.
    ''' </summary>
    Private Sub emplo_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emplo_list.SelectedIndexChanged
        If emplo_list.SelectedItems.Count > 0 Then
            a2.Text = emplo_list.SelectedItems(0).Text
            u_nom0.Text = emplo_list.SelectedItems(0).SubItems(2).Text
        End If
    End Sub


    ''' <summary>
    ''' Only non-plain users may add an administration; the form is shown before it is set to new
    ''' mode and given its next id.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        edarat.Show()

        edarat.hala.Text = "new"
        edarat.hala2.Text = "جديد"
        edarat.maxid_id()
    End Sub

    ''' <summary>
    ''' Deletes the administration whose key is in `a_e` after a yes/no confirmation.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a_e.Text) Then
            msgbox_f0("يرجى اختيار إدارة للحذف ")
        Else
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            ' The answer is read from the `msgbox_3` form's `DialogResult` after `msgbox_30`
            ' returns.
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SQLstr_e As String = ""
                    Dim adapter_e As SqlDataAdapter = New SqlDataAdapter(SQLstr_e, Conn)
                    Dim SqlCom_e As SqlCommand = New SqlCommand()
                    SqlCom_e.Connection = Conn
                    SqlCom_e.CommandType = CommandType.Text
                    SqlCom_e.CommandText = "DELETE FROM edarat WHERE e_oto=@e_oto"
                    SqlCom_e.Parameters.AddWithValue("@e_oto", a_e.Text)
                    Conn.Open()
                    SqlCom_e.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف الإدارة الذي اخترتها")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            End If
            ' This refill sits outside the confirmation check, so the list is reloaded even when
            ' the user answers no or the delete fails.
            edarat_list_fill()
        End If
    End Sub

    ''' <summary>
    ''' Opens the administration form in edit mode and loads its number and name by key.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a_e.Text) Then
            msgbox_f0("يرجى اختيار إدارة للتعديل عليها ")
        Else
            edarat.Show()

            edarat.hala.Text = "edit"
            edarat.hala2.Text = "تعديل"
            edarat.e_oto.Text = a_e.Text

            Try

                ' The shared connection may still be open from an earlier step, and opening an
                ' open connection throws, so it is closed first.
                If Conn.State = ConnectionState.Open Then Conn.Close()
                Dim SQLstr_e As String = ""
                SQLstr_e = "SELECT * from edarat where e_oto=@e_oto"
                Dim cmd_e As SqlCommand = New SqlCommand(SQLstr_e, Conn)
                cmd_e.Parameters.AddWithValue("@e_oto", a_e.Text)
                Conn.Open()
                Dim reader_e As SqlDataReader = cmd_e.ExecuteReader()
                ' The result of Read is not checked. If the row no longer exists, the field reads
                ' throw, and the catch closes the connection and the edit form and reports the
                ' error.
                reader_e.Read()


                edarat.e_nom.Text = reader_e("e_nom").ToString
                edarat.e_name.Text = reader_e("e_name").ToString

                reader_e.Close()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
                edarat.Close()
                msgbox_f0("تعذر تحميل بيانات الإدارة المختارة")
            End Try

        End If
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        aksam.Show()

        aksam.hala.Text = "new"
        aksam.hala2.Text = "جديد"
        aksam.maxid_id()
    End Sub

    ''' <summary>
    ''' Opens the section form in edit mode and loads its number, name and `ext` value by `k_oto`.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a_k.Text) Then
            msgbox_f0("يرجى اختيار إدارة للتعديل عليها ")
        Else
            aksam.Show()

            aksam.hala.Text = "edit"
            aksam.hala2.Text = "تعديل"
            aksam.k_oto.Text = a_k.Text
            Try

                If Conn.State = ConnectionState.Open Then Conn.Close()
                Dim SQLstr_k As String = ""
                SQLstr_k = "SELECT * from aksam where k_oto=@k_oto"
                Dim cmd_k As SqlCommand = New SqlCommand(SQLstr_k, Conn)
                cmd_k.Parameters.AddWithValue("@k_oto", a_k.Text)
                Conn.Open()
                Dim reader_k As SqlDataReader = cmd_k.ExecuteReader()
                ' As in `Button27_Click`, the result of `Read` is ignored; if the row is gone, the
                ' field reads throw, and the catch closes both the connection and the section
                ' form.
                reader_k.Read()


                aksam.k_nom.Text = reader_k("k_nom").ToString
                aksam.k_name.Text = reader_k("k_name").ToString
                aksam.ext.Text = reader_k("ext").ToString

                reader_k.Close()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
                aksam.Close()
                msgbox_f0("تعذر تحميل بيانات القسم المختار")
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Deletes the section in `a_k` after confirmation. The list is refilled whether or not the
    ''' delete ran.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If u_level = "مستخدم" Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a_k.Text) Then
            msgbox_f0("يرجى اختيار قسم للحذف ")
        Else
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SQLstr_k As String = ""
                    Dim adapter_k As SqlDataAdapter = New SqlDataAdapter(SQLstr_k, Conn)
                    Dim SqlCom_k As SqlCommand = New SqlCommand()
                    SqlCom_k.Connection = Conn
                    SqlCom_k.CommandType = CommandType.Text
                    SqlCom_k.CommandText = "DELETE FROM aksam WHERE k_oto=@k_oto"
                    SqlCom_k.Parameters.AddWithValue("@k_oto", a_k.Text)
                    Conn.Open()
                    SqlCom_k.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف القسم الذي اخترته")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
            End If
            aksam_list_fill()
        End If

    End Sub

    ''' <summary>
    ''' A plain user needs `u_oh_add`; `CBool` turns the stored flag into a Boolean before it is
    ''' negated.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If u_level = "مستخدم" And Not CBool(u_oh_add) Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        emplo.Show()

        emplo.hala.Text = "new"
        emplo.hala2.Text = "جديد"
        emplo.maxid_id()
    End Sub

    ''' <summary>
    ''' Opens the employee form in edit mode and loads the `hikal` row whose `k_oto` is in `a2`.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If u_level = "مستخدم" And Not CBool(u_oh_edit) Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(a2.Text) Then
            msgbox_f0("يرجى اختيار موظف للتعديل عليه ")
        Else
            emplo.Show()

            emplo.hala.Text = "edit"
            emplo.hala2.Text = "تعديل"
            emplo.k_oto.Text = a2.Text


            Try

                If Conn.State = ConnectionState.Open Then Conn.Close()
                Dim SQLstr_u As String = ""
                SQLstr_u = "SELECT * from hikal where k_oto=@k_oto"
                Dim cmd_u As SqlCommand = New SqlCommand(SQLstr_u, Conn)
                cmd_u.Parameters.AddWithValue("@k_oto", a2.Text)
                Conn.Open()
                Dim reader_u As SqlDataReader = cmd_u.ExecuteReader()
                reader_u.Read()


                ' These fields are assigned without `ToString`, so a DBNull column throws an
                ' invalid cast. The catch only closes the connection, which leaves the form open
                ' with the fields filled so far.
                emplo.u_nom.Text = reader_u("u_nom")
                emplo.edara.Text = reader_u("edara")
                emplo.kesm_name.Text = reader_u("kesm_name")
                emplo.u_name.Text = reader_u("emplo_name")
                emplo.e_email.Text = reader_u("e_email")
                emplo.jawal.Text = reader_u("jawal")

                reader_u.Close()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Deletes the employee in `a2`, but only when `all_emplo_main` has no row for that employee's
    ''' `u_nom`.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If u_level = "مستخدم" And Not CBool(u_oh_dell) Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a2.Text) Then
            msgbox_f0("يرجى اختيار موظف للحذف ")
        Else


            ' `u_nom0` was filled from the same list row as `a2`, so the check and the delete
            ' refer to the same employee.
            Dim du As Object = DLookup("emplo_u_nom", "all_emplo_main", "emplo_u_nom= '" & Replace(u_nom0.Text, "'", "''") & "'")
            ' Any result other than DBNull means transactions exist for the employee, and the
            ' delete is refused before any confirmation is shown.
            If Not IsDBNull(du) Then
                msgbox_f0("لا يمكن حذف موظف تم عليه حركات ")
                Exit Sub
            End If

            msgbox_30("هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SQLstr_u As String = ""
                    Dim adapter_u As SqlDataAdapter = New SqlDataAdapter(SQLstr_u, Conn)
                    Dim SqlCom_u As SqlCommand = New SqlCommand()
                    SqlCom_u.Connection = Conn
                    SqlCom_u.CommandType = CommandType.Text
                    SqlCom_u.CommandText = "DELETE FROM hikal WHERE k_oto=@k_oto"
                    SqlCom_u.Parameters.AddWithValue("@k_oto", a2.Text)
                    Conn.Open()
                    SqlCom_u.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف الموظف الذي اخترته")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
                ' The list and the tree are rebuilt only after a confirmed attempt, whether it
                ' succeeded or failed.
                emplo_list_fill()
                fill_hikal_tree()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads `emplo_list` from `hikal`, one item per row.
    ''' </summary>
    Sub emplo_list_fill()


        emplo_list.Items.Clear()


        ' The open is outside the `Try`, so if it fails no `Finally` runs and the exception leaves
        ' the method.
        Conn.Open()
        Try


        Dim cmd As SqlCommand
        Dim adapter As SqlDataAdapter
        Dim source As DataSet
        Dim SQLstr_u As String = String.Empty
        SQLstr_u = "SELECT emplo_name,u_nom, k_oto AS oto FROM hikal "
        cmd = New SqlCommand(SQLstr_u, Conn)
        adapter = New SqlDataAdapter(cmd)
        source = New DataSet()
        adapter.Fill(source, "Table")
        Dim i As Integer = 0
        Dim c As Integer = 0

        For i = 0 To source.Tables(0).Rows.Count - 1
            ' Index 0 becomes the item text (the key), and 1 and 2 become the name and number
            ' sub-items that the selection handler reads.
            Dim newItem(3) As String
            newItem(0) = source.Tables(0).Rows(i)("oto").ToString
            newItem(1) = source.Tables(0).Rows(i)("emplo_name").ToString
            newItem(2) = source.Tables(0).Rows(i)("u_nom").ToString
            Dim listitem As New ListViewItem(newItem)

            emplo_list.Items.Add(listitem)

        Next

        Finally
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Builds a three-level tree of administration, section and employee names from `hikal` using
    ''' one distinct query per level. Each employee query is filtered by both administration and
    ''' section names.
    ''' </summary>
    Sub fill_hikal_tree()
        Dim i As Integer, j As Integer, k As Integer
        Dim k_name As String, e_name As String, u_name As String
        Dim ds As New DataSet
        Dim da_k As SqlDataAdapter, da_e As SqlDataAdapter
        Try

            ' Clearing first keeps `Nodes(i)` aligned with row i of the `edara` table.
            TreeView1.Nodes.Clear()
            Conn.Open()
            da_k = New SqlDataAdapter("select distinct edara from hikal", Conn)
            da_k.Fill(ds, "edara")


            For i = 0 To ds.Tables("edara").Rows.Count - 1
                k_name = ds.Tables("edara").Rows(i)("edara").ToString
                TreeView1.Nodes.Add(k_name)
                TreeView1.Nodes(i).ImageIndex = 0
                da_k = New SqlDataAdapter("select distinct kesm_name from hikal where edara=@edara", Conn)
                da_k.SelectCommand.Parameters.AddWithValue("@edara", k_name)
                ' The first `Fill` either creates the table or appends to the previous pass's
                ' rows. `Clear` empties it, and the second `Fill` leaves only this
                ' administration's sections; for example, after 3 earlier rows and 2 new ones, the
                ' table holds 2.
                da_k.Fill(ds, "k_name")
                ds.Tables("k_name").Clear()
                da_k.Fill(ds, "k_name")
                With TreeView1.Nodes(i)
                    For j = 0 To ds.Tables("k_name").Rows.Count - 1
                        e_name = ds.Tables("k_name").Rows(j)("kesm_name").ToString
                        .Nodes.Add(e_name)
                        ' Each new child is at index j in a parent that starts empty, so
                        ' `.Nodes(j)` is the node just added.
                        .Nodes(j).ImageIndex = 1
                        .Expand()
                        da_e = New SqlDataAdapter("select distinct emplo_name from hikal where edara=@edara and kesm_name=@kesm_name", Conn)
                        da_e.SelectCommand.Parameters.AddWithValue("@edara", k_name)
                        da_e.SelectCommand.Parameters.AddWithValue("@kesm_name", e_name)
                        ' The same fill, clear and fill sequence keeps only the employees of the
                        ' current section in `u_name2`.
                        da_e.Fill(ds, "u_name2")
                        ds.Tables("u_name2").Clear()
                        da_e.Fill(ds, "u_name2")
                        With .Nodes(j)

                            For k = 0 To ds.Tables("u_name2").Rows.Count - 1
                                Dim hh As Integer = ds.Tables("u_name2").Rows.Count - 1
                                u_name = ds.Tables("u_name2").Rows(k)("emplo_name").ToString
                                .Nodes.Add(u_name)
                                .Nodes(k).ImageIndex = 2
                                .Expand()
                            Next
                        End With
                    Next
                End With
            Next
            Conn.Close()


        Catch
            ' Any error ends the build with a partial tree and a message.
            Conn.Close()
            msgbox_f0("تعذر تحميل شجرة الموظفين بالكامل")

        End Try
    End Sub
    ''' <summary>
    ''' Builds the asset tree from `aspap` on three levels: kind, main entry and sub entry. Each
    ''' leaf's `Tag` holds the row's `oto`.
    ''' </summary>
    Sub fill_aspap_tree()
        Dim i As Integer, j As Integer, k As Integer
        Dim kind As String, main_sap As String, sub_sap As String, oto As String
        Dim ds As New DataSet
        Dim da_k As SqlDataAdapter, da_e As SqlDataAdapter
        Try

            ' Clearing keeps `Nodes(i)` aligned with row i of the `kind` table.
            AspapTree.Nodes.Clear()
            Conn.Open()
            da_k = New SqlDataAdapter("select distinct kind from aspap", Conn)
            da_k.Fill(ds, "kind")


            For i = 0 To ds.Tables("kind").Rows.Count - 1
                kind = ds.Tables("kind").Rows(i)("kind").ToString
                AspapTree.Nodes.Add(kind)
                AspapTree.Nodes(i).ImageIndex = 0

                da_k = New SqlDataAdapter("select distinct main_sap from aspap where kind=@kind", Conn)
                da_k.SelectCommand.Parameters.AddWithValue("@kind", kind)
                ' The first fill creates or appends, `Clear` empties the table, and the second
                ' fill leaves only the main entries of the current kind.
                da_k.Fill(ds, "main_sap")
                ds.Tables("main_sap").Clear()
                da_k.Fill(ds, "main_sap")

                With AspapTree.Nodes(i)
                    For j = 0 To ds.Tables("main_sap").Rows.Count - 1
                        main_sap = ds.Tables("main_sap").Rows(j)("main_sap").ToString
                        .Nodes.Add(main_sap)
                        .Nodes(j).ImageIndex = 1
                        .Expand()
                        ' Empty sub entries are left out. Because `oto` is part of the distinct
                        ' list, one sub entry name with two `oto` values gives two leaves.
                        da_e = New SqlDataAdapter("select distinct sub_sap,oto from aspap where kind=@kind and main_sap=@main_sap and sub_sap <> ''", Conn)
                        da_e.SelectCommand.Parameters.AddWithValue("@kind", kind)
                        da_e.SelectCommand.Parameters.AddWithValue("@main_sap", main_sap)
                        da_e.Fill(ds, "sub_sap")
                        ds.Tables("sub_sap").Clear()
                        da_e.Fill(ds, "sub_sap")
                        With .Nodes(j)

                            For k = 0 To ds.Tables("sub_sap").Rows.Count - 1
                                Dim hh As Integer = ds.Tables("sub_sap").Rows.Count - 1
                                sub_sap = ds.Tables("sub_sap").Rows(k)("sub_sap").ToString
                                oto = ds.Tables("sub_sap").Rows(k)("oto").ToString
                                .Nodes.Add(sub_sap)
                                .Nodes(k).ImageIndex = 2
                                ' The leaf text is only the name; the `Tag` carries the key that
                                ' tells same-named leaves apart.
                                .Nodes(k).Tag = oto
                                .Expand()
                            Next
                        End With
                    Next
                End With
            Next
            Conn.Close()


        Catch
            ' An error leaves a partial tree and a message.
            Conn.Close()
            msgbox_f0("تعذر تحميل الشجرة بالكامل")

        End Try
    End Sub
End Class
