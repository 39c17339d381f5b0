' Stand-in for the DevExpress report preview window and drawing: each page is drawn plainly with
' System.Drawing (texts, fills, borders, pictures, Code 128 barcodes), and the preview window lists the
' texts it drew in reading order (DrawnText) so that a test can read them back.
Namespace DevExpress.XtraReports.UI
    ' One control as laid out on a page, in report units (1/Dpi inch).
    Friend Class ReportItem
        ''' <summary>
        ''' Draw first scales an item's bounds by k, then paints its fill, its picture, its barcode
        ''' or text, and its borders in that order; the preview form draws every page onto a 96-dpi
        ''' bitmap this way and collects the page's texts.
        ''' </summary>
        Public Control As XRControl
        Public Bounds As RectangleF
        Public Text As String
        Public Font As Font
        Public ForeColor As Color
        Public BackColor As Color
        Public Visible As Boolean
        Public PageInfo As Boolean

        ' k: device pixels per report unit.
        ' Code 128 bar/space widths of the values 0 to 105, six digits each.
        Private Const Code128 As String = "212222222122222221121223121322131222122213122312132212221213221312231212112232122132122231113222" &
            "123122123221223211221132221231213212223112312131311222321122321221312212322112322211212123212321" &
            "232121111323131123131321112313132113132311211313231113231311112133112331132131113123113321133121" &
            "313121211331231131213113213311213131311123311321331121312113312311332111314111221411431111111224" &
            "111422121124121421141122141221112214112412122114122411142112142211241211221114413111241112134111" &
            "111242121142121241114212124112124211411212421112421211212141214121412121111143111341131141114113" &
            "114311411113411311113141114131311141411131211412211214211232"

        Public Sub Draw(g As Graphics, k As Single)
            Dim c = Control
            Dim rc As New RectangleF(Bounds.X * k, Bounds.Y * k, Bounds.Width * k, Bounds.Height * k)
            If BackColor.A > 0 Then
                Using br As New SolidBrush(BackColor)
                    g.FillRectangle(br, rc)
                End Using
            End If
            Dim pic = TryCast(c, XRPictureBox)
            If pic IsNot Nothing AndAlso pic.Image IsNot Nothing Then
                Dim r = rc
                Dim w = pic.Image.Width * g.DpiX / 96, h = pic.Image.Height * g.DpiY / 96
                If pic.Sizing = XtraPrinting.ImageSizeMode.ZoomImage Then
                    Dim z = Math.Min(r.Width / w, r.Height / h)
                    r = New RectangleF(r.X + (r.Width - w * z) / 2, r.Y + (r.Height - h * z) / 2, w * z, h * z)
                ElseIf pic.Sizing <> XtraPrinting.ImageSizeMode.StretchImage Then
                    r = New RectangleF(r.X, r.Y, w, h)
                End If
                g.DrawImage(pic.Image, r)
            End If
            Dim fore = If(ForeColor = Color.Empty, Color.Black, ForeColor)
            Dim font = If(Me.Font, New Font("Times New Roman", 9.75!))
            Dim pad = c.Padding
            Dim inner = New RectangleF(rc.X + pad.Left * k, rc.Y + pad.Top * k,
                                       rc.Width - (pad.Left + pad.Right) * k, rc.Height - (pad.Top + pad.Bottom) * k)
            Dim bar = TryCast(c, XRBarCode)
            If bar IsNot Nothing AndAlso Not String.IsNullOrEmpty(Text) Then
                ' Code 128 set B: start, the characters, the check character, stop; bars and spaces alternate.
                Dim textH = If(bar.ShowText, font.GetHeight(g), 0)
                ' Only character set B is drawn here: characters outside printable ASCII become
                ' value 31 instead of switching to another set, as the DevExpress Code 128
                ' generator can.
                Dim values = Text.Select(Function(ch) If(AscW(ch) >= 32 AndAlso AscW(ch) < 127, AscW(ch) - 32, 31)).ToList()
                Dim check = 104
                For i = 0 To values.Count - 1
                    check += (i + 1) * values(i)
                Next
                Dim widths = String.Concat({104}.Concat(values).Concat({check Mod 103}).Select(Function(v) Code128.Substring(v * 6, 6))) & "2331112"
                Dim m = inner.Width / widths.Sum(Function(ch) AscW(ch) - 48)
                Dim x = inner.X
                Using br As New SolidBrush(fore)
                    For i = 0 To widths.Length - 1
                        Dim w = (AscW(widths(i)) - 48) * m
                        If i Mod 2 = 0 Then g.FillRectangle(br, x, inner.Y, w, inner.Height - textH)
                        x += w
                    Next
                End Using
                If bar.ShowText Then DrawText(g, Text, font, fore, New RectangleF(inner.X, inner.Bottom - textH, inner.Width, textH), c)
            ElseIf pic Is Nothing AndAlso Not String.IsNullOrEmpty(Text) Then
                DrawText(g, Text, font, fore, inner, c)
            End If
            If c.Borders <> XtraPrinting.BorderSide.None Then
                Using pen As New Pen(If(c.BorderColor = Color.Empty, Color.Black, c.BorderColor), c.BorderWidth * g.DpiX / 96)
                    Dim r = rc
                    If (c.Borders And XtraPrinting.BorderSide.Left) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom)
                    If (c.Borders And XtraPrinting.BorderSide.Top) <> 0 Then g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top)
                    If (c.Borders And XtraPrinting.BorderSide.Right) <> 0 Then g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom)
                    If (c.Borders And XtraPrinting.BorderSide.Bottom) <> 0 Then g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
                End Using
            End If
        End Sub

        Private Shared Sub DrawText(g As Graphics, text As String, font As Font, fore As Color, r As RectangleF, c As XRControl)
            Dim a = CInt(c.TextAlignment)
            Dim align() = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
            Using sf As New StringFormat(), br As New SolidBrush(fore)
                sf.Alignment = align(a Mod 3)
                sf.LineAlignment = align(a \ 3)
                ' Only Yes reverses the text here, so Inherit is drawn left to right, unlike
                ' DevExpress, where Inherit takes the parent's direction.
                If c.RightToLeft = RightToLeft.Yes Then
                    sf.FormatFlags = StringFormatFlags.DirectionRightToLeft
                    sf.Alignment = align(2 - a Mod 3)
                End If
                ' A box one line high does not wrap (the fonts here are wider than the designer's).
                If Not c.WordWrap OrElse r.Height < 2 * font.GetHeight(g) Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
                g.DrawString(text, font, br, r, sf)
            End Using
        End Sub
    End Class

    ' The non-modal preview window ShowPreview opens.
    Public Class ReportPreviewForm
        Inherits Form

        Public ReadOnly Property Report As XtraReport
        ' Every text drawn, page by page, each page in reading order (top to bottom, right to left).
        Public ReadOnly Property DrawnText As New List(Of String)
        Private ReadOnly pages As List(Of List(Of ReportItem))

        Friend Sub New(report As XtraReport, pages As List(Of List(Of ReportItem)))
            Me.Report = report
            Me.pages = pages
            Text = "معاينة الطباعة - " & report.GetType().Name
            Size = New Size(900, 700)
            Dim tools As New ToolStrip()
            Dim printButton = tools.Items.Add("طباعة")
            AddHandler printButton.Click, Sub()
                                              If Not report.PrintPages(pages) Then MessageBox.Show("لا توجد طابعة على هذا الجهاز")
                                          End Sub
            Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}
            For Each items In pages
                Dim bmp As New Bitmap(Math.Max(1, CInt(report.PageWidth * 96 / report.Dpi)), Math.Max(1, CInt(report.PageHeight * 96 / report.Dpi)))
                bmp.SetResolution(96, 96)
                Using g = Graphics.FromImage(bmp)
                    g.Clear(Color.White)
                    report.DrawPage(g, items)
                End Using
                flow.Controls.Add(New PictureBox With {.Image = bmp, .Size = bmp.Size, .BorderStyle = BorderStyle.FixedSingle})
                DrawnText.AddRange(ReadingOrder(items).Where(Function(i) Not String.IsNullOrEmpty(i.Text)).Select(Function(i) i.Text))
            Next
            Controls.Add(flow)
            Controls.Add(tools)
        End Sub

        ' Lines are items whose tops lie within 1 mm of the line's first item; each line right to left.
        Private Shared Function ReadingOrder(items As List(Of ReportItem)) As List(Of ReportItem)
            Dim result As New List(Of ReportItem)
            Dim rest = items.OrderBy(Function(i) i.Bounds.Top).ToList()
            While rest.Count > 0
                Dim top = rest(0).Bounds.Top
                Dim line = rest.Where(Function(i) i.Bounds.Top < top + 10).ToList()
                result.AddRange(line.OrderByDescending(Function(i) i.Bounds.Right))
                rest = rest.Except(line).ToList()
            End While
            Return result
        End Function
    End Class
End Namespace
