Partial Public Class props

    ''' <summary>
    ''' Holds the SELECT that p_Open loads prop with; p_save builds its adapter from this same text,
    ''' so saving depends on p_Open having run first.
    ''' </summary>
    Dim SQLstr_prop As String = ""

    ''' <summary>
    ''' Runs once per form instance, which matters because p_Open adds data bindings and binding the
    ''' same control property a second time throws.
    ''' </summary>
    Private Sub props_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' p_Open loads through SqlDataAdapter.Fill, which opens and closes Conn itself when it is
        ' closed. That leaves Conn closed for the list fills that follow, each of which calls
        ' Conn.Open directly.
        p_Open()
        ' The shown fill methods each clear their list and read their whole table, so this order
        ' only decides which query runs first, not what each list shows.
        stors_list_fill()
        units_list_fill()
        users_list_fill()
        edarat_list_fill()
        aksam_list_fill()
        emplo_list_fill()
        fill_hikal_tree()
        aspap_list_fill()
        fill_aspap_tree()
        fill_w_s_tree()
    End Sub

    ''' <summary>
    ''' Binds the settings controls to the one row of prop, as barcode_disin binds barcode.
    ''' </summary>
    Sub p_Open()
        ' Any failure, whether a missing prop column or a binding error, is shown with its full
        ' exception text and Conn is closed. Bindings added before the failing line stay in place.
        Try
            SQLstr_prop = "SELECT * FROM prop"
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_prop, Conn)
            ' Clearing first keeps DataSet1 to the rows of this one query, so the prop table holds
            ' only what this SELECT returned.
            DataSet1.Clear()
            da.Fill(DataSet1, "prop")

            ' Each binding follows the current row of DataSet1's prop table, the first row unless
            ' the binding context moves. Its column name must exist there, or Add throws and the
            ' catch below runs.
            copmpany_a.DataBindings.Add("text", DataSet1, "prop.copmpany_a")
            copmpany_e.DataBindings.Add("text", DataSet1, "prop.copmpany_e")
            eta.DataBindings.Add("text", DataSet1, "prop.eta")
            ete.DataBindings.Add("text", DataSet1, "prop.ete")
            taz.DataBindings.Add("text", DataSet1, "prop.taz")
            Txte_image.DataBindings.Add("text", DataSet1, "prop.logo")
            ' Check boxes bind Checked, so these prop columns are expected to hold bit values.
            v_hed_1.DataBindings.Add("Checked", DataSet1, "prop.v_hed_1")
            v_hed_2.DataBindings.Add("Checked", DataSet1, "prop.v_hed_2")
            v_hed_3.DataBindings.Add("Checked", DataSet1, "prop.v_hed_3")
            ameen.DataBindings.Add("text", DataSet1, "prop.ameen")
            moder.DataBindings.Add("text", DataSet1, "prop.moder")
            edara.DataBindings.Add("text", DataSet1, "prop.edara")
            wezara.DataBindings.Add("text", DataSet1, "prop.wezara")

            date_kind.DataBindings.Add("text", DataSet1, "prop.date_kind")
            use_server_date.DataBindings.Add("Checked", DataSet1, "prop.use_server_date")
            share_on.DataBindings.Add("Checked", DataSet1, "prop.share_on")
            fasl.DataBindings.Add("Checked", DataSet1, "prop.fasl")
            separeat.DataBindings.Add("Checked", DataSet1, "prop.separeat")
            rassed.DataBindings.Add("Checked", DataSet1, "prop.rassed")
            img_path.DataBindings.Add("text", DataSet1, "prop.img_path")
            curncy.DataBindings.Add("text", DataSet1, "prop.curncy")
            sub_curncy.DataBindings.Add("text", DataSet1, "prop.sub_curncy")
            nombers.DataBindings.Add("text", DataSet1, "prop.nombers")
            acount2.DataBindings.Add("text", DataSet1, "prop.acount2")

            tax_ok.DataBindings.Add("Checked", DataSet1, "prop.tax_ok")
            tax_valu.DataBindings.Add("text", DataSet1, "prop.tax_valu")
            use_serial.DataBindings.Add("Checked", DataSet1, "prop.use_serial")
            ' g_cost and p_cost bind EditValue rather than text.
            g_cost.DataBindings.Add("EditValue", DataSet1, "prop.g_cost")
            p_cost.DataBindings.Add("EditValue", DataSet1, "prop.p_cost")
            UseFullPath.DataBindings.Add("Checked", DataSet1, "prop.UseFullPath")
            sarf_taz.DataBindings.Add("text", DataSet1, "prop.sarf_taz")
            edafa_taz.DataBindings.Add("text", DataSet1, "prop.edafa_taz")
        Catch ex As Exception
            MsgBox(ex.ToString)
            Conn.Close()
        End Try
    End Sub

    Sub p_save()
        Try
            Dim ds As New DataSet
            Dim dss As New DataSet
            ' SqlCommandBuilder derives the UPDATE from this SELECT. That needs prop to have a
            ' primary key or unique column, or Update throws and the error message below is shown.
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_prop, Conn)
            Dim cb As SqlClient.SqlCommandBuilder = New SqlClient.SqlCommandBuilder(da)
            ' Pushes any edit still pending in a bound control into the prop row; without it,
            ' HasChanges can miss the field being typed in.
            Me.BindingContext(DataSet1, "prop").EndCurrentEdit()
            If DataSet1.HasChanges Then
                ds = DataSet1.GetChanges
                ' Only modified rows are written back, so a row added to or deleted from DataSet1
                ' is never sent by this save.
                dss = ds.GetChanges(DataRowState.Modified)
                If dss IsNot Nothing Then
                    da.Update(dss.Tables(0))
                End If
                ' Marks the local rows as unchanged once Update has run, so a second save with no
                ' new edits sends nothing.
                DataSet1.AcceptChanges()
            End If
            ' Reached whether or not anything changed, so the success message also appears when
            ' there was nothing to write.
            msgbox_save2n("تم الحفظ  بنجاح ")
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' p_save catches its own errors, so the form closes even when the save fails.
        p_save()
        Me.Close()
    End Sub

    ' The logo the reports print (prop.logo, read into logopath at sign-in). Text set in code reaches
    ' the bound row only through WriteValue (Mono's EndCurrentEdit does not read the box).
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Try
            ofd.Filter = "Images|*.jpg;*.jpeg;*.png;*.bmp;*.gif|All Files|*.*"
            ofd.FileName = ""
            If ofd.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' A file that is not a readable image makes FromFile throw. The empty Catch then
                ' leaves Pic1, the text box and the bound row as they were.
                Pic1.Image = Image.FromFile(ofd.FileName)
                Txte_image.Text = ofd.FileName
                Txte_image.DataBindings(0).WriteValue()
            End If
        Catch
        End Try
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Clears the bound logo path the same way Button14 sets it, through WriteValue, so an
        ' empty path reaches the row before p_save.
        Pic1.Image = Nothing
        Txte_image.Text = ""
        Txte_image.DataBindings(0).WriteValue()
    End Sub

    Private Sub stors_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stors_list.SelectedIndexChanged
        If stors_list.SelectedItems.Count > 0 Then
            ' The item text is column 0 of the source row, so a1 holds the first column of stors,
            ' the oto used by the edit and delete handlers.
            a1.Text = stors_list.SelectedItems(0).Text
        End If
    End Sub

    Private Sub units_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles units_list.SelectedIndexChanged
        If units_list.SelectedItems.Count > 0 Then
            a4.Text = units_list.SelectedItems(0).Text
        End If
    End Sub

    Private Sub users_list_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles users_list.SelectedIndexChanged
        If users_list.SelectedItems.Count > 0 Then
            ' a3 takes users column 0, which Button13 then deletes by as oto.
            a3.Text = users_list.SelectedItems(0).Text
        End If
    End Sub

    Private Sub ListAspap_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListAspap.SelectedIndexChanged
        If ListAspap.SelectedItems.Count > 0 Then
            ' sa_e takes aspap's oto, the value Button24 deletes by and Button25 passes to aspap
            ' as k_oto.
            sa_e.Text = ListAspap.SelectedItems(0).Text
        End If
    End Sub

    ' Stores: new, edit, delete.
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This handler runs on Button2's click. The mode text is set after Show, on the already
        ' open ad_stors form.
        ad_stors.Show()
        ad_stors.hala.Text = "new"
        ad_stors.hala2.Text = "جديد"
        ad_stors.maxid_id()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' a1 is only filled by selecting a row in stors_list, so an empty a1 means no store has
        ' been chosen yet.
        If String.IsNullOrEmpty(a1.Text) Then
            msgbox_f0("يرجى اختيار مستودع للتعديل عليه ")
        Else
            ad_stors.Show()
            ad_stors.hala.Text = "edit"
            ad_stors.hala2.Text = "تعديل"
            ad_stors.oto.Text = a1.Text
            Try
                ' Conn is closed first because Open throws on an already open connection.
                If Conn.State = ConnectionState.Open Then Conn.Close()
                Dim cmd_s As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT * from stors where oto=@oto", Conn)
                cmd_s.Parameters.AddWithValue("@oto", a1.Text)
                Conn.Open()
                Dim reader_s As SqlClient.SqlDataReader = cmd_s.ExecuteReader()
                ' Read's result is not tested. If no stors row has this oto, reading the fields
                ' throws and the catch closes Conn, leaving stor_id and stor_name as they were.
                reader_s.Read()
                ad_stors.stor_id.Text = reader_s("stor_id").ToString
                ad_stors.stor_name.Text = reader_s("stor_name").ToString
                reader_s.Close()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Runs on Button7's click.
        If String.IsNullOrEmpty(a1.Text) Then
            msgbox_f0("يرجى اختيار مستودع للحذف ")
        Else
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            ' msgbox_30 shows the confirmation and its answer is read back from msgbox_3's
            ' DialogResult. Any answer other than Yes skips the delete.
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SqlCom_s As SqlClient.SqlCommand = New SqlClient.SqlCommand("DELETE FROM stors WHERE oto=@oto", Conn)
                    SqlCom_s.Parameters.AddWithValue("@oto", a1.Text)
                    Conn.Open()
                    SqlCom_s.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف المستودع الذي اخترته")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
                ' a1 is cleared only after a confirmed attempt, so a cancelled delete keeps the
                ' selection.
                a1.Text = ""
            End If
            ' The list is refreshed even when the user declines, so it always reflects the table
            ' after this click.
            stors_list_fill()
        End If
    End Sub

    ' Units: new, edit, delete (ad_units saves and refreshes units_list).
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Runs on Button4's click. ad_units gets only the mode here; it is given no id or name.
        ad_units.Show()
        ad_units.hala.Text = "new"
        ad_units.hala2.Text = "جديد"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Both the stored oto and a live selection are required, because the unit name is read
        ' from the selected item just below.
        If String.IsNullOrEmpty(a4.Text) Or units_list.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار وحدة للتعديل عليها ")
        Else
            ad_units.Show()
            ad_units.hala.Text = "edit"
            ad_units.hala2.Text = "تعديل"
            ad_units.oto.Text = a4.Text
            ' SubItem 1 is the second column units_list_fill put into the item, the one shown next
            ' to the oto.
            ad_units.unit_name.Text = units_list.SelectedItems(0).SubItems(1).Text
        End If
    End Sub

    ''' <summary>
    ''' Runs on Button6's click.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If String.IsNullOrEmpty(a4.Text) Then
            msgbox_f0("يرجى اختيار وحدة للحذف ")
        Else
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SqlCom_u As SqlClient.SqlCommand = New SqlClient.SqlCommand("DELETE FROM units WHERE oto=@oto", Conn)
                    SqlCom_u.Parameters.AddWithValue("@oto", a4.Text)
                    Conn.Open()
                    SqlCom_u.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف الوحدة التي اخترتها")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
                a4.Text = ""
            End If
            units_list_fill()
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' A user whose u_level equals this literal and whose u_a09 flag is False is stopped before
        ' any selection check or delete.
        If u_level = "مستخدم" And Not u_a09 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(a3.Text) Then
            msgbox_f0("يرجى اختيار مستخدم للحذف ")
        Else
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SqlCom_us As SqlClient.SqlCommand = New SqlClient.SqlCommand("DELETE FROM users WHERE oto=@oto", Conn)
                    SqlCom_us.Parameters.AddWithValue("@oto", a3.Text)
                    Conn.Open()
                    SqlCom_us.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف المستخدم الذي اخترته")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
                a3.Text = ""
            End If
            users_list_fill()
        End If
    End Sub

    ' The opening custody of the employee chosen in emplo_list: ohd shows the employee and the lines of
    ' sf_ohd under the employee's id_ky (hikal.id_ky), the rows its sav writes back.
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' a2 must hold the chosen employee's k_oto; it is the key for the hikal lookup below.
        If String.IsNullOrEmpty(a2.Text) Then
            msgbox_f0("يرجى اختيار موظف لتسجيل عهدته ")
            Exit Sub
        End If
        ' ohd is shown before its fields are filled. If no hikal row matches, the reads throw and
        ' the boxes keep their earlier contents.
        ohd.Show()
        Try
            If Conn.State = ConnectionState.Open Then Conn.Close()
            Dim cmd_u As SqlClient.SqlCommand = New SqlClient.SqlCommand("SELECT * from hikal where k_oto=@k_oto", Conn)
            cmd_u.Parameters.AddWithValue("@k_oto", a2.Text)
            Conn.Open()
            Dim reader_u As SqlClient.SqlDataReader = cmd_u.ExecuteReader()
            reader_u.Read()
            ohd.u_nom.Text = reader_u("u_nom").ToString
            ohd.emplo_name.Text = reader_u("emplo_name").ToString
            ohd.edara.Text = reader_u("edara").ToString
            ohd.kesm_name.Text = reader_u("kesm_name").ToString
            ohd.id_ky.Text = reader_u("id_ky").ToString
            ohd.stor_name.Text = reader_u("stor_name").ToString
            ohd.stor_id.Text = reader_u("stor_id").ToString
            reader_u.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' Doubling each apostrophe keeps the id a single SQL string literal; for example, an id_ky
        ' of ab'c becomes 'ab''c'. The query must be set before t_Open_f_ohd is called on the next
        ' line.
        SQLstr_sf_ohd = "SELECT * FROM sf_ohd WHERE id_ky ='" & ohd.id_ky.Text.Replace("'", "''") & "'"
        ohd.t_Open_f_ohd()
    End Sub

    ' Issue and addition types (aspap saves and refreshes ListAspap and AspapTree).
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        aspap.Show()
        aspap.hala.Text = "new"
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' Editing needs both the oto in sa_e and a selected item, since the kind and both sap
        ' fields come from its SubItems.
        If String.IsNullOrEmpty(sa_e.Text) Or ListAspap.SelectedItems.Count = 0 Then
            msgbox_f0("يرجى اختيار نوع للتعديل عليه ")
        ElseIf ListAspap.SelectedItems(0).SubItems(2).Text = "عهده" Or ListAspap.SelectedItems(0).SubItems(2).Text = "إرجاع عهده" Then
            msgbox_f0("هذا النوع خاص بالعهد ولا يمكن التعديل عليه ")
        Else
            aspap.Show()
            aspap.hala.Text = "edit"
            aspap.k_oto.Text = sa_e.Text
            aspap.kind.Text = ListAspap.SelectedItems(0).SubItems(1).Text
            aspap.main_sap.Text = ListAspap.SelectedItems(0).SubItems(2).Text
            aspap.sub_sap.Text = ListAspap.SelectedItems(0).SubItems(3).Text
        End If
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If String.IsNullOrEmpty(sa_e.Text) Then
            msgbox_f0("يرجى اختيار نوع للحذف ")
        ElseIf ListAspap.Items.Cast(Of ListViewItem)().Any(Function(i) i.Text = sa_e.Text And (i.SubItems(2).Text = "عهده" Or i.SubItems(2).Text = "إرجاع عهده")) Then
            msgbox_f0("هذا النوع خاص بالعهد ولا يمكن حذفه ")
        Else
            msgbox_30("هل أنت متأكد من هذا الإجراء")
            If msgbox_3.DialogResult = DialogResult.Yes Then
                Try
                    Dim SqlCom_a As SqlClient.SqlCommand = New SqlClient.SqlCommand("DELETE FROM aspap WHERE oto=@oto", Conn)
                    SqlCom_a.Parameters.AddWithValue("@oto", sa_e.Text)
                    Conn.Open()
                    SqlCom_a.ExecuteNonQuery()
                    Conn.Close()
                    msgbox_save2n("تم حذف النوع الذي اخترته")
                Catch ex As Exception
                    msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                    Conn.Close()
                End Try
                sa_e.Text = ""
            End If
            ' The list and the tree both show aspap, so both are rebuilt after a delete attempt.
            aspap_list_fill()
            fill_aspap_tree()
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        AspapTree.ExpandAll()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        AspapTree.CollapseAll()
    End Sub

    ' Cost centres / projects: the tree of w_s_kind (DAtree, dsttree in propS.vb).
    Sub fill_w_s_tree()
        Try
            ' Clearing first makes a refresh replace the w_s_kind rows; without it, Fill would
            ' merge new rows into the old ones. On failure the tree stays bound to whatever Fill
            ' managed to load.
            dsttree.Clear()
            DAtree.Fill(dsttree, "w_s_kind")
            TreeList1.DataSource = dsttree.Tables("w_s_kind")
            TreeList1.ExpandAll()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        fill_w_s_tree()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        TreeList1.ExpandAll()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        TreeList1.CollapseAll()
    End Sub

    Private Sub toolStripMenuItem0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripMenuItem0.Click
        ' p_id 0 makes the new centre a top-level one. Pafull_path is emptied before w_s is set,
        ' so the EditValueChanged handler sees no parent and full_path becomes just the new name.
        hala.Text = "new"
        id.Text = ""
        p_id.Text = "0"
        Pafull_path.Text = ""
        w_s.Text = ""
        w_s.Focus()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' A child needs a parent, so a focused node is required. Its id becomes p_id and its
        ' full_path becomes the prefix for the new name.
        If TreeList1.FocusedNode Is Nothing Then
            msgbox_f0("يرجى اختيار الموقع الرئيسي ")
            Exit Sub
        End If
        hala.Text = "new"
        id.Text = ""
        p_id.Text = TreeList1.FocusedNode.GetValue("id").ToString
        Pafull_path.Text = TreeList1.FocusedNode.GetValue("full_path").ToString
        w_s.Text = ""
        w_s.Focus()
    End Sub

    Private Sub اختيارالمجلدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اختيارالمجلدToolStripMenuItem.Click
        ' Opens the focused node for editing. Pafull_path is taken from the parent node, or left
        ' empty at the top level, before w_s is set, so the rebuilt full_path uses the right
        ' prefix.
        If TreeList1.FocusedNode Is Nothing Then Exit Sub
        hala.Text = "edit"
        id.Text = TreeList1.FocusedNode.GetValue("id").ToString
        p_id.Text = TreeList1.FocusedNode.GetValue("p_id").ToString
        If TreeList1.FocusedNode.ParentNode Is Nothing Then
            Pafull_path.Text = ""
        Else
            Pafull_path.Text = TreeList1.FocusedNode.ParentNode.GetValue("full_path").ToString
        End If
        w_s.Text = TreeList1.FocusedNode.GetValue("w_s").ToString
    End Sub

    ' The full path is the parent's path and this name.
    Private Sub w_s_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles w_s.EditValueChanged
        ' For example, a parent path of Main and a name of Hall give "Main / Hall", while a
        ' top-level name of Main gives just "Main".
        If Pafull_path.Text = "" Then
            full_path.Text = w_s.Text
        Else
            full_path.Text = Pafull_path.Text & " / " & w_s.Text
        End If
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If String.IsNullOrEmpty(w_s.Text) Then
            msgbox_f0("لا يمكن ترك اسم الموقع فارغا ")
            Exit Sub
        End If
        Try
            Dim cmd As SqlClient.SqlCommand
            ' Only the text "edit" selects the UPDATE; any other hala value, including empty,
            ' inserts. Editing changes only the name and path, never p_id.
            If hala.Text = "edit" Then
                cmd = New SqlClient.SqlCommand("UPDATE w_s_kind SET w_s=@w_s,full_path=@full_path WHERE id=@id", Conn)
                cmd.Parameters.Add("@id", SqlDbType.Int).Value = Val(id.Text)
            Else
                cmd = New SqlClient.SqlCommand("INSERT INTO w_s_kind (p_id,w_s,full_path,dell)values (@p_id,@w_s,@full_path,@dell)", Conn)
                ' Val turns the text into a number and gives 0 for text that does not start with
                ' one. For example, "12" gives 12, and an empty p_id becomes 0, a top-level
                ' parent.
                cmd.Parameters.Add("@p_id", SqlDbType.Int).Value = Val(p_id.Text)
                cmd.Parameters.Add("@dell", SqlDbType.Bit).Value = False
            End If
            cmd.Parameters.Add("@w_s", SqlDbType.NVarChar).Value = w_s.Text
            cmd.Parameters.Add("@full_path", SqlDbType.NVarChar).Value = full_path.Text
            Conn.Open()
            ' ExecuteNonQuery returns the affected row count, and any nonzero count converts to
            ' True. The message therefore shows only when a row was written.
            If cmd.ExecuteNonQuery Then
                msgbox_save2n("تم الحفظ  بنجاح ")
            End If
            Conn.Close()
            ' Clearing hala means pressing save again without choosing a menu item takes the
            ' insert branch and adds another row under the same p_id.
            hala.Text = ""
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        fill_w_s_tree()
    End Sub

    ' A deleted centre is marked dell, as the tree's query (propS.vb) leaves those out.
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If String.IsNullOrEmpty(id.Text) Then
            msgbox_f0("يرجى اختيار موقع للحذف ")
            Exit Sub
        End If
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                ' Deletion only sets dell to True, so the row stays in w_s_kind but drops out of
                ' the tree's query on the refresh below.
                Dim cmd As New SqlClient.SqlCommand("UPDATE w_s_kind SET dell=@dell WHERE id=@id", Conn)
                cmd.Parameters.Add("@dell", SqlDbType.Bit).Value = True
                cmd.Parameters.Add("@id", SqlDbType.Int).Value = Val(id.Text)
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم حذف الموقع الذي اخترته")
                ' Clearing id makes a repeat press ask for a new selection. Clearing hala keeps
                ' the next save from updating the removed row.
                id.Text = "" : w_s.Text = "" : hala.Text = ""
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
            fill_w_s_tree()
        End If
    End Sub

End Class
