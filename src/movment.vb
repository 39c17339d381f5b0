''' <summary>
''' Criteria of the movement reports printed on r_movment: one item (kind00 "k"), a whole store
''' (kind00 "s") or a shipment (shohna0). The movements come from all_counts, signed as stock
''' moves: a positive quantity is an income (وارد), a negative one an issue (منصرف).
''' </summary>
Public Class movment

    ''' <summary>
    ''' A failure while reading the movement types from all_counts is ignored. The "all movements"
    ''' entry is then inserted at index 0 of that list either way.
    ''' </summary>
    Private Sub movment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxData_non3(stor_name0, "stors", "stor_name", "stor_name")
        Try
            ComboBoxData_non3(haraka0, "all_counts", "x", "x")
        Catch
        End Try
        haraka0.Items.Insert(0, "جميع الحركات")
    End Sub

    ''' <summary>
    ''' The store id is looked up on every change of the text. Any error only closes the connection,
    ''' so stor_id0 keeps its previous value.
    ''' </summary>
    Private Sub stor_name0_TextChanged(sender As Object, e As EventArgs) Handles stor_name0.TextChanged
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT stor_id FROM stors WHERE stor_name=@stor_name", Conn)
            cmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name0.Text
            Conn.Open()
            stor_id0.Text = NZ(cmd.ExecuteScalar()).ToString
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    Private Sub haraka0_TextChanged(sender As Object, e As EventArgs) Handles haraka0.TextChanged
        ' haraka00 holds the filter that print_list actually uses. The "all movements" entry maps
        ' to an empty value, which means no movement-type condition.
        haraka00.Text = If(haraka0.Text = "جميع الحركات", "", haraka0.Text)
    End Sub

    ''' <summary>
    ''' to_hj fills the Hijri boxes from the Gregorian ones, and to_mi does the reverse. Because
    ''' errors are skipped, a from-date that fails to convert still lets the to-date convert.
    ''' </summary>
    Sub to_hj()
        On Error Resume Next
        date_from_h.Text = DateConvert(CDate(date_from.Text))
        date_to_h.Text = DateConvert(CDate(date_to.Text))
    End Sub
    Sub to_mi()
        On Error Resume Next
        date_from.Text = DateConvert(date_from_h.Text)
        date_to.Text = DateConvert(date_to_h.Text)
    End Sub

    ''' <summary>
    ''' Every preset except "من تاريخ" fills both Gregorian boxes and then reaches to_hj, so the
    ''' Hijri boxes follow. "من تاريخ" only moves focus to the from-date box.
    ''' </summary>
    Private Sub reng_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles reng.SelectionChangeCommitted
        Try
            Select Case reng.Text
                Case "من تاريخ"
                    date_from.Focus()
                    Exit Sub
                Case "اليوم"
                    date_from.Text = Format(Date.Today, "dd/MM/yyyy")
                    date_to.Text = Format(Date.Today, "dd/MM/yyyy")
                Case "الأمس"
                    date_from.Text = Format(Date.Today.AddDays(-1), "dd/MM/yyyy")
                    date_to.Text = Format(Date.Today.AddDays(-1), "dd/MM/yyyy")
                Case "الأسبوع الحالي"
                    ' The week runs Saturday to Friday.
                    Dim FirstDayOfWeek As Date = Date.Today.AddDays(-1 * ((Date.Today.DayOfWeek + 1) Mod 7))
                    ' E.g. on a Wednesday, DayOfWeek is 3 and (3+1) Mod 7 = 4, so the week starts
                    ' four days back on Saturday. On a Saturday (6), 7 Mod 7 = 0 gives today
                    ' itself.
                    date_from.Text = Format(FirstDayOfWeek, "dd/MM/yyyy")
                    date_to.Text = Format(FirstDayOfWeek.AddDays(6), "dd/MM/yyyy")
                Case "الشهر الحالي"
                    date_from.Text = Format(New Date(Year(Date.Today), Month(Date.Today), 1), "dd/MM/yyyy")
                    ' DaysInMonth gives the last day of the month, e.g. 29 for February of a leap
                    ' year.
                    date_to.Text = Format(New Date(Year(Date.Today), Month(Date.Today), Date.DaysInMonth(Year(Date.Today), Month(Date.Today))), "dd/MM/yyyy")
                Case "العام الحالي"
                    date_from.Text = "01/01/" & Year(Date.Today)
                    date_to.Text = "31/12/" & Year(Date.Today)
                Case "العام السابق"
                    date_from.Text = "01/01/" & (Year(Date.Today) - 1)
                    date_to.Text = "31/12/" & (Year(Date.Today) - 1)
                Case "من البداية"
                    ' "From the start" reads mindate from prop. A value that CDate cannot read
                    ' throws, and the catch leaves both boxes as they were.
                    date_from.Text = Format(CDate(DLookup2("mindate", "prop").ToString), "dd/MM/yyyy")
                    date_to.Text = "31/12/" & Year(Date.Today)
            End Select
            to_hj()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The Hijri presets fill the _h boxes (a month or a year ends on the 1st of the next one)
    ''' and convert them; the day and week presets are the Gregorian ones.
    ''' </summary>
    Private Sub reng2_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles reng2.SelectionChangeCommitted
        Try
            ' DateConvert of today is split on "/" as day, month and year, so m and y are the
            ' current Hijri month and year.
            Dim p() As String = DateConvert(Date.Today).Split("/"c)
            Dim m As Integer = Val(p(1))
            Dim y As Integer = Val(p(2))
            Select Case reng2.Text
                Case "الشهر الحالي"
                    date_from_h.Text = "01/" & m.ToString("00") & "/" & y
                    ' A month runs to the 1st of the next one. E.g. month 5 of year y gives
                    ' 01/06/y, and month 12 rolls over to 01/01 of y+1.
                    date_to_h.Text = If(m = 12, "01/01/" & (y + 1), "01/" & (m + 1).ToString("00") & "/" & y)
                ' "من البداية" here takes the current Hijri year, not prop's mindate as the
                ' Gregorian preset does.
                Case "العام الحالي", "من البداية"
                    date_from_h.Text = "01/01/" & y
                    date_to_h.Text = "01/01/" & (y + 1)
                Case "العام السابق"
                    date_from_h.Text = "01/01/" & (y - 1)
                    date_to_h.Text = "01/01/" & y
                Case "من تاريخ"
                    date_from_h.Focus()
                    Exit Sub
                Case Else
                    ' The day and week presets are handed to the Gregorian handler through reng's
                    ' text. That handler fills the Hijri boxes itself, which is why this handler
                    ' exits instead of running to_mi.
                    reng.Text = reng2.Text
                    reng_SelectionChangeCommitted(reng, e)
                    Exit Sub
            End Select
            to_mi()
        Catch ex As Exception
            Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Leaving either Hijri box converts both of them back into the Gregorian boxes; leaving a
    ''' Gregorian box does the reverse.
    ''' </summary>
    Private Sub date_from_h_Leave(sender As Object, e As EventArgs) Handles date_from_h.Leave, date_to_h.Leave
        to_mi()
    End Sub

    Private Sub date_from_Leave(sender As Object, e As EventArgs) Handles date_from.Leave, date_to.Leave
        to_hj()
    End Sub

    ''' <summary>
    ''' kind_in_2 copies the item it returns into the default instance; a form opened with New
    ''' reads the pick back from the picker's list.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        kind_in_2.frms.Text = "movment"
        kind_in_2.s1.Text = ""
        ' The item is read from subitems 1 to 3 of the picked row. A cancelled dialog or an empty
        ' selection keeps the previous item.
        If kind_in_2.ShowDialog() = DialogResult.OK AndAlso kind_in_2.ListView1.SelectedItems.Count > 0 Then
            k_code0.Text = kind_in_2.ListView1.SelectedItems(0).SubItems(1).Text
            k_name0.Text = kind_in_2.ListView1.SelectedItems(0).SubItems(2).Text
            k_unit_name0.Text = kind_in_2.ListView1.SelectedItems(0).SubItems(3).Text
        End If
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' print_list attaches this to each report's StartPrint, so the copy count comes from c_print
    ''' at the moment printing starts.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Either box failing IsDate stops the report.
        If Not IsDate(date_from.Text) Or Not IsDate(date_to.Text) Then
            msgbox_f0("يجب كتابة معايير التقرير")
            Exit Sub
        End If
        If kind00.Text = "k" And k_code0.Text = "" Then
            msgbox_f0("يرجى اختيار الصنف")
            Exit Sub
        End If
        print_list()
    End Sub

    Public Sub print_list()
        Try
            Dim d_from As Date = CDate(date_from.Text)
            Dim d_to As Date = CDate(date_to.Text)
            ' Rows with a zero quantity are left out. The Date-typed parameters compare against
            ' fs_date by calendar day.
            Dim sql As String = "SELECT * FROM all_counts WHERE fs_date >= @from_date AND fs_date <= @to_date AND first_count <> 0"
            ' Each optional condition is added only when its box is filled. All parameters are
            ' still added, and those the text does not use are simply ignored.
            If stor_name0.Text <> "" Then sql &= " AND stor_name=@stor_name"
            If k_code0.Text <> "" Then sql &= " AND k_code=@k_code AND k_unit_name=@k_unit_name"
            If shohna0.Text <> "" Then sql &= " AND shohna=@shohna"
            If haraka00.Text <> "" Then sql &= " AND x=@x"
            ' Sorting by code, unit, then date keeps each item's rows together and in time order,
            ' so the per-item reset below sees each item once.
            sql &= " ORDER BY k_code, k_unit_name, fs_date"
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.Add("@from_date", SqlDbType.Date).Value = d_from
            cmd.Parameters.Add("@to_date", SqlDbType.Date).Value = d_to
            cmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name0.Text
            cmd.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code0.Text
            cmd.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name0.Text
            cmd.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = shohna0.Text
            cmd.Parameters.Add("@x", SqlDbType.NVarChar).Value = haraka00.Text
            Dim src As New DataSet
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(src, "all_counts")

            ' One item over all movements starts from its balance before the period.
            Dim ras As Decimal = 0
            ' The opening balance applies only to a single item with no movement-type or shipment
            ' filter. It is the sum of all signed quantities before d_from, limited to the store
            ' when one is chosen. E.g. +100 and -30 earlier give 70.
            If k_code0.Text <> "" And haraka00.Text = "" And shohna0.Text = "" Then
                Dim c2 As New SqlClient.SqlCommand("SELECT ISNULL(SUM(first_count),0) FROM all_counts WHERE fs_date < @from_date AND k_code=@k_code AND k_unit_name=@k_unit_name" & If(stor_name0.Text <> "", " AND stor_name=@stor_name", ""), Conn)
                c2.Parameters.Add("@from_date", SqlDbType.Date).Value = d_from
                c2.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code0.Text
                c2.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name0.Text
                c2.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name0.Text
                Conn.Open()
                ras = NZ(c2.ExecuteScalar())
                Conn.Close()
            End If

            Dim ds As New DataSet
            Dim t As DataTable = ds.Tables.Add("movment")
            For Each col As String In New String() {"h_code", "h_date", "h_date_h", "xx", "h_in", "h_out", "ras", "wasf"}
                t.Columns.Add(col)
            Next
            If k_code0.Text <> "" And haraka00.Text = "" And shohna0.Text = "" Then
                ' This row carries the opening balance as the first ras. With an opening balance
                ' of 70, a later +10 shows 80.
                t.Rows.Add("", Format(d_from, "dd/MM/yyyy"), date_from_h.Text, "رصيد سابق", "", "", ras, "")
            End If
            Dim key As String = ""
            For Each r As DataRow In src.Tables(0).Rows
                ' Several items (store or shipment report) keep a running balance each.
                If k_code0.Text = "" And key <> r("k_code").ToString & "|" & r("k_unit_name").ToString Then
                    key = r("k_code").ToString & "|" & r("k_unit_name").ToString
                    ras = 0
                End If
                ' A positive q goes to h_in. A negative q goes to h_out without its sign, e.g. -7
                ' shows 7 and lowers ras by 7.
                Dim q As Decimal = NZ(r("first_count"))
                ras += q
                t.Rows.Add(r("fs_code").ToString, If(IsDBNull(r("fs_date")), "", Format(r("fs_date"), "dd/MM/yyyy")), r("fs_date_h").ToString, r("x").ToString,
                           If(q > 0, q.ToString, ""), If(q < 0, (-q).ToString, ""), ras,
                           If(k_code0.Text = "", r("k_code").ToString & " - " & r("k_unit_name").ToString, ""))
            Next

            Dim rpt As New r_movment
            Try
                ' A logo that cannot be loaded leaves the picture empty.
                rpt.Pic.Image = ImageCopy(logopath)
            Catch
            End Try
            rpt.copmpany.Text = copmpany_a_t
            rpt.et1.Text = eta_t
            rpt.user.Text = My.Settings.user_in
            ' The title checks for an item first, then for a shipment; only when both are empty is
            ' it a store report.
            rpt.xrLabel17.Text = If(k_code0.Text <> "", "حركة صنف", If(shohna0.Text <> "", "تقرير شحنة : " & shohna0.Text, "حركة مخزن"))
            rpt.stor_name0.Text = stor_name0.Text
            rpt.haraka0.Text = haraka0.Text
            rpt.k_code0.Text = k_code0.Text
            rpt.k_name0.Text = k_name0.Text
            rpt.k_unit_name0.Text = k_unit_name0.Text
            ' The report reads the movment table built above, not an adapter of its own. Each
            ' label is bound to one column of that table.
            rpt.DataAdapter = Nothing
            rpt.DataMember = "movment"
            rpt.DataSource = ds
            rpt.h_code.DataBindings.Add(New XRBinding("Text", ds, "movment.h_code"))
            rpt.h_date.DataBindings.Add(New XRBinding("Text", ds, "movment.h_date"))
            rpt.h_date_h.DataBindings.Add(New XRBinding("Text", ds, "movment.h_date_h"))
            rpt.xx.DataBindings.Add(New XRBinding("Text", ds, "movment.xx"))
            rpt.h_in.DataBindings.Add(New XRBinding("Text", ds, "movment.h_in"))
            rpt.h_out.DataBindings.Add(New XRBinding("Text", ds, "movment.h_out"))
            rpt.ras.DataBindings.Add(New XRBinding("Text", ds, "movment.ras"))
            rpt.XrLabel4.DataBindings.Add(New XRBinding("Text", ds, "movment.wasf"))
            rpt.PrinterName = u_else_printer
            AddHandler rpt.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
            rpt.ShowPreview()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
