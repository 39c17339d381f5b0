' Loads one user's settings row from the users table into a DataSet and binds the form's check
' boxes and text fields to its columns. On load, the combo boxes are filled with invoice kind
' names and installed printer names, so the bound text can match a listed entry. t_Open_user21
' stores the SELECT in SQLstr_props2, and update_s reuses it, so t_Open_user21 must run before a
' save. Saving writes the edited row back and, when the edited user is the signed-in one, copies
' the values into shared variables.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Text


Public Class user21

    ''' <summary>
    ''' Holds the single table "props"; every binding and update_s work on its current row.
    ''' </summary>
    Dim DataSet12 As New DataSet
    Dim DSetL2 As New DataSet

    Sub t_Open_user21()
        '''' fill user 
        Try
            ' Doubling single quotes keeps the name inside the SQL literal, so ab'c is sent as
            ' ab''c.
            SQLstr_props2 = "SELECT * FROM users WHERE U_username='" & Replace(uu_ss, "'", "''") & "'"
            Dim SQLAdap10 As New SqlDataAdapter(SQLstr_props2, Conn)
            ' Clear drops rows from an earlier fill, so the table holds only this user's rows.
            DataSet12.Clear()
            SQLAdap10.Fill(DataSet12, "props")

            ' Adding a second binding for the same property of a control throws, so a repeat call
            ' on the same form instance ends in the Catch below.
            Me.chk6.DataBindings.Add("Checked", DataSet12, "props.chk6")
            Me.chk7.DataBindings.Add("Checked", DataSet12, "props.chk7")
            Me.chk8.DataBindings.Add("Checked", DataSet12, "props.chk8")
            Me.v_f1.DataBindings.Add("Checked", DataSet12, "props.v_f1")
            Me.v_f2.DataBindings.Add("Checked", DataSet12, "props.v_f2")
            Me.v_f6.DataBindings.Add("Checked", DataSet12, "props.v_f6")
            Me.v_f7.DataBindings.Add("Checked", DataSet12, "props.v_f7")

            Me.v_takdery.DataBindings.Add("Checked", DataSet12, "props.v_takdery")

            Me.par_printer.DataBindings.Add("text", DataSet12, "props.par_printer")
            Me.invoice_printer.DataBindings.Add("text", DataSet12, "props.invoice_printer")
            Me.invoice_printer_2.DataBindings.Add("text", DataSet12, "props.invoice_printer_2")
            Me.else_printer.DataBindings.Add("text", DataSet12, "props.else_printer")
            Me.print_count.DataBindings.Add("text", DataSet12, "props.print_count")

            Me.p_v.DataBindings.Add("Checked", DataSet12, "props.p_v")

            Me.inv_s_kind.DataBindings.Add("text", DataSet12, "props.inv_s_kind")
            Me.v_image.DataBindings.Add("Checked", DataSet12, "props.v_image")

            Me.inv_s_kind_add.DataBindings.Add("text", DataSet12, "props.inv_s_kind_add")
            Me.v_matlop.DataBindings.Add("Checked", DataSet12, "props.v_matlop")
            Me.inv_s_kind_tlb.DataBindings.Add("text", DataSet12, "props.inv_s_kind_tlb")

        Catch ex As Exception
            ' Shows a message, then the full exception text, and closes the shared connection in
            ' case it was left open.
            msgbox_f0("حدث خطأ غير معروف")
            MsgBox(ex.ToString)
            Conn.Close()
        End Try

        ' Runs whether or not the fill and binding succeeded.
        p_user()
    End Sub

    Sub update_s()
        Try
            Dim DS As New DataSet
            Dim DSC As New DataSet
            ' SqlCommandBuilder derives the UPDATE, INSERT and DELETE commands from this SELECT,
            ' which needs the result to include a primary key or unique column.
            Dim SqlAdap As New SqlDataAdapter(SQLstr_props2, Conn)
            Dim SqlCommandBuilder As New SqlCommandBuilder(SqlAdap)

            ' Commits a pending edit in the focused control to the row, so HasChanges sees it.
            Me.BindingContext(DataSet12, "props").EndCurrentEdit()

            If DataSet12.HasChanges Then
                ' Changes are sent as modified, then added, then deleted. GetChanges returns
                ' Nothing when no row has that state, so each null check skips an empty set.
                DSC = DataSet12.GetChanges
                DS = DSC.GetChanges(DataRowState.Modified)

                If DS IsNot Nothing Then
                    SqlAdap.Update(DS.Tables(0))
                End If

                DS = DSC.GetChanges(DataRowState.Added)

                If DS IsNot Nothing Then
                    SqlAdap.Update(DS.Tables(0))
                End If

                DS = DSC.GetChanges(DataRowState.Deleted)

                If DS IsNot Nothing Then
                    SqlAdap.Update(DS.Tables(0))
                End If

                ' Updates ran on copies, so the original rows stay marked changed until
                ' AcceptChanges; without it the next save would send them again.
                DataSet12.AcceptChanges()
            End If
            ' Reached only when no exception was thrown above.
            userscontrol.Button2.Enabled = False

        Catch ex As Exception
            ' AcceptChanges is skipped on failure, so the edits stay pending for another attempt.
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        update_s()
        ' Only when the edited user is the signed-in user are the new values copied into the
        ' shared variables the running session reads. repet mirrors chk7 as well.
        If uu.Text = My.Settings.user_in Then
            u_v_f1 = v_f1.Checked
            u_v_f2 = v_f2.Checked
            u_v_f3 = v_f3.Checked
            u_v_f6 = v_f6.Checked
            u_v_f7 = v_f7.Checked

            v_chk6 = chk6.Checked

            v_chk7 = chk7.Checked
            v_chk8 = chk8.Checked
            repet = chk7.Checked

            p_v_t = p_v.Checked
            u_par_printer = par_printer.Text
            u_invoice_printer = invoice_printer.Text
            u_invoice_printer_2 = invoice_printer_2.Text
            u_else_printer = else_printer.Text
            u_print_count = print_count.Text
            u_print_kind = inv_s_kind.Text
            u_v_image = v_image.Checked
            u_print_kind_add = inv_s_kind_add.Text
            u_v_takdery = v_takdery.Checked
            u_v_matlop = v_matlop.Checked
            u_inv_s_kind_tlb = inv_s_kind_tlb.Text
        End If
        ' The form closes even after a failed save, because update_s handles its own errors.
        Me.Close()
    End Sub

    Private Sub props_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each combo gets k_name values from inv_kind, filtered by a different kind value.
        ComboBoxData_non4(Me.inv_s_kind, "inv_kind", "k_name", "kind ='سند صرف مواد'", "k_name")
        ComboBoxData_non4(Me.inv_s_kind_add, "inv_kind", "k_name", "kind ='سند إضافة مواد'", "k_name")
        ComboBoxData_non4(Me.inv_s_kind_tlb, "inv_kind", "k_name", "kind ='طلب صرف مواد'", "k_name")

        p_list1()
        p_list2()
        p_list3()
        p_list4()
    End Sub

    Sub p_user()
        Try
            ' The user name is passed as a parameter. If() sends an empty string when the setting
            ' is Nothing.
            Dim ssql As String = "SELECT  * FROM users  where U_username= @U_username"
            Dim comm10 As New SqlCommand(ssql, Conn)
            comm10.Parameters.AddWithValue("@U_username", If(My.Settings.user_in, String.Empty))

            Conn.Open()

            Using rea As SqlDataReader = comm10.ExecuteReader
                ' Reads at most the first row and discards it. Finally closes the connection
                ' whether or not Open succeeded.
                rea.Read()
                rea.Close()
            End Using

        Catch ex As Exception

        Finally
            Conn.Close()
        End Try
    End Sub

    Sub p_list1()
        Try
            Dim sPrinterName As String
            ' Adds one entry per installed printer name. On failure this list shows a message,
            ' while p_list2 to p_list4 rely on On Error Resume Next and continue silently.
            For Each sPrinterName In
            System.Drawing.Printing.PrinterSettings.InstalledPrinters
                par_printer.Items.Add(sPrinterName)
            Next
        Catch ex As Exception
            msgbox_f0("يجب تحديد طابعة إفتراضة في الويندوز لقرائة الطابعات ")
            Conn.Close()
        End Try

    End Sub

    Sub p_list2()
        On Error Resume Next

        Dim sPrinterName As String
        For Each sPrinterName In
        System.Drawing.Printing.PrinterSettings.InstalledPrinters
            invoice_printer.Items.Add(sPrinterName)
        Next
    End Sub

    Sub p_list3()
        On Error Resume Next
        Dim sPrinterName As String
        For Each sPrinterName In
        System.Drawing.Printing.PrinterSettings.InstalledPrinters
            invoice_printer_2.Items.Add(sPrinterName)
        Next
    End Sub


    Sub p_list4()
        On Error Resume Next

        Dim sPrinterName As String
        For Each sPrinterName In
        System.Drawing.Printing.PrinterSettings.InstalledPrinters
            else_printer.Items.Add(sPrinterName)
        Next
    End Sub

    ''' <summary>
    ''' This handler and Button3_Click have no Handles clause, so they run only if wired elsewhere.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs)
        f_sumery.Show()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)
        kind_prop.Show()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        inv_kind_f.Show()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim CryptedText As String = Nothing
        ' Reads conn.txt from the startup folder with code page 1256 and strips line breaks before
        ' DecryptConnection.
        CryptedText = File.ReadAllText(Application.StartupPath & "\conn.txt", System.Text.Encoding.GetEncoding(1256)).Replace(vbCrLf, "")
        Dim uu As String = DecryptConnection(CryptedText)
        ' When the decrypted text contains ".net", a message is shown and user_edit is not opened.
        If uu.Contains(".net") Then
            msgbox_f0("عفوا يا سيد : " + My.Settings.user_in + " بعض الخصائص معطله في النسخة التجريبية")
            Exit Sub
        End If
        ' Opens user_edit modally for the signed-in user, with the name field locked.
        user_edit.user_d.Text = My.Settings.user_in
        user_edit.user_d.Enabled = False
        user_edit.ShowDialog()
    End Sub

    ''' <summary>
    ''' Button3 and Button5 open the same inv_kind_f form as Button4.
    ''' </summary>
    Private Sub Button3_Click_1(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        inv_kind_f.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        inv_kind_f.Show()
    End Sub
End Class
