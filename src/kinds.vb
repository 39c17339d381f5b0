' Edits one product row of the kinds table together with its unit rows (DSet3, table "ku", shown
' in dg1) and its per-store stock rows (DSet2, table "kf", shown in dg). t_Open_kinds binds the
' header controls to DataSet1 and k_open fills and binds both grids, while the unit and stock
' editors and isert_stors add or change grid rows in memory. Button2 writes the header with a
' parameterised INSERT or UPDATE chosen by the hala box, then pushes the grid changes through
' sv_units and ad_first_list, which report failure by clearing the shared sav_ok flag. Every
' database step opens and closes the shared Conn itself, and most catch blocks close it again.
Imports System.Data
Imports System.Data.SqlClient

Public Class kinds
    ''' <summary>
    ''' Holds the single kinds row loaded by t_Open_kinds; the header controls bind to its "kinds"
    ''' table and show its current row.
    ''' </summary>
    Dim DataSet1 As New DataSet
    Dim DataAdapter2 As New SqlDataAdapter(SQLstr_kinds, Conn)
    ''' <summary>
    ''' Stock rows per store and unit, table "kf": filled by k_open, extended by isert_stors,
    ''' written back by ad_first_list.
    ''' </summary>
    Dim DSet2 As New DataSet
    ''' <summary>
    ''' Unit rows, table "ku", bound to dg1 and written back by sv_units; being Public, it can be
    ''' reached from outside this form.
    ''' </summary>
    Public DSet3 As New DataSet
    Dim da As New SqlDataAdapter(sql_kind_first, Conn)
    Dim da3 As New SqlDataAdapter(sql_kind_units, Conn)
    ''' <summary>
    ''' Save outcome shared across the save steps: Button2 sets it True before the grid batches, and
    ''' sv_units or ad_first_list set it False when their batch throws.
    ''' </summary>
    Dim sav_ok As Boolean

    ''' <summary>
    ''' Each ComboBoxData call gets the combo, table, column, filter and order column; LIKE '%%'
    ''' matches any non-null value, the four kind lists also drop empty strings, and the two place
    ''' lists keep them.
    ''' </summary>
    Private Sub KINDS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxData(k_kind1, "kinds", "k_kind1", "k_kind1 like'%%' and k_kind1 <>''", "k_kind1")
        ComboBoxData(k_kind2, "kinds", "k_kind2", "k_kind2 like'%%' and k_kind2 <>''", "k_kind2")
        ComboBoxData(k_kind3, "kinds", "k_kind3", "k_kind3 like'%%' and k_kind3 <>''", "k_kind3")
        ComboBoxData(k_kind4, "kinds", "k_kind4", "k_kind4 like'%%' and k_kind4 <>''", "k_kind4")
        ComboBoxData(place1, "kinds", "place1", "place1 like'%%'", "place1")
        ComboBoxData(place2, "kinds", "place2", "place2 Like'%%'", "place2")
        ' Clearing the selection leaves the four category boxes blank instead of showing the first
        ' listed value.
        k_kind1.SelectedIndex = -1
        k_kind2.SelectedIndex = -1
        k_kind3.SelectedIndex = -1
        k_kind4.SelectedIndex = -1
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
        new_kind.Close()
    End Sub
    ''' <summary>
    ''' Call once per form instance: adding a second binding to the same control property throws,
    ''' and the catch would then skip every later binding.
    ''' </summary>
    Sub t_Open_kinds()
        Try
            Dim DataAdapter2 As New SqlDataAdapter(SQLstr_kinds, Conn)
            DataSet1.Clear()
            DataAdapter2.Fill(DataSet1, "kinds")

            ' Text boxes bind Text and check boxes bind Checked, so each control shows and edits
            ' the matching column of the current kinds row.
            oto.DataBindings.Add("Text", DataSet1, "kinds.oto")
            k_code.DataBindings.Add("text", DataSet1, "kinds.k_code")
            k_name.DataBindings.Add("text", DataSet1, "kinds.k_name")
            k_decrp.DataBindings.Add("text", DataSet1, "kinds.k_decrp")
            k_kind1.DataBindings.Add("text", DataSet1, "kinds.k_kind1")
            k_kind2.DataBindings.Add("Text", DataSet1, "kinds.k_kind2")
            k_kind3.DataBindings.Add("Text", DataSet1, "kinds.k_kind3")
            k_kind4.DataBindings.Add("Text", DataSet1, "kinds.k_kind4")
            k_color.DataBindings.Add("Text", DataSet1, "kinds.k_color")
            k_size.DataBindings.Add("Text", DataSet1, "kinds.k_size")
            k_weight.DataBindings.Add("Text", DataSet1, "kinds.k_weight")
            k_Figure.DataBindings.Add("Text", DataSet1, "kinds.k_Figure")
            k_nosale.DataBindings.Add("Checked", DataSet1, "kinds.k_nosale")
            k_tasref.DataBindings.Add("Checked", DataSet1, "kinds.k_tasref")
            stopk.DataBindings.Add("Checked", DataSet1, "kinds.stopk")
            wasf.DataBindings.Add("Text", DataSet1, "kinds.wasf")
            model.DataBindings.Add("Text", DataSet1, "kinds.model")
            Txte_image.DataBindings.Add("Text", DataSet1, "kinds.Txte_image")
            tas_ac_code.DataBindings.Add("Text", DataSet1, "kinds.tas_ac_code")
            tas_ac_name.DataBindings.Add("Text", DataSet1, "kinds.tas_ac_name")
            kham01.DataBindings.Add("Text", DataSet1, "kinds.kham01")
            kham02.DataBindings.Add("Checked", DataSet1, "kinds.kham02")
            place1.DataBindings.Add("Text", DataSet1, "kinds.place1")
            place2.DataBindings.Add("Text", DataSet1, "kinds.place2")
            mada.DataBindings.Add("Text", DataSet1, "kinds.mada")

            tax.DataBindings.Add("Checked", DataSet1, "kinds.tax")
            k_tax_valu.DataBindings.Add("Text", DataSet1, "kinds.k_tax_valu")
            shamel.DataBindings.Add("Checked", DataSet1, "kinds.shamel")
        Catch
            Conn.Close()
        End Try
        Try
            ' An empty image name leaves the picture box unchanged; otherwise the file is read
            ' from the img_path folder in prop joined with the stored name, and a missing file is
            ' ignored.
            If String.IsNullOrEmpty(Txte_image.Text) = True Then
            Else
                Pic1.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & Txte_image.Text)
            End If
        Catch
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' SqlCommandBuilder derives the INSERT, UPDATE and DELETE commands from the sql_kind_units
    ''' select, so that select must return the key columns of the units table.
    ''' </summary>
    Sub sv_units()
        Try
            Dim ds As New DataSet
            Dim chds As New DataSet

            ' use select query to get the table from database
            Dim adp As New SqlDataAdapter(sql_kind_units, Conn)

            ' use for updating back to db
            Dim cmd As SqlCommandBuilder = New SqlCommandBuilder(adp)

            ' Commits an edit still open in the bound grid into DSet3, so HasChanges and
            ' GetChanges see it.
            BindingContext(DSet3, "ku").EndCurrentEdit()
            ' get changes and save
            If DSet3.HasChanges() Then
                ds = DSet3.GetChanges()

                ' Each GetChanges(state) only tests whether rows of that state exist (it gives
                ' Nothing when none do); the rows sent are picked from DSet3 in the order
                ' modified, added, deleted.
                chds = ds.GetChanges(DataRowState.Modified)
                If Not chds Is Nothing Then adp.Update(DSet3.Tables("ku").Select("", "", DataViewRowState.ModifiedCurrent))
                chds = ds.GetChanges(DataRowState.Added)
                If Not chds Is Nothing Then adp.Update(DSet3.Tables("ku").Select("", "", DataViewRowState.Added))

                chds = ds.GetChanges(DataRowState.Deleted)
                If Not chds Is Nothing Then adp.Update(DSet3.Tables("ku").Select("", "", DataViewRowState.Deleted))

                ' Each batch is sent from DSet3's own rows, and Update accepts each row once it is
                ' written, so after a failed batch the next save sends only what is still pending.
                DSet3.AcceptChanges()
            End If
        Catch ex As Exception
            ' The full exception text is shown before the message, and clearing sav_ok stops
            ' Button2 before its success message.
            msgbox_f0(ex.ToString _
                     & "حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            sav_ok = False
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same save pattern as sv_units, applied to the stock rows in DSet2 through the sql_kind_first
    ''' select; the error shown here leaves out the exception text.
    ''' </summary>
    Sub ad_first_list()
        Try
            Dim ds As New DataSet
            Dim chds As New DataSet

            ' use select query to get the table from database
            Dim adp As New SqlDataAdapter(sql_kind_first, Conn)
            ' use for updating back to db
            Dim cmd As SqlCommandBuilder = New SqlCommandBuilder(adp)

            BindingContext(DSet2, "kf").EndCurrentEdit()
            ' get changes and save
            If DSet2.HasChanges() Then
                ds = DSet2.GetChanges()
                chds = ds.GetChanges(DataRowState.Modified)
                If Not chds Is Nothing Then adp.Update(DSet2.Tables("kf").Select("", "", DataViewRowState.ModifiedCurrent))
                chds = ds.GetChanges(DataRowState.Added)
                If Not chds Is Nothing Then adp.Update(DSet2.Tables("kf").Select("", "", DataViewRowState.Added))
                chds = ds.GetChanges(DataRowState.Deleted)
                If Not chds Is Nothing Then adp.Update(DSet2.Tables("kf").Select("", "", DataViewRowState.Deleted))
                ' Marks every remaining DSet2 row unchanged once all three batches have gone
                ' through.
                DSet2.AcceptChanges()
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى11 ")
            sav_ok = False
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Finds the next product code as the highest k_code read as an integer plus one, e.g. a
    ''' maximum of 10234 gives 10235, then stamps that code on every unit and stock row.
    ''' </summary>
    Sub maxid_kinds()
        Try
            Dim str01 As String = "SELECT max(CONVERT(INT, k_code)) as id FROM kinds"
            Dim cmd01 As New SqlCommand(str01, Conn)
            Conn.Open()
            Dim reader01 As SqlDataReader = cmd01.ExecuteReader()
            ' A failure here, such as a k_code value that CONVERT cannot turn into INT, leaves
            ' k_code.Text as typed and only closes Conn.
            reader01.Read()
            k_code.Text = NZ(reader01("id")) + 1
            reader01.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' A result of "1" means the maximum read as 0, so numbering starts at 10001 instead of 1.
        If k_code.Text = "1" Then
            k_code.Text = "10001"
        End If
        Try
            Dim row As DataGridViewRow
            ' Unit rows carry the product code in column k_code0, so rows added before the final
            ' code was known get it now; errors are ignored.
            For Each row In dg1.Rows
                dg1.Rows(row.Index).Cells("k_code0").Value = k_code.Text
            Next
        Catch
        End Try

        Try
            Dim row2 As DataGridViewRow
            ' Stock rows get the same code in column k_code_dg, so both batches write rows under
            ' the header's code.
            For Each row2 In dg.Rows
                dg.Rows(row2.Index).Cells("k_code_dg").Value = k_code.Text
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Saving needs a code, a name, at least one unit row and at least one stock row; each missing
    ''' item stops with its own message.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(k_code.Text) = True Or _
            String.IsNullOrEmpty(k_name.Text) = True Then
            msgbox_f0("يجب كتابة كود الصنف واسم الصنف")
            Exit Sub
        End If

        If dg1.RowCount = 0 Then
            msgbox_f0("يرجى كتبة وحدات الصنف")
            Exit Sub
        End If

        If dg.RowCount = 0 Then
            msgbox_f0("يرجى كتابة أرصدة المخازن من الوحدات لهذا الصنف")
            Exit Sub
        End If

        ' In new mode the code typed by the user is replaced by the next number from maxid_kinds
        ' before the insert.
        If hala.Text = "new" Then
            maxid_kinds()
            ' A chosen picture is stored under the code it is copied under (copy_img).
            If String.IsNullOrEmpty(fullpath.Text) = False Then Txte_image.Text = k_code.Text & ".jpg"

            Try
                ' oto is not supplied by the insert; it is read back afterwards and later serves
                ' as the key of the UPDATE in edit mode.
                Dim strInsert As String = "INSERT INTO kinds " & _
                "(k_code,k_name,k_decrp,k_kind1,k_kind2,k_kind3,k_kind4,k_color,k_size,k_weight,k_Figure,k_nosale" & _
                ",k_tasref,k_lams,stopk,wasf,model,Txte_image,tas_ac_code,tas_ac_name,kham01,kham02,place1,place2,mada,tax,k_tax_valu,shamel)" & _
                "values (@k_code,@k_name,@k_decrp,@k_kind1,@k_kind2,@k_kind3,@k_kind4,@k_color,@k_size,@k_weight" & _
                ",@k_Figure,@k_nosale,@k_tasref,@k_lams,@stopk" & _
                ",@wasf,@model,@Txte_image,@tas_ac_code,@tas_ac_name,@kham01,@kham02,@place1,@place2,@mada,@tax,@k_tax_valu,@shamel)"
                Dim cmdInsert As New SqlCommand(strInsert, Conn)
                Conn.Open()
                cmdInsert.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text()
                cmdInsert.Parameters.Add("@k_name", SqlDbType.NVarChar).Value = k_name.Text()
                cmdInsert.Parameters.Add("@k_decrp", SqlDbType.NVarChar).Value = k_decrp.Text()
                cmdInsert.Parameters.Add("@k_kind1", SqlDbType.NVarChar).Value = k_kind1.Text()
                cmdInsert.Parameters.Add("@k_kind2", SqlDbType.NVarChar).Value = k_kind2.Text()
                cmdInsert.Parameters.Add("@k_kind3", SqlDbType.NVarChar).Value = k_kind3.Text()
                cmdInsert.Parameters.Add("@k_kind4", SqlDbType.NVarChar).Value = k_kind4.Text()
                cmdInsert.Parameters.Add("@k_color", SqlDbType.NVarChar).Value = k_color.Text()
                cmdInsert.Parameters.Add("@k_size", SqlDbType.NVarChar).Value = k_size.Text()
                cmdInsert.Parameters.Add("@k_weight", SqlDbType.NVarChar).Value = k_weight.Text()
                cmdInsert.Parameters.Add("@k_Figure", SqlDbType.NVarChar).Value = k_Figure.Text()
                cmdInsert.Parameters.Add("@k_nosale", SqlDbType.Bit).Value = k_nosale.Checked()
                cmdInsert.Parameters.Add("@k_tasref", SqlDbType.Bit).Value = k_tasref.Checked()
                ' k_lams is written as False for every new product and has no control on this
                ' form.
                cmdInsert.Parameters.Add("@k_lams", SqlDbType.Bit).Value = False

                cmdInsert.Parameters.Add("@stopk", SqlDbType.Bit).Value = stopk.Checked()
                cmdInsert.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = wasf.Text()
                cmdInsert.Parameters.Add("@model", SqlDbType.NVarChar).Value = model.Text()
                cmdInsert.Parameters.Add("@Txte_image", SqlDbType.NVarChar).Value = Txte_image.Text()
                cmdInsert.Parameters.Add("@tas_ac_code", SqlDbType.NVarChar).Value = tas_ac_code.Text()
                cmdInsert.Parameters.Add("@tas_ac_name", SqlDbType.NVarChar).Value = tas_ac_name.Text()
                cmdInsert.Parameters.Add("@kham01", SqlDbType.NVarChar).Value = kham01.Text()
                cmdInsert.Parameters.Add("@kham02", SqlDbType.Bit).Value = kham02.Checked()
                cmdInsert.Parameters.Add("@mada", SqlDbType.NVarChar).Value = mada.Text()
                cmdInsert.Parameters.Add("@place1", SqlDbType.NVarChar).Value = place1.Text()
                cmdInsert.Parameters.Add("@place2", SqlDbType.NVarChar).Value = place2.Text()

                cmdInsert.Parameters.Add("@tax", SqlDbType.Bit).Value = tax.Checked()
                cmdInsert.Parameters.Add("@k_tax_valu", SqlDbType.NVarChar).Value = NZ(k_tax_valu.Text())
                cmdInsert.Parameters.Add("@shamel", SqlDbType.Bit).Value = shamel.Checked()
                ' ExecuteNonQuery returns the affected row count, and If treats any nonzero count
                ' as True.
                If cmdInsert.ExecuteNonQuery() Then
                    ' The highest oto in kinds is taken as the new row's key and shown in the oto
                    ' box.
                    Dim cmd4 As New SqlClient.SqlCommand("SELECT MAX(oto) FROM kinds", Conn)
                    Dim no_max As Integer = cmd4.ExecuteScalar()
                    oto.Text = no_max
                    Conn.Close()

                    ' Set before the batches so that only a failing batch leaves it False.
                    sav_ok = True
                    sv_units()
                    ad_first_list()
                    ' When a unit or stock batch failed, the stored product is kept and the screen
                    ' turns to edit, so the next save updates it and sends the rows still pending.
                    If Not sav_ok Then hala.Text = "edit" : hala2.Text = "تعديل " : Exit Sub

                    ' The picture is copied only after the header and both batches have been
                    ' stored.
                    copy_img()
                    msgbox_save2n("تم حفظ الصنف بنجاح ")
                    hala.Text = "view"
                    hala2.Text = "عرض"
                End If
                ' Reached after a full save or when the insert affected no rows; the form then
                ' hides Save, enables barcode printing and the new-product button, and locks the
                ' unit buttons.
                Conn.Close()
                Button2.Visible = False
                Button9.Enabled = True
                Button3.Visible = True
                Button13.Enabled = False
                Button14.Enabled = False
                Button15.Enabled = False
            Catch ex As Exception
                msgbox_f0("01حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try

        ElseIf hala.Text = "edit" Then
            If String.IsNullOrEmpty(fullpath.Text) = False Then Txte_image.Text = k_code.Text & ".jpg"
            Try

                Dim sqlComm5 As New SqlCommand()
                sqlComm5.Connection = Conn
                sqlComm5.CommandType = CommandType.Text
                sqlComm5.CommandText = ("UPDATE kinds SET " _
                & "k_code=@k_code" _
                & ",k_name=@k_name" _
                & ",k_decrp=@k_decrp" _
                & ",k_kind1=@k_kind1" _
                & ",wasf=@wasf" _
                & ",k_kind2=@k_kind2" _
                & ",k_kind3=@k_kind3" _
                & ",k_kind4=@k_kind4" _
                & ",k_color=@k_color" _
                & ",k_size=@k_size" _
                & ",model=@model" _
                & ",Txte_image=@Txte_image" _
                & ",k_weight=@k_weight" _
                & ",k_Figure=@k_Figure" _
                & ",k_nosale=@k_nosale" _
                & ",k_tasref=@k_tasref" _
                & ",stopk=@stopk" _
                & ",tas_ac_code=@tas_ac_code" _
                & ",tas_ac_name=@tas_ac_name" _
                & ",kham01=@kham01" _
                & ",kham02=@kham02" _
                & ",mada=@mada" _
                & ",place1=@place1" _
                & ",place2=@place2" _
                & ",tax=@tax" _
                & ",k_tax_valu=@k_tax_valu" _
                & ",shamel=@shamel" _
                & " WHERE oto=@oto")
                sqlComm5.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text()
                sqlComm5.Parameters.Add("@k_name", SqlDbType.NVarChar).Value = k_name.Text()
                sqlComm5.Parameters.Add("@k_decrp", SqlDbType.NVarChar).Value = k_decrp.Text()
                sqlComm5.Parameters.Add("@k_kind1", SqlDbType.NVarChar).Value = k_kind1.Text()
                sqlComm5.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = wasf.Text()
                sqlComm5.Parameters.Add("@k_kind2", SqlDbType.NVarChar).Value = k_kind2.Text()
                sqlComm5.Parameters.Add("@k_kind3", SqlDbType.NVarChar).Value = k_kind3.Text()
                sqlComm5.Parameters.Add("@k_kind4", SqlDbType.NVarChar).Value = k_kind4.Text()
                sqlComm5.Parameters.Add("@k_color", SqlDbType.NVarChar).Value = k_color.Text()
                sqlComm5.Parameters.Add("@k_size", SqlDbType.NVarChar).Value = k_size.Text()
                sqlComm5.Parameters.Add("@model", SqlDbType.NVarChar).Value = model.Text()
                sqlComm5.Parameters.Add("@Txte_image", SqlDbType.NVarChar).Value = Txte_image.Text()
                sqlComm5.Parameters.Add("@k_weight", SqlDbType.NVarChar).Value = k_weight.Text()
                sqlComm5.Parameters.Add("@k_Figure", SqlDbType.NVarChar).Value = k_Figure.Text()
                sqlComm5.Parameters.Add("@k_nosale", SqlDbType.Bit).Value = k_nosale.Checked()
                sqlComm5.Parameters.Add("@k_tasref", SqlDbType.Bit).Value = k_tasref.Checked()
                sqlComm5.Parameters.Add("@stopk", SqlDbType.Bit).Value = stopk.Checked()
                sqlComm5.Parameters.Add("@tas_ac_code", SqlDbType.NVarChar).Value = tas_ac_code.Text()
                sqlComm5.Parameters.Add("@tas_ac_name", SqlDbType.NVarChar).Value = tas_ac_name.Text()
                sqlComm5.Parameters.Add("@kham01", SqlDbType.NVarChar).Value = kham01.Text()
                sqlComm5.Parameters.Add("@kham02", SqlDbType.Bit).Value = kham02.Checked()
                sqlComm5.Parameters.Add("@mada", SqlDbType.NVarChar).Value = mada.Text()
                sqlComm5.Parameters.Add("@place1", SqlDbType.NVarChar).Value = place1.Text()
                sqlComm5.Parameters.Add("@place2", SqlDbType.NVarChar).Value = place2.Text()
                sqlComm5.Parameters.Add("@tax", SqlDbType.Bit).Value = tax.Checked()
                sqlComm5.Parameters.Add("@k_tax_valu", SqlDbType.NVarChar).Value = NZ(k_tax_valu.Text())
                sqlComm5.Parameters.Add("@shamel", SqlDbType.Bit).Value = shamel.Checked()
                sqlComm5.Parameters.Add("@oto", SqlDbType.NVarChar).Value = oto.Text()
                Conn.Open()
                ' Unlike the insert path, the picture is copied before the batches run, so a
                ' failed batch still leaves the new picture file in place.
                If (sqlComm5.ExecuteNonQuery()) Then
                    Conn.Close()
                    copy_img()
                    sav_ok = True
                    sv_units()
                    ad_first_list()
                    ' On a failed batch the form stays open in edit mode, so saving again retries
                    ' the rows still pending.
                    If Not sav_ok Then Exit Sub
                    msgbox_save2n("تم التعديل على الصنف بنجاح  ")
                    Me.DialogResult = DialogResult.OK
                    Me.Close()
                End If
            Catch
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
        End If
        ' Reached after either branch finishes or catches an error, but not after an Exit Sub; on
        ' a form shown with ShowDialog, assigning DialogResult ends the dialog.
        Me.DialogResult = DialogResult.OK
    End Sub
    Sub clos()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies the chosen file into the img_path folder as &lt;code&gt;.jpg, e.g. code 10235 gives
    ''' 10235.jpg even for a chosen .bmp; AllDialogs shows the system copy prompts, a cancel does
    ''' nothing, and errors are ignored.
    ''' </summary>
    Sub copy_img()
        Try
            If String.IsNullOrEmpty(fullpath.Text) = False Then
                Dim prop5 As String = DLookup2("img_path", "prop") & "\" & k_code.Text & ".jpg"
                My.Computer.FileSystem.CopyFile(fullpath.Text, prop5, FileIO.UIOption.AllDialogs, _
                                   FileIO.UICancelOption.DoNothing)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the unit editor in new mode for this product's code with today's date; the code and
    ''' name must be filled first.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If String.IsNullOrEmpty(k_code.Text) = True Or String.IsNullOrEmpty(k_name.Text) = True Then
            msgbox_f0("يجب كتابة كود الصنف واسم الصنف قبل إضافة الوحدات")
            Exit Sub
        End If
        n_units.k_code.Text = k_code.Text
        n_units.hala.Text = "new"
        n_units.hala2.Text = "جديد"
        n_units.tak_date.Text = Date.Now.Date
        n_units.Show()
    End Sub
    ''' <summary>
    ''' Deleting a unit is refused when k_dell holds a row for this code and unit name; the check
    ''' counts a DBNull result as no match, and quotes are doubled inside the filter.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If dg1.SelectedRows.Count > 0 Then

            If Not IsDBNull(DLookup("sf_k_code", "k_dell", ("sf_k_code= '" & Replace(k_code.Text, "'", "''") _
               & "' and sf_k_unit_name= '" & Replace(dg1.SelectedRows(0).Cells("k_unit_name0").Value & "", "'", "''") & "'"))) Then
                msgbox_f0("لا يمكن حذف هذه الوحدة لأنه تم عليه حركات ")
                Exit Sub
            End If
            ' Runs from the last row down, because deleting a row that was only added takes it out
            ' of the grid and shifts the indexes of the rows after it.
            For i As Integer = dg.Rows.Count - 1 To 0 Step -1
                If dg.Rows(i).Cells("k_unit_name_dg").Value = dg1.SelectedRows(0).Cells("k_unit_name0").Value Then
                    ' The bound row is deleted through its DataRowView: under Mono, Rows.Remove only
                    ' takes the grid row away and the save would never see the delete.
                    CType(dg.Rows(i).DataBoundItem, DataRowView).Delete()
                End If
            Next

            ' The unit row goes last, after all stock rows with the same unit name, and the
            ' deletes reach the database on the next save.
            CType(dg1.SelectedRows(0).DataBoundItem, DataRowView).Delete()
            dg1.ClearSelection()
            dg.ClearSelection()
        End If

    End Sub
    ''' <summary>
    ''' Removes the selected stock row from dg, or asks the user to pick one first.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs)
        If dg.SelectedRows.Count > 0 Then ' we can see if there are any selected rows
            dg.Rows.Remove(dg.SelectedRows(0))
            dg.ClearSelection()
        Else
            msgbox_f0("اختر صف لحذفه")
        End If

    End Sub

    ''' <summary>
    ''' Closes this form and then calls new_kinds on all_kinds.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        clos()
        Me.DialogResult = DialogResult.OK
        all_kinds.new_kinds()
    End Sub

    ''' <summary>
    ''' Fills the unit editor from the selected dg1 row; the old_ boxes keep the unit number and
    ''' name as they were, next to the editable copies.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If dg1.SelectedRows.Count = 0 Then
            msgbox_f0("يرجى اختيار وحدة للتعديل عليها ")
            Exit Sub
        End If
        n_units.hala.Text = "edit"
        n_units.hala2.Text = "تعديل "
        ' From here on a failing assignment, such as a DBNull cell put into Text, is skipped and
        ' the next line runs.
        On Error Resume Next

        If dg1.SelectedRows.Count > 0 Then
            n_units.Show()
            n_units.k_code.Text = k_code.Text
            n_units.k_unit_nom.Text = dg1.SelectedRows(0).Cells("k_unit_nom0").Value
            n_units.k_unit_name.Text = dg1.SelectedRows(0).Cells("k_unit_name0").Value
            n_units.k_unit_shad.Text = dg1.SelectedRows(0).Cells("k_unit_shad0").Value
            n_units.k_unit_barcode.Text = dg1.SelectedRows(0).Cells("k_unit_barcode0").Value
            n_units.k_unit_price1.Text = dg1.SelectedRows(0).Cells("k_unit_price10").Value
            n_units.tak_date.Text = dg1.SelectedRows(0).Cells("tak_date0").Value
            n_units.k_uint_puy.Text = dg1.SelectedRows(0).Cells("k_uint_puy0").Value
            n_units.k_unit_pasic.Text = dg1.SelectedRows(0).Cells("k_unit_pasic0").Value
            n_units.old_k_unit_nom.Text = dg1.SelectedRows(0).Cells("k_unit_nom0").Value
            n_units.old_k_unit_name.Text = dg1.SelectedRows(0).Cells("k_unit_name0").Value
            n_units.ehlak_per.Text = dg1.SelectedRows(0).Cells("ehlak_per0").Value
            n_units.ehlak_asas.Text = dg1.SelectedRows(0).Cells("ehlak_asas0").Value
        End If
        n_units.k_code.Enabled = False
        ' When all_counts holds any row for this code and unit whose x differs from 'افتتاحي', the
        ' unit number and name are locked in the editor.
        If Not IsDBNull(DLookup("k_code", "all_counts", "k_code= '" & Replace(k_code.Text, "'", "''") _
               & "' and k_unit_name='" & Replace(dg1.SelectedRows(0).Cells("k_unit_name0").Value & "", "'", "''") & "' and x <>'افتتاحي'")) Then
            n_units.k_unit_nom.Enabled = False
            n_units.k_unit_name.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Fills and binds the stock grid from sql_kind_first and the unit grid from sql_kind_units,
    ''' then numbers the unit rows.
    ''' </summary>
    Sub k_open()
        Try

            ' Setting RowCount only works while dg is unbound; once bound it throws, and the catch
            ' skips the refill, so kf is not filled again on top of its rows.
            dg.RowCount = 0
            Conn.Open()
            Dim da As New SqlDataAdapter(sql_kind_first, Conn)
            da.Fill(DSet2, "kf")
            Conn.Close()
            ' With column generation off, the grid shows only its designed columns, each bound
            ' through its DataPropertyName.
            dg.AutoGenerateColumns = False

            dg.DataSource = DSet2
            dg.DataMember = "kf"
            dg.ClearSelection()
        Catch ex As SqlException

        Catch ex As Exception

        End Try
        dg.ClearSelection()


        Try
            dg1.RowCount = 0
            Conn.Open()
            Dim da3 As New SqlDataAdapter(sql_kind_units, Conn)
            da3.Fill(DSet3, "ku")
            Conn.Close()
            dg1.AutoGenerateColumns = False

            dg1.DataSource = DSet3
            dg1.DataMember = "ku"
            dg1.ClearSelection()
        Catch ex As SqlException

        Catch ex As Exception

        End Try
        Dim i As Integer

        ' Column 0 holds a display serial, e.g. three unit rows get 1, 2 and 3.
        For i = 0 To (dg1.RowCount - 1)
            dg1.Rows(i).Cells(0).Value = i + 1
        Next
        dg1.ClearSelection()

        For i = 0 To (dg1.RowCount - 1)
            dg1.Rows(i).Cells(0).Value = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Takes the last unit row of dg1 and adds one zero-balance stock row to kf for each row of
    ''' stors, so every store gets an entry for the new unit.
    ''' </summary>
    Sub isert_stors()
        Dim x As Integer

        Try
            ' Only SqlException is caught below; any other exception, such as the one from
            ' Rows(-1) when dg1 is empty, reaches the caller.
            x = dg1.RowCount - 1
            dg1.Focus()
            dg1.Rows(x).Selected = True
            Dim k_code01 As String
            Dim unit_nom01 As String
            Dim unit_name01 As String
            k_code01 = dg1.SelectedRows(0).Cells("k_code0").Value
            unit_nom01 = dg1.SelectedRows(0).Cells("k_unit_nom0").Value
            unit_name01 = dg1.SelectedRows(0).Cells("k_unit_name0").Value
            Conn.Open()
            Dim sSQL As String = String.Empty
            sSQL = "SELECT * from stors "
            Dim Cmd As New SqlCommand(sSQL, Conn)
            Dim dAdapter As New SqlDataAdapter(Cmd)
            Dim dSet As New DataSet
            dAdapter.Fill(dSet, "Table")
            Conn.Close()
            Dim x0 As Integer = 0

            For x0 = 0 To dSet.Tables(0).Rows.Count - 1
                Dim k As String
                Dim p As String
                ' Store id and name are read by position from columns 1 and 2 of stors, so the
                ' order of that table's columns matters.
                k = dSet.Tables(0).Rows(x0).Item(1).ToString
                p = dSet.Tables(0).Rows(x0).Item(2).ToString
                Dim dg3 As DataRow = DSet2.Tables("kf").NewRow
                dg3("k_code") = dg.RowCount
                dg3("k_code") = k_code01
                dg3("k_unit_nom") = unit_nom01
                dg3("k_unit_name") = unit_name01
                dg3("stor_id") = k
                dg3("stor_name") = p
                dg3("first_count") = "0"
                dg3("les_count") = "0"
                dg3("raseed") = "0"
                dg3("raseed_f") = "kinds"
                dg3("last_py") = "0"
                dg3("medel_py") = "0"
                dg3("unit_cost") = "0"
                ' Each new row gets today's date, the current time of day, the year, converted
                ' values for the _h columns from DateConvert, and the branch in c_Branch_Id.
                dg3("raseed_date") = Date.Now.Date
                dg3("raseed_date_h") = DateConvert(Date.Now.Date)
                dg3("raseed_time") = Date.Now.TimeOfDay
                dg3("yr") = Year(Date.Now.Date)
                dg3("yr_h") = Year(DateConvert(Date.Now.Date))
                dg3("branch_id") = c_Branch_Id

                dg3("gor_id") = "0"
                dg3("gor_id_ky") = ""
                dg3("lok") = "False"
                dg3("des") = ""
                ' The rows are added in Added state, so ad_first_list inserts them on the next
                ' save.
                DSet2.Tables("kf").Rows.Add(dg3)

            Next
        Catch ex As SqlException

        End Try
    End Sub
    ''' <summary>
    ''' Renumbers column 0 of the unit grid from 1.
    ''' </summary>
    Private Sub Button7_Click_1(sender As Object, e As EventArgs)
        Dim i As Integer

        For i = 0 To (dg1.RowCount - 1)
            dg1.Rows(i).Cells(0).Value = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Closing an open p_parcode first lets its default instance be built fresh; str_bar holds the
    ''' query p_parcode.k_open runs, limited to this product's barcode_in rows with quotes doubled.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If Application.OpenForms.OfType(Of p_parcode).Any() Then
            p_parcode.Close()
        End If
        str_bar = _
   "SELECT * FROM barcode_in WHERE k_code='" & Replace(k_code.Text, "'", "''") & "'"
        p_parcode.k_open()
        p_parcode.Show()

        Dim i As Integer


        ' Each barcode row starts with a print count of 1 and gets a serial in column 0.
        For i = 0 To (p_parcode.dg.RowCount - 1)
            p_parcode.dg.Rows(i).Cells("countt").Value = 1
            p_parcode.dg.Rows(i).Cells(0).Value = i + 1
        Next

        p_parcode.dg.ClearSelection()
    End Sub
    ''' <summary>
    ''' The picture is only previewed here. copy_img copies it at save time, under the code-based
    ''' name set below, which the save sets again from the code saved.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            ' The file dialog opens in the img_path folder read from prop.
            OpenFileDialog1.InitialDirectory = DLookup2("img_path", "prop")
            OpenFileDialog1.Filter = " JPG | *.jpg | Bitmap | *.bmp | GIF | *.gif | All Files|*.*"
            OpenFileDialog1.FileName = ""

            If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim dialogfile As String = OpenFileDialog1.FileName
                fullpath.Text = dialogfile
                Pic1.Image = Image.FromFile(dialogfile)
                Txte_image.Text = k_code.Text & ".jpg"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Warns when the typed code already exists in kinds and returns focus to the box, but does not
    ''' clear or block the value.
    ''' </summary>
    Private Sub k_code_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles k_code.Leave
        If String.IsNullOrEmpty(k_code.Text) = True Then
            Exit Sub
        Else
            If Not IsDBNull(DLookup("k_code", "kinds", "k_code='" & Replace(k_code.Text, "'", "''") & "'")) Then
                msgbox_f0("هذا الكود موجود مسبقا لصنف آخر يرجى تغيير الكود")
                k_code.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any content click in the unit grid runs k_open. The grids are bound by then, so RowCount = 0
    ''' throws there and both grids keep their rows; only the unit numbers are redone.
    ''' </summary>
    Private Sub dg1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellContentClick
        k_open()
    End Sub

    ''' <summary>
    ''' Closing this form also closes new_kind.
    ''' </summary>
    Private Sub kinds_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        new_kind.Close()
    End Sub

    ''' <summary>
    ''' Opens the account picker limited to the kind 'مورد' and, on OK, copies sub-items 2 and 3 of
    ''' the selected entry into the account code and name boxes.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim frm As New acount_in
        With frm
            .frms.Text = "kinds"
            .ac_kind00.Text = "مورد"
            .s2.Text = "مورد"
            .s1.Text = ""
            .s1.Focus()
            .fill_all_acounts()
            .s1.Focus()
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                tas_ac_code.Text = .ListView1.SelectedItems(0).SubItems(2).Text
                tas_ac_name.Text = .ListView1.SelectedItems(0).SubItems(3).Text
            End If
        End With
    End Sub

    Private Sub k_code_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_code.KeyPress
        ' Only digits, Backspace and '.' reach the box; for example 'a' is swallowed by setting
        ' Handled.
        If Not IsNumeric(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Int drops any fraction, so 99999.5 passes and 100000 is refused.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs)
        If Int(k_code.Text) > 99999 Then
            msgbox_f0("يجب ألا يكون رقم الصنف اكبر من =99999=")
            k_code.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The components button is enabled only for the two kham01 values named here.
    ''' </summary>
    Private Sub kham01_SelectedIndexChanged(sender As Object, e As EventArgs) Handles kham01.SelectedIndexChanged
        If kham01.Text = "صنف منتج" Or kham01.Text = "إنتاج فوري" Then
            Button8.Enabled = True
        Else
            Button8.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens khamat for the selected unit with the product's code, name and description, then fills
    ''' it; only one khamat may be open at a time.
    ''' </summary>
    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        If dg1.SelectedRows.Count = 0 Then
            msgbox_f0("يرجى اختيار وحدة للتعديل عليها ")
            Exit Sub
        End If
        If Application.OpenForms.OfType(Of khamat).Any() Then
            msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
            khamat.Focus()
            Exit Sub
        End If

        If dg1.SelectedRows.Count > 0 Then
            khamat.Show()
            khamat.k_code.Text = k_code.Text
            khamat.k_name.Text = k_name.Text
            khamat.k_decrp.Text = k_decrp.Text
            khamat.k_unit_name.Text = dg1.SelectedRows(0).Cells("k_unit_name0").Value
        End If
        khamat.fill_kh()
    End Sub

    ''' <summary>
    ''' Replaces every stock-row unit name equal to 'حبة' with the fixed text shown.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs)
        Dim i As Integer
        For i = 0 To (dg.Rows.Count - 1)
            If dg.Columns("k_unit_name_dg").DataGridView.Rows(i).Cells("k_unit_name_dg").Value.ToString = "حبة" Then
                dg.Columns("k_unit_name_dg").DataGridView.Rows(i).Cells("k_unit_name_dg").Value = "ΑΝΑΓΝΩΡΙΣΗ"
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checking tax fires tax_CheckedChanged, which may load the rate from prop, and the next line
    ''' then sets the value to 0 either way.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        tax.Checked = True
        k_tax_valu.Text = 0
    End Sub

    Private Sub tax_CheckedChanged(sender As Object, e As EventArgs) Handles tax.CheckedChanged
        ' The IsHandleCreated guard leaves the bound value alone when Checked changes before the
        ' control is on screen, such as through data binding while the form loads.
        If tax.Checked = True AndAlso tax.IsHandleCreated Then
            k_tax_valu.Text = NZ(DLookup2("tax_valu", "prop"))
        ElseIf tax.Checked = False AndAlso tax.IsHandleCreated Then
            k_tax_valu.Text = "0"

        End If
    End Sub
End Class
