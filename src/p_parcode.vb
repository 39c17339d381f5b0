' Lists item units in the grid dg, fills in missing unit barcodes, and prints barcode labels
' through the bar1 DevExpress report. k_open loads the GlobalVariables.str_bar query into the
' DSet2 table "bar" and binds dg to it. Barcode generation writes random codes to kinds_units and
' then reloads the grid through k_open. Both print paths read label geometry, fonts, visibility
' flags, currency text and printer from the first row of the barcode table, stack the report
' fields top to bottom from those heights, and size the page from the label width and height. Copy
' counts come from each row's countt cell, passed through the field j or count2 to a StartPrint
' handler that sets PrinterSettings.Copies.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

Public Class p_parcode
    ''' <summary>
    ''' Holds the "bar" table that dg is bound to; k_open clears and refills it, so rows added by
    ''' earlier loads never pile up.
    ''' </summary>
    Private DSet2 As New DataSet
    ''' <summary>
    ''' Copy count of the row being printed in the batch loop, set just before each Print and read
    ''' by ReportOnStartPrint when printing starts.
    ''' </summary>
    Dim j As Integer
    ''' <summary>
    ''' Copy count of the row clicked for a single label, kept as the raw cell value and converted
    ''' to Short only in ReportOnStartPrint2.
    ''' </summary>
    Dim count2 As Object
    Private Sub all_acounts_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Reloads the grid from the database: clears grid rows and the DataSet, fills table "bar" from
    ''' the GlobalVariables.str_bar query over the shared Conn, then binds dg to that table with
    ''' column generation off, so only the designed columns show data.
    ''' </summary>
    Public Sub k_open()
        Try
            dg.Rows.Clear()
            DSet2.Clear()
            ' The connection is opened only around Fill; closing it again in Finally is harmless
            ' when it is already closed and keeps it from staying open if Fill throws.
            Conn.Open()
            Dim da As New SqlDataAdapter(GlobalVariables.str_bar, Conn)
            da.Fill(DSet2, "bar")
            Conn.Close()
            ' AutoGenerateColumns is turned off before binding, so the designer columns (k_code0,
            ' k_unit_barcode0, countt and the rest) map to table fields by their DataPropertyName
            ' and no extra columns appear.
            dg.AutoGenerateColumns = False
            dg.DataSource = DSet2
            dg.DataMember = "bar"
            dg.ClearSelection()


        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "SQL Error")

        Catch ex2 As Exception
            MsgBox(ex2.Message, MsgBoxStyle.Critical, "General Error")

        Finally
            Conn.Close()
        End Try
        dg.ClearSelection()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Me.Close()
        MyBase.Dispose()
    End Sub

    ''' <summary>
    ''' Gives every grid row with an empty unit barcode a random 13-character code, saves it to
    ''' kinds_units by item code and unit name, then reloads the grid and fills in defaults for copy
    ''' count and row number.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim i As Integer
        Dim numm As String
        Dim random As New Random()
        For i = 0 To dg.RowCount - 1

            ' Next excludes its upper bound, so the two parts range over 0 to 999999998 and 1 to
            ' 777777776.
            Dim randomNumber As Integer = random.Next(0, 999999999)
            Dim randomNumber2 As Integer = random.Next(1, 777777777)
            ' The two numbers are joined as text and LSet fits the result to exactly 13
            ' characters: 123456789 and 42 give "12345678942" plus two trailing spaces, while two
            ' 9-digit numbers give 18 digits cut to the first 13.
            numm = LSet(randomNumber & randomNumber2, 13)
            ' Only rows whose barcode cell is null or empty are updated; rows that already have a
            ' barcode keep it and produce no message.
            If String.IsNullOrEmpty(Convert.ToString(dg.Item("k_unit_barcode0", i).Value)) Then
                Dim cmb As New SqlCommand()
                cmb.Connection = Conn
                cmb.CommandType = CommandType.Text
                cmb.CommandText = "UPDATE kinds_units SET k_unit_barcode=@barcode WHERE k_code=@code and k_unit_name=@unit"
                cmb.Parameters.AddWithValue("@barcode", numm)
                cmb.Parameters.AddWithValue("@code", Convert.ToString(dg.Item("k_code0", i).Value))
                cmb.Parameters.AddWithValue("@unit", Convert.ToString(dg.Item("k_unit_name0", i).Value))
                Conn.Open()
                Try
                    ' If one update fails, the message is shown and the whole handler exits, so
                    ' later rows are skipped and the grid is not reloaded.
                    cmb.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
                    Exit Sub
                Finally
                    Conn.Close()
                End Try
                ' One message box is shown per generated code, so a grid with many missing
                ' barcodes asks for that many confirmations.
                MsgBox("تم توليد الرقم " & numm, MsgBoxStyle.OkOnly, " توليد رقم بار كود")

            End If
        Next
        ' The grid is unbound before Rows.Clear, because a data-bound DataGridView refuses to
        ' clear its rows. k_open clears rows again before rebinding.
        dg.DataSource = Nothing
        dg.DataMember = Nothing
        dg.Rows.Clear()
        k_open()
        ' After the reload, an empty countt becomes 1 so each label prints at least one copy, and
        ' column 0 gets the 1-based row number.
        For z As Integer = 0 To dg.RowCount - 1
            If String.IsNullOrEmpty(dg.Rows(z).Cells("countt").Value) Then
                dg.Rows(z).Cells("countt").Value = 1
            End If
            dg.Rows(z).Cells(0).Value = z + 1

        Next

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        barcode_disin.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prints one label per grid row with the layout stored in the barcode table. Each row gets its
    ''' own bar1 report, and the copy count comes from the row's countt cell.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim y0 As Integer
        Dim x01 As Integer
        Dim x02 As Integer
        Dim x03 As Integer
        Dim bar_hight As Integer
        Dim size1 As Integer
        Dim size2 As Integer
        Dim size3 As Integer
        Dim hight1 As Integer
        Dim hight2 As Integer

        Dim adress As String
        Dim font As String
        Dim b_barcode As String
        Dim printer_list As String
        Dim k_hight As Integer
        Dim s_curncy As String
        Dim k_na As Boolean
        Dim k_cod As Boolean
        Dim k_p As Boolean
        ' Only the first row returned is read. If the table is empty, Read returns False and the
        ' first column access throws, which is caught, reported and ends the handler before
        ' anything prints.
        Dim q1 As String = ("SELECT * from barcode ")
        Dim command1 As New SqlCommand(q1, Conn)

        Conn.Open()
        Dim res1 As SqlDataReader = Nothing
        Try
        res1 = command1.ExecuteReader()
        res1.Read()
        y0 = res1("top_marg")
        x01 = res1("left_marg")
        x02 = res1("r_marg")

        x03 = res1("bar_wide")
        bar_hight = res1("bar_hight")

        bar_hight = res1("bar_hight")
        k_na = res1("k_name")
        k_cod = res1("k_kode")
        k_p = res1("k_price")

        k_p = res1("k_price")
        size1 = res1("adress_size")


        size1 = res1("adress_size")
        size2 = res1("k_name_size")
        size3 = res1("k_price_size")

        size3 = res1("k_price_size")
        hight1 = res1("adress_hight")
        hight2 = res1("b_hight")
        adress = res1("b_adress")
        font = res1("font")
        b_barcode = res1("barcode_kind")
        printer_list = res1("printer_list")
        k_hight = res1("k_name_hight")
        s_curncy = res1("curncy")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Exit Sub
        Finally
            If res1 IsNot Nothing Then res1.Close()
            Conn.Close()
        End Try
        ' Each row builds a new report, so the sizes, visibility and texts set here never carry
        ' over from the previous row.
        For i As Integer = 0 To dg.RowCount - 1

            Dim Report_Form As New bar1()
            Dim report As String
            report = Application.StartupPath & "\reports\s_par.repx"
            CType(Report_Form.b_adress, XRFieldEmbeddableControl).Text = adress
            CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Height = hight1
            CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Top = y0
            CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size1, FontStyle.Regular)
            ' Every field spans the label width minus both margins: with bar_wide 400, left_marg
            ' 10 and r_marg 10 each field is 380 wide and starts at Left 10.
            CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
            CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Left = x01
            'box-kode
            CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Height = hight2
            ' Fields are stacked from the top margin: with top_marg 5 and adress_hight 30 the
            ' barcode starts at 35. With b_hight 60 the name then starts at 95.
            CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight1
            CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
            CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Left = x01
            'box-name
            CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1
            CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size2, FontStyle.Regular)
            CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
            CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Left = x01

            ' When the name flag is off, the name field is hidden and its Top reset to 0, away
            ' from the stacked position computed just above.
            If k_na = "False" Then
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Visible = False
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Top = 0
            End If
            'textboxprice
            CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1 + k_hight + 20
            CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size3, FontStyle.Regular)
            CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
            CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Left = x01

            If k_cod = "False" Then
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Visible = False
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Top = 0
            End If
            'textboxpricevalue
            CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1 + k_hight + 20
            CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size3, FontStyle.Regular)
            CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
            CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Left = x01
            If k_p = "False" Then
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Visible = False
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Top = 0
            End If

            ' The page is sized to one label, bar_hight high and bar_wide wide, and sent to the
            ' printer named in the settings row.
            Report_Form.PageHeight = bar_hight
            Report_Form.PageWidth = x03
            Report_Form.PrinterName = printer_list
            ' The batch path always encodes the unit barcode, unlike the single-label path, which
            ' can encode the item code.
            Report_Form.k_b_code.Text = dg.Item("k_unit_barcode0", i).Value
            CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = dg.Item("k_name0", i).Value
            CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = dg.Item("k_code0", i).Value

            CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = s_curncy & " " & dg.Item("k_unit_price10", i).Value

            ' The row's copy count is parked in j right before Print, and the StartPrint handler
            ' attached on the next line copies it into the printer settings.
            j = dg.Item("countt", i).Value
            AddHandler Report_Form.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf ReportOnStartPrint)
            Report_Form.Print()

        Next


    End Sub
    ''' <summary>
    ''' Runs when a batch report starts printing and sets the number of copies from j, which holds
    ''' the count of the row whose report is printing.
    ''' </summary>
    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = CShort(j)
    End Sub

    ''' <summary>
    ''' Prints one label for the clicked button. The clicked row is selected first (under Mono a click
    ''' on a cell selects no row), then read as SelectedRows(0); it adds the hidden wasf description line.
    ''' </summary>
    Private Sub dg_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg.CellContentClick
        ' Only clicks on the print column of a data row are handled; header clicks have RowIndex
        ' -1 and are ignored.
        If (e.ColumnIndex = Me.dg.Columns("print").Index) AndAlso e.RowIndex >= 0 Then
            dg.ClearSelection()
            dg.Rows(e.RowIndex).Selected = True
            If (dg.SelectedRows.Count > 0) Then
                Dim y0 As Integer
                Dim x01 As Integer
                Dim x02 As Integer
                Dim x03 As Integer
                Dim bar_hight As Integer
                Dim size1 As Integer
                Dim size2 As Integer
                Dim size3 As Integer
                Dim hight1 As Integer
                Dim hight2 As Integer
                Dim hight4 As Integer
                Dim adress As String
                Dim font As String
                Dim b_barcode As String
                Dim printer_list As String
                Dim k_hight As Integer
                Dim s_curncy As String
                Dim k_na As Boolean
                Dim k_cod As Boolean
                Dim k_wasf As Boolean
                Dim k_p As Boolean


                ' Same settings row as the batch print, plus the wasf flag and wasf_hight, which
                ' add a description line between the name and the code/price line.
                Dim q1 As String = ("SELECT top 1 * from barcode ")
                Dim command1 As New SqlCommand(q1, Conn)
                Conn.Open()
                Dim res1 As SqlDataReader = Nothing
                Try
                res1 = command1.ExecuteReader()
                res1.Read()
                y0 = res1("top_marg")
                x01 = res1("left_marg")
                x02 = res1("r_marg")

                x03 = res1("bar_wide")
                bar_hight = res1("bar_hight")

                bar_hight = res1("bar_hight")
                k_na = res1("k_name")
                k_wasf = res1("wasf")
                k_cod = res1("k_kode")
                k_p = res1("k_price")

                k_p = res1("k_price")

                size1 = res1("adress_size")

                size1 = res1("adress_size")
                size2 = res1("k_name_size")
                size3 = res1("k_price_size")

                size3 = res1("k_price_size")
                hight1 = res1("adress_hight")
                hight4 = res1("wasf_hight")
                hight2 = res1("b_hight")
                adress = res1("b_adress")
                font = res1("font")
                b_barcode = res1("barcode_kind")
                printer_list = res1("printer_list")
                k_hight = res1("k_name_hight")
                s_curncy = res1("curncy")
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
                    Exit Sub
                Finally
                    If res1 IsNot Nothing Then res1.Close()
                    Conn.Close()
                End Try


                Dim Report_Form As New bar1()
                Dim report As String
                report = Application.StartupPath & "\reports\s_par.repx"
                CType(Report_Form.b_adress, XRFieldEmbeddableControl).Text = adress
                CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Height = hight1
                CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Top = y0
                CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size1, FontStyle.Regular)
                CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
                CType(Report_Form.b_adress, DevExpress.XtraReports.UI.XRControl).Left = x01
                'box-kode
                CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Height = hight2
                CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight1
                CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
                CType(Report_Form.k_b_code, DevExpress.XtraReports.UI.XRControl).Left = x01
                'box-name
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size2, FontStyle.Regular)
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Left = x01

                If k_na = "False" Then
                    CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Visible = False
                    CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRControl).Top = 0
                End If
                ' The description sits below the name at y0 + hight1 + hight2 + k_name_hight: with
                ' 5, 30, 60 and 25 it starts at 120.
                CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1 + k_hight
                CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size2, FontStyle.Regular)
                CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
                CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRControl).Left = x01

                If k_wasf = "False" Then
                    CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRControl).Visible = False
                    CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRControl).Top = 0
                End If
                'textboxprice
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1 + k_hight + hight4 + 20
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size3, FontStyle.Regular)
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Left = x01

                If k_cod = "False" Then
                    CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Visible = False
                    CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRControl).Top = 0
                End If
                'textboxpricevalue
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Top = y0 + hight2 + hight1 + k_hight + hight4 + 20
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Font = New Font(font, size3, FontStyle.Regular)
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Width = x03 - x01 - x02
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Left = x01
                If k_p = "False" Then
                    CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Visible = False
                    CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRControl).Top = 0
                End If

                Report_Form.PageHeight = bar_hight
                Report_Form.PageWidth = x03
                Report_Form.PrinterName = printer_list
                ' When GlobalVariables.u_par_kind equals the literal tested here, the item code is
                ' encoded as the barcode. Otherwise the unit barcode is used.
                If GlobalVariables.u_par_kind = "كود الصنف" Then
                    Report_Form.k_b_code.Text = dg.SelectedRows(0).Cells("k_code0").Value
                Else
                    Report_Form.k_b_code.Text = dg.SelectedRows(0).Cells("k_unit_barcode0").Value
                End If
                CType(Report_Form.k_name, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = dg.SelectedRows(0).Cells("k_name0").Value
                CType(Report_Form.wasf, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = dg.SelectedRows(0).Cells("wasf").Value
                CType(Report_Form.k_kode, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = dg.SelectedRows(0).Cells("k_code0").Value
                CType(Report_Form.k_price, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = s_curncy & " " & dg.SelectedRows(0).Cells("k_unit_price10").Value
                ' This replaces the printer_list value set above, so a single label goes to the
                ' printer held in GlobalVariables.u_par_printer.
                Report_Form.PrinterName = GlobalVariables.u_par_printer
                ' The count is read from the selected row now and kept in count2, so
                ' ReportOnStartPrint2 can apply it when printing actually begins.
                count2 = dg.SelectedRows(0).Cells("countt").Value
                AddHandler Report_Form.PrintingSystem.StartPrint, New PrintDocumentEventHandler(AddressOf ReportOnStartPrint2)
                ' With v_b_p checked the label opens in a preview and prints only from there.
                ' Otherwise it goes straight to the printer.
                If v_b_p.Checked = True Then
                    Report_Form.ShowPreview()

                Else
                    Report_Form.Print()

                End If


            Else
                Mod2.msgbox_f0("اختر صنف لطباعته ")


            End If

        End If
    End Sub
    ''' <summary>
    ''' Applies at print start the count taken from the row selected when the label was requested,
    ''' even if the selection changes while a preview is open.
    ''' </summary>
    Private Sub ReportOnStartPrint2(ByVal sender As Object, ByVal e As PrintDocumentEventArgs)
        ' An empty or non-numeric countt cell makes this conversion throw when printing starts,
        ' because no default of 1 is applied on this path.
        e.PrintDocument.PrinterSettings.Copies = CType(count2, Short)
    End Sub
End Class
