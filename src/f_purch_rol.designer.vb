<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f_purch_rol
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Code128Generator3 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_purch_rol))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.sf_k_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_count = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_sale = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Lbl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBar1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel48 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_name = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.sf_k_name, Me.sf_count, Me.sf_sale, Me.sf_total})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 66.00001!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'sf_k_name
        '
        Me.sf_k_name.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_k_name.Dpi = 254.0!
        Me.sf_k_name.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.sf_k_name.LocationFloat = New DevExpress.Utils.PointFloat(366.8744!, 0.0!)
        Me.sf_k_name.Name = "sf_k_name"
        Me.sf_k_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sf_k_name.SizeF = New System.Drawing.SizeF(353.9017!, 66.00001!)
        Me.sf_k_name.StylePriority.UseBorders = False
        Me.sf_k_name.StylePriority.UseFont = False
        Me.sf_k_name.StylePriority.UseTextAlignment = False
        Me.sf_k_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_count
        '
        Me.sf_count.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_count.Dpi = 254.0!
        Me.sf_count.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.sf_count.LocationFloat = New DevExpress.Utils.PointFloat(252.8744!, 0.0!)
        Me.sf_count.Name = "sf_count"
        Me.sf_count.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sf_count.SizeF = New System.Drawing.SizeF(116.1787!, 66.0!)
        Me.sf_count.StylePriority.UseBorders = False
        Me.sf_count.StylePriority.UseFont = False
        Me.sf_count.StylePriority.UseTextAlignment = False
        Me.sf_count.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_sale
        '
        Me.sf_sale.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_sale.Dpi = 254.0!
        Me.sf_sale.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.sf_sale.LocationFloat = New DevExpress.Utils.PointFloat(137.19!, 0.0!)
        Me.sf_sale.Name = "sf_sale"
        Me.sf_sale.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sf_sale.SizeF = New System.Drawing.SizeF(118.6844!, 66.0!)
        Me.sf_sale.StylePriority.UseBorders = False
        Me.sf_sale.StylePriority.UseFont = False
        Me.sf_sale.StylePriority.UseTextAlignment = False
        Me.sf_sale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_total
        '
        Me.sf_total.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_total.Dpi = 254.0!
        Me.sf_total.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.sf_total.LocationFloat = New DevExpress.Utils.PointFloat(5.445808!, 0.0!)
        Me.sf_total.Name = "sf_total"
        Me.sf_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sf_total.SizeF = New System.Drawing.SizeF(135.0555!, 66.0!)
        Me.sf_total.StylePriority.UseBorders = False
        Me.sf_total.StylePriority.UseFont = False
        Me.sf_total.StylePriority.UseTextAlignment = False
        Me.sf_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 24.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.ac_name, Me.xrLabel13, Me.xrLabel12, Me.xrLabel11, Me.xrLabel10, Me.Lbl3, Me.xrLabel1, Me.xrLabel17, Me.Lbl2, Me.Pic, Me.Lbl1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 533.413!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'xrLabel13
        '
        Me.xrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(5.445808!, 471.8996!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(135.0555!, 58.42007!)
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "إجمالي"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel12
        '
        Me.xrLabel12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel12.Dpi = 254.0!
        Me.xrLabel12.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(137.19!, 471.8806!)
        Me.xrLabel12.Name = "xrLabel12"
        Me.xrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel12.SizeF = New System.Drawing.SizeF(118.6844!, 58.42004!)
        Me.xrLabel12.StylePriority.UseBorders = False
        Me.xrLabel12.StylePriority.UseFont = False
        Me.xrLabel12.StylePriority.UseTextAlignment = False
        Me.xrLabel12.Text = "السعر"
        Me.xrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel11
        '
        Me.xrLabel11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel11.Dpi = 254.0!
        Me.xrLabel11.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(252.8744!, 471.8806!)
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(116.1787!, 58.41995!)
        Me.xrLabel11.StylePriority.UseBorders = False
        Me.xrLabel11.StylePriority.UseFont = False
        Me.xrLabel11.StylePriority.UseTextAlignment = False
        Me.xrLabel11.Text = "الكمية"
        Me.xrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel10
        '
        Me.xrLabel10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(366.8744!, 471.8806!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(353.9017!, 58.42004!)
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "إسم الصنف"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl3
        '
        Me.Lbl3.CanGrow = False
        Me.Lbl3.Dpi = 254.0!
        Me.Lbl3.Font = New System.Drawing.Font("justagain DIN", 10.5!)
        Me.Lbl3.LocationFloat = New DevExpress.Utils.PointFloat(22.0!, 356.0866!)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl3.SizeF = New System.Drawing.SizeF(487.3113!, 57.81799!)
        Me.Lbl3.StylePriority.UseFont = False
        Me.Lbl3.StylePriority.UseTextAlignment = False
        Me.Lbl3.Text = "Lbl3"
        Me.Lbl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel1
        '
        Me.xrLabel1.Dpi = 254.0!
        Me.xrLabel1.Font = New System.Drawing.Font("justagain DIN", 10.5!)
        Me.xrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(509.3113!, 356.0866!)
        Me.xrLabel1.Name = "xrLabel1"
        Me.xrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel1.SizeF = New System.Drawing.SizeF(211.6666!, 57.97601!)
        Me.xrLabel1.StylePriority.UseFont = False
        Me.xrLabel1.StylePriority.UseTextAlignment = False
        Me.xrLabel1.Text = ": الـتـــــاريــخ"
        Me.xrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("justagain DIN", 10.5!)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(509.3113!, 297.6666!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(211.6666!, 58.42!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = ": شراء رقم"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl2
        '
        Me.Lbl2.CanGrow = False
        Me.Lbl2.Dpi = 254.0!
        Me.Lbl2.Font = New System.Drawing.Font("justagain DIN", 10.5!)
        Me.Lbl2.LocationFloat = New DevExpress.Utils.PointFloat(22.0!, 297.6666!)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl2.SizeF = New System.Drawing.SizeF(487.3113!, 58.41998!)
        Me.Lbl2.StylePriority.UseFont = False
        Me.Lbl2.StylePriority.UseTextAlignment = False
        Me.Lbl2.Text = "Lbl2"
        Me.Lbl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(220.7218!, 34.0!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(254.0!, 179.9167!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'Lbl1
        '
        Me.Lbl1.CanGrow = False
        Me.Lbl1.Dpi = 254.0!
        Me.Lbl1.Font = New System.Drawing.Font("Monotype Koufi", 13.0!)
        Me.Lbl1.LocationFloat = New DevExpress.Utils.PointFloat(46.99999!, 223.3716!)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl1.SizeF = New System.Drawing.SizeF(606.7219!, 74.29497!)
        Me.Lbl1.StylePriority.UseFont = False
        Me.Lbl1.StylePriority.UseTextAlignment = False
        Me.Lbl1.Text = "Lbl1"
        Me.Lbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel46, Me.Lbl11, Me.Lbl9, Me.XrLabel49, Me.Lbl6, Me.XrBar1, Me.XrLabel2, Me.Lbl8, Me.XrLabel47, Me.XrLabel48, Me.XrLabel50, Me.Lbl4, Me.XrLabel52, Me.Lbl5, Me.XrLabel58, Me.user, Me.Lbl12, Me.Lbl16, Me.XrLabel67, Me.XrLabel60, Me.XrLabel44, Me.Lbl10})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 565.1601!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel46
        '
        Me.XrLabel46.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel46.CanGrow = False
        Me.XrLabel46.Dpi = 254.0!
        Me.XrLabel46.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel46.LocationFloat = New DevExpress.Utils.PointFloat(207.4926!, 116.8401!)
        Me.XrLabel46.Name = "XrLabel46"
        Me.XrLabel46.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel46.SizeF = New System.Drawing.SizeF(161.5605!, 58.42004!)
        Me.XrLabel46.StylePriority.UseBorders = False
        Me.XrLabel46.StylePriority.UseFont = False
        Me.XrLabel46.StylePriority.UseTextAlignment = False
        Me.XrLabel46.Text = ": الصافي"
        Me.XrLabel46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl11
        '
        Me.Lbl11.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Lbl11.CanGrow = False
        Me.Lbl11.Dpi = 254.0!
        Me.Lbl11.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 116.8401!)
        Me.Lbl11.Name = "Lbl11"
        Me.Lbl11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl11.SizeF = New System.Drawing.SizeF(202.047!, 58.42003!)
        Me.Lbl11.StylePriority.UseBorders = False
        Me.Lbl11.StylePriority.UseFont = False
        Me.Lbl11.StylePriority.UseTextAlignment = False
        Me.Lbl11.Text = "Lbl11"
        Me.Lbl11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl9
        '
        Me.Lbl9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl9.CanGrow = False
        Me.Lbl9.Dpi = 254.0!
        Me.Lbl9.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl9.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 175.2601!)
        Me.Lbl9.Name = "Lbl9"
        Me.Lbl9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl9.SizeF = New System.Drawing.SizeF(202.047!, 58.41998!)
        Me.Lbl9.StylePriority.UseBorders = False
        Me.Lbl9.StylePriority.UseFont = False
        Me.Lbl9.StylePriority.UseTextAlignment = False
        Me.Lbl9.Text = "Lbl9"
        Me.Lbl9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel49
        '
        Me.XrLabel49.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel49.CanGrow = False
        Me.XrLabel49.Dpi = 254.0!
        Me.XrLabel49.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(207.4926!, 175.2601!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(161.5605!, 58.42004!)
        Me.XrLabel49.StylePriority.UseBorders = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = ": المدفوع"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl6
        '
        Me.Lbl6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Lbl6.CanGrow = False
        Me.Lbl6.Dpi = 254.0!
        Me.Lbl6.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl6.LocationFloat = New DevExpress.Utils.PointFloat(366.8744!, 116.8401!)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl6.SizeF = New System.Drawing.SizeF(185.5971!, 58.42!)
        Me.Lbl6.StylePriority.UseBorders = False
        Me.Lbl6.StylePriority.UseFont = False
        Me.Lbl6.StylePriority.UseTextAlignment = False
        Me.Lbl6.Text = "Lbl6"
        Me.Lbl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrBar1
        '
        Me.XrBar1.Dpi = 254.0!
        Me.XrBar1.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.XrBar1.LocationFloat = New DevExpress.Utils.PointFloat(369.0531!, 292.1001!)
        Me.XrBar1.Module = 5.08!
        Me.XrBar1.Name = "XrBar1"
        Me.XrBar1.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.XrBar1.ShowText = False
        Me.XrBar1.SizeF = New System.Drawing.SizeF(368.9469!, 58.41989!)
        Me.XrBar1.StylePriority.UseFont = False
        Me.XrBar1.Symbology = Code128Generator3
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 496.3683!)
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(728.0!, 62.32074!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "-------"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl8
        '
        Me.Lbl8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl8.CanGrow = False
        Me.Lbl8.Dpi = 254.0!
        Me.Lbl8.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl8.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 8.074442E-05!)
        Me.Lbl8.Name = "Lbl8"
        Me.Lbl8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl8.SizeF = New System.Drawing.SizeF(202.0468!, 58.41996!)
        Me.Lbl8.StylePriority.UseBorders = False
        Me.Lbl8.StylePriority.UseFont = False
        Me.Lbl8.StylePriority.UseTextAlignment = False
        Me.Lbl8.Text = "Lbl8"
        Me.Lbl8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel47
        '
        Me.XrLabel47.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel47.Dpi = 254.0!
        Me.XrLabel47.Font = New System.Drawing.Font("justagain DIN", 9.5!)
        Me.XrLabel47.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 350.52!)
        Me.XrLabel47.Multiline = True
        Me.XrLabel47.Name = "XrLabel47"
        Me.XrLabel47.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel47.SizeF = New System.Drawing.SizeF(732.5541!, 83.52768!)
        Me.XrLabel47.StylePriority.UseBorders = False
        Me.XrLabel47.StylePriority.UseFont = False
        Me.XrLabel47.StylePriority.UseTextAlignment = False
        Me.XrLabel47.Text = "نرحب بكم في فروعنا ، سعدنا بكم شرفونا بزيارتكم مرة اخرى"
        Me.XrLabel47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel48
        '
        Me.XrLabel48.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel48.CanGrow = False
        Me.XrLabel48.Dpi = 254.0!
        Me.XrLabel48.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel48.LocationFloat = New DevExpress.Utils.PointFloat(207.4926!, 0.0!)
        Me.XrLabel48.Name = "XrLabel48"
        Me.XrLabel48.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel48.SizeF = New System.Drawing.SizeF(161.5605!, 58.41996!)
        Me.XrLabel48.StylePriority.UseBorders = False
        Me.XrLabel48.StylePriority.UseFont = False
        Me.XrLabel48.StylePriority.UseTextAlignment = False
        Me.XrLabel48.Text = ": الإجمالي"
        Me.XrLabel48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel50
        '
        Me.XrLabel50.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel50.CanGrow = False
        Me.XrLabel50.Dpi = 254.0!
        Me.XrLabel50.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel50.LocationFloat = New DevExpress.Utils.PointFloat(552.4714!, 0.0!)
        Me.XrLabel50.Name = "XrLabel50"
        Me.XrLabel50.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel50.SizeF = New System.Drawing.SizeF(168.3047!, 58.42004!)
        Me.XrLabel50.StylePriority.UseBorders = False
        Me.XrLabel50.StylePriority.UseFont = False
        Me.XrLabel50.StylePriority.UseTextAlignment = False
        Me.XrLabel50.Text = ":نـقدي"
        Me.XrLabel50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl4
        '
        Me.Lbl4.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.Lbl4.CanGrow = False
        Me.Lbl4.Dpi = 254.0!
        Me.Lbl4.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.LocationFloat = New DevExpress.Utils.PointFloat(366.8744!, 0.0!)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl4.SizeF = New System.Drawing.SizeF(185.5971!, 58.42001!)
        Me.Lbl4.StylePriority.UseBorders = False
        Me.Lbl4.StylePriority.UseFont = False
        Me.Lbl4.StylePriority.UseTextAlignment = False
        Me.Lbl4.Text = "Lbl4"
        Me.Lbl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel52
        '
        Me.XrLabel52.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel52.CanGrow = False
        Me.XrLabel52.Dpi = 254.0!
        Me.XrLabel52.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel52.LocationFloat = New DevExpress.Utils.PointFloat(552.4717!, 58.42004!)
        Me.XrLabel52.Name = "XrLabel52"
        Me.XrLabel52.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel52.SizeF = New System.Drawing.SizeF(168.3046!, 58.41997!)
        Me.XrLabel52.StylePriority.UseBorders = False
        Me.XrLabel52.StylePriority.UseFont = False
        Me.XrLabel52.StylePriority.UseTextAlignment = False
        Me.XrLabel52.Text = ":شبكة"
        Me.XrLabel52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl5
        '
        Me.Lbl5.CanGrow = False
        Me.Lbl5.Dpi = 254.0!
        Me.Lbl5.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl5.LocationFloat = New DevExpress.Utils.PointFloat(366.8744!, 58.42004!)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl5.SizeF = New System.Drawing.SizeF(185.5971!, 58.42001!)
        Me.Lbl5.StylePriority.UseFont = False
        Me.Lbl5.StylePriority.UseTextAlignment = False
        Me.Lbl5.Text = "Lbl5"
        Me.Lbl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel58
        '
        Me.XrLabel58.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel58.Dpi = 254.0!
        Me.XrLabel58.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(258.4928!, 292.1001!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(110.5603!, 58.41989!)
        Me.XrLabel58.StylePriority.UseBorders = False
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        Me.XrLabel58.Text = ": البائع"
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'user
        '
        Me.user.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.user.CanGrow = False
        Me.user.Dpi = 254.0!
        Me.user.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.user.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 292.1004!)
        Me.user.Name = "user"
        Me.user.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.user.SizeF = New System.Drawing.SizeF(253.0471!, 58.41995!)
        Me.user.StylePriority.UseBorders = False
        Me.user.StylePriority.UseFont = False
        Me.user.StylePriority.UseTextAlignment = False
        Me.user.Text = "user"
        Me.user.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl12
        '
        Me.Lbl12.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Lbl12.CanGrow = False
        Me.Lbl12.Dpi = 254.0!
        Me.Lbl12.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl12.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 233.6802!)
        Me.Lbl12.Name = "Lbl12"
        Me.Lbl12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl12.SizeF = New System.Drawing.SizeF(202.047!, 58.41998!)
        Me.Lbl12.StylePriority.UseBorders = False
        Me.Lbl12.StylePriority.UseFont = False
        Me.Lbl12.StylePriority.UseTextAlignment = False
        Me.Lbl12.Text = "Lbl12"
        Me.Lbl12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl16
        '
        Me.Lbl16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl16.Dpi = 254.0!
        Me.Lbl16.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Lbl16.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 434.0476!)
        Me.Lbl16.Multiline = True
        Me.Lbl16.Name = "Lbl16"
        Me.Lbl16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl16.SizeF = New System.Drawing.SizeF(732.554!, 62.32071!)
        Me.Lbl16.StylePriority.UseBorders = False
        Me.Lbl16.StylePriority.UseFont = False
        Me.Lbl16.StylePriority.UseTextAlignment = False
        Me.Lbl16.Text = "Lbl16"
        Me.Lbl16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel67
        '
        Me.XrLabel67.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel67.CanGrow = False
        Me.XrLabel67.Dpi = 254.0!
        Me.XrLabel67.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(552.4717!, 116.8401!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(168.3048!, 58.42004!)
        Me.XrLabel67.StylePriority.UseBorders = False
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = ":آجل"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel60
        '
        Me.XrLabel60.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel60.CanGrow = False
        Me.XrLabel60.Dpi = 254.0!
        Me.XrLabel60.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(207.4926!, 233.6803!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(214.4771!, 58.42006!)
        Me.XrLabel60.StylePriority.UseBorders = False
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        Me.XrLabel60.Text = ":عدد الأصناف"
        Me.XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel44
        '
        Me.XrLabel44.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrLabel44.CanGrow = False
        Me.XrLabel44.Dpi = 254.0!
        Me.XrLabel44.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(207.4926!, 58.42011!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(161.5605!, 58.41997!)
        Me.XrLabel44.StylePriority.UseBorders = False
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = ": الخصم"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl10
        '
        Me.Lbl10.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.Lbl10.CanGrow = False
        Me.Lbl10.Dpi = 254.0!
        Me.Lbl10.Font = New System.Drawing.Font("justagain DIN", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10.LocationFloat = New DevExpress.Utils.PointFloat(5.445812!, 58.42011!)
        Me.Lbl10.Name = "Lbl10"
        Me.Lbl10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Lbl10.SizeF = New System.Drawing.SizeF(202.047!, 58.41997!)
        Me.Lbl10.StylePriority.UseBorders = False
        Me.Lbl10.StylePriority.UseFont = False
        Me.Lbl10.StylePriority.UseTextAlignment = False
        Me.Lbl10.Text = "Lbl10"
        Me.Lbl10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "DEVPC\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "oto"
        Table1.Name = "sf_sale"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression10.ColumnName = "fs_code"
        ColumnExpression10.Table = Table1
        Column2.Expression = ColumnExpression10
        ColumnExpression2.ColumnName = "sf_k_code"
        ColumnExpression2.Table = Table1
        Column3.Expression = ColumnExpression2
        ColumnExpression11.ColumnName = "sf_k_name"
        ColumnExpression11.Table = Table1
        Column4.Expression = ColumnExpression11
        ColumnExpression3.ColumnName = "sf_k_unit_name"
        ColumnExpression3.Table = Table1
        Column5.Expression = ColumnExpression3
        ColumnExpression12.ColumnName = "sf_raseed"
        ColumnExpression12.Table = Table1
        Column6.Expression = ColumnExpression12
        ColumnExpression4.ColumnName = "sf_count"
        ColumnExpression4.Table = Table1
        Column7.Expression = ColumnExpression4
        ColumnExpression13.ColumnName = "sf_sale"
        ColumnExpression13.Table = Table1
        Column8.Expression = ColumnExpression13
        ColumnExpression5.ColumnName = "sf_khasm_p"
        ColumnExpression5.Table = Table1
        Column9.Expression = ColumnExpression5
        ColumnExpression14.ColumnName = "sf_khasm_c"
        ColumnExpression14.Table = Table1
        Column10.Expression = ColumnExpression14
        ColumnExpression6.ColumnName = "sf_total"
        ColumnExpression6.Table = Table1
        Column11.Expression = ColumnExpression6
        ColumnExpression15.ColumnName = "sf_cost"
        ColumnExpression15.Table = Table1
        Column12.Expression = ColumnExpression15
        ColumnExpression7.ColumnName = "sf_reph"
        ColumnExpression7.Table = Table1
        Column13.Expression = ColumnExpression7
        ColumnExpression16.ColumnName = "serials"
        ColumnExpression16.Table = Table1
        Column14.Expression = ColumnExpression16
        ColumnExpression8.ColumnName = "shohna"
        ColumnExpression8.Table = Table1
        Column15.Expression = ColumnExpression8
        ColumnExpression17.ColumnName = "tot"
        ColumnExpression17.Table = Table1
        Column16.Expression = ColumnExpression17
        ColumnExpression9.ColumnName = "wasf"
        ColumnExpression9.Table = Table1
        Column17.Expression = ColumnExpression9
        ColumnExpression18.ColumnName = "dateTimeIn"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Name = "sf_sale"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("justagain DIN", 10.5!)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(509.3113!, 414.0626!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(211.6666!, 57.97601!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = ": اسم المورد"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ac_name
        '
        Me.ac_name.CanGrow = False
        Me.ac_name.Dpi = 254.0!
        Me.ac_name.Font = New System.Drawing.Font("justagain DIN", 10.5!)
        Me.ac_name.LocationFloat = New DevExpress.Utils.PointFloat(21.99997!, 414.0626!)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_name.SizeF = New System.Drawing.SizeF(487.3113!, 57.81799!)
        Me.ac_name.StylePriority.UseFont = False
        Me.ac_name.StylePriority.UseTextAlignment = False
        Me.ac_name.Text = "Lbl3"
        Me.ac_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'f_purch_rol
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 31, 0, 24)
        Me.PageHeight = 10000
        Me.PageWidth = 800
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Private WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents sf_k_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_count As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_sale As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel52 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents user As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Lbl6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBar1 As DevExpress.XtraReports.UI.XRBarCode
    Public WithEvents sf_total As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_name As DevExpress.XtraReports.UI.XRLabel
End Class
