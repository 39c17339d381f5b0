' Collects one unit entry for an item (code, unit number, unit name, store, first_count,
' les_count, raseed) and writes it into the grid dg on the kinds form. Button2 checks the required
' fields, then uses the text of hala to pick a mode: "new" appends a grid row and a matching row
' in a local DataTable, and "edit" changes the counts of the selected row. Typing in first_count
' keeps raseed equal to it. Button13 opens ad_un and fills its list from kinds.dg1.
Imports System.Data.SqlClient

Public Class n_first

    ''' <summary>
    ''' The "kf" table in this DataSet is created on the first "new" save, so its rows last only as
    ''' long as this form instance.
    ''' </summary>
    Dim DataSet1 As New DataSet()
    Dim DataAdapter2 As New SqlDataAdapter(GlobalVariables.SQLstr_acounts, mod_main.Conn)

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The first empty field found shows its message and stops the save. Nothing is written and
        ' the form stays open.
        If String.IsNullOrEmpty(k_unit_nom.Text) Then
            Call msgbox_f0("لا يمكن ترك مسلسل الوحدة فارغ")

        ElseIf String.IsNullOrEmpty(k_unit_name.Text) Then
            Call msgbox_f0("لا يمكن ترك اسم الوحدة فارغ")
        ElseIf String.IsNullOrEmpty(stor_name.Text) Then
            Call msgbox_f0("لا يمكن ترك اسم المخزن فارغ")

            'كود استكمال
        ElseIf hala.Text = "new" Then

            ' Assigning the integer 0 to Text stores "0", so the count cells never hold empty
            ' text.
            If String.IsNullOrEmpty(first_count.Text) Then first_count.Text = 0
            If String.IsNullOrEmpty(les_count.Text) Then les_count.Text = 0


            With kinds.dg
                'أدخل صف جديد
                .Rows.Add()

                ' This number is only provisional. The renumbering loop below rewrites column 0
                ' for every row.
                .Rows(.Rows.Count - 1).Cells(0).Value = kinds.dg.RowCount
                .Rows(.Rows.Count - 1).Cells("k_code_dg").Value = k_code.Text
                .Rows(.Rows.Count - 1).Cells("k_unit_nom_gd").Value = k_unit_nom.Text
                .Rows(.Rows.Count - 1).Cells("k_unit_name_dg").Value = k_unit_name.Text
                .Rows(.Rows.Count - 1).Cells("stor_name_dg").Value = stor_name.Text
                .Rows(.Rows.Count - 1).Cells("first_count_dg").Value = first_count.Text
                .Rows(.Rows.Count - 1).Cells("les_count_dg").Value = les_count.Text

                ' raseed holds whatever first_count_TextChanged last copied into it.
                .Rows(.Rows.Count - 1).Cells("raseed_dg").Value = raseed.Text
            End With

            Dim objRow As DataRow
            ' The table and its columns are built once per instance. Later saves reuse the
            ' existing table.
            If DataSet1.Tables("kf") Is Nothing Then DataSet1.Tables.Add("kf").Columns.AddRange({New DataColumn("s"), New DataColumn("k_code_dg"), New DataColumn("k_unit_nom_dg"), New DataColumn("k_unit_name_dg"), New DataColumn("stor_name_dg"), New DataColumn("first_count_dg"), New DataColumn("les_count_dg"), New DataColumn("raseed_dg")})
            objRow = DataSet1.Tables("kf").NewRow()

            kinds.dg.Rows(kinds.dg.RowCount - 1).Cells(0).Value = kinds.dg.RowCount
            objRow.Item(0) = kinds.dg.RowCount
            objRow("k_code_dg") = k_code.Text
            objRow("k_unit_nom_dg") = k_unit_nom.Text
            objRow("k_unit_name_dg") = k_unit_name.Text
            objRow("stor_name_dg") = stor_name.Text
            objRow("first_count_dg") = first_count.Text
            objRow("les_count_dg") = les_count.Text

            objRow("raseed_dg") = raseed.Text
            DataSet1.Tables("kf").Rows.Add(objRow)

            'ترقيم الصفوف
            For i As Integer = 0 To kinds.dg.RowCount - 1

                ' Renumbers every row from 1 upward, so three rows read 1, 2, 3 even after rows
                ' have been added or removed.
                kinds.dg.Rows(i).Cells(0).Value = i + 1
            Next


            Me.Close()
            'كود تعديل
        ElseIf hala.Text = "edit" Then

            ' Only the two counts of the first selected row change. With no row selected,
            ' SelectedRows(0) throws.
            kinds.dg.SelectedRows(0).Cells("first_count_dg").Value = first_count.Text
            kinds.dg.SelectedRows(0).Cells("les_count_dg").Value = les_count.Text
            Me.Close()

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ac_code_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_unit_nom.KeyPress
        ' Only digits, backspace (Chr(8)) and "." get through. Every other key is marked handled
        ' and never reaches the box.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
            If Not e.KeyChar = "." Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub n_units_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fills the stor_name combo from the stors table. In SQL, the like '%%' filter matches
        ' every non-null name.
        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")

    End Sub

    Private Sub k_unit_price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
            If Not e.KeyChar = "." Then
                e.Handled = True
            End If
        End If
    End Sub


    Private Sub k_uint_puy_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles first_count.KeyPress
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> Chr(8) Then
            If Not e.KeyChar = "." Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub Button13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button13.Click
        ad_un.Show()
        ' From here on, any runtime error moves on to the next statement, so the list can end up
        ' partly filled with no message shown.
        On Error Resume Next
        ad_un.units_list.Items.Clear()
        For j As Integer = 0 To kinds.dg1.RowCount - 1

            ' One line per unit, in the list's columns: key, code, unit number, name, pieces, barcode.
            With kinds.dg1.Rows(j)
                ' Appending "" turns a cell value of Nothing into empty text before the
                ' ListViewItem is built.
                ad_un.units_list.Items.Add(New ListViewItem({.Cells("oto_u").Value & "", .Cells("k_code0").Value & "", .Cells("k_unit_nom0").Value & "", .Cells("k_unit_name0").Value & "", .Cells("k_unit_shad0").Value & "", .Cells("k_unit_barcode0").Value & ""}))
            End With

        Next

    End Sub


    Private Sub first_count_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles first_count.TextChanged

        ' Clearing the box sets raseed to "0". Otherwise raseed copies first_count character for
        ' character, so "12.5" gives "12.5".
        If String.IsNullOrEmpty(first_count.Text) Then
            raseed.Text = 0
        Else
            raseed.Text = first_count.Text
        End If

    End Sub


End Class
