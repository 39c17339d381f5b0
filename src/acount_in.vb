' Searches accounts whose Acctype is '2' by name text in s1 and kind in s2, lists them in
' ListView1, and copies the chosen row's code and name into the form whose name is held in
' frms.Text. Loading the form and every edit of s1 rerun fill_all_acounts. Double-click or Enter
' on the list calls in_ac and then closes the form. Button1 opens the acounts form prefilled for a
' new account, and maxid_acounts proposes that account's code. Every query opens the shared Conn
' and closes it again before returning.
Imports System.Data.SqlClient
Public Class acount_in

    Private Sub all_acounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call fill_all_acounts() : s1.Focus()
    End Sub
    ''' <summary>
    ''' The name is bound as a parameter and wrapped in % on the server, so an empty s1 matches
    ''' every name. When s2 holds the customer kind, the query also returns sales-representative
    ''' accounts; any other s2 value is matched as a substring of ac_kind. Each row becomes five
    ''' list columns: table columns 0 to 3, then column 36. in_ac reads list columns 2 and 3 as the
    ''' code and the name.
    ''' </summary>
    Sub fill_all_acounts()
        ListView1.Items.Clear()
        Conn.Open()
        Try
        Dim cmd As SqlCommand
        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Dim sql As String = String.Empty

        If s2.Text = "عميل" Then
            sql = "SELECT * from acounts where ( ac_name like '%' + @name + '%' and ac_kind like 'عميل' and Acctype='2') or ( ac_name like '%' + @name + '%' and ac_kind like 'مندوب مبيعات' and Acctype='2')"
        Else
            sql = "SELECT * from acounts where ac_name like '%' + @name + '%' and ac_kind like '%' + @kind + '%' and Acctype='2'"
        End If
        cmd = New SqlCommand(sql, Conn)
        cmd.Parameters.AddWithValue("@name", s1.Text)
        ' @kind is added in both branches, but only the second query text refers to it.
        cmd.Parameters.AddWithValue("@kind", s2.Text)
        da = New SqlDataAdapter(cmd)
        ds = New DataSet
        da.Fill(ds, "Table")

        Dim X As Integer = 0
        Dim x1 As Integer = 0
        For X = 0 To ds.Tables(0).Rows.Count - 1
            Dim str(4) As String
            str(0) = ds.Tables(0).Rows(X).Item(0).ToString
            str(1) = ds.Tables(0).Rows(X).Item(1).ToString
            str(2) = ds.Tables(0).Rows(X).Item(2).ToString
            str(3) = ds.Tables(0).Rows(X).Item(3).ToString
            str(4) = ds.Tables(0).Rows(X).Item(36).ToString
            Dim itm As New ListViewItem(str)
            ListView1.Items.Add(itm)
        Next
        Finally
        ' Closing in Finally keeps Conn reusable by the next keystroke's search even if the fill
        ' throws.
        Conn.Close()
        End Try
    End Sub
    
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
    Private Sub s1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s1.TextChanged
        Call fill_all_acounts()
    End Sub
    Private Sub ListView1_DoubleClick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        ' DialogResult is set here before in_ac runs, so the caller sees OK even when nothing is
        ' selected.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        in_ac() : Me.Close()
    End Sub
    Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        If e.KeyChar = Chr(13) Then
            Call in_ac()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Only the first selected item is used. A frms.Text value that matches none of the branches
    ''' changes no other form, but the dialog result is still set to OK.
    ''' </summary>
    Sub in_ac()
        If ListView1.SelectedItems.Count > 0 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            If frms.Text = "all_f_sale" Then
                all_f_sale.emplo_u_nom0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                all_f_sale.emplo_emplo_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "f_sale" Then
                f_sale.emplo_u_nom.Text = ListView1.SelectedItems(0).SubItems(2).Text
                f_sale.emplo_emplo_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "kashf_h" Then
                kashf_h.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                kashf_h.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "kashf_h_ac" Then
                kashf_h_ac.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                kashf_h_ac.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "mezan" Then
                mezan.ac_code.Text = ListView1.SelectedItems(0).SubItems(2).Text
                mezan.ac_name.Text = ListView1.SelectedItems(0).SubItems(3).Text
            ElseIf frms.Text = "sanad_gor" Then
                sanad_gor.ac_code0.Text = ListView1.SelectedItems(0).SubItems(2).Text
                sanad_gor.ac_name0.Text = ListView1.SelectedItems(0).SubItems(3).Text
            End If
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The permission flag u_c02 is checked only for users whose level is the plain-user value;
        ' users at other levels skip this check.
        If u_level = "مستخدم" And u_c02 = False Then msgbox_f0("عفوا يا سيد : " + My.Settings.user_in + "  ليس لديك صلاحية") : Exit Sub
        ' A new account can be started only when the caller is f_sale or f_purch; for any other
        ' caller the button does nothing.
        If frms.Text = "f_sale" Or frms.Text = "f_purch" Then
            acounts.Show() : acounts.ac_grop.Text = ""
            acounts.hala.Text = "new"
            acounts.frm_in.Text = "ac_in"
            acounts.ac_name.Text = s1.Text : acounts.hala2.Text = "حساب جديد"
            acounts.ac_r_date.Text = Date.Today
            acounts.ac_kind.EditValue = ac_kind00.Text
            ' This has to run after ac_kind.EditValue is assigned, because the fallback in
            ' maxid_acounts selects on that value.
            maxid_acounts()
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Proposes one more than the highest existing ac_code for the kind in ac_kind00. On any query
    ''' error it clears the code, shows the message and skips the fallback.
    ''' </summary>
    Sub maxid_acounts()
        Try
            Dim SqlQuery As String = "SELECT max(ac_code) as id FROM acounts where ac_kind=@kind"
            Dim MyCommand As New SqlClient.SqlCommand(SqlQuery, Conn)
            MyCommand.Parameters.AddWithValue("@kind", ac_kind00.Text)
            Conn.Open() : Dim MyReader As SqlClient.SqlDataReader
            MyReader = MyCommand.ExecuteReader()
            MyReader.Read()
            acounts.ac_code.Text = NZ(MyReader("id")) + 1
            MyReader.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
            acounts.ac_code.Text = "" : MsgBox(ex.Message) : Exit Sub
        End Try
        ' A result of 1 is replaced with a per-kind base read from prop plus one; for example, a
        ' stored base of 1000 gives 1001. Kinds other than these three keep 1.
        If acounts.ac_code.Text = 1 Then
            Select Case acounts.ac_kind.EditValue
                Case "عميل"
                    acounts.ac_code.Text = Val(DLookup2("acount1", "prop")) + 1
                Case "مورد"
                    acounts.ac_code.Text = Val(DLookup2("acount2", "prop")) + 1
                Case "مندوب مبيعات"
                    acounts.ac_code.Text = Val(DLookup2("acount3", "prop")) + 1
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Pressing Down in the search box moves focus to the list and selects the first row, so Enter
    ''' can pick it without using the mouse.
    ''' </summary>
    Private Sub s1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles s1.KeyDown
        If e.KeyCode = Keys.Down Then
            If ListView1.Items.Count > 0 Then
                ListView1.Focus()
                ListView1.Items(0).Selected = True
                ListView1.Items(0).Focused = True
            End If
        End If
    End Sub
    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown
        If e.KeyCode = Keys.Up Then
            ' Pressing Up only returns to the search box from the first row, and selects its text
            ' so the next keystroke replaces it.
            If ListView1.FocusedItem IsNot Nothing AndAlso ListView1.FocusedItem.Index = 0 Then s1.Focus() : s1.SelectAll()
        End If
    End Sub
End Class
