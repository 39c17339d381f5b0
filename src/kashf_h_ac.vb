' Builds and previews an account statement report for one account over a date range, restricted to
' the current year and branch. The print button checks the inputs and calls print_list. print_list
' fills a DataSet from all_h_from_gornal with a parameterized query and binds the report fields to
' it. It then uses Dsum against all_hesabat2 to get the opening balance and the period sums, and
' writes the closing totals and the net figure into the report. A separate button opens the
' acount_in dialog, and ReportOnStartPrint sets the copy count when printing starts.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Public Class kashf_h_ac
    Private strQ As String = String.Empty
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Or does not short-circuit, so all three checks run; an empty account code or either date
        ' that is not a date shows the message and builds no report.
        If String.IsNullOrEmpty(ac_code.Text) Or Not IsDate(from_date.Text) Or Not IsDate(to_date.Text) Then
            msgbox_f0("يجب كتابة معايير كشف الحساب")
        Else
            print_list()
        End If

    End Sub
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        ' Attached to each new report in print_list, so every print job uses the current c_print
        ' copy count.
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    Public Sub print_list()
        Try
            Dim rpt1 As New kashf
            Try
                ' A missing or unreadable logo file is ignored, and the report is built without
                ' the image.
                rpt1.Pic.Image = Image.FromFile(logopath)
            Catch
            End Try
            rpt1.Branch_Head1_Ar.Text = copmpany_a_t
            rpt1.Branch_Head2_Ar.Text = eta_t
            rpt1.ac_code.Text = ac_code.Text
            rpt1.ac_name.Text = ac_name.Text
            rpt1.from_date.Text = from_date.Text
            rpt1.to_date.Text = to_date.Text
            ' The text is converted implicitly; a non-date reaches the outer Catch. Example: 5
            ' March 2024 becomes "03/05/2024", which is then passed as a string parameter.
            Dim x As Date = (from_date.Text)
            Dim s_from_date As String = Format(x, "MM/dd/yyyy")
            Dim y As Date = (to_date.Text)
            Dim s_to_date As String = Format(y, "MM/dd/yyyy")
            strQ = "SELECT * from all_h_from_gornal "
            ' Both ends of the range are inclusive.
            strQ = strQ & "where ac_r_date >=@from_date and  ac_r_date <=@to_date"
            strQ = strQ & " and ac_code=@ac_code"
            strQ = strQ & " and yr =@yr"
            strQ = strQ & " and branch_id =@branch_id"
            strQ = strQ & " ORDER BY  ac_r_date "
            Dim ds As New DataSet
            Dim data As New SqlDataAdapter(strQ, Conn)
            data.SelectCommand.Parameters.AddWithValue("@from_date", s_from_date)
            data.SelectCommand.Parameters.AddWithValue("@to_date", s_to_date)
            data.SelectCommand.Parameters.AddWithValue("@ac_code", ac_code.Text)
            data.SelectCommand.Parameters.AddWithValue("@yr", CStr(curnt_year))
            data.SelectCommand.Parameters.AddWithValue("@branch_id", CStr(c_Branch_Id))
            ds.Clear()
            data.Fill(ds, "kashf")
            ' The table name "kashf" used in Fill must match DataMember and the "kashf." prefix in
            ' every binding path below.
            rpt1.DataAdapter = data
            rpt1.DataMember = "kashf"
            rpt1.DataSource = ds


            Dim cf1 As New CalculatedField()
            cf1.Name = "ac_r_date"
            cf1.Expression = "Substring(DateTimeString,0,10)"
            ' The date is shown as day/month/year with literal slashes, whatever the culture;
            ' 2024-03-05 prints as 05/03/2024.
            Dim b1 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.ac_r_date", "{0:dd'/'MM'/'yyyy}")
            rpt1.ac_r_date.DataBindings.Add(b1)


            Dim b2 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.ac_maden")
            rpt1.ac_maden.DataBindings.Add(b2)

            Dim b3 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.ac_dayen")
            rpt1.ac_dayen.DataBindings.Add(b3)

            Dim b4 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.kind")
            rpt1.kind.DataBindings.Add(b4)


            Dim b5 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.oto")
            rpt1.oto.DataBindings.Add(b5)

            Dim b6 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.ac_memo")
            rpt1.ac_memo.DataBindings.Add(b6)


            ' s1 and s2 are bound to the same columns as ac_maden and ac_dayen above.
            Dim b7 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.ac_maden")
            rpt1.s1.DataBindings.Add(b7)


            Dim b8 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "kashf.ac_dayen")
            rpt1.s2.DataBindings.Add(b8)


            Dim total_maden As Decimal
            Dim total_dayen As Decimal
            ' Quotes are doubled because the Dsum criteria are built by concatenation; O'B becomes
            ' O''B.
            Dim s_ac_code As String = ac_code.Text.Replace("'", "''")
            ' Like the listing query, the sums below take only the current year and branch.
            Dim s_yr_branch As String = " and yr ='" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"

            total_maden = Dsum("ac_maden", "all_hesabat2", "ac_code= '" & s_ac_code & "' and ac_r_date >='" & s_from_date & "' and  ac_r_date <='" & s_to_date & "' " & s_yr_branch)
            total_dayen = Dsum("ac_dayen", "all_hesabat2", "ac_code= '" & s_ac_code & "' and ac_r_date >='" & s_from_date & "' and  ac_r_date <='" & s_to_date & "'" & s_yr_branch)

            Dim balance_m1, balance_d1 As Decimal
            ' Opening balance is every entry of the year and branch strictly before from_date.
            balance_m1 = Dsum("ac_maden", "all_hesabat2", "ac_code= '" & s_ac_code & "' and ac_r_date <'" & s_from_date & "' " & s_yr_branch)
            balance_d1 = Dsum("ac_dayen", "all_hesabat2", "ac_code= '" & s_ac_code & "' and ac_r_date <'" & s_from_date & "' " & s_yr_branch)
            ' The Decimal values are converted to text implicitly, using the current culture.
            rpt1.a1.Text = balance_m1
            rpt1.a2.Text = balance_d1

            ' Closing totals are the opening balance plus the period sums. Example: opening 100
            ' and 40 with period 250 and 300 gives m1 350, m2 340 and safi 10. safi is negative
            ' when the ac_dayen side is larger.
            rpt1.m1.Text = total_maden + balance_m1
            rpt1.m2.Text = total_dayen + balance_d1
            Dim sum_m, sum_d As Decimal
            sum_m = total_maden + balance_m1
            sum_d = total_dayen + balance_d1
            rpt1.safi.Text = sum_m - sum_d
            ' The preview and print use the printer named in u_invoice_printer.
            rpt1.PrinterName = u_invoice_printer
            AddHandler rpt1.PrintingSystem.StartPrint, AddressOf Me.ReportOnStartPrint
            rpt1.ShowPreview()
        Catch ex As Exception
            ' Any failure while building the report is shown as the full exception text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' frms tells acount_in which form called it, and the search fields are cleared before the
        ' modal dialog opens.
        acount_in.frms.Text = "kashf_h_ac"
        acount_in.ac_kind00.Text = ""
        acount_in.s2.Text = ""
        acount_in.s1.Text = ""
        acount_in.ShowDialog()
        ' This runs only after ShowDialog returns.
        acount_in.s1.Focus()
    End Sub

    ''' <summary>
    ''' The Load handler does nothing.
    ''' </summary>
    Private Sub kashf_h_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
