' Stand-in for DevExpress.XtraReports.UI.XtraReport, XtraReportExtensions (ShowPreview, Print) and
' ReportPrintTool (a preview window made before it is shown): a plain
' layout of the report's bands over the rows of DataSource/DataMember, not a renderer. Header bands come
' once, the Detail band once for each row (once when there is no data), the group footer after the rows;
' bound labels show the row's value, summaries are computed, pages break at the page height.
Namespace DevExpress.XtraReports.UI
    Public Class XtraReport
        Inherits Band
        Implements ISupportInitialize

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property ComponentStorage As New List(Of IComponent)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public ReadOnly Property FormattingRuleSheet As New List(Of FormattingRule)
        Public Property Margins As New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 2100
        Public Property PageHeight As Integer = 2970
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Landscape As Boolean
        Public Property ReportUnit As ReportUnit
        Public Property ScriptLanguage As ScriptLanguage
        Public Property SnapGridSize As Single
        Public Property Version As String
        Public Property DataAdapter As Object
        Public Property DataMember As String
        Public Property DataSource As Object
        Public Property PrinterName As String = ""
        Public ReadOnly Property PrintingSystem As New XtraPrinting.PrintingSystemBase

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' ---- layout ----
        Private pages As List(Of List(Of ReportItem))
        Private pageRows As List(Of DataRow)
        Private allRows As List(Of DataRow)
        Private y As Single

        Private Function BandOf(Of T As Band)() As T
            Return Bands.OfType(Of T)().FirstOrDefault()
        End Function

        ' The rows the Detail band repeats for, sorted by the Detail band's SortFields; Nothing without data.
        Private Function ReportRows() As List(Of DataRow)
            Dim table As DataTable = TryCast(DataSource, DataTable)
            Dim ds As DataSet = TryCast(DataSource, DataSet)
            If ds IsNot Nothing Then
                If Not String.IsNullOrEmpty(DataMember) AndAlso ds.Tables.Contains(DataMember) Then
                    table = ds.Tables(DataMember)
                ElseIf String.IsNullOrEmpty(DataMember) AndAlso ds.Tables.Count > 0 Then
                    table = ds.Tables(0)
                End If
            End If
            If table Is Nothing Then Return Nothing
            Dim view As New DataView(table)
            Dim detail = BandOf(Of DetailBand)()
            If detail IsNot Nothing Then
                Dim sort = String.Join(",", detail.SortFields.Where(Function(f) table.Columns.Contains(f.FieldName)) _
                    .Select(Function(f) "[" & f.FieldName & "]" & If(f.SortOrder = XRColumnSortOrder.Descending, " DESC", "")))
                If sort <> "" Then view.Sort = sort
            End If
            Return view.Cast(Of DataRowView)().Select(Function(r) r.Row).ToList()
        End Function

        Friend Function CreatePages() As List(Of List(Of ReportItem))
            RaiseBeforePrint()
            pages = New List(Of List(Of ReportItem))
            Dim rows = ReportRows()
            allRows = If(rows, New List(Of DataRow))
            Dim firstRow As DataRow = allRows.FirstOrDefault()
            NewPage(firstRow, BandOf(Of ReportHeaderBand)())
            If rows Is Nothing Then
                Place(BandOf(Of DetailBand)(), Nothing)
            Else
                For i = 0 To rows.Count - 1
                    Place(BandOf(Of DetailBand)(), rows(i), i)
                Next
            End If
            Dim lastRow As DataRow = allRows.LastOrDefault()
            Place(BandOf(Of GroupFooterBand)(), lastRow)
            EndPage(lastRow)
            FinishPages(pages)
            Return pages
        End Function

        Private Function FooterHeight() As Single
            Dim f = BandOf(Of PageFooterBand)()
            Return If(f Is Nothing, 0, f.HeightF)
        End Function

        Private Sub NewPage(row As DataRow, Optional reportHeader As Band = Nothing)
            pages.Add(New List(Of ReportItem))
            pageRows = New List(Of DataRow)
            y = 0
            Place(BandOf(Of TopMarginBand)(), row, -1, False)
            y = Margins.Top
            Place(reportHeader, row, -1, False)
            Place(BandOf(Of PageHeaderBand)(), row, -1, False)
        End Sub

        Private Sub EndPage(row As DataRow)
            y = PageHeight - Margins.Bottom - FooterHeight()
            Place(BandOf(Of PageFooterBand)(), row, -1, False)
            y = PageHeight - Margins.Bottom
            Place(BandOf(Of BottomMarginBand)(), row, -1, False)
        End Sub

        Private Sub Place(band As Band, row As DataRow, Optional index As Integer = -1, Optional mayBreak As Boolean = True)
            If band Is Nothing OrElse Not band.Visible Then Return
            If Not band.RaiseBeforePrint() Then Return
            If mayBreak AndAlso y + band.HeightF > PageHeight - Margins.Bottom - FooterHeight() AndAlso pageRows.Count > 0 Then
                EndPage(pageRows.Last())
                NewPage(row)
            End If
            If index >= 0 Then pageRows.Add(row)
            For Each c In band.Controls
                If Not c.Visible OrElse Not c.RaiseBeforePrint() Then Continue For
                Dim item As New ReportItem With {
                    .Control = c,
                    .Bounds = New RectangleF(Margins.Left + c.LocationFloat.X, y + c.LocationFloat.Y, c.SizeF.Width, c.SizeF.Height),
                    .Font = Resolve(c, band, Function(o) o.Font, Function(s) s.Font, Function(p) p.UseFont, Nothing),
                    .ForeColor = Resolve(c, band, Function(o) o.ForeColor, Function(s) s.ForeColor, Function(p) p.UseForeColor, Color.Empty),
                    .BackColor = Resolve(c, band, Function(o) o.BackColor, Function(s) s.BackColor, Function(p) p.UseBackColor, Color.Empty),
                    .Visible = True}
                If TypeOf c Is XRPageInfo Then
                    item.PageInfo = True
                ElseIf Not TypeOf c Is XRPictureBox Then
                    item.Text = ValueText(c, row, index)
                End If
                ApplyRules(c, row, item)
                If item.Visible Then pages.Last().Add(item)
            Next
            y += band.HeightF
        End Sub

        ' Its style's value (where StylePriority lets the style win), else its own; then the same for its band and the report.
        Private Function Resolve(Of V)(c As XRControl, band As Band, own As Func(Of XRControl, V), style As Func(Of XRControlStyle, V), useStyle As Func(Of StylePriority, Boolean), empty As V) As V
            For Each o As XRControl In {c, band, Me}
                Dim st = If(String.IsNullOrEmpty(o.StyleName), Nothing, StyleSheet.FirstOrDefault(Function(s) s.Name = o.StyleName))
                If st IsNot Nothing AndAlso useStyle(o.StylePriority) AndAlso Not Equals(style(st), empty) Then Return style(st)
                If Not Equals(own(o), empty) Then Return own(o)
            Next
            Return empty
        End Function

        Private Shared Function Binding(c As XRControl) As XRBinding
            Return c.DataBindings.LastOrDefault(Function(b) b.PropertyName = "Text")
        End Function

        ' "table.column" (or "table.x.column"): the column of the given row when it is of that table, else of its first row.
        Private Shared Function BoundValue(b As XRBinding, row As DataRow) As Object
            Dim parts = b.DataMember.Split("."c)
            Dim col = parts.Last()
            Dim table As DataTable = TryCast(b.DataSource, DataTable)
            Dim ds As DataSet = TryCast(b.DataSource, DataSet)
            If ds IsNot Nothing AndAlso parts.Length > 1 AndAlso ds.Tables.Contains(parts(0)) Then table = ds.Tables(parts(0))
            If table Is Nothing OrElse Not table.Columns.Contains(col) Then Return Nothing
            If row IsNot Nothing AndAlso row.Table Is table Then Return row(col)
            If table.Rows.Count > 0 Then Return table.Rows(0)(col)
            Return Nothing
        End Function

        Private Shared Function FormatValue(b As XRBinding, value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If b Is Nothing OrElse String.IsNullOrEmpty(b.FormatString) Then Return Convert.ToString(value)
            Return String.Format(b.FormatString, value)
        End Function

        Private Function ValueText(c As XRControl, row As DataRow, index As Integer) As String
            Dim b = Binding(c)
            Dim lbl = TryCast(c, XRLabel)
            If lbl IsNot Nothing AndAlso lbl.Summary IsNot Nothing AndAlso lbl.Summary.Running <> SummaryRunning.None Then
                Dim scope = If(lbl.Summary.Running = SummaryRunning.Page, pageRows, allRows)
                ' In the Detail band a summary runs up to the current row; elsewhere it covers its whole scope.
                Dim upTo = If(index < 0, scope.Count, If(scope Is pageRows, pageRows.Count, index + 1))
                If lbl.Summary.Func = SummaryFunc.RecordNumber Then Return FormatValue(b, upTo)
                If b Is Nothing Then Return c.Text
                Dim total As Decimal = 0
                Dim n = If(lbl.Summary.Func = SummaryFunc.RunningSum OrElse index < 0, upTo, scope.Count)
                For Each r In scope.Take(n)
                    Dim v = BoundValue(b, r)
                    Dim d As Decimal
                    If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso Decimal.TryParse(Convert.ToString(v), d) Then total += d
                Next
                Return FormatValue(b, total)
            End If
            If b IsNot Nothing Then Return FormatValue(b, BoundValue(b, row))
            Return c.Text
        End Function

        ' FormattingRules: a condition "[field] op value" on the current row sets colours and visibility.
        Private Shared Sub ApplyRules(c As XRControl, row As DataRow, item As ReportItem)
            For Each rule In c.FormattingRules
                Dim m = System.Text.RegularExpressions.Regex.Match(If(rule.Condition, ""), "^\s*\[(\w+)\]\s*(==|!=|<>|<=|>=|=|<|>)\s*(.*?)\s*$")
                If Not m.Success Then Continue For
                Dim left As String = ""
                If row IsNot Nothing AndAlso row.Table.Columns.Contains(m.Groups(1).Value) Then left = Convert.ToString(row(m.Groups(1).Value))
                Dim right = m.Groups(3).Value.Trim("'"c)
                Dim a, b As Double, cmp As Integer
                If Double.TryParse(left, a) AndAlso Double.TryParse(right, b) Then cmp = a.CompareTo(b) Else cmp = String.CompareOrdinal(left, right)
                Dim hit As Boolean
                Select Case m.Groups(2).Value
                    Case "==", "=" : hit = cmp = 0
                    Case "!=", "<>" : hit = cmp <> 0
                    Case "<=" : hit = cmp <= 0
                    Case ">=" : hit = cmp >= 0
                    Case "<" : hit = cmp < 0
                    Case ">" : hit = cmp > 0
                End Select
                If Not hit Then Continue For
                If rule.Formatting.BackColor <> Color.Empty Then item.BackColor = rule.Formatting.BackColor
                If rule.Formatting.ForeColor <> Color.Empty Then item.ForeColor = rule.Formatting.ForeColor
                If rule.Formatting.Visible IsNot Nothing AndAlso rule.Formatting.Visible.ToString() <> "Default" Then item.Visible = (rule.Formatting.Visible.ToString() = "True")
            Next
        End Sub

        ' Page numbers and dates, once the page count is known.
        Private Shared Sub FinishPages(list As List(Of List(Of ReportItem)))
            For p = 0 To list.Count - 1
                For Each item In list(p).Where(Function(i) i.PageInfo)
                    Dim pi = DirectCast(item.Control, XRPageInfo)
                    Dim fmt = If(String.IsNullOrEmpty(pi.Format), If(pi.PageInfo = XtraPrinting.PageInfo.DateTime, "{0}", "{0} / {1}"), pi.Format)
                    item.Text = If(pi.PageInfo = XtraPrinting.PageInfo.DateTime, String.Format(fmt, Date.Now), String.Format(fmt, p + 1, list.Count))
                Next
            Next
        End Sub

        Friend Sub DrawPage(g As Graphics, items As List(Of ReportItem))
            ' Pixels throughout: Mono's GDI+ misplaces text under other page units.
            g.PageUnit = GraphicsUnit.Pixel
            For Each item In items
                item.Draw(g, g.DpiX / Dpi)
            Next
        End Sub

        ' Raises StartPrint and prints the pages; False when the machine has no printer.
        Friend Function PrintPages(list As List(Of List(Of ReportItem))) As Boolean
            Dim doc As New System.Drawing.Printing.PrintDocument()
            Try
                If PrinterName <> "" Then doc.PrinterSettings.PrinterName = PrinterName
                If Not doc.PrinterSettings.IsValid Then doc.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            Catch
            End Try
            ' PageWidth/PageHeight are the page as printed (already swapped when Landscape).
            Dim w = CInt(PageWidth * 100 / Dpi), h = CInt(PageHeight * 100 / Dpi)
            doc.DefaultPageSettings.Landscape = Landscape
            doc.DefaultPageSettings.PaperSize = If(Landscape, New System.Drawing.Printing.PaperSize("Custom", h, w), New System.Drawing.Printing.PaperSize("Custom", w, h))
            doc.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
            doc.PrintController = New System.Drawing.Printing.StandardPrintController()
            PrintingSystem.OnStartPrint(New XtraPrinting.PrintDocumentEventArgs(doc))
            Dim hasPrinter As Boolean
            Try
                hasPrinter = System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0 AndAlso doc.PrinterSettings.IsValid
            Catch
                hasPrinter = False
            End Try
            If Not hasPrinter Then Return False
            Dim p = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          DrawPage(e.Graphics, list(p))
                                          p += 1
                                          e.HasMorePages = p < list.Count
                                      End Sub
            doc.Print()
            Return True
        End Function

        Friend Sub ShowPages(list As List(Of List(Of ReportItem)))
            Dim f As New ReportPreviewForm(Me, list)
            f.Show()
        End Sub
    End Class

    Public Module XtraReportExtensions
        ' Opens a non-modal preview window of the report.
        <System.Runtime.CompilerServices.Extension>
        Public Sub ShowPreview(report As XtraReport)
            report.ShowPages(report.CreatePages())
        End Sub

        ' Prints to the report's printer (or the default one); without a printer it shows the preview.
        <System.Runtime.CompilerServices.Extension>
        Public Sub Print(report As XtraReport)
            Dim list = report.CreatePages()
            If Not report.PrintPages(list) Then report.ShowPages(list)
        End Sub
    End Module

    Public Class ReportPrintTool
        Public ReadOnly Property PreviewForm As Form

        Public Sub New(report As XtraReport)
            PreviewForm = New ReportPreviewForm(report, report.CreatePages())
        End Sub

        Public Sub ShowPreview()
            PreviewForm.Show()
        End Sub
    End Class
End Namespace
