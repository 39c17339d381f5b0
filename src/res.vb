''' <summary>
''' Displays a saved sales invoice with its header and line items, and lets the caller switch its
''' main inputs between editable and read-only. The Load handler fills the store, cash-box and
''' sales-rep combos and shows or hides grid columns from per-user "True"/"False" flags.
''' t_Open_f_sale then fills a header table through SQLstr_f_sale and binds the header controls to
''' its current row, and fills DSet2 through SQLstr_sf_sale to drive the grid. The shared helpers
''' sum or search grid columns by index, so they depend on the designer's column order.
''' </summary>
Public Class res

    ''' <summary>
    ''' Disables the memo, reference, grid, store and cash-box inputs together. unlok_b re-enables
    ''' exactly the same set.
    ''' </summary>
    Sub lok_b()
        fs_memo.Enabled = False
        fs_ref.Enabled = False
        dg.Enabled = False
        stor_name.Enabled = False
        box_name.Enabled = False
    End Sub
    Sub unlok_b()
        fs_memo.Enabled = True
        fs_ref.Enabled = True
        dg.Enabled = True
        stor_name.Enabled = True
        box_name.Enabled = True
    End Sub
    Sub cleartxt()

    End Sub
    ''' <summary>
    ''' Resets the header to a blank invoice: the date becomes today and the time becomes now. Every
    ''' amount box becomes 0, so later Val() sums read 0 rather than an empty string.
    ''' </summary>
    Sub cleartxt2()
        s_date.EditValue = Date.Today
        s_time.EditValue = Date.Now
        fs_ref.Text = ""
        ac_code0.Text = ""
        ac_name0.Text = ""
        fs_total.Text = 0
        fs_khasm_p.Text = 0
        fs_khasm_c.Text = 0
        fs_safi.Text = 0
        fs_safi_a.Text = 0
        f_tax.Text = 0
        fs_madfo.Text = 0
        fs_baki.Text = 0
        fs_tak.Text = 0
        mandop.Text = ""
        TotalAmount.Text = 0.0
    End Sub

    ''' <summary>
    ''' The form is closed and disposed before kind_in is closed. On Error Resume Next lets any
    ''' error from that last call pass without a message.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
        On Error Resume Next

        kind_in.Close()
    End Sub


    Dim DSet1 As New DataSet
    Dim DSet2 As New DataSet
    Dim da1 As New SqlClient.SqlDataAdapter(SQLstr_f_sale, Conn)

    Dim CON As New ClassConvertNO
    Dim safi_am_0 As Double = 0


    Private Sub f_sale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Collapses the second split panel so only the first panel shows at start.
        Split1.Panel2Collapsed = True
        ' The "like '%%'" filter matches every non-null store name, so all stores are listed.
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ' Only accounts of one fixed kind are offered as cash boxes. The next call does the same
        ' for sales reps with a LIKE match.
        ComboBoxData_non(box_name, "acounts", "ac_name", "ac_kind='صندوق'", "ac_name")
        ComboBoxData_non(mandop, "acounts", "ac_name", "ac_kind like'%مندوب مبيعات%'", "ac_name")
        stor_name.Text = My.Settings.default_stor
        box_name.Text = def_box


        ' From here on, a column name missing from the grid raises an error that is skipped, so
        ' the remaining visibility settings still apply.
        On Error Resume Next

        ' Each flag is compared with the exact strings "True" and "False". Any other value leaves
        ' the column as the designer set it.
        If u_v_f1 = "True" Then
            dg.Columns("sf_k_unit_name").Visible = True
        ElseIf u_v_f1 = "False" Then
            dg.Columns("sf_k_unit_name").Visible = False
        End If
        If u_v_f2 = "True" Then
            dg.Columns("model").Visible = True
        ElseIf u_v_f2 = "False" Then
            dg.Columns("model").Visible = False
        End If

        ' The stock-balance column is hidden for every user, whatever the flags.
        dg.Columns("sf_raseed").Visible = False

        If u_v_f4 = "True" Then
            dg.Columns("sf_khasm_p").Visible = True
        ElseIf u_v_f4 = "False" Then
            dg.Columns("sf_khasm_p").Visible = False
        End If

        If u_v_f5 = "True" Then
            dg.Columns("sf_khasm_c").Visible = True
        ElseIf u_v_f5 = "False" Then
            dg.Columns("sf_khasm_c").Visible = False
        End If
        If u_v_f6 = "True" Then
            dg.Columns("serials").Visible = True
        ElseIf u_v_f6 = "False" Then
            dg.Columns("serials").Visible = False
        End If
        If u_v_f7 = "True" Then
            dg.Columns("shohna").Visible = True
        ElseIf u_v_f7 = "False" Then
            dg.Columns("shohna").Visible = False
        End If
        If u_reph_view = "True" Then
            dg.Columns("sf_reph").Visible = True
        ElseIf u_reph_view = "False" Then
            dg.Columns("sf_reph").Visible = False
        End If
        If u_cost_view = "True" Then
            dg.Columns("sf_cost").Visible = True
        ElseIf u_cost_view = "False" Then
            dg.Columns("sf_cost").Visible = False
        End If
        ' With tax on, the grid's tax column follows tax_view_a0, while the tax total box and its
        ' label follow tax_view0. With tax off, all three are hidden.
        If tax_ok0 = True Then
            dg.Columns("sf_tax").Visible = tax_view_a0
            f_tax.Visible = tax_view0
            lf_tax.Visible = tax_view0
        Else
            dg.Columns("sf_tax").Visible = False
            f_tax.Visible = False
            lf_tax.Visible = False
        End If

        If u_am_raseed = "True" Then
            am1.Visible = True
            am2.Visible = True
        ElseIf u_am_raseed = "False" Then
            am1.Visible = False
            am2.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Compares s with column c of each row, ignoring case, and returns the first matching row
    ''' index, or -1. Example: s = "ab" with row 2 holding "AB" returns 2. A cell whose Value is
    ''' Nothing raises NullReferenceException at ToString.
    ''' </summary>
    Public Shared Function checkGrid(ByVal s As String, ByVal dg As DataGridView, ByVal c As Short) As Integer
        Dim i As Short, result As Short = -1
        For i = 0 To dg.RowCount - 1
            If s.ToUpper() = dg.Item(c, i).Value.ToString().ToUpper Then
                result = i
                Exit For
            End If
        Next
        Return result
    End Function
    ''' <summary>
    ''' Adds Val() of every cell in column c. Val reads only the leading number and gives 0 for
    ''' text, so "12.5", "x" and "3" sum to 15.5.
    ''' </summary>
    Public Shared Function gerTotal(ByVal dg As DataGridView, ByVal c As Integer) As Decimal
        Dim i As Short, result As Decimal
        For i = 0 To dg.RowCount - 1
            result += Val(dg.Item(c, i).Value())
        Next
        Return result
    End Function
    ''' <summary>
    ''' Adds column c only for rows whose column w is numerically above 0. Example: c values 10 and
    ''' 20 with w values 5 and 0 give 10.
    ''' </summary>
    Public Shared Function gerTotal_tax(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal
        Dim i As Short, result As Decimal
        For i = 0 To dg.RowCount - 1
            If Val(dg.Item(w, i).Value()) > 0 Then
                result += Val(dg.Item(c, i).Value())
            Else
                result += 0
            End If
        Next
        Return result
    End Function
    ''' <summary>
    ''' Adds column c only for rows whose column w equals "True".
    ''' </summary>
    Public Shared Function gerTotal_shamel(ByVal dg As DataGridView, ByVal c As Integer, ByVal w As Integer) As Decimal
        Dim i As Short, result As Decimal
        For i = 0 To dg.RowCount - 1
            If dg.Item(w, i).Value() = "True" Then
                result += Val(dg.Item(c, i).Value())
            Else
                result += 0
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Sets the printed copy count from c_print each time printing starts.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub


    Sub t_Open_f_sale()

        Try
            Dim DSet As New DataSet
            ' The adapter opens and closes Conn itself because the connection is closed at this
            ' point.
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_f_sale, Conn)
            DSet.Clear()
            ' The table name is spelled "f_slae", and every binding path below must use that same
            ' spelling.
            da.Fill(DSet, "f_slae")

            ' Each control is bound to the current row of the header table. Binding the same
            ' property twice raises an error, and the Catch below shows it.
            oto.DataBindings.Add("Text", DSet, "f_slae.oto")
            fs_code.DataBindings.Add("text", DSet, "f_slae.fs_code")
            s_date.DataBindings.Add("EditValue", DSet, "f_slae.fs_date")
            s_time.DataBindings.Add("EditValue", DSet, "f_slae.fs_time")
            box_name.DataBindings.Add("text", DSet, "f_slae.box_name")
            stor_name.DataBindings.Add("Text", DSet, "f_slae.stor_name")
            mandop.DataBindings.Add("Text", DSet, "f_slae.mandop")
            fs_ref.DataBindings.Add("Text", DSet, "f_slae.fs_ref")
            ac_code0.DataBindings.Add("Text", DSet, "f_slae.ac_code")
            ac_name0.DataBindings.Add("Text", DSet, "f_slae.ac_name")
            fs_total.DataBindings.Add("Text", DSet, "f_slae.fs_total")
            fs_khasm_p.DataBindings.Add("Text", DSet, "f_slae.fs_khasm_p")
            fs_khasm_c.DataBindings.Add("Text", DSet, "f_slae.fs_khasm_c")
            fs_safi.DataBindings.Add("Text", DSet, "f_slae.fs_safi")
            f_tax.DataBindings.Add("Text", DSet, "f_slae.f_tax")
            fs_safi_a.DataBindings.Add("Text", DSet, "f_slae.fs_safi_a")
            fs_madfo.DataBindings.Add("Text", DSet, "f_slae.fs_madfo")
            fs_baki.DataBindings.Add("Text", DSet, "f_slae.fs_baki")
            fs_tak.DataBindings.Add("Text", DSet, "f_slae.fs_tak")
            fs_memo.DataBindings.Add("Text", DSet, "f_slae.fs_memo")
            id_ky.DataBindings.Add("Text", DSet, "f_slae.id_ky")

            ' This runs after the bindings are in place, so TotalAmount starts from the bound
            ' net-after-tax value.
            TotalAmount.Text = fs_safi_a.Text

        Catch exp As SqlClient.SqlException
            MsgBox(exp.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try


        Try

            ' Clears any rows already in the grid before it is bound again.
            dg.Rows.Clear()
            Conn.Open()
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_sf_sale, Conn)
            da.Fill(DSet2, "sf_sale")
            Conn.Close()

            ' No columns are generated from the data, so only designer columns show. They are
            ' mapped by index, with column 0 kept for the row number and columns 19 and 20 left
            ' unbound.
            dg.AutoGenerateColumns = False

            dg.Columns(1).DataPropertyName = "sf_k_code"
            dg.Columns(2).DataPropertyName = "sf_k_name"
            dg.Columns(3).DataPropertyName = "sf_k_unit_name"
            dg.Columns(4).DataPropertyName = "sf_raseed"
            dg.Columns(5).DataPropertyName = "sf_count"
            dg.Columns(6).DataPropertyName = "sf_sale"
            dg.Columns(7).DataPropertyName = "sf_b_total"
            dg.Columns(8).DataPropertyName = "sf_khasm_p"
            dg.Columns(9).DataPropertyName = "sf_khasm_c"
            dg.Columns(10).DataPropertyName = "sf_a_total"
            dg.Columns(11).DataPropertyName = "sf_tax"
            dg.Columns(12).DataPropertyName = "sf_total"
            dg.Columns(13).DataPropertyName = "sf_cost"
            dg.Columns(14).DataPropertyName = "sf_reph"
            dg.Columns(15).DataPropertyName = "serials"
            dg.Columns(16).DataPropertyName = "shohna"
            dg.Columns(17).DataPropertyName = "tot"
            dg.Columns(18).DataPropertyName = "fs_code"
            dg.Columns(21).DataPropertyName = "model"
            dg.Columns(22).DataPropertyName = "edit"
            dg.Columns(23).DataPropertyName = "wasf"
            dg.Columns("id_ky1").DataPropertyName = "id_ky"
            dg.Columns("shamel").DataPropertyName = "shamel"

            ' Binding DataSource and then DataMember makes the grid show the "sf_sale" table of
            ' DSet2.
            dg.DataSource = DSet2
            dg.DataMember = "sf_sale"

        Catch exp As SqlClient.SqlException
            MsgBox(exp.Message, MsgBoxStyle.Critical, "SQL Error")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' Closes Conn whether or not the fill succeeded, because Conn was opened by hand
            ' above.
            Conn.Close()
        End Try

        ' Column 5 holds sf_count, so unit_count shows the total quantity across all lines.
        unit_count.Text = Val(gerTotal(dg, 5))
        Dim i As Integer = 0
        ' Writes a 1-based line number into column 0 of each row. Example: three rows get 1, 2 and
        ' 3.
        For i = 0 To dg.RowCount - 1
            dg.Rows(i).Cells(0).Value = i + 1
        Next

    End Sub


    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

        On Error Resume Next
        ' Works only when a row is selected; otherwise it shows a message asking the user to pick
        ' an item.
        If dg.SelectedRows.Count > 0 Then
            If dg.Columns(e.ColumnIndex).Index = -1 Then Exit Sub

            ' A click on the "edit" column copies the selected row's name, serials, shipment and
            ' description into kind_prop. It marks that form's mode as "edit" and shows it
            ' modally.
            If dg.Columns(e.ColumnIndex).Name = "edit" Then

                kind_prop.Lbl1.Text = dg.SelectedRows(0).Cells("sf_k_name").Value
                kind_prop.serials.Text = dg.SelectedRows(0).Cells("serials").Value
                kind_prop.shohna.Text = dg.SelectedRows(0).Cells("shohna").Value
                kind_prop.wasf.Text = dg.SelectedRows(0).Cells("wasf").Value
                kind_prop.frm.Text = "edit"
                kind_prop.f.Text = "_000_afdal11"

                kind_prop.ShowDialog()

            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If

    End Sub


    Private Sub dg_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dg.CellFormatting


        With dg

            ' Sets whole-grid row colours, Gainsboro for normal rows and GhostWhite for alternate
            ' rows, each time a cell is formatted.
            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.GhostWhite

        End With
    End Sub


End Class
