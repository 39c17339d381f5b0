' Builds and previews a trial balance for the chosen date range, working through the dakhl work
' table. Button9_Click empties dakhl, copies every row of acounts into it, and fills each
' account's opening, period and closing debit and credit figures and its balance from
' all_h_from_gornal. Four roll-up passes then overwrite each parent account's figures with the
' sums of its child rows. print_list filters dakhl by account code, level and non-zero balance and
' binds it to the mezan01 report. ProgBar runs from 0 to 8 across both methods, and the form's
' load and range handlers fill the two date boxes.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Public Class mezan
    Dim strQ As String = String.Empty
    ''' <summary>
    ''' Holds the captions of the checked levels joined by commas; Button9_Click only tests it for
    ''' emptiness, and print_list builds its own level list.
    ''' </summary>
    Dim myString$ = ""
    ''' <summary>
    ''' Doubles each single quote so that a code such as a'b becomes a''b and stays inside the
    ''' quoted literal of a Dsum criteria string.
    ''' </summary>
    Private Function SqlLiteral(ByVal value As String) As String
        Return value.Replace("'", "''")
    End Function
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds dakhl in order: clear it, copy the accounts, post each account's figures, roll the
    ''' figures up four times, then print. Every step reads what the step before it wrote, so the
    ''' order cannot change.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Both dates are required because each later step parses them into Date values.
        If String.IsNullOrEmpty(date_from.Text) Or String.IsNullOrEmpty(date_to.Text) Then
            Call msgbox_f0("يجب كتابة تاريخ البداية والنهاية ") : Exit Sub
        End If
        Dim curnt_date$ = ""

        myString = ""
        ' Joins the checked level captions with commas, for example two checked items give
        ' "item1,item2".
        For Each iteminProjectListBox In CheckedListBox1.CheckedItems
            If String.IsNullOrEmpty(myString) Then
                myString = iteminProjectListBox.ToString
            Else
                myString += "," + iteminProjectListBox.ToString
            End If


        Next (iteminProjectListBox)
        ' A level is required only when no account code is entered; with a code the report shows
        ' that one account.
        If String.IsNullOrEmpty(ac_code.Text) Then
            If String.IsNullOrEmpty(myString) Then
                Call msgbox_f0("يجب اختيار مستوى واحد على الأقل") : Exit Sub
            End If
        End If

        ' Eight steps: one per stage of this method plus the final step in print_list.
        ProgBar.Value = 0
        ProgBar.Maximum = 8
        Try

            Dim cmd1 As New SqlCommand
            cmd1.Connection = Conn
            ' The shared connection is closed before each Open, so Open never runs on a connection
            ' that is already open.
            Conn.Close()
            cmd1.CommandType = CommandType.Text
            ' dakhl is a work table rebuilt from acounts on every run, so the report reflects only
            ' this run. A failure on it here or below stops the run with a message, so that no
            ' report is built from stale figures.
            cmd1.CommandText = "DELETE  from dakhl "

            Conn.Open()
            cmd1.ExecuteNonQuery()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
        End Try
        ProgBar.Value = 1
        Try

            Dim cmd As New SqlCommand

            cmd.Connection = Conn
            Conn.Close()

            cmd.CommandType = CommandType.Text

            ' Copies every account, with the figure columns set to zero in their positions, so
            ' that no figures from a previous run remain. The column list must follow dakhl's
            ' column order, because the INSERT names no target columns.
            cmd.CommandText = "INSERT INTO dakhl SELECT [ac_kind],[ac_code],[ac_name],[ac_grop],0 as eft_maden,0 as eft_dayen,[ac_maden],[ac_dayen],0 as end_maden,0 as end_dayen,0 as raseed,[ac_r_date],[ac_adress],[ac_mobil],[ac_memo],[ac_khasm],[ac_stop],[AccID],[iid],[wakel_sh],[wakel_sh_mobile],[masool],[masool_mobile],[Public_ac],[Branch_Id],[sms_mobile],[email],[showintelphon],[tot],[ParAcc],[ParDes],[Final],[AccLevel],[Recordable],[printable],[Acctype],[TabAccID],[Notes],[pic],[tak],[tax],[place] FROM acounts"

            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
            Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
        End Try
        ProgBar.Value = 2
        ' The boxes are parsed by the current culture and then rewritten month-first, so that the
        ' text literals in the criteria below are read as month/day/year.
        Dim dt_from As Date = date_from.Text
        Dim from_date As String = Format(dt_from, "MM/dd/yyyy")
        Dim dt_to As Date = date_to.Text
        Dim to_date As String = Format(dt_to, "MM/dd/yyyy")
        Conn.Open()
        Dim sql_his As String = String.Empty
        sql_his = "SELECT * from dakhl "
        Dim dakhl_cmd = New SqlCommand(sql_his, Conn)
        Dim dakhl_adp = New SqlDataAdapter(dakhl_cmd)
        Dim dakhl_ds As New DataSet

        dakhl_adp.Fill(dakhl_ds, "dakhl")

        ' First stage: each account's own figures come from journal lines of the current year and
        ' branch.
        For y As Integer = 0 To dakhl_ds.Tables(0).Rows.Count - 1
            Dim ac_code = dakhl_ds.Tables(0).Rows(y)("ac_code").ToString()
            ' Each side of the OR repeats every filter because AND binds tighter than OR; dropping
            ' a copy would let the other opening-entry kind match any account, year or branch.
            ' Opening figures are the sum of both opening-entry kinds up to to_date, and of every
            ' entry before from_date, which so rolls into the opening.
            Dim eft_maden As Decimal = NZ(Dsum("ac_maden", "all_h_from_gornal", " ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <='" & to_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد ترصيد إفتتاحي' or  ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <='" & to_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد افتتاحي' or  ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <'" & from_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"))
            ' A journal line that matches more than one branch of the OR, such as an opening entry
            ' dated before from_date, is still counted only once in the sum.
            Dim eft_dayen As Decimal = NZ(Dsum("ac_dayen", "all_h_from_gornal", " ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <='" & to_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد ترصيد إفتتاحي' or  ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <='" & to_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد افتتاحي' or  ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <'" & from_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"))
            ' Closing figures take every line up to to_date, openings included.
            Dim end_maden As Decimal = NZ(Dsum("ac_maden", "all_h_from_gornal", " ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <='" & to_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"))
            Dim end_dayen As Decimal = NZ(Dsum("ac_dayen", "all_h_from_gornal", " ac_code='" & SqlLiteral(ac_code) & "'and  ac_r_date <='" & to_date & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"))
            ' The period movement is the closing figure minus the opening one. For example, 100
            ' posted before from_date, an opening entry of 50 and 300 posted inside the period
            ' give end_maden 450, eft_maden 150 and ac_maden 300.
            Dim ac_maden As Decimal = end_maden - eft_maden
            Dim ac_dayen As Decimal = end_dayen - eft_dayen
            ' The balance is debit minus credit, so a positive value is a debit balance; end_maden
            ' 450 and end_dayen 200 give 250.
            Dim raseedd As Decimal = CDbl(end_maden) - CDbl(end_dayen)
            Try
                Dim cmdp As New SqlCommand
                cmdp.Connection = Conn
                Conn.Close()
                cmdp.CommandType = CommandType.Text
                ' ac_code is taken as the key, so the figures are written to every dakhl row that
                ' carries this code.
                cmdp.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen ,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmdp.Parameters.AddWithValue("@eft_maden", eft_maden)
                cmdp.Parameters.AddWithValue("@eft_dayen", eft_dayen)
                cmdp.Parameters.AddWithValue("@ac_maden", ac_maden)
                cmdp.Parameters.AddWithValue("@ac_dayen", ac_dayen)
                cmdp.Parameters.AddWithValue("@end_maden", end_maden)
                cmdp.Parameters.AddWithValue("@end_dayen", end_dayen)
                cmdp.Parameters.AddWithValue("@raseed", raseedd)
                cmdp.Parameters.AddWithValue("@ac_code", ac_code)
                Conn.Open()
                cmdp.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
                Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
            End Try
        Next
        ' Roll-up pass: for each row, the parent named in its paracc gets the sums of all rows
        ' pointing to that parent, and these sums replace the parent's own figures.
        ProgBar.Value = 3
        Conn.Open()
        Dim sql_hak4 As String = String.Empty
        sql_hak4 = "SELECT * from dakhl "
        Dim dakhl_cmd4 = New SqlCommand(sql_hak4, Conn)
        Dim dakhl_adp4 = New SqlDataAdapter(dakhl_cmd4)
        Dim dakhl_ds4 As New DataSet

        ' The row list is read once per pass, but Dsum reads the live table, so a parent updated
        ' earlier in a pass already feeds its own parent later in the same pass.
        dakhl_adp4.Fill(dakhl_ds4, "dakhlL4")

        For f As Integer = 0 To dakhl_ds4.Tables(0).Rows.Count - 1
            ' A row with no paracc yields an empty code, and the UPDATE then touches only a row
            ' whose ac_code is empty.
            Dim ac_code4 = dakhl_ds4.Tables(0).Rows(f)("paracc").ToString()

            ' The sums run over every row whose paracc matches, so a parent is recomputed once for
            ' each of its children, each time with the same result.
            Dim eft_maden4 As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlLiteral(ac_code4) & "'"))
            Dim eft_dayen4 As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code4) & "'"))
            Dim ac_maden4 As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlLiteral(ac_code4) & "'"))
            Dim ac_dayen4 As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code4) & "'"))
            Dim end_maden4 As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlLiteral(ac_code4) & "'"))
            Dim end_dayen4 As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code4) & "'"))

            ' Computed from the summed closing figures, not by summing the children's balances;
            ' both give the same value.
            Dim raseedd4 As Decimal = CDbl(end_maden4) - CDbl(end_dayen4)
            Try
                Dim cmdp4 As New SqlCommand
                cmdp4.Connection = Conn
                Conn.Close()
                cmdp4.CommandType = CommandType.Text
                cmdp4.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmdp4.Parameters.AddWithValue("@eft_maden", eft_maden4)
                cmdp4.Parameters.AddWithValue("@eft_dayen", eft_dayen4)
                cmdp4.Parameters.AddWithValue("@ac_maden", ac_maden4)
                cmdp4.Parameters.AddWithValue("@ac_dayen", ac_dayen4)
                cmdp4.Parameters.AddWithValue("@end_maden", end_maden4)
                cmdp4.Parameters.AddWithValue("@end_dayen", end_dayen4)
                cmdp4.Parameters.AddWithValue("@raseed", raseedd4)
                cmdp4.Parameters.AddWithValue("@ac_code", ac_code4)
                Conn.Open()
                cmdp4.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
                Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
            End Try
        Next
        ' Each pass can lift correct totals at least one more level up, whatever order the rows
        ' come in. Four passes therefore carry leaf figures up through chains of four parent
        ' steps.
        ProgBar.Value = 4
        Conn.Open()
        Dim sql_hak3 As String = String.Empty
        sql_hak3 = "SELECT * from dakhl "
        Dim dakhl_cmd3 = New SqlCommand(sql_hak3, Conn)
        Dim dakhl_adp3 = New SqlDataAdapter(dakhl_cmd3)
        Dim dakhl_ds3 As New DataSet

        dakhl_adp3.Fill(dakhl_ds3, "dakhlL3")

        For kh3 As Integer = 0 To dakhl_ds3.Tables(0).Rows.Count - 1
            Dim ac_code3 = dakhl_ds3.Tables(0).Rows(kh3)("paracc").ToString()

            Dim eft_maden3 As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlLiteral(ac_code3) & "'"))
            Dim eft_dayen3 As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code3) & "'"))
            Dim ac_maden3 As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlLiteral(ac_code3) & "'"))
            Dim ac_dayen3 As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code3) & "'"))
            Dim end_maden3 As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlLiteral(ac_code3) & "'"))
            Dim end_dayen3 As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code3) & "'"))

            Dim raseedd3 As Decimal = CDbl(end_maden3) - CDbl(end_dayen3)
            Try
                Dim cmdp3 As New SqlCommand
                cmdp3.Connection = Conn
                Conn.Close()
                cmdp3.CommandType = CommandType.Text
                cmdp3.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmdp3.Parameters.AddWithValue("@eft_maden", eft_maden3)
                cmdp3.Parameters.AddWithValue("@eft_dayen", eft_dayen3)
                cmdp3.Parameters.AddWithValue("@ac_maden", ac_maden3)
                cmdp3.Parameters.AddWithValue("@ac_dayen", ac_dayen3)
                cmdp3.Parameters.AddWithValue("@end_maden", end_maden3)
                cmdp3.Parameters.AddWithValue("@end_dayen", end_dayen3)
                cmdp3.Parameters.AddWithValue("@raseed", raseedd3)
                cmdp3.Parameters.AddWithValue("@ac_code", ac_code3)
                Conn.Open()
                cmdp3.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
                Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
            End Try
        Next
        ' Third pass; it is the same as the one before.
        ProgBar.Value = 5


        Conn.Open()
        Dim sql_hak2 As String = String.Empty
        sql_hak2 = "SELECT * from dakhl "
        Dim dakhl_cmd2 = New SqlCommand(sql_hak2, Conn)
        Dim dakhl_adp2 = New SqlDataAdapter(dakhl_cmd2)
        Dim dakhl_ds2 As New DataSet

        dakhl_adp2.Fill(dakhl_ds2, "dakhlL2")

        For kh2 As Integer = 0 To dakhl_ds2.Tables(0).Rows.Count - 1
            Dim ac_code2 = dakhl_ds2.Tables(0).Rows(kh2)("paracc").ToString()

            Dim eft_maden2 As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlLiteral(ac_code2) & "'"))
            Dim eft_dayen2 As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code2) & "'"))
            Dim ac_maden2 As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlLiteral(ac_code2) & "'"))
            Dim ac_dayen2 As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code2) & "'"))
            Dim end_maden2 As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlLiteral(ac_code2) & "'"))
            Dim end_dayen2 As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code2) & "'"))

            Dim raseedd2 As Decimal = CDbl(end_maden2) - CDbl(end_dayen2)
            Try
                Dim cmdp2 As New SqlCommand
                cmdp2.Connection = Conn
                Conn.Close()
                cmdp2.CommandType = CommandType.Text
                cmdp2.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmdp2.Parameters.AddWithValue("@eft_maden", eft_maden2)
                cmdp2.Parameters.AddWithValue("@eft_dayen", eft_dayen2)
                cmdp2.Parameters.AddWithValue("@ac_maden", ac_maden2)
                cmdp2.Parameters.AddWithValue("@ac_dayen", ac_dayen2)
                cmdp2.Parameters.AddWithValue("@end_maden", end_maden2)
                cmdp2.Parameters.AddWithValue("@end_dayen", end_dayen2)
                cmdp2.Parameters.AddWithValue("@raseed", raseedd2)
                cmdp2.Parameters.AddWithValue("@ac_code", ac_code2)
                Conn.Open()
                cmdp2.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
                Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
            End Try
        Next
        ' Fourth and last pass.
        ProgBar.Value = 6
        Conn.Open()
        Dim sql_hak1 As String = String.Empty
        sql_hak1 = "SELECT * from dakhl "
        Dim dakhl_cmd1 = New SqlCommand(sql_hak1, Conn)
        Dim dakhl_adp1 = New SqlDataAdapter(dakhl_cmd1)
        Dim dakhl_ds1 As New DataSet

        dakhl_adp1.Fill(dakhl_ds1, "dakhlL1")

        For kh1 As Integer = 0 To dakhl_ds1.Tables(0).Rows.Count - 1
            Dim ac_code1 = dakhl_ds1.Tables(0).Rows(kh1)("paracc").ToString()

            Dim eft_maden1 As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlLiteral(ac_code1) & "'"))
            Dim eft_dayen1 As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code1) & "'"))
            Dim ac_maden1 As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlLiteral(ac_code1) & "'"))
            Dim ac_dayen1 As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code1) & "'"))
            Dim end_maden1 As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlLiteral(ac_code1) & "'"))
            Dim end_dayen1 As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlLiteral(ac_code1) & "'"))

            Dim raseedd1 As Decimal = CDbl(end_maden1) - CDbl(end_dayen1)
            Try
                Dim cmdp1 As New SqlCommand
                cmdp1.Connection = Conn
                Conn.Close()
                cmdp1.CommandType = CommandType.Text
                cmdp1.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmdp1.Parameters.AddWithValue("@eft_maden", eft_maden1)
                cmdp1.Parameters.AddWithValue("@eft_dayen", eft_dayen1)
                cmdp1.Parameters.AddWithValue("@ac_maden", ac_maden1)
                cmdp1.Parameters.AddWithValue("@ac_dayen", ac_dayen1)
                cmdp1.Parameters.AddWithValue("@end_maden", end_maden1)
                cmdp1.Parameters.AddWithValue("@end_dayen", end_dayen1)
                cmdp1.Parameters.AddWithValue("@raseed", raseedd1)
                cmdp1.Parameters.AddWithValue("@ac_code", ac_code1)
                Conn.Open()
                cmdp1.ExecuteNonQuery()
                Conn.Close()

            Catch ex As Exception
                Conn.Close()
                Call msgbox_f0("حدث خطأ غير معروف أثناء إعداد بيانات الميزان يرجى المحاوله مره أخرى") : Exit Sub
            End Try
        Next
        ' All stages have finished without error, so the report reads the completed dakhl table.
        ProgBar.Value = 7
        Call print_list()
    End Sub

    ''' <summary>
    ''' Runs when printing starts from the preview and sets the number of copies to c_print.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = c_print
    End Sub
    ''' <summary>
    ''' Can also be called on its own. It then shows whatever dakhl holds from the last run, with
    ''' the current filters and dates.
    ''' </summary>
    Public Sub print_list()
        ' Parsed only to match the method above; the report shows the boxes' own text.
        Dim dt_from As Date = date_from.Text
        Dim from_date As String = Format(dt_from, "MM/dd/yyyy")
        Dim dt_to As Date = date_to.Text
        Dim to_date As String = Format(dt_to, "MM/dd/yyyy")
        Try
            Dim report As New mezan01
            If System.IO.File.Exists(logopath) Then
                report.Pic.Image = ImageCopy(logopath)
            End If
            report.copmpany.Text = copmpany_a_t
            report.et1.Text = eta_t
            report.user.Text = My.Settings.user_in

            ' Clears any earlier binding before the new adapter and data set are attached.
            report.DataAdapter = Nothing
            report.DataMember = Nothing
            report.DataSource = Nothing
            report.from_date.Text = date_from.Text
            report.to_date.Text = date_to.Text
            Dim item As Object
            Dim levels$ = ""
            Dim level$
            ' Maps each checked caption to its AccLevel number. "الكل" maps to an empty value, so
            ' if it is the only checked item no level filter is added.
            For Each item In CheckedListBox1.CheckedItems
                Select Case item.ToString
                    Case "الكل"
                        level = ""
                    Case "المستوى الأول"
                        level = "1"
                    Case "المستوى الثاني"
                        level = "2"
                    Case "المستوى الثالث"
                        level = "3"
                    Case "المستوى الرابع"
                        level = "4"
                    Case "المستوى الخامس"
                        level = "5"
                End Select
                If String.IsNullOrEmpty(levels$) Then
                    levels = level
                Else
                    levels += "," + level
                End If

            Next (item)
            Dim Sql$ = ""
            Dim _ds As New DataSet
            Sql = "SELECT * FROM dakhl "
            ' LIKE '%%' keeps every row whose Final is not null, and it lets each optional filter
            ' below begin with "and".
            Sql += " WHERE Final like '%%' "
            If Not String.IsNullOrEmpty(ac_code.Text) Then
                Sql += " and ac_code =@ac_code"
            End If
            If Not String.IsNullOrEmpty(levels) Then
                ' The level numbers are joined straight into the IN list; for example, levels 1
                ' and 3 give "AccLevel in (1,3)".
                Sql += " and AccLevel in (" & levels & ")"
            End If
            If chek1.Checked = True Then
                ' Hides rows whose balance is zero.
                Sql += " and raseed <> '0'"
            End If
            Sql += " ORDER BY ac_code "
            Dim DataAdapteR_menu As New SqlDataAdapter(Sql, Conn)
            ' The parameter is added only when the clause that names it was appended.
            If Not String.IsNullOrEmpty(ac_code.Text) Then
                DataAdapteR_menu.SelectCommand.Parameters.AddWithValue("@ac_code", ac_code.Text)
            End If
            _ds.Clear()
            DataAdapteR_menu.Fill(_ds, "sql_dakhl")
            ' The data set's table is named "sql_dakhl", and the DataMember and every binding path
            ' below must use the same name.
            report.DataAdapter = DataAdapteR_menu
            report.DataMember = "sql_dakhl"
            report.DataSource = _ds

            ' Each report field is bound to a column of sql_dakhl, so that one detail row is
            ' printed for each filtered account.
            Dim bind3 As New XRBinding("Text", _ds, "sql_dakhl.ac_code")
            report.ac_code.DataBindings.Add(bind3)
            Dim bind4 As New XRBinding("Text", _ds, "sql_dakhl.AccLevel")
            report.AccLevel.DataBindings.Add(bind4)
            Dim bind05 As New XRBinding("Text", _ds, "sql_dakhl.ac_name")
            report.ac_name.DataBindings.Add(bind05)
            Dim bind6 As New XRBinding("Text", _ds, "sql_dakhl.eft_maden")
            report.eft_maden.DataBindings.Add(bind6)
            Dim bind7 As New XRBinding("Text", _ds, "sql_dakhl.eft_dayen")
            report.eft_dayen.DataBindings.Add(bind7)
            Dim bind8 As New XRBinding("Text", _ds, "sql_dakhl.ac_maden")
            report.ac_maden.DataBindings.Add(bind8)
            Dim bind9 As New XRBinding("Text", _ds, "sql_dakhl.ac_dayen")
            report.ac_dayen.DataBindings.Add(bind9)
            Dim bind10 As New XRBinding("Text", _ds, "sql_dakhl.end_maden")
            report.end_maden.DataBindings.Add(bind10)
            Dim bind11 As New XRBinding("Text", _ds, "sql_dakhl.end_dayen")
            report.end_dayen.DataBindings.Add(bind11)
            Dim bind012 As New XRBinding("Text", _ds, "sql_dakhl.raseed")
            report.raseed.DataBindings.Add(bind012)
            ' Totals sum the level-1 rows of dakhl and ignore the account, level and
            ' non-zero filters applied to the detail rows.
            report.teft_maden.Text = Dsum("eft_maden", "dakhl", "AccLevel='1'")
            report.teft_dayen.Text = Dsum("eft_dayen", "dakhl", "AccLevel='1'")
            report.tac_maden.Text = Dsum("ac_maden", "dakhl", "AccLevel='1'")
            report.tac_dayen.Text = Dsum("ac_dayen", "dakhl", "AccLevel='1'")
            report.tend_maden.Text = Dsum("end_maden", "dakhl", "AccLevel='1'")
            report.tend_dayen.Text = Dsum("end_dayen", "dakhl", "AccLevel='1'")
            report.traseed.Text = Dsum("raseed", "dakhl", "AccLevel='1'")
            ' Attached to this report instance only, so the copies setting applies when printing
            ' starts from its preview.
            AddHandler report.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
            report.ShowPreview()

        Catch ex As Exception

            ' Shows the full exception text. The progress bar below is still set to its last step.
            MsgBox(ex.ToString)
        End Try
        ProgBar.Value = 8



    End Sub

    ''' <summary>
    ''' Opens the account picker as a modal dialog, first clearing its search fields and setting
    ''' frms to "mezan".
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        acount_in.frms.Text = "mezan"
        acount_in.ac_kind00.Text = ""
        acount_in.s2.Text = ""
        acount_in.s1.Text = ""
        Call acount_in.ShowDialog()
        ' Runs only after the dialog closes, because ShowDialog blocks until then.
        acount_in.s1.Focus()
    End Sub

   
    Private Sub kashf_h_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reng.Text = "العام الحالي"
        ' The default range is the current calendar year. The strings are day-first, so the
        ' conversion relies on a culture that reads the day before the month.
        date_from.Text = CType("01/01/" & Microsoft.VisualBasic.Year(Date.Today), Date)
        date_to.Text = CType("31/12/" & Microsoft.VisualBasic.Year(Date.Today), Date)
    End Sub

    ''' <summary>
    ''' Fills both date boxes from the chosen range. For "من تاريخ", only the focus moves and the
    ''' user types the dates.
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reng.SelectedIndexChanged
        Select Case reng.Text

            Case "من تاريخ"
                reng.Focus()
            Case "اليوم"
                date_from.Text = Date.Today
                date_to.Text = Date.Today
            Case "الأمس"
                ' Both ends are yesterday, so the range covers one day.
                date_from.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                date_to.Text = DateAdd(DateInterval.Day, -1, Date.Today)
            Case "الشهر الحالي"

                date_from.Text = CType("01" & "/" & Month(Date.Today).ToString.PadLeft(2, "0") & "/" & Microsoft.VisualBasic.Year(Date.Today), Date)
                ' The last day comes from DaysInMonth; a 30-day month gives a day part of 30.
                date_to.Text = CType(Date.DaysInMonth(System.DateTime.Now.Year, System.DateTime.Now.Month) & "/" & Month(Date.Today).ToString.PadLeft(2, "0") & "/" & Microsoft.VisualBasic.Year(Date.Today), Date)
            Case "العام الحالي"
                date_from.Text = CType("01/01/" & Microsoft.VisualBasic.Year(Date.Today), Date)
                date_to.Text = CType("31/12/" & Microsoft.VisualBasic.Year(Date.Today), Date)
            Case "العام السابق"
                date_from.Text = CType("01/01/" & Microsoft.VisualBasic.Year(Date.Today) - 1, Date)
                date_to.Text = CType("31/12/" & Microsoft.VisualBasic.Year(Date.Today) - 1, Date)
            Case "من البداية"
                ' The start comes from DLookup2 reading mindate from prop; the end is the last day
                ' of the current calendar year.
                date_from.Text = CType(DLookup2("mindate", "prop").ToString, Date)
                date_to.Text = CType("31/12/" & Microsoft.VisualBasic.Year(Date.Today), Date)

        End Select
        ' When u_fasl is "True", both dates must fall in curnt_year. A warning is shown, and each
        ' end outside that year is reset.
        If u_fasl = "True" Then
            If Microsoft.VisualBasic.Year(date_from.Text) <> curnt_year Or Microsoft.VisualBasic.Year(date_to.Text) <> curnt_year Then
                Call Mod2.msgbox_f0("يجب اختيار تاريخ داخل السنة الحالية")
            End If

            ' A reset end goes to the first or last day of the current calendar year. For example,
            ' choosing the previous year resets both ends to this calendar year.
            If Microsoft.VisualBasic.Year(date_from.Text) <> curnt_year Then
                date_from.Text = CType("01/01/" & Microsoft.VisualBasic.Year(Date.Today), Date)
            End If
            If Microsoft.VisualBasic.Year(date_to.Text) <> curnt_year Then
                date_to.Text = CType("31/12/" & Microsoft.VisualBasic.Year(Date.Today), Date)
            End If
        End If
    End Sub
   
End Class
