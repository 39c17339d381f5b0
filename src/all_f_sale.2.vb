Partial Public Class all_f_sale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the picked voucher read-only, in the form that matches the kind chosen in g_kind0; any
    ''' other kind does nothing.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick

        Select Case g_kind0.EditValue
            Case "صرف مواد"

                ' Only one copy of each voucher form may be open; if one already is, it gets focus
                ' and nothing is loaded into it.
                Dim open = Application.OpenForms().OfType(Of f_sale).Any
                If open = True Then ' فى حالة كان النموذج مفتوح بالفعل
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_sale.Focus()
                    Exit Sub
                End If
                ' An empty oto00 means no voucher was picked, so the form is never shown.
                If String.IsNullOrEmpty(oto00.Text) Then
                    msgbox_f0("يرجى اختيار سند لعرضه ")
                    Exit Sub
                End If

                ' The mode texts are set before Show, so they are in place when the form first
                ' appears.
                f_sale.hala.Text = "view"
                f_sale.hala2.Text = "عرض"
                f_sale.MdiParent = g_mainform
                f_sale.Show() ' فتح استمارة الصرف

                ' Header rows are matched on oto and line rows on id_ky; doubling quotes keeps a
                ' quote in the value inside the SQL literal.
                SQLstr_f_sale = "SELECT * FROM f_sale WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
                SQLstr_sf_sale = "SELECT * FROM sf_sale WHERE id_ky ='" & id_ky0.Text.Replace("'", "''") & "'"
                f_sale.t_Open_f_sale()
                f_sale.Button5.Enabled = True
                f_sale.fs_code.Enabled = False

            ' Issue requests reuse the shared SQLstr_f_sale and SQLstr_sf_sale variables, but
            ' point them at the f_talab and sf_talab tables.
            Case "طلب صرف"

                Dim open = Application.OpenForms().OfType(Of f_talab).Any
                If open = True Then ' فى حالة كان النموذج مفتوح بالفعل
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_talab.Focus()
                    Exit Sub
                End If

                If String.IsNullOrEmpty(oto00.Text) Then
                    msgbox_f0("يرجى اختيار سند لعرضه ")
                    Exit Sub
                End If

                f_talab.hala.Text = "view"
                f_talab.hala2.Text = "عرض"
                f_talab.MdiParent = g_mainform
                f_talab.Show()

                SQLstr_f_sale = "SELECT * FROM f_talab WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
                SQLstr_sf_sale = "SELECT * FROM sf_talab WHERE id_ky ='" & id_ky0.Text.Replace("'", "''") & "'"
                f_talab.t_Open_f_talab()
                f_talab.Button5.Enabled = True
                f_talab.fs_code.Enabled = False

            ' For receipts most editing controls are disabled after loading, and Button9 is left
            ' enabled.
            Case "إضافة مواد"
                Dim open = Application.OpenForms().OfType(Of f_purch).Any
                If open = True Then ' فى حالة كان النموذج مفتوح بالفعل
                    msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
                    f_purch.Focus()
                    Exit Sub
                End If

                f_purch.hala.Text = "view"
                f_purch.hala2.Text = "عرض"
                f_purch.MdiParent = g_mainform
                f_purch.Show()

                SQLstr_f_purch = "SELECT * FROM f_purch WHERE oto='" & oto00.Text.Replace("'", "''") & "'"
                SQLstr_sub_purch = "SELECT * FROM sub_purch WHERE id_ky ='" & id_ky0.Text.Replace("'", "''") & "'"
                f_purch.t_Open_f_purch()
                f_purch.Button5.Enabled = True
                f_purch.Button6.Enabled = True
                f_purch.fs_code.Enabled = False
                f_purch.s_date.Enabled = False
                f_purch.s_time.Enabled = False
                f_purch.Button3.Enabled = False
                f_purch.Button4.Enabled = False
                f_purch.Button6.Enabled = False
                f_purch.But7.Enabled = False
                f_purch.k_n_nom.Enabled = False
                f_purch.dg.Enabled = False
                f_purch.Button2.Enabled = False
                f_purch.Button9.Enabled = True

        End Select
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim url = "https://www.youtube.com/watch?v=VIDEO_ID"
        Process.Start(url)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' Cost centre picker. On OK, column 1 of the first selected row gives the id. Column 3
        ' gives the name when u_UseFullPath is exactly the string "True", otherwise column 2 does.
        Dim l_form As cost_center = New cost_center
        l_form.s1.Text = ""
        l_form.s1.Focus()
        l_form.fill_all_acounts()
        l_form.s1.Focus()
        If l_form.ShowDialog = Windows.Forms.DialogResult.OK Then
            cost_center_id0.Text = l_form.ListView1.SelectedItems.Item(0).SubItems.Item(1).Text
            If u_UseFullPath = "True" Then
                cost_center_w_s0.Text = l_form.ListView1.SelectedItems.Item(0).SubItems.Item(3).Text
            Else
                cost_center_w_s0.Text = l_form.ListView1.SelectedItems.Item(0).SubItems.Item(2).Text
            End If

        End If
    End Sub

    Private Sub stor_name0_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name0.SelectionChangeCommitted
        ' The store id is looked up from the chosen store name.
        stor_id0.Text = NZ(DLookup("stor_id", "stors", "stor_name= '" & stor_name0.Text.Replace("'", "''") & "'"))

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cost_center_id0.Text = ""
        cost_center_w_s0.Text = ""
    End Sub

    Private Sub date_from_h_Leave(ByVal sender As Object, ByVal e As EventArgs)
        ' Only a valid date reaches to_mi; an invalid one sends focus back to the box.
        If Not IsDate(date_from_h.Text) Then
            MsgBox("تاريخ غير صالح")
            date_from_h.Focus()
        Else
            to_mi()
        End If
    End Sub

    Private Sub date_to_h_Leave(ByVal sender As Object, ByVal e As EventArgs)
        If Not IsDate(date_to_h.Text) Then
            MsgBox("تاريخ غير صالح")
            date_to_h.Focus()
        Else
            to_mi()
        End If
    End Sub

    ''' <summary>
    ''' Day and week presets fill date_from and date_to, then call to_hj. Month and year presets
    ''' fill the _h boxes, then call to_mi. "من تاريخ" only moves focus to reng for manual entry.
    ''' </summary>
    Private Sub reng2_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Select Case reng2.Text

                Case "من تاريخ"
                    reng.Focus()

                Case "اليوم"
                    date_from.Text = Date.Today
                    date_to.Text = Date.Today
                    to_hj()

                Case "الأمس"
                    date_from.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                    date_to.Text = DateAdd(DateInterval.Day, -1, Date.Today)
                    to_hj()

                Case "الأسبوع الحالي"
                    Dim startdate As Date
                    Dim enddate As Date
                    Dim SingDay As Integer

                    ' DayOfWeek counts from Sunday = 0. On Wednesday the 10th, SingDay is 3,
                    ' startdate is Sunday the 7th and enddate is Saturday the 13th at 23:59:59.
                    SingDay = Date.Today.DayOfWeek
                    startdate = Date.Today.AddDays(-1 * SingDay)
                    enddate = Date.Today.AddDays(7 - SingDay).AddSeconds(-1)

                    ' Both ends move back one day and the time is dropped, so the example shows
                    ' 09/.. (Saturday) to 12/.. (Friday).
                    date_from.Text = Format(DateAdd(DateInterval.Day, -1, startdate), "dd/MM/yyyy")
                    date_to.Text = Format(DateAdd(DateInterval.Day, -1, enddate), "dd/MM/yyyy")
                    to_hj()

                Case "الشهر الحالي"
                    Dim y As Date = DateConvert(DateTime.Today)
                    ' CDate parses with the current culture, so these day-first strings depend on
                    ' it.
                    date_from_h.Text = CDate("01/" & Month(y).ToString.PadLeft(2, "0"c) & "/" & Year(y))
                    ' December rolls over to 1 January of the next year.
                    If Month(y) = 12 Then
                        date_to_h.Text = CDate("01/01/" & Year(y) + 1)
                    Else
                        ' "05" + 1 is added as numbers to give 6, so May yields "01/6/yyyy". The
                        ' end bound is the first of the next month.
                        date_to_h.Text = CDate("01/" & (Month(y).ToString.PadLeft(2, "0"c) + 1) & "/" & Year(y))
                    End If
                    to_mi()

                Case "العام الحالي"
                    Dim y As Date = DateConvert(DateTime.Today)
                    date_from_h.Text = CDate("01/01/" & Year(y))
                    ' The year's end bound is 1 January of the following year.
                    date_to_h.Text = CDate("01/01/" & Year(y) + 1)
                    to_mi()

                Case "العام السابق"
                    Dim y As Date = DateConvert(DateTime.Today)
                    date_from_h.Text = CDate("01/01/" & Year(y) - 1)
                    date_to_h.Text = CDate("30/12/" & Year(y) - 1)
                    to_mi()

                Case "من البداية"
                    Dim y As Date = DateConvert(DateTime.Today)
                    date_from_h.Text = CDate("01/01/" & Year(y))
                    date_to_h.Text = CDate("30/12/" & Year(y))
                    to_mi()

            End Select
        Catch ex As Exception
            ' Any failure in a preset only closes the shared connection. Boxes already filled keep
            ' their values.
            Conn.Close()
        End Try
    End Sub

    Private Sub stor_name0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stor_name0.SelectedIndexChanged

    End Sub


    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs)
        s_kind0.Text = ""
    End Sub

    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs)
        sapap0.Text = ""
    End Sub

End Class
