''' <summary>
''' Edits the default store, cash box and sale price kept in My.Settings. Loading fills the store
''' and box lists from their tables and the price list from the three sale labels in prop, then
''' shows the saved defaults. The save button writes the choices back, looks up the chosen store's
''' stor_id, saves the settings and closes the form.
''' </summary>
Public Class default_s_b

    Private Sub f_sale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ComboBoxData(stor_name, "stors", "stor_name", "stor_name like'%%'", "stor_name")
        ComboBoxData(box_name, "box", "box_name", "box_name like'%%'", "box_name")
        sale_price.Items.Add(DLookup2("lbl_sale1", "prop"))
        sale_price.Items.Add(DLookup2("lbl_sale2", "prop"))
        sale_price.Items.Add(DLookup2("lbl_sale3", "prop"))
        sale_price.Text = DLookup2("lbl_sale1", "prop")
        stor_name.Text = My.Settings.default_stor
        box_name.Text = My.Settings.default_box
        sale_price.Text = My.Settings.default_sale

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        My.Settings.default_stor = stor_name.Text
        My.Settings.default_box = box_name.Text
        My.Settings.default_sale = sale_price.Text
        ' The vouchers take the default store's number from stor_id beside its name.
        Try
            Dim cmd As New SqlClient.SqlCommand("SELECT stor_id FROM stors WHERE stor_name=@stor_name", Conn)
            cmd.Parameters.AddWithValue("@stor_name", stor_name.Text)
            Conn.Open()
            ' If the query or connection fails, the catch only closes the connection, so stor_id
            ' keeps its previous value while the other defaults are still saved.
            My.Settings.stor_id = NZ(cmd.ExecuteScalar()).ToString
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try
        My.Settings.Save()
        Me.Close()
        Me.Dispose()
    End Sub
End Class
