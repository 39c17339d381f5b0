Partial Public Class dakhl

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Previews p_edah_2 for the account named in column edahat_2 of edahat, with the period
        ' taken as the text of the two date boxes.
        print_edah(New p_edah_2, "edahat_2", date_from.Text, date_to.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same report routine, but with p_edah_4 and the account named in column edahat_19.
        print_edah(New p_edah_4, "edahat_19", date_from.Text, date_to.Text)
    End Sub

    ''' <summary>
    ''' Previews an explanation report (p_edah_1 to p_edah_4, laid out as p_dakhl): the accounts
    ''' under the account that column col of edahat names, with the figures the last statement run
    ''' left in dakhl, and their totals.
    ''' </summary>
    Public Shared Sub print_edah(ByVal report1 As Object, ByVal col As String, ByVal d_from As String, ByVal d_to As String)
        Try
            ' The logo is loaded only when the file exists; otherwise the picture stays as
            ' designed.
            If System.IO.File.Exists(GlobalVariables.logopath) Then
                report1.Pic.Image = Image.FromFile(GlobalVariables.logopath)
            End If
            report1.copmpany.Text = GlobalVariables.copmpany_a_t
            report1.et1.Text = GlobalVariables.eta_t
            report1.user.Text = My.Settings.user_in
            report1.from_date.Text = d_from
            report1.to_date.Text = d_to

            ' report1 is typed Object, so every member used on it is resolved late, at run time; a
            ' report type lacking one of these controls throws, and the handler below reports it.
            Dim dac As New SqlClient.SqlDataAdapter("SELECT * FROM dakhl WHERE ParAcc=@ParAcc ORDER BY ac_code ", Conn)
            ' The parent account comes from column col of edahat through DLookup2; it goes through
            ' NZ and then becomes the string parameter.
            dac.SelectCommand.Parameters.AddWithValue("@ParAcc", NZ(DLookup2(col, "edahat")).ToString)
            Dim ds As New DataSet()
            ' Fill opens and closes Conn itself when it is closed, so no explicit Open is needed
            ' here.
            dac.Fill(ds, "sql_dakhl")
            report1.DataAdapter = dac
            report1.DataMember = "sql_dakhl"
            report1.DataSource = ds

            ' Each binding path starts with "sql_dakhl", the table name given to Fill.
            report1.ac_code.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.ac_code"))
            report1.AccLevel.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.AccLevel"))
            report1.ac_name.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.ac_name"))
            report1.ac_maden.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.end_maden"))
            report1.ac_dayen.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.end_dayen"))
            report1.raseed.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.raseed"))

            ' Compute returns DBNull on an empty table, so NZ is applied before the Decimal; for
            ' example, debits of 500 and credits of 200 give a balance of 300.
            Dim am As Decimal = NZ(ds.Tables(0).Compute("SUM(end_maden)", ""))
            Dim ad As Decimal = NZ(ds.Tables(0).Compute("SUM(end_dayen)", ""))
            report1.safi_m.Text = am
            report1.safi_d.Text = ad
            report1.safi_r.Text = am - ad
            ' report1 must derive from XtraReport or this cast throws.
            CType(report1, XtraReport).ShowPreview()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
