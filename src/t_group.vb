' Edits one product group and the ordered list of item units assigned to it. t_Open_kinds fills
' DataSet1 from the group query, binds the edit boxes to its current row, and shows the group
' image from the image folder. k_open fills units_list with the units whose touch_gr equals the
' group number. The buttons reorder, renumber, add, mark and barcode those rows, and Button2 saves
' the group row, copies the chosen image, then writes every list row back through sv_units. All
' database work shares Conn; most methods open it just before a command and close it afterwards,
' while LookupValue leaves it as it found it.
Imports System.Data.SqlClient

Public Class t_group
    ''' <summary>
    ''' Holds the t_group table loaded by t_Open_kinds; the bound edit boxes show whichever of its
    ''' rows is current, which after a fill is the first.
    ''' </summary>
    Dim DataSet1 As New DataSet
    Dim DataAdapter2 As New SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_t_group, Conn)
    Dim DSet2 As New DataSet
    Public DSet3 As New DataSet
    Dim da3 As New SqlDataAdapter(GlobalVariables.SQLstr_t_group_units, Conn)
    ''' <summary>
    ''' Closes and disposes this form, then closes the new_kind form as well.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        Me.Dispose()
        new_kind.Close()
    End Sub
    ''' <summary>
    ''' Binding uses the "table.column" member form, so every control follows the same current row
    ''' of DataSet1's t_group table.
    ''' </summary>
    Public Sub t_Open_kinds()
        Try

            Dim DataAdapter1 As New SqlClient.SqlDataAdapter(GlobalVariables.SQLstr_t_group, Conn)
            ' Emptied before Fill so that reloading replaces the rows instead of appending to
            ' them.
            DataSet1.Clear()
            DataAdapter1.Fill(DataSet1, "t_group")
            oto.DataBindings.Add("Text", DataSet1, "t_group.oto")
            g_nom.DataBindings.Add("text", DataSet1, "t_group.g_nom")
            g_name.DataBindings.Add("text", DataSet1, "t_group.g_name")
            g_desc.DataBindings.Add("text", DataSet1, "t_group.g_desc")
            g_on_of.DataBindings.Add("Checked", DataSet1, "t_group.g_on_of")
            Txte_image.DataBindings.Add("Text", DataSet1, "t_group.g_Txte_image")
        Catch
            Conn.Close()
        End Try
        Try
            ' The image name comes from the bound box and is joined to the img_path setting. A
            ' missing or unreadable file is swallowed, leaving Pic1 unchanged.
            If Not String.IsNullOrEmpty(Txte_image.Text) Then
                Pic1.Image = Image.FromFile(DLookup2("img_path", "prop") & "\" & Txte_image.Text)
            End If
        Catch
            Conn.Close()
        End Try
    End Sub
    
    ''' <summary>
    ''' Writes each list row back with one UPDATE, matched on k_code and unit name (columns 1 and
    ''' 3). It stores column 6 as the group, column 5 as the position and column 4 as the barcode.
    ''' Rows marked by Button11 have empty columns 5 and 6, so those empty values are written. A row
    ''' with no match changes nothing and raises no error.
    ''' </summary>
    Public Sub sv_units()
        Try
            Dim i As Integer
            For i = 0 To units_list.Items.Count - 1
                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Conn
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "UPDATE kinds_units SET touch_gr=@touch_gr,touch=@touch ,k_unit_barcode=@k_unit_barcode WHERE k_code=@k_code and k_unit_name=@k_unit_name"
                cmd.Parameters.AddWithValue("@touch_gr", units_list.Items(i).SubItems(6).Text)
                cmd.Parameters.AddWithValue("@touch", units_list.Items(i).SubItems(5).Text)
                cmd.Parameters.AddWithValue("@k_unit_barcode", units_list.Items(i).SubItems(4).Text)
                cmd.Parameters.AddWithValue("@k_code", units_list.Items(i).SubItems(1).Text)
                cmd.Parameters.AddWithValue("@k_unit_name", units_list.Items(i).SubItems(3).Text)
                Conn.Open()
                Dim i2 As Integer = cmd.ExecuteNonQuery
                ' The connection is closed after every row, whether or not the row was found.
                Conn.Close()
            Next
        Catch ex As Exception
            Conn.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Saves the group row matched on oto. Only after that succeeds are the image copy and the unit
    ''' updates run, so a failure in those leaves the group change already stored.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Dim cmd17 As New SqlClient.SqlCommand
            cmd17.Connection = Conn
            cmd17.CommandType = CommandType.Text
            cmd17.CommandText = "UPDATE t_group SET g_name=@g_name,g_desc=@g_desc,g_Txte_image=@g_Txte_image,g_on_of=@g_on_of WHERE oto=@oto"
            cmd17.Parameters.AddWithValue("@g_name", g_name.Text)
            cmd17.Parameters.AddWithValue("@g_desc", g_desc.Text)
            cmd17.Parameters.AddWithValue("@g_Txte_image", Txte_image.Text)
            ' CStr turns the check state into the text "True" or "False" before it is sent.
            cmd17.Parameters.AddWithValue("@g_on_of", CStr(g_on_of.Checked))
            cmd17.Parameters.AddWithValue("@oto", oto.Text)
            Conn.Open()
            Dim i As Integer = cmd17.ExecuteNonQuery
            ' The affected-row count is read as a Boolean, so any nonzero count counts as success
            ' and zero takes the failure branch.
            If i Then
                ' Conn must be closed before sv_units runs, because sv_units opens it again for
                ' each row and opening a SqlConnection that is already open throws.
                Conn.Close()
                copy_img()
                sv_units()
                msgbox_save2n("تم التعديل على المجموعة بنجاح  ")
                clos()
            Else
                Conn.Close()
                msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        ' Runs on every path, including after a failure message.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Sub clos()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies the picked file into the img_path folder as "group_" + g_nom + ".jpg", the same name
    ''' Button5 put in Txte_image. The .jpg name is used whatever the source format is. An empty
    ''' fullpath means no new image was picked, so nothing is copied.
    ''' </summary>
    Sub copy_img()
        Try
            If Not String.IsNullOrEmpty(fullpath.Text) Then

                Dim dest As String = DLookup2("img_path", "prop") & "\group_" & g_nom.Text & ".jpg"
                ' AllDialogs shows the shell progress and overwrite dialogs. DoNothing makes a
                ' user cancel return quietly instead of throwing.
                My.Computer.FileSystem.CopyFile(
            fullpath.Text,
            dest,
            Microsoft.VisualBasic.FileIO.UIOption.AllDialogs,
            Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)

            End If

        Catch
            Throw
        End Try
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Both the group number and the name are needed because the group number is passed to
        ' n_units as its k_code.
        If String.IsNullOrEmpty(g_nom.Text) Or String.IsNullOrEmpty(g_name.Text) Then
            msgbox_f0("يجب كتابة كود الصنف واسم الصنف قبل إضافة الوحدات")
            Exit Sub
        Else
            n_units.k_code.Text = g_nom.Text
            n_units.hala.Text = "new"
            n_units.hala2.Text = "جديد"
            n_units.Show()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        clos()
        DialogResult = Windows.Forms.DialogResult.OK
        all_kinds.new_kinds()
    End Sub
    ''' <summary>
    ''' Conn is closed and reopened, so this works whether or not a caller left it open.
    ''' </summary>
    Public Sub k_open()
        units_list.Items.Clear()
        Conn.Close()
        Conn.Open()
        Dim sql As String = String.Empty
        ' Ordering by touch makes the list order match the stored positions that Button10 and
        ' sv_units maintain.
        sql = "SELECT * from kinds_units where touch_gr=@touch_gr ORDER BY touch"
        Dim mycommand As New SqlCommand(sql, Conn)
        mycommand.Parameters.AddWithValue("@touch_gr", g_nom.Text)
        Dim myda As New SqlDataAdapter(mycommand)
        Dim myds As New DataSet
        myda.Fill(myds, "Table")
        Dim j As Integer = 0
        For j = 0 To myds.Tables(0).Rows.Count - 1 Step 1
            ' Index 0 is left empty, so the item's own text is blank. Columns 1–7 are code, name,
            ' unit, barcode, position, group and status.
            Dim arr(7) As String

            ' Fill with text from the current record of database
            arr(1) = myds.Tables(0).Rows(j).Item("k_code").ToString
            ' Conn is already open here, so LookupValue reuses it and leaves it open for the rest
            ' of the loop.
            arr(2) = LookupValue("k_name", "kinds", "k_code=@p0", myds.Tables(0).Rows(j).Item("k_code").ToString)
            arr(3) = myds.Tables(0).Rows(j).Item("k_unit_name").ToString
            arr(4) = myds.Tables(0).Rows(j).Item("k_unit_barcode").ToString
            arr(5) = myds.Tables(0).Rows(j).Item("touch").ToString
            arr(6) = myds.Tables(0).Rows(j).Item("touch_gr").ToString
            ' An empty status column marks the row as live; Button11 writes its deleted marker
            ' here.
            arr(7) = ""
            Dim itm As ListViewItem
            itm = New ListViewItem(arr)
            units_list.Items.Add(itm)
        Next
        Conn.Close()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GlobalVariables.str_bar = "SELECT * FROM barcode_in WHERE k_code='" & g_nom.Text & "'"
        p_parcode.k_open()
        p_parcode.Show()
        ' Each barcode row starts with a print count of 1 and a one-based row number in the first
        ' cell.
        For i As Integer = 0 To p_parcode.dg.RowCount - 1
            p_parcode.dg.Rows(i).Cells("countt").Value = 1
            p_parcode.dg.Rows(i).Cells(0).Value = i + 1
        Next
        p_parcode.dg.ClearSelection()

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Try
            OpenFileDialog1.InitialDirectory = DLookup2("img_path", "prop")
            OpenFileDialog1.Filter = " JPEG | *.jpeg | JPG | *.jpg | Bitmap | *.bmp | GIF | *.gif | All Files|*.*"
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Dim selectedPath As String
                selectedPath = OpenFileDialog1.FileName
                ' fullpath is set before the image is loaded, so if the load throws, it still
                ' holds the new path while Txte_image keeps the old name.
                fullpath.Text = selectedPath
                ' The old image is disposed only after the new one is shown, which releases the
                ' file and GDI handle it held. Image.FromFile keeps its file locked until
                ' disposal.
                Dim oldImage As Image = Pic1.Image
                Pic1.Image = Image.FromFile(selectedPath)
                If oldImage IsNot Nothing Then oldImage.Dispose()
                ' Stores the file name copy_img will create, so saving the group records the image
                ' under that name.
                Txte_image.Text = "group_" & g_nom.Text & ".jpg"
            End If
        Catch
        End Try
    End Sub
    Private Sub kinds_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        new_kind.Close()

    End Sub
   
    Private Sub t_group_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If units_list.SelectedItems.Count > 0 Then
            ' The first row cannot move up. Removing an item does not shift the rows above it, so
            ' inserting at selInd - 1 swaps it with its upper neighbour; for example, row 3
            ' becomes row 2.
            If units_list.SelectedItems(0).Index <> 0 Then

                Dim selInd As Integer = units_list.SelectedItems(0).Index
                Dim selItem As ListViewItem
                selItem = units_list.SelectedItems(0)
                units_list.Items.Remove(selItem)
                units_list.Items.Insert(selInd - 1, selItem)
                units_list.Items(selInd - 1).Selected = True
                units_list.Items(selInd - 1).Focused = True
                units_list.Items(selInd - 1).EnsureVisible()

            End If
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If units_list.SelectedItems.Count > 0 Then
            ' The last row cannot move down. After removal the row below slides into selInd, so
            ' inserting at selInd + 1 puts the item after it; with 5 rows, row 2 becomes row 3.
            If Not (units_list.SelectedItems(0).Index + 1 = units_list.Items.Count) Then
                Dim selInd As Integer = units_list.SelectedItems(0).Index
                Dim selItem As ListViewItem
                selItem = units_list.SelectedItems(0)
                units_list.Items.Remove(selItem)
                units_list.Items.Insert(selInd + 1, selItem)
                units_list.Items(selInd + 1).Selected = True
                units_list.Items(selInd + 1).Focused = True
                units_list.Items(selInd + 1).EnsureVisible()

            End If
        End If
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If units_list.SelectedItems.Count > 0 Then
            If units_list.SelectedItems(0).Index <> 0 Then

                Dim selInd As Integer = units_list.SelectedItems(0).Index
                Dim selItem As ListViewItem
                selItem = units_list.SelectedItems(0)
                units_list.Items.Remove(selItem)
                ' Moves the selected row to the top.
                units_list.Items.Insert(0, selItem)
                units_list.Items(0).Selected = True
                units_list.Items(0).Focused = True
                units_list.Items(0).EnsureVisible()

            End If
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If units_list.SelectedItems.Count > 0 Then
            If Not (units_list.SelectedItems(0).Index + 1 = units_list.Items.Count) Then
                Dim selInd As Integer = units_list.SelectedItems(0).Index
                Dim selItem As ListViewItem
                selItem = units_list.SelectedItems(0)
                units_list.Items.Remove(selItem)
                ' After removal, Count is one past the last index, so inserting there appends the
                ' row at the bottom.
                units_list.Items.Insert((units_list.Items.Count), selItem)
                units_list.Items(units_list.Items.Count - 1).Selected = True
                units_list.Items(units_list.Items.Count - 1).Focused = True
                units_list.Items(units_list.Items.Count - 1).EnsureVisible()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewrites column 5 as consecutive positions that start at 1 and skip rows marked deleted. h
    ''' counts the marked rows seen so far. Example: A, marked B, C gives A = 1 and C = 2, while B
    ''' keeps its empty value.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim i As Integer = 0
        Dim h As Integer = 0
        For i = 0 To units_list.Items.Count - 1
            If units_list.Items(i).SubItems(7).Text = "محذوف" Then
                h = h + 1
            End If
            If units_list.Items(i).SubItems(7).Text <> "محذوف" Then
                units_list.Items(i).SubItems(5).Text = CStr(i + 1 - h)
            End If
        Next
    End Sub

    Private Sub k_n_nom_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyDown
        If e.KeyCode = Keys.Down Then
            If k_n_nom.Text.Length > 0 Then
                ' With no match, the popup list is empty and Items(0) fails; Resume Next skips
                ' those statements and still clicks But7.
                On Error Resume Next
                kind_in.Focus()
                kind_in.ListView1.Items(0).Selected = True
                kind_in.ListView1.Items(0).Focused = True
                But7.PerformClick()
            End If
        End If
    End Sub

    Private Sub k_n_nom_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles k_n_nom.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If k_n_nom.Text.Length = 0 Then
                k_n_nom.Focus()
            Else


            End If
        Else
        End If
    End Sub

    Private Sub k_n_nom_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles k_n_nom.KeyUp
        ' To auto pop as you type
        If Application.OpenForms.OfType(Of kind_in).Any Then
            If k_n_nom.Text.Length > 0 Then
                kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                kind_in.s1.Text = k_n_nom.Text
                kind_in.stor_name0.Text = My.Settings.default_stor
                ' The popup's f box is given this form's name before it is filled.
                kind_in.f.Text = "t_group"
                kind_in.fill_all_kinds()
                kind_in.Show()
                ' Focus returns to the box so that typing can go on while the popup updates.
                k_n_nom.Focus()


            End If

        End If
    End Sub

    Private Sub k_n_nom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles k_n_nom.Leave
        leave_code()
    End Sub
    ''' <summary>
    ''' A non-numeric entry, or a short number, with no item picked keeps focus in the box. Numeric
    ''' text of 8 or more characters is treated as a barcode.
    ''' </summary>
    Sub leave_code()
        ' The popup is closed first, whichever branch follows.
        kind_in.Close()
        If IsNumeric(k_n_nom.Text) = False And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length <> 0 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) = True And k_n_nom0.Text.Length = 0 And k_n_nom.Text.Length < 8 Then
            k_n_nom.Focus()
        ElseIf IsNumeric(k_n_nom.Text) = True And k_n_nom.Text.Length >= 8 Then
            ' A unit's barcode field may hold several barcodes joined by dashes; only one equal to the typed digits matches.
            If NZ(LookupValue("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-' + @p0 + '-%'", k_n_nom.Text)) <> 0 Then
                ' Each of the three lookups runs the same query for a different column.
                ' ExecuteScalar takes the first matching row, so with several matches the row is
                ' whichever the server returns first.
                k_n_nom0.Text = LookupValue("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-' + @p0 + '-%'", k_n_nom.Text)
                k_name0.Text = LookupValue("k_name", "f_in", "'-' + k_unit_barcode + '-' like '%-' + @p0 + '-%'", k_n_nom.Text)
                k_unit_name0.Text = LookupValue("k_unit_name", "f_in", "'-' + k_unit_barcode + '-' like '%-' + @p0 + '-%'", k_n_nom.Text)
                ' After a match, the box shows the item's name instead of the scanned digits.
                k_n_nom.Text = k_name0.Text
            ElseIf NZ(LookupValue("k_code", "f_in", "'-' + k_unit_barcode + '-' like '%-' + @p0 + '-%'", k_n_nom.Text)) = 0 Then
                msgbox_30("صنف غير مسجل .. هل تريد تكويد صنف جديد ؟")
                ' Yes opens the popup filled with the scanned digits; No and Cancel both select
                ' the text for retyping.
                If msgbox_3.DialogResult = Windows.Forms.DialogResult.Yes Then
                    kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width
                    kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
                    kind_in.s1.Text = k_n_nom.Text
                    kind_in.stor_name0.Text = My.Settings.default_stor
                    kind_in.f.Text = "t_group"
                    kind_in.fill_all_kinds()
                    kind_in.Show()
                    k_n_nom.Focus()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.No Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                ElseIf msgbox_3.DialogResult = Windows.Forms.DialogResult.Cancel Then
                    k_n_nom.Focus()
                    k_n_nom.SelectAll()
                End If

            End If
        End If
    End Sub
    Private Sub But7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles But7.Click
        On Error Resume Next
        ' Adding one more box width moves the popup to the right, so that its right edge sits one
        ' box width beyond the box's right edge.
        kind_in.Left = k_n_nom.Left + k_n_nom.Width - kind_in.Width + k_n_nom.Width
        kind_in.Top = k_n_nom.Top + 3 * k_n_nom.Height + 5
        kind_in.s1.Text = k_n_nom.Text
        kind_in.stor_name0.Text = My.Settings.default_stor
        kind_in.f.Text = "t_group"
        kind_in.fill_all_kinds()
        kind_in.Focus()
        kind_in.ListView1.Items(0).Selected = True
        kind_in.ListView1.Items(0).Focused = True
        ' Shown modally, so the picked values are copied only after it closes with OK and a row is
        ' selected.
        If kind_in.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If kind_in.ListView1.SelectedItems.Count > 0 Then
                kind_in.oto.Text = kind_in.ListView1.SelectedItems(0).Text
                kind_in.k_code.Text = kind_in.ListView1.SelectedItems(0).SubItems(1).Text
                k_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                k_unit_name0.Text = kind_in.ListView1.SelectedItems(0).SubItems(3).Text
                k_n_nom.Text = kind_in.ListView1.SelectedItems(0).SubItems(2).Text
                ' k_n_nom0 holds the picked item's code, which leave_code tests and
                ' Button9_Click_1 stores.
                k_n_nom0.Text = kind_in.k_code.Text
            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds a new list row from the picked item and unit, looking up the barcode and position
    ''' from kinds_units. Column 6 is set to this group so that saving assigns the unit to it. With
    ''' Resume Next, a failed lookup leaves that column empty and the row is still added.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        On Error Resume Next
        Dim arr1(7) As String
        arr1(1) = k_n_nom0.Text
        arr1(2) = k_name0.Text
        arr1(3) = k_unit_name0.Text
        arr1(4) = LookupValue("k_unit_barcode", "kinds_units", "k_code=@p0 and k_unit_name=@p1", k_n_nom0.Text, k_unit_name0.Text)
        arr1(5) = LookupValue("touch", "kinds_units", "k_code=@p0 and k_unit_name=@p1", k_n_nom0.Text, k_unit_name0.Text)
        arr1(6) = g_nom.Text
        arr1(7) = ""
        Dim itm1 As ListViewItem
        itm1 = New ListViewItem(arr1)
        units_list.Items.Add(itm1)
        k_n_nom.Text = ""
        k_n_nom0.Text = ""
        k_unit_name0.Text = ""
        k_n_nom.Focus()
    End Sub

    ''' <summary>
    ''' The row stays in the list in red with empty position and group, so sv_units saves it with
    ''' those fields empty.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If units_list.SelectedItems.Count > 0 Then
            units_list.SelectedItems(0).SubItems(5).Text = ""
            units_list.SelectedItems(0).SubItems(6).Text = ""
            units_list.SelectedItems(0).SubItems(7).Text = "محذوف"
            units_list.SelectedItems(0).SubItems(7).ForeColor = Color.Red
        End If
    End Sub

    Private Function LookupValue(ByVal field As String, ByVal table As String, ByVal criteria As String, ByVal ParamArray values() As Object) As Object
        Using cmd As New SqlCommand("SELECT " & field & " FROM " & table & " WHERE " & criteria, Conn)
            For p As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & p, values(p))
            Next
            ' Conn is opened only if it was closed, and the Finally block closes only what this
            ' call opened, so a caller's open connection stays open.
            Dim wasClosed As Boolean = (Conn.State = ConnectionState.Closed)
            If wasClosed Then Conn.Open()
            Try
                ' ExecuteScalar returns the first column of the first row, or Nothing when no row
                ' matches; a database NULL is also returned as Nothing.
                Dim result As Object = cmd.ExecuteScalar()
                If result Is DBNull.Value Then Return Nothing
                Return result
            Finally
                If wasClosed Then Conn.Close()
            End Try
        End Using
    End Function

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim i As Integer
        Dim ra As New Random
        For i = 0 To units_list.Items.Count - 1
            Dim ls As String
            ' Random.Next excludes its upper bound, so num1 falls in 0–999999998 and num2 in
            ' 1–777777776.
            Dim num1 As Integer = ra.Next(0, 999999999)
            Dim num2 As Integer = ra.Next(1, 777777777)
            ' Two numbers are written as nine digits each with leading zeros, joined, then cut to 13
            ' characters. Example: 123456789 and 987654321 give "1234567899876".
            ls = LSet(num1.ToString("D9") & num2.ToString("D9"), 13)
            ' Only rows with an empty barcode get one, and each generated barcode is announced in
            ' its own message box.
            If String.IsNullOrEmpty(units_list.Items(i).SubItems(4).Text) Then
                units_list.Items(i).SubItems(4).Text = ls
                MsgBox("تم توليد الرقم " & ls, , " توليد رقم بار كود")
            End If
        Next
    End Sub
End Class
