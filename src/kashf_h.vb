''' <summary>
''' Statement of a customer or supplier account for a date range. The account is picked through
''' acount_in, limited to the kind chosen in ac_kind; the report is the same kashf that
''' kashf_h_ac prints from the general ledger.
''' </summary>
Public Class kashf_h
    ''' <summary>
    ''' strQ holds the detail query and is set only inside print_list.
    ''' </summary>
    Private strQ As String = String.Empty
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The account code must be filled and both date boxes must parse as dates in the current
        ' culture before the report is built.
        If String.IsNullOrEmpty(ac_code.Text) Or Not IsDate(from_date.Text) Or Not IsDate(to_date.Text) Then
            msgbox_f0("يجب كتابة معايير كشف الحساب")
        Else
            print_list()
        End If
    End Sub
    ''' <summary>
    ''' The copy count c_print is applied when printing starts from the preview; print_list attaches
    ''' this handler to each report it creates.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    ''' <summary>
    ''' Builds a new kashf report: the detail rows come from all_h_from_gornal, and the opening and
    ''' closing totals come from all_hesabat2, then the preview is shown. Any failure closes Conn
    ''' and shows the full exception text.
    ''' </summary>
    Public Sub print_list()
        Try
            Dim rpt1 As New kashf
            Try
                ' A missing or unreadable logo file is ignored, and the report prints without a
                ' picture.
                rpt1.Pic.Image = Image.FromFile(logopath)
            Catch
            End Try
            rpt1.Branch_Head1_Ar.Text = copmpany_a_t
            rpt1.Branch_Head2_Ar.Text = eta_t
            rpt1.ac_code.Text = ac_code.Text
            rpt1.ac_name.Text = ac_name.Text
            rpt1.from_date.Text = from_date.Text
            rpt1.to_date.Text = to_date.Text
            ' The implicit String-to-Date conversion uses the current culture, the same rules
            ' IsDate checked in Button9.
            Dim x As Date = (from_date.Text)
            Dim y As Date = (to_date.Text)
            ' Both date bounds are inclusive, and the parameters are typed Date, so the time of
            ' day is ignored.
            strQ = "SELECT * from all_h_from_gornal where ac_r_date >=@from_date and ac_r_date <=@to_date and ac_code=@ac_code ORDER BY ac_r_date"
            Dim ds As New DataSet
            Dim data As New SqlClient.SqlDataAdapter(strQ, Conn)
            data.SelectCommand.Parameters.Add("@from_date", SqlDbType.Date).Value = x
            data.SelectCommand.Parameters.Add("@to_date", SqlDbType.Date).Value = y
            data.SelectCommand.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
            ' The table name "kashf" must match DataMember and every binding path of the form
            ' "kashf.column", or the labels stay empty.
            data.Fill(ds, "kashf")
            rpt1.DataAdapter = data
            rpt1.DataMember = "kashf"
            rpt1.DataSource = ds
            rpt1.ac_r_date.DataBindings.Add(New XRBinding("Text", ds, "kashf.ac_r_date", "{0:dd'/'MM'/'yyyy}"))
            rpt1.ac_maden.DataBindings.Add(New XRBinding("Text", ds, "kashf.ac_maden"))
            rpt1.ac_dayen.DataBindings.Add(New XRBinding("Text", ds, "kashf.ac_dayen"))
            rpt1.kind.DataBindings.Add(New XRBinding("Text", ds, "kashf.kind"))
            rpt1.oto.DataBindings.Add(New XRBinding("Text", ds, "kashf.oto"))
            rpt1.ac_memo.DataBindings.Add(New XRBinding("Text", ds, "kashf.ac_memo"))
            rpt1.s1.DataBindings.Add(New XRBinding("Text", ds, "kashf.ac_maden"))
            rpt1.s2.DataBindings.Add(New XRBinding("Text", ds, "kashf.ac_dayen"))

            ' Opening balance: every movement of the account before from_date; the period totals
            ' are the movements inside the range, both over all years and branches.
            Dim total_maden, total_dayen, balance_m1, balance_d1 As Decimal
            ' One pass computes four sums: rows before from_date give the opening debit and
            ' credit, and rows from from_date to to_date give the period totals. ISNULL turns an
            ' account with no rows into zeros.
            Dim cmd As New SqlClient.SqlCommand("SELECT ISNULL(SUM(CASE WHEN ac_r_date < @from_date THEN ac_maden ELSE 0 END),0), ISNULL(SUM(CASE WHEN ac_r_date < @from_date THEN ac_dayen ELSE 0 END),0), ISNULL(SUM(CASE WHEN ac_r_date >= @from_date THEN ac_maden ELSE 0 END),0), ISNULL(SUM(CASE WHEN ac_r_date >= @from_date THEN ac_dayen ELSE 0 END),0) FROM all_hesabat2 WHERE ac_code=@ac_code AND ac_r_date <=@to_date", Conn)
            cmd.Parameters.Add("@from_date", SqlDbType.Date).Value = x
            cmd.Parameters.Add("@to_date", SqlDbType.Date).Value = y
            cmd.Parameters.Add("@ac_code", SqlDbType.NVarChar).Value = ac_code.Text
            Conn.Open()
            Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader()
            If rd.Read() Then
                ' Example: debits are 500 before the range and 300 inside it, and credits are 200
                ' before and 100 inside. This gives a1=500, a2=200, m1=800, m2=300, and safi=500.
                balance_m1 = rd(0) : balance_d1 = rd(1) : total_maden = rd(2) : total_dayen = rd(3)
            End If
            rd.Close()
            Conn.Close()
            ' The Decimal totals become text through implicit conversion, so they are formatted by
            ' the current culture.
            rpt1.a1.Text = balance_m1
            rpt1.a2.Text = balance_d1
            rpt1.m1.Text = total_maden + balance_m1
            rpt1.m2.Text = total_dayen + balance_d1
            ' A positive safi means the total debits exceed the total credits up to to_date; a
            ' negative one means the credits are larger.
            rpt1.safi.Text = (total_maden + balance_m1) - (total_dayen + balance_d1)
            rpt1.PrinterName = u_invoice_printer
            AddHandler rpt1.PrintingSystem.StartPrint, AddressOf Me.ReportOnStartPrint
            rpt1.ShowPreview()
        Catch ex As Exception
            Conn.Close()
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' acount_in lists only the kind in s2 ("عميل" also lists sales representatives) and writes
        ' the pick back to this form's default instance.
        acount_in.frms.Text = "kashf_h"
        ' The chosen kind goes to the picker both as its filter and as its label, so only accounts
        ' of that kind can be picked.
        acount_in.ac_kind00.Text = ac_kind.EditValue
        acount_in.s2.Text = ac_kind.EditValue
        acount_in.s1.Text = ""
        acount_in.ShowDialog()
    End Sub

    Private Sub ac_kind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ac_kind.SelectedIndexChanged
        ' Changing the kind clears the account, so a code of a different kind is not carried into
        ' the report.
        ac_code.Text = ""
        ac_name.Text = ""
    End Sub

    Private Sub kashf_h_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The range defaults to January 1 of the current year through today, written as dd/MM/yyyy
        ' for the date checks in Button9 to parse.
        from_date.Text = Format(New Date(Year(Date.Today), 1, 1), "dd/MM/yyyy")
        to_date.Text = Format(Date.Today, "dd/MM/yyyy")
    End Sub
End Class
