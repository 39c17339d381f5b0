' Saves a purchase voucher's grid lines to sub_purch, resets the form for the next voucher, prints
' the voucher through one of two DevExpress report layouts and proposes the next voucher number.
' Button3_Click is the save path: it validates the grid and voucher kind, calls sav and stops
' unless sav_ok stays True, optionally calls print_out, then clears the form and calls
' maxid_sales. Both print methods reload the lines from sub_purch by id_ky rather than reading the
' grid, so only lines already written appear on paper. The methods share Conn, which each one
' opens and closes itself, and c_print, which ReportOnStartPrint reads when a print job starts.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI

Partial Public Class f_purch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes each grid row by its state in column 20: "new" rows are inserted and "edit" rows
    ''' update the row whose oto equals column 17. Rows in any other state are skipped. There is no
    ''' transaction, so the first row that throws ends the loop and clears sav_ok: rows written
    ''' before it stay saved and later rows are not written.
    ''' </summary>
    Public Sub in_sub_fatora()
        ' Conn is opened and closed around each row, and Close on an already closed SqlConnection
        ' does nothing, so the catch can close it whether or not the failing row had opened it.
        Try
            For i = 0 To dg.RowCount - 1

                ' Column 20 holds the row state. Under late binding a Nothing cell compares equal
                ' to an empty string, so a row with no state matches neither branch and is
                ' skipped.
                If dg.Item(20, i).Value = "new" Then
                    Dim sql As String = "INSERT INTO sub_purch (fs_code,sf_k_code,sf_k_name,sf_k_unit_name,sf_raseed,sf_count,sf_sale,sf_khasm_p,sf_khasm_c,sf_total,sf_cost,sf_reph,serials,shohna,tot,wasf,model,sf_tax,sf_b_total,sf_a_total,id_ky,new_sale,dev,up_d)values (@fs_code,@sf_k_code,@sf_k_name,@sf_k_unit_name,@sf_raseed,@sf_count,@sf_sale,@sf_khasm_p,@sf_khasm_c,@sf_total,@sf_cost,@sf_reph,@serials,@shohna,@tot,@wasf,@model,@sf_tax,@sf_b_total,@sf_a_total,@id_ky,@new_sale,@dev,@up_d)"
                    Dim mycomand As SqlCommand
                    mycomand = New SqlCommand(sql, Conn)
                    Conn.Open()
                    ' fs_code.Text is a string given to an Int parameter, and the conversion
                    ' happens when the command executes. A non-numeric code therefore throws at
                    ' ExecuteNonQuery and ends the loop through the catch.
                    mycomand.Parameters.Add("@fs_code", SqlDbType.Int).Value = fs_code.Text
                    mycomand.Parameters.Add("@sf_k_code", SqlDbType.NVarChar).Value = dg.Item(1, i).Value
                    mycomand.Parameters.Add("@sf_k_name", SqlDbType.NVarChar).Value = dg.Item(2, i).Value
                    mycomand.Parameters.Add("@sf_k_unit_name", SqlDbType.NVarChar).Value = dg.Item(3, i).Value
                    mycomand.Parameters.Add("@sf_raseed", SqlDbType.Decimal).Value = dg.Item(4, i).Value
                    mycomand.Parameters.Add("@sf_count", SqlDbType.Decimal).Value = dg.Item(5, i).Value
                    mycomand.Parameters.Add("@sf_sale", SqlDbType.Decimal).Value = dg.Item(6, i).Value
                    ' SqlClient binds parameters by name, so their order here does not have to
                    ' follow the column list in the INSERT.
                    mycomand.Parameters.Add("@sf_b_total", SqlDbType.Decimal).Value = dg.Item(7, i).Value
                    mycomand.Parameters.Add("@sf_khasm_p", SqlDbType.Decimal).Value = dg.Item(8, i).Value
                    mycomand.Parameters.Add("@sf_khasm_c", SqlDbType.Decimal).Value = dg.Item(9, i).Value
                    mycomand.Parameters.Add("@sf_a_total", SqlDbType.Decimal).Value = dg.Item(10, i).Value
                    mycomand.Parameters.Add("@sf_tax", SqlDbType.Decimal).Value = dg.Item(11, i).Value
                    mycomand.Parameters.Add("@sf_total", SqlDbType.Decimal).Value = dg.Item(12, i).Value
                    mycomand.Parameters.Add("@sf_cost", SqlDbType.Decimal).Value = dg.Item(13, i).Value
                    mycomand.Parameters.Add("@sf_reph", SqlDbType.Decimal).Value = dg.Item(14, i).Value
                    mycomand.Parameters.Add("@serials", SqlDbType.NVarChar).Value = dg.Item(15, i).Value
                    mycomand.Parameters.Add("@shohna", SqlDbType.NVarChar).Value = dg.Item(16, i).Value
                    ' Column 17 is stored as tot for new rows, and the edit branch matches the
                    ' same column against oto. The grid therefore has to carry the saved row's oto
                    ' in that column for an edited row.
                    mycomand.Parameters.Add("@tot", SqlDbType.NVarChar).Value = dg.Item(17, i).Value
                    mycomand.Parameters.Add("@model", SqlDbType.NVarChar).Value = dg.Item(21, i).Value
                    mycomand.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = dg.Item(23, i).Value
                    ' id_ky ties every line to its voucher. Both print methods select the lines
                    ' back by this value.
                    mycomand.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text
                    ' These three cells are read by column name and the rest by index. Reordering
                    ' the grid's columns would shift only the index-read values into the wrong
                    ' parameters.
                    mycomand.Parameters.Add("@new_sale", SqlDbType.NVarChar).Value = dg.Item("new_sale", i).Value
                    mycomand.Parameters.Add("@dev", SqlDbType.NVarChar).Value = dg.Item("dev", i).Value
                    mycomand.Parameters.Add("@up_d", SqlDbType.Bit).Value = dg.Item("up_d", i).Value
                    mycomand.ExecuteNonQuery()
                    Conn.Close()
                ElseIf dg.Item(20, i).Value = "edit" Then

                    Dim mycomand2 As New SqlCommand
                    mycomand2.Connection = Conn
                    mycomand2.CommandType = CommandType.Text
                    mycomand2.CommandText = "UPDATE sub_purch SET 
                                    sf_count=@sf_count,sf_sale=@sf_sale,sf_b_total=@sf_b_total,sf_khasm_p=@sf_khasm_p,sf_khasm_c=@sf_khasm_c,sf_a_total=@sf_a_total,sf_tax=@sf_tax,sf_total=@sf_total,sf_cost=@sf_cost,sf_reph=@sf_reph,serials=@serials,shohna=@shohna,model=@model,wasf=@wasf,new_sale=@new_sale,dev=@dev,up_d=@up_d WHERE oto=@oto"
                    ' Appending "" turns each cell into a string, and a Nothing cell becomes an
                    ' empty string. Every parameter is therefore sent as NVarChar, and SQL Server
                    ' converts it to the column's type.
                    mycomand2.Parameters.AddWithValue("@sf_count", dg.Item(5, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_sale", dg.Item(6, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_b_total", dg.Item(7, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_khasm_p", dg.Item(8, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_khasm_c", dg.Item(9, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_a_total", dg.Item(10, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_tax", dg.Item(11, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_total", dg.Item(12, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_cost", dg.Item(13, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@sf_reph", dg.Item(14, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@serials", dg.Item(15, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@shohna", dg.Item(16, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@model", dg.Item(21, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@wasf", dg.Item(23, i).Value & "")
                    mycomand2.Parameters.AddWithValue("@new_sale", dg.Item("new_sale", i).Value & "")
                    mycomand2.Parameters.AddWithValue("@dev", dg.Item("dev", i).Value & "")
                    ' A Boolean cell becomes "True" or "False" here. SQL Server accepts those
                    ' strings when converting to bit.
                    mycomand2.Parameters.AddWithValue("@up_d", dg.Item("up_d", i).Value & "")
                    ' If no row has this oto, the UPDATE changes zero rows and raises no error, so
                    ' the edit is lost without notice.
                    mycomand2.Parameters.AddWithValue("@oto", dg.Item(17, i).Value & "")
                    Conn.Open()
                    mycomand2.ExecuteNonQuery()
                    Conn.Close()
                End If
            Next
        Catch
            Conn.Close()
            ' Button3_Click checks this flag after sav and skips printing and the form reset when
            ' it is False.
            sav_ok = False
        End Try

    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs)
        ' Val reads only a leading number, so "12abc" becomes 12 and non-numeric text becomes 0.
        ' The summary form is shown modelessly here, while the handlers below show it modally.
        f_sumery.fs_total.Text = Val(fs_total.Text)
        f_sumery.fs_khasm_p.Text = Val(fs_khasm_p.Text)
        f_sumery.fs_khasm_c.Text = Val(fs_khasm_c.Text)
        f_sumery.fs_safi.Text = Val(fs_safi.Text)
        f_sumery.cash.Text = Val(fs_madfo.Text)
        f_sumery.fs_baki.Text = Val(fs_baki.Text)
        f_sumery.Show()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' With On Error Resume Next, any failing line, such as a missing column or a Nothing cell,
        ' is skipped and the remaining lines still run.
        On Error Resume Next
        If dg.SelectedRows.Count > 0 Then
            kind_prop.Lbl1.Text = dg.SelectedRows.Item(0).Cells("sf_k_name").Value
            kind_prop.serials.Text = dg.SelectedRows.Item(0).Cells("serials").Value
            kind_prop.shohna.Text = dg.SelectedRows.Item(0).Cells("shohna").Value
            kind_prop.wasf.Text = dg.SelectedRows.Item(0).Cells("wasf").Value
            ' frm is set to "edit" before the dialog opens, so the "new" branch runs only if
            ' kind_prop itself changes frm.
            kind_prop.frm.Text = "edit"
            kind_prop.f.Text = "f_purch"
            If kind_prop.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If kind_prop.frm.Text = "new" Then
                    ' The "new" branch writes to the last grid row, not to the selected one.
                    dg.Rows(dg.RowCount - 1).Cells("serials").Value = kind_prop.serials.Text
                    dg.Rows(dg.RowCount - 1).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.Rows(dg.RowCount - 1).Cells("wasf").Value = kind_prop.wasf.Text
                ElseIf kind_prop.frm.Text = "edit" Then
                    dg.SelectedRows.Item(0).Cells("serials").Value = kind_prop.serials.Text
                    dg.SelectedRows.Item(0).Cells("shohna").Value = kind_prop.shohna.Text
                    dg.SelectedRows.Item(0).Cells("wasf").Value = kind_prop.wasf.Text
                End If
            End If
        Else
            msgbox_f0("اختر صنف للتعديل عليه")
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Copies the totals as raw text, without Val, and blocks until the summary dialog closes.
    ''' </summary>
    Private Sub fs_khasm_c_Click(sender As Object, e As EventArgs)

        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        f_sumery.fs_khasm_c.Text = fs_khasm_c.Text
        f_sumery.fs_safi.Text = fs_safi.Text
        f_sumery.cash.Text = fs_madfo.Text
        f_sumery.fs_baki.Text = fs_baki.Text
        f_sumery.ShowDialog()

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs)
        f_sumery.fs_total.Text = fs_total.Text
        f_sumery.fs_khasm_p.Text = fs_khasm_p.Text
        f_sumery.fs_khasm_c.Text = fs_khasm_c.Text
        f_sumery.fs_safi.Text = fs_safi.Text
        f_sumery.cash.Text = fs_madfo.Text
        f_sumery.fs_baki.Text = fs_baki.Text
        f_sumery.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The checks run in order: the grid must have rows, a voucher kind must be chosen, and for
        ' the custody-return kind an employee must be chosen.
        If dg.RowCount > 0 Then
            If String.IsNullOrEmpty(s_kind.Text) Then
                msgbox_f0("لا يمكن الحفظ بدون نوع السند")
                Exit Sub
            Else
                If s_kind.Text = "إرجاع عهده" And String.IsNullOrEmpty(emplo_u_nom.Text) Then
                    msgbox_f0("يجب إختيار إسم الموظف لإرجاع العهده")
                    Exit Sub
                End If
            End If
        Else
            msgbox_f0("لا يمكن حفظ سند لا يحتوي على أصناف")
            Exit Sub
        End If

        ' c_print is set before any printing because ReportOnStartPrint reads it when a print job
        ' starts.
        c_print = u_print_count
        ' The print checkbox is read before sav runs and is used only after a successful save.
        Dim C_pr = cprint.Checked

        sav()
        ' A failed save leaves the form and grid untouched, so the user can correct the input and
        ' save again.
        If Not sav_ok Then Exit Sub

        If C_pr Then

            print_out()

        End If

        ' From here the form is reset for a new voucher: today's date and time, state "new", the
        ' next code from maxid_sales and the default purchase account.
        s_date.Text = Date.Today
        s_date_h.Text = DateConvert(Date.Today)
        s_time.EditValue = DateAndTime.Now.TimeOfDay
        hala.Text = "new"
        hala2.Text = "جديد"
        maxid_sales()
        ac_code0.Text = nakd_purch
        ac_name0.Text = nakd_purch_t
        ac_tax.Checked = nakd_purch_tax
        cleartxt2()
        unit_count.Text = 0
        ' DataGridView refuses Rows.Clear while the grid is data-bound, so DataSource and
        ' DataMember are cleared first.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()

        unlok_b()
        div1()
    End Sub
    ''' <summary>
    ''' Prints the roll-format report directly to u_invoice_printer without a preview, taking header
    ''' values from the form and line values from sub_purch.
    ''' </summary>
    Public Sub print_invoice()

        Dim route As New f_purch_rol

        ' The logo is loaded only if the file exists, so a missing file leaves the picture empty
        ' instead of throwing. Image.FromFile keeps the file open for as long as the image lives.
        If File.Exists(logopath) Then
            route.Pic.Image = Image.FromFile(logopath)
        End If
        route.Lbl1.Text = copmpany_a_t
        route.Lbl2.Text = fs_code.Text
        route.XrBar1.Text = fs_code.Text
        route.Lbl3.Text = s_date.Text & " - " & s_time.Text

        route.Lbl11.Text = fs_safi.Text
        route.Lbl8.Text = fs_total.Text
        route.Lbl9.Text = fs_madfo.Text
        route.Lbl10.Text = fs_khasm_c.Text
        route.Lbl12.Text = unit_count.Text
        route.Lbl4.Text = cash.Text
        route.Lbl5.Text = net.Text
        route.Lbl6.Text = fs_baki.Text

        route.ac_name.Text = ac_name0.Text
        route.user.Text = My.Settings.user_in

        route.Lbl16.Text = eta_t
        '-----------------------------------------------------------------
        Dim strsql As String = ""
        Dim ds As New DataSet
        ' safii is the unit price after the cash discount, for example sf_sale 100 minus
        ' sf_khasm_c 15 gives 85. It is bound to the report's sf_sale cell.
        strsql = "SELECT * ,sf_sale - sf_khasm_c AS safii from  sub_purch "
        strsql = strsql + " WHERE id_ky = @id_ky"
        Dim dA As New SqlClient.SqlDataAdapter(strsql, Conn)
        dA.SelectCommand.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text

        ds.Clear()
        dA.Fill(ds, "sub_purch")
        ' DataMember names the table that Fill created, and the bindings address columns as
        ' "sub_purch.column" inside the same DataSet.
        route.DataAdapter = dA
        route.DataMember = "sub_purch"

        route.DataSource = ds
        Dim xrbind1a As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_k_name")
        route.sf_k_name.DataBindings.Add(xrbind1a)

        Dim xrbind1b As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_count")
        route.sf_count.DataBindings.Add(xrbind1b)
        Dim xrbind1c As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.safii")
        route.sf_sale.DataBindings.Add(xrbind1c)
        Dim xrbind1d As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_total")
        route.sf_total.DataBindings.Add(xrbind1d)

        '-----------------------------------------------------------------
        route.PrinterName = u_invoice_printer
        ' The handler sets the copy count from c_print when printing starts.
        AddHandler route.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
        route.Print()

    End Sub
    ''' <summary>
    ''' Prints the full-page voucher report. Company header fields are filled only when v_hed_1_t is
    ''' set, and p_v_t chooses between preview and direct printing.
    ''' </summary>
    Public Sub print_invoice2()


        Dim pr As New inv_netaq_ed
        If v_hed_1_t Then
            If File.Exists(logopath) Then
                pr.Pic.Image = Image.FromFile(logopath)
            End If
            pr.copmpany_a.Text = copmpany_a_t
            pr.copmpany_e.Text = copmpany_e_t
            pr.eta.Text = eta_t
            pr.ete.Text = ete_t
            pr.taz.Text = taz_t
        End If
        pr.fs_code.Text = fs_code.Text
        pr.fs_date_h.Text = s_date_h.Text
        pr.fs_date.Text = s_date.Text
        pr.sf_total_sum.Text = fs_total.Text
        pr.s_kind.Text = s_kind.Text
        pr.sapap.Text = sapap.Text
        pr.emplo_emplo_name.Text = emplo_emplo_name.Text
        pr.cost_center_w_s.Text = cost_center_w_s.Text
        pr.waset.Text = waset.Text
        pr.user_name.Text = My.Settings.user_in
        pr.fs_memo.Text = fs_memo.Text
        pr.stor_name.Text = stor_name.Text
        pr.s_taz.Text = DLookup2("edafa_taz", "prop")
        '-----------------------------------------------------------------
        Dim strsql As String = ""
        Dim ds As New DataSet
        ' disk joins the item name and its description with a carriage return. Under SQL Server's
        ' default null handling, a NULL wasf makes disk NULL.
        strsql = "SELECT * , sf_sale - sf_khasm_c AS safii, sf_k_name +  CHAR(13) + wasf as disk from  sub_purch "
        strsql = strsql + " WHERE id_ky = @id_ky"
        Dim dA As New SqlClient.SqlDataAdapter(strsql, Conn)
        dA.SelectCommand.Parameters.Add("@id_ky", SqlDbType.NVarChar).Value = id_ky.Text

        ds.Clear()
        dA.Fill(ds, "sub_purch")
        pr.DataAdapter = dA
        pr.DataMember = "sub_purch"

        pr.DataSource = ds
        Dim xrbind1a As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_k_name")
        pr.sf_k_name.DataBindings.Add(xrbind1a)

        Dim xrbind1b As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_count")
        pr.sf_count.DataBindings.Add(xrbind1b)

        ' The sum controls are bound to the same columns as the row cells. The binding on
        ' sf_total_sum comes after its Text was set from fs_total.
        Dim xrbind1c As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_count")
        pr.sf_count_sum.DataBindings.Add(xrbind1c)
        Dim xrbind1d As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_k_unit_name")
        pr.sf_k_unit_name.DataBindings.Add(xrbind1d)
        Dim xrbind1e As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_cost")
        pr.sf_cost.DataBindings.Add(xrbind1e)
        Dim xrbind1f As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_total")
        pr.sf_total.DataBindings.Add(xrbind1f)
        Dim xrbind1g As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sub_purch.sf_total")
        pr.sf_total_sum.DataBindings.Add(xrbind1g)
        '-----------------------------------------------------------------
        pr.PrinterName = u_invoice_printer
        AddHandler pr.PrintingSystem.StartPrint, New DevExpress.XtraPrinting.PrintDocumentEventHandler(AddressOf ReportOnStartPrint)

        ' In preview, StartPrint fires only when the user prints from the preview window, and the
        ' copy count still comes from c_print at that moment.
        If p_v_t Then
            pr.ShowPreview()
        Else
            pr.Print()
        End If

    End Sub
    ''' <summary>
    ''' Runs at the start of each print job. For example, a u_print_count of 2 copied into c_print
    ''' before printing yields two copies.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    ''' <summary>
    ''' Proposes the next voucher number as the highest existing code plus one. CONVERT(INT) makes
    ''' codes compare as numbers; as text, "9" would outrank "10" and give 10 instead of 11. On any
    ''' error fs_code is emptied and the error shown.
    ''' </summary>
    Public Sub maxid_sales()

        Try
            '---------------------------------------------------------------
            Dim sql As String = ""
            ' u_separeat is compared as text. When it is "True", numbering is computed within the
            ' current year only.
            If u_separeat = "True" Then
                sql = "SELECT max(CONVERT(INT, fs_code)) as id FROM f_purch  where yr = @yr"
            Else
                sql = "Select max(CONVERT(INT, fs_code)) As id FROM f_purch"
            End If
            Dim mycomand As SqlCommand

            mycomand = New SqlCommand(sql, Conn)
            ' @yr is added even when the query has no @yr, and an unreferenced parameter has no
            ' effect on the query.
            mycomand.Parameters.AddWithValue("@yr", CStr(curnt_year))

            Conn.Open()
            Dim dr2 As SqlDataReader
            dr2 = mycomand.ExecuteReader()

            ' MAX over an empty table or year still returns one row holding NULL, so Read finds a
            ' row and the NULL is passed to NZ.
            dr2.Read()

            ' For example, a highest code of 41 gives 42.
            fs_code.Text = NZ(dr2("id")) + 1
            dr2.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            fs_code.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try

    End Sub
    ''' <summary>
    ''' Forces the control's handle to be created even while it is hidden. It calls the non-public
    ''' CreateControl overload that takes a Boolean and passes True, whereas the public
    ''' CreateControl does nothing for a control that is not visible.
    ''' </summary>
    Private Shared Sub CreateControl(ByVal control As Control)
        Dim createControlMethod As MethodInfo = control.[GetType]().GetMethod("CreateControl", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Mono's Control has no such overload: its public CreateControl creates the handle.
        If createControlMethod Is Nothing Then control.CreateControl() : Exit Sub
        Dim parameters As ParameterInfo() = createControlMethod.GetParameters()
        Debug.Assert(parameters.Length = 1, "Looking only for the method with a single parameter")
        Debug.Assert(parameters(0).ParameterType = GetType(Boolean), "Single parameter is not of type boolean")
        ' True is the single Boolean argument that the asserts above check for.
        createControlMethod.Invoke(control, New Object() {True})
    End Sub

End Class
