' Drives the item-list screen: it searches items and their units, shows stock and cost columns,
' and opens the shared `kinds` editor in new, edit or view mode. Each data method opens the one
' shared `Conn`, runs parameterized `LIKE` queries against views such as `all_kinds`,
' `all_kinds0`, `kinds_units` and `all_counts`, and closes `Conn` again before returning.
' Selecting a row in `ListView1` sets the hidden `oto` and `k_code` boxes, loads that item's
' units, and then loads the per-store balance of the chosen unit. The other buttons read those two
' boxes. The list can be copied into a `DataTable` and bound to the `k01` report, and `filltree1`
' builds a five-level category tree of all items.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

Public Class all_kinds

  ''' <summary>
  ''' Holds the one table that `Button6_Click` copies from `ListView1` and that `print_rep` binds
  ''' the report to. The table is replaced on each print.
  ''' </summary>
  Dim dsa As New DataSet
  Dim da As SqlDataAdapter

  ''' <summary>
  ''' Fills the filter combo boxes and then blanks them, so a fresh search starts unfiltered.
  ''' </summary>
  Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    ' The filter `like '%%'` matches any non-null value. The three category lists also skip empty
    ' strings, while the two place lists below keep them.
    ComboBoxData(k_kind1, "kinds", "k_kind1", "k_kind1 like'%%' and k_kind1 <>''", "k_kind1")
    ComboBoxData(k_kind2, "kinds", "k_kind2", "k_kind2 like'%%' and k_kind2 <>''", "k_kind2")
    ComboBoxData(k_kind3, "kinds", "k_kind3", "k_kind3 like'%%' and k_kind3 <>''", "k_kind3")

    ComboBoxData(place1, "kinds", "place1", "place1 like'%%' ", "place1")
    ComboBoxData(place2, "kinds", "place2", "place2 like'%%' ", "place2")

    k_kind1.Text = ""
    k_kind2.Text = ""
    k_kind3.Text = ""

    place1.Text = ""
    place2.Text = ""
    ' Hides columns 11 and 12 by setting their width to zero. The data is still loaded into them,
    ' so an export or report built from the list still carries those values.
    If u_cost_view = "False" Then
      ListView1.Columns(11).Width = 0
      ListView1.Columns(12).Width = 0
    End If


  End Sub


  ''' <summary>
  ''' Writes the next item code into the `kinds` editor: the highest `k_code` read as an integer,
  ''' plus one. For example, if the largest code is 10023, the editor gets 10024.
  ''' </summary>
  Sub maxid_kinds()

    Try
      ' Casting to `INT` makes the maximum numeric, so "10010" ranks above "9999". A code that
      ' cannot be converted makes the query fail, and the `Catch` below handles that.
      Dim sql As String = "SELECT max(CONVERT(INT, k_code)) as id FROM kinds"
      Dim cmd As New SqlCommand(sql, Conn)
      Conn.Open()
      Dim dr As SqlDataReader = cmd.ExecuteReader
      dr.Read()
      ' `NZ` guards the `NULL` that `max` returns when there are no rows before one is added to
      ' it.
      kinds.k_code.Text = NZ(dr("id")) + 1
      dr.Close()
      Conn.Close()
    Catch ex As Exception
      Conn.Close()
    End Try
    ' A computed code of 1 means the maximum evaluated to zero. In that case numbering starts at
    ' 10001 instead.
    If kinds.k_code.Text = "1" Then kinds.k_code.Text = "10001"
  End Sub

  ''' <summary>
  ''' Every guarded button follows this pattern: a user whose level equals the restricted-user label
  ''' and whose matching `u_B..` flag is off gets a refusal message and nothing else runs.
  ''' </summary>
  Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
    If u_level = "مستخدم" And Not u_B02 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    new_kinds()

  End Sub

  ''' <summary>
  ''' Prepares the `kinds` editor for a brand-new item. If that form is already open, it is only
  ''' focused, so unsaved work in it is not wiped.
  ''' </summary>
  Sub new_kinds()
    On Error Resume Next
    ' `On Error Resume Next` above lets any failing step be skipped silently. The final
    ' `k_name.Focus()` runs in both branches.
    If Application.OpenForms().OfType(Of kinds).Any Then
      msgbox_f0(" مفتوح مسبقا  ... يرجى الإغلاق لفتح نسخة جديدة")
      kinds.Focus()
    Else


      ' Clears rows left in the grid from an earlier use of the form.
      kinds.dg1.Rows.Clear()


      kinds.hala.Text = "new"
      kinds.hala2.Text = "صنف جديد"

      kinds.Show()

      ' This must run after `Show` and before the query strings are built, because those strings
      ' embed the code that `maxid_kinds` writes into `kinds.k_code`.
      maxid_kinds()

      ' With `u_fasl` on, opening quantities are filtered to `curnt_year`. Otherwise rows from
      ' every year match.
      If u_fasl = True Then
        sql_kind_first = "SELECT * FROM kinds_frist_r WHERE k_code='" & sql_quote(kinds.k_code.Text) & "'  and yr ='" & curnt_year & "'"
      Else
        sql_kind_first = "SELECT * FROM kinds_frist_r WHERE k_code='" & sql_quote(kinds.k_code.Text) & "'"
      End If
      ' The `k_code` value goes through `sql_quote`, so a quote character in a code cannot end the
      ' literal early.
      sql_kind_units = "SELECT * FROM kinds_units WHERE k_code='" & sql_quote(kinds.k_code.Text) & "'"
      kinds.k_open()

      kinds.k_kind1.Text = ""
      kinds.k_kind2.Text = ""
      kinds.k_kind3.Text = ""
      kinds.k_kind4.Text = ""
      ' Sets default values for a new item: a fixed item type and the global tax rate `tax_valu0`.
      kinds.kham01.Text = "صنف عادي"
      kinds.k_tax_valu.Text = tax_valu0
    End If

    kinds.k_name.Focus()
  End Sub

  ''' <summary>
  ''' Closes and disposes this form instance.
  ''' </summary>
  Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
    Me.Close()
    Me.Dispose()
  End Sub

  Private Sub add_search_params(ByVal cmd As SqlCommand)
    cmd.Parameters.AddWithValue("@s1", s1.Text)
    cmd.Parameters.AddWithValue("@s12", s12.Text)
    cmd.Parameters.AddWithValue("@k_kind1", k_kind1.Text)
    cmd.Parameters.AddWithValue("@k_kind2", k_kind2.Text)
    cmd.Parameters.AddWithValue("@ac_code0", ac_code0.Text)
    cmd.Parameters.AddWithValue("@kham01", kham01.Text)
    cmd.Parameters.AddWithValue("@mada", mada.Text)
    cmd.Parameters.AddWithValue("@place1", place1.Text)
    cmd.Parameters.AddWithValue("@place2", place2.Text)
    cmd.Parameters.AddWithValue("@k_Figure", k_Figure.Text)
    cmd.Parameters.AddWithValue("@wasf", wasf.Text)
  End Sub

  ''' <summary>
  ''' Doubles each single quote so a value can sit inside a quoted SQL literal. For example, O'Neil
  ''' becomes O''Neil.
  ''' </summary>
  Private Shared Function sql_quote(ByVal value As String) As String
    Return value.Replace("'", "''")
  End Function

  ''' <summary>
  ''' Fills `ListView1` with the items that match every filter box. The `estn` check box picks
  ''' between two modes: a stock mode, where column 4 holds the branch quantity and columns 7 and 8
  ''' hold an average cost and the last purchase cost, and a plain mode, where column 4 holds the
  ''' item type. Both modes clear the units and balance lists at the end, because no row is selected
  ''' any more.
  ''' </summary>
  Sub fill_all_kinds()

    ' Stock mode reads the `all_kinds` view and renames column 4's header to show a quantity.
    If estn.Checked = True Then
      ListView1.Items.Clear()
      ListView1.Columns(4).Text = "الكمية المتاحة"

      Conn.Open()
      Dim sql As String
      sql = String.Empty
      sql = "SELECT * from all_kinds "
      ' Every condition is a contains-match. A row whose column is `NULL` fails `LIKE` even when
      ' the filter box is empty, so such rows never appear.
      sql = sql & " where k_name like '%' + @s1 + '%' and k_unit_barcode like '%' + @s12 + '%' and k_kind1 like '%' + @k_kind1 + '%' and k_kind2 like '%' + @k_kind2 + '%' and k_code like '%' + @ac_code0 + '%' and kham01 like '%' + @kham01 + '%' "
      sql = sql & " and mada like '%' + @mada + '%' "
      sql = sql & " and place1 like '%' + @place1 + '%' "
      sql = sql & " and place2 like '%' + @place2 + '%' "
      sql = sql & " and k_Figure like '%' + @k_Figure + '%' "
      sql = sql & " and wasf like '%' + @wasf + '%' "

      Dim cmd As New SqlCommand(sql, Conn)
      add_search_params(cmd)
      Dim da As New SqlDataAdapter(cmd)
      Dim ds As New DataSet
      ds.Clear()
      ' The whole result is loaded into memory first. The loop below then runs more queries per
      ' row on the same open `Conn`.
      da.Fill(ds, "Table")
      Dim I As Integer
      ProgBar.Value = 0
      ' The progress bar maximum equals the row count, and `ProgBar.Value = I + 1` moves it one
      ' step per row.
      ProgBar.Maximum = ds.Tables(0).Rows.Count

      For I = 0 To ds.Tables(0).Rows.Count - 1




        ' Column slots 0 to 13 are filled below, and slots 14 to 18 stay unset. The index order
        ' must match the column order of `ListView1`, because other handlers read `SubItems` by
        ' position.
        Dim itempro(18) As String
        itempro(0) = ds.Tables(0).Rows(I).Item("oto").ToString
        itempro(1) = ds.Tables(0).Rows(I).Item("k_code").ToString
        itempro(2) = ds.Tables(0).Rows(I).Item("k_name").ToString
        itempro(3) = ds.Tables(0).Rows(I).Item("k_unit_name").ToString
        itempro(5) = ds.Tables(0).Rows(I).Item("k_unit_price1").ToString
        itempro(6) = ds.Tables(0).Rows(I).Item("k_uint_puy").ToString
        ' Services (`k_nosale` true) and the two produced-item types get a text label instead of a
        ' quantity. Only other items get their stock summed from `f_in_2`.
        If CBool(ds.Tables(0).Rows(I).Item("k_nosale").ToString) Then ' ------------------------------ الخدمات ------------------------------
          itempro(4) = "خدمة"
        Else
          If ds.Tables(0).Rows(I).Item("kham01").ToString = "صنف منتج" Then
            itempro(4) = "صنف منتج"
          Else
            If ds.Tables(0).Rows(I).Item("kham01").ToString = "إنتاج فوري" Then
              itempro(4) = "إنتاج فوري"

            Else
              ' The stock is the sum of `raseed` in `f_in_2` for this code and unit in the current
              ' branch, limited to `curnt_year` when `u_fasl` is on. `Val` turns a missing sum
              ' into 0.
              If u_fasl = True Then
                itempro(4) = (Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'"))).ToString
              Else


                itempro(4) = (Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and branch_id = '" & c_Branch_Id & "'"))).ToString

              End If
            End If
          End If
        End If

        Dim average_price As Double = 0 '---------------------------------------- average_price ----------------------------------
        ' A text label such as the service label gives `Val` 0, so labelled items and items with
        ' less than one unit in stock take their cost from `f_in` by lookup instead of averaging.
        If Val(itempro(4)) < 1 Then
          itempro(7) = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name ='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "'"))
        ElseIf Val(itempro(4)) >= 1 Then

          ' `p_avrg` rows are read newest first by `fs_date`, so the average covers the latest
          ' purchases.
          Dim sql9 As String = ""
          sql9 = "SELECT * from p_avrg "
          sql9 = sql9 & " WHERE sf_k_code =@k_code And sf_k_unit_name =@k_unit_name"
          sql9 = sql9 & " Order By fs_date DESC"

          Dim cmd9 As New SqlCommand(sql9, Conn)
          cmd9.Parameters.AddWithValue("@k_code", ds.Tables(0).Rows(I).Item("k_code").ToString)
          cmd9.Parameters.AddWithValue("@k_unit_name", ds.Tables(0).Rows(I).Item("k_unit_name").ToString)
          Dim da9 As New SqlDataAdapter(cmd9)
          Dim dast9 As New DataSet
          da9.Fill(dast9, "Tablev")
          Dim ii9 As Integer = 0
          Dim cou_ada As Double = 0
          Dim cou_cou As Double = 0
          ' Takes a weighted average of the newest purchase rows until their counts cover the
          ' stock on hand, and adds whole rows only. For example, with a stock of 10 and rows
          ' (count 6, cost 5) and then (count 8, cost 4): after the first row the average is 30/6
          ' = 5.00, and 6 is less than 10, so it goes on. After the second row it is 62/14 = 4.43,
          ' and 14 ≥ 10 stops the loop.
          For ii9 = 0 To dast9.Tables(0).Rows.Count - 1
            cou_cou = cou_cou + Val(dast9.Tables(0).Rows(ii9).Item("sf_cost").ToString) * Val(dast9.Tables(0).Rows(ii9).Item("sf_count").ToString)
            cou_ada = cou_ada + Val(dast9.Tables(0).Rows(ii9).Item("sf_count").ToString)
            ' The average is recomputed after every row, so it always reflects the rows summed so
            ' far, rounded to 2 places. With no rows it stays 0.
            average_price = Math.Round(cou_cou / cou_ada, 2)
            If cou_ada >= Val(itempro(4)) Then
              Exit For
            End If
          Next
          itempro(7) = average_price
        End If

        ' `DLast` is given `oto` as an ordering column. Its result is stored as the last purchase
        ' cost of this code and unit from `sub_purch`.
        itempro(8) = (NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and sf_k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "'")))

        itempro(9) = ds.Tables(0).Rows(I).Item("k_kind1").ToString
        itempro(10) = ds.Tables(0).Rows(I).Item("k_kind2").ToString

        itempro(11) = ds.Tables(0).Rows(I).Item("les_count").ToString
        itempro(12) = ds.Tables(0).Rows(I).Item("kham01").ToString
        itempro(13) = ds.Tables(0).Rows(I).Item("k_unit_barcode").ToString
        ' Updates the progress bar and the counter box once per row added.
        ProgBar.Value = I + 1
        coo.Text = I + 1
        Dim EachAccounts As New ListViewItem(itempro)
        ListView1.Items.Add(EachAccounts)

      Next

      Conn.Close()

    Else


      ' Plain mode reads `all_kinds0`. Column 4 shows the item type, and no costs are computed.
      ListView1.Items.Clear()
      ListView1.Columns(4).Text = "فئة الصنف"
      Conn.Open()
      Dim sql As String
      sql = String.Empty
      ' The filters match those of stock mode, so switching `estn` changes only which columns are
      ' computed.
      sql = "SELECT * from all_kinds0 where k_name like '%' + @s1 + '%' and k_unit_barcode like '%' + @s12 + '%' and k_kind1 like '%' + @k_kind1 + '%' and k_kind2 like '%' + @k_kind2 + '%' and k_code like '%' + @ac_code0 + '%' and kham01 like '%' + @kham01 + '%'"
      sql = sql & " and mada like '%' + @mada + '%' "
      sql = sql & " and place1 like '%' + @place1 + '%' "
      sql = sql & " and place2 like '%' + @place2 + '%' "
      sql = sql & " and k_Figure like '%' + @k_Figure + '%' "

      sql = sql & " and wasf like '%' + @wasf + '%' "

      Dim cmd As New SqlCommand(sql, Conn)
      add_search_params(cmd)
      Dim da As New SqlDataAdapter(cmd)
      Dim ds As New DataSet
      ds.Clear()
      da.Fill(ds, "Table1")
      Dim I As Integer
      ProgBar.Value = 0
      ProgBar.Maximum = ds.Tables(0).Rows.Count

      For I = 0 To ds.Tables(0).Rows.Count - 1




        Dim itempro(18) As String
        itempro(0) = ds.Tables(0).Rows(I).Item("oto").ToString
        itempro(1) = ds.Tables(0).Rows(I).Item("k_code").ToString
        itempro(2) = ds.Tables(0).Rows(I).Item("k_name").ToString
        itempro(3) = ds.Tables(0).Rows(I).Item("k_unit_name").ToString
        ' In plain mode a service gets the fixed label, and every other item gets its `kham01`
        ' text.
        If CBool(ds.Tables(0).Rows(I).Item("k_nosale").ToString) Then ' ------------------------------ الخدمات ------------------------------
          itempro(4) = "خدمة"
        Else
          itempro(4) = ds.Tables(0).Rows(I).Item("kham01").ToString
        End If


        itempro(5) = ds.Tables(0).Rows(I).Item("k_unit_price1").ToString
        itempro(6) = ds.Tables(0).Rows(I).Item("k_uint_puy").ToString

        itempro(9) = ds.Tables(0).Rows(I).Item("k_kind1").ToString
        itempro(10) = ds.Tables(0).Rows(I).Item("k_kind2").ToString

        ' `les_count` comes from `kinds_frist_r` for the store saved in `My.Settings.stor_id`, not
        ' from the view row.
        itempro(11) = DLookup("les_count", "kinds_frist_r", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name ='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and stor_id='" & My.Settings.stor_id & "'")
        itempro(12) = ds.Tables(0).Rows(I).Item("kham01").ToString
        itempro(13) = ds.Tables(0).Rows(I).Item("k_unit_barcode").ToString
        ProgBar.Value = I + 1
        coo.Text = I + 1
        Dim EachAccounts As New ListViewItem(itempro)
        ListView1.Items.Add(EachAccounts)

      Next

      Conn.Close()

    End If

    ' Clears the detail lists because the previous selection's units and balances no longer apply.
    units_list.Items.Clear()
    List2.Items.Clear()
  End Sub

  ''' <summary>
  ''' Lists only the items whose branch stock is at or below their `les_count` value. For example,
  ''' `raseed` summing to 3 with `les_count` 5 is listed, while 7 is skipped. It filters on name,
  ''' barcode, two categories and type only. The columns are filled the same way as in
  ''' `fill_all_kinds` stock mode.
  ''' </summary>
  Sub fill_all_kinds2()
    ListView1.Items.Clear()

    Conn.Open()
    Dim sql As String
    sql = String.Empty
    ' The command still gets all eleven parameters from `add_search_params`, but this text uses
    ' only five of them.
    sql = "SELECT * from all_kinds where k_name like '%' + @s1 + '%' and k_unit_barcode like '%' + @s12 + '%' and k_kind1 like '%' + @k_kind1 + '%' and k_kind2 like '%' + @k_kind2 + '%'  and kham01 like '%' + @kham01 + '%' "

    Dim cmd As New SqlCommand(sql, Conn)
    add_search_params(cmd)
    Dim da As New SqlDataAdapter(cmd)
    Dim ds As New DataSet
    da.Fill(ds, "Table")
    Dim I As Integer
    ProgBar.Value = 0
    ProgBar.Maximum = ds.Tables(0).Rows.Count

    For I = 0 To ds.Tables(0).Rows.Count - 1

      Dim itempro(18) As String
      If u_fasl = True Then
        ' The `u_fasl` branch compares stock for `curnt_year` only, and the `Else` branch below
        ' compares stock across all years.
        If Val((Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'"))) <= Val(ds.Tables(0).Rows(I).Item("les_count").ToString) Then
          itempro(0) = ds.Tables(0).Rows(I).Item("oto").ToString
          itempro(1) = ds.Tables(0).Rows(I).Item("k_code").ToString
          itempro(2) = ds.Tables(0).Rows(I).Item("k_name").ToString
          itempro(3) = ds.Tables(0).Rows(I).Item("k_unit_name").ToString
          itempro(5) = ds.Tables(0).Rows(I).Item("k_unit_price1").ToString
          itempro(6) = ds.Tables(0).Rows(I).Item("k_uint_puy").ToString
          If CBool(ds.Tables(0).Rows(I).Item("k_nosale").ToString) Then ' ------------------------------ الخدمات ------------------------------
            itempro(4) = "خدمة"
          Else
            If ds.Tables(0).Rows(I).Item("kham01").ToString = "صنف منتج" Then
              itempro(4) = "صنف منتج"
            Else
              If ds.Tables(0).Rows(I).Item("kham01").ToString = "إنتاج فوري" Then
                itempro(4) = "إنتاج فوري"

              Else
                If u_fasl = True Then
                  itempro(4) = (Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'"))).ToString
                Else


                  itempro(4) = (Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and branch_id = '" & c_Branch_Id & "'"))).ToString

                End If
              End If
            End If
          End If
          Dim average_price As Double = 0 '---------------------------------------- average_price ----------------------------------
          If Val(itempro(4)) < 1 Then
            itempro(7) = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name ='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "'"))
          ElseIf Val(itempro(4)) >= 1 Then

            Dim sql9 As String = ""
            sql9 = "SELECT * from p_avrg "
            sql9 = sql9 & " WHERE sf_k_code =@k_code And sf_k_unit_name =@k_unit_name"
            sql9 = sql9 & " Order By fs_date DESC"

            Dim cmd9 As New SqlCommand(sql9, Conn)
            cmd9.Parameters.AddWithValue("@k_code", ds.Tables(0).Rows(I).Item("k_code").ToString)
            cmd9.Parameters.AddWithValue("@k_unit_name", ds.Tables(0).Rows(I).Item("k_unit_name").ToString)
            Dim da9 As New SqlDataAdapter(cmd9)
            Dim dast9 As New DataSet
            da9.Fill(dast9, "Tablev")
            Dim ii9 As Integer = 0
            Dim cou_ada As Double = 0
            Dim cou_cou As Double = 0
            For ii9 = 0 To dast9.Tables(0).Rows.Count - 1
              cou_cou = cou_cou + Val(dast9.Tables(0).Rows(ii9).Item("sf_cost").ToString) * Val(dast9.Tables(0).Rows(ii9).Item("sf_count").ToString)
              cou_ada = cou_ada + Val(dast9.Tables(0).Rows(ii9).Item("sf_count").ToString)
              average_price = Math.Round(cou_cou / cou_ada, 2)
              If cou_ada >= Val(itempro(4)) Then
                Exit For
              End If
            Next
            itempro(7) = average_price
          End If


          itempro(8) = (NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and sf_k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "'")))
          itempro(9) = ds.Tables(0).Rows(I).Item("k_kind1").ToString
          itempro(10) = ds.Tables(0).Rows(I).Item("k_kind2").ToString
          itempro(11) = ds.Tables(0).Rows(I).Item("les_count").ToString
          itempro(12) = ds.Tables(0).Rows(I).Item("kham01").ToString
          itempro(13) = ds.Tables(0).Rows(I).Item("k_unit_barcode").ToString

          ProgBar.Value = I + 1
          coo.Text = I + 1
          Dim EachAccounts As New ListViewItem(itempro)
          ListView1.Items.Add(EachAccounts)
        End If
      Else
        ' This branch sums all years and formats the quantity with "#.000". For example, 2.5
        ' becomes "2.500" and 0 becomes ".000", which `Val` still reads as 0 for the cost choice
        ' below.
        If Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and branch_id = '" & c_Branch_Id & "'")) <= Val(ds.Tables(0).Rows(I).Item("les_count").ToString) Then
          itempro(0) = ds.Tables(0).Rows(I).Item("oto").ToString
          itempro(1) = ds.Tables(0).Rows(I).Item("k_code").ToString
          itempro(2) = ds.Tables(0).Rows(I).Item("k_name").ToString
          itempro(3) = ds.Tables(0).Rows(I).Item("k_unit_name").ToString
          itempro(5) = ds.Tables(0).Rows(I).Item("k_unit_price1").ToString
          itempro(6) = ds.Tables(0).Rows(I).Item("k_uint_puy").ToString
          If CBool(ds.Tables(0).Rows(I).Item("k_nosale").ToString) Then ' ------------------------------ الخدمات ------------------------------
            itempro(4) = "خدمة"
          Else
            If ds.Tables(0).Rows(I).Item("kham01").ToString = "صنف منتج" Then
              itempro(4) = "صنف منتج"
            Else
              If ds.Tables(0).Rows(I).Item("kham01").ToString = "إنتاج فوري" Then
                itempro(4) = "إنتاج فوري"

              Else
                If u_fasl = True Then
                  itempro(4) = (Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and yr ='" & curnt_year & "' and branch_id = '" & c_Branch_Id & "'"))).ToString("#.000")
                Else


                  itempro(4) = (Val(Dsum("raseed", "f_in_2", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "' and branch_id = '" & c_Branch_Id & "'"))).ToString("#.000")

                End If
              End If
            End If
          End If


          Dim average_price As Double = 0 '---------------------------------------- average_price ----------------------------------
          If Val(itempro(4)) < 1 Then
            itempro(7) = NZ(DLookup("k_uint_puy", "f_in", "k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and k_unit_name ='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "'"))
          ElseIf Val(itempro(4)) >= 1 Then

            Dim sql9 As String = ""
            sql9 = "SELECT * from p_avrg "
            sql9 = sql9 & " WHERE sf_k_code =@k_code And sf_k_unit_name =@k_unit_name"
            sql9 = sql9 & " Order By fs_date DESC"

            Dim cmd9 As New SqlCommand(sql9, Conn)
            cmd9.Parameters.AddWithValue("@k_code", ds.Tables(0).Rows(I).Item("k_code").ToString)
            cmd9.Parameters.AddWithValue("@k_unit_name", ds.Tables(0).Rows(I).Item("k_unit_name").ToString)
            Dim da9 As New SqlDataAdapter(cmd9)
            Dim dast9 As New DataSet
            da9.Fill(dast9, "Tablev")
            Dim ii9 As Integer = 0
            Dim cou_ada As Double = 0
            Dim cou_cou As Double = 0
            For ii9 = 0 To dast9.Tables(0).Rows.Count - 1
              cou_cou = cou_cou + Val(dast9.Tables(0).Rows(ii9).Item("sf_cost").ToString) * Val(dast9.Tables(0).Rows(ii9).Item("sf_count").ToString)
              cou_ada = cou_ada + Val(dast9.Tables(0).Rows(ii9).Item("sf_count").ToString)
              average_price = Math.Round(cou_cou / cou_ada, 2)
              If cou_ada >= Val(itempro(4)) Then
                Exit For
              End If
            Next
            itempro(7) = average_price
          End If
          itempro(8) = (NZ(DLast("oto", "sf_cost", "sub_purch", "sf_k_code='" & sql_quote(ds.Tables(0).Rows(I).Item("k_code").ToString) & "' and sf_k_unit_name='" & sql_quote(ds.Tables(0).Rows(I).Item("k_unit_name").ToString) & "'")))
          itempro(9) = ds.Tables(0).Rows(I).Item("k_kind1").ToString
          itempro(10) = ds.Tables(0).Rows(I).Item("k_kind2").ToString
          itempro(11) = ds.Tables(0).Rows(I).Item("les_count").ToString
          itempro(12) = ds.Tables(0).Rows(I).Item("kham01").ToString
          itempro(13) = ds.Tables(0).Rows(I).Item("k_unit_barcode").ToString
          ProgBar.Value = I + 1
          coo.Text = I + 1
          Dim EachAccounts As New ListViewItem(itempro)
          ListView1.Items.Add(EachAccounts)

        End If
      End If
      ' Lets the window repaint and respond while one stock query per row runs.
      Application.DoEvents()
    Next
    Conn.Close()
    ' Clears the units and balance lists for the same reason as at the end of `fill_all_kinds`.
    units_list.Items.Clear()
    List2.Items.Clear()
  End Sub

  Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
    fill_all_kinds()
  End Sub

  ''' <summary>
  ''' Copies any `ListView` into `table`, one `DataTable` column per list column, named by that
  ''' column's `Tag`, with each row taken from the item's sub-item texts in order. `On Error Resume
  ''' Next` makes a failing step skip to the next statement rather than stop the copy.
  ''' </summary>
  Public Shared Sub FromListView(ByVal table As DataTable, ByVal lvw As ListView)
    On Error Resume Next
    table.Clear()
    Dim fieldCount As Integer = lvw.Columns.Count
    For i As Integer = 0 To lvw.Columns.Count - 1
      With lvw.Columns(i)
        ' The `Tag` values become the column names that report bindings refer to.
        table.Columns.Add(.Tag)

      End With
    Next
    ' Every item must have at least as many sub-items as there are columns for a row to be read
    ' completely.
    For Each item As ListViewItem In lvw.Items
      Dim fields(fieldCount - 1) As Object
      For c As Integer = 0 To fieldCount - 1
        fields(c) = item.SubItems(c).Text
      Next
      table.Rows.Add(fields)
    Next

  End Sub


  ''' <summary>
  ''' Handles a change in the `k_kind1` combo box. Five fixed texts each map to a value in
  ''' `ac_kind2`, and any other text leaves `ac_kind2` unchanged.
  ''' </summary>
  Private Sub s2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles k_kind1.SelectedIndexChanged
    Select Case k_kind1.Text
      Case "كل الحسابات"
        ac_kind2.Text = ""
      Case "العملاء فقط"
        ac_kind2.Text = "عميل"
      Case "الموردين فقط"
        ac_kind2.Text = "مورد"
      Case "مندوبين المبيعات فقط"
        ac_kind2.Text = "مندوب مبيعات"
      Case "الحسابات الأخرى فقط"
        ac_kind2.Text = "حساب آخر"
    End Select
  End Sub

  ''' <summary>
  ''' When a row is selected, stores its `oto` and `k_code` in the hidden boxes that the edit,
  ''' delete, barcode and view actions read. It then loads the item's units and, for stocked items,
  ''' their per-store balances.
  ''' </summary>
  Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

    On Error Resume Next
    If ListView1.SelectedItems.Count > 0 Then
      List2.Visible = True
      ' Column 0 holds `oto` and sub-item 1 holds `k_code`, matching the slots filled in
      ' `fill_all_kinds`.
      oto.Text = ListView1.SelectedItems(0).Text
      k_code.Text = ListView1.SelectedItems(0).SubItems(1).Text

      ' Must run after `k_code.Text` is set, because `units_list_fill` queries `kinds_units` by
      ' that box.
      units_list_fill()
      ' Selecting the first unit fires `units_list_SelectedIndexChanged`, which loads that unit's
      ' balances. With no units, this line fails and `On Error Resume Next` moves on.
      units_list.Items(0).Selected = True

      ' Balances are loaded only for items that are not labelled as a service or a produced item.
      ' Once a unit has been selected, the handler above has already loaded them.
      If Not ListView1.SelectedItems(0).SubItems(4).Text = "خدمة" And Not ListView1.SelectedItems(0).SubItems(18).Text = "صنف منتج" And Not ListView1.SelectedItems(0).SubItems(18).Text = "إنتاج فوري" Then
        If units_list.SelectedIndices.Count = 0 Then

          raseed_fill()
        End If
      Else
        ' Hides the balance list for services and produced items.
        List2.Visible = False
      End If
    End If


  End Sub

  ''' <summary>
  ''' Opens the `kinds` editor in edit mode for the item in `oto`, after the permission check and a
  ''' check that an item was picked.
  ''' </summary>
  Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
    If u_level = "مستخدم" And Not u_B03 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If


    ' An empty `oto` means no row was selected since the last list refresh.
    If String.IsNullOrEmpty(oto.Text) Then
      msgbox_f0("يرجى اختيار صنف للتعديل عليه ")

      Exit Sub
    End If

    ' `hala` carries the mode ("edit") to the editor, and `hala2` carries the caption text.
    kinds.hala.Text = "edit"
    kinds.hala2.Text = "تعديل "


    kinds.oto.Text = oto.Text

    kinds.Show()

    ' The three shared query strings are set before `t_Open_kinds` and `k_open` are called on the
    ' editor.
    SQLstr_kinds = "SELECT * FROM kinds WHERE oto='" & sql_quote(oto.Text) & "'"
    ' With `u_fasl` on, opening rows are limited to `curnt_year`, as in `new_kinds`.
    If u_fasl = True Then
      sql_kind_first = "SELECT * FROM kinds_frist_r WHERE k_code='" & sql_quote(k_code.Text) & "' and yr ='" & curnt_year & "'"
    Else
      sql_kind_first = "SELECT * FROM kinds_frist_r WHERE k_code='" & sql_quote(k_code.Text) & "'"
    End If
    sql_kind_units = "SELECT * FROM kinds_units WHERE k_code='" & sql_quote(k_code.Text) & "'"
    kinds.t_Open_kinds()
    kinds.k_open()
    ' The code of an existing item cannot be changed in the editor.
    kinds.k_code.Enabled = False
    ' `DLookup` returning `DBNull` means `all_counts` has no row other than an opening one for
    ' this code. Once any other movement exists, the opening quantity column is locked.
    If Not IsDBNull(DLookup("k_code", "all_counts", "k_code= '" & sql_quote(k_code.Text) & "' and x <>'افتتاحي'")) Then
      kinds.dg.Columns("first_count_dg").ReadOnly = True ' تم قفل العدد الافتتاحي

    Else
      kinds.dg.Columns("first_count_dg").ReadOnly = False
    End If

  End Sub
  ''' <summary>
  ''' Deletes every unit row and opening-quantity row of the item in `k_code`. It opens `Conn`
  ''' itself, so the caller must have closed it first.
  ''' </summary>
  Sub dell_units()

    Dim cmd1 As New SqlCommand
    Dim cmd2 As New SqlCommand
    cmd1.Connection = Conn
    cmd2.Connection = Conn

    cmd1.CommandType = CommandType.Text
    cmd2.CommandType = CommandType.Text

    cmd1.CommandText = "DELETE FROM kinds_units WHERE k_code=@k_code"
    cmd2.CommandText = "DELETE FROM kinds_frist_r WHERE k_code=@k_code"
    cmd1.Parameters.AddWithValue("@k_code", k_code.Text)
    cmd2.Parameters.AddWithValue("@k_code", k_code.Text)
    ' Both deletes run on one open connection with no transaction, so a failure in the second one
    ' leaves the first one done.
    Conn.Open()
    cmd1.ExecuteNonQuery()
    cmd2.ExecuteNonQuery()
    Conn.Close()
  End Sub

  ''' <summary>
  ''' Deletes the selected item after the permission check, a check that an item is selected, a
  ''' check that it has no movements, and a confirmation.
  ''' </summary>
  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
    If u_level = "مستخدم" And Not u_B04 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    If String.IsNullOrEmpty(oto.Text) Then
      msgbox_f0("يرجى اختيار حساب للحذف ")

      Exit Sub
    End If

    ' Refuses to delete when `all_counts` holds any row for this code other than an opening one.
    If Not IsDBNull(DLookup("k_code", "all_counts", "k_code= '" & sql_quote(k_code.Text) & "' and x <>'افتتاحي'")) Then
      msgbox_f0("لا يمكن حذف صنف تم عليه حركات ")

      Exit Sub
    End If

    ' The answer is read from `msgbox_3.DialogResult` once this dialog returns.
    msgbox_30("هل أنت متأكد من هذا الإجراء")

    If msgbox_3.DialogResult = DialogResult.Yes Then
      Try

        Dim cmd As New SqlCommand
        cmd.Connection = Conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM kinds WHERE oto=@oto"
        cmd.Parameters.AddWithValue("@oto", oto.Text)
        Conn.Open()

        ' `ExecuteNonQuery` returns the affected row count, and a nonzero count reads as `True`.
        ' When no row matched `oto`, no units are deleted and no message is shown.
        If cmd.ExecuteNonQuery Then
          ' `Conn` is closed here because `dell_units` opens it again, and opening an already open
          ' connection throws.
          Conn.Close()
          dell_units()
          msgbox_save2n("تم حذف الصنف الذي اخترته")
          ' Re-runs the search so the deleted item leaves the list.
          Button9.PerformClick()
        End If

      Catch ex As Exception
        ' Any exception shows a generic message and closes the shared connection.
        msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")

        Conn.Close()
      End Try
    End If


  End Sub

  Private Sub Button12_Click(sender As Object, e As EventArgs)
    units_list_fill()
  End Sub

  ''' <summary>
  ''' Loads every unit row of the item in `k_code` into `units_list`. Sub-item 3 holds the unit
  ''' name, which `raseed_fill` reads.
  ''' </summary>
  Sub units_list_fill()
    units_list.Items.Clear()
    List2.Items.Clear()
    Conn.Open()

    Dim sql As String
    sql = String.Empty
    ' `k_code` is matched exactly here, unlike the contains-match search filters.
    sql = "SELECT * from kinds_units where k_code=@k_code"

    Dim cmd As New SqlCommand(sql, Conn)
    cmd.Parameters.AddWithValue("@k_code", k_code.Text)
    Dim da As New SqlDataAdapter(cmd)
    Dim ds As New DataSet
    da.Fill(ds, "Table")
    Dim I As Integer
    For I = 0 To ds.Tables(0).Rows.Count - 1
      ' Only slots 0 to 8 are filled.
      Dim itempro(13) As String
      itempro(0) = ds.Tables(0).Rows(I).Item("oto").ToString
      itempro(1) = ds.Tables(0).Rows(I).Item("k_code").ToString
      itempro(2) = ds.Tables(0).Rows(I).Item("k_unit_nom").ToString
      itempro(3) = ds.Tables(0).Rows(I).Item("k_unit_name").ToString
      itempro(4) = ds.Tables(0).Rows(I).Item("k_unit_shad").ToString

      itempro(5) = ds.Tables(0).Rows(I).Item("k_unit_barcode").ToString
      itempro(6) = ds.Tables(0).Rows(I).Item("k_uint_puy").ToString
      itempro(7) = ds.Tables(0).Rows(I).Item("k_unit_price1").ToString
      itempro(8) = ds.Tables(0).Rows(I).Item("k_unit_pasic").ToString
      Dim EachAccounts As New ListViewItem(itempro)
      units_list.Items.Add(EachAccounts)

    Next
    Conn.Close()

  End Sub

  ''' <summary>
  ''' Opens the barcode form for all barcode rows of the item in `k_code`, with the copy count set
  ''' to 1 and a running number in the first column of each row.
  ''' </summary>
  Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
    If u_level = "مستخدم" And Not u_B09 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    ' Closes an already open barcode form so that `k_open` loads this item's rows fresh.
    If Application.OpenForms().OfType(Of p_parcode).Any Then
      p_parcode.Close()
    End If

    ' `str_bar` is set before `p_parcode.k_open` is called.
    str_bar = "SELECT * FROM barcode_in WHERE k_code='" & sql_quote(k_code.Text) & "'"
    p_parcode.k_open()
    p_parcode.Show()

    ' Rows are numbered from 1 in cell 0. For example, three barcode rows get 1, 2 and 3, each
    ' with a count of 1.
    For i As Integer = 0 To p_parcode.dg.RowCount - 1
      p_parcode.dg.Rows(i).Cells("countt").Value = 1
      p_parcode.dg.Rows(i).Cells(0).Value = i + 1
    Next
    p_parcode.dg.ClearSelection()

  End Sub

  ''' <summary>
  ''' Loads balances only when a unit is actually selected. Deselecting also fires this event, with
  ''' a count of 0.
  ''' </summary>
  Private Sub units_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles units_list.SelectedIndexChanged
    If units_list.SelectedItems.Count > 0 Then
      raseed_fill()
    End If
  End Sub

  ''' <summary>
  ''' Fills `List2` with one line per store for the selected item and unit in the current branch:
  ''' the store name, the summed `first_count` and the summed `hagz`. It needs a selected item in
  ''' `units_list`, because `SelectedItems(0)` fails without one.
  ''' </summary>
  Sub raseed_fill()
    List2.Items.Clear()
    Conn.Open()
    Dim sql As String
    sql = String.Empty
    ' With `u_fasl` on, movements are limited to the `@yr` year. The `Else` query ignores `@yr`,
    ' although the parameter is still added.
    If u_fasl = True Then
      sql = "SELECT k_code, k_unit_name, stor_name, SUM(first_count) AS count, SUM(hagz) AS hagz FROM all_counts WHERE k_code=@k_code and k_unit_name=@k_unit_name and yr=@yr and branch_id = @branch_id GROUP BY k_code, k_unit_name, stor_name"
    Else

      sql = "SELECT k_code, k_unit_name, stor_name, SUM(first_count) AS count, SUM(hagz) AS hagz FROM all_counts WHERE k_code=@k_code and k_unit_name=@k_unit_name and branch_id = @branch_id GROUP BY k_code, k_unit_name, stor_name"
    End If

    Dim cmd As New SqlCommand(sql, Conn)
    cmd.Parameters.AddWithValue("@k_code", k_code.Text)
    ' The unit name comes from sub-item 3 of the selected unit, as filled by `units_list_fill`.
    cmd.Parameters.AddWithValue("@k_unit_name", units_list.SelectedItems(0).SubItems(3).Text)
    cmd.Parameters.AddWithValue("@yr", CStr(curnt_year))
    ' Year and branch are passed as strings, so the comparison follows the database column types.
    cmd.Parameters.AddWithValue("@branch_id", CStr(c_Branch_Id))
    Dim da As New SqlDataAdapter(cmd)
    Dim ds As New DataSet
    da.Fill(ds, "Table")
    Dim I As Integer
    For I = 0 To ds.Tables(0).Rows.Count - 1
      Dim itempro(13) As String
      ' Positions 2, 3 and 4 are `stor_name`, `count` and `hagz` in the `SELECT` list. For
      ' example, a store with movements of 10 and -4 and a `hagz` of 1 shows 6 and 1.
      itempro(0) = ds.Tables(0).Rows(I)(2).ToString
      itempro(1) = ds.Tables(0).Rows(I)(3).ToString
      itempro(2) = ds.Tables(0).Rows(I)(4).ToString

      Dim EachAccounts As New ListViewItem(itempro)
      List2.Items.Add(EachAccounts)
    Next
    Conn.Close()


  End Sub

  ''' <summary>
  ''' Opens the `kinds` editor in view mode for the selected item and disables its `Button2`.
  ''' </summary>
  Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
    If String.IsNullOrEmpty(oto.Text) Then
      msgbox_f0("يرجى اختيار صنف للعرض ")

      Exit Sub
    End If

    ' "veiw" is the exact mode text passed in `hala`. The editor compares against it, so the
    ' spelling must stay as it is.
    kinds.hala.Text = "veiw"
    kinds.hala2.Text = "عرض "

    kinds.oto.Text = oto.Text


    kinds.Show()
    SQLstr_kinds = "SELECT * FROM kinds WHERE oto='" & sql_quote(oto.Text) & "'"
    ' Unlike edit and new mode, opening rows here are not limited to `curnt_year`, even when
    ' `u_fasl` is on.
    sql_kind_first = "SELECT * FROM kinds_frist_r WHERE k_code='" & sql_quote(k_code.Text) & "'"
    sql_kind_units = "SELECT * FROM kinds_units WHERE k_code='" & sql_quote(k_code.Text) & "'"
    kinds.t_Open_kinds()
    kinds.k_open()
    ' Runs after the open routines, so their settings cannot re-enable the button.
    kinds.Button2.Enabled = False
  End Sub

  ''' <summary>
  ''' Opens a new `movment` window inside the main window for the current year, with all movement
  ''' kinds, the default store and the "k" marker in `kind00`. It also passes the selected item's
  ''' code, name and unit, when a row is selected.
  ''' </summary>
  Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
    If u_level = "مستخدم" And Not u_B05 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    Dim f5 As New movment
    f5.MdiParent = g_mainform
    f5.Show()

    ' In Gregorian mode the range runs from 1 January to 31 December of `GeneralGrDate`'s year,
    ' with Hijri copies made by `DateConvert`. In Hijri mode it runs from 1/1 of the Hijri year to
    ' 1/1 of the next Hijri year, converted the other way.
    If u_date_kind = "ميلادي" Then
      f5.reng.Text = "العام الحالي"
      f5.reng2.Text = "من تاريخ"
      f5.date_from.Text = "01/01/" & Year(GeneralGrDate)
      ' `DaysInMonth(year, 12)` is always 31, so for 2024 this gives "31/12/2024".
      f5.date_to.Text = Date.DaysInMonth(GeneralGrDate.Year, 12) & "/12/" & Year(GeneralGrDate)
      f5.date_from_h.Text = DateConvert(f5.date_from.Text)
      f5.date_to_h.Text = DateConvert(f5.date_to.Text)
    Else
      f5.reng.Text = "من تاريخ"
      f5.reng2.Text = "العام الحالي"

      ' The Hijri range ends on the first day of the following year, not on the last day of the
      ' current one.
      f5.date_from_h.Text = "01/01/" & Year(GeneralHjDate)
      f5.date_to_h.Text = "01/01/" & (Year(GeneralHjDate) + 1)
      f5.date_from.Text = DateConvert(f5.date_from_h.Text)

      f5.date_to.Text = DateConvert(f5.date_to_h.Text)
    End If


    f5.haraka0.Text = "جميع الحركات"
    f5.haraka00.Text = ""
    ' `kind00` is set after `Show`. Its value here, "k", is what sets this window apart from the
    ' ones that `Button11` and `Button14` open.
    f5.kind00.Text = "k"

    f5.stor_name0.Text = My.Settings.default_stor
    f5.stor_id0.Text = My.Settings.stor_id

    ' With no row selected, the item boxes of the `movment` window stay blank.
    If ListView1.SelectedItems.Count > 0 Then
      f5.k_code0.Text = ListView1.SelectedItems(0).SubItems(1).Text
      f5.k_name0.Text = ListView1.SelectedItems(0).SubItems(2).Text
      f5.k_unit_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text

    End If
    f5.Focus()
  End Sub

  Private Sub Button12_Click_1(sender As Object, e As EventArgs)
    MsgBox(DLast("oto", "puy_price", "all_puy_price", "k_code='10023'"))
  End Sub

  ''' <summary>
  ''' Opens the store balance window inside the main window, preset to the default store.
  ''' </summary>
  Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
    If u_level = "مستخدم" And Not u_B06 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    Dim f8 As New stor_balanc
    f8.MdiParent = g_mainform
    f8.Show()

    f8.stor_name0.Text = My.Settings.default_stor
    f8.stor_id0.Text = My.Settings.stor_id
    f8.Focus()
  End Sub


  Private Sub Button5_Click(sender As Object, e As EventArgs)
    If u_level = "مستخدم" And Not u_B08 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    Dim f15 As New edit_salePrice
    f15.MdiParent = g_mainform
    f15.Show()
  End Sub

  ''' <summary>
  ''' Opens the same `movment` setup as `Button7`, with "s" in `kind00` and without passing a
  ''' selected item.
  ''' </summary>
  Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
    If u_level = "مستخدم" And Not u_B07 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    Dim f6 As New movment
    f6.MdiParent = g_mainform
    f6.Show()

    If u_date_kind = "ميلادي" Then
      f6.reng.Text = "العام الحالي"
      f6.reng2.Text = "من تاريخ"
      f6.date_from.Text = "01/01/" & Year(GeneralGrDate)
      f6.date_to.Text = Date.DaysInMonth(GeneralGrDate.Year, 12) & "/12/" & Year(GeneralGrDate)
      f6.date_from_h.Text = DateConvert(f6.date_from.Text)
      f6.date_to_h.Text = DateConvert(f6.date_to.Text)
    Else
      f6.reng.Text = "من تاريخ"
      f6.reng2.Text = "العام الحالي"

      f6.date_from_h.Text = "01/01/" & Year(GeneralHjDate)
      f6.date_to_h.Text = "01/01/" & (Year(GeneralHjDate) + 1)
      f6.date_from.Text = DateConvert(f6.date_from_h.Text)

      f6.date_to.Text = DateConvert(f6.date_to_h.Text)
    End If

    f6.haraka0.Text = "جميع الحركات"
    f6.haraka00.Text = ""
    ' Marker "s" separates this window from the "k" and empty variants.
    f6.kind00.Text = "s"
    f6.stor_name0.Text = My.Settings.default_stor
    f6.stor_id0.Text = My.Settings.stor_id
    f6.Focus()
  End Sub

  ''' <summary>
  ''' Same setup as `Button11`, guarded by the `u_B05` flag, with an empty `kind00`.
  ''' </summary>
  Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
    If u_level = "مستخدم" And Not u_B05 Then
      msgbox_f0("عفوا يا سيد : " & My.Settings.user_in & "  ليس لديك صلاحية")
      Exit Sub
    End If

    Dim f6 As New movment
    f6.MdiParent = g_mainform
    f6.Show()

    If u_date_kind = "ميلادي" Then
      f6.reng.Text = "العام الحالي"
      f6.reng2.Text = "من تاريخ"
      f6.date_from.Text = "01/01/" & Year(GeneralGrDate)
      f6.date_to.Text = Date.DaysInMonth(GeneralGrDate.Year, 12) & "/12/" & Year(GeneralGrDate)
      f6.date_from_h.Text = DateConvert(f6.date_from.Text)
      f6.date_to_h.Text = DateConvert(f6.date_to.Text)
    Else
      f6.reng.Text = "من تاريخ"
      f6.reng2.Text = "العام الحالي"

      f6.date_from_h.Text = "01/01/" & Year(GeneralHjDate)
      f6.date_to_h.Text = "01/01/" & (Year(GeneralHjDate) + 1)
      f6.date_from.Text = DateConvert(f6.date_from_h.Text)

      f6.date_to.Text = DateConvert(f6.date_to_h.Text)
    End If
    f6.haraka0.Text = "جميع الحركات"
    f6.haraka00.Text = ""
    ' An empty `kind00` is the third variant passed to `movment`.
    f6.kind00.Text = ""
    f6.stor_name0.Text = My.Settings.default_stor
    f6.stor_id0.Text = My.Settings.stor_id
    f6.Focus()
  End Sub

  ''' <summary>
  ''' Runs the at-or-below-`les_count` listing, `fill_all_kinds2`.
  ''' </summary>
  Private Sub Button12_Click_2(sender As Object, e As EventArgs) Handles Button12.Click
    fill_all_kinds2()
  End Sub

  ''' <summary>
  ''' Copies the current `ListView1` contents into a new `DataTable`, puts it in `dsa`, and opens
  ''' the report preview. It refuses when the list is empty.
  ''' </summary>
  Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
    If ListView1.Items.Count > 0 Then
      On Error Resume Next
      Dim table As New DataTable
      table.Clear()
      Dim fieldCount As Integer = Me.ListView1.Columns.Count
      For i As Integer = 0 To Me.ListView1.Columns.Count - 1
        With Me.ListView1.Columns(i)
          ' Columns are named by each column header's `Tag`. These names must match the members
          ' bound in `print_rep`, such as `k_code`, `raseed`, `k_uint_puy0` and `kind1`.
          table.Columns.Add(.Tag)
        End With
      Next

      For Each Item As ListViewItem In Me.ListView1.Items
        Dim fields(fieldCount - 1) As Object
        For c As Integer = 0 To fieldCount - 1
          fields(c) = Item.SubItems(c).Text
        Next
        table.Rows.Add(fields)
      Next

      ' `dsa` keeps only this one table. The unnamed table is added to the data set, which gives
      ' it the default name "Table1", and `print_rep` binds to that name.
      dsa.Tables.Clear()
      dsa.Tables.Add(table)
      print_rep()

    Else
      msgbox_f0("يجب عرض الأصناف أولا قبل عرض التقرير")

      Exit Sub
    End If

  End Sub

  ''' <summary>
  ''' Builds the `k01` report from `dsa`, sets the logo, company and user header texts, binds each
  ''' field to a column of "table1", and opens a preview on the configured printer.
  ''' </summary>
  Sub print_rep()

    Dim r As New k01
    ' The logo is loaded only when its file exists. Otherwise the picture box keeps its default.
    If File.Exists(logopath) Then
      r.Pic.Image = ImageCopy(logopath)
    End If
    r.copmpany.Text = copmpany_a_t
    r.et1.Text = eta_t
    r.user.Text = My.Settings.user_in
    ' Clears any earlier data source before the new one is set.
    r.DataAdapter = Nothing
    r.DataMember = Nothing
    r.DataSource = Nothing

    ' `DataMember` names the table inside `dsa` that the report detail rows iterate over.
    r.DataMember = "table1"
    r.DataSource = dsa

    Dim binding3 As XRBinding = New XRBinding("Text", dsa, "table1.k_code")
    r.k_code.DataBindings.Add(binding3)

    Dim binding4 As XRBinding = New XRBinding("Text", dsa, "table1.k_name")
    r.k_name.DataBindings.Add(binding4)

    Dim binding5 As XRBinding = New XRBinding("Text", dsa, "table1.k_unit_name")
    r.k_unit_name.DataBindings.Add(binding5)

    ' The purchase price field is bound to `k_uint_puy0`, so a `ListView1` column must carry that
    ' `Tag`.
    Dim binding12 As XRBinding = New XRBinding("Text", dsa, "table1.k_uint_puy0")
    r.k_uint_puy.DataBindings.Add(binding12)

    Dim binding6 As XRBinding = New XRBinding("Text", dsa, "table1.k_unit_price1")
    r.k_unit_price1.DataBindings.Add(binding6)


    Dim binding7 As XRBinding = New XRBinding("Text", dsa, "table1.raseed")
    r.raseed.DataBindings.Add(binding7)

    Dim binding15 As XRBinding = New XRBinding("Text", dsa, "table1.les_count")
    r.les_count.DataBindings.Add(binding15)

    Dim binding19 As XRBinding = New XRBinding("Text", dsa, "table1.kind1")
    r.kind1.DataBindings.Add(binding19)

    Dim binding20 As XRBinding = New XRBinding("Text", dsa, "table1.k_unit_barcode")
    r.k_unit_barcode.DataBindings.Add(binding20)

    ' Printing goes to the printer named in `u_else_printer`.
    r.PrinterName = u_else_printer
    ' The handler runs when printing starts and sets the copy count just then.
    AddHandler r.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint ' عدد النسخ 
    r.ShowPreview()

  End Sub

  ''' <summary>
  ''' Sets the number of copies to the global `c_print` for every print started from the preview.
  ''' </summary>
  Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
    e.PrintDocument.PrinterSettings.Copies = c_print ' عدد النسخ 
  End Sub

  ''' <summary>
  ''' This button and the five below each clear one search filter, so the next search ignores it.
  ''' </summary>
  Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
    kham01.Text = ""

  End Sub

  Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
    k_kind1.Text = ""

  End Sub

  Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
    k_kind2.Text = ""
  End Sub

  Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
    k_kind3.Text = ""
  End Sub

  Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
    place1.Text = ""
  End Sub

  Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
    place2.Text = ""
  End Sub
  Private Sub Button20_Click(sender As Object, e As EventArgs)
    filltree1()
  End Sub
  ''' <summary>
  ''' Rebuilds `TreeView1` as five levels: `k_kind1`, then `k_kind2`, `k_kind3` and `k_kind4` under
  ''' it, and the items as "code : name" leaves. It runs one query per node, so the number of
  ''' queries grows with the size of the tree.
  ''' </summary>
  Sub filltree1() ' اضهار الاحصاء في شجرة
    On Error Resume Next
    TreeView1.Nodes.Clear()

    Conn.Open()
    ' Distinct values include `NULL` and empty ones, which become blank top-level nodes.
    Dim da_k_kind1 As New SqlDataAdapter("select distinct k_kind1 from kinds", Conn)
    Dim dst_k_kind1 As New DataSet
    da_k_kind1.Fill(dst_k_kind1, "tbl_k_kind1")
    For i As Integer = 0 To dst_k_kind1.Tables("tbl_k_kind1").Rows.Count - 1

      Dim m1 As String = dst_k_kind1.Tables("tbl_k_kind1").Rows(i)("k_kind1").ToString
      ' Nodes are appended in query order, so the loop index `i` also addresses the node just
      ' added, and the inner levels rely on the same fact for `j`, `z` and `d`.
      TreeView1.Nodes.Add(m1)
      TreeView1.Nodes(i).ImageIndex() = 0


      '------------------------------------------------------------------------------------------
      Dim da_k_kind2 As New SqlDataAdapter("SELECT distinct k_kind2 FROM kinds WHERE k_kind1=@k_kind1 ", Conn)
      ' Each child query is filtered by the values of its parent nodes. A `NULL` parent value
      ' matches no child rows under `=`.
      da_k_kind2.SelectCommand.Parameters.AddWithValue("@k_kind1", m1)
      da_k_kind2.Fill(dst_k_kind1, "tbl_k_kind2")
      ' The first `Fill` merges into the table left from the previous parent. Clearing and filling
      ' again leaves only this parent's children.
      dst_k_kind1.Tables("tbl_k_kind2").Clear()
      da_k_kind2.Fill(dst_k_kind1, "tbl_k_kind2")

      For j As Integer = 0 To dst_k_kind1.Tables("tbl_k_kind2").Rows.Count - 1

        Dim m2 As String = dst_k_kind1.Tables("tbl_k_kind2").Rows(j)("k_kind2").ToString
        ' The child is added under node `i`, so its position `j` under that node is valid for the
        ' next level.
        TreeView1.Nodes(i).Nodes.Add(m2)
        TreeView1.Nodes(j).ImageIndex() = 10
        '''''''''''''''''''''''''''''''_3
        Dim da_k_kind3 As New SqlDataAdapter("SELECT distinct k_kind3 FROM kinds WHERE k_kind1 =@k_kind1 and k_kind2 =@k_kind2 ", Conn)
        ' The third level is filtered by both of its ancestors, `m1` and `m2`.
        da_k_kind3.SelectCommand.Parameters.AddWithValue("@k_kind1", m1)
        da_k_kind3.SelectCommand.Parameters.AddWithValue("@k_kind2", m2)
        da_k_kind3.Fill(dst_k_kind1, "tbl_k_kind3")
        dst_k_kind1.Tables("tbl_k_kind3").Clear()
        da_k_kind3.Fill(dst_k_kind1, "tbl_k_kind3")
        For z As Integer = 0 To dst_k_kind1.Tables("tbl_k_kind3").Rows.Count - 1
          Dim z0 As Integer = dst_k_kind1.Tables("tbl_k_kind3").Rows.Count - 1
          Dim m3 As String = dst_k_kind1.Tables("tbl_k_kind3").Rows(z)("k_kind3").ToString
          ' The third-level node is added under node `i` and its child `j`.
          TreeView1.Nodes(i).Nodes(j).Nodes.Add(m3)
          TreeView1.Nodes(z).ImageIndex() = 11


          '''''''''''''''''''''''''''''_4
          Dim da_k_kind4 As New SqlDataAdapter("SELECT distinct k_kind4 FROM kinds WHERE k_kind1 =@k_kind1 and k_kind2 =@k_kind2 and k_kind3 =@k_kind3 ", Conn)
          da_k_kind4.SelectCommand.Parameters.AddWithValue("@k_kind1", m1)
          da_k_kind4.SelectCommand.Parameters.AddWithValue("@k_kind2", m2)
          da_k_kind4.SelectCommand.Parameters.AddWithValue("@k_kind3", m3)
          da_k_kind4.Fill(dst_k_kind1, "tbl_k_kind4")
          dst_k_kind1.Tables("tbl_k_kind4").Clear()
          da_k_kind4.Fill(dst_k_kind1, "tbl_k_kind4")
          For d As Integer = 0 To dst_k_kind1.Tables("tbl_k_kind4").Rows.Count - 1
            Dim d0 As Integer = dst_k_kind1.Tables("tbl_k_kind4").Rows.Count - 1
            Dim m4 As String = dst_k_kind1.Tables("tbl_k_kind4").Rows(d)("k_kind4").ToString
            TreeView1.Nodes(i).Nodes(j).Nodes(z).Nodes.Add(m4)


            '''''''''''''''''''''''''''''_5
            Dim da_k_kind5 As New SqlDataAdapter("SELECT  k_code + ' : ' + k_name as namee FROM kinds WHERE k_kind1 =@k_kind1 and k_kind2 =@k_kind2 and k_kind3 =@k_kind3  and k_kind4 =@k_kind4 ", Conn)
            ' The leaf query has no `DISTINCT`, so each matching item row becomes one leaf.
            da_k_kind5.SelectCommand.Parameters.AddWithValue("@k_kind1", m1)
            da_k_kind5.SelectCommand.Parameters.AddWithValue("@k_kind2", m2)
            da_k_kind5.SelectCommand.Parameters.AddWithValue("@k_kind3", m3)
            da_k_kind5.SelectCommand.Parameters.AddWithValue("@k_kind4", m4)
            da_k_kind5.Fill(dst_k_kind1, "tbl_k_kind5")
            dst_k_kind1.Tables("tbl_k_kind5").Clear()
            da_k_kind5.Fill(dst_k_kind1, "tbl_k_kind5")
            For s As Integer = 0 To dst_k_kind1.Tables("tbl_k_kind5").Rows.Count - 1
              Dim d1 As Integer = dst_k_kind1.Tables("tbl_k_kind5").Rows.Count - 1
              Dim m5 As String = dst_k_kind1.Tables("tbl_k_kind5").Rows(s)("namee").ToString
              ' The leaf text is `k_code + ' : ' + k_name` as built in SQL. A `NULL` in either
              ' part makes the whole text `NULL`, which shows as empty.
              TreeView1.Nodes(i).Nodes(j).Nodes(z).Nodes(d).Nodes.Add(m5)
            Next
          Next

        Next

      Next

    Next

    ' The connection is closed once, after the whole tree is built. With `On Error Resume Next`, a
    ' failing step moves on to the next statement.
    Conn.Close()

  End Sub

  ''' <summary>
  ''' Collapses every node of the category tree.
  ''' </summary>
  Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
    TreeView1.CollapseAll()
  End Sub

  Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
    On Error Resume Next
    TreeView1.ExpandAll()

  End Sub

  ''' <summary>
  ''' Rebuilds the category tree from current data.
  ''' </summary>
  Private Sub Button20_Click_1(sender As Object, e As EventArgs) Handles Button20.Click
    filltree1()
  End Sub

End Class
