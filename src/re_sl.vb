Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Popup

Public Class re_sl
    ''' <summary>
    ''' cmd, da and ds are shared by fill_all_sale. ds is created once in Load and cleared before
    ''' each search, so ListView1 shows only the latest query's rows.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim da As SqlDataAdapter
    Dim ds As DataSet
    Dim CON As New ClassConvertNO


    ''' <summary>
    ''' Returns early when the user level matches the restricted level and none of the flags u_s01,
    ''' u_s05 or u_s17 is set. Otherwise it fills the four filter combos, blanks them, creates the
    ''' DataSet and hides optional columns.
    ''' </summary>
    Private Sub all_acounts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If u_level = "مستخدم" And u_s01 = False And u_s05 = False And u_s17 = False Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            ' Disposal is queued with BeginInvoke from the Shown event, so the form is torn down
            ' after it finishes showing rather than in the middle of Load.
            AddHandler Shown, Sub() BeginInvoke(New MethodInvoker(AddressOf Dispose))
            Return
        End If
        ' The combos are loaded from stors, cashbox accounts, sales-rep accounts and users. Their
        ' text is then blanked so each LIKE '%' + value + '%' clause in fill_all_sale accepts any
        ' non-null value until the user picks one.
        ComboBoxData(stor_name0, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData_non(box_name0, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        ComboBoxData(mandop0, "acounts", "ac_name", "ac_kind like'%مندوب مبيعات%'", "ac_name")
        ComboBoxData(user0, "users", "U_username", "U_username like'%%'", "U_username")
        stor_name0.Text = ""
        box_name0.Text = ""
        mandop0.Text = ""
        user0.Text = ""
        ds = New DataSet

        ' Columns are collapsed to zero width rather than removed, so the subitem indexes that the
        ' selection handler reads stay the same whatever the settings.
        If tax_ok0 = True Then
        Else
            Me.ListView1.Columns(10).Width = 0
            Me.List2.Columns(12).Width = 0
        End If
        ' When reph_view is off, the fs_reph column of ListView1 (index 19) and the sf_reph column
        ' of List2 (index 15) are hidden the same way.
        If reph_view = False Then
            Me.ListView1.Columns(19).Width = 0
            Me.List2.Columns(15).Width = 0
        End If
    End Sub
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    'هذى الدالة للتسويات
    Public Sub fill_all_sale()
        ' Rebuilds ListView1 from f_sale for the chosen date range and filter fields, ordered by
        ' fs_code descending. Any exception shows a message, closes Conn and leaves the list as
        ' cleared so far.
        Try
            ListView1.Items.Clear()
            Conn.Open()
            Dim str As String = String.Empty

            Dim dd11 As Date
            Dim yy11 As String
            ' The box text is parsed as a Date in the current culture and rewritten month-first as
            ' MM/dd/yyyy. That string is then placed directly into the SQL text.
            dd11 = date_from.Text
            yy11 = Format(dd11, "MM/dd/yyyy")

            Dim dd22 As Date
            Dim yy22 As String
            dd22 = date_to.Text
            yy22 = Format(dd22, "MM/dd/yyyy")

            str = "SELECT * from f_sale "
            ' Both date bounds are inclusive.
            str &= "where fs_date >='" & yy11 & "' and  fs_date <='" & yy22 & "'"
            str &= " and stor_name like '%' + @stor_name + '%'"
            ' The account filter is an exact match on ac_code. A blank ac_code0 satisfies the
            ' @ac_code = '' branch and turns the filter off, while the other fields match any
            ' substring.
            str &= " and (@ac_code = '' or ac_code = @ac_code)"
            str &= " and box_name like '%' + @box_name + '%'"
            str &= " and mandop like '%' + @mandop + '%'"
            str &= " and fs_ref like '%' + @fs_ref + '%'"
            str &= " and user_add like '%' + @user_add + '%'"
            str &= " and fs_code like '%' + @fs_code + '%'"

            ' u_fasl is compared as the string "True". When it matches, rows are also limited to
            ' yr equal to curnt_year.
            If u_fasl = "True" Then
                str &= " and yr ='" & curnt_year & "'"
            End If

            str &= " and fs_memo like '%' + @fs_memo + '%' ORDER BY fs_code DESC "

            cmd = New SqlCommand(str, Conn)
            cmd.Parameters.AddWithValue("@stor_name", stor_name0.Text)
            cmd.Parameters.AddWithValue("@ac_code", ac_code0.Text)
            cmd.Parameters.AddWithValue("@box_name", box_name0.Text)
            cmd.Parameters.AddWithValue("@mandop", mandop0.Text)
            cmd.Parameters.AddWithValue("@fs_ref", fs_ref0.Text)
            cmd.Parameters.AddWithValue("@user_add", user0.Text)
            cmd.Parameters.AddWithValue("@fs_code", fs_code_0.Text)
            cmd.Parameters.AddWithValue("@fs_memo", fs_memo0.Text)
            da = New SqlDataAdapter(cmd)
            ' Without this clear, Fill would add rows to the existing Table1 and earlier searches
            ' would pile up in the list.
            ds.Clear()
            da.Fill(ds, "Table1")

            Dim i As Integer = 0
            Dim j As Integer = 0

            ' Each row becomes one ListViewItem. Index 0 (oto) is the item text, and indexes 4, 6,
            ' 20 and 21 must stay where ListView1_SelectedIndexChanged expects them.
            For i = 0 To ds.Tables(0).Rows.Count - 1 Step 1
                Dim myString(22) As String
                myString(0) = ds.Tables(0).Rows(i).Item("oto").ToString()
                myString(4) = ds.Tables(0).Rows(i).Item("fs_code").ToString()
                ' Column 1 is a descending counter. With 5 rows, the first (highest fs_code) shows
                ' 5 and the last shows 1.
                myString(1) = ds.Tables(0).Rows.Count - i
                ' The stored date is re-parsed with CDate and shown as text in the current
                ' culture.
                myString(2) = CDate(ds.Tables(0).Rows(i).Item("fs_date").ToString())
                myString(3) = ds.Tables(0).Rows(i).Item("fs_time").ToString()
                myString(4) = ds.Tables(0).Rows(i).Item("fs_code").ToString()
                myString(5) = ds.Tables(0).Rows(i).Item("fs_ref").ToString()
                myString(6) = ds.Tables(0).Rows(i).Item("ac_name").ToString()
                myString(7) = ds.Tables(0).Rows(i).Item("fs_pmethod").ToString()

                myString(8) = ds.Tables(0).Rows(i).Item("fs_total").ToString()
                myString(9) = ds.Tables(0).Rows(i).Item("fs_khasm_c").ToString()
                myString(10) = ds.Tables(0).Rows(i).Item("fs_safi").ToString()
                myString(11) = ds.Tables(0).Rows(i).Item("f_tax").ToString()
                myString(12) = ds.Tables(0).Rows(i).Item("fs_safi_a").ToString()
                myString(13) = ds.Tables(0).Rows(i).Item("fs_madfo").ToString()
                myString(14) = ds.Tables(0).Rows(i).Item("fs_baki").ToString()
                myString(15) = ds.Tables(0).Rows(i).Item("stor_name").ToString()
                myString(16) = ds.Tables(0).Rows(i).Item("box_name").ToString()
                myString(17) = ds.Tables(0).Rows(i).Item("mandop").ToString()
                myString(18) = ds.Tables(0).Rows(i).Item("fs_tak").ToString()
                myString(19) = ds.Tables(0).Rows(i).Item("fs_reph").ToString()
                myString(20) = ds.Tables(0).Rows(i).Item("id_ky").ToString()
                myString(21) = ds.Tables(0).Rows(i).Item("lok").ToString()
                Dim lvt As New ListViewItem(myString)
                ListView1.Items.Add(lvt)
            Next

            Conn.Close()
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' oto00 and fs_code0 are cleared before reloading, so a double-click needs a fresh selection
    ''' from the new results. coo then shows how many rows were loaded.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        oto00.Text = ""
        fs_code0.Text = ""
        fill_all_sale()
        coo.Text = ListView1.Items.Count
    End Sub

    'هذي الدالة لتحميل الأصناف
    Public Sub fil_sf_sale()
        ' Loads the item lines of the selected invoice into List2, matched on id_ky0. It uses
        ' local cmd, da and ds that shadow the class fields, so the invoice DataSet behind
        ' ListView1 is left untouched.
        Try
            List2.Items.Clear()
            Conn.Open()

            Dim str As String = String.Empty
            str = "SELECT * from sf_sale where id_ky = @id_ky"

            Dim cmd As SqlCommand = New SqlCommand(str, Conn)
            cmd.Parameters.AddWithValue("@id_ky", id_ky0.Text)
            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "Table1")

            Dim i As Integer = 0
            Dim j As Integer = 0
            For i = 0 To ds.Tables(0).Rows.Count - 1
                Dim myString(16) As String
                myString(0) = ds.Tables(0).Rows(i).Item("oto").ToString()
                ' Line numbers start at 1 in the order the query returns rows.
                myString(1) = i + 1
                myString(2) = ds.Tables(0).Rows(i).Item("fs_code").ToString()
                myString(3) = ds.Tables(0).Rows(i).Item("sf_k_code").ToString()
                myString(4) = ds.Tables(0).Rows(i).Item("sf_k_name").ToString()
                myString(5) = ds.Tables(0).Rows(i).Item("sf_k_unit_name").ToString()
                myString(6) = ds.Tables(0).Rows(i).Item("sf_raseed").ToString()
                myString(7) = ds.Tables(0).Rows(i).Item("sf_count").ToString()
                myString(8) = ds.Tables(0).Rows(i).Item("sf_sale").ToString()
                myString(9) = ds.Tables(0).Rows(i).Item("sf_b_total").ToString()
                myString(10) = ds.Tables(0).Rows(i).Item("sf_khasm_p").ToString()
                myString(11) = ds.Tables(0).Rows(i).Item("sf_khasm_c").ToString()
                myString(12) = ds.Tables(0).Rows(i).Item("sf_tax").ToString()
                myString(13) = ds.Tables(0).Rows(i).Item("sf_total").ToString()
                myString(14) = ds.Tables(0).Rows(i).Item("sf_cost").ToString()
                myString(15) = ds.Tables(0).Rows(i).Item("sf_reph").ToString()
                Dim lvt As New ListViewItem(myString)
                List2.Items.Add(lvt)
            Next

            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            msgbox_f0("حدث خطأ غير معروف أثناء تحميل الأصناف يرجى المحاوله مره أخرى ")
            Exit Sub
        End Try
    End Sub
    Private Sub ListView1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' The Count check covers the event firing while the selection is being cleared, when no
        ' item is selected.
        On Error Resume Next
        If ListView1.SelectedItems.Count > 0 Then
            ' These subitem indexes follow the layout built in fill_all_sale: 4 is fs_code, 20 is
            ' id_ky, 21 is lok and 6 is ac_name.
            oto00.Text = ListView1.SelectedItems(0).Text
            fs_code0.Text = ListView1.SelectedItems(0).SubItems(4).Text
            id_ky0.Text = ListView1.SelectedItems(0).SubItems(20).Text
            lok0.Text = ListView1.SelectedItems(0).SubItems(21).Text
            ' The account code is found by the name in column 6. If several accounts share that
            ' name, ExecuteScalar returns the ac_code of the first row the query yields.
            ac_code_am.Text = LookupAccountCode(ListView1.SelectedItems(0).SubItems(6).Text)
            ' Runs after LookupAccountCode has closed any connection it opened itself, because
            ' fil_sf_sale calls Conn.Open on its own.
            fil_sf_sale()
        End If
    End Sub
    Private Sub ListView1_DoubleClick(sender As Object, e As System.EventArgs) Handles ListView1.DoubleClick
        ' Only one res form may be open at a time. An already open one is focused instead of
        ' opening a second.
        If Application.OpenForms().OfType(Of res).Any Then
            msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
            res.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(oto00.Text) Then
            msgbox_f0("يرجى اختيار فاتورة لعرضها ")
            Exit Sub
        End If
        ' res is shown first, then the two global query strings keyed on the selected oto are set,
        ' and only then is res.t_Open_f_sale called.
        res.MdiParent = g_mainform
        res.Show()
        ' CInt turns the selected oto into an integer before it is placed in the SQL text.
        ' Non-numeric text throws here.
        SQLstr_f_sale = "SELECT * FROM f_sale WHERE oto=" & CInt(oto00.Text)
        ' Item lines are matched through the invoice's id_ky with a subquery, the same key
        ' fil_sf_sale uses.
        SQLstr_sf_sale = "SELECT * FROM sf_sale WHERE id_ky = (SELECT id_ky FROM f_sale WHERE oto=" & CInt(oto00.Text) & ")"
        res.t_Open_f_sale()
    End Sub
    ''' <summary>
    ''' Returns the ac_code for an exact account name, or "" when there is no row or the value is
    ''' NULL. It opens Conn only if it was not open and closes it only in that case, so a caller
    ''' already holding the connection open keeps it open.
    ''' </summary>
    Private Function LookupAccountCode(ByVal accountName As String) As String
        Using lookupCmd As New SqlCommand("SELECT ac_code FROM acounts WHERE ac_name = @ac_name", Conn)
            lookupCmd.Parameters.AddWithValue("@ac_name", accountName)
            Dim opened As Boolean = False
            If Conn.State <> ConnectionState.Open Then
                Conn.Open()
                opened = True
            End If
            Try
                Dim result As Object = lookupCmd.ExecuteScalar()
                If result Is Nothing OrElse IsDBNull(result) Then Return ""
                Return result.ToString()
            Finally
                If opened Then Conn.Close()
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Picking a date copies the picker's display text into the box that fill_all_sale parses.
    ''' </summary>
    Private Sub DTP1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Text
    End Sub
    Private Sub DTP2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text
        date_to.Text = DTP2.Text
    End Sub
    ''' <summary>
    ''' Each preset writes both bounds, and the first option only returns focus. Month and year
    ''' presets build day-first strings. The month end comes from DaysInMonth, for example 29 for
    ''' February in a leap year, giving "29/02/" plus the year.
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles reng.SelectedIndexChanged
        Select Case reng.Text
            Case "من تاريخ"
                reng.Focus()
                Exit Sub
            Case "اليوم"
                date_from.Text = DateTime.Today
                date_to.Text = DateTime.Today
                Exit Sub
            Case "الأمس"
                date_from.Text = DateAdd(DateInterval.Day, -1, DateTime.Today)
                date_to.Text = DateAdd(DateInterval.Day, -1, DateTime.Today)
                Exit Sub
            Case "الشهر الحالي"
                date_from.Text = CDate("01/" & Month(DateTime.Today).ToString.PadLeft(2, "0"c) & "/" & Year(DateTime.Today))
                date_to.Text = CDate(Date.DaysInMonth(Date.Now.Year, Date.Now.Month) & "/" & Month(DateTime.Today).ToString.PadLeft(2, "0"c) & "/" & Year(DateTime.Today))
                Exit Sub
            Case "العام الحالي"
                date_from.Text = CDate("01/01/" & Year(DateTime.Today))
                date_to.Text = CDate("31/12/" & Year(DateTime.Today))
                Exit Sub
            Case "العام السابق"
                date_from.Text = CDate("01/01/" & Year(DateTime.Today) - 1)
                date_to.Text = CDate("31/12/" & Year(DateTime.Today) - 1)
                Exit Sub
            Case "من البداية"
                ' The lower bound is the date part of SqlDateTime.MinValue, the earliest datetime
                ' SQL Server accepts, so every stored invoice falls in range. The upper bound is
                ' the last day of the current year.
                date_from.Text = System.Data.SqlTypes.SqlDateTime.MinValue.Value.Date
                date_to.Text = CDate("31/12/" & Year(DateTime.Today))
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' Text that IsDate cannot parse triggers a message and focus goes back to the box, so the date
    ''' parse in fill_all_sale normally gets a valid value.
    ''' </summary>
    Private Sub date_from_Leave(sender As Object, e As System.EventArgs) Handles date_from.Leave
        If IsDate(date_from.Text) = False Then
            MsgBox("تاريخ غير صالح")
            date_from.Focus()
            Exit Sub
        End If
    End Sub
    Private Sub date_to_Leave(sender As Object, e As System.EventArgs) Handles date_to.Leave
        If IsDate(date_to.Text) = False Then
            MsgBox("تاريخ غير صالح")
            date_to.Focus()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Opens the account picker filtered to customer accounts. On OK, subitems 2 and 3 of its
    ''' selected row fill the account code and name. The picker is disposed whatever the dialog
    ''' result.
    ''' </summary>
    Private Sub btn_k_Click(sender As System.Object, e As System.EventArgs) Handles btn_k.Click
        Dim fr As New acount_in
        fr.frms.Text = "re_sl"
        fr.ac_kind00.Text = "عميل"
        fr.s2.Text = "عميل"
        fr.s1.Text = ""
        fr.s1.Focus()
        fr.fill_all_acounts()
        fr.s1.Focus()
        If fr.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Me.ac_code0.Text = fr.ListView1.SelectedItems(0).SubItems(2).Text
            Me.ac_name0.Text = fr.ListView1.SelectedItems(0).SubItems(3).Text
        End If
        fr.Dispose()
    End Sub
    ''' <summary>
    ''' Each clear button blanks one filter, which makes its LIKE clause in fill_all_sale accept any
    ''' non-null value again.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        stor_name0.Text = ""
    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        box_name0.Text = ""
    End Sub
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        user0.Text = ""
    End Sub
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        mandop0.Text = ""
    End Sub
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        ' Blanking ac_code0 turns off the exact account match through the @ac_code = '' branch.
        ac_code0.Text = ""
        ac_name0.Text = ""
    End Sub
    ''' <summary>
    ''' When attached to a report's start-print event, sets the number of printed copies to c_print.
    ''' </summary>
    Private Sub ReportOnStartPrint(sender As Object, e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
End Class
