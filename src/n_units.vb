' Adds or edits one unit row for the item open in the kinds form. Input is checked first, then
' either appended to the ku table of kinds.DSet3 or written straight into the selected row of
' kinds.dg1. The text of hala picks the mode, and it should be "new" or "edit" before the form
' loads, because both Load and the save button read it. For a rename in edit mode, old_k_unit_name
' must hold the earlier name so matching rows in kinds.dg can follow. Key filters limit numeric
' boxes to digits, dot and backspace, and one button fills the barcode with random digits.
Imports System.Data.SqlClient
Public Class n_units

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks run in order and the first failure shows its message and leaves the form open with
    ''' nothing saved; any hala text other than "new" or "edit" passes the checks but saves nothing
    ''' and keeps the form open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If String.IsNullOrEmpty(k_unit_nom.Text) Then
            msgbox_f0("لا يمكن ترك مسلسل الوحدة فارغ") : Exit Sub
        End If
        If String.IsNullOrEmpty(k_unit_name.Text) Then
            msgbox_f0("لا يمكن ترك اسم الوحدة فارغ") : Exit Sub
        End If

        If String.IsNullOrEmpty(k_unit_shad.Text) Then
            msgbox_f0("لا يمكن ترك شد الوحدة فارغ") : Exit Sub
        End If



        ' The estimate date must parse as a date, so an empty box fails here as well.
        If Not IsDate(tak_date.Text) Then
            msgbox_f0("يجب كتابة تاريخ للتقدير حتى لو كان التقدير صفر") : Exit Sub
        End If

        If String.IsNullOrEmpty(k_unit_shad.Text) Then
            k_unit_shad.Text = 0
        End If
        ' Optional numeric boxes left empty are set to 0, so the row never receives an empty
        ' string for these columns.
        If String.IsNullOrEmpty(k_uint_puy.Text) Then
            k_uint_puy.Text = 0
        End If

        If String.IsNullOrEmpty(k_unit_price1.Text) Then
            k_unit_price1.Text = 0
        End If

        If String.IsNullOrEmpty(ehlak_per.Text) Then
            ehlak_per.Text = 0
        End If

        If String.IsNullOrEmpty(tak_date.Text) Then
            tak_date.Text = Date.Now.Date
        End If


        Select Case hala.Text
            Case "new"

                ' Duplicate names are found by scanning the unit name column of kinds.dg1, so two
                ' units of one item cannot share a name when added.
                For i As Integer = 0 To kinds.dg1.RowCount - 1
                    If kinds.dg1.Rows(i).Cells("k_unit_name0").Value = k_unit_name.Text Then
                        msgbox_f0("هذه الوحدة مخزنة من قبل غير اسم الوحدة")
                        Exit Sub
                    End If
                Next

                ' The row goes into the DataTable, not the grid; the grid line appears through its
                ' binding to that table.
                Dim newrow As DataRow = kinds.DSet3.Tables("ku").NewRow
                newrow("k_code") = k_code.Text
                newrow("k_unit_nom") = k_unit_nom.Text
                newrow("k_unit_name") = k_unit_name.Text
                newrow("k_unit_shad") = k_unit_shad.Text
                newrow("k_unit_barcode") = k_unit_barcode.Text
                newrow("k_unit_price1") = k_unit_price1.Text
                newrow("tak_date") = tak_date.Text
                newrow("k_uint_puy") = k_uint_puy.Text
                newrow("k_unit_pasic") = k_unit_pasic.Text
                newrow("ehlak_per") = ehlak_per.Text
                newrow("ehlak_asas") = ehlak_asas.Text
                kinds.DSet3.Tables("ku").Rows.Add(newrow)
                ' The new row is taken to be the grid's last line, and its m cell gets the row
                ' count as a serial, e.g. two units before the add give m = 3.
                kinds.dg1.Rows(kinds.dg1.RowCount - 1).Cells("m").Value = kinds.dg1.RowCount
                ' kinds.isert_stors runs after the row is in the table and before this form
                ' closes.
                kinds.isert_stors()
                Me.Close()

            Case "edit"
                ' SelectedRows(0) throws if kinds.dg1 has no selected row; the edit path also
                ' skips the duplicate name check used when adding.
                kinds.dg1.SelectedRows(0).Cells("k_unit_shad0").Value = k_unit_shad.Text
                kinds.dg1.SelectedRows(0).Cells("k_unit_barcode0").Value = k_unit_barcode.Text
                kinds.dg1.SelectedRows(0).Cells("k_unit_price10").Value = k_unit_price1.Text
                kinds.dg1.SelectedRows(0).Cells("tak_date0").Value = tak_date.Text
                kinds.dg1.SelectedRows(0).Cells("k_uint_puy0").Value = k_uint_puy.Text
                kinds.dg1.SelectedRows(0).Cells("k_unit_pasic0").Value = k_unit_pasic.Text
                kinds.dg1.SelectedRows(0).Cells("k_unit_nom0").Value = k_unit_nom.Text
                kinds.dg1.SelectedRows(0).Cells("k_unit_name0").Value = k_unit_name.Text
                kinds.dg1.SelectedRows(0).Cells("ehlak_per0").Value = ehlak_per.Text
                kinds.dg1.SelectedRows(0).Cells("ehlak_asas0").Value = ehlak_asas.Text


                ' A changed name is copied into every kinds.dg row that still shows the old name,
                ' and the serial goes with it.
                If old_k_unit_name.Text <> k_unit_name.Text Then
                    ' Any exception inside the loop, such as a cell with no value, ends the loop
                    ' quietly, so later rows keep the old name.
                    Try
                        For i = 0 To kinds.dg.Rows.Count - 1
                            If kinds.dg.Columns("k_unit_name_dg").DataGridView.Rows(i).Cells("k_unit_name_dg").Value.ToString = old_k_unit_name.Text Then
                                kinds.dg.Columns("k_unit_name_dg").DataGridView.Rows(i).Cells("k_unit_name_dg").Value = k_unit_name.Text
                                kinds.dg.Columns("k_unit_nom_dg").DataGridView.Rows(i).Cells("k_unit_nom_dg").Value = k_unit_nom.Text
                            End If
                        Next

                    Catch ex As Exception

                    End Try
                End If
                Me.Close()


        End Select

    End Sub
    Private DataSet1 As New DataSet
    ''' <summary>
    ''' The adapter is built when the form is created, from the shared query string SQLstr_acounts
    ''' and connection Conn.
    ''' </summary>
    Private DataAdapter2 As New SqlDataAdapter(SQLstr_acounts, Conn)
    Private Sub ac_code_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_unit_nom.KeyPress
        ' Only single digit keys, backspace and a dot get through; more than one dot can still be
        ' typed, and pasted text is not filtered.
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The name list is filled from the units table before the mode is read, so a new unit can pick
    ''' any stored unit name.
    ''' </summary>
    Private Sub n_units_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxData(k_unit_name, "units", "unit_name", "unit_name like'%%'", "unit_name")
        If hala.Text = "new" Then
            ' A new unit's serial is one past the current grid count, e.g. three existing rows
            ' give 4. The first unit of an item gets one value in k_unit_pasic and every later
            ' unit gets the other.
            If kinds.dg1.RowCount = 0 Then
                k_unit_nom.Text = 1
                k_unit_pasic.Text = "نعم"
            Else
                k_unit_nom.Text = kinds.dg1.RowCount + 1
                k_unit_pasic.Text = "لا"

            End If
        End If
    End Sub


    Private Sub k_unit_price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_unit_price1.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub k_uint_puy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_uint_puy.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' The barcode goes to the ad_parcode form, which is shown without a modal wait, so this form
    ''' stays usable.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ad_parcode.all_P.Text = k_unit_barcode.Text
        ad_parcode.Show()

    End Sub

    Private Sub k_unit_price2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub k_unit_price3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub k_khasm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub k_mainsale_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub


    Private Sub k_unit_shad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_unit_shad.KeyPress
        If Not IsNumeric(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = "." Then
            e.Handled = True
        End If
    End Sub



    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim bcode As String
        Dim randomGenerater1 As New Random
        ' Next excludes its upper bound, so each number fits in nine digits. Only the first four
        ' digits of randomNumber2 reach the barcode.
        Dim randomNumber1 As Integer = randomGenerater1.Next(0, 999999999)
        Dim randomNumber2 As Integer = randomGenerater1.Next(1, 777777777)

        ' LSet cuts the joined digits to exactly 13 characters. Each number is written as nine
        ' digits with leading zeros, so the two give 18 digits and lose their last 5.
        bcode = LSet(randomNumber1.ToString("D9") & randomNumber2.ToString("D9"), 13).ToString

        k_unit_barcode.Text = bcode
    End Sub
End Class
