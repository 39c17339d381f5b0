' Lets a user search the all_emplo_main records by Gregorian or Hijri date range, employee, store,
' cost center and text filters, list them with totals, drill into the lines of a chosen record,
' print three reports and open new issue or return vouchers for the chosen employee. The filter
' controls feed fill_all_ohd, which refills the shared ds field and ListView1. Selecting a row
' copies its id_ky into id_ky0, which every detail filler and delete method reads. print_report
' binds to ds and da as the last search left them, while print_rep and print_rep_safi run their
' own queries from the same filter controls. Methods open the shared Conn just around their query
' and close it afterwards, so they expect to find it closed; to_hj and to_mi keep the Gregorian
' and Hijri date boxes in step.
Imports System.Data.SqlClient
Imports ConnectionStringDialogTest.mod_main
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports ConnectionStringDialogTest.Mod2
Imports ConnectionStringDialogTest.DateConvertModule

Public Class all_f_ohd

    Dim cmd As SqlCommand
    ''' <summary>
    ''' da and ds hold the result of the last fill_all_ohd search, and print_report binds its report
    ''' to them. Printing before any search therefore shows an empty DataSet.
    ''' </summary>
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Dim CON As New ClassConvertNO

    ''' <summary>
    ''' Runs the permission gate first, then loads the three filter combos and creates the shared
    ''' DataSet that fill_all_ohd and print_report use.
    ''' </summary>
    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A user at the restricted level is let in if any one of u_s01, u_s05 or u_s17 is set;
        ' other levels skip the check.
        If u_level = "مستخدم" And u_s01 = False And u_s05 = False And u_s17 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            ' Close is queued with BeginInvoke, so it runs from the message loop after Load has
            ' returned, and Exit Sub keeps the combos from being filled.
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Exit Sub
        End If

        ' The filter like '%%' matches every non-null value, so each combo lists all store names,
        ' main kinds and, excluding empty ones, sub kinds.
        ComboBoxData(stor_name0, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(s_kind0, "aspap", "main_sap", "main_sap like'%%'", "main_sap")
        ComboBoxData(sapap0, "aspap", "sub_sap", "sub_sap like'%%' and sub_sap<>''", "sub_sap")
        ' Filling a combo can leave its first entry shown, so the texts are blanked to start with
        ' no filter.
        stor_name0.Text = ""
        s_kind0.Text = ""
        sapap0.Text = ""

        ds = New DataSet
    End Sub
    ''' <summary>
    ''' Fills f_sale.fs_code with the next voucher number, one above the highest numeric fs_code in
    ''' f_sale.
    ''' </summary>
    Sub maxid_f_sale()
        Try
            Dim comand_f6 As String
            ' When u_separeat is set, numbering restarts per year: only rows whose yr equals
            ' curnt_year are counted.
            If u_separeat = True Then
                comand_f6 = "SELECT max(CONVERT(INT, fs_code)) as id FROM f_sale  where yr ='" & curnt_year & "'"
            Else
                comand_f6 = "Select max(CONVERT(INT, fs_code)) As id FROM f_sale"
            End If
            Dim cmd_f6 As New SqlCommand(comand_f6, Conn)
            Conn.Open()
            Dim myReader_f6 As SqlDataReader = cmd_f6.ExecuteReader
            myReader_f6.Read()
            ' The maximum comes back NULL when no rows match, so it goes through NZ before the
            ' addition. With a maximum of 41, the code becomes 42.
            f_sale.fs_code.Text = NZ(myReader_f6("id")) + 1
            myReader_f6.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs the search: builds a query on all_emplo_main from the filter controls, loads it into ds
    ''' as "Table1", copies rows into ListView1, sums two totals into g1 and g2, and finally colours
    ''' the kind column.
    ''' </summary>
    Sub fill_all_ohd()
        Try
            ListView1.Items.Clear()

            Conn.Open()
            Dim u_fas_comand As String = String.Empty
            ' The date boxes are parsed under the current culture, then written as MM/dd/yyyy
            ' literals, and both ends are inclusive. Text that will not parse throws and lands in
            ' the catch below.
            Dim a As Date = date_from.Text
            Dim rv1 As String
            rv1 = Format(a, "MM/dd/yyyy")
            Dim ar As Date = date_to.Text
            Dim rv2 As String
            rv2 = Format(ar, "MM/dd/yyyy")
            u_fas_comand = "SELECT * from all_emplo_main "
            u_fas_comand += "where fs_date >='" & rv1 & "' and  fs_date <='" & rv2 & "'"
            ' An empty filter becomes LIKE '%' + '' + '%', which matches any non-null value, so
            ' rows with NULL in that column still drop out. A filled filter needs an exact match.
            If String.IsNullOrEmpty(stor_id0.Text) Then
                u_fas_comand += " and stor_id like '%' + @stor_id + '%'"
            Else
                u_fas_comand += " and stor_id = @stor_id"
            End If
            If String.IsNullOrEmpty(emplo_u_nom0.Text) Then
                u_fas_comand += " and emplo_u_nom like '%' + @emplo_u_nom + '%'"
            Else
                u_fas_comand += " and emplo_u_nom = @emplo_u_nom"
            End If
            If String.IsNullOrEmpty(cost_center_id0.Text) Then
                u_fas_comand += " and cost_center_id like '%' + @cost_center_id + '%'"
            Else
                u_fas_comand += " and cost_center_id = @cost_center_id"
            End If

            ' fs_code, sapap and waset are always substring matches, whether the box is empty or
            ' not.
            u_fas_comand += " and fs_code like '%' + @fs_code + '%'"
            u_fas_comand += " and sapap like '%' + @sapap + '%'"
            u_fas_comand += " and waset like '%' + @waset + '%'"

            ' With u_fasl set, results are limited to curnt_year rows as well as the date range.
            If u_fasl = True Then
                u_fas_comand += " and yr ='" & curnt_year & "'"
            End If
            u_fas_comand += " ORDER BY fs_date DESC "
            cmd = New SqlCommand(u_fas_comand, Conn)
            cmd.Parameters.AddWithValue("@stor_id", stor_id0.Text)
            cmd.Parameters.AddWithValue("@emplo_u_nom", emplo_u_nom0.Text)
            cmd.Parameters.AddWithValue("@cost_center_id", cost_center_id0.Text)
            cmd.Parameters.AddWithValue("@fs_code", fs_code_0.Text)
            cmd.Parameters.AddWithValue("@sapap", sapap0.Text)
            cmd.Parameters.AddWithValue("@waset", waset0.Text)
            da = New SqlDataAdapter(cmd)
            ' Removing the old tables makes Fill create a fresh "Table1", so Tables(0) holds only
            ' this result instead of rows merged into the previous search.
            ds.Tables.Clear()
            da.Fill(ds, "Table1")

            Dim x As Integer = 0
            Dim y As Integer = 0

            ' The totals are reset before the loop, so an empty result shows 0 in both.
            g1.Text = Val(0)
            g2.Text = Val(0)

            For ii = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                x = 0
                Dim row(x) As String
                ' Sixteen slots are made, but only 0–12 are filled. Column 0 is the item text and
                ' column 12 carries id_ky for the selection handler.
                ReDim row(0 To 15)
                row(0) = ds.Tables(0).Rows(ii)("oto").ToString
                ' Rows arrive newest first, so numbering counts down. With 5 rows, the newest
                ' shows 5 and the oldest shows 1.
                row(1) = ds.Tables(0).Rows.Count - ii
                row(2) = ds.Tables(0).Rows(ii)("sx").ToString
                row(3) = ds.Tables(0).Rows(ii)("fs_code").ToString
                ' The date goes through CDate, so it shows as a date in the current culture's
                ' format without the SQL value's own formatting.
                row(4) = CDate(ds.Tables(0).Rows(ii)("fs_date").ToString)
                row(5) = ds.Tables(0).Rows(ii)("fs_date_h").ToString
                row(6) = ds.Tables(0).Rows(ii)("stor_name").ToString
                row(7) = ds.Tables(0).Rows(ii)("s_kind").ToString
                row(8) = ds.Tables(0).Rows(ii)("sapap").ToString
                row(9) = ds.Tables(0).Rows(ii)("cost_center_w_s").ToString
                row(10) = ds.Tables(0).Rows(ii)("fs_tak").ToString
                row(11) = ds.Tables(0).Rows(ii)("fs_total").ToString
                row(12) = ds.Tables(0).Rows(ii)("id_ky").ToString

                ' Val reads the leading number and treats blank or non-numeric text as 0. Amounts
                ' 10, "" and 2.5 add up to 12.5.
                g1.Text = Val(g1.Text) + Val(row(10))
                g2.Text = Val(g2.Text) + Val(row(11))

                Dim lvtem As New ListViewItem(row)
                ListView1.Items.Add(lvtem)

            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

        ' Colouring needs UseItemStyleForSubItems off, or the item's own style would override the
        ' colours set on the sub-item.
        For i As Integer = 0 To ListView1.Items.Count - 1 Step 1
            ListView1.Items(i).UseItemStyleForSubItems = False
            If (ListView1.Items(i).SubItems.Count > 1) Then
                ' Only the three kind labels that the selection handler also dispatches on get a
                ' colour; any other kind keeps the default look.
                If ListView1.Items(i).SubItems(2).Text = "افتتاحي" Then
                    ListView1.Items(i).SubItems(2).BackColor = Color.CornflowerBlue
                    ListView1.Items(i).SubItems(2).ForeColor = Color.White
                ElseIf ListView1.Items(i).SubItems(2).Text = "اضافة" Then
                    ListView1.Items(i).SubItems(2).BackColor = Color.MediumAquamarine
                    ListView1.Items(i).SubItems(2).ForeColor = Color.White
                ElseIf ListView1.Items(i).SubItems(2).Text = "خصم" Then
                    ListView1.Items(i).SubItems(2).BackColor = Color.Pink
                    ListView1.Items(i).SubItems(2).ForeColor = Color.White
                End If

            End If
        Next

    End Sub
    ''' <summary>
    ''' The search requires an employee. The selected-record fields are cleared first, so no stale
    ''' selection survives the new list, and coo then shows the row count.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click

        If String.IsNullOrEmpty(emplo_u_nom0.Text) Then
            msgbox_f0(" يجب اختيار موظف لعرض البيانات ")
            Exit Sub
        End If
        oto00.Text = ""
        fs_code0.Text = ""
        fill_all_ohd()
        coo.Text = ListView1.Items.Count
    End Sub
    ''' <summary>
    ''' Fills List2 with the lines in sub_re_sale whose id_ky equals id_ky0, one row per line with a
    ''' running number from 1.
    ''' </summary>
    Sub fil_sub_re_sale()
        Try
            List2.Items.Clear()

            Conn.Open()

            Dim u_command As String = String.Empty

            u_command = "SELECT * from sub_re_sale where id_ky = @id_ky"

            Dim cmd As New SqlCommand(u_command, Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            Dim x As Integer = 0
            Dim y As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                x = 0
                Dim row(x) As String
                ReDim row(0 To 16)
                row(0) = ds.Tables(0).Rows(i)("oto").ToString
                ' Detail lines are numbered upward from 1 in query order, unlike ListView1's
                ' count-down numbering.
                row(1) = i + 1
                row(2) = ds.Tables(0).Rows(i)("fs_code").ToString
                row(3) = ds.Tables(0).Rows(i)("sf_k_code").ToString
                row(4) = ds.Tables(0).Rows(i)("sf_k_name").ToString
                row(5) = ds.Tables(0).Rows(i)("sf_k_unit_name").ToString
                row(6) = ds.Tables(0).Rows(i)("sf_raseed").ToString
                row(7) = ds.Tables(0).Rows(i)("sf_count").ToString
                row(8) = ds.Tables(0).Rows(i)("sf_sale").ToString
                row(9) = ds.Tables(0).Rows(i)("sf_b_total").ToString
                row(10) = ds.Tables(0).Rows(i)("sf_khasm_p").ToString
                row(11) = ds.Tables(0).Rows(i)("sf_khasm_c").ToString
                row(12) = ds.Tables(0).Rows(i)("sf_tax").ToString
                row(13) = ds.Tables(0).Rows(i)("sf_total").ToString
                row(14) = ds.Tables(0).Rows(i)("sf_cost").ToString
                row(15) = ds.Tables(0).Rows(i)("sf_reph").ToString
                Dim lvtem As New ListViewItem(row)

                List2.Items.Add(lvtem)
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills List2 from sf_ohd for the selected id_ky. Columns 6–10 hold count, cost, total cost,
    ''' sale and sale total, the same layout as fil_sf_sale, so List2 can hold either.
    ''' </summary>
    Sub fil_sf_eft()
        Try
            List2.Items.Clear()

            Conn.Open()

            Dim u_command As String = String.Empty

            u_command = "SELECT * from sf_ohd where id_ky = @id_ky"

            Dim cmd As New SqlCommand(u_command, Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            Dim x As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                x = 0
                Dim row(x) As String
                ReDim row(0 To 16)
                row(0) = ds.Tables(0).Rows(i)("oto").ToString
                row(1) = i + 1
                row(2) = ds.Tables(0).Rows(i)("fs_code").ToString
                row(3) = ds.Tables(0).Rows(i)("sf_k_code").ToString
                row(4) = ds.Tables(0).Rows(i)("sf_k_name").ToString
                row(5) = ds.Tables(0).Rows(i)("sf_k_unit_name").ToString
                row(6) = ds.Tables(0).Rows(i)("sf_count").ToString
                row(7) = ds.Tables(0).Rows(i)("sf_cost").ToString
                row(8) = ds.Tables(0).Rows(i)("sf_total_cost").ToString
                row(9) = ds.Tables(0).Rows(i)("sf_sale").ToString
                row(10) = ds.Tables(0).Rows(i)("sf_b_total").ToString
                Dim lvtem As New ListViewItem(row)

                List2.Items.Add(lvtem)
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same column layout as fil_sf_eft, but it reads the lines in sf_sale.
    ''' </summary>
    Sub fil_sf_sale()
        Try
            List2.Items.Clear()

            Conn.Open()

            Dim u_command As String = String.Empty

            u_command = "SELECT * from sf_sale where id_ky = @id_ky"

            Dim cmd As New SqlCommand(u_command, Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            Dim x As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                x = 0
                Dim row(x) As String
                ReDim row(0 To 16)
                row(0) = ds.Tables(0).Rows(i)("oto").ToString
                row(1) = i + 1
                row(2) = ds.Tables(0).Rows(i)("fs_code").ToString
                row(3) = ds.Tables(0).Rows(i)("sf_k_code").ToString
                row(4) = ds.Tables(0).Rows(i)("sf_k_name").ToString
                row(5) = ds.Tables(0).Rows(i)("sf_k_unit_name").ToString
                row(6) = ds.Tables(0).Rows(i)("sf_count").ToString
                row(7) = ds.Tables(0).Rows(i)("sf_cost").ToString
                row(8) = ds.Tables(0).Rows(i)("sf_total_cost").ToString
                row(9) = ds.Tables(0).Rows(i)("sf_sale").ToString
                row(10) = ds.Tables(0).Rows(i)("sf_b_total").ToString
                Dim lvtem As New ListViewItem(row)

                List2.Items.Add(lvtem)
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills List2 from sub_purch for the selected id_ky in the fil_sf_sale layout. Unit cost and
    ''' sale total are worked out here from sf_total, sf_count and new_sale.
    ''' </summary>
    Sub fil_sf_purh()
        Try
            List2.Items.Clear()

            Conn.Open()

            Dim u_command As String = String.Empty

            u_command = "SELECT * from sub_purch where id_ky = @id_ky"

            Dim cmd As New SqlCommand(u_command, Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            Dim x As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                x = 0
                Dim row(x) As String
                ReDim row(0 To 16)
                row(0) = ds.Tables(0).Rows(i)("oto").ToString
                row(1) = i + 1
                row(2) = ds.Tables(0).Rows(i)("fs_code").ToString
                row(3) = ds.Tables(0).Rows(i)("sf_k_code").ToString
                row(4) = ds.Tables(0).Rows(i)("sf_k_name").ToString
                row(5) = ds.Tables(0).Rows(i)("sf_k_unit_name").ToString
                row(6) = ds.Tables(0).Rows(i)("sf_count").ToString
                ' Unit cost is the line total divided by the count. A total of 150 over a count of
                ' 3 gives 50. Val returns Double, so a zero count gives Infinity or NaN text
                ' rather than an exception.
                row(7) = Val(ds.Tables(0).Rows(i)("sf_total").ToString) / Val(ds.Tables(0).Rows(i)("sf_count").ToString)
                row(8) = ds.Tables(0).Rows(i)("sf_total").ToString
                row(9) = ds.Tables(0).Rows(i)("new_sale").ToString
                ' The sale total is new_sale times the count: 12 × 3 gives 36.
                row(10) = Val(ds.Tables(0).Rows(i)("new_sale").ToString) * Val(ds.Tables(0).Rows(i)("sf_count").ToString)
                Dim lvtem As New ListViewItem(row)

                List2.Items.Add(lvtem)
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills List2 from sub_ard for the selected id_ky, using the same 16-column layout as
    ''' fil_sub_re_sale.
    ''' </summary>
    Sub fil_sub_ard()
        Try
            List2.Items.Clear()

            Conn.Open()

            Dim u_command As String = String.Empty

            u_command = "SELECT * from sub_ard where id_ky = @id_ky"

            Dim cmd As New SqlCommand(u_command, Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da As New SqlDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Table1")
            Dim x As Integer = 0
            Dim y As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                x = 0
                Dim row(x) As String
                ReDim row(0 To 16)
                row(0) = ds.Tables(0).Rows(i)("oto").ToString
                row(1) = i + 1
                row(2) = ds.Tables(0).Rows(i)("fs_code").ToString
                row(3) = ds.Tables(0).Rows(i)("sf_k_code").ToString
                row(4) = ds.Tables(0).Rows(i)("sf_k_name").ToString
                row(5) = ds.Tables(0).Rows(i)("sf_k_unit_name").ToString
                row(6) = ds.Tables(0).Rows(i)("sf_raseed").ToString
                row(7) = ds.Tables(0).Rows(i)("sf_count").ToString
                row(8) = ds.Tables(0).Rows(i)("sf_sale").ToString
                row(9) = ds.Tables(0).Rows(i)("sf_b_total").ToString
                row(10) = ds.Tables(0).Rows(i)("sf_khasm_p").ToString
                row(11) = ds.Tables(0).Rows(i)("sf_khasm_c").ToString
                row(12) = ds.Tables(0).Rows(i)("sf_tax").ToString
                row(13) = ds.Tables(0).Rows(i)("sf_total").ToString
                row(14) = ds.Tables(0).Rows(i)("sf_cost").ToString
                row(15) = ds.Tables(0).Rows(i)("sf_reph").ToString
                Dim lvtem As New ListViewItem(row)

                List2.Items.Add(lvtem)
            Next
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the chosen row's key fields into the hidden boxes and loads its lines into List2. The
    ''' table it reads depends on the kind in column 2.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count > 0 Then
            oto00.Text = ListView1.SelectedItems(0).Text
            sx0.Text = ListView1.SelectedItems(0).SubItems(2).Text
            fs_code0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ' Column 12 is the id_ky that fill_all_ohd put in row(12). Every detail filler and
            ' delete method keys on id_ky0.
            id_ky0.Text = ListView1.SelectedItems(0).SubItems(12).Text
            ' Each of the three kinds maps to one detail table. For any other kind List2 is left
            ' as it was.
            Select Case sx0.Text
                Case "افتتاحي"
                    fil_sf_eft()

                Case "اضافة"
                    fil_sf_sale()

                Case "خصم"
                    fil_sf_purh()

            End Select

        End If
    End Sub
    ''' <summary>
    ''' Deletes every sf_sale line with the selected id_ky. It has no Try, so a failed command
    ''' throws to the caller with Conn still open.
    ''' </summary>
    Sub dell_sf_sale()
        Dim cmd As SqlCommand = New SqlCommand
        Dim cmd2 As SqlCommand = New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM sf_sale WHERE id_ky = @id_ky"
        cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
        Conn.Open()
        cmd.ExecuteNonQuery()
        Conn.Close()

    End Sub
    ''' <summary>
    ''' Deletes the sub_re_sale lines with the selected id_ky, with the same open, execute and close
    ''' pattern as dell_sf_sale.
    ''' </summary>
    Sub dell_sub_re_sale()
        Dim cmd As SqlCommand = New SqlCommand
        Dim cmd2 As SqlCommand = New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM sub_re_sale WHERE id_ky = @id_ky"
        cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
        Conn.Open()
        cmd.ExecuteNonQuery()
        Conn.Close()

    End Sub
    ''' <summary>
    ''' Deletes the sub_ard lines with the selected id_ky.
    ''' </summary>
    Sub dell_sub_ard()
        Dim cmd As SqlCommand = New SqlCommand
        Dim cmd2 As SqlCommand = New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM sub_ard WHERE id_ky = @id_ky"
        cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
        Conn.Open()
        cmd.ExecuteNonQuery()
        Conn.Close()

    End Sub
    ''' <summary>
    ''' Deletes the sub_purch lines for the selected id_ky. If any row was removed, it also clears
    ''' the link fields on the sf_sale rows that pointed at that key.
    ''' </summary>
    Sub dell_sub_purch()
        Dim cmd As SqlCommand = New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM sub_purch WHERE id_ky = @id_ky"
        cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
        Conn.Open()
        ' ExecuteNonQuery returns the affected row count, and VB reads nonzero as True. Deleting 0
        ' rows skips the sf_sale reset.
        If cmd.ExecuteNonQuery() Then
            Dim cmd2 As SqlCommand = New SqlCommand
            cmd2.Connection = Conn
            cmd2.CommandType = CommandType.Text
            ' sf_sale rows whose tas_id_ky equals the deleted key get empty link ids, tas_ok
            ' 'False' and tas_des 'no'.
            cmd2.CommandText = "UPDATE sf_sale SET tas_id='',tas_id_ky='',tas_ok='False',tas_des='no' WHERE tas_id_ky= @id_ky"
            cmd2.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            ' The connection is closed and reopened between the two commands.
            Conn.Close()
            Conn.Open()
            cmd2.ExecuteNonQuery()
            Conn.Close()
        End If
        Conn.Close()
    End Sub

    ''' <summary>
    ''' Copies the picker's date into date_from as dd/MM/yyyy, then refreshes the Hijri boxes.
    ''' </summary>
    Private Sub DTP1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DTP1.ValueChanged
        date_from.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        to_hj()

    End Sub
    Private Sub DTP2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        to_hj()
    End Sub
    ''' <summary>
    ''' Converts the two Hijri boxes back into the Gregorian boxes through DateConvert, formatting
    ''' the result as dd/MM/yyyy.
    ''' </summary>
    Sub to_mi()
        ' With On Error Resume Next, a failed conversion skips only that statement, and the
        ' Gregorian box keeps its previous text.
        On Error Resume Next
        ' When the Hijri text is not a date, it is first stepped back one day and then converted.
        ' When it is a date, it is converted directly.
        If Not IsDate(date_from_h.Text) Then
            date_from_h.Text = DateAdd(DateInterval.Day, -1, CDate(date_from_h.Text))
            date_from.Text = Format(CDate(DateConvert(date_from_h.Text)), "dd/MM/yyyy")
        ElseIf IsDate(date_from_h.Text) Then
            date_from.Text = Format(CDate(DateConvert(date_from_h.Text)), "dd/MM/yyyy")
        End If
        If Not IsDate(date_to_h.Text) Then
            date_to_h.Text = DateAdd(DateInterval.Day, -1, CDate(date_to_h.Text))
            date_to.Text = Format(CDate(DateConvert(date_to_h.Text)), "dd/MM/yyyy")
        ElseIf IsDate(date_to_h.Text) Then
            date_to.Text = Format(CDate(DateConvert(date_to_h.Text)), "dd/MM/yyyy")
        End If
    End Sub
    ''' <summary>
    ''' Fills date_from_h and date_to_h from the Gregorian boxes through DateConvert. Every Leave,
    ''' picker and range handler calls it after changing a Gregorian date.
    ''' </summary>
    Sub to_hj()
        On Error Resume Next
        ' When the converted day cannot be parsed as a date, as with a 30/02 result, the day
        ' before is converted instead. Errors are skipped under On Error Resume Next.
        If Not IsDate(DateConvert(date_from.Text)) Then

            date_from_h.Text = Format(CDate(DateConvert(CStr(DateAdd(DateInterval.Day, -1, CDate(date_from.Text))))), "dd/MM/yyyy")

        ElseIf IsDate(DateConvert(date_from.Text)) Then
            date_from_h.Text = Format(CDate(DateConvert(date_from.Text)), "dd/MM/yyyy")
        End If
        If Not IsDate(DateConvert(date_to.Text)) Then
            date_to_h.Text = Format(CDate(DateConvert(CStr(DateAdd(DateInterval.Day, -1, CDate(date_to.Text))))), "dd/MM/yyyy")
        ElseIf IsDate(DateConvert(date_to.Text)) Then
            date_to_h.Text = Format(CDate(DateConvert(date_to.Text)), "dd/MM/yyyy")
        End If
    End Sub
    ''' <summary>
    ''' Sets both Gregorian boxes from a named range, refreshes the Hijri boxes, then, if u_fasl is
    ''' on, clamps the dates to the current year.
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reng.SelectedIndexChanged
        Try

            Select Case reng.Text
                Case "من تاريخ"
                    reng.Focus()
                Case "اليوم"
                    ' Assigning a Date to a text box writes it in the current culture's short date
                    ' format, and the Leave handlers read it back with IsDate.
                    date_from.Text = System.DateTime.Today
                    date_to.Text = System.DateTime.Today
                Case "الأمس"
                    date_from.Text = DateAdd(DateInterval.Day, -1, System.DateTime.Today)
                    date_to.Text = DateAdd(DateInterval.Day, -1, System.DateTime.Today)
                ' The week runs Saturday to Friday. On Wednesday (DayOfWeek 3), TodayDiv = (4 Mod
                ' 7) − 1 = 3, so FirstDayOfWeek is Sunday and date_from becomes the Saturday
                ' before it. On Saturday (6), TodayDiv = (7 Mod 7) − 1 = −1, so FirstDayOfWeek is
                ' tomorrow and date_from is today.
                Case "الأسبوع الحالي"
                    '******انشاء متغير من نوع تاريخ لحساب بداية أسبوع محدد
                    Dim TodayDiv As Integer = (CInt(Date.Today.DayOfWeek) + 1) Mod 7 - 1
                    Dim FirstDayOfWeek As Date = Date.Today.AddDays(-1 * TodayDiv)
                    '******انشاء متغير من نوع تاريخ لحساب نهاية أسبوع محدد
                    Dim LastDayOfWeek As Date = Date.Today.AddDays(7 - TodayDiv).AddSeconds(-1)
                    ' LastDayOfWeek is the next Saturday at 23:59:59, and moving back a day gives
                    ' Friday. Only the date part survives the dd/MM/yyyy format.
                    date_from.Text = Format(CDate(DateAdd(DateInterval.Day, -1, FirstDayOfWeek)), "dd/MM/yyyy")
                    date_to.Text = Format(CDate(DateAdd(DateInterval.Day, -1, LastDayOfWeek)), "dd/MM/yyyy")

                ' The first and last days are built as day-first strings ("01/MM/yyyy" and
                ' "DaysInMonth/MM/yyyy") and parsed by CDate. For February of a leap year this
                ' gives 01/02 and 29/02. It relies on the current culture reading the day first.
                Case "الشهر الحالي"
                    '******انشاء متغير يعطي اول الشهر
                    date_from.Text = CDate("01/" + Month(Date.Today).ToString.PadLeft(2, "0") + "/" & Year(Date.Today))
                    '******انشاء متغير يعطي اخر الشهر
                    date_to.Text = CDate(DateTime.DaysInMonth(DateTime.Now.Year, DateTime.Now.Month) & "/" & Month(Date.Today).ToString.PadLeft(2, "0") & "/" & Year(Date.Today))
                ' The year ends are built as 01/01 and 31/12 strings, so they also rely on
                ' day-first parsing.
                Case "العام الحالي"
                    '******انشاء متغير يعطي اول العام
                    date_from.Text = CDate("01/01/" & Year(Date.Today))
                    '******انشاء متغير يعطي اخر العام
                    date_to.Text = CDate("31/12/" & Year(Date.Today))
                Case "العام السابق"
                    '******انشاء متغير يعطي اول العام
                    date_from.Text = CDate("01/01/" + CStr(Year(Date.Today) - 1))
                    '******انشاء متغير يعطي اخر العام
                    date_to.Text = CDate("31/12/" + CStr(Year(Date.Today) - 1))
                ' The start is the mindate value that DLookup2 reads from prop, and the end is 31
                ' December of the current calendar year.
                Case "من البداية"
                    date_from.Text = CDate(DLookup2("mindate", "prop").ToString)
                    '******انشاء متغير يعطي اخر العام
                    date_to.Text = CDate("31/12/" & Year(Date.Today))
            End Select
            ' Hijri boxes are updated once after any case. If a case throws, to_hj is skipped and
            ' the error message is shown instead.
            to_hj()
        Catch ex As Exception
            msgbox_f0("قم بإغلاق البرنامج وفتحه من جديد لتطبيق الإعدادات الجديده")
            Conn.Close()
        End Try


        ' Runs outside the Try, so it still checks after a failure. Each end outside curnt_year is
        ' reset to 1 January or 31 December of today's year, and the warning is shown once if
        ' either end was outside.
        If u_fasl = True Then
            If Not (Year(date_from.Text) = curnt_year) Or Not (Year(date_to.Text) = curnt_year) Then
                msgbox_f0("لقد قمت بإختيار فصل السنوات في إعدادات البرنامج لذلك يجب اختيار تاريخ داخل السنة الحالية")
            End If
            If Not (Year(date_from.Text) = curnt_year) Then
                date_from.Text = CDate("01/01/" & Year(Date.Today))
            End If
            If Not (Year(date_to.Text) = curnt_year) Then
                date_to.Text = CDate("31/12/" & Year(Date.Today))
            End If
        End If

    End Sub
    ''' <summary>
    ''' Invalid text keeps focus in the box and the Hijri boxes are not updated. Only valid text
    ''' goes on to to_hj.
    ''' </summary>
    Private Sub date_from_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_from.Leave
        If Not IsDate(date_from.Text) Then
            MsgBox("تاريخ غير صالح")
            date_from.Focus()
            Exit Sub
        End If
        to_hj()
    End Sub
    Private Sub date_to_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_to.Leave
        If Not IsDate(date_to.Text) Then
            MsgBox("تاريخ غير صالح")
            date_to.Focus()
            Exit Sub
        End If
        to_hj()
    End Sub
    ''' <summary>
    ''' Opens the employee picker modally. On OK, columns 1 and 2 of its selected row become the
    ''' employee code and name used by the search and reports.
    ''' </summary>
    Private Sub btn_k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_k.Click
        Dim emplo_in_f As New emplo_in
        emplo_in_f.s1.Text = ""
        emplo_in_f.s1.Focus()
        emplo_in_f.fill_all_acounts()
        emplo_in_f.s1.Focus()
        If emplo_in_f.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' This assumes the picker returns OK only with a row selected; with none selected,
            ' SelectedItems(0) throws.
            emplo_u_nom0.Text = emplo_in_f.ListView1.SelectedItems(0).SubItems(1).Text
            emplo_emplo_name0.Text = emplo_in_f.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub
    ''' <summary>
    ''' Clearing both store boxes makes the next search fall back to the LIKE match on stor_id.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        stor_name0.Text = ""
        stor_id0.Text = ""
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        emplo_u_nom0.Text = ""
        emplo_emplo_name0.Text = ""
    End Sub

    ''' <summary>
    ''' Prints the ds result from the last search, so Button9 should have run first.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        print_report()
    End Sub
    ''' <summary>
    ''' Fills a report_01_oh with header fields and binds its detail cells to the shared ds
    ''' "Table1", then shows a preview.
    ''' </summary>
    Sub print_report()
        ' Any failure, such as a missing report field, is skipped and the preview still opens with
        ' whatever was set.
        On Error Resume Next
        Dim st As New report_01_oh

        If System.IO.File.Exists(logopath) = True Then
            st.Pic.Image = ImageCopy(logopath)
        End If
        st.copmpany.Text = copmpany_a_t
        st.et1.Text = eta_t
        st.user.Text = My.Settings.user_in
        st.kind_f.Text = "العهد"

        ' The report's data source is reset before it is bound again to the shared adapter and
        ' DataSet.
        st.DataAdapter = Nothing
        st.DataMember = Nothing
        st.DataSource = Nothing

        st.DataAdapter = da
        st.DataMember = "Table1"
        st.DataSource = ds
        st.kk.Text = "العهد"
        ' Each XRBinding links a report cell's Text to a Table1 column of ds. fs_date is formatted
        ' as dd/MM/yyyy whatever the culture.
        Dim db As XRBinding = New XRBinding("Text", ds, "Table1.fs_code")
        st.fs_code.DataBindings.Add(db)
        Dim db1 As XRBinding = New XRBinding("Text", ds, "Table1.fs_date", "{0:dd'/'MM'/'yyyy}")
        st.fs_date.DataBindings.Add(db1)
        Dim db2 As XRBinding = New XRBinding("Text", ds, "Table1.fs_date_h")
        st.fs_date_h.DataBindings.Add(db2)
        Dim db3 As XRBinding = New XRBinding("Text", ds, "Table1.stor_name")
        st.stor_name.DataBindings.Add(db3)
        Dim db4 As XRBinding = New XRBinding("Text", ds, "Table1.s_kind")
        st.s_kind.DataBindings.Add(db4)
        Dim db5 As XRBinding = New XRBinding("Text", ds, "Table1.sapap")
        st.sapap.DataBindings.Add(db5)
        Dim db6 As XRBinding = New XRBinding("Text", ds, "Table1.emplo_emplo_name")
        st.emplo_emplo_name.DataBindings.Add(db6)
        Dim db7 As XRBinding = New XRBinding("Text", ds, "Table1.cost_center_w_s")
        st.cost_center_w_s.DataBindings.Add(db7)
        Dim db8 As XRBinding = New XRBinding("Text", ds, "Table1.waset")
        st.waset.DataBindings.Add(db8)
        ' This report uses the invoice printer. The StartPrint hook below sets the number of
        ' copies.
        st.PrinterName = u_invoice_printer
        AddHandler st.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
        st.ShowPreview()

    End Sub
    ''' <summary>
    ''' Runs as printing starts and sets the copy count from c_print; CShort throws if c_print does
    ''' not fit in a Short.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = CShort(c_print)
    End Sub
    ''' <summary>
    ''' Needs the u_oh_rep right for restricted users, and a search with at least one result, since
    ''' print_rep uses the same filters.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If u_level = "مستخدم" And u_oh_rep = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If ListView1.Items.Count > 0 Then
            print_rep()
        Else
            msgbox_f0("يجب عرض الحركات أولا قبل الطباعة")
        End If
    End Sub
    ''' <summary>
    ''' Queries all_emplo_hesab with the same filters as fill_all_ohd, copies the filter values into
    ''' the report header, binds the lines and shows a preview on the other printer.
    ''' </summary>
    Sub print_rep()
        Dim report_emplo_oh As New emplo_move
        If System.IO.File.Exists(logopath) = True Then
            report_emplo_oh.Pic.Image = ImageCopy(logopath)
        End If

        report_emplo_oh.copmpany.Text = copmpany_a_t
        report_emplo_oh.et1.Text = eta_t
        report_emplo_oh.user.Text = My.Settings.user_in

        report_emplo_oh.emplo_u_nom0.Text = emplo_u_nom0.Text
        report_emplo_oh.emplo_emplo_name0.Text = emplo_emplo_name0.Text
        report_emplo_oh.stor_name0.Text = stor_name0.Text
        report_emplo_oh.date_from.Text = date_from.Text
        report_emplo_oh.date_to.Text = date_to.Text

        report_emplo_oh.DataAdapter = Nothing
        report_emplo_oh.DataMember = Nothing
        report_emplo_oh.DataSource = Nothing

        Try
            Dim comand_f As String = String.Empty

            ' Same date handling as fill_all_ohd: parsed under the current culture and written as
            ' MM/dd/yyyy, with both ends inclusive.
            Dim a As Date = date_from.Text
            Dim rv1 As String
            rv1 = Format(a, "MM/dd/yyyy")
            Dim ar As Date = date_to.Text
            Dim rv2 As String
            rv2 = Format(ar, "MM/dd/yyyy")
            comand_f = "SELECT * from all_emplo_hesab "
            comand_f += "where fs_date >='" & rv1 & "' and  fs_date <='" & rv2 & "'"

            If String.IsNullOrEmpty(stor_id0.Text) Then
                comand_f += " and stor_id like '%' + @stor_id + '%'"
            Else
                comand_f += " and stor_id = @stor_id"
            End If
            If String.IsNullOrEmpty(emplo_u_nom0.Text) Then
                comand_f += " and emplo_u_nom like '%' + @emplo_u_nom + '%'"
            Else
                comand_f += " and emplo_u_nom = @emplo_u_nom"
            End If
            If String.IsNullOrEmpty(cost_center_id0.Text) Then
                comand_f += " and cost_center_id like '%' + @cost_center_id + '%'"
            Else
                comand_f += " and cost_center_id = @cost_center_id"
            End If

            comand_f += " and fs_code like '%' + @fs_code + '%'"
            comand_f += " and sapap like '%' + @sapap + '%'"
            comand_f += " and waset like '%' + @waset + '%'"

            If u_fasl = True Then
                comand_f += " and yr ='" & curnt_year & "'"
            End If
            comand_f += " ORDER BY fs_date DESC "
            Dim cmd_f As SqlCommand = New SqlCommand(comand_f, Conn)
            cmd_f.Parameters.AddWithValue("@stor_id", stor_id0.Text)
            cmd_f.Parameters.AddWithValue("@emplo_u_nom", emplo_u_nom0.Text)
            cmd_f.Parameters.AddWithValue("@cost_center_id", cost_center_id0.Text)
            cmd_f.Parameters.AddWithValue("@fs_code", fs_code_0.Text)
            cmd_f.Parameters.AddWithValue("@sapap", sapap0.Text)
            cmd_f.Parameters.AddWithValue("@waset", waset0.Text)
            Dim da_f As SqlDataAdapter = New SqlDataAdapter(cmd_f)
            Dim ds_f As DataSet = New DataSet
            ' The DataSet is new, so this Clear has nothing to remove. Fill then opens and closes
            ' Conn itself because the connection is closed.
            ds_f.Tables.Clear()
            da_f.Fill(ds_f, "Table1")

            report_emplo_oh.DataAdapter = da_f
            ' The table was filled as "Table1" but is named here in lower case. DataSet looks up
            ' table names case-insensitively when only one table matches, so the binding still
            ' finds it.
            report_emplo_oh.DataMember = "table1"
            report_emplo_oh.DataSource = ds_f

            Dim db4 As XRBinding = New XRBinding("Text", ds_f, "table1.s_kind")
            report_emplo_oh.s_kind.DataBindings.Add(db4)

            Dim db5 As XRBinding = New XRBinding("Text", ds_f, "table1.sapap")
            report_emplo_oh.sapap.DataBindings.Add(db5)

            Dim db9 As XRBinding = New XRBinding("Text", ds_f, "table1.fs_date", "{0:dd'/'MM'/'yyyy}")
            report_emplo_oh.h_date.DataBindings.Add(db9)

            ' The Hijri date column gets the same dd/MM/yyyy format string. That format only
            ' applies if the column holds date values rather than text.
            Dim db10 As XRBinding = New XRBinding("Text", ds_f, "table1.fs_date_h", "{0:dd'/'MM'/'yyyy}")
            report_emplo_oh.h_date_h.DataBindings.Add(db10)

            Dim db11 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_k_code")
            report_emplo_oh.sf_k_code.DataBindings.Add(db11)

            Dim db12 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_k_name")
            report_emplo_oh.sf_k_name.DataBindings.Add(db12)

            Dim db13 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_k_unit_name")
            report_emplo_oh.sf_k_unit_name.DataBindings.Add(db13)

            Dim db14 As XRBinding = New XRBinding("Text", ds_f, "table1.edafa")
            report_emplo_oh.edafa.DataBindings.Add(db14)

            Dim db15 As XRBinding = New XRBinding("Text", ds_f, "table1.khasm")
            report_emplo_oh.khasm.DataBindings.Add(db15)

            Dim db16 As XRBinding = New XRBinding("Text", ds_f, "table1.new_sale")
            report_emplo_oh.new_sale.DataBindings.Add(db16)

            ' The ##.00 format always shows two decimals, and an integer part of zero is dropped:
            ' 5 shows as 5.00 and 0.5 as .50.
            Dim db17 As XRBinding = New XRBinding("Text", ds_f, "table1.takder", "{0:##.00}")
            report_emplo_oh.takder.DataBindings.Add(db17)


            report_emplo_oh.PrinterName = u_else_printer
            AddHandler report_emplo_oh.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
            report_emplo_oh.ShowPreview()
            Exit Sub

        Catch ex As Exception
            MsgBox(ex.Message)
            Conn.Close()
        End Try
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick


        Exit Sub

    End Sub

    ''' <summary>
    ''' Opens the help address with the system's default handler through Process.Start.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim myurl As String = "https://help.example/videos/employee-custody"
        System.Diagnostics.Process.Start(myurl)
    End Sub

    ''' <summary>
    ''' Opens the cost center picker modally. On OK it stores the center id, plus a display text
    ''' whose column depends on u_UseFullPath.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button13.Click
        Dim cost_center_f As New cost_center
        cost_center_f.s1.Text = ""
        cost_center_f.s1.Focus()
        cost_center_f.fill_all_acounts()
        cost_center_f.s1.Focus()
        If cost_center_f.ShowDialog = Windows.Forms.DialogResult.OK Then
            cost_center_id0.Text = cost_center_f.ListView1.SelectedItems(0).SubItems(1).Text
            ' u_UseFullPath is compared as the string "True". Column 3 is used when it matches,
            ' column 2 otherwise.
            If u_UseFullPath = "True" Then
                cost_center_w_s0.Text = cost_center_f.ListView1.SelectedItems(0).SubItems(3).Text
            Else
                cost_center_w_s0.Text = cost_center_f.ListView1.SelectedItems(0).SubItems(2).Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the store id for the chosen name. Single quotes are doubled so a name such as
    ''' O'Neil stays inside the SQL literal.
    ''' </summary>
    Private Sub stor_name0_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles stor_name0.SelectionChangeCommitted
        stor_id0.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & stor_name0.Text.Replace("'", "''") & "'"))
    End Sub

    ''' <summary>
    ''' Clearing the cost center boxes makes the next search match on LIKE instead.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        cost_center_id0.Text = ""
        cost_center_w_s0.Text = ""
    End Sub

    ''' <summary>
    ''' Hijri Leave mirrors the Gregorian one: invalid text keeps focus, and valid text is converted
    ''' back by to_mi.
    ''' </summary>
    Private Sub date_from_h_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_from_h.Leave
        If Not IsDate(date_from_h.Text) Then
            MsgBox("تاريخ غير صالح")
            date_from_h.Focus()
            Exit Sub
        End If
        to_mi()
    End Sub
    Private Sub date_to_h_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_to_h.Leave
        If Not IsDate(date_to_h.Text) Then
            MsgBox("تاريخ غير صالح")
            date_to_h.Focus()
            Exit Sub
        End If
        to_mi()
    End Sub

    ''' <summary>
    ''' Sets a range in Hijri terms. The day-based cases still set the Gregorian boxes and call
    ''' to_hj, while the month and year cases set the Hijri boxes and call to_mi.
    ''' </summary>
    Private Sub reng2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles reng2.SelectionChangeCommitted
        Try
            ' Today, or the day before it where today's Hijri day is no Gregorian day (30/02), so CDate can read it.
            Dim hd As Date = System.DateTime.Today
            ' Steps back one day at a time until DateConvert gives text that parses, so cd below
            ' is always a valid Hijri date.
            Do While Not IsDate(DateConvert(CStr(hd)))
                hd = hd.AddDays(-1)
            Loop

            ' Errors in any case are dropped, leaving the boxes part-way updated.
            Select Case reng2.Text
                Case "من تاريخ"
                    reng.Focus()

                Case "اليوم"
                    date_from.Text = System.DateTime.Today
                    date_to.Text = System.DateTime.Today
                    to_hj()

                Case "الأمس"
                    date_from.Text = DateAdd(DateInterval.Day, -1, System.DateTime.Today)
                    date_to.Text = DateAdd(DateInterval.Day, -1, System.DateTime.Today)
                    to_hj()

                ' Same Saturday-to-Friday week as in reng_SelectedIndexChanged.
                Case "الأسبوع الحالي"
                    '******انشاء متغير من نوع تاريخ لحساب بداية أسبوع محدد
                    Dim TodayDiv As Integer = (CInt(Date.Today.DayOfWeek) + 1) Mod 7 - 1
                    Dim FirstDayOfWeek As Date = Date.Today.AddDays(-1 * TodayDiv)
                    '******انشاء متغير من نوع تاريخ لحساب نهاية أسبوع محدد
                    Dim LastDayOfWeek As Date = Date.Today.AddDays(7 - TodayDiv).AddSeconds(-1)
                    date_from.Text = Format(CDate(DateAdd(DateInterval.Day, -1, FirstDayOfWeek)), "dd/MM/yyyy")
                    date_to.Text = Format(CDate(DateAdd(DateInterval.Day, -1, LastDayOfWeek)), "dd/MM/yyyy")
                    to_hj()

                Case "الشهر الحالي"
                    '******انشاء متغير يعطي اول الشهر
                    Dim cd As Date = CDate(DateConvert(CStr(hd)))
                    ' The Hijri month and year are read back through Month and Year as if cd were
                    ' a Gregorian date. For Hijri 15/09/1445, the range is 01/09/1445 to
                    ' 01/10/1445.
                    date_from_h.Text = CDate("01/" + Month(cd).ToString.PadLeft(2, "0") + "/" & Year(cd))
                    '******انشاء متغير يعطي اخر الشهر
                    date_to_h.Text = DateAdd(DateInterval.Month, 1, DateSerial(Year(cd), Month(cd), 1))
                    ' to_mi turns both Hijri ends into Gregorian dates, which the search then
                    ' uses.
                    to_mi()
                ' The current Hijri year runs from 01/01/Y to 01/01/Y+1, so the first day of the
                ' next year is included.
                Case "العام الحالي"
                    '******انشاء متغير يعطي اول العام
                    Dim cd As Date = CDate(DateConvert(CStr(hd)))
                    date_from_h.Text = CDate("01/01/" & Year(cd))
                    '******انشاء متغير يعطي اخر العام
                    date_to_h.Text = CDate("01/01/" + CStr(Year(cd) + 1))
                    to_mi()
                Case "العام السابق"
                    '******انشاء متغير يعطي اول العام
                    Dim cd As Date = CDate(DateConvert(CStr(hd)))
                    ' The previous Hijri year runs from 01/01/(Y−1) to 30/12/(Y−1).
                    date_from_h.Text = CDate("01/01/" + CStr(Year(cd) - 1))
                    '******انشاء متغير يعطي اخر العام
                    date_to_h.Text = CDate("30/12/" + CStr(Year(cd) - 1))
                    to_mi()
                Case "من البداية"
                    Dim cd As Date = CDate(DateConvert(CStr(hd)))
                    ' The start is the mindate from prop converted to Hijri, and the end is 30/12
                    ' of the current Hijri year.
                    date_from_h.Text = DateConvert(CDate(DLookup2("mindate", "prop").ToString))
                    '******انشاء متغير يعطي اخر العام
                    date_to_h.Text = CDate("30/12/" & Year(cd))
                    to_mi()
            End Select
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The net report needs the u_oh_rep right for restricted users and a chosen employee, but no
    ''' earlier search.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click

        If u_level = "مستخدم" And u_oh_rep = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        If String.IsNullOrEmpty(emplo_u_nom0.Text) Then
            msgbox_f0("يجب اختيار موظف لعرض التقرير ")
            Exit Sub
        End If
        print_rep_safi()

    End Sub
    ''' <summary>
    ''' Queries all_emplo_safi for one employee, optionally one store, ordered by sf_k_code. It
    ''' ignores the date and text filters, binds the lines and sum cells, and previews on the other
    ''' printer.
    ''' </summary>
    Sub print_rep_safi()
        Dim report_emplo_safi_oh As New emplo_safi
        If System.IO.File.Exists(logopath) = True Then
            report_emplo_safi_oh.Pic.Image = ImageCopy(logopath)
        End If

        report_emplo_safi_oh.copmpany.Text = copmpany_a_t
        report_emplo_safi_oh.et1.Text = eta_t
        report_emplo_safi_oh.user.Text = My.Settings.user_in

        report_emplo_safi_oh.emplo_u_nom0.Text = emplo_u_nom0.Text
        report_emplo_safi_oh.emplo_emplo_name0.Text = emplo_emplo_name0.Text
        report_emplo_safi_oh.stor_name0.Text = stor_name0.Text

        report_emplo_safi_oh.DataAdapter = Nothing
        report_emplo_safi_oh.DataMember = Nothing
        report_emplo_safi_oh.DataSource = Nothing

        Dim comand_f As String = String.Empty
        ' This query has no date filter, so the report covers all of the employee's records.
        comand_f = "SELECT * from all_emplo_safi where "
        If String.IsNullOrEmpty(stor_id0.Text) Then
            comand_f += " stor_id like '%' + @stor_id + '%'"
        Else
            comand_f += " stor_id = @stor_id"
        End If
        ' The employee filter is always an exact match, which is why Button17 refuses an empty
        ' employee.
        comand_f += " and emplo_u_nom = @emplo_u_nom"
        comand_f += " ORDER BY sf_k_code  "
        Dim cmd_f As SqlCommand = New SqlCommand(comand_f, Conn)
        cmd_f.Parameters.AddWithValue("@stor_id", stor_id0.Text)
        cmd_f.Parameters.AddWithValue("@emplo_u_nom", emplo_u_nom0.Text)
        Dim da_f As SqlDataAdapter = New SqlDataAdapter(cmd_f)
        Dim ds_f As DataSet = New DataSet
        ds_f.Tables.Clear()
        ' With no Try here, a query failure goes back to Button17_Click uncaught.
        da_f.Fill(ds_f, "Table1")

        report_emplo_safi_oh.DataAdapter = da_f
        report_emplo_safi_oh.DataMember = "table1"
        report_emplo_safi_oh.DataSource = ds_f

        Dim db11 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_k_code")
        report_emplo_safi_oh.sf_k_code.DataBindings.Add(db11)

        Dim db12 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_k_name")
        report_emplo_safi_oh.sf_k_name.DataBindings.Add(db12)

        Dim db13 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_k_unit_name")
        report_emplo_safi_oh.sf_k_unit_name.DataBindings.Add(db13)

        Dim db8 As XRBinding = New XRBinding("Text", ds_f, "table1.hesab")
        report_emplo_safi_oh.hesab.DataBindings.Add(db8)

        Dim db9 As XRBinding = New XRBinding("Text", ds_f, "table1.sf_total")
        report_emplo_safi_oh.sf_total.DataBindings.Add(db9)

        Dim db10 As XRBinding = New XRBinding("Text", ds_f, "table1.takder")
        report_emplo_safi_oh.takder.DataBindings.Add(db10)

        ' The three _sum cells are bound to the same hesab, sf_total and takder columns as the
        ' detail cells.
        Dim db11sum As XRBinding = New XRBinding("Text", ds_f, "table1.hesab")
        report_emplo_safi_oh.hesab_sum.DataBindings.Add(db11sum)

        Dim db12Sum As XRBinding = New XRBinding("Text", ds_f, "table1.sf_total")
        report_emplo_safi_oh.sf_total_sum.DataBindings.Add(db12Sum)

        Dim db13sum As XRBinding = New XRBinding("Text", ds_f, "table1.takder")
        report_emplo_safi_oh.takder_sum.DataBindings.Add(db13sum)

        report_emplo_safi_oh.PrinterName = u_else_printer
        AddHandler report_emplo_safi_oh.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
        report_emplo_safi_oh.ShowPreview()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Opens a return voucher in the default f_purch instance, prefilled for the chosen employee
    ''' with today's date and the default store.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click
        If u_level = "مستخدم" And u_s10 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If

        ' If an f_purch is already open, it is only focused, so an open voucher is never
        ' overwritten.
        If (Application.OpenForms().OfType(Of f_purch).Any) Then
            msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
            f_purch.Focus()
        Else

            If String.IsNullOrEmpty(emplo_u_nom0.Text) Then
                msgbox_f0("يجب اختيار موظف  ")
                Exit Sub
            End If
            f_purch.s_date.Text = System.DateTime.Today
            ' The Hijri date comes from DateConvert of today, matching what to_hj writes.
            f_purch.s_date_h.Text = DateConvert(CStr(System.DateTime.Today))
            f_purch.s_time.EditValue = System.DateTime.Now
            f_purch.hala.Text = "new"
            f_purch.hala2.Text = "جديد"
            f_purch.mandop.Text = ""
            f_purch.stor_name.Text = My.Settings.default_stor

            f_purch.stor_id.Text = My.Settings.stor_id
            f_purch.emplo_u_nom.Text = emplo_u_nom0.Text
            f_purch.emplo_emplo_name.Text = emplo_emplo_name0.Text

            ' The voucher is shown inside the main MDI window.
            f_purch.MdiParent = g_mainform
            f_purch.Show()
            ' The kind is set after Show, so any code that runs while the form loads cannot
            ' overwrite it, and the code is numbered by the voucher's own maxid_sales.
            f_purch.s_kind.Text = "إرجاع عهده"
            f_purch.maxid_sales()
            f_purch.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Opens an issue voucher for the chosen employee, prefilled with today's date and the default
    ''' store. Unlike Button16, it does not check for an already open copy, so an open one is
    ''' refilled.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        If u_level = "مستخدم" And u_s02 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        End If
        If String.IsNullOrEmpty(emplo_u_nom0.Text) Then
            msgbox_f0("يجب اختيار موظف لعرض التقرير ")
            Exit Sub
        End If
        ' The issue voucher is the default f_sale, the one the item picker (kind_in) writes into.
        Dim f_sales As f_sale = f_sale

        f_sales.s_date.Text = System.DateTime.Today
        f_sales.s_date_h.Text = DateConvert(CStr(System.DateTime.Today))
        f_sales.s_time.EditValue = System.DateTime.Now
        f_sales.hala.Text = "new"
        f_sales.hala2.Text = "جديد"
        f_sales.stor_name.Text = My.Settings.default_stor
        f_sales.stor_id.Text = My.Settings.stor_id
        f_sales.emplo_u_nom.Text = emplo_u_nom0.Text
        f_sales.emplo_emplo_name.Text = emplo_emplo_name0.Text
        f_sales.MdiParent = g_mainform
        f_sales.Show()
        ' The kind is set after Show, for the same reason as in Button16_Click.
        f_sales.s_kind.Text = "عهده"

        ' Same numbering as maxid_f_sale, written to the voucher opened above.
        Try
            ' With u_separeat set, only rows of curnt_year are counted; otherwise the whole f_sale
            ' table is.
            Dim comand_f6 As String
            If u_separeat = True Then
                comand_f6 = "SELECT max(CONVERT(INT, fs_code)) as id FROM f_sale  where yr ='" & curnt_year & "'"
            Else
                comand_f6 = "Select max(CONVERT(INT, fs_code)) As id FROM f_sale"
            End If
            Dim cmd_f6 As New SqlCommand(comand_f6, Conn)
            Conn.Open()
            Dim myReader_f6 As SqlDataReader = cmd_f6.ExecuteReader
            myReader_f6.Read()
            ' A maximum of 41 gives 42. Errors leave the code empty and are dropped.
            f_sales.fs_code.Text = NZ(myReader_f6("id")) + 1
            myReader_f6.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ' Focus returns to the voucher so the user can start entering lines.
        f_sales.Focus()
    End Sub


End Class
