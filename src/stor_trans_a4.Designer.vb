<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class stor_trans_a4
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
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_k_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_k_unit_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_raseed = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_count = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_cost = New DevExpress.XtraReports.UI.XRLabel()
        Me.sf_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.copmpany = New DevExpress.XtraReports.UI.XRLabel()
        Me.et1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.stor_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.to_stor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.t_sf_count = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_sf_cost = New DevExpress.XtraReports.UI.XRLabel()
        Me.t_sf_total = New DevExpress.XtraReports.UI.XRLabel()
        Me.fs_memo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.m, Me.sf_k_name, Me.sf_k_unit_name, Me.sf_raseed, Me.sf_count, Me.sf_cost, Me.sf_total})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 71.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'm
        '
        Me.m.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(1822.799!, 0.0!)
        Me.m.Multiline = True
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(67.001!, 71.0!)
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
        'sf_k_name
        '
        Me.sf_k_name.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_k_name.BorderWidth = 0.5!
        Me.sf_k_name.Dpi = 254.0!
        Me.sf_k_name.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sf_k_name.KeepTogether = True
        Me.sf_k_name.LocationFloat = New DevExpress.Utils.PointFloat(883.155!, 0.0!)
        Me.sf_k_name.Multiline = True
        Me.sf_k_name.Name = "sf_k_name"
        Me.sf_k_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_k_name.SizeF = New System.Drawing.SizeF(939.644!, 71.0!)
        Me.sf_k_name.StylePriority.UseBorders = False
        Me.sf_k_name.StylePriority.UseBorderWidth = False
        Me.sf_k_name.StylePriority.UseFont = False
        Me.sf_k_name.StylePriority.UsePadding = False
        Me.sf_k_name.StylePriority.UseTextAlignment = False
        Me.sf_k_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_k_unit_name
        '
        Me.sf_k_unit_name.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_k_unit_name.BorderWidth = 0.5!
        Me.sf_k_unit_name.Dpi = 254.0!
        Me.sf_k_unit_name.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sf_k_unit_name.KeepTogether = True
        Me.sf_k_unit_name.LocationFloat = New DevExpress.Utils.PointFloat(706.524!, 0.0!)
        Me.sf_k_unit_name.Multiline = True
        Me.sf_k_unit_name.Name = "sf_k_unit_name"
        Me.sf_k_unit_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_k_unit_name.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.sf_k_unit_name.StylePriority.UseBorders = False
        Me.sf_k_unit_name.StylePriority.UseBorderWidth = False
        Me.sf_k_unit_name.StylePriority.UseFont = False
        Me.sf_k_unit_name.StylePriority.UsePadding = False
        Me.sf_k_unit_name.StylePriority.UseTextAlignment = False
        Me.sf_k_unit_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_raseed
        '
        Me.sf_raseed.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_raseed.BorderWidth = 0.5!
        Me.sf_raseed.Dpi = 254.0!
        Me.sf_raseed.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sf_raseed.KeepTogether = True
        Me.sf_raseed.LocationFloat = New DevExpress.Utils.PointFloat(529.893!, 0.0!)
        Me.sf_raseed.Multiline = True
        Me.sf_raseed.Name = "sf_raseed"
        Me.sf_raseed.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_raseed.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.sf_raseed.StylePriority.UseBorders = False
        Me.sf_raseed.StylePriority.UseBorderWidth = False
        Me.sf_raseed.StylePriority.UseFont = False
        Me.sf_raseed.StylePriority.UsePadding = False
        Me.sf_raseed.StylePriority.UseTextAlignment = False
        Me.sf_raseed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_count
        '
        Me.sf_count.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_count.BorderWidth = 0.5!
        Me.sf_count.Dpi = 254.0!
        Me.sf_count.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sf_count.KeepTogether = True
        Me.sf_count.LocationFloat = New DevExpress.Utils.PointFloat(353.262!, 0.0!)
        Me.sf_count.Multiline = True
        Me.sf_count.Name = "sf_count"
        Me.sf_count.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_count.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.sf_count.StylePriority.UseBorders = False
        Me.sf_count.StylePriority.UseBorderWidth = False
        Me.sf_count.StylePriority.UseFont = False
        Me.sf_count.StylePriority.UsePadding = False
        Me.sf_count.StylePriority.UseTextAlignment = False
        Me.sf_count.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_cost
        '
        Me.sf_cost.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_cost.BorderWidth = 0.5!
        Me.sf_cost.Dpi = 254.0!
        Me.sf_cost.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sf_cost.KeepTogether = True
        Me.sf_cost.LocationFloat = New DevExpress.Utils.PointFloat(176.631!, 0.0!)
        Me.sf_cost.Multiline = True
        Me.sf_cost.Name = "sf_cost"
        Me.sf_cost.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_cost.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.sf_cost.StylePriority.UseBorders = False
        Me.sf_cost.StylePriority.UseBorderWidth = False
        Me.sf_cost.StylePriority.UseFont = False
        Me.sf_cost.StylePriority.UsePadding = False
        Me.sf_cost.StylePriority.UseTextAlignment = False
        Me.sf_cost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sf_total
        '
        Me.sf_total.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.sf_total.BorderWidth = 0.5!
        Me.sf_total.Dpi = 254.0!
        Me.sf_total.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.sf_total.KeepTogether = True
        Me.sf_total.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.sf_total.Multiline = True
        Me.sf_total.Name = "sf_total"
        Me.sf_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.sf_total.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.sf_total.StylePriority.UseBorders = False
        Me.sf_total.StylePriority.UseBorderWidth = False
        Me.sf_total.StylePriority.UseFont = False
        Me.sf_total.StylePriority.UsePadding = False
        Me.sf_total.StylePriority.UseTextAlignment = False
        Me.sf_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.copmpany, Me.et1, Me.Pic, Me.xrLabel17, Me.XrLabel20, Me.stor_name, Me.XrLabel21, Me.to_stor, Me.XrLabel4, Me.fs_code, Me.XrLabel8, Me.fs_date, Me.xrLabel13, Me.XrLabel22, Me.XrLabel23, Me.XrLabel24, Me.XrLabel25, Me.XrLabel26, Me.XrLabel27})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 641.96!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'copmpany
        '
        Me.copmpany.CanGrow = False
        Me.copmpany.Dpi = 254.0!
        Me.copmpany.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.copmpany.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 17.184!)
        Me.copmpany.Name = "copmpany"
        Me.copmpany.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.copmpany.SizeF = New System.Drawing.SizeF(693.208!, 74.295!)
        Me.copmpany.StylePriority.UseFont = False
        Me.copmpany.StylePriority.UsePadding = False
        Me.copmpany.StylePriority.UseTextAlignment = False
        Me.copmpany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'et1
        '
        Me.et1.CanGrow = False
        Me.et1.Dpi = 254.0!
        Me.et1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.et1.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 91.479!)
        Me.et1.Name = "et1"
        Me.et1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.et1.SizeF = New System.Drawing.SizeF(693.208!, 187.646!)
        Me.et1.StylePriority.UseFont = False
        Me.et1.StylePriority.UsePadding = False
        Me.et1.StylePriority.UseTextAlignment = False
        Me.et1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(790.7843!, 20.47921!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(349.25!, 251.6458!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Traditional Arabic", 18.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(757.145!, 296.125!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(429.333!, 74.295!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "تحويل مخزني"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel20
        '
        Me.XrLabel20.Dpi = 254.0!
        Me.XrLabel20.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(1603.835!, 398.254!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel20.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(290.134!, 68.559!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UsePadding = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "من مخزن :"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'stor_name
        '
        Me.stor_name.CanGrow = False
        Me.stor_name.Dpi = 254.0!
        Me.stor_name.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.stor_name.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 398.254!)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.stor_name.SizeF = New System.Drawing.SizeF(398.0!, 69.003!)
        Me.stor_name.StylePriority.UseFont = False
        Me.stor_name.StylePriority.UsePadding = False
        Me.stor_name.StylePriority.UseTextAlignment = False
        Me.stor_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel21
        '
        Me.XrLabel21.Dpi = 254.0!
        Me.XrLabel21.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(1603.835!, 478.233!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel21.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(290.134!, 68.559!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UsePadding = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "إلى مخزن :"
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'to_stor
        '
        Me.to_stor.CanGrow = False
        Me.to_stor.Dpi = 254.0!
        Me.to_stor.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.to_stor.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 478.233!)
        Me.to_stor.Name = "to_stor"
        Me.to_stor.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.to_stor.SizeF = New System.Drawing.SizeF(398.0!, 69.003!)
        Me.to_stor.StylePriority.UseFont = False
        Me.to_stor.StylePriority.UsePadding = False
        Me.to_stor.StylePriority.UseTextAlignment = False
        Me.to_stor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(317.041!, 398.254!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(182.562!, 68.559!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "الرقم :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'fs_code
        '
        Me.fs_code.CanGrow = False
        Me.fs_code.Dpi = 254.0!
        Me.fs_code.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.fs_code.LocationFloat = New DevExpress.Utils.PointFloat(7.001!, 398.412!)
        Me.fs_code.Name = "fs_code"
        Me.fs_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_code.SizeF = New System.Drawing.SizeF(294.166!, 69.003!)
        Me.fs_code.StylePriority.UseFont = False
        Me.fs_code.StylePriority.UsePadding = False
        Me.fs_code.StylePriority.UseTextAlignment = False
        Me.fs_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(317.041!, 478.233!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(182.562!, 68.559!)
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
        Me.fs_date.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.fs_date.LocationFloat = New DevExpress.Utils.PointFloat(7.001!, 478.391!)
        Me.fs_date.Name = "fs_date"
        Me.fs_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_date.SizeF = New System.Drawing.SizeF(294.166!, 69.003!)
        Me.fs_date.StylePriority.UseFont = False
        Me.fs_date.StylePriority.UsePadding = False
        Me.fs_date.StylePriority.UseTextAlignment = False
        Me.fs_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.KeepTogether = True
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1822.799!, 565.019!)
        Me.xrLabel13.Multiline = True
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(67.001!, 76.941!)
        Me.xrLabel13.StylePriority.UseBackColor = False
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseBorderWidth = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UsePadding = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "م"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel22
        '
        Me.XrLabel22.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.BorderWidth = 0.5!
        Me.XrLabel22.Dpi = 254.0!
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel22.KeepTogether = True
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(883.155!, 565.019!)
        Me.XrLabel22.Multiline = True
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(939.644!, 76.941!)
        Me.XrLabel22.StylePriority.UseBackColor = False
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseBorderWidth = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UsePadding = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "البيــــــــان"
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel23
        '
        Me.XrLabel23.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel23.BorderWidth = 0.5!
        Me.XrLabel23.Dpi = 254.0!
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel23.KeepTogether = True
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(706.524!, 565.019!)
        Me.XrLabel23.Multiline = True
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(176.631!, 76.941!)
        Me.XrLabel23.StylePriority.UseBackColor = False
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseBorderWidth = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UsePadding = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "الوحدة"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.BorderWidth = 0.5!
        Me.XrLabel24.Dpi = 254.0!
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel24.KeepTogether = True
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(353.262!, 565.019!)
        Me.XrLabel24.Multiline = True
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(176.631!, 76.941!)
        Me.XrLabel24.StylePriority.UseBackColor = False
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseBorderWidth = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UsePadding = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "الكمية"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel25
        '
        Me.XrLabel25.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel25.BorderWidth = 0.5!
        Me.XrLabel25.Dpi = 254.0!
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel25.KeepTogether = True
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(176.631!, 565.019!)
        Me.XrLabel25.Multiline = True
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(176.631!, 76.941!)
        Me.XrLabel25.StylePriority.UseBackColor = False
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseBorderWidth = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UsePadding = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "سعر التكلفة"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel26
        '
        Me.XrLabel26.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.BorderWidth = 0.5!
        Me.XrLabel26.Dpi = 254.0!
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel26.KeepTogether = True
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 565.019!)
        Me.XrLabel26.Multiline = True
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(176.631!, 76.941!)
        Me.XrLabel26.StylePriority.UseBackColor = False
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseBorderWidth = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UsePadding = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "إجمالي القيمة"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel27
        '
        Me.XrLabel27.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel27.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel27.BorderWidth = 0.5!
        Me.XrLabel27.Dpi = 254.0!
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel27.KeepTogether = True
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(529.893!, 565.019!)
        Me.XrLabel27.Multiline = True
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(176.631!, 76.941!)
        Me.XrLabel27.StylePriority.UseBackColor = False
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseBorderWidth = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UsePadding = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "الرصيد"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.t_sf_count, Me.t_sf_cost, Me.t_sf_total, Me.fs_memo, Me.XrLabel33, Me.user_name, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 341.7592!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        't_sf_count
        '
        Me.t_sf_count.BackColor = System.Drawing.Color.Gainsboro
        Me.t_sf_count.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_sf_count.BorderWidth = 0.5!
        Me.t_sf_count.Dpi = 254.0!
        Me.t_sf_count.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t_sf_count.KeepTogether = True
        Me.t_sf_count.LocationFloat = New DevExpress.Utils.PointFloat(353.262!, 0.0!)
        Me.t_sf_count.Multiline = True
        Me.t_sf_count.Name = "t_sf_count"
        Me.t_sf_count.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_sf_count.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.t_sf_count.StylePriority.UseBackColor = False
        Me.t_sf_count.StylePriority.UseBorders = False
        Me.t_sf_count.StylePriority.UseBorderWidth = False
        Me.t_sf_count.StylePriority.UseFont = False
        Me.t_sf_count.StylePriority.UsePadding = False
        Me.t_sf_count.StylePriority.UseTextAlignment = False
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_sf_count.Summary = XrSummary2
        Me.t_sf_count.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_sf_cost
        '
        Me.t_sf_cost.BackColor = System.Drawing.Color.Gainsboro
        Me.t_sf_cost.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_sf_cost.BorderWidth = 0.5!
        Me.t_sf_cost.Dpi = 254.0!
        Me.t_sf_cost.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t_sf_cost.KeepTogether = True
        Me.t_sf_cost.LocationFloat = New DevExpress.Utils.PointFloat(176.631!, 0.0!)
        Me.t_sf_cost.Multiline = True
        Me.t_sf_cost.Name = "t_sf_cost"
        Me.t_sf_cost.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_sf_cost.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.t_sf_cost.StylePriority.UseBackColor = False
        Me.t_sf_cost.StylePriority.UseBorders = False
        Me.t_sf_cost.StylePriority.UseBorderWidth = False
        Me.t_sf_cost.StylePriority.UseFont = False
        Me.t_sf_cost.StylePriority.UsePadding = False
        Me.t_sf_cost.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_sf_cost.Summary = XrSummary3
        Me.t_sf_cost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        't_sf_total
        '
        Me.t_sf_total.BackColor = System.Drawing.Color.Gainsboro
        Me.t_sf_total.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.t_sf_total.BorderWidth = 0.5!
        Me.t_sf_total.Dpi = 254.0!
        Me.t_sf_total.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.t_sf_total.KeepTogether = True
        Me.t_sf_total.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.t_sf_total.Multiline = True
        Me.t_sf_total.Name = "t_sf_total"
        Me.t_sf_total.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.t_sf_total.SizeF = New System.Drawing.SizeF(176.631!, 71.0!)
        Me.t_sf_total.StylePriority.UseBackColor = False
        Me.t_sf_total.StylePriority.UseBorders = False
        Me.t_sf_total.StylePriority.UseBorderWidth = False
        Me.t_sf_total.StylePriority.UseFont = False
        Me.t_sf_total.StylePriority.UsePadding = False
        Me.t_sf_total.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.t_sf_total.Summary = XrSummary4
        Me.t_sf_total.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'fs_memo
        '
        Me.fs_memo.CanGrow = False
        Me.fs_memo.Dpi = 254.0!
        Me.fs_memo.Font = New System.Drawing.Font("Traditional Arabic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.fs_memo.LocationFloat = New DevExpress.Utils.PointFloat(7.001!, 86.0!)
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.fs_memo.SizeF = New System.Drawing.SizeF(1882.8!, 117.559!)
        Me.fs_memo.StylePriority.UseFont = False
        Me.fs_memo.StylePriority.UsePadding = False
        Me.fs_memo.StylePriority.UseTextAlignment = False
        Me.fs_memo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(430.688!, 218.559!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel33.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(182.562!, 68.559!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UsePadding = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "التوقيع /"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'user_name
        '
        Me.user_name.CanGrow = False
        Me.user_name.Dpi = 254.0!
        Me.user_name.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.user_name.LocationFloat = New DevExpress.Utils.PointFloat(1242.001!, 226.115!)
        Me.user_name.Name = "user_name"
        Me.user_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user_name.SizeF = New System.Drawing.SizeF(434.395!, 69.003!)
        Me.user_name.StylePriority.UseFont = False
        Me.user_name.StylePriority.UsePadding = False
        Me.user_name.StylePriority.UseTextAlignment = False
        Me.user_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1676.396!, 218.559!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(219.604!, 68.559!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده /"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'stor_trans_a4
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2970
        Me.PageWidth = 2096
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents m As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_k_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_k_unit_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_raseed As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_count As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_cost As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents sf_total As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents copmpany As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents et1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents stor_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents to_stor As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_code As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_sf_count As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_sf_cost As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents t_sf_total As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents fs_memo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents user_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
End Class
