''' <summary>
''' Criteria of the store contents report (stor_balanc0): the current balance of every item and
''' unit of one store from f_in, or of one item picked through kind_in_2, with its re-order level.
''' </summary>
Public Class stor_balanc

    Private Sub stor_balanc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The store list is filled here when the form loads; the report button refuses to run
        ' until a store is chosen.
        ComboBoxData_non3(stor_name0, "stors", "stor_name", "stor_name")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        kind_in_2.frms.Text = "stor_balanc"
        kind_in_2.s1.Text = ""
        ' Nothing is copied unless the picker returns OK with a row selected, so cancelling keeps
        ' the item already picked; sub-items 1, 2 and 3 give code, name and unit.
        If kind_in_2.ShowDialog() = DialogResult.OK AndAlso kind_in_2.ListView1.SelectedItems.Count > 0 Then
            k_code0.Text = kind_in_2.ListView1.SelectedItems(0).SubItems(1).Text
            k_name0.Text = kind_in_2.ListView1.SelectedItems(0).SubItems(2).Text
            k_unit_name0.Text = kind_in_2.ListView1.SelectedItems(0).SubItems(3).Text
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Emptying k_code0 turns off the item filter in Button9_Click, so the report covers every
        ' item in the store.
        k_code0.Text = "" : k_name0.Text = "" : k_unit_name0.Text = ""
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' This runs when printing starts from the preview (attached in Button9_Click) and applies
        ' the copy count from c_print.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If String.IsNullOrEmpty(stor_name0.Text) Then
            msgbox_f0("يرجى اختيار المخزن")
            Exit Sub
        End If
        Try
            ' les_count takes the largest re-order level among the kinds_frist_r rows for the same
            ' item, unit and store, and is NULL when there is no such row.
            Dim sql As String = "SELECT f.k_code, f.k_name, f.k_unit_name, f.raseed, f.k_uint_puy, f.k_unit_price1, f.k_kind1 AS kind1, f.k_unit_barcode, " &
                "(SELECT MAX(r.les_count) FROM kinds_frist_r r WHERE r.k_code=f.k_code AND r.k_unit_name=f.k_unit_name AND r.stor_name=f.stor_name) AS les_count " &
                "FROM f_in f WHERE f.stor_name=@stor_name"
            ' The filter matches both code and unit because f_in holds one row per unit of an
            ' item. The two item parameters are added even when this text is not appended.
            If k_code0.Text <> "" Then sql &= " AND f.k_code=@k_code AND f.k_unit_name=@k_unit_name"
            ' With zero0 unchecked, only rows whose balance is exactly 0 are hidden; negative
            ' balances still appear.
            If Not zero0.Checked Then sql &= " AND f.raseed <> 0"
            sql &= " ORDER BY f.k_code"
            Dim cmd As New SqlClient.SqlCommand(sql, Conn)
            cmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name0.Text
            cmd.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code0.Text
            cmd.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name0.Text
            Dim ds As New DataSet
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(ds, "table1")

            Dim r As New stor_balanc0
            Try
                ' If the logo can't be loaded, the report is shown without it.
                r.Pic.Image = ImageCopy(logopath)
            Catch
            End Try
            r.copmpany.Text = copmpany_a_t
            r.et1.Text = eta_t
            r.user.Text = My.Settings.user_in
            r.stor_name0.Text = stor_name0.Text
            ' The report is fed the filled DataSet, and every binding names table1 to match
            ' DataMember.
            r.DataAdapter = Nothing
            r.DataMember = "table1"
            r.DataSource = ds
            r.k_code.DataBindings.Add(New XRBinding("Text", ds, "table1.k_code"))
            r.k_name.DataBindings.Add(New XRBinding("Text", ds, "table1.k_name"))
            r.k_unit_name.DataBindings.Add(New XRBinding("Text", ds, "table1.k_unit_name"))
            r.k_uint_puy.DataBindings.Add(New XRBinding("Text", ds, "table1.k_uint_puy"))
            r.k_unit_price1.DataBindings.Add(New XRBinding("Text", ds, "table1.k_unit_price1"))
            r.raseed.DataBindings.Add(New XRBinding("Text", ds, "table1.raseed"))
            r.les_count.DataBindings.Add(New XRBinding("Text", ds, "table1.les_count"))
            r.kind1.DataBindings.Add(New XRBinding("Text", ds, "table1.kind1"))
            r.k_unit_barcode.DataBindings.Add(New XRBinding("Text", ds, "table1.k_unit_barcode"))
            r.PrinterName = u_else_printer
            AddHandler r.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
            r.ShowPreview()
        Catch ex As Exception
            ' Conn is closed in case the failure left it open.
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub
End Class
