' Lists the rows of t_group in ListView1 and, when a group is selected, fills units_list with the
' kinds_units rows whose touch_gr matches it, fetching each item's name from kinds. Both loaders
' open the shared Conn themselves and close it in a Finally block. The edit and view actions pass
' the selected group to the t_group form: they set its mode labels and the shared query strings
' SQLstr_t_group and SQLstr_t_group_units, then call its two loaders. Printing copies ListView1
' into a new DataTable inside dsa and binds its columns to a k01 report. Other buttons check
' u_level and a per-user flag before they open other forms.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Printing
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Public Class all_groups


    ''' <summary>
    ''' Holds the data set that the k01 report binds to. Button6_Click replaces it on every print.
    ''' </summary>
    Dim dsa As New DataSet
    Dim da As SqlDataAdapter

    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' Fills ListView1 from t_group. The oto value becomes the item's Text, and g_nom, g_name and
    ''' g_desc become subitems 1 to 3. The other forms rely on these positions.
    ''' </summary>
    Sub fill_all_kinds()
        ListView1.Items.Clear()
        ' Conn is shared and Open throws if it is already open, so it must be closed on entry. The
        ' Finally below closes it even if Fill or the loop throws.
        Conn.Open()
        Try
        Dim d_Sel As String = String.Empty
        Dim r As Integer
        d_Sel = "SELECT * from t_group  "
        Dim cmd As New SqlCommand(d_Sel, Conn)
        Dim adp As New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        adp.Fill(ds, "Table")

        For r = 0 To ds.Tables(0).Rows.Count - 1
            Dim ss(5) As String
            ss(0) = ds.Tables(0).Rows(r).Item("oto").ToString
            ss(1) = ds.Tables(0).Rows(r).Item("g_nom").ToString
            ss(2) = ds.Tables(0).Rows(r).Item("g_name").ToString
            ss(3) = ds.Tables(0).Rows(r).Item("g_desc").ToString
            ' The g_on_of value is shown inverted: a true value gives "لا" and a false value gives
            ' "نعم". CBool must be able to parse its text form, such as "True" or "1".
            If CBool(ds.Tables(0).Rows(r).Item("g_on_of").ToString) Then
                ss(4) = "لا"
            Else
                ss(4) = "نعم"
            End If

            Dim lvi As New ListViewItem(ss)
            ListView1.Items.Add(lvi)

        Next
        Finally
            Conn.Close()
        End Try
        ' After a reload no group is selected, so the units of the previously chosen group are
        ' cleared.
        units_list.Items.Clear()

    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        fill_all_kinds()

    End Sub
    ''' <summary>
    ''' Builds a DataTable that mirrors a ListView. Each column's Tag becomes a column name, and
    ''' each item's subitem texts become one row. Because of On Error Resume Next, any failing
    ''' statement is skipped. For example, a duplicate Tag name or a table that already has columns
    ''' makes Columns.Add fail silently, since Clear removes rows but keeps columns.
    ''' </summary>
    Shared Sub FromListView(table As DataTable, lvw As ListView)

        Dim i, columns As Integer

        On Error Resume Next
        table.Clear()
        columns = lvw.Columns.Count

        For i = 0 To lvw.Columns.Count - 1
            table.Columns.Add(lvw.Columns(i).Tag)
        Next

        For Each lvwitm As ListViewItem In lvw.Items
            ' Sized to exactly the column count. If an item has fewer subitems, the failing read
            ' is skipped, that slot stays Nothing, and j still advances.
            Dim arr(columns - 1) As Object
            Dim j As Integer = 0
            While j < columns
                arr(j) = lvwitm.SubItems(j).Text
                j = j + 1
            End While
            table.Rows.Add(arr)
        Next
    End Sub
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        On Error Resume Next
        ' Copies the group's oto and g_nom into oto0 and touch_gr0. touch_gr0 is the filter that
        ' units_list_fill uses.
        If ListView1.SelectedItems.Count > 0 Then
            oto0.Text = ListView1.SelectedItems(0).Text
            touch_gr0.Text = ListView1.SelectedItems(0).SubItems(1).Text
            units_list_fill()
            ' When the group has no units, Items(0) throws and On Error Resume Next skips the
            ' selection.
            units_list.Items(0).Selected = True

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The check blocks only users whose level is "مستخدم" and who lack the flag. Every other
        ' level passes.
        If u_level = "مستخدم" And Not u_b03 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        Else
            If String.IsNullOrEmpty(oto0.Text) Then
                msgbox_f0("يرجى اختيار مجموعة للتعديل عليها ")
                Exit Sub
            Else
                t_group.hala.Text = "edit"
                t_group.hala2.Text = "تعديل "

                t_group.oto.Text = oto.Text


                t_group.Show()
                ' Both values are quoted through SqlLiteral and are set before t_Open_kinds and
                ' k_open are called.
                SQLstr_t_group = "SELECT * FROM t_group WHERE oto=" & SqlLiteral(oto0.Text)
                SQLstr_t_group_units = "SELECT * FROM kinds_units WHERE touch_gr=" & SqlLiteral(touch_gr0.Text)
                t_group.t_Open_kinds()
                t_group.k_open()


            End If
        End If

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
        units_list_fill()
    End Sub
    ''' <summary>
    ''' Loads the selected group's units ordered by touch, passing touch_gr0 as a parameter. Any
    ''' failure, including Conn.Open, is shown in a message box rather than thrown, and Finally
    ''' closes Conn.
    ''' </summary>
    Sub units_list_fill()

        units_list.Items.Clear()
        Try
        Conn.Open()
        Dim d_Sel As String = String.Empty

        Dim r As Integer
        d_Sel = "SELECT * from kinds_units where touch_gr=@touch_gr ORDER BY touch"
        Dim cmd As New SqlCommand(d_Sel, Conn)
        cmd.Parameters.AddWithValue("@touch_gr", touch_gr0.Text)
        Dim adp As New SqlDataAdapter(cmd)
        Dim ds As New DataSet
        adp.Fill(ds, "Table")

        For r = 0 To ds.Tables(0).Rows.Count - 1
            ' ss(0) is never set, so each item's Text is empty and the data starts at subitem 1.
            Dim ss(5) As String
            ss(1) = ds.Tables(0).Rows(r).Item("k_code").ToString
            ' Runs one DLookup per unit row, keyed on that row's k_code.
            ss(2) = DLookup("k_name", "kinds", "k_code=" & SqlLiteral(ds.Tables(0).Rows(r).Item("k_code").ToString()))
            ss(3) = ds.Tables(0).Rows(r).Item("k_unit_name").ToString
            ss(4) = ds.Tables(0).Rows(r).Item("k_unit_barcode").ToString
            ss(5) = ds.Tables(0).Rows(r).Item("touch").ToString


            Dim lvi As New ListViewItem(ss)
            units_list.Items.Add(lvi)

        Next
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Does the same as the edit button but in view mode, and without the permission check.
    ''' </summary>
    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        If String.IsNullOrEmpty(oto0.Text) Then
            msgbox_f0("يرجى اختيار مجموعة للعرض ")
            Exit Sub
        Else
            t_group.hala.Text = "veiw"
            t_group.hala2.Text = "عرض "

            t_group.oto.Text = oto.Text


            t_group.Show()
            SQLstr_t_group = "SELECT * FROM t_group WHERE oto=" & SqlLiteral(oto0.Text)
            SQLstr_t_group_units = "SELECT * FROM kinds_units WHERE touch_gr=" & SqlLiteral(touch_gr0.Text)
            t_group.t_Open_kinds()
            t_group.k_open()


        End If
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And Not u_b05 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        Else

            Dim FRM As New movment
            FRM.MdiParent = g_mainform
            FRM.Show()
            FRM.reng.Text = "الشهر الحالي"
            ' Builds the first day of the current month as day/month/year text; for month 3 this
            ' is "01/03/" followed by the year. CDate parses it with the current culture, so a
            ' day-first date format is assumed.
            FRM.date_from.Text = CDate("01/" + Month(Date.Today).ToString.PadLeft(2, "0"c) + "/" + CStr(Year(Date.Today)))
            ' DaysInMonth supplies the last day, so for month 3 the string starts with "31/03/".
            FRM.date_to.Text = CDate(CStr(Date.DaysInMonth(Date.Now.Year, Date.Now.Month)) + "/" + Month(Date.Today).ToString.PadLeft(2, "0"c) + "/" + CStr(Year(Date.Today)))
            FRM.haraka0.Text = "جميع الحركات"
            FRM.haraka00.Text = ""
            FRM.stor_name0.Text = My.Settings.default_stor
            If ListView1.SelectedItems.Count > 0 Then
                FRM.k_code0.Text = ListView1.SelectedItems(0).SubItems(1).Text
                FRM.k_name0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                FRM.k_unit_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text

            End If
            FRM.Focus()


        End If
    End Sub

    Private Sub Button12_Click_1(sender As Object, e As EventArgs)
        MsgBox(DLast("oto", "puy_price", "all_puy_price", "k_code='10023'"))
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And Not u_b06 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        Else

            Dim stor_b As New stor_balanc
            stor_b.MdiParent = g_mainform
            stor_b.Show()
            stor_b.stor_name0.Text = My.Settings.default_stor
            stor_b.Focus()
        End If

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)

        If u_level = "مستخدم" And Not u_b08 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        Else
            Dim eos_n As New edit_salePrice
            eos_n.MdiParent = g_mainform
            eos_n.Show()
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And Not u_b07 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        Else


        End If
    End Sub


    ''' <summary>
    ''' Opens the movement form for the current month like Button7_Click, but does not take a
    ''' selected row, and it focuses shohna0.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs)
        If u_level = "مستخدم" And Not u_b05 Then
            msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
            Exit Sub
        Else

            Dim FRM As New movment
            FRM.MdiParent = g_mainform
            FRM.Show()
            FRM.reng.Text = "الشهر الحالي"
            FRM.date_from.Text = CDate("01/" + Month(Date.Today).ToString.PadLeft(2, "0"c) + "/" + CStr(Year(Date.Today)))
            FRM.date_to.Text = CDate(CStr(Date.DaysInMonth(Date.Now.Year, Date.Now.Month)) + "/" + Month(Date.Today).ToString.PadLeft(2, "0"c) + "/" + CStr(Year(Date.Today)))
            FRM.haraka0.Text = "جميع الحركات"
            FRM.haraka00.Text = ""
            FRM.stor_name0.Text = My.Settings.default_stor
            FRM.shohna0.Focus()
        End If

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
        Dim order_table As New DataTable
        ' The column Tags of ListView1 become the DataTable column names, and the report bindings
        ' in print_rep look columns up by those names.
        FromListView(order_table, ListView1)

        ' The report binds member "table1". An unnamed table gets the default name Table1 only
        ' when it is the first added to dsa, so each click starts from a new, empty dsa.
        dsa = New DataSet
        dsa.Tables.Add(order_table)


        print_rep()
    End Sub
    ''' <summary>
    ''' Builds the k01 report. It sets the logo (only when the file exists), the header texts and
    ''' the user name, then binds each field to a column of dsa's table1 and opens a preview.
    ''' </summary>
    Sub print_rep()
        Dim tag As New k01

        If IO.File.Exists(logopath) Then
            tag.Pic.Image = Image.FromFile(logopath)
        End If
        tag.copmpany.Text = copmpany_a_t
        tag.et1.Text = eta_t
        tag.user.Text = My.Settings.user_in


        ' Clears the three data properties before assigning new ones, so that the report takes dsa
        ' as a fresh source.
        tag.DataAdapter = Nothing
        tag.DataMember = Nothing
        tag.DataSource = Nothing
        tag.DataAdapter = da
        tag.DataMember = "table1"
        tag.DataSource = dsa

        Dim b As XRBinding
        Dim b1 As XRBinding
        Dim b2 As XRBinding
        Dim b3 As XRBinding
        Dim b4 As XRBinding
        Dim b6 As XRBinding
        Dim b7 As XRBinding
        Dim b8 As XRBinding
        Dim b9 As XRBinding


        ' Each binding maps a report control's Text to one column of table1, in the form
        ' "table1.column".
        b = New XRBinding("Text", dsa, "table1.k_code")
        tag.k_code.DataBindings.Add(b)
        b1 = New XRBinding("Text", dsa, "table1.k_name")
        tag.k_name.DataBindings.Add(b1)
        b2 = New XRBinding("Text", dsa, "table1.k_unit_name")
        tag.k_unit_name.DataBindings.Add(b2)
        b3 = New XRBinding("Text", dsa, "table1.k_uint_puy0")
        tag.k_uint_puy.DataBindings.Add(b3)
        b4 = New XRBinding("Text", dsa, "table1.k_unit_price1")
        tag.k_unit_price1.DataBindings.Add(b4)

        b6 = New XRBinding("Text", dsa, "table1.raseed")
        tag.raseed.DataBindings.Add(b6)
        b7 = New XRBinding("Text", dsa, "table1.les_count")
        tag.les_count.DataBindings.Add(b7)
        b8 = New XRBinding("Text", dsa, "table1.kind1")
        tag.kind1.DataBindings.Add(b8)
        b9 = New XRBinding("Text", dsa, "table1.k_unit_barcode")
        tag.k_unit_barcode.DataBindings.Add(b9)

        tag.PrinterName = u_invoice_printer
        ' The handler runs when printing starts and sets the copy count at that moment.
        AddHandler tag.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        tag.ShowPreview()

    End Sub
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' Copies is a Short, so the value of c_print must convert to a number within that range.
        e.PrintDocument.PrinterSettings.Copies = CShort(c_print)
    End Sub
    ''' <summary>
    ''' Doubles each single quote and wraps the result in quotes, so ab'c becomes 'ab''c'. Nothing
    ''' is treated as an empty string and gives ''.
    ''' </summary>
    Private Shared Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then value = String.Empty
        Return "'" & value.Replace("'", "''") & "'"
    End Function


End Class
