' Rebuilds the working table dakhl from the acounts chart and fills each account's eft_*, ac_* and
' end_* columns from the journal view all_h_from_gornal up to the chosen end date. It then rolls
' those figures up through parent accounts (paracc), writes a balancing result into two accounts
' whose codes come from edahat, and previews a DevExpress report. Button9_Click drives the whole
' pipeline in a fixed order: clear, copy, per-account sums, four roll-up passes, result rows, then
' print_i. print_i reads back the Final '2' rows at the checked levels. Every step shares the
' global connection Conn, closing and reopening it around each command, and reports progress
' through ProgBar from 0 to 8.
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Resources
Imports DevExpress.XtraReports.UI
Imports System.IO.File
Public Class dakhl
    ''' <summary>
    ''' Holds the comma-joined text of the checked CheckedListBox1 items. It is reset on each click
    ''' and used here only to require at least one checked item, because print_i builds its own
    ''' level list from the same checkboxes.
    ''' </summary>
    Dim myString As String = ""
    ''' <summary>
    ''' Each stage reads what the previous stage left in dakhl, so the order clear, copy,
    ''' per-account sums, roll-ups, result rows, print cannot be rearranged. Most stages catch their
    ''' own exceptions, close Conn and carry on, so a failed stage leaves stale or partial rows
    ''' rather than stopping the run.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Both boxes must hold text. Their contents go to CDate further down, outside any Try, so
        ' text that is not a date throws there.
        If String.IsNullOrEmpty(date_from.Text) Or String.IsNullOrEmpty(date_to.Text) Then
            msgbox_f0("يجب كتابة تاريخ البدائة والنهاية")
            Exit Sub
        End If

        Dim c As Object
        Dim itemChecked As String = ""
        myString = ""
        ' Checking two items A and B yields "A,B": the first item starts the string and each later
        ' one is appended after a comma, with no leading comma.
        For Each c In CheckedListBox1.CheckedItems
            If String.IsNullOrEmpty(myString) Then
                myString = c.ToString
            Else
                myString = myString & "," & c.ToString
            End If
        Next
        If String.IsNullOrEmpty(myString) Then
            msgbox_f0("يجب اختيار مستوى واحد على الأقل")
            Exit Sub
        End If


        ' There are eight steps, and the value advances after each stage. print_i sets the last
        ' step just before the preview opens.
        ProgBar.Value = 0
        ProgBar.Maximum = 8

        ' Empties dakhl so the INSERT below starts from a fresh copy. If the DELETE fails, the
        ' catch only closes Conn, and the insert then adds rows on top of the old ones.
        Try
            Dim cmd4 As New SqlCommand
            cmd4.Connection = Conn
            Conn.Close()
            cmd4.CommandType = CommandType.Text
            cmd4.CommandText = "DELETE  from dakhl "
            Conn.Open()
            cmd4.ExecuteNonQuery()
            Conn.Close()

        Catch ex As Exception
            Conn.Close()
        End Try

        ProgBar.Value = 1
        Try
            Dim cms5 As New SqlCommand
            cms5.Connection = Conn
            Conn.Close()
            cms5.CommandType = CommandType.Text
            ' Copies every account row into dakhl, forcing eft_*, end_* and raseed to 0 and
            ' carrying ac_maden and ac_dayen over. The column list has no target names, so it must
            ' match dakhl's column order exactly.
            cms5.CommandText = "INSERT INTO dakhl SELECT [ac_kind],[ac_code],[ac_name],[ac_grop],0 as eft_maden,0 as eft_dayen,[ac_maden],[ac_dayen],0 as end_maden,0 as end_dayen,0 as raseed,[ac_r_date],[ac_adress],[ac_mobil],[ac_memo],[ac_khasm],[ac_stop],[AccID],[iid],[wakel_sh],[wakel_sh_mobile],[masool],[masool_mobile],[Public_ac],[Branch_Id],[sms_mobile],[email],[showintelphon],[tot],[ParAcc],[ParDes],[Final],[AccLevel],[Recordable],[printable],[Acctype],[TabAccID],[Notes],[pic],[tak],[tax],[place] FROM acounts"
            Conn.Open()
            cms5.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        ProgBar.Value = 2
        Dim st2 As String
        ' Only st, built from date_to as MM/dd/yyyy text, enters the journal filters below, as an
        ' upper bound on ac_r_date. Together with the yr = curnt_year condition, the sums
        ' therefore cover the working year up to that day.
        Dim date1 As Date = CDate(date_from.Text)
        st2 = Format(date1, "MM/dd/yyyy")
        Dim st As String
        Dim d2 As Date = CDate(date_to.Text)
        st = Format(d2, "MM/dd/yyyy")



        ' Conn is opened for the Fill, and the first UPDATE inside the loop closes and reopens it.
        ' The DataSet is a snapshot used only to list the ac_code values to process.
        Conn.Open()
        Dim strSQLu As String = String.Empty
        strSQLu = "SELECT * from dakhl "
        Dim cmd As SqlCommand = New SqlCommand(strSQLu, Conn)
        Dim daq As SqlDataAdapter = New SqlDataAdapter(cmd)
        Dim dsq As DataSet = New DataSet()
        daq.Fill(dsq, "dakhl")


        For n As Integer = 0 To dsq.Tables(0).Rows.Count - 1


            Dim acc As String = dsq.Tables(0).Rows(n).Item("ac_code").ToString
            ' Account codes are embedded in quoted SQL literals, so single quotes are doubled
            ' first. The UPDATE further down uses the raw acc because it is passed as a parameter.
            Dim accSql As String = EscapeQuotes(acc)
            ' m1 and d1 take the Dsum of ac_maden and ac_dayen limited to the two gor_kind values
            ' named here, for this account, branch and year up to st. m and d below use the same
            ' filter without the gor_kind condition. AND binds tighter than OR, which is why each
            ' OR side repeats every condition.
            Dim m1 As Decimal = NZ(Dsum("ac_maden", "all_h_from_gornal", " ac_code='" & accSql & "'and  ac_r_date <='" & st & "' and yr = '" & GlobalVariables.curnt_year & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "' and gor_kind = 'قيد ترصيد إفتتاحي' or  ac_code='" & accSql & "'and  ac_r_date <='" & st & "' and yr = '" & GlobalVariables.curnt_year & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "' and gor_kind = 'قيد افتتاحي'"))
            Dim d1 As Decimal = NZ(Dsum("ac_dayen", "all_h_from_gornal", " ac_code='" & accSql & "'and  ac_r_date <='" & st & "' and yr = '" & GlobalVariables.curnt_year & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "' and gor_kind = 'قيد ترصيد إفتتاحي' or  ac_code='" & accSql & "'and  ac_r_date <='" & st & "' and yr = '" & GlobalVariables.curnt_year & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "' and gor_kind = 'قيد افتتاحي'"))
            Dim m As Decimal = NZ(Dsum("ac_maden", "all_h_from_gornal", " ac_code='" & accSql & "'and  ac_r_date <='" & st & "' and yr = '" & GlobalVariables.curnt_year & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "'"))
            Dim d As Decimal = NZ(Dsum("ac_dayen", "all_h_from_gornal", " ac_code='" & accSql & "'and  ac_r_date <='" & st & "' and yr = '" & GlobalVariables.curnt_year & "' and branch_id ='" & GlobalVariables.c_Branch_Id & "'"))
            ' Worked example: m=1500, m1=500, d=900 and d1=200 give er=1000, ed=700 and end_r=600.
            ' So the ac_* columns end up holding the totals minus the gor_kind-limited part, end_*
            ' holds the full totals, and raseed holds their difference.
            Dim er As Decimal = m - m1
            Dim ed As Decimal = d - d1
            Dim end_r As Decimal = CDbl(m) - CDbl(d)
            Try
                Dim cmd3 As New SqlCommand
                cmd3.Connection = Conn
                Conn.Close()
                cmd3.CommandType = CommandType.Text
                ' Overwrites the copied ac_maden and ac_dayen with the computed values. Every
                ' figure is sent as a string via CStr and converted by the server to the column
                ' type.
                cmd3.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen ,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmd3.Parameters.AddWithValue("@eft_maden", CStr(m1))
                cmd3.Parameters.AddWithValue("@eft_dayen", CStr(d1))
                cmd3.Parameters.AddWithValue("@ac_maden", CStr(er))
                cmd3.Parameters.AddWithValue("@ac_dayen", CStr(ed))
                cmd3.Parameters.AddWithValue("@end_maden", CStr(m))
                cmd3.Parameters.AddWithValue("@end_dayen", CStr(d))
                cmd3.Parameters.AddWithValue("@raseed", CStr(end_r))
                cmd3.Parameters.AddWithValue("@ac_code", acc)
                Conn.Open()
                cmd3.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try

        Next

        ProgBar.Value = 3
        ' Sums of end_maden and end_dayen over rows with Final '2', taken before the roll-up
        ' passes, so they reflect only the per-account figures written in the loop above.
        Dim am As Object = NZ(Dsum("end_maden", "dakhl", " Final='2' "))
        Dim ad As Object = NZ(Dsum("end_dayen", "dakhl", " Final='2' "))

        ' ra = ad - am decides which edahat codes receive the balancing figures. With ra=3000, the
        ' a10 row gets end_maden 3000, end_dayen 0 and raseed -3000, while the a12 row gets
        ' end_maden -3000 and raseed 3000. With ra=-2000, the a09 row gets end_maden 2000 and
        ' raseed -2000, while the a11 row gets end_maden 2000 and raseed 2000. When ra is 0
        ' neither branch runs, aa and ba stay Nothing, and the two updates further down then match
        ' ac_code ''.
        Dim ra As Object = NZ(ad) - NZ(am)
        Dim y, z, cm, v, w, cd As Object
        Dim aa As String
        Dim ba As String
        If NZ(ra) > 0 Then
            aa = DLookup2("a10", "edahat")
            y = ra
            z = 0
            cm = -ra


            ba = DLookup2("a12", "edahat")
            v = -ra
            w = 0
            cd = ra


        ElseIf NZ(ra) < 0 Then
            aa = DLookup2("a09", "edahat")
            y = -ra
            z = 0
            cm = ra
            ba = DLookup2("a11", "edahat")
            v = -ra
            w = 0
            cd = -ra


        End If



        ' First of four roll-up passes. For each row, its paracc row is overwritten with the Dsum
        ' of every row sharing that paracc, so a parent with several children is rewritten once
        ' per child. Sums are read from the live table, not the snapshot, so a parent updated
        ' earlier in a pass can already feed its own parent later in the same pass.
        Conn.Open()
        Dim strSQLua As String = String.Empty
        strSQLua = "SELECT * from dakhl "
        Dim cmda As SqlCommand = New SqlCommand(strSQLua, Conn)
        Dim daqa As SqlDataAdapter = New SqlDataAdapter(cmda)
        Dim dsqa As DataSet = New DataSet()
        daqa.Fill(dsqa, "dakhlL4")


        For n As Integer = 0 To dsqa.Tables(0).Rows.Count - 1
            Dim paracc As String = dsqa.Tables(0).Rows(n).Item("paracc").ToString
            Dim paraccSql As String = EscapeQuotes(paracc)
            Dim em As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim ed As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acm As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acd As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endm As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endd As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            ' For example, endm=5000 and endd=3200 give bal=1800, stored as the parent's raseed.
            Dim bal As Decimal = CDbl(endm) - CDbl(endd)


            Try
                Dim cmsdka As New SqlCommand
                cmsdka.Connection = Conn
                Conn.Close()
                cmsdka.CommandType = CommandType.Text
                cmsdka.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmsdka.Parameters.AddWithValue("@eft_maden", CStr(em))
                cmsdka.Parameters.AddWithValue("@eft_dayen", CStr(ed))
                cmsdka.Parameters.AddWithValue("@ac_maden", CStr(acm))
                cmsdka.Parameters.AddWithValue("@ac_dayen", CStr(acd))
                cmsdka.Parameters.AddWithValue("@end_maden", CStr(endm))
                cmsdka.Parameters.AddWithValue("@end_dayen", CStr(endd))
                cmsdka.Parameters.AddWithValue("@raseed", CStr(bal))
                cmsdka.Parameters.AddWithValue("@ac_code", paracc)
                Conn.Open()
                cmsdka.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try




        Next


        ProgBar.Value = 4

        ' Second pass over a fresh snapshot lifts the totals at least one more level. print_i
        ' offers levels 1 to 5, so four passes are enough to carry level-5 figures up to level 1.
        Conn.Open()
        Dim strSQLub As String = String.Empty
        strSQLub = "SELECT * from dakhl "
        Dim cmdb As SqlCommand = New SqlCommand(strSQLub, Conn)
        Dim dab As SqlDataAdapter = New SqlDataAdapter(cmdb)
        Dim dsb As DataSet = New DataSet()
        dab.Fill(dsb, "dakhlL3")


        For n As Integer = 0 To dsb.Tables(0).Rows.Count - 1
            Dim paracc As String = dsb.Tables(0).Rows(n).Item("paracc").ToString
            Dim paraccSql As String = EscapeQuotes(paracc)
            Dim em As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim ed As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acm As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acd As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endm As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endd As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim bal As Decimal = CDbl(endm) - CDbl(endd)


            Try
                Dim cmsdkb As New SqlCommand
                cmsdkb.Connection = Conn
                Conn.Close()
                cmsdkb.CommandType = CommandType.Text
                cmsdkb.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmsdkb.Parameters.AddWithValue("@eft_maden", CStr(em))
                cmsdkb.Parameters.AddWithValue("@eft_dayen", CStr(ed))
                cmsdkb.Parameters.AddWithValue("@ac_maden", CStr(acm))
                cmsdkb.Parameters.AddWithValue("@ac_dayen", CStr(acd))
                cmsdkb.Parameters.AddWithValue("@end_maden", CStr(endm))
                cmsdkb.Parameters.AddWithValue("@end_dayen", CStr(endd))
                cmsdkb.Parameters.AddWithValue("@raseed", CStr(bal))
                cmsdkb.Parameters.AddWithValue("@ac_code", paracc)
                Conn.Open()
                cmsdkb.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try

        Next
        ProgBar.Value = 5


        ' Third roll-up pass, identical to the previous two, reading the table as the last pass
        ' left it.
        Conn.Open()
        Dim strSQLuc As String = String.Empty
        strSQLuc = "SELECT * from dakhl "
        Dim cmdc As SqlCommand = New SqlCommand(strSQLuc, Conn)
        Dim dac As SqlDataAdapter = New SqlDataAdapter(cmdc)
        Dim dsc As DataSet = New DataSet()
        dac.Fill(dsc, "dakhlL2")


        For n As Integer = 0 To dsc.Tables(0).Rows.Count - 1
            Dim paracc As String = dsc.Tables(0).Rows(n).Item("paracc").ToString
            Dim paraccSql As String = EscapeQuotes(paracc)
            Dim em As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim ed As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acm As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acd As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endm As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endd As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim bal As Decimal = CDbl(endm) - CDbl(endd)


            Try
                Dim cmsu As New SqlCommand
                cmsu.Connection = Conn
                Conn.Close()
                cmsu.CommandType = CommandType.Text
                cmsu.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmsu.Parameters.AddWithValue("@eft_maden", CStr(em))
                cmsu.Parameters.AddWithValue("@eft_dayen", CStr(ed))
                cmsu.Parameters.AddWithValue("@ac_maden", CStr(acm))
                cmsu.Parameters.AddWithValue("@ac_dayen", CStr(acd))
                cmsu.Parameters.AddWithValue("@end_maden", CStr(endm))
                cmsu.Parameters.AddWithValue("@end_dayen", CStr(endd))
                cmsu.Parameters.AddWithValue("@raseed", CStr(bal))
                cmsu.Parameters.AddWithValue("@ac_code", paracc)
                Conn.Open()
                cmsu.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try

        Next

        ProgBar.Value = 6


        ' Fourth and last roll-up pass. After it, the parent rows hold the totals shown in the
        ' report.
        Conn.Open()
        Dim strSQLud As String = String.Empty
        strSQLud = "SELECT * from dakhl "
        Dim cmdd As SqlCommand = New SqlCommand(strSQLud, Conn)
        Dim dad As SqlDataAdapter = New SqlDataAdapter(cmdd)
        Dim dsd As DataSet = New DataSet()
        dad.Fill(dsd, "dakhlL1")


        For n As Integer = 0 To dsd.Tables(0).Rows.Count - 1
            Dim paracc As String = dsd.Tables(0).Rows(n).Item("paracc").ToString
            Dim paraccSql As String = EscapeQuotes(paracc)
            Dim em As Decimal = NZ(Dsum("eft_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim ed As Decimal = NZ(Dsum("eft_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acm As Decimal = NZ(Dsum("ac_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim acd As Decimal = NZ(Dsum("ac_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endm As Decimal = NZ(Dsum("end_maden", "dakhl", " paracc='" & paraccSql & "'"))
            Dim endd As Decimal = NZ(Dsum("end_dayen", "dakhl", " paracc='" & paraccSql & "'"))
            Dim bal As Decimal = CDbl(endm) - CDbl(endd)


            Try
                Dim cmsud As New SqlCommand
                cmsud.Connection = Conn
                Conn.Close()
                cmsud.CommandType = CommandType.Text
                cmsud.CommandText = "UPDATE dakhl SET eft_maden=@eft_maden,eft_dayen=@eft_dayen,ac_maden=@ac_maden,ac_dayen=@ac_dayen,end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed WHERE ac_code=@ac_code"
                cmsud.Parameters.AddWithValue("@eft_maden", CStr(em))
                cmsud.Parameters.AddWithValue("@eft_dayen", CStr(ed))
                cmsud.Parameters.AddWithValue("@ac_maden", CStr(acm))
                cmsud.Parameters.AddWithValue("@ac_dayen", CStr(acd))
                cmsud.Parameters.AddWithValue("@end_maden", CStr(endm))
                cmsud.Parameters.AddWithValue("@end_dayen", CStr(endd))
                cmsud.Parameters.AddWithValue("@raseed", CStr(bal))
                cmsud.Parameters.AddWithValue("@ac_code", paracc)
                Conn.Open()
                cmsud.ExecuteNonQuery()
                Conn.Close()
            Catch ex As Exception
                Conn.Close()
            End Try

        Next
        ProgBar.Value = 7

        ' Writes the balancing figures chosen by the ra branch into the a10 or a09 row and tags
        ' its Notes. This runs after the roll-ups, so those passes do not overwrite it.
        ' Convert.ToString(Nothing) gives "", which is what is sent when ra was 0.
        Try
            Dim cmsug As New SqlCommand
            cmsug.Connection = Conn
            Conn.Close()
            cmsug.CommandType = CommandType.Text
            cmsug.CommandText = "UPDATE dakhl SET end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed ,Notes='الرصيد' WHERE ac_code=@ac_code"
            cmsug.Parameters.AddWithValue("@end_maden", Convert.ToString(y))
            cmsug.Parameters.AddWithValue("@end_dayen", Convert.ToString(z))
            cmsug.Parameters.AddWithValue("@raseed", Convert.ToString(cm))
            cmsug.Parameters.AddWithValue("@ac_code", If(aa, ""))
            Conn.Open()
            cmsug.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        ' Does the same for the a12 or a11 row, using v, w and cd.
        Try
            Dim cmsugab As New SqlCommand
            cmsugab.Connection = Conn
            Conn.Close()
            cmsugab.CommandType = CommandType.Text
            cmsugab.CommandText = "UPDATE dakhl SET end_maden=@end_maden,end_dayen=@end_dayen ,raseed=@raseed ,Notes='الرصيد' WHERE ac_code=@ac_code"
            cmsugab.Parameters.AddWithValue("@end_maden", Convert.ToString(v))
            cmsugab.Parameters.AddWithValue("@end_dayen", Convert.ToString(w))
            cmsugab.Parameters.AddWithValue("@raseed", Convert.ToString(cd))
            cmsugab.Parameters.AddWithValue("@ac_code", If(ba, ""))
            Conn.Open()
            cmsugab.ExecuteNonQuery()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        ProgBar.Value = 7


        ' print_i reads the finished dakhl table, so it has to run after every write above.
        print_i()


    End Sub
    ''' <summary>
    ''' Builds the p_dakhl report, loads the Final '2' dakhl rows at the checked levels, binds the
    ''' detail labels and fills the summary labels from level-1 totals plus the a10 and a09 rows.
    ''' Any exception is shown as ex.ToString in a message box, and the preview is then skipped.
    ''' </summary>
    Sub print_i()
        Try
            Dim report1 As New p_dakhl ' تم تغيير أطار الطباعة - راجع أن الإسم متطابق 

            ' The logo is loaded only when the file exists, since Image.FromFile throws for a
            ' missing path.
            If System.IO.File.Exists(GlobalVariables.logopath) Then
                report1.Pic.Image = Image.FromFile(GlobalVariables.logopath)
            End If

            report1.copmpany.Text = GlobalVariables.copmpany_a_t
            report1.et1.Text = GlobalVariables.eta_t
            report1.user.Text = My.Settings.user_in
            ' Clears the design-time data binding before the runtime DataSet is assigned further
            ' down.
            report1.DataAdapter = Nothing
            report1.DataMember = Nothing
            report1.DataSource = Nothing
            report1.from_date.Text = date_from.Text
            report1.to_date.Text = date_to.Text

            Dim lvl_id As String
            Dim sentence As String = ""
            ' Maps each checked item's text to an AccLevel id. For example, checking the first-
            ' and third-level items gives "1,3", and the first Case contributes an empty id. An
            ' item that matches no Case reuses the previous lvl_id.
            For Each c In CheckedListBox1.CheckedItems
                Select Case c.ToString
                    Case "الكل"
                        lvl_id = ""
                    Case "المستوى الأول"
                        lvl_id = "1"
                    Case "المستوى الثاني"
                        lvl_id = "2"
                    Case "المستوى الثالث"
                        lvl_id = "3"
                    Case "المستوى الرابع"
                        lvl_id = "4"
                    Case "المستوى الخامس"
                        lvl_id = "5"
                End Select

                If String.IsNullOrEmpty(sentence) Then
                    sentence = lvl_id
                Else
                    sentence = sentence & "," & lvl_id
                End If
            Next


            Dim str2 As String = ""
            Dim ds As New DataSet()


            str2 = "SELECT * FROM dakhl "
            ' The ids are spliced into the IN list unquoted. They come only from the fixed mapping
            ' above, never from typed text.
            str2 = str2 & " WHERE Final= '2' and AccLevel in (" & sentence & ") ORDER BY ac_code "


            Dim dac As SqlDataAdapter
            dac = New SqlDataAdapter(str2, Conn)
            ds.Clear()
            dac.Fill(ds, "sql_dakhl")
            ' DataMember must equal the table name given to Fill so that the "sql_dakhl.<column>"
            ' bindings below resolve.
            report1.DataAdapter = dac
            report1.DataMember = "sql_dakhl"
            report1.DataSource = ds


            '*************************
            ' Bind values to labels.
            Dim xr1 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.ac_code")
            report1.ac_code.DataBindings.Add(xr1)

            Dim xr2 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.AccLevel")
            report1.AccLevel.DataBindings.Add(xr2)

            Dim xr3 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.ac_name")
            report1.ac_name.DataBindings.Add(xr3)

            ' The ac_maden and ac_dayen labels display the closing columns end_maden and
            ' end_dayen, not the ac_* columns.
            Dim xr4 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.end_maden")
            report1.ac_maden.DataBindings.Add(xr4)

            Dim xr5 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.end_dayen")
            report1.ac_dayen.DataBindings.Add(xr5)

            Dim xr6 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.Notes")
            report1.Notes.DataBindings.Add(xr6)


            Dim xr8 As New DevExpress.XtraReports.UI.XRBinding("Text", ds, "sql_dakhl.raseed")
            report1.raseed.DataBindings.Add(xr8)

            ' The edahat codes are escaped because they go into quoted filters. The a_cod_c and
            ' b_cod_c labels show the unescaped codes.
            Dim a10Sql As String = EscapeQuotes(Convert.ToString(DLookup2("a10", "edahat")))
            Dim a09Sql As String = EscapeQuotes(Convert.ToString(DLookup2("a09", "edahat")))
            ' Grand totals are the level-1 Final '2' sums plus the a10 and a09 rows' figures. For
            ' example, 10000 + 3000 + 0 gives am_t = 13000, and rastt is am_t minus ad_t.
            Dim am_t As Object = NZ(Dsum("end_maden", "dakhl", " Final='2' and AccLevel='1'")) + DLookup("end_maden", "dakhl", " ac_code='" & a10Sql & "'") + DLookup("end_maden", "dakhl", " ac_code='" & a09Sql & "'")
            Dim ad_t As Object = NZ(Dsum("end_dayen", "dakhl", " Final='2' and AccLevel='1'")) + DLookup("end_dayen", "dakhl", " ac_code='" & a10Sql & "'") + DLookup("end_dayen", "dakhl", " ac_code='" & a09Sql & "'")
            Dim rastt As Object = am_t - ad_t


            report1.safi_m.Text = NZ(Dsum("end_maden", "dakhl", " Final='2' and AccLevel='1'"))
            report1.safi_d.Text = NZ(Dsum("end_dayen", "dakhl", " Final='2' and AccLevel='1'"))
            ' Subtracting two Text strings relies on VB late-bound conversion to Double.
            ' Non-numeric text would throw and end up in the catch.
            report1.safi_r.Text = report1.safi_m.Text - report1.safi_d.Text

            report1.ac_maden_t.Text = am_t
            report1.ac_dayen_t.Text = ad_t
            report1.raseed_t.Text = rastt


            ' The a_* labels describe the a10 account: its closing figures, their difference, and
            ' its name and level from acounts. The b_* labels below do the same for the a09
            ' account.
            report1.a_m.Text = DLookup("end_maden", "dakhl", " ac_code='" & a10Sql & "'")
            report1.a_d.Text = DLookup("end_dayen", "dakhl", " ac_code='" & a10Sql & "'")
            report1.a_r.Text = report1.a_m.Text - report1.a_d.Text

            report1.a_cod_n.Text = DLookup("ac_name", "acounts", " ac_code='" & a10Sql & "'")
            report1.a_cod_c.Text = DLookup2("a10", "edahat")
            report1.a_l.Text = DLookup("AccLevel", "acounts", " ac_code='" & a10Sql & "'")


            report1.b_m.Text = DLookup("end_maden", "dakhl", " ac_code='" & a09Sql & "'")
            report1.b_d.Text = DLookup("end_dayen", "dakhl", " ac_code='" & a09Sql & "'")
            report1.b_r.Text = report1.b_m.Text - report1.b_d.Text

            report1.b_cod_n.Text = DLookup("ac_name", "acounts", " ac_code='" & a09Sql & "'")
            report1.b_cod_c.Text = DLookup2("a09", "edahat")
            report1.b_l.Text = DLookup("AccLevel", "acounts", " ac_code='" & a09Sql & "'")

            ProgBar.Value = 8
            report1.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal, so "a'b" becomes
    ''' "a''b". Nothing becomes "".
    ''' </summary>
    Private Shared Function EscapeQuotes(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' The default range is the current calendar year, written day/month/year like the preset
    ''' strings in reng_SelectedIndexChanged.
    ''' </summary>
    Private Sub edahat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        reng.Text = "العام الحالي"
        date_from.Text = "01/01/" & CStr(Year(Today))
        date_to.Text = "31/12/" & CStr(Year(Today))
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()

    End Sub

    ''' <summary>
    ''' Copies the picker's display text, so date_from follows the picker's format.
    ''' </summary>
    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        date_from.Text = DTP1.Text

    End Sub

    ''' <summary>
    ''' Copies the picker's display text, so date_to follows the picker's format.
    ''' </summary>
    Private Sub DTP2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP2.ValueChanged
        date_to.Text = DTP2.Text

    End Sub


    ''' <summary>
    ''' Each preset writes both boxes. CDate parses the day-first strings with the current culture,
    ''' so the presets assume a culture that reads the day before the month. The first Case only
    ''' refocuses the combo and leaves the dates for manual entry.
    ''' </summary>
    Private Sub reng_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reng.SelectedIndexChanged
        Select Case reng.Text
            Case "من تاريخ"
                reng.Focus()
            Case "اليوم"
                date_from.Text = Today
                date_to.Text = Today
            Case "الأمس"
                date_from.Text = DateAdd(DateInterval.Day, -1, Today)
                date_to.Text = DateAdd(DateInterval.Day, -1, Today)

            Case "الشهر الحالي"
                date_from.Text = CDate("01/" & Month(Today).ToString.PadLeft(2, "0") & "/" & Year(Today))
                ' DaysInMonth gives the month's last day, for example 29 for February of a leap
                ' year or 30 for April.
                date_to.Text = CDate(Date.DaysInMonth(Date.Now.Year, Date.Now.Month) & "/" & Month(Today).ToString.PadLeft(2, "0") & "/" & Year(Today))
            Case "العام الحالي"
                date_from.Text = CDate("01/01/" & Year(Today))
                date_to.Text = CDate("31/12/" & Year(Today))

            Case "العام السابق"
                date_from.Text = CDate("01/01/" & Year(Today) - 1)
                date_to.Text = CDate("31/12/" & Year(Today) - 1)
            Case "من البداية"
                ' The start comes from mindate in prop, and the end is the last day of Today's
                ' year.
                date_from.Text = CDate(DLookup2("mindate", "prop").ToString)

                date_to.Text = CDate("31/12/" & Year(Today))
        End Select
        ' When u_fasl is "True", a warning appears if either end lies outside curnt_year. Each
        ' out-of-year end is then reset to the first or last day of Today's year.
        If GlobalVariables.u_fasl = "True" Then
            If Not Year(CDate(date_from.Text)) = GlobalVariables.curnt_year Or Not Year(CDate(date_to.Text)) = GlobalVariables.curnt_year Then
                msgbox_f0("يجب اختيار تاريخ داخل السنة الحالية")
            End If
            If Not (Year(CDate(date_from.Text)) = GlobalVariables.curnt_year) Then
                date_from.Text = CDate("01/01/" & Year(Today))
            End If
            If Not (Year(CDate(date_to.Text)) = GlobalVariables.curnt_year) Then
                date_to.Text = CDate("31/12/" & Year(Today))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps checked items to level ids like print_i, but prefixes every id with a comma and shows
    ''' the result. For example, the first- and third-level items give ",1,3".
    ''' </summary>
    Sub lvl_str()
        Dim c As Object
        Dim lvl As String = ""
        Dim lvlid As String
        For Each c In CheckedListBox1.CheckedItems
            Select Case c.ToString
                Case "الكل"
                    lvlid = ""
                Case "المستوى الأول"
                    lvlid = "1"
                Case "المستوى الثاني"
                    lvlid = "2"
                Case "المستوى الثالث"
                    lvlid = "3"
                Case "المستوى الرابع"
                    lvlid = "4"
                Case "المستوى الخامس"
                    lvlid = "5"
            End Select

            lvl = lvl & "," & lvlid
        Next

        MsgBox(lvl)

    End Sub
End Class
