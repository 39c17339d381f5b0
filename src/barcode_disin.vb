' Lets the user design a barcode label. It loads installed fonts and printers into lists, reads
' the barcode settings table into DataSet1, binds each setting to a control, and restyles the
' sample controls whenever a font or size changes. Saving pushes the bound edits back to the table
' and stores the chosen barcode kind in u_par_kind. The preview button saves first, then builds a
' bar1 report whose fields are stacked down the label from the margins and heights, and shows it
' for printing.
Imports System.Drawing.Text
Imports DevExpress.XtraReports.UI
Public Class barcode_disin
    ''' <summary>
    ''' Holds the "bar" table filled by b_Open; the control bindings, save and the preview all work
    ''' through it.
    ''' </summary>
    Dim DataSet1 As New DataSet
    ''' <summary>
    ''' Set by b_Open and reused by save, so save only works after b_Open has run and the command
    ''' builder derives its update commands from this same select.
    ''' </summary>
    Dim SQLstr_bar As String = ""
    Private Sub BindCombo()
        Dim InstalledFonts As New InstalledFontCollection
        ' Owner drawing lets font_DrawItem render each family name in its own typeface, with every
        ' row kept at 20 pixels high.
        font.DrawMode = DrawMode.OwnerDrawFixed
        font.Font = New Drawing.Font("Microsoft Sans Serif, 11.25pt", 11.25!)
        font.ItemHeight = 20
        Dim fFamily As FontFamily
        For Each fFamily In InstalledFonts.Families
            font.Items.Add(fFamily.Name)
        Next
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub barcode_disin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The font and printer lists are filled before b_Open binds their text, so stored names
        ' can be shown; stil runs last so the samples use the loaded font and sizes.
        BindCombo()
        p_list()
        b_Open()
        stil()
    End Sub

    Sub stil()
        ' An error on any one font assignment is skipped and the remaining lines still run.
        On Error Resume Next
        b_adress.Font = New Font(font.Text, adress_size.EditValue, FontStyle.Regular)
        k_name.Font = New Font(font.Text, k_name_size.EditValue, FontStyle.Regular)
        k_kode.Font = New Font(font.Text, k_price_size.EditValue, FontStyle.Regular)
        k_price.Font = New Font(font.Text, k_price_size.EditValue, FontStyle.Regular)
    End Sub
    Private Sub b_Open()
        Try
            SQLstr_bar = "SELECT * FROM barcode"
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_bar, Conn)
            ' Clearing before filling keeps a repeated load from piling duplicate rows into "bar".
            DataSet1.Clear()
            da.Fill(DataSet1, "bar")
            ' Each binding follows the binding context's current row of "bar", which starts at the
            ' first row.
            top_marg.DataBindings.Add("EditValue", DataSet1, "bar.top_marg")
            left_marg.DataBindings.Add("EditValue", DataSet1, "bar.left_marg")
            bar_wide.DataBindings.Add("EditValue", DataSet1, "bar.bar_wide")
            bar_hight.DataBindings.Add("EditValue", DataSet1, "bar.bar_hight")
            b_adress.DataBindings.Add("text", DataSet1, "bar.b_adress")
            k_name.DataBindings.Add("Checked", DataSet1, "bar.k_name")
            k_kode.DataBindings.Add("Checked", DataSet1, "bar.k_kode")
            k_price.DataBindings.Add("Checked", DataSet1, "bar.k_price")
            font.DataBindings.Add("Text", DataSet1, "bar.font")
            adress_size.DataBindings.Add("EditValue", DataSet1, "bar.adress_size")
            k_name_size.DataBindings.Add("EditValue", DataSet1, "bar.k_name_size")
            k_price_size.DataBindings.Add("EditValue", DataSet1, "bar.k_price_size")
            printer_list.DataBindings.Add("text", DataSet1, "bar.printer_list")
            adress_hight.DataBindings.Add("EditValue", DataSet1, "bar.adress_hight")
            b_hight.DataBindings.Add("EditValue", DataSet1, "bar.b_hight")
            k_name_hight.DataBindings.Add("EditValue", DataSet1, "bar.k_name_hight")
            curncy.DataBindings.Add("text", DataSet1, "bar.curncy")
            r_marg.DataBindings.Add("EditValue", DataSet1, "bar.r_marg")
            wasf_hight.DataBindings.Add("EditValue", DataSet1, "bar.wasf_hight")
            wasf.DataBindings.Add("Checked", DataSet1, "bar.wasf")
            par_kind.DataBindings.Add("Text", DataSet1, "bar.par_kind")
        Catch ex As Exception
            MsgBox(ex.ToString)

            ' Bindings added before the failure stay in place; the rest are not added.
            Conn.Close()
            Exit Sub
        End Try
    End Sub
    Sub save()
        Try
            Dim ds As New DataSet
            Dim dss As New DataSet
            Dim da As New SqlClient.SqlDataAdapter(SQLstr_bar, Conn)
            Dim cb As SqlClient.SqlCommandBuilder = New SqlClient.SqlCommandBuilder(da)
            ' Commits the value still being edited in a bound control into DataSet1, otherwise
            ' HasChanges would miss it.
            Me.BindingContext(DataSet1, "bar").EndCurrentEdit()
            If DataSet1.HasChanges Then
                ds = DataSet1.GetChanges
                'بيانات معدله
                dss = ds.GetChanges(DataRowState.Modified)
                If dss IsNot Nothing Then
                    ' Modified, added and deleted rows are sent in that order through the same
                    ' adapter and command builder.
                    da.Update(dss.Tables(0))
                End If
                'بيانات مضافه
                dss = ds.GetChanges(DataRowState.Added)
                If dss IsNot Nothing Then
                    da.Update(dss.Tables(0))
                End If
                'بيانات محذوفه
                dss = ds.GetChanges(DataRowState.Deleted)
                If dss IsNot Nothing Then
                    da.Update(dss.Tables(0))
                End If
                ' Marks every row unchanged so the next save sends only newer edits; on an error
                ' this line is skipped and the changes stay pending.
                DataSet1.AcceptChanges()
            End If
        Catch ex As Exception
            msgbox_f0("حدث خطأ غير معروف أثناء تخزين البيانات يرجى التدقيق والمحاوله مره أخرى ")
            Conn.Close()
        End Try
        ' Runs whether or not the save succeeded; the preview reads this value to pick its sample
        ' code.
        u_par_kind = par_kind.Text
    End Sub
    Sub p_list()
        'تحميل الطابعات وتحديد افتراضى 
        Try
            Dim pri As String
            For Each pri In System.Drawing.Printing.PrinterSettings.InstalledPrinters() 'استدعاء قائمة الطابعات
                printer_list.Items.Add(pri) 'إضافة الطابعات إلى قائمة الطابعات
            Next pri
        Catch : msgbox_f0("يجب تحديد طابعة إفتراضة في الويندوز لقرائة الطابعات ")
            Conn.Close() : End Try
        ' Picks the first printer so the list always has a value; the later binding in b_Open may
        ' replace it with the stored printer name.
        If printer_list.Items.Count > 0 Then
            printer_list.SelectedIndex = 0
        End If
    End Sub
    Private Sub font_DrawItem(sender As Object, e As DrawItemEventArgs) Handles font.DrawItem
        'Draw the background of the ComboBox control for each item.
        e.DrawBackground()
        If (e.State And DrawItemState.Focus) <> 0 Then
            e.DrawFocusRectangle()
        End If

        Dim myBrush As Brush = Nothing

        Try
            myBrush = New SolidBrush(e.ForeColor)

            Dim Str As String = CType(font.Items(e.Index), String)

            Dim family As New FontFamily(Str)

            Dim disFont As Font
            ' Tries regular, then bold, then italic, so families lacking a regular face are still
            ' drawn at 14 points.
            If family.IsStyleAvailable(FontStyle.Regular) = True Then
                disFont = New Font(family, 14, FontStyle.Regular)

            ElseIf family.IsStyleAvailable(FontStyle.Bold) = True Then
                disFont = New Font(family, 14, FontStyle.Bold)

            ElseIf family.IsStyleAvailable(FontStyle.Italic) = True Then
                disFont = New Font(family, 14, FontStyle.Italic)

            End If
            e.Graphics.DrawString(Str, disFont, myBrush, e.Bounds)
            ' Font and family are disposed per item because this runs for every row drawn.
            If disFont IsNot Nothing Then disFont.Dispose()
            family.Dispose()
        Finally
            If myBrush IsNot Nothing Then
                myBrush.Dispose()
            End If
            myBrush = Nothing
        End Try
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ' Saving first makes the table and u_par_kind match what is on screen before the report is
        ' built.
        save()
        Dim ba1 As New bar1
        Dim tem_p As String = Application.StartupPath & "\reports\s_par.repx"
        ba1.b_adress.Text = b_adress.Text
        ba1.b_adress.Height = adress_hight.EditValue
        ba1.b_adress.Top = top_marg.EditValue
        ba1.b_adress.Font = New Font(font.Text, adress_size.EditValue, FontStyle.Regular)
        ' Usable width is label width minus both margins, for example 400 - 10 - 10 = 380.
        ba1.b_adress.Width = CInt(bar_wide.EditValue) - CInt(left_marg.EditValue) - CInt(r_marg.EditValue)
        ba1.b_adress.Left = left_marg.EditValue

        ' One barcode kind gets a five-digit sample code, every other kind a thirteen-digit
        ' sample.
        If u_par_kind = "كود الصنف" Then
            ba1.k_b_code.Text = "99999"
        Else
            ba1.k_b_code.Text = "1234567891234"
        End If

        ba1.k_b_code.Height = b_hight.EditValue
        ' The barcode sits under the address, for example top margin 5 plus address height 20
        ' gives 25.
        ba1.k_b_code.Top = CInt(top_marg.EditValue) + CInt(adress_hight.EditValue)
        ba1.k_b_code.Width = CInt(bar_wide.EditValue) - CInt(left_marg.EditValue) - CInt(r_marg.EditValue)
        ba1.k_b_code.Left = left_marg.EditValue

        ba1.k_name.Text = k_name.Text
        ' The name starts below the address and the barcode; with 5, 20 and 60 it is at 85.
        ba1.k_name.Top = CInt(top_marg.EditValue) + CInt(b_hight.EditValue) + CInt(adress_hight.EditValue)

        ba1.k_name.Font = New Font(font.Text, k_name_size.EditValue, FontStyle.Regular)
        ba1.k_name.Width = CInt(bar_wide.EditValue) - CInt(left_marg.EditValue) - CInt(r_marg.EditValue)
        ba1.k_name.Left = left_marg.EditValue

        ' A hidden field is moved to top 0, but the fields below keep their computed positions.
        If k_name.Checked = False Then
            ba1.k_name.Visible = False
            ba1.k_name.Top = 0
        End If


        ba1.wasf.Text = wasf.Text
        ' The description goes under the name, so adding the name height of 15 to the example
        ' gives 100.
        ba1.wasf.Top = CInt(top_marg.EditValue) + CInt(b_hight.EditValue) + CInt(adress_hight.EditValue) + CInt(k_name_hight.EditValue)
        ba1.wasf.Font = New Font(font.Text, k_name_size.EditValue, FontStyle.Regular)
        ba1.wasf.Width = CInt(bar_wide.EditValue) - CInt(left_marg.EditValue) - CInt(r_marg.EditValue)
        ba1.wasf.Left = left_marg.EditValue

        If wasf.Checked = False Then
            ba1.wasf.Visible = False
            ba1.wasf.Top = 0
        End If

        ba1.k_kode.Text = k_kode.Text
        ' Code and price share this top, 20 units below the description, so they print on the same
        ' line.
        ba1.k_kode.Top = CInt(top_marg.EditValue) + CInt(b_hight.EditValue) + CInt(adress_hight.EditValue) + CInt(k_name_hight.EditValue) + CInt(wasf_hight.EditValue) + 20
        ba1.k_kode.Font = New Font(font.Text, k_price_size.EditValue, FontStyle.Regular)
        ba1.k_kode.Width = CInt(bar_wide.EditValue) - CInt(left_marg.EditValue) - CInt(r_marg.EditValue)
        ba1.k_kode.Left = left_marg.EditValue

        If k_kode.Checked = False Then
            ba1.k_kode.Visible = False
            ba1.k_kode.Top = 0
        End If

        ' The currency text comes before the price with a space, so "$" and "5" give "$ 5".
        ba1.k_price.Text = curncy.Text & " " & k_price.Text
        ba1.k_price.Top = CInt(top_marg.EditValue) + CInt(b_hight.EditValue) + CInt(adress_hight.EditValue) + CInt(k_name_hight.EditValue) + CInt(wasf_hight.EditValue) + 20
        ba1.k_price.Font = New Font(font.Text, k_price_size.EditValue, FontStyle.Regular)
        ba1.k_price.Width = CInt(bar_wide.EditValue) - CInt(left_marg.EditValue) - CInt(r_marg.EditValue)
        ba1.k_price.Left = left_marg.EditValue

        If k_price.Checked = False Then
            ba1.k_price.Visible = False
            ba1.k_price.Top = 0
        End If

        ' The report page takes the label's height and width, so each page is one label.
        ba1.PageHeight = bar_hight.EditValue
        ba1.PageWidth = bar_wide.EditValue
        ba1.PrinterName = printer_list.Text
        ' Every print started from the preview is forced to a single copy by ReportOnStartPrint.
        AddHandler ba1.PrintingSystem.StartPrint, AddressOf ReportOnStartPrint
        ba1.ShowPreview()
    End Sub

    Private Sub ReportOnStartPrint(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.PrintDocumentEventArgs)
        e.PrintDocument.PrinterSettings.Copies = 1
    End Sub

    ''' <summary>
    ''' Each size or font change restyles the sample controls at once through stil.
    ''' </summary>
    Private Sub adress_size_EditValueChanged(sender As Object, e As EventArgs) Handles adress_size.EditValueChanged
        stil()
    End Sub

    Private Sub k_name_size_EditValueChanged(sender As Object, e As EventArgs) Handles k_name_size.EditValueChanged
        stil()
    End Sub
    Private Sub k_price_size_EditValueChanged(sender As Object, e As EventArgs) Handles k_price_size.EditValueChanged
        stil()
    End Sub

    Private Sub font_SelectedIndexChanged(sender As Object, e As EventArgs) Handles font.SelectedIndexChanged
        stil()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim mylink As String = "https://tutorials.example/watch?v=barcode-labels"
        System.Diagnostics.Process.Start(mylink)
    End Sub
End Class
