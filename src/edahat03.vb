''' <summary>
''' Lets the user edit the rows of the edahat table through bound text boxes and writes the changes
''' back to the database. Loading the form runs t_Open, which fills DSet1 and binds each box to a
''' column. Seven buttons each open acount_in and copy the chosen item's third column into one box,
''' writing it into the bound row at once. Button9 runs update_s, which stores the pending changes
''' and closes the form. If saving fails, the form stays open for another try.
''' </summary>
Public Class edahat03

    ''' <summary>
    ''' Shared by t_Open, which fills and binds it, and by update_s, which sends its pending
    ''' changes.
    ''' </summary>
    Dim DSet1 As New DataSet

    ''' <summary>
    ''' Empty until t_Open sets it. update_s builds its adapter and command builder from it, so
    ''' saving depends on the form having loaded first.
    ''' </summary>
    Dim SQLstr_edahat As String = ""

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        update_s()

    End Sub

    Sub update_s()
        Try
            Dim tmp0 As DataSet = New DataSet
            Dim tmp1 As DataSet = New DataSet
            Dim DAdapter1 As New SqlClient.SqlDataAdapter(SQLstr_edahat, Conn)
            Dim CBuilder As New SqlClient.SqlCommandBuilder(DAdapter1)
            ' Pushes an edit still held in a bound box into the current row, so that HasChanges
            ' below sees it.
            Me.BindingContext(DSet1, "edahat").EndCurrentEdit()
            If DSet1.HasChanges Then
                ' tmp0 is used only to test which row states exist. GetChanges returns Nothing for
                ' a state with no rows, and that batch is then skipped.
                tmp0 = DSet1.GetChanges()
                ' Modified, added and deleted rows go to the adapter as separate batches, in that
                ' order. The command builder derives their SQL from SQLstr_edahat, which t_Open
                ' sets.
                ' Each batch is sent from DSet1's own rows, which Update accepts as each is
                ' written, so that a retry after a later batch fails does not send them again.
                tmp1 = tmp0.GetChanges(DataRowState.Modified)
                If Not tmp1 Is Nothing Then DAdapter1.Update(DSet1.Tables("edahat").Select("", "", DataViewRowState.ModifiedCurrent))
                tmp1 = tmp0.GetChanges(DataRowState.Added)
                If Not tmp1 Is Nothing Then DAdapter1.Update(DSet1.Tables("edahat").Select("", "", DataViewRowState.Added))
                tmp1 = tmp0.GetChanges(DataRowState.Deleted)
                If Not tmp1 Is Nothing Then DAdapter1.Update(DSet1.Tables("edahat").Select("", "", DataViewRowState.Deleted))
                ' Marks every row as unchanged, so a later save does not send the rows again.
                DSet1.AcceptChanges()
            End If
            ' Reached only when every batch succeeds. An exception skips it and leaves the form
            ' and its edits open.
            Me.Close()

        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            mod_main.Conn.Close()
        End Try
    End Sub

    Private Sub edahat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        t_Open()

    End Sub

    Private Sub t_Open()
        Try
            SQLstr_edahat = "SELECT * FROM edahat"
            Dim DAdapter1 As New SqlClient.SqlDataAdapter(SQLstr_edahat, Conn)

            ' Clear empties the table before Fill, so running this again does not add the rows
            ' twice.
            DSet1.Clear()
            DAdapter1.Fill(DSet1, "edahat")


            ' The "edahat.column" path puts every box on the same currency manager that update_s
            ' reaches through BindingContext(DSet1, "edahat"). All the boxes therefore show and
            ' edit one row.
            oto.DataBindings.Add("Text", DSet1, "edahat.oto")


            a09.DataBindings.Add("Text", DSet1, "edahat.a09")
            a10.DataBindings.Add("Text", DSet1, "edahat.a10")
            a11.DataBindings.Add("Text", DSet1, "edahat.a11")
            a12.DataBindings.Add("Text", DSet1, "edahat.a12")

            edahat_2.DataBindings.Add("Text", DSet1, "edahat.edahat_2")
            edahat_18.DataBindings.Add("Text", DSet1, "edahat.edahat_18")
            edahat_19.DataBindings.Add("Text", DSet1, "edahat.edahat_19")


        Catch ex As Exception
            ' Shows the full exception text, unlike the fixed message that update_s shows.
            MsgBox(ex.ToString)
            mod_main.Conn.Close()
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Each click creates a new acount_in dialog and shows it modally. On OK, the third column
        ' (index 2) of its first selected item is copied into one bound box.
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Text set in code reaches the bound edahat row only through WriteValue (Mono's
            ' EndCurrentEdit does not read the box); Button9 then stores it.
            a09.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            a09.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Same steps as Button5, for a10.
            a10.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            a10.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            a11.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            a11.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            a12.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            a12.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' edahat_2 takes its value the same way.
            edahat_2.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_2.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            edahat_18.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_18.DataBindings(0).WriteValue()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim aa1 As New acount_in
        aa1.s1.Focus()
        If aa1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The value stays in DSet1 until Button9 saves it.
            edahat_19.Text = aa1.ListView1.SelectedItems(0).SubItems(2).Text
            edahat_19.DataBindings(0).WriteValue()
        End If
    End Sub
End Class
