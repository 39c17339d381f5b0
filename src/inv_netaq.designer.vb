<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class inv_netaq
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SelectQuery3 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table5 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column42 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression42 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression43 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column44 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression44 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column45 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression45 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column46 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression46 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column47 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression47 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column48 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression48 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column49 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression49 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column50 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression50 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column51 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression51 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column52 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression52 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column53 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression53 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column54 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression54 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column55 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression55 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column56 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression56 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(inv_netaq))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.matlop = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_k_unit_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_count = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_sale = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_b_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_k_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.stor_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_memo = New DevExpress.XtraReports.UI.XRLabel()
        Me.waset = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cost_center_w_s = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.emplo_emplo_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.sapap = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.s_kind = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_date_h = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.copmpany_e = New DevExpress.XtraReports.UI.XRLabel()
        Me.ete = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.p_oto2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.eta = New DevExpress.XtraReports.UI.XRLabel()
        Me.copmpany_a = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_count_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.s_taz = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_b_total_sum = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.taz = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.matlop, Me.sf_k_unit_name, Me.sf_count, Me.sf_sale, Me.sf_b_total, Me.sf_k_name, Me.m})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 71.00001!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'matlop
        '
        Me.matlop.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.matlop.BorderWidth = 0.5!
        Me.matlop.Dpi = 254.0!
        Me.matlop.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.matlop.KeepTogether = True
        Me.matlop.LocationFloat = New DevExpress.Utils.PointFloat(567.4619!, 0.0!)
        Me.matlop.Multiline = True
        Me.matlop.Name = "matlop"
        Me.matlop.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.matlop.SizeF = New System.Drawing.SizeF(146.3451!, 71.00001!)
        Me.matlop.StylePriority.UseBorders = False
        Me.matlop.StylePriority.UseBorderWidth = False
        Me.matlop.StylePriority.UseFont = False
        Me.matlop.StylePriority.UsePadding = False
        Me.matlop.StylePriority.UseTextAlignment = False
        Me.matlop.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_k_unit_name
        '
        Me.sf_k_unit_name.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_k_unit_name.BorderWidth = 0.5!
        Me.sf_k_unit_name.CanGrow = False
        Me.sf_k_unit_name.Dpi = 254.0!
        Me.sf_k_unit_name.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.sf_k_unit_name.KeepTogether = True
        Me.sf_k_unit_name.LocationFloat = New DevExpress.Utils.PointFloat(713.8069!, 0.0!)
        Me.sf_k_unit_name.Name = "sf_k_unit_name"
        Me.sf_k_unit_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_k_unit_name.SizeF = New System.Drawing.SizeF(195.2598!, 71.00001!)
        Me.sf_k_unit_name.StylePriority.UseBorders = False
        Me.sf_k_unit_name.StylePriority.UseBorderWidth = False
        Me.sf_k_unit_name.StylePriority.UseFont = False
        Me.sf_k_unit_name.StylePriority.UsePadding = False
        Me.sf_k_unit_name.StylePriority.UseTextAlignment = False
        Me.sf_k_unit_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.sf_k_unit_name.WordWrap = False
        '
        'sf_count
        '
        Me.sf_count.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_count.BorderWidth = 0.5!
        Me.sf_count.Dpi = 254.0!
        Me.sf_count.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.sf_count.KeepTogether = True
        Me.sf_count.LocationFloat = New DevExpress.Utils.PointFloat(421.1168!, 0.0!)
        Me.sf_count.Multiline = True
        Me.sf_count.Name = "sf_count"
        Me.sf_count.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_count.SizeF = New System.Drawing.SizeF(146.3451!, 71.00001!)
        Me.sf_count.StylePriority.UseBorders = False
        Me.sf_count.StylePriority.UseBorderWidth = False
        Me.sf_count.StylePriority.UseFont = False
        Me.sf_count.StylePriority.UsePadding = False
        Me.sf_count.StylePriority.UseTextAlignment = False
        Me.sf_count.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_sale
        '
        Me.sf_sale.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_sale.BorderWidth = 0.5!
        Me.sf_sale.Dpi = 254.0!
        Me.sf_sale.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.sf_sale.KeepTogether = True
        Me.sf_sale.LocationFloat = New DevExpress.Utils.PointFloat(233.9025!, 0.0!)
        Me.sf_sale.Multiline = True
        Me.sf_sale.Name = "sf_sale"
        Me.sf_sale.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_sale.SizeF = New System.Drawing.SizeF(187.2141!, 71.00001!)
        Me.sf_sale.StylePriority.UseBorders = False
        Me.sf_sale.StylePriority.UseBorderWidth = False
        Me.sf_sale.StylePriority.UseFont = False
        Me.sf_sale.StylePriority.UsePadding = False
        Me.sf_sale.StylePriority.UseTextAlignment = False
        Me.sf_sale.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_b_total
        '
        Me.sf_b_total.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_b_total.BorderWidth = 0.5!
        Me.sf_b_total.Dpi = 254.0!
        Me.sf_b_total.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.sf_b_total.KeepTogether = True
        Me.sf_b_total.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 0.0!)
        Me.sf_b_total.Multiline = True
        Me.sf_b_total.Name = "sf_b_total"
        Me.sf_b_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_b_total.SizeF = New System.Drawing.SizeF(226.9018!, 71.00001!)
        Me.sf_b_total.StylePriority.UseBorders = False
        Me.sf_b_total.StylePriority.UseBorderWidth = False
        Me.sf_b_total.StylePriority.UseFont = False
        Me.sf_b_total.StylePriority.UsePadding = False
        Me.sf_b_total.StylePriority.UseTextAlignment = False
        Me.sf_b_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_k_name
        '
        Me.sf_k_name.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_k_name.BorderWidth = 0.5!
        Me.sf_k_name.Dpi = 254.0!
        Me.sf_k_name.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.sf_k_name.KeepTogether = True
        Me.sf_k_name.LocationFloat = New DevExpress.Utils.PointFloat(910.811!, 0.0!)
        Me.sf_k_name.Multiline = True
        Me.sf_k_name.Name = "sf_k_name"
        Me.sf_k_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 254.0!)
        Me.sf_k_name.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.sf_k_name.SizeF = New System.Drawing.SizeF(911.1703!, 71.0!)
        Me.sf_k_name.StylePriority.UseBorders = False
        Me.sf_k_name.StylePriority.UseBorderWidth = False
        Me.sf_k_name.StylePriority.UseFont = False
        Me.sf_k_name.StylePriority.UsePadding = False
        Me.sf_k_name.StylePriority.UseTextAlignment = False
        Me.sf_k_name.Text = "طابعة sa متنم"
        Me.sf_k_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'm
        '
        Me.m.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(1822.799!, 0.0!)
        Me.m.Multiline = True
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(67.00128!, 71.0!)
        Me.m.StylePriority.UseBorders = False
        Me.m.StylePriority.UseBorderWidth = False
        Me.m.StylePriority.UseFont = False
        Me.m.StylePriority.UsePadding = False
        Me.m.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.m.Summary = XrSummary1
        Me.m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 100.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel16, Me.XrLabel9, Me.stor_name, Me.XrLabel1, Me.fs_memo, Me.waset, Me.XrLabel35, Me.cost_center_w_s, Me.XrLabel31, Me.emplo_emplo_name, Me.XrLabel29, Me.sapap, Me.XrLabel27, Me.XrLabel14, Me.s_kind, Me.XrLabel3, Me.fs_date_h, Me.XrLabel20, Me.XrLabel6, Me.copmpany_e, Me.ete, Me.XrLabel7, Me.XrLabel5, Me.XrLabel2, Me.p_oto2, Me.XrLabel8, Me.fs_date, Me.fs_code, Me.eta, Me.copmpany_a, Me.xrLabel13, Me.xrLabel11, Me.xrLabel10, Me.xrLabel17, Me.Pic})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 1079.981!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel16.BorderWidth = 0.5!
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(567.4619!, 976.5811!)
        Me.XrLabel16.Multiline = True
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(146.3451!, 103.3994!)
        Me.XrLabel16.StylePriority.UseBackColor = False
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseBorderWidth = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UsePadding = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "المطلوب " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Required"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(403.7665!, 583.4268!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel9.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "المخزن :"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'stor_name
        '
        Me.stor_name.CanGrow = False
        Me.stor_name.Dpi = 254.0!
        Me.stor_name.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.stor_name.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 583.5847!)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.stor_name.SizeF = New System.Drawing.SizeF(380.8908!, 69.00323!)
        Me.stor_name.StylePriority.UseFont = False
        Me.stor_name.StylePriority.UsePadding = False
        Me.stor_name.StylePriority.UseTextAlignment = False
        Me.stor_name.Text = "-"
        Me.stor_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1603.835!, 897.7929!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(290.1344!, 68.55933!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "ملاحظات :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fs_memo
        '
        Me.fs_memo.CanShrink = True
        Me.fs_memo.Dpi = 254.0!
        Me.fs_memo.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.fs_memo.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 897.349!)
        Me.fs_memo.Multiline = True
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_memo.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.fs_memo.SizeF = New System.Drawing.SizeF(1572.96!, 69.0033!)
        Me.fs_memo.StylePriority.UseFont = False
        Me.fs_memo.StylePriority.UsePadding = False
        Me.fs_memo.StylePriority.UseTextAlignment = False
        Me.fs_memo.Text = "ز"
        Me.fs_memo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'waset
        '
        Me.waset.CanShrink = True
        Me.waset.Dpi = 254.0!
        Me.waset.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.waset.LocationFloat = New DevExpress.Utils.PointFloat(908.8107!, 827.895!)
        Me.waset.Multiline = True
        Me.waset.Name = "waset"
        Me.waset.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.waset.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.waset.SizeF = New System.Drawing.SizeF(671.15!, 69.0033!)
        Me.waset.StylePriority.UseFont = False
        Me.waset.StylePriority.UsePadding = False
        Me.waset.StylePriority.UseTextAlignment = False
        Me.waset.Text = "ز"
        Me.waset.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel35
        '
        Me.XrLabel35.Dpi = 254.0!
        Me.XrLabel35.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(1603.835!, 828.3389!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel35.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(290.1344!, 68.55933!)
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UsePadding = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "وسيط :"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cost_center_w_s
        '
        Me.cost_center_w_s.CanShrink = True
        Me.cost_center_w_s.Dpi = 254.0!
        Me.cost_center_w_s.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cost_center_w_s.LocationFloat = New DevExpress.Utils.PointFloat(910.8109!, 758.8917!)
        Me.cost_center_w_s.Multiline = True
        Me.cost_center_w_s.Name = "cost_center_w_s"
        Me.cost_center_w_s.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.cost_center_w_s.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.cost_center_w_s.SizeF = New System.Drawing.SizeF(671.1501!, 69.0033!)
        Me.cost_center_w_s.StylePriority.UseFont = False
        Me.cost_center_w_s.StylePriority.UsePadding = False
        Me.cost_center_w_s.StylePriority.UseTextAlignment = False
        Me.cost_center_w_s.Text = "ز"
        Me.cost_center_w_s.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel31
        '
        Me.XrLabel31.Dpi = 254.0!
        Me.XrLabel31.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(1604.836!, 759.3356!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel31.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(290.1344!, 68.55933!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UsePadding = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "مركز تكلفة/مشروع :"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'emplo_emplo_name
        '
        Me.emplo_emplo_name.CanShrink = True
        Me.emplo_emplo_name.Dpi = 254.0!
        Me.emplo_emplo_name.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.emplo_emplo_name.LocationFloat = New DevExpress.Utils.PointFloat(910.811!, 689.8884!)
        Me.emplo_emplo_name.Multiline = True
        Me.emplo_emplo_name.Name = "emplo_emplo_name"
        Me.emplo_emplo_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.emplo_emplo_name.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.emplo_emplo_name.SizeF = New System.Drawing.SizeF(671.15!, 69.0033!)
        Me.emplo_emplo_name.StylePriority.UseFont = False
        Me.emplo_emplo_name.StylePriority.UsePadding = False
        Me.emplo_emplo_name.StylePriority.UseTextAlignment = False
        Me.emplo_emplo_name.Text = "ز"
        Me.emplo_emplo_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Dpi = 254.0!
        Me.XrLabel29.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(1604.836!, 690.3323!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel29.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(290.1344!, 68.55933!)
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UsePadding = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "اسم الموظف :"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sapap
        '
        Me.sapap.CanShrink = True
        Me.sapap.Dpi = 254.0!
        Me.sapap.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.sapap.LocationFloat = New DevExpress.Utils.PointFloat(910.811!, 620.8851!)
        Me.sapap.Multiline = True
        Me.sapap.Name = "sapap"
        Me.sapap.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sapap.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.sapap.SizeF = New System.Drawing.SizeF(671.15!, 69.0033!)
        Me.sapap.StylePriority.UseFont = False
        Me.sapap.StylePriority.UsePadding = False
        Me.sapap.StylePriority.UseTextAlignment = False
        Me.sapap.Text = "ز"
        Me.sapap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel27
        '
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(1604.836!, 621.329!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel27.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(290.1344!, 68.55933!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UsePadding = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "نوع فرعي :"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel14
        '
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(1604.836!, 552.3257!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(290.1344!, 68.55933!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "نوع الصرف :"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        's_kind
        '
        Me.s_kind.CanShrink = True
        Me.s_kind.Dpi = 254.0!
        Me.s_kind.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.s_kind.LocationFloat = New DevExpress.Utils.PointFloat(910.811!, 551.8818!)
        Me.s_kind.Multiline = True
        Me.s_kind.Name = "s_kind"
        Me.s_kind.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.s_kind.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.s_kind.SizeF = New System.Drawing.SizeF(671.15!, 69.0033!)
        Me.s_kind.StylePriority.UseFont = False
        Me.s_kind.StylePriority.UsePadding = False
        Me.s_kind.StylePriority.UseTextAlignment = False
        Me.s_kind.Text = "ز"
        Me.s_kind.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0!, 515.0253!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(129.6457!, 68.55936!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Hijri :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'fs_date_h
        '
        Me.fs_date_h.CanGrow = False
        Me.fs_date_h.Dpi = 254.0!
        Me.fs_date_h.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.fs_date_h.LocationFloat = New DevExpress.Utils.PointFloat(143.9969!, 514.5814!)
        Me.fs_date_h.Name = "fs_date_h"
        Me.fs_date_h.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_date_h.SizeF = New System.Drawing.SizeF(243.8946!, 69.0033!)
        Me.fs_date_h.StylePriority.UseFont = False
        Me.fs_date_h.StylePriority.UsePadding = False
        Me.fs_date_h.StylePriority.UseTextAlignment = False
        Me.fs_date_h.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(403.7665!, 514.4235!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel20.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UsePadding = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "الموافق :"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0!, 446.022!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(129.6457!, 68.55936!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Date :"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'copmpany_e
        '
        Me.copmpany_e.CanGrow = False
        Me.copmpany_e.Dpi = 254.0!
        Me.copmpany_e.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copmpany_e.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.18419!)
        Me.copmpany_e.Name = "copmpany_e"
        Me.copmpany_e.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany_e.SizeF = New System.Drawing.SizeF(717.0205!, 74.29497!)
        Me.copmpany_e.StylePriority.UseFont = False
        Me.copmpany_e.StylePriority.UseTextAlignment = False
        Me.copmpany_e.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ete
        '
        Me.ete.CanGrow = False
        Me.ete.Dpi = 254.0!
        Me.ete.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ete.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 91.47916!)
        Me.ete.Multiline = True
        Me.ete.Name = "ete"
        Me.ete.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ete.SizeF = New System.Drawing.SizeF(717.0205!, 232.6249!)
        Me.ete.StylePriority.UseFont = False
        Me.ete.StylePriority.UsePadding = False
        Me.ete.StylePriority.UseTextAlignment = False
        Me.ete.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel7.BorderWidth = 0.5!
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(713.8069!, 976.5813!)
        Me.XrLabel7.Multiline = True
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(195.2598!, 103.3992!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "الوحده" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unit"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel5.BorderWidth = 0.5!
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(421.1168!, 976.5815!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(146.3451!, 103.3994!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "المنصرف " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Qty."
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.BorderWidth = 0.5!
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(233.9025!, 976.5815!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(187.2143!, 103.3994!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseBorderWidth = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "قيمة تقديرية Price"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'p_oto2
        '
        Me.p_oto2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.p_oto2.BorderWidth = 0.5!
        Me.p_oto2.Dpi = 254.0!
        Me.p_oto2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.p_oto2.KeepTogether = True
        Me.p_oto2.LocationFloat = New DevExpress.Utils.PointFloat(684.7703!, 503.8401!)
        Me.p_oto2.Name = "p_oto2"
        Me.p_oto2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.p_oto2.SizeF = New System.Drawing.SizeF(499.6036!, 37.04169!)
        Me.p_oto2.StylePriority.UseBorders = False
        Me.p_oto2.StylePriority.UseBorderWidth = False
        Me.p_oto2.StylePriority.UseFont = False
        Me.p_oto2.StylePriority.UsePadding = False
        Me.p_oto2.StylePriority.UseTextAlignment = False
        Me.p_oto2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(403.7665!, 445.4201!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "التاريخ :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fs_date
        '
        Me.fs_date.CanGrow = False
        Me.fs_date.Dpi = 254.0!
        Me.fs_date.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.fs_date.LocationFloat = New DevExpress.Utils.PointFloat(143.9969!, 445.5781!)
        Me.fs_date.Name = "fs_date"
        Me.fs_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_date.SizeF = New System.Drawing.SizeF(243.8946!, 69.0033!)
        Me.fs_date.StylePriority.UseFont = False
        Me.fs_date.StylePriority.UsePadding = False
        Me.fs_date.StylePriority.UseTextAlignment = False
        Me.fs_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fs_code
        '
        Me.fs_code.CanGrow = False
        Me.fs_code.Dpi = 254.0!
        Me.fs_code.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.fs_code.LocationFloat = New DevExpress.Utils.PointFloat(728.0406!, 442.92!)
        Me.fs_code.Name = "fs_code"
        Me.fs_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_code.SizeF = New System.Drawing.SizeF(429.3333!, 58.41998!)
        Me.fs_code.StylePriority.UseFont = False
        Me.fs_code.StylePriority.UsePadding = False
        Me.fs_code.StylePriority.UseTextAlignment = False
        Me.fs_code.Text = "Lbl2"
        Me.fs_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'eta
        '
        Me.eta.CanGrow = False
        Me.eta.Dpi = 254.0!
        Me.eta.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.eta.LocationFloat = New DevExpress.Utils.PointFloat(1178.979!, 91.47916!)
        Me.eta.Multiline = True
        Me.eta.Name = "eta"
        Me.eta.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.eta.SizeF = New System.Drawing.SizeF(717.0205!, 232.6249!)
        Me.eta.StylePriority.UseFont = False
        Me.eta.StylePriority.UsePadding = False
        Me.eta.StylePriority.UseTextAlignment = False
        Me.eta.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'copmpany_a
        '
        Me.copmpany_a.CanGrow = False
        Me.copmpany_a.Dpi = 254.0!
        Me.copmpany_a.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold)
        Me.copmpany_a.LocationFloat = New DevExpress.Utils.PointFloat(1178.979!, 17.18419!)
        Me.copmpany_a.Name = "copmpany_a"
        Me.copmpany_a.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany_a.SizeF = New System.Drawing.SizeF(717.0205!, 74.29497!)
        Me.copmpany_a.StylePriority.UseFont = False
        Me.copmpany_a.StylePriority.UseTextAlignment = False
        Me.copmpany_a.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1822.799!, 976.5815!)
        Me.xrLabel13.Multiline = True
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(67.00134!, 103.399!)
        Me.xrLabel13.StylePriority.UseBackColor = False
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseBorderWidth = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UseForeColor = False
        Me.xrLabel13.StylePriority.UsePadding = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "م No"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel11
        '
        Me.xrLabel11.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel11.BorderWidth = 0.5!
        Me.xrLabel11.Dpi = 254.0!
        Me.xrLabel11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(910.811!, 976.5815!)
        Me.xrLabel11.Multiline = True
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(911.1703!, 103.3991!)
        Me.xrLabel11.StylePriority.UseBackColor = False
        Me.xrLabel11.StylePriority.UseBorders = False
        Me.xrLabel11.StylePriority.UseBorderWidth = False
        Me.xrLabel11.StylePriority.UseFont = False
        Me.xrLabel11.StylePriority.UseForeColor = False
        Me.xrLabel11.StylePriority.UsePadding = False
        Me.xrLabel11.StylePriority.UseTextAlignment = False
        Me.xrLabel11.Text = "Descripption                       البيــــــــان"
        Me.xrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel10
        '
        Me.xrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel10.BorderWidth = 0.5!
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 976.5815!)
        Me.xrLabel10.Multiline = True
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(226.9018!, 103.3994!)
        Me.xrLabel10.StylePriority.UseBackColor = False
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseBorderWidth = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseForeColor = False
        Me.xrLabel10.StylePriority.UsePadding = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "الإجمالي" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Net Price"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Monotype Koufi", 13.0!)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(728.0405!, 366.125!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(429.333!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "صرف مواد"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 17.18419!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(1896.0!, 306.9199!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15, Me.sf_count_sum, Me.XrLabel4, Me.XrLabel12, Me.s_taz, Me.sf_b_total_sum, Me.XrLabel33, Me.user_name, Me.XrLabel32, Me.XrLabel22})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 484.6342!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel15
        '
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(247.1318!, 72.55936!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel15.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(294.8056!, 68.55932!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "عدد الوحدات :"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'sf_count_sum
        '
        Me.sf_count_sum.BackColor = System.Drawing.Color.Gainsboro
        Me.sf_count_sum.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_count_sum.BorderWidth = 0.5!
        Me.sf_count_sum.CanGrow = False
        Me.sf_count_sum.Dpi = 254.0!
        Me.sf_count_sum.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.sf_count_sum.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 72.55933!)
        Me.sf_count_sum.Name = "sf_count_sum"
        Me.sf_count_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sf_count_sum.SizeF = New System.Drawing.SizeF(226.9018!, 71.00011!)
        Me.sf_count_sum.StylePriority.UseBackColor = False
        Me.sf_count_sum.StylePriority.UseBorderColor = False
        Me.sf_count_sum.StylePriority.UseBorders = False
        Me.sf_count_sum.StylePriority.UseBorderWidth = False
        Me.sf_count_sum.StylePriority.UseFont = False
        Me.sf_count_sum.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sf_count_sum.Summary = XrSummary2
        Me.sf_count_sum.Text = "0"
        Me.sf_count_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1707.239!, 391.8096!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "التوقيع /"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.CanGrow = False
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(355.6107!, 0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel12.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(198.4375!, 68.55933!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Total"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        's_taz
        '
        Me.s_taz.Dpi = 254.0!
        Me.s_taz.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.s_taz.LocationFloat = New DevExpress.Utils.PointFloat(554.0483!, 29.10417!)
        Me.s_taz.Multiline = True
        Me.s_taz.Name = "s_taz"
        Me.s_taz.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.s_taz.SizeF = New System.Drawing.SizeF(1335.753!, 294.1461!)
        Me.s_taz.StylePriority.UseFont = False
        Me.s_taz.StylePriority.UsePadding = False
        Me.s_taz.StylePriority.UseTextAlignment = False
        Me.s_taz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'sf_b_total_sum
        '
        Me.sf_b_total_sum.BackColor = System.Drawing.Color.Gainsboro
        Me.sf_b_total_sum.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.sf_b_total_sum.BorderWidth = 0.5!
        Me.sf_b_total_sum.CanGrow = False
        Me.sf_b_total_sum.Dpi = 254.0!
        Me.sf_b_total_sum.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.sf_b_total_sum.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 0!)
        Me.sf_b_total_sum.Name = "sf_b_total_sum"
        Me.sf_b_total_sum.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.sf_b_total_sum.SizeF = New System.Drawing.SizeF(226.9018!, 71.00011!)
        Me.sf_b_total_sum.StylePriority.UseBackColor = False
        Me.sf_b_total_sum.StylePriority.UseBorderColor = False
        Me.sf_b_total_sum.StylePriority.UseBorders = False
        Me.sf_b_total_sum.StylePriority.UseBorderWidth = False
        Me.sf_b_total_sum.StylePriority.UseFont = False
        Me.sf_b_total_sum.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.sf_b_total_sum.Summary = XrSummary3
        Me.sf_b_total_sum.Text = "0"
        Me.sf_b_total_sum.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1712.408!, 323.2502!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel33.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UsePadding = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "المستلم /"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'user_name
        '
        Me.user_name.CanGrow = False
        Me.user_name.Dpi = 254.0!
        Me.user_name.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.user_name.LocationFloat = New DevExpress.Utils.PointFloat(7.000743!, 415.631!)
        Me.user_name.Name = "user_name"
        Me.user_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user_name.SizeF = New System.Drawing.SizeF(434.3949!, 69.0033!)
        Me.user_name.StylePriority.UseFont = False
        Me.user_name.StylePriority.UsePadding = False
        Me.user_name.StylePriority.UseTextAlignment = False
        Me.user_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(441.3959!, 414.0751!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(100.5415!, 68.55933!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده /"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel22
        '
        Me.XrLabel22.CanGrow = False
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(247.1318!, 0!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel22.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(108.479!, 68.55933!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UsePadding = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "المجموع :"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "AQEELPC\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression41.ColumnName = "oto"
        Table5.Name = "sf_sale"
        ColumnExpression41.Table = Table5
        Column41.Expression = ColumnExpression41
        ColumnExpression40.ColumnName = "fs_code"
        ColumnExpression40.Table = Table5
        Column40.Expression = ColumnExpression40
        ColumnExpression42.ColumnName = "sf_k_code"
        ColumnExpression42.Table = Table5
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "sf_k_name"
        ColumnExpression43.Table = Table5
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "sf_k_unit_name"
        ColumnExpression44.Table = Table5
        Column44.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "sf_raseed"
        ColumnExpression45.Table = Table5
        Column45.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "sf_count"
        ColumnExpression46.Table = Table5
        Column46.Expression = ColumnExpression46
        ColumnExpression39.ColumnName = "sf_sale"
        ColumnExpression39.Table = Table5
        Column39.Expression = ColumnExpression39
        ColumnExpression47.ColumnName = "sf_khasm_p"
        ColumnExpression47.Table = Table5
        Column47.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "sf_khasm_c"
        ColumnExpression48.Table = Table5
        Column48.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "sf_total"
        ColumnExpression49.Table = Table5
        Column49.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "sf_cost"
        ColumnExpression50.Table = Table5
        Column50.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "sf_reph"
        ColumnExpression51.Table = Table5
        Column51.Expression = ColumnExpression51
        ColumnExpression52.ColumnName = "serials"
        ColumnExpression52.Table = Table5
        Column52.Expression = ColumnExpression52
        ColumnExpression53.ColumnName = "shohna"
        ColumnExpression53.Table = Table5
        Column53.Expression = ColumnExpression53
        ColumnExpression54.ColumnName = "tot"
        ColumnExpression54.Table = Table5
        Column54.Expression = ColumnExpression54
        ColumnExpression55.ColumnName = "wasf"
        ColumnExpression55.Table = Table5
        Column55.Expression = ColumnExpression55
        ColumnExpression56.ColumnName = "dateTimeIn"
        ColumnExpression56.Table = Table5
        Column56.Expression = ColumnExpression56
        SelectQuery3.Columns.Add(Column41)
        SelectQuery3.Columns.Add(Column40)
        SelectQuery3.Columns.Add(Column42)
        SelectQuery3.Columns.Add(Column43)
        SelectQuery3.Columns.Add(Column44)
        SelectQuery3.Columns.Add(Column45)
        SelectQuery3.Columns.Add(Column46)
        SelectQuery3.Columns.Add(Column39)
        SelectQuery3.Columns.Add(Column47)
        SelectQuery3.Columns.Add(Column48)
        SelectQuery3.Columns.Add(Column49)
        SelectQuery3.Columns.Add(Column50)
        SelectQuery3.Columns.Add(Column51)
        SelectQuery3.Columns.Add(Column52)
        SelectQuery3.Columns.Add(Column53)
        SelectQuery3.Columns.Add(Column54)
        SelectQuery3.Columns.Add(Column55)
        SelectQuery3.Columns.Add(Column56)
        SelectQuery3.Name = "sf_sale"
        SelectQuery3.Tables.Add(Table5)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery3})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo2, Me.XrPageInfo1, Me.taz})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 124.5657!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        Me.XrPageInfo2.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrPageInfo2.Format = "Page {0} of {1}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(1097.48!, 14.14241!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(795.02!, 41.42001!)
        Me.XrPageInfo2.StylePriority.UseFont = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrPageInfo1.Format = "{0:dd/MM/yyyy}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(3.500366!, 14.14241!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(795.02!, 41.42001!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        '
        'taz
        '
        Me.taz.Dpi = 254.0!
        Me.taz.Font = New System.Drawing.Font("Traditional Arabic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.taz.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.56242!)
        Me.taz.Multiline = True
        Me.taz.Name = "taz"
        Me.taz.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.taz.SizeF = New System.Drawing.SizeF(1896.0!, 69.0033!)
        Me.taz.StylePriority.UseFont = False
        Me.taz.StylePriority.UsePadding = False
        Me.taz.StylePriority.UseTextAlignment = False
        Me.taz.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'inv_netaq
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2969
        Me.PageWidth = 2096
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
    Private WithEvents m As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Private WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents sf_b_total As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_k_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Public WithEvents eta As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents copmpany_a As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_code As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents user_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sf_b_total_sum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents s_taz As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents p_oto2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_count As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_sale As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_k_unit_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents copmpany_e As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ete As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_date_h As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents s_kind As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents waset As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents cost_center_w_s As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents emplo_emplo_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sapap As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_memo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sf_count_sum As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents stor_name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Public WithEvents taz As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents matlop As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
End Class
