Partial Public Class all_edahat

    ''' <summary>
    ''' Binds every box named after a column of edahat to that column of its single row.
    ''' </summary>
    Private Sub all_edahat_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The query is kept in SQLstr_edahat so that Button40_Click builds its adapter from
            ' the same SELECT.
            SQLstr_edahat = "SELECT * FROM edahat"
            DSet1 = New DataSet
            Dim DAdapter1 As New SqlClient.SqlDataAdapter(SQLstr_edahat, Conn)
            ' Fill opens and closes Conn itself when it is closed, so no Open is needed here.
            DAdapter1.Fill(DSet1, "edahat")
            For Each col As DataColumn In DSet1.Tables("edahat").Columns
                ' Find with True also searches nested containers, so boxes inside panels are
                ' bound; a matching control that is not a TextBox is skipped.
                For Each c As Control In Me.Controls.Find(col.ColumnName, True)
                    ' Binding through the DataSet with the "edahat." path uses the same currency
                    ' manager that Button40_Click reads back with BindingContext(DSet1, "edahat").
                    If TypeOf c Is TextBox Then c.DataBindings.Add("Text", DSet1, "edahat." & col.ColumnName)
                Next
            Next
            ' The page handler is run once at load, with no sender or arguments.
            NavigationPane2_SelectedPageIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.ToString)
            mod_main.Conn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the settings row back to edahat, as edahat03.update_s does, then closes.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Try
            Dim DAdapter1 As New SqlClient.SqlDataAdapter(SQLstr_edahat, Conn)
            ' The command builder derives the UPDATE from the SELECT in SQLstr_edahat, which needs
            ' a primary key or unique column among its results.
            Dim CBuilder As New SqlClient.SqlCommandBuilder(DAdapter1)
            ' WriteValue pushes each box's text into the row even while the box still has focus;
            ' EndCurrentEdit then commits the row so HasChanges can see it.
            For Each b As Binding In Me.BindingContext(DSet1, "edahat").Bindings
                b.WriteValue()
            Next
            Me.BindingContext(DSet1, "edahat").EndCurrentEdit()
            If DSet1.HasChanges Then
                ' Only rows in the Modified state are sent to Update, and AcceptChanges then marks
                ' the set as saved.
                DAdapter1.Update(DSet1.GetChanges(DataRowState.Modified).Tables(0))
                DSet1.AcceptChanges()
            End If
            ' The form closes only on success; after an error it stays open with the edits still
            ' in place.
            Me.Close()
        Catch ex As Exception
            Mod2.msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            mod_main.Conn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The account pickers of the purchase, purchase-return, sales, sales-return, payment and
    ''' opening-balance settings: the chosen code goes into the box beside the button.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click, Button4.Click, Button37.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button22.Click, Button23.Click, Button24.Click
        ' Each of the 20 buttons in Handles has its own Case, so a new picker button needs both a
        ' Handles entry and a Case.
        Dim box As TextBox = Nothing
        Select Case sender.Name
            Case "Button2" : box = kh_in
            Case "Button3" : box = p_visa
            Case "Button4" : box = tax_purch
            Case "Button37" : box = g_purch
            Case "Button5" : box = re_p_g_hesb
            Case "Button6" : box = re_p_tax
            Case "Button7" : box = re_p_visa
            Case "Button8" : box = re_p_kh
            Case "Button9" : box = re_s_visa
            Case "Button10" : box = re_s_kh
            Case "Button11" : box = re_s_tax
            Case "Button12" : box = re_s_g_hesb
            Case "Button13" : box = re_s_g_hesb2
            Case "Button14" : box = a07
            Case "Button15" : box = tax_sale
            Case "Button16" : box = a03
            Case "Button17" : box = a08
            Case "Button22" : box = tax_purch2
            Case "Button23" : box = mor_tar
            Case "Button24" : box = om_tar
        End Select
        Dim F As New acount_in()
        F.s1.Focus()
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The account code is read from column 2 of the first selected row of the picker's
            ' list.
            box.Text = F.ListView1.SelectedItems(0).SubItems(2).Text
        End If
    End Sub
End Class
