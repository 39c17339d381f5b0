' Rebuilds the work table dakhl and shows it as a DevExpress report. Button9_Click fills it in
' stages. It copies every row of acounts, then computes each account's opening, period and closing
' debit and credit from the journal view all_h_from_gornal up to date_to. It then rolls those
' totals up the paracc parent chain in four passes, and writes the net of the Final='2' rows onto
' two accounts whose codes come from edahat. print_i then reads the Final='1' rows at the checked
' levels and binds them to p_mezania together with header texts and totals. Every stage shares the
' connection Conn, closing it before reopening, and ProgBar shows the stage reached out of 8.
Partial Public Class mezania_o
    ''' <summary>
    ''' Button9_Click rebuilds this on each click as the comma-joined captions of the checked
    ''' levels, and uses it to stop the run when nothing is checked.
    ''' </summary>
    Private myString As String = ""

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted T-SQL literal, e.g. ab'c
    ''' becomes ab''c. A Nothing value converts to an empty string first.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    ''' <summary>
    ''' The stages must run in this order, because each one reads values that the previous one wrote
    ''' into dakhl: clear and copy, per-account balances, four roll-up passes, the two net postings,
    ''' then print_i.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Missing dates or an empty level selection end the click before dakhl is touched.
        If (String.IsNullOrEmpty(date_from.Text)) Or ((String.IsNullOrEmpty(date_to.Text))) Then
            msgbox_f0("يجب كتابة تاريخ البدائة والنهاية")
            Exit Sub
        End If
        Dim Lvl2 As String
        Lvl2 = ""
        myString = ""
        For Each li As Object In CheckedListBox1.CheckedItems
            If String.IsNullOrEmpty(myString) Then
                myString = li.ToString

            Else
                myString &= "," & li.ToString
            End If
        Next

        If String.IsNullOrEmpty(myString) Then
            msgbox_f0("يجب اختيار مستوى واحد على الأقل")
            Exit Sub
        End If
        ' The bar runs from 0 to 8; this method reaches 7 and print_i sets 8 once the report is
        ' built.
        ProgBar.Value = 0
        ProgBar.Maximum = 8
        Try
            Dim cmd As New SqlClient.SqlCommand
            ' Conn is shared by every stage. It is closed before Open because opening an already
            ' open SqlConnection throws. A failure here is swallowed and the run goes on to the
            ' next stage.
            cmd.Connection = Conn
            Conn.Close()
            cmd.CommandType = CommandType.Text
            ' Clearing dakhl first keeps the copy below from adding a second set of rows from an
            ' earlier run.
            cmd.CommandText = "DELETE  from dakhl "
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ProgBar.Value = 1
        Try
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Conn
            Conn.Close()
            cmd.CommandType = CommandType.Text
            ' No column list is given, so the selected columns must match dakhl's column order one
            ' for one. The balance columns, raseed and Notes start at zero or empty.
            cmd.CommandText = "INSERT INTO dakhl SELECT [ac_kind],[ac_code],[ac_name],[ac_grop],0 as eft_maden,0 as eft_dayen,[ac_maden],[ac_dayen],0 as end_maden,0 as end_dayen,0 as raseed,[ac_r_date],[ac_adress],[ac_mobil],[ac_memo],[ac_khasm],[ac_stop],[AccID],[iid],[wakel_sh],[wakel_sh_mobile],[masool],[masool_mobile],[Public_ac],[Branch_Id],[sms_mobile],[email],[showintelphon],[tot],[ParAcc],[ParDes],[Final],[AccLevel],[Recordable],[printable],[Acctype],[TabAccID],'' as Notes,[pic],[tak],[tax],[place] FROM acounts"
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        ProgBar.Value = 2
        ' CDate parses the box text with the current culture, and Format rewrites it month-first.
        ' The journal filters compare ac_r_date against that month-first text as a quoted literal.
        Dim myDatevalue As Date = CDate(date_from.Text)
        Dim from_str As String = Format(myDatevalue, "MM/dd/yyyy")
        Dim to_date As Date = CDate(date_to.Text)
        Dim to_str As String = Format(to_date, "MM/dd/yyyy")
        ' The preceding block left Conn closed. Fill keeps an already open connection open, and
        ' the first Try in the loop closes it again.
        Conn.Open()
        Dim str As String = String.Empty
        Dim cmd_main As SqlClient.SqlCommand
        Dim dap_main As SqlClient.SqlDataAdapter
        Dim ds_main As DataSet
        str = "SELECT * from dakhl "
        cmd_main = New SqlClient.SqlCommand(str, Conn)
        dap_main = New SqlClient.SqlDataAdapter(cmd_main)
        ds_main = New DataSet()
        dap_main.Fill(ds_main, "dakhl")
        Dim y As Integer
        ' Computes the leaf figures for every copied account from the journal, limited to the
        ' current year, the current branch and dates up to date_to.
        For y = 0 To ds_main.Tables(0).Rows.Count - 1
            Dim codeCh As String = ds_main.Tables(0).Rows(y).Item("ac_code").ToString
            ' AND binds tighter than OR, so the filter means (code, date, year, branch and the
            ' first opening kind) OR (the same four and the second opening kind). t_m and t_d are
            ' therefore the opening-entry debit and credit.
            Dim t_m As Decimal = NZ(Dsum("ac_maden", "all_h_from_gornal", " ac_code='" & SqlText(codeCh) & "'and  ac_r_date <='" & to_str & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد ترصيد إفتتاحي' or  ac_code='" & SqlText(codeCh) & "'and  ac_r_date <='" & to_str & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد افتتاحي'"))
            Dim t_d As Decimal = NZ(Dsum("ac_dayen", "all_h_from_gornal", " ac_code='" & SqlText(codeCh) & "'and  ac_r_date <='" & to_str & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد ترصيد إفتتاحي' or  ac_code='" & SqlText(codeCh) & "'and  ac_r_date <='" & to_str & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "' and gor_kind = 'قيد افتتاحي'"))
            ' These sums take every journal entry for the account, opening entries included.
            Dim ac_m As Decimal = NZ(Dsum("ac_maden", "all_h_from_gornal", " ac_code='" & SqlText(codeCh) & "'and  ac_r_date <='" & to_str & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"))
            Dim ac_d As Decimal = NZ(Dsum("ac_dayen", "all_h_from_gornal", " ac_code='" & SqlText(codeCh) & "'and  ac_r_date <='" & to_str & "' and yr = '" & curnt_year & "' and branch_id ='" & c_Branch_Id & "'"))
            ' Period movement is the total minus the opening part. Example: total debit 500 with
            ' 200 from opening entries gives eft_maden 200, ac_maden 300 and end_maden 500.
            Dim ead_m As Decimal = ac_m - t_m
            Dim ead_d As Decimal = ac_d - t_d
            ' raseed is closing debit minus closing credit. Continuing the example with a closing
            ' credit of 150, raseed is 350.
            Dim raseeed As Decimal = CDbl(ac_m) - CDbl(ac_d)

            Try
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Conn
                Conn.Close()
                cmd.CommandType = CommandType.Text
                ' The amounts are joined into the SQL as quoted text, formatted by the current
                ' culture, and the server converts them to numbers. Only ac_code goes in as a
                ' parameter.
                cmd.CommandText = "UPDATE dakhl SET eft_maden='" & t_m & "',eft_dayen='" & t_d & "' ,ac_maden='" & ead_m & "',ac_dayen='" & ead_d & "',end_maden='" & ac_m & "',end_dayen='" & ac_d & "' ,raseed='" & raseeed & "' WHERE ac_code=@ac_code"
                cmd.Parameters.AddWithValue("@ac_code", codeCh)
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        Next

        ProgBar.Value = 3

        ' Net of the Final='2' rows after the leaf stage, taken as credit minus debit.
        Dim r_m = NZ(Dsum("end_maden", "dakhl", " Final='2' "))

        Dim r_d = NZ(Dsum("end_dayen", "dakhl", " Final='2' "))
        Dim rv As Object = NZ(r_d) - NZ(r_m)

        Dim am As Object
        Dim ad As Object
        Dim raseeed_a As Object
        Dim acp As String

        Dim am1 As Object
        Dim ad1 As Object
        Dim raseeed_a1 As Object
        Dim acp1 As String

        ' Example rv = 300: the a10 account gets debit 300 and raseed -300, and the a12 account
        ' gets debit -300 and raseed 300. When rv is zero neither branch runs, so acp and acp1
        ' stay Nothing and the two last updates use an empty code.
        If NZ(rv) > 0 Then
            acp = DLookup2("a10", "edahat")
            am = rv
            ad = 0
            raseeed_a = -rv
            acp1 = DLookup2("a12", "edahat")
            am1 = -rv
            ad1 = 0
            raseeed_a1 = rv

        ElseIf NZ(rv) < 0 Then
            ' Example rv = -200: the a09 account gets debit 200 and raseed -200, and the a11
            ' account gets debit 200 and raseed 200.
            acp = DLookup2("a09", "edahat")
            am = -rv
            ad = 0
            raseeed_a = rv
            acp1 = DLookup2("a11", "edahat")
            am1 = -rv
            ad1 = 0
            raseeed_a1 = -rv

        End If


        ' Only paracc is read from this snapshot. The sums below query the live table, so they see
        ' updates made earlier in the same pass.
        Conn.Open()
        Dim str_main As String = String.Empty
        Dim cmd_main1 As SqlClient.SqlCommand
        Dim dap_main1 As SqlClient.SqlDataAdapter
        Dim ds_main1 As DataSet
        str_main = "SELECT * from dakhl "
        cmd_main1 = New SqlClient.SqlCommand(str_main, Conn)
        dap_main1 = New SqlClient.SqlDataAdapter(cmd_main1)
        ds_main1 = New DataSet()
        dap_main1.Fill(ds_main1, "dakhlL4")
        Dim y1 As Integer

        ' For each row, its parent row is overwritten with the current sums of every row that has
        ' the same paracc. A parent with several children is rewritten once per child, with the
        ' same result each time.
        For y1 = 0 To ds_main1.Tables(0).Rows.Count - 1
            Dim codeCh As String = ds_main1.Tables(0).Rows(y1).Item("paracc").ToString
            Dim s_mdn As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim s_dyn As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_m As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_d As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_m As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_d As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim raseeed As Decimal = CDbl(ac_m) - CDbl(ac_d)

            Try
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Conn
                Conn.Close()
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "UPDATE dakhl SET eft_maden='" & s_mdn & "',eft_dayen='" & s_dyn & "',ac_maden='" & t_m & "',ac_dayen='" & t_d & "',end_maden='" & ac_m & "',end_dayen='" & ac_d & "' ,raseed='" & raseeed & "' WHERE ac_code=@ac_code"
                cmd.Parameters.AddWithValue("@ac_code", codeCh)
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        Next

        ' Second roll-up pass. Each pass moves totals at least one more level up, whatever the row
        ' order. Example: a leaf holding 100 reaches its parent in pass one but is sure to reach
        ' the grandparent only in pass two, so four passes cover four levels above a leaf.
        ProgBar.Value = 4
        Conn.Open()
        Dim str_main3 As String = String.Empty
        Dim cmd_main3 As SqlClient.SqlCommand
        Dim dap_main3 As SqlClient.SqlDataAdapter
        Dim ds_main3 As DataSet
        str_main3 = "SELECT * from dakhl "
        cmd_main3 = New SqlClient.SqlCommand(str_main3, Conn)
        dap_main3 = New SqlClient.SqlDataAdapter(cmd_main3)
        ds_main3 = New DataSet()
        dap_main3.Fill(ds_main3, "dakhlL3")
        Dim y3 As Integer

        For y3 = 0 To ds_main3.Tables(0).Rows.Count - 1
            Dim codeCh As String = ds_main3.Tables(0).Rows(y3).Item("paracc").ToString
            Dim s_mdn As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim s_dyn As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_m As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_d As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_m As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_d As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim raseeed As Decimal = CDbl(ac_m) - CDbl(ac_d)

            Try
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Conn
                Conn.Close()
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "UPDATE dakhl SET eft_maden='" & s_mdn & "',eft_dayen='" & s_dyn & "',ac_maden='" & t_m & "',ac_dayen='" & t_d & "',end_maden='" & ac_m & "',end_dayen='" & ac_d & "' ,raseed='" & raseeed & "' WHERE ac_code=@ac_code"
                cmd.Parameters.AddWithValue("@ac_code", codeCh)
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        Next

        ' Third roll-up pass, identical to the previous two.
        ProgBar.Value = 5
        Conn.Open()
        Dim str_main2 As String = String.Empty
        Dim cmd_main2 As SqlClient.SqlCommand
        Dim dap_main2 As SqlClient.SqlDataAdapter
        Dim ds_main2 As DataSet
        str_main2 = "SELECT * from dakhl "
        cmd_main2 = New SqlClient.SqlCommand(str_main2, Conn)
        dap_main2 = New SqlClient.SqlDataAdapter(cmd_main2)
        ds_main2 = New DataSet()
        dap_main2.Fill(ds_main2, "dakhlL2")
        Dim y2 As Integer

        For y2 = 0 To ds_main2.Tables(0).Rows.Count - 1
            Dim codeCh As String = ds_main2.Tables(0).Rows(y2).Item("paracc").ToString
            Dim s_mdn As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim s_dyn As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_m As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_d As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_m As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_d As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim raseeed As Decimal = CDbl(ac_m) - CDbl(ac_d)

            Try
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Conn
                Conn.Close()
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "UPDATE dakhl SET eft_maden='" & s_mdn & "',eft_dayen='" & s_dyn & "',ac_maden='" & t_m & "',ac_dayen='" & t_d & "',end_maden='" & ac_m & "',end_dayen='" & ac_d & "' ,raseed='" & raseeed & "' WHERE ac_code=@ac_code"
                cmd.Parameters.AddWithValue("@ac_code", codeCh)
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        Next

        ' Fourth and last roll-up pass. Parents deeper than four levels above a leaf may be left
        ' with partial sums.
        ProgBar.Value = 6
        Conn.Open()
        Dim str_main1 As String = String.Empty
        Dim cmd_main4 As SqlClient.SqlCommand
        Dim dap_main4 As SqlClient.SqlDataAdapter
        Dim ds_main4 As DataSet
        str_main1 = "SELECT * from dakhl "
        cmd_main4 = New SqlClient.SqlCommand(str_main1, Conn)
        dap_main4 = New SqlClient.SqlDataAdapter(cmd_main4)
        ds_main4 = New DataSet()
        dap_main4.Fill(ds_main4, "dakhlL1")
        Dim y4 As Integer
        For y4 = 0 To ds_main4.Tables(0).Rows.Count - 1
            Dim codeCh As String = ds_main4.Tables(0).Rows(y4).Item("paracc").ToString
            Dim s_mdn As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim s_dyn As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_m As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim t_d As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_m As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim ac_d As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & SqlText(codeCh) & "'"))
            Dim raseeed As Decimal = CDbl(ac_m) - CDbl(ac_d)

            Try
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Conn
                Conn.Close()
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "UPDATE dakhl SET eft_maden='" & s_mdn & "',eft_dayen='" & s_dyn & "',ac_maden='" & t_m & "',ac_dayen='" & t_d & "',end_maden='" & ac_m & "',end_dayen='" & ac_d & "' ,raseed='" & raseeed & "' WHERE ac_code=@ac_code"
                cmd.Parameters.AddWithValue("@ac_code", codeCh)
                Conn.Open()
                cmd.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try
        Next

        ' These writes run after the roll-up passes, so the passes cannot overwrite them. For the
        ' same reason, these values are not added into any parent's totals.
        ProgBar.Value = 7
        Try
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Conn
            Conn.Close()
            cmd.CommandType = CommandType.Text
            ' Notes is set only on the two net rows; every other row keeps the empty Notes from
            ' the copy.
            cmd.CommandText = "UPDATE dakhl SET end_maden='" & am & "',end_dayen='" & ad & "' ,raseed='" & raseeed_a & "' ,Notes='الرصيد' WHERE ac_code=@ac_code"
            cmd.Parameters.AddWithValue("@ac_code", If(acp, ""))
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        Try
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Conn
            Conn.Close()
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "UPDATE dakhl SET end_maden='" & am1 & "',end_dayen='" & ad1 & "' ,raseed='" & raseeed_a1 & "' ,Notes='الرصيد' WHERE ac_code=@ac_code"
            cmd.Parameters.AddWithValue("@ac_code", If(acp1, ""))
            Conn.Open()
            cmd.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        ProgBar.Value = 7
        print_i()
    End Sub
    ''' <summary>
    ''' Reads dakhl as it stands, so it reflects the last Button9_Click run. The column bindings are
    ''' added to a new p_mezania each time.
    ''' </summary>
    Public Sub print_i()
        Try
            Dim rpt As New p_mezania
            ' The logo is loaded only when the file exists; otherwise Pic is left as it is.
            If System.IO.File.Exists(logopath) = True Then
                rpt.Pic.Image = ImageCopy(logopath)
            End If
            rpt.copmpany.Text = copmpany_a_t
            rpt.et1.Text = eta_t
            rpt.user.Text = My.Settings.user_in
            rpt.DataAdapter = Nothing
            rpt.DataMember = Nothing
            rpt.DataSource = Nothing
            rpt.from_date.Text = date_from.Text
            rpt.to_date.Text = date_to.Text
            Dim li As Object
            Dim Lvl2 As String
            Lvl2 = ""
            Dim Lvl As String
            ' Maps each checked caption to its level digit and joins the digits without a leading
            ' comma. For example, the first and third levels give "1,3", which becomes the IN list
            ' below. A caption matching no case leaves Lvl as it was.
            For Each li In CheckedListBox1.CheckedItems
                Select Case li.ToString()
                    Case "الكل"
                        Lvl = ""

                    Case "المستوى الأول"
                        Lvl = "1"

                    Case "المستوى الثاني"
                        Lvl = "2"
                    Case "المستوى الثالث"
                        Lvl = "3"
                    Case "المستوى الرابع"
                        Lvl = "4"
                    Case "المستوى الخامس"
                        Lvl = "5"
                End Select
                If String.IsNullOrEmpty(Lvl2) Then
                    Lvl2 = Lvl
                Else
                    Lvl2 &= "," & Lvl
                End If
            Next


            Dim str As String = ""
            Dim ds As New DataSet()
            Dim dap As SqlClient.SqlDataAdapter


            ' Only Final='1' rows at the chosen levels are listed, ordered by code. Lvl2 is
            ' inserted unquoted as the IN list.
            str = "SELECT * FROM dakhl "
            str &= " WHERE Final= '1' and AccLevel in (" & Lvl2 & ")" & _
         " ORDER BY ac_code "

            dap = New SqlClient.SqlDataAdapter(str, Conn)
            ds.Clear()
            dap.Fill(ds, "sql_dakhl")
            rpt.DataAdapter = dap
            rpt.DataMember = "sql_dakhl"
            rpt.DataSource = ds

            ' The report's ac_maden and ac_dayen controls are bound to the closing columns
            ' end_maden and end_dayen, not to the period columns.
            Dim bac_code As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.ac_code")
            rpt.ac_code.DataBindings.Add(bac_code)

            Dim bmaden As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.AccLevel")
            rpt.AccLevel.DataBindings.Add(bmaden)

            Dim bdayen As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.ac_name")
            rpt.ac_name.DataBindings.Add(bdayen)

            Dim b7 As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.end_maden")
            rpt.ac_maden.DataBindings.Add(b7)

            Dim b8 As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.end_dayen")
            rpt.ac_dayen.DataBindings.Add(b8)

            Dim b9 As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.Notes")
            rpt.Notes.DataBindings.Add(b9)

            Dim b10 As DevExpress.XtraReports.UI.XRBinding = New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.raseed")
            rpt.raseed.DataBindings.Add(b10)


            Dim am As Object
            Dim ad As Object

            ' Grand totals are the level-1 Final='1' closing sums plus the closing rows of both
            ' the a12 and a11 accounts, whichever branch posted to them.
            am = NZ(Dsum("end_maden", "dakhl", " Final='1' and AccLevel='1'")) + DLookup("end_maden", "dakhl", " ac_code='" & SqlText(DLookup2("a12", "edahat")) & "'") + DLookup("end_maden", "dakhl", " ac_code='" & SqlText(DLookup2("a11", "edahat")) & "'")
            ad = NZ(Dsum("end_dayen", "dakhl", " Final='1' and AccLevel='1'")) + DLookup("end_dayen", "dakhl", " ac_code='" & SqlText(DLookup2("a12", "edahat")) & "'") + DLookup("end_dayen", "dakhl", " ac_code='" & SqlText(DLookup2("a11", "edahat")) & "'")
            Dim raseeed_a = am - ad

            ' The safi fields show the level-1 totals alone. safi_r subtracts the two texts, which
            ' Visual Basic converts to numbers by late binding.
            rpt.safi_m.Text = NZ(Dsum("end_maden", "dakhl", " Final='1' and AccLevel='1'"))
            rpt.safi_d.Text = NZ(Dsum("end_dayen", "dakhl", " Final='1' and AccLevel='1'"))
            rpt.safi_r.Text = rpt.safi_m.Text - rpt.safi_d.Text

            rpt.ac_maden_t.Text = am
            rpt.ac_dayen_t.Text = ad
            rpt.raseed_t.Text = raseeed_a


            ' The a_ fields show the a10 account and the b_ fields the a09 account. Amounts come
            ' from dakhl, and name and level come from acounts.
            rpt.a_m.Text = DLookup("end_maden", "dakhl", " ac_code='" & SqlText(DLookup2("a10", "edahat")) & "'")
            rpt.a_d.Text = DLookup("end_dayen", "dakhl", " ac_code='" & SqlText(DLookup2("a10", "edahat")) & "'")
            rpt.a_r.Text = rpt.a_m.Text - rpt.a_d.Text
            rpt.a_cod_n.Text = DLookup("ac_name", "acounts", " ac_code='" & SqlText(DLookup2("a10", "edahat")) & "'")
            rpt.a_cod_c.Text = DLookup2("a10", "edahat")
            rpt.a_l.Text = DLookup("AccLevel", "acounts", " ac_code='" & SqlText(DLookup2("a10", "edahat")) & "'")

            rpt.b_m.Text = DLookup("end_maden", "dakhl", " ac_code='" & SqlText(DLookup2("a09", "edahat")) & "'")
            rpt.b_d.Text = DLookup("end_dayen", "dakhl", " ac_code='" & SqlText(DLookup2("a09", "edahat")) & "'")
            rpt.b_r.Text = rpt.b_m.Text - rpt.b_d.Text
            rpt.b_cod_n.Text = DLookup("ac_name", "acounts", " ac_code='" & SqlText(DLookup2("a09", "edahat")) & "'")
            rpt.b_cod_c.Text = DLookup2("a09", "edahat")
            rpt.b_l.Text = DLookup("AccLevel", "acounts", " ac_code='" & SqlText(DLookup2("a09", "edahat")) & "'")
            ProgBar.Value = 8
            DevExpress.XtraReports.UI.XtraReportExtensions.ShowPreview(rpt)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Defaults to the current calendar year, written day-first like the texts the range cases
    ''' below produce.
    ''' </summary>
    Private Sub edahat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.reng.Text = "العام الحالي"
        Me.date_from.Text = "01/01/" & (Year(Date.Today))
        Me.date_to.Text = "31/12/" & (Year(Date.Today))

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The picker's displayed text is copied as is, so its format becomes the text that CDate later
    ''' parses.
    ''' </summary>
    Private Sub DTP1_ValueChanged(sender As Object, e As EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Text
    End Sub

    Private Sub DTP2_ValueChanged(sender As Object, e As EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text
    End Sub

    ''' <summary>
    ''' Each case writes both date boxes. The first case only moves focus and leaves the dates for
    ''' manual entry.
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(sender As Object, e As EventArgs) Handles reng.SelectedIndexChanged

        Select Case reng.Text

            Case "من تاريخ"
                reng.Focus()
            Case "اليوم"
                date_from.Text = Date.Today
                date_to.Text = Date.Today

            Case "الأمس"
                date_from.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                date_to.Text = DateAdd(DateInterval.Day, -1, Date.Today)

            Case "الشهر الحالي"

                ' The day-first strings are parsed by CDate, so the result depends on a day-first
                ' culture. The last day comes from DaysInMonth, e.g. 30 for a 30-day month.
                Dim strStartofcurrentMonth = CDate("01/" & Month(Date.Today).ToString.PadLeft(2, "0"c) & "/" & Year(Date.Today))
                Dim strEndDateofcurrentMonth = CDate(Date.DaysInMonth(Date.Now.Year, Date.Now.Month) & "/" & Month(Date.Today).ToString.PadLeft(2, "0"c) & "/" & Year(Date.Today))
                date_from.Text = strStartofcurrentMonth
                date_to.Text = strEndDateofcurrentMonth

            Case "العام الحالي"
                Dim strStartofcurrentyear = CDate("01/01/" & Year(Date.Today))
                Dim strEndDateofcurrentyear = CDate("31/12/" & Year(Date.Today))
                date_from.Text = strStartofcurrentyear
                date_to.Text = strEndDateofcurrentyear

            Case "العام السابق"
                Dim strStartofcurrentyear = CDate("01/01/" & Year(Date.Today) - 1)
                Dim strEndDateofcurrentyear = CDate("31/12/" & Year(Date.Today) - 1)
                date_from.Text = strStartofcurrentyear
                date_to.Text = strEndDateofcurrentyear
            Case "من البداية"
                ' Runs from the earliest date stored in prop up to the end of this calendar year.
                date_from.Text = CDate(DLookup2("mindate", "prop").ToString())
                date_to.Text = CDate("31/12/" & Year(Date.Today))
        End Select
        ' When u_fasl is "True", both dates must fall in curnt_year. A warning is shown first,
        ' then each out-of-year bound is reset to the start or end of the calendar year of today's
        ' date.
        If u_fasl = "True" Then
            If (Not (Year(CDate(date_from.Text)) = curnt_year) Or Not (Year(CDate(date_to.Text)) = curnt_year)) Then
                msgbox_f0("يجب اختيار تاريخ داخل السنة الحالية")
            End If
            If Not (Year(CDate(date_from.Text)) = curnt_year) Then
                Me.date_from.Text = CDate("01/01/" & Year(Date.Today))
            End If

            If Not (Year(CDate(date_to.Text)) = curnt_year) Then

                Me.date_to.Text = CDate("31/12/" & Year(Date.Today))
            End If
        End If

    End Sub
    ''' <summary>
    ''' Uses the same caption-to-level mapping as print_i, but every item gets a leading comma, e.g.
    ''' ",1,3". The result is only shown in a message box.
    ''' </summary>
    Public Sub lvl_str()
        Dim Lvl2 As String
        Lvl2 = ""
        Dim Lvl As String
        For Each li As Object In CheckedListBox1.CheckedItems
            Select Case li.ToString()
                Case "الكل"
                    Lvl = ""

                Case "المستوى الأول"
                    Lvl = "1"

                Case "المستوى الثاني"
                    Lvl = "2"
                Case "المستوى الثالث"
                    Lvl = "3"
                Case "المستوى الرابع"
                    Lvl = "4"
                Case "المستوى الخامس"
                    Lvl = "5"
            End Select

            Lvl2 &= "," & Lvl
        Next
        MsgBox(Lvl2)
    End Sub

End Class
