Partial Public Class all_f_sale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the picked voucher read-only, in the form that matches the kind chosen in g_kind0; any
    ''' other kind does nothing.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick

        ' The kind names compared here also drive kind_table, kind_sub_table, Button2_Click,
        ' Button3_Click and Button7_Click, so all of them must stay in step.
        Select Case g_kind0.EditValue
            Case "صرف مواد"

                ' Only one copy of each voucher form may be open; if one already is, it gets focus
                ' and nothing is loaded into it.
                Dim open = Application.OpenForms().OfType(Of f_sale).Any
                If open = True Then ' فى حالة كان النموذج مفتوح بالفعل
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    ' f_sale is the form's default instance, the same one that the lines below set
                    ' up and show.
                    f_sale.Focus()
                    Exit Sub
                End If
                ' An empty oto00 means no voucher was picked, so the form is never shown.
                If String.IsNullOrEmpty(oto00.Text) Then
                    msgbox_f0("يرجى اختيار سند لعرضه ")
                    Exit Sub
                End If

                ' The mode texts are set before Show, so they are in place when the form first
                ' appears.
                f_sale.hala.Text = "view"
                ' hala is the mode field that Button2_Click later switches to "edit"; hala2 holds
                ' the matching caption.
                f_sale.hala2.Text = "عرض"
                ' Setting MdiParent before Show opens the voucher as a child window of g_mainform.
                f_sale.MdiParent = g_mainform
                f_sale.Show() ' فتح استمارة الصرف

                ' Header rows are matched on oto and line rows on id_ky; doubling quotes keeps a
                ' quote in the value inside the SQL literal.
                SQLstr_f_sale = "SELECT * FROM f_sale WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
                SQLstr_sf_sale = "SELECT * FROM sf_sale WHERE id_ky ='" & id_ky0.Text.Replace("'", "''") & "'"
                ' t_Open_f_sale reads the two query fields just assigned, so they must be set
                ' before this call.
                f_sale.t_Open_f_sale()
                ' Button5 is the button that Button7_Click clicks to print, so it is enabled for
                ' viewing; fs_code is locked so the voucher number cannot be edited here.
                f_sale.Button5.Enabled = True
                f_sale.fs_code.Enabled = False

            ' Issue requests load through SQLstr_f_talab and SQLstr_sf_talab, which f_talab reads.
            Case "طلب صرف"

                ' This uses the same guard, check and loading order as for f_sale, against the
                ' f_talab form.
                Dim open = Application.OpenForms().OfType(Of f_talab).Any
                If open = True Then ' فى حالة كان النموذج مفتوح بالفعل
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_talab.Focus()
                    Exit Sub
                End If

                If String.IsNullOrEmpty(oto00.Text) Then
                    msgbox_f0("يرجى اختيار سند لعرضه ")
                    Exit Sub
                End If

                f_talab.hala.Text = "view"
                f_talab.hala2.Text = "عرض"
                f_talab.MdiParent = g_mainform
                f_talab.Show()

                SQLstr_f_talab = "SELECT * FROM f_talab WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
                SQLstr_sf_talab = "SELECT * FROM sf_talab WHERE id_ky ='" & id_ky0.Text.Replace("'", "''") & "'"
                f_talab.t_Open_f_talab()
                ' Button5 is again the print button that Button7_Click uses.
                f_talab.Button5.Enabled = True
                f_talab.fs_code.Enabled = False

            ' For receipts most editing controls are disabled after loading, and Button9 is left
            ' enabled.
            Case "إضافة مواد"
                ' Receipts use the f_purch form and take their lines from sub_purch.
                Dim open = Application.OpenForms().OfType(Of f_purch).Any
                If open = True Then ' فى حالة كان النموذج مفتوح بالفعل
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_purch.Focus()
                    Exit Sub
                End If

                If String.IsNullOrEmpty(oto00.Text) Then
                    msgbox_f0("يرجى اختيار سند لعرضه ")
                    Exit Sub
                End If

                f_purch.hala.Text = "view"
                f_purch.hala2.Text = "عرض"
                f_purch.MdiParent = g_mainform
                f_purch.Show()

                SQLstr_f_purch = "SELECT * FROM f_purch WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
                SQLstr_sub_purch = "SELECT * FROM sub_purch WHERE id_ky ='" & id_ky0.Text.Replace("'", "''") & "'"
                ' t_Open_f_purch reads SQLstr_f_purch and SQLstr_sub_purch, so both are assigned
                ' just before it.
                f_purch.t_Open_f_purch()
                f_purch.Button5.Enabled = True
                f_purch.Button6.Enabled = True
                ' Number, date, time, item controls and the grid are disabled so the loaded
                ' receipt can only be viewed; Button2_Click enables But7 again for edit mode.
                f_purch.fs_code.Enabled = False
                f_purch.s_date.Enabled = False
                f_purch.s_time.Enabled = False
                f_purch.Button3.Enabled = False
                f_purch.Button4.Enabled = False
                f_purch.Button6.Enabled = False
                f_purch.But7.Enabled = False
                f_purch.k_n_nom.Enabled = False
                f_purch.dg.Enabled = False
                f_purch.Button2.Enabled = False
                f_purch.Button9.Enabled = True

        End Select
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Dim url = "https://www.youtube.com/watch?v=VIDEO_ID"
        Process.Start(url)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click


        ' Cost centre picker. On OK, column 1 of the first selected row gives the id. Column 3
        ' gives the name when u_UseFullPath is exactly the string "True", otherwise column 2 does.
        Dim l_form As cost_center = New cost_center
        ' The picker's search box is cleared and fill_all_acounts loads the whole list before the
        ' dialog shows.
        l_form.s1.Text = ""
        l_form.s1.Focus()
        l_form.fill_all_acounts()
        l_form.s1.Focus()
        If l_form.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The id and the name go into two boxes; fill_all_f_sale filters on the id box only.
            cost_center_id0.Text = l_form.ListView1.SelectedItems.Item(0).SubItems.Item(1).Text
            If u_UseFullPath = "True" Then
                cost_center_w_s0.Text = l_form.ListView1.SelectedItems.Item(0).SubItems.Item(3).Text
            Else
                cost_center_w_s0.Text = l_form.ListView1.SelectedItems.Item(0).SubItems.Item(2).Text
            End If

        End If
    End Sub

    Private Sub stor_name0_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name0.SelectionChangeCommitted
        ' The store id is looked up from the chosen store name.
        stor_id0.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & stor_name0.Text.Replace("'", "''") & "'"))

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' With the id empty, fill_all_f_sale adds no cost centre condition.
        cost_center_id0.Text = ""
        cost_center_w_s0.Text = ""
    End Sub

    Private Sub date_from_h_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_from_h.Leave
        ' Only a valid date reaches to_mi; an invalid one sends focus back to the box.
        If Not IsDate(date_from_h.Text) Then
            MsgBox("تاريخ غير صالح")
            date_from_h.Focus()
        Else
            to_mi()
        End If
    End Sub

    Private Sub date_to_h_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_to_h.Leave
        ' This is the same check as date_from_h_Leave, for the end of the range.
        If Not IsDate(date_to_h.Text) Then
            MsgBox("تاريخ غير صالح")
            date_to_h.Focus()
        Else
            to_mi()
        End If
    End Sub

    ''' <summary>
    ''' Day and week presets fill date_from and date_to, then call to_hj. Month and year presets
    ''' fill the _h boxes, then call to_mi. "من تاريخ" only moves focus to reng for manual entry.
    ''' </summary>
    Private Sub reng2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles reng2.SelectionChangeCommitted
        Try
            ' Today, or the day before it where today's Hijri day is no Gregorian day (30/02), so it reads as a Date.
            Dim hd As Date = Date.Today
            Do While Not IsDate(DateConvert(hd))
                hd = hd.AddDays(-1)
            Loop
            Select Case reng2.Text

                Case "من تاريخ"
                    reng.Focus()

                Case "اليوم"
                    ' Date.Today is written in the current culture's default date format, while
                    ' reng's presets format as dd/MM/yyyy.
                    date_from.Text = Date.Today
                    date_to.Text = Date.Today
                    ' to_hj fills the Hijri boxes from the two Gregorian ones.
                    to_hj()

                Case "الأمس"
                    date_from.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                    date_to.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                    to_hj()

                Case "الأسبوع الحالي"
                    Dim startdate As Date
                    Dim enddate As Date
                    Dim SingDay As Integer

                    ' DayOfWeek counts from Sunday = 0. On Wednesday the 10th, SingDay is 3,
                    ' startdate is Sunday the 7th and enddate is Saturday the 13th at 23:59:59.
                    SingDay = (CInt(Date.Today.DayOfWeek) + 1) Mod 7 - 1
                    startdate = Date.Today.AddDays(-1 * SingDay)
                    enddate = Date.Today.AddDays(7 - SingDay).AddSeconds(-1)

                    ' Both ends move back one day and the time is dropped, so the example shows
                    ' 09/.. (Saturday) to 12/.. (Friday).
                    date_from.Text = Format(DateAdd(DateInterval.Day, -1, startdate), "dd/MM/yyyy")
                    date_to.Text = Format(DateAdd(DateInterval.Day, -1, enddate), "dd/MM/yyyy")
                    to_hj()

                Case "الشهر الحالي"
                    ' y is the converted value of hd, and its month and year give the bounds.
                    Dim y As Date = DateConvert(hd)
                    ' CDate parses with the current culture, so these day-first strings depend on
                    ' it.
                    date_from_h.Text = CDate("01/" & Month(y).ToString.PadLeft(2, "0"c) & "/" & Year(y))
                    ' December rolls over to 1 January of the next year.
                    If Month(y) = 12 Then
                        date_to_h.Text = CDate("01/01/" & Year(y) + 1)
                    Else
                        ' "05" + 1 is added as numbers to give 6, so May yields "01/6/yyyy". The
                        ' end bound is the first of the next month.
                        date_to_h.Text = CDate("01/" & (Month(y).ToString.PadLeft(2, "0"c) + 1) & "/" & Year(y))
                    End If
                    ' to_mi converts both Hijri bounds back into date_from and date_to.
                    to_mi()

                Case "العام الحالي"
                    Dim y As Date = DateConvert(hd)
                    date_from_h.Text = CDate("01/01/" & Year(y))
                    ' The year's end bound is 1 January of the following year.
                    date_to_h.Text = CDate("01/01/" & Year(y) + 1)
                    to_mi()

                Case "العام السابق"
                    Dim y As Date = DateConvert(hd)
                    date_from_h.Text = CDate("01/01/" & Year(y) - 1)
                    date_to_h.Text = CDate("30/12/" & Year(y) - 1)
                    to_mi()

                Case "من البداية"
                    Dim y As Date = DateConvert(hd)
                    ' The start is prop's mindate passed through DateConvert.
                    date_from_h.Text = DateConvert(CDate(DLookup2("mindate", "prop").ToString))
                    date_to_h.Text = CDate("30/12/" & Year(y))
                    to_mi()

            End Select
        Catch ex As Exception
            ' Any failure in a preset closes the shared connection and is shown to the user. Boxes
            ' already filled keep their values.
            Conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub stor_name0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name0.SelectedIndexChanged

    End Sub


    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click
        ' An empty s_kind0 drops the s_kind condition from fill_all_f_sale's query.
        s_kind0.Text = ""
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        ' Likewise, an empty sapap0 drops the sapap condition.
        sapap0.Text = ""
    End Sub

    Private Sub all_f_sale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sapap0 list's condition also leaves out empty sub_sap values.
        ComboBoxData(stor_name0, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(s_kind0, "aspap", "main_sap", "main_sap like'%%'", "main_sap")
        ComboBoxData(sapap0, "aspap", "sub_sap", "sub_sap like'%%' and sub_sap<>''", "sub_sap")
        ComboBoxData(user0, "users", "U_username", "U_username like'%%'", "U_username")
        ' The four boxes are cleared after filling, so no filter is set when the form opens.
        stor_name0.Text = ""
        s_kind0.Text = ""
        sapap0.Text = ""
        user0.Text = ""
        ' The default range is today, and to_hj fills the Hijri boxes to match.
        date_from.Text = Format(Date.Today, "dd/MM/yyyy")
        date_to.Text = Format(Date.Today, "dd/MM/yyyy")
        to_hj()
        ' Labl8 shows the current kind, and g_kind0_SelectedIndexChanged keeps it updated.
        Labl8.Text = g_kind0.EditValue
        ' ds is created once and reused: fill_all_f_sale clears and refills it, and print_report
        ' binds to it.
        ds = New DataSet
    End Sub

    ''' <summary>
    ''' The voucher table and its lines table for the kind chosen in g_kind0.
    ''' </summary>
    Function kind_table() As String
        ' Any other value, blank included, falls back to f_sale; kind_sub_table pairs each of
        ' these tables with its lines table.
        Select Case g_kind0.EditValue
            Case "طلب صرف" : Return "f_talab"
            Case "إضافة مواد" : Return "f_purch"
        End Select
        Return "f_sale"
    End Function

    ''' <summary>
    ''' Returns the lines table paired with kind_table's choice, with sf_sale as the fallback.
    ''' </summary>
    Function kind_sub_table() As String
        Select Case g_kind0.EditValue
            Case "طلب صرف" : Return "sf_talab"
            Case "إضافة مواد" : Return "sub_purch"
        End Select
        Return "sf_sale"
    End Function

    ''' <summary>
    ''' Lists the vouchers of the chosen kind in the date range; each filled filter box narrows the
    ''' list. Newest first.
    ''' </summary>
    Sub fill_all_f_sale()
        Try
            ' Both lists are emptied first, so a failed search leaves them empty rather than
            ' showing old rows.
            ListView1.Items.Clear()
            List2.Items.Clear()
            Conn.Open()
            ' For receipts an extra estimate column sums new_sale times sf_count over the
            ' voucher's sub_purch lines; the table name is always one of kind_table's three fixed
            ' names.
            Dim u_fas_comand As String = "SELECT *" & If(kind_table() = "f_purch", ", (SELECT SUM(s.new_sale * s.sf_count) FROM sub_purch s WHERE s.id_ky = f_purch.id_ky) AS estimate", "") & " from " & kind_table() & " where fs_date >= @date_from and fs_date <= @date_to"
            ' Each filter adds its condition only when its box is filled; the parameters below are
            ' added for all of them, and SQL Server ignores the ones the text does not use.
            If Not String.IsNullOrEmpty(fs_code_0.Text) Then u_fas_comand += " and fs_code = @fs_code"
            If Not String.IsNullOrEmpty(stor_id0.Text) Then u_fas_comand += " and stor_id = @stor_id"
            If Not String.IsNullOrEmpty(user0.Text) Then u_fas_comand += " and user_add = @user_add"
            If Not String.IsNullOrEmpty(emplo_u_nom0.Text) Then u_fas_comand += " and emplo_u_nom = @emplo_u_nom"
            If Not String.IsNullOrEmpty(cost_center_id0.Text) Then u_fas_comand += " and cost_center_id = @cost_center_id"
            If Not String.IsNullOrEmpty(s_kind0.Text) Then u_fas_comand += " and s_kind = @s_kind"
            If Not String.IsNullOrEmpty(sapap0.Text) Then u_fas_comand += " and sapap = @sapap"
            ' These three filters match the text anywhere in the column, since the parameter is
            ' wrapped in % on the server side.
            If Not String.IsNullOrEmpty(fs_ref0.Text) Then u_fas_comand += " and fs_ref like '%' + @fs_ref + '%'"
            If Not String.IsNullOrEmpty(waset0.Text) Then u_fas_comand += " and waset like '%' + @waset + '%'"
            If Not String.IsNullOrEmpty(fs_memo.Text) Then u_fas_comand += " and fs_memo like '%' + @fs_memo + '%'"
            ' With u_fasl set, only rows whose yr equals curnt_year are listed.
            If u_fasl = True Then u_fas_comand += " and yr = @yr"
            ' The newest date comes first, and within one day the higher oto comes first.
            u_fas_comand += " ORDER BY fs_date DESC, oto DESC"
            ' cmd and da are form fields, so print_report can reuse the adapter of this search.
            cmd = New SqlClient.SqlCommand(u_fas_comand, Conn)
            ' CDate parses the box text with the current culture; a text that does not parse
            ' throws, and the catch shows the load error.
            cmd.Parameters.Add("@date_from", SqlDbType.Date).Value = CDate(date_from.Text)
            cmd.Parameters.Add("@date_to", SqlDbType.Date).Value = CDate(date_to.Text)
            ' Val turns a blank number into 0, but that parameter is only referenced when its box
            ' is filled.
            cmd.Parameters.AddWithValue("@fs_code", Val(fs_code_0.Text))
            cmd.Parameters.AddWithValue("@stor_id", Val(stor_id0.Text))
            cmd.Parameters.AddWithValue("@user_add", user0.Text)
            cmd.Parameters.AddWithValue("@emplo_u_nom", emplo_u_nom0.Text)
            cmd.Parameters.AddWithValue("@cost_center_id", cost_center_id0.Text)
            cmd.Parameters.AddWithValue("@s_kind", s_kind0.Text)
            cmd.Parameters.AddWithValue("@sapap", sapap0.Text)
            cmd.Parameters.AddWithValue("@fs_ref", fs_ref0.Text)
            cmd.Parameters.AddWithValue("@waset", waset0.Text)
            cmd.Parameters.AddWithValue("@fs_memo", fs_memo.Text)
            ' curnt_year fills @yr, which is used only when u_fasl added the yr condition.
            cmd.Parameters.AddWithValue("@yr", curnt_year)
            da = New SqlClient.SqlDataAdapter(cmd)
            ' Clearing the tables makes Table1 a fresh result instead of adding rows to the old
            ' one, so ds.Tables(0) holds this search.
            ds.Tables.Clear()
            da.Fill(ds, "Table1")

            ' g1 and g2 total columns 12 and 13 over the listed rows.
            g1.Text = Val(0)
            g2.Text = Val(0)
            For ii = 0 To ds.Tables(0).Rows.Count - 1
                ' row holds 15 columns in ListView1's layout; columns 0, 3 and 14 are read back on
                ' selection.
                Dim row(14) As String
                row(0) = ds.Tables(0).Rows(ii)("oto").ToString
                ' Column 1 counts down: with 5 rows, the first (newest) shows 5 and the last shows
                ' 1.
                row(1) = ds.Tables(0).Rows.Count - ii
                row(2) = g_kind0.EditValue
                row(3) = ds.Tables(0).Rows(ii)("fs_code").ToString
                ' The date is parsed from its string form and shown as dd/MM/yyyy.
                row(4) = Format(CDate(ds.Tables(0).Rows(ii)("fs_date").ToString), "dd/MM/yyyy")
                row(5) = ds.Tables(0).Rows(ii)("fs_date_h").ToString
                row(6) = ds.Tables(0).Rows(ii)("fs_time").ToString
                row(7) = ds.Tables(0).Rows(ii)("stor_name").ToString
                row(8) = ds.Tables(0).Rows(ii)("s_kind").ToString
                row(9) = ds.Tables(0).Rows(ii)("sapap").ToString
                row(10) = ds.Tables(0).Rows(ii)("emplo_emplo_name").ToString
                row(11) = ds.Tables(0).Rows(ii)("cost_center_w_s").ToString
                ' For receipts columns 12 and 13 are fs_total and the estimate; for other kinds
                ' they are fs_tak and fs_total.
                row(12) = ds.Tables(0).Rows(ii)(If(kind_table() = "f_purch", "fs_total", "fs_tak")).ToString
                row(13) = ds.Tables(0).Rows(ii)(If(kind_table() = "f_purch", "estimate", "fs_total")).ToString
                ' Column 14 keeps id_ky, which ListView1_SelectedIndexChanged reads to load the
                ' lines.
                row(14) = ds.Tables(0).Rows(ii)("id_ky").ToString
                ' Val of an empty cell is 0, so a null value adds nothing to the totals.
                g1.Text = Val(g1.Text) + Val(row(12))
                g2.Text = Val(g2.Text) + Val(row(13))
                ListView1.Items.Add(New ListViewItem(row))
            Next
            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تحميل البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        ' The selection is cleared before the reload, so view, edit and delete have nothing to act
        ' on until a row is picked again.
        oto00.Text = ""
        fs_code0.Text = ""
        id_ky0.Text = ""
        fill_all_f_sale()
        ' coo shows how many vouchers were listed.
        coo.Text = ListView1.Items.Count
    End Sub

    ''' <summary>
    ''' Lines of the picked voucher. sub_purch keeps no unit cost or estimate total, so both are
    ''' derived from its total, count and new_sale.
    ''' </summary>
    Sub fil_sub()
        Try
            List2.Items.Clear()
            Conn.Open()
            ' The lines table follows the current kind; lines are matched on id_ky, passed as the
            ' text of id_ky0.
            Dim cmd2 As New SqlClient.SqlCommand("SELECT * from " & kind_sub_table() & " where id_ky = @id_ky ORDER BY oto", Conn)
            cmd2.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da2 As New SqlClient.SqlDataAdapter(cmd2)
            Dim ds2 As New DataSet
            da2.Fill(ds2, "Table1")
            For i = 0 To ds2.Tables(0).Rows.Count - 1
                Dim r As DataRow = ds2.Tables(0).Rows(i)
                Dim row(10) As String
                row(0) = r("oto").ToString
                ' Column 1 numbers the lines from 1 in oto order.
                row(1) = i + 1
                row(2) = r("fs_code").ToString
                row(3) = r("sf_k_code").ToString
                row(4) = r("sf_k_name").ToString
                row(5) = r("sf_k_unit_name").ToString
                row(6) = r("sf_count").ToString
                ' Issue vouchers and requests read stored cost and sale columns; receipt lines
                ' store only sf_total and new_sale.
                If kind_sub_table() = "sub_purch" Then
                    ' The unit cost is total over count: a total of 150 for a count of 3 gives 50.
                    ' The estimate in column 10 is new_sale times count, so 12 × 3 gives 36.
                    row(7) = Val(r("sf_total").ToString) / Val(r("sf_count").ToString)
                    row(8) = r("sf_total").ToString
                    row(9) = r("new_sale").ToString
                    row(10) = Val(r("new_sale").ToString) * Val(r("sf_count").ToString)
                Else
                    row(7) = r("sf_cost").ToString
                    row(8) = r("sf_total_cost").ToString
                    row(9) = r("sf_sale").ToString
                    row(10) = r("sf_b_total").ToString
                End If
                List2.Items.Add(New ListViewItem(row))
            Next
            Conn.Close()
        Catch ex As Exception
            ' A failure leaves any rows already added and shows no message.
            Conn.Close()
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.SelectedIndexChanged
        If ListView1.SelectedItems.Count > 0 Then
            ' The item's text is column 0, the voucher's oto; column 3 is fs_code and column 14 is
            ' id_ky.
            oto00.Text = ListView1.SelectedItems(0).Text
            fs_code0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            id_ky0.Text = ListView1.SelectedItems(0).SubItems(14).Text
            ' fil_sub runs on each selection change and reads the id_ky0 just set.
            fil_sub()
        End If
    End Sub

    Private Sub g_kind0_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles g_kind0.SelectedIndexChanged
        ' Changing the kind clears the lists, selection and totals, since rows of one kind would
        ' otherwise be looked up in the other kind's tables.
        Labl8.Text = g_kind0.EditValue
        ListView1.Items.Clear()
        List2.Items.Clear()
        oto00.Text = ""
        fs_code0.Text = ""
        id_ky0.Text = ""
        coo.Text = 0
        g1.Text = 0
        g2.Text = 0
    End Sub

    ''' <summary>
    ''' Opens the picked voucher as ListView1_DoubleClick does, then puts its form in edit mode.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(oto00.Text) Then
            msgbox_f0("يرجى اختيار سند لتعديله ")
            Exit Sub
        End If
        ' The open-form count is taken first; if ListView1_DoubleClick returned early because the
        ' form was already open, the count is unchanged and edit mode is not applied to it.
        Dim n As Integer = Application.OpenForms.Count
        ListView1_DoubleClick(sender, e)
        If Application.OpenForms.Count = n Then Exit Sub
        Select Case g_kind0.EditValue
            Case "صرف مواد"
                ' The mode texts switch to edit after the view load, and unlok_b then runs on the
                ' loaded form.
                f_sale.hala.Text = "edit"
                f_sale.hala2.Text = "تعديل"
                f_sale.unlok_b()
                f_sale.Button4.Enabled = True
            Case "طلب صرف"
                f_talab.hala.Text = "edit"
                f_talab.hala2.Text = "تعديل"
                f_talab.unlok_b()
                f_talab.Button4.Enabled = True
            Case "إضافة مواد"
                f_purch.hala.Text = "edit"
                f_purch.hala2.Text = "تعديل"
                f_purch.unlok_b()
                f_purch.Button4.Enabled = True
                ' For receipts, But7, which the view path disabled, is enabled again.
                f_purch.But7.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens a blank voucher of the chosen kind with today's date and the next number, as
    ''' all_f_ohd opens its vouchers.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Select Case g_kind0.EditValue
            Case "صرف مواد"
                If Application.OpenForms().OfType(Of f_sale).Any Then
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_sale.Focus()
                    Exit Sub
                End If
                ' Date, Hijri date, time and mode are set before Show; the next voucher number
                ' comes from the form's own maxid method once it is shown.
                f_sale.s_date.Text = Date.Today
                ' DateConvert receives today's date as a string in the current culture's format.
                f_sale.s_date_h.Text = DateConvert(CStr(Date.Today))
                f_sale.s_time.EditValue = Date.Now
                f_sale.hala.Text = "new"
                f_sale.hala2.Text = "جديد"
                ' The default store id and name come from My.Settings.
                f_sale.stor_id.Text = My.Settings.stor_id
                f_sale.MdiParent = g_mainform
                f_sale.Show()
                f_sale.stor_name.Text = My.Settings.default_stor
                f_sale.maxid_sales()
                f_sale.Focus()
            Case "طلب صرف"
                If Application.OpenForms().OfType(Of f_talab).Any Then
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_talab.Focus()
                    Exit Sub
                End If
                f_talab.s_date.Text = Date.Today
                f_talab.s_date_h.Text = DateConvert(CStr(Date.Today))
                f_talab.s_time.EditValue = Date.Now
                f_talab.hala.Text = "new"
                f_talab.hala2.Text = "جديد"
                f_talab.stor_id.Text = My.Settings.stor_id
                f_talab.MdiParent = g_mainform
                f_talab.Show()
                f_talab.stor_name.Text = My.Settings.default_stor
                ' f_talab takes its next number from maxid_talab rather than maxid_sales.
                f_talab.maxid_talab()
                f_talab.Focus()
            Case "إضافة مواد"
                If Application.OpenForms().OfType(Of f_purch).Any Then
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_purch.Focus()
                    Exit Sub
                End If
                f_purch.s_date.Text = Date.Today
                f_purch.s_date_h.Text = DateConvert(CStr(Date.Today))
                f_purch.s_time.EditValue = Date.Now
                f_purch.hala.Text = "new"
                f_purch.hala2.Text = "جديد"
                ' For receipts the store name is set before Show, and the number comes from
                ' f_purch's maxid_sales.
                f_purch.stor_name.Text = My.Settings.default_stor
                f_purch.stor_id.Text = My.Settings.stor_id
                f_purch.MdiParent = g_mainform
                f_purch.Show()
                f_purch.maxid_sales()
                f_purch.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Deletes the picked voucher and its lines after a Yes in msgbox_3, then lists again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        If String.IsNullOrEmpty(oto00.Text) Then
            msgbox_f0("يرجى اختيار سند لحذفه ")
            Exit Sub
        End If
        ' msgbox_30 shows the question, and the answer is read from the msgbox_3 form's
        ' DialogResult.
        msgbox_30("هل أنت متأكد من هذا الإجراء")
        ' Any other answer leaves the voucher and the list untouched.
        If msgbox_3.DialogResult = DialogResult.Yes Then
            Try
                ' The lines go first, by id_ky, then the header by oto; both commands run on one
                ' open connection.
                Dim cmd1 As New SqlClient.SqlCommand("DELETE FROM " & kind_sub_table() & " WHERE id_ky = @id_ky", Conn)
                cmd1.Parameters.AddWithValue("@id_ky", id_ky0.Text)
                Dim cmd2 As New SqlClient.SqlCommand("DELETE FROM " & kind_table() & " WHERE oto = @oto", Conn)
                cmd2.Parameters.AddWithValue("@oto", Val(oto00.Text))
                Conn.Open()
                cmd1.ExecuteNonQuery()
                cmd2.ExecuteNonQuery()
                Conn.Close()
                msgbox_save2n("تم حذف السند بنجاح ")
            Catch ex As Exception
                msgbox_f0("حدث خطأ غير معروف أثناء حذف البيانات يرجى التدقيق والمحاوله مره أخرى ")
                Conn.Close()
            End Try
            ' The list reloads after the attempt, whether or not the delete succeeded.
            Button9.PerformClick()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        print_report()
    End Sub

    ''' <summary>
    ''' Summary of the listed vouchers through report_01, bound to the last list filled.
    ''' </summary>
    Sub print_report()
        ' With On Error Resume Next, a failing step such as the logo copy or a binding is skipped
        ' and the preview still opens.
        On Error Resume Next
        Dim st As New report_01
        ' The logo is copied through ImageCopy only when the file at logopath exists.
        If System.IO.File.Exists(logopath) = True Then
            st.Pic.Image = ImageCopy(logopath)
        End If
        st.copmpany.Text = copmpany_a_t
        st.et1.Text = eta_t
        st.user.Text = My.Settings.user_in
        st.kind_f.Text = g_kind0.EditValue
        st.kk.Text = g_kind0.EditValue
        ' The report binds to the ds and da of the last search, so it shows the rows listed in
        ' ListView1.
        st.DataAdapter = da
        st.DataMember = "Table1"
        st.DataSource = ds
        st.fs_code.DataBindings.Add(New XRBinding("Text", ds, "Table1.fs_code"))
        ' The quoted slashes print as literal slashes whatever the culture's date separator is.
        st.fs_date.DataBindings.Add(New XRBinding("Text", ds, "Table1.fs_date", "{0:dd'/'MM'/'yyyy}"))
        st.fs_date_h.DataBindings.Add(New XRBinding("Text", ds, "Table1.fs_date_h"))
        st.stor_name.DataBindings.Add(New XRBinding("Text", ds, "Table1.stor_name"))
        st.s_kind.DataBindings.Add(New XRBinding("Text", ds, "Table1.s_kind"))
        st.sapap.DataBindings.Add(New XRBinding("Text", ds, "Table1.sapap"))
        st.emplo_emplo_name.DataBindings.Add(New XRBinding("Text", ds, "Table1.emplo_emplo_name"))
        st.cost_center_w_s.DataBindings.Add(New XRBinding("Text", ds, "Table1.cost_center_w_s"))
        st.waset.DataBindings.Add(New XRBinding("Text", ds, "Table1.waset"))
        st.PrinterName = u_invoice_printer
        ' The copy count is applied when printing starts, through ReportOnStartPrint.
        AddHandler st.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
        st.ShowPreview()
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' CShort converts c_print to the Short that Copies takes.
        e.PrintDocument.PrinterSettings.Copies = CShort(c_print)
    End Sub

    ''' <summary>
    ''' Prints the picked voucher through its own form's print button.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        ' The voucher is first opened for viewing; its print button is clicked only if a form of
        ' that kind is open afterwards, so if one was already open, that form's voucher is
        ' printed.
        ListView1_DoubleClick(sender, e)
        Select Case g_kind0.EditValue
            Case "صرف مواد" : If Application.OpenForms().OfType(Of f_sale).Any Then f_sale.Button5.PerformClick()
            Case "طلب صرف" : If Application.OpenForms().OfType(Of f_talab).Any Then f_talab.Button5.PerformClick()
            Case "إضافة مواد" : If Application.OpenForms().OfType(Of f_purch).Any Then f_purch.Button5.PerformClick()
        End Select
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        stor_name0.Text = ""
        ' Clearing both boxes removes the store filter, which fill_all_f_sale keys on stor_id0.
        stor_id0.Text = ""
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        user0.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        emplo_u_nom0.Text = ""
        ' Clearing emplo_u_nom0 removes the employee filter; the query filters on that box only.
        emplo_emplo_name0.Text = ""
    End Sub

    Private Sub btn_k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_k.Click
        Dim emplo_in_f As New emplo_in
        emplo_in_f.s1.Text = ""
        emplo_in_f.s1.Focus()
        emplo_in_f.fill_all_acounts()
        emplo_in_f.s1.Focus()
        If emplo_in_f.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Column 1 of the picked row gives the employee number used by the filter, and column
            ' 2 gives the name.
            emplo_u_nom0.Text = emplo_in_f.ListView1.SelectedItems(0).SubItems(1).Text
            emplo_emplo_name0.Text = emplo_in_f.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DTP1.ValueChanged
        ' The picker's text is reformatted as dd/MM/yyyy before the Hijri box follows.
        date_from.Text = Format(CDate(DTP1.Text), "dd/MM/yyyy")
        to_hj()
    End Sub

    Private Sub DTP2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = Format(CDate(DTP2.Text), "dd/MM/yyyy")
        to_hj()
    End Sub

    Private Sub date_from_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles date_from.Leave
        ' An unparsable date keeps focus in the box; a valid one updates its Hijri box through
        ' to_hj.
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
    ''' Gregorian range presets, as in all_f_ohd; the Hijri boxes follow through to_hj.
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reng.SelectedIndexChanged
        Try
            ' Unlike reng2, every preset here writes dd/MM/yyyy text, and one to_hj call after the
            ' Select updates both Hijri boxes.
            Select Case reng.Text
                Case "من تاريخ"
                    reng.Focus()
                Case "اليوم"
                    date_from.Text = Format(Date.Today, "dd/MM/yyyy")
                    date_to.Text = Format(Date.Today, "dd/MM/yyyy")
                Case "الأمس"
                    date_from.Text = Format(DateAdd(DateInterval.Day, -1, Date.Today), "dd/MM/yyyy")
                    date_to.Text = Format(DateAdd(DateInterval.Day, -1, Date.Today), "dd/MM/yyyy")
                Case "الأسبوع الحالي"
                    ' Weeks run Saturday to Friday: on Wednesday the 10th, TodayDiv is 3 and the
                    ' range is Saturday the 6th to Friday the 12th; on Saturday the 13th, TodayDiv
                    ' is -1 and the range runs from the 13th to the 19th.
                    Dim TodayDiv As Integer = (CInt(Date.Today.DayOfWeek) + 1) Mod 7 - 1
                    Dim FirstDayOfWeek As Date = Date.Today.AddDays(-1 * TodayDiv)
                    Dim LastDayOfWeek As Date = Date.Today.AddDays(7 - TodayDiv).AddSeconds(-1)
                    date_from.Text = Format(DateAdd(DateInterval.Day, -1, FirstDayOfWeek), "dd/MM/yyyy")
                    date_to.Text = Format(DateAdd(DateInterval.Day, -1, LastDayOfWeek), "dd/MM/yyyy")
                Case "الشهر الحالي"
                    ' DaysInMonth gives the last day of the month, so February ends on the 28th or
                    ' the 29th.
                    date_from.Text = Format(New Date(Date.Today.Year, Date.Today.Month, 1), "dd/MM/yyyy")
                    date_to.Text = Format(New Date(Date.Today.Year, Date.Today.Month, DateTime.DaysInMonth(Date.Today.Year, Date.Today.Month)), "dd/MM/yyyy")
                Case "العام الحالي"
                    date_from.Text = Format(New Date(Date.Today.Year, 1, 1), "dd/MM/yyyy")
                    date_to.Text = Format(New Date(Date.Today.Year, 12, 31), "dd/MM/yyyy")
                Case "من البداية"
                    ' prop's mindate sets the start, and the end is 31 December of this year.
                    date_from.Text = Format(CDate(DLookup2("mindate", "prop").ToString), "dd/MM/yyyy")
                    date_to.Text = Format(New Date(Date.Today.Year, 12, 31), "dd/MM/yyyy")
                Case "العام السابق"
                    date_from.Text = Format(New Date(Date.Today.Year - 1, 1, 1), "dd/MM/yyyy")
                    date_to.Text = Format(New Date(Date.Today.Year - 1, 12, 31), "dd/MM/yyyy")
            End Select
            to_hj()
        Catch ex As Exception
            ' On failure only the connection is closed, and no message is shown.
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns the Hijri boxes into date_from and date_to through DateConvert, written as dd/MM/yyyy;
    ''' On Error Resume Next skips any step that throws, leaving that box as it was.
    ''' </summary>
    Sub to_mi()
        On Error Resume Next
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
    ''' Fills the Hijri boxes from date_from and date_to. When DateConvert's result for a date does
    ''' not parse, the day before is converted instead, in the same way reng2 steps hd back.
    ''' </summary>
    Sub to_hj()
        On Error Resume Next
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

End Class
