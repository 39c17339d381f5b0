''' <summary>
''' Saves a new item in three steps: one row in kinds, one base-unit row in kinds_units, then one
''' opening-balance row in kinds_frist_r for each store. Button2_Click drives the save. It first
''' calls maxid_kinds to put the next numeric code in k_code, then calls sav_unts and isert_stors,
''' which reuse that code and k_unit_name. Every method opens and closes the shared Conn itself, so
''' each must close it before the next one opens it. Button3 fills a random 13-digit barcode, and
''' the KeyPress handlers keep the price boxes to digits, dots and backspace.
''' </summary>
Public Class sim_kind
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Both boxes are checked before maxid_kinds runs, so the typed code only has to be
        ' non-empty; the saved code is the one maxid_kinds writes into k_code.
        If String.IsNullOrEmpty(k_code.Text) Or String.IsNullOrEmpty(k_name.Text) Then
            msgbox_f0("يجب كتابة كود الصنف واسم الصنف")
            Exit Sub
        End If


        ' Runs outside the Try. Its own catch swallows errors, so a failed lookup leaves k_code as
        ' typed and the insert goes on with it.
        maxid_kinds()

        Try
            Dim sql As String
            sql = "INSERT INTO kinds (k_code,k_name,k_decrp,k_kind1,k_kind2,k_kind3,k_kind4,k_color,k_size,k_weight,k_Figure,k_nosale,k_tasref,k_lams,stopk,wasf,model,Txte_image,tax,k_tax_valu,shamel,kham01,kham02,mada,place1,place2)values (@k_code,@k_name,@k_decrp,@k_kind1,@k_kind2,@k_kind3,@k_kind4,@k_color,@k_size,@k_weight,@k_Figure,@k_nosale,@k_tasref,@k_lams,@stopk,@wasf,@model,@Txte_image,@tax,@k_tax_valu,@shamel,@kham01,@kham02,@mada,@place1,@place2)"
            ' Conn is shared with the other methods, and opening it while it is already open
            ' throws, which is why every path here closes it.
            Dim cmd As New System.Data.SqlClient.SqlCommand(sql, Conn)
            Conn.Open()

            cmd.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text
            cmd.Parameters.Add("@k_name", SqlDbType.NVarChar).Value = k_name.Text
            cmd.Parameters.Add("@k_decrp", SqlDbType.NVarChar).Value = k_decrp.Text
            ' Only code, name, description and k_nosale come from the form; every other column
            ' gets a fixed default.
            cmd.Parameters.Add("@k_kind1", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_kind2", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_kind3", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_kind4", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_color", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_size", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_weight", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_Figure", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@k_nosale", SqlDbType.Bit).Value = k_nosale.Checked
            cmd.Parameters.Add("@k_tasref", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@k_lams", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@stopk", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@wasf", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@model", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@Txte_image", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@tax", SqlDbType.Bit).Value = True
            cmd.Parameters.Add("@k_tax_valu", SqlDbType.NVarChar).Value = NZ(tax_valu0)
            cmd.Parameters.Add("@shamel", SqlDbType.NVarChar).Value = False
            cmd.Parameters.Add("@kham01", SqlDbType.NVarChar).Value = "صنف عادي"
            cmd.Parameters.Add("@kham02", SqlDbType.Bit).Value = False
            cmd.Parameters.Add("@mada", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@place1", SqlDbType.NVarChar).Value = ""
            cmd.Parameters.Add("@place2", SqlDbType.NVarChar).Value = ""

            ' ExecuteNonQuery returns the affected row count, which converts to True when nonzero,
            ' so this block runs once the row is inserted.
            If cmd.ExecuteNonQuery Then
                ' Closed here because sav_unts opens Conn again.
                Conn.Close()

                ' Both helpers rethrow, so a failure in either lands in the catch below and shows
                ' its message, with the kinds row above already written.
                sav_unts()
                isert_stors()

                msgbox_save2n("تم حفظ الصنف بنجاح ")
                new_kind.Close()
                Me.Close()
                ' This runs only on the saved path.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            End If
            ' Reached on both outcomes; on the saved path Conn is already closed by now.
            Conn.Close()

        Catch ex As Exception
            ' Any error from this handler or from the two helpers ends up showing this one
            ' message.
            msgbox_f0("01حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Adds one opening-balance row per store for the new item's base unit. With three stores,
    ''' three rows are inserted; with an empty stors table, none are.
    ''' </summary>
    Sub isert_stors()

        Try
            Conn.Open()

            Dim cmd_k As System.Data.SqlClient.SqlCommand
            Dim da_k As System.Data.SqlClient.SqlDataAdapter
            Dim ds_k As DataSet
            Dim sql_k As String = String.Empty

            sql_k = "SELECT * from stors "

            cmd_k = New System.Data.SqlClient.SqlCommand(sql_k, Conn)
            da_k = New System.Data.SqlClient.SqlDataAdapter(cmd_k)
            ds_k = New DataSet
            da_k.Fill(ds_k, ("stors"))
            ' Closed after Fill because each insert in the loop opens Conn again.
            Conn.Close()
            For i As Integer = 0 To ds_k.Tables(0).Rows.Count - 1
                ' Columns are read by position from SELECT *, so the stors table's column order
                ' decides which values become stor_id and stor_name.
                Dim stor_id = ds_k.Tables(0).Rows(i)(1).ToString
                Dim stor_name = ds_k.Tables(0).Rows(i)(2).ToString
                Dim sql As String
                sql = "INSERT INTO kinds_frist_r (k_code,k_unit_nom,k_unit_name,stor_id,stor_name,raseed_f,raseed_date,gor_id,gor_id_ky,lok,des,raseed_time,yr,branch_id,yr_h)values (@k_code,@k_unit_nom,@k_unit_name,@stor_id,@stor_name,@raseed_f,@raseed_date,@gor_id,@gor_id_ky,@lok,@des,@raseed_time,@yr,@branch_id,@yr_h)"
                Dim cmd As New System.Data.SqlClient.SqlCommand(sql, Conn)
                Conn.Open()
                cmd.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text
                ' Unit number 1 matches the single unit row written by sav_unts.
                cmd.Parameters.Add("@k_unit_nom", SqlDbType.NVarChar).Value = "1"
                cmd.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name.Text
                cmd.Parameters.Add("@stor_id", SqlDbType.Int).Value = stor_id
                cmd.Parameters.Add("@stor_name", SqlDbType.NVarChar).Value = stor_name
                cmd.Parameters.Add("@raseed_f", SqlDbType.NVarChar).Value = "kinds"
                cmd.Parameters.Add("@raseed_date", SqlDbType.Date).Value = DateTime.Now.Date
                cmd.Parameters.Add("@raseed_time", SqlDbType.Time).Value = DateTime.Now.TimeOfDay
                cmd.Parameters.Add("@yr", SqlDbType.Int).Value = curnt_year
                cmd.Parameters.Add("@branch_id", SqlDbType.Int).Value = c_Branch_Id
                cmd.Parameters.Add("@gor_id", SqlDbType.Int).Value = "0"
                cmd.Parameters.Add("@gor_id_ky", SqlDbType.NVarChar).Value = ""
                cmd.Parameters.Add("@lok", SqlDbType.Bit).Value = "False"
                cmd.Parameters.Add("@des", SqlDbType.NVarChar).Value = ""
                ' yr_h is the year part of DateConvert applied to today, while yr comes from
                ' curnt_year.
                cmd.Parameters.Add("@yr_h", SqlDbType.Int).Value = (Microsoft.VisualBasic.DateAndTime.Year(DateConvert(DateTime.Now.Date)))


                cmd.ExecuteNonQuery()
                Conn.Close()

            Next

        Catch ex As System.Data.SqlClient.SqlException
            ' Only SqlException is caught here: its details are shown, Conn is closed, and the
            ' error is rethrown to Button2_Click.
            MsgBox(ex.ToString)
            Conn.Close()
            Throw

        End Try
    End Sub

    ''' <summary>
    ''' Writes the item's single unit row: unit 1 with factor 1. The sale price is stored in both
    ''' k_unit_price1 and k_mainsale.
    ''' </summary>
    Sub sav_unts()
        Try
            Dim sql As String
            sql = "INSERT INTO kinds_units (k_code,k_unit_nom,k_unit_name,k_unit_shad,k_unit_barcode,k_unit_price1,k_uint_puy,k_khasm,k_mainsale,k_unit_pasic,touch,tak_date)values (@k_code,@k_unit_nom,@k_unit_name,@k_unit_shad,@k_unit_barcode,@k_unit_price1,@k_uint_puy,@k_khasm,@k_mainsale,@k_unit_pasic,@touch,@tak_date)"
            Dim cmd As New System.Data.SqlClient.SqlCommand(sql, Conn)
            Conn.Open()
            cmd.Parameters.Add("@k_code", SqlDbType.NVarChar).Value = k_code.Text
            cmd.Parameters.Add("@k_unit_nom", SqlDbType.Int).Value = 1
            cmd.Parameters.Add("@k_unit_name", SqlDbType.NVarChar).Value = k_unit_name.Text
            cmd.Parameters.Add("@k_unit_shad", SqlDbType.Int).Value = 1
            cmd.Parameters.Add("@k_unit_barcode", SqlDbType.NVarChar).Value = k_unit_barcode.Text
            ' The Text values are converted to Decimal when the command runs. An empty or
            ' non-numeric box makes ExecuteNonQuery throw, and the catch rethrows that error to
            ' Button2_Click.
            cmd.Parameters.Add("@k_unit_price1", SqlDbType.Decimal).Value = k_unit_price1.Text
            cmd.Parameters.Add("@k_uint_puy", SqlDbType.Decimal).Value = k_uint_puy.Text
            cmd.Parameters.Add("@k_khasm", SqlDbType.Decimal).Value = "0"
            cmd.Parameters.Add("@k_mainsale", SqlDbType.Decimal).Value = k_unit_price1.Text
            cmd.Parameters.Add("@k_unit_pasic", SqlDbType.NVarChar).Value = "نعم"
            cmd.Parameters.Add("@touch", SqlDbType.NVarChar).Value = "0"
            cmd.Parameters.Add("@tak_date", SqlDbType.Date).Value = DateTime.Today

            If cmd.ExecuteNonQuery Then
                Conn.Close()
            End If
        Catch ex As Exception
            ' Closes Conn so the caller's catch finds it closed, then rethrows.
            Conn.Close()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sets k_code to one more than the largest code in kinds; for example, a highest code of 10057
    ''' gives 10058.
    ''' </summary>
    Sub maxid_kinds()
        Try

            Dim sql As String
            ' CONVERT(INT, k_code) fails if any stored code is not numeric; the catch then leaves
            ' k_code unchanged.
            sql = "SELECT max(CONVERT(INT, k_code)) as id FROM kinds"
            Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(sql, Conn)
            Conn.Open()
            Dim dataread4 As SqlClient.SqlDataReader = cmd.ExecuteReader
            dataread4.Read()
            Me.k_code.Text = NZ(dataread4("id")) + 1
            dataread4.Close()
            Conn.Close()
        Catch ex As Exception
            Conn.Close()
        End Try

        ' When the computed code is 1, as when the lookup part gave zero, numbering starts at
        ' 10001 instead.
        If k_code.Text = "1" Then
            k_code.Text = "10001"
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim s As String

        Dim ra As New Random
        ' The upper bound of Next is exclusive, so ran1 is at most 999999998 and ran2 runs from 1
        ' to 777777776.
        Dim ran1 As Integer = ra.Next(0, 999999999)
        Dim ran2 As Integer = ra.Next(1, 777777777)
        ' LSet pads or cuts to exactly 13 characters. Each number is written as nine digits with
        ' leading zeros, so the two give 18 digits, cut to the first 13.
        s = LSet(ran1.ToString("D9") & ran2.ToString("D9"), 13)
        ' For example, ran1 = 42 and ran2 = 123 give padded parts that join to 000000042000000123,
        ' and the barcode is 0000000420000.
        Me.k_unit_barcode.Text = s
    End Sub

    Private Sub sim_kind_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The like '%%' filter matches every non-null unit name, so the combo lists all units.
        ComboBoxData(k_unit_name, "units", "unit_name", "unit_name like'%%'", "unit_name")
        ' Default unit name, used by both sav_unts and isert_stors unless the user changes it.
        Me.k_unit_name.Text = "حبة"
        lbl1.Text = NZ(DLookup2("lbl_sale1", "prop"))
    End Sub

    Private Sub k_uint_puy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_uint_puy.KeyPress
        ' Setting Handled drops the key, so only digits, backspace and dots reach the buy-price
        ' box. Each key is checked on its own, so several dots can still be typed.
        If Not IsNumeric(e.KeyChar) _
            AndAlso e.KeyChar <> ControlChars.Back _
            AndAlso e.KeyChar <> "." Then

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter for the sale price, which sav_unts later converts to Decimal.
    ''' </summary>
    Private Sub k_unit_price1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles k_unit_price1.KeyPress
        If Not IsNumeric(e.KeyChar) _
            AndAlso e.KeyChar <> ControlChars.Back _
            AndAlso e.KeyChar <> "." Then

            e.Handled = True
        End If
    End Sub

    Private Sub k_unit_price3_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) _
            AndAlso e.KeyChar <> ControlChars.Back _
            AndAlso e.KeyChar <> "." Then

            e.Handled = True
        End If
    End Sub

    Private Sub k_unit_price2_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub k_unit_price2_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not IsNumeric(e.KeyChar) _
            AndAlso e.KeyChar <> ControlChars.Back _
            AndAlso e.KeyChar <> "." Then

            e.Handled = True
        End If
    End Sub

End Class
