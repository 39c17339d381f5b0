<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_rep01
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
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_rep01))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.user_add = New DevExpress.XtraReports.UI.XRLabel()
        Me.gor_memo = New DevExpress.XtraReports.UI.XRLabel()
        Me.total_ac_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.total_ac_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.aprove = New DevExpress.XtraReports.UI.XRLabel()
        Me.gor_kind = New DevExpress.XtraReports.UI.XRLabel()
        Me.gor_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.gor_id = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.Branch_Head2_En = New DevExpress.XtraReports.UI.XRLabel()
        Me.Branch_Head1_En = New DevExpress.XtraReports.UI.XRLabel()
        Me.Branch_Head2_Ar = New DevExpress.XtraReports.UI.XRLabel()
        Me.Branch_Head1_Ar = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.total_ac_maden_s = New DevExpress.XtraReports.UI.XRLabel()
        Me.total_ac_dayen_s = New DevExpress.XtraReports.UI.XRLabel()
        Me.user_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.user_add, Me.gor_memo, Me.total_ac_dayen, Me.total_ac_maden, Me.aprove, Me.gor_kind, Me.gor_date, Me.gor_id, Me.m})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 71.00003!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'user_add
        '
        Me.user_add.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.user_add.BorderWidth = 0.5!
        Me.user_add.Dpi = 254.0!
        Me.user_add.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.user_add.KeepTogether = True
        Me.user_add.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.user_add.Multiline = True
        Me.user_add.Name = "user_add"
        Me.user_add.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user_add.SizeF = New System.Drawing.SizeF(229.964!, 71.0!)
        Me.user_add.StylePriority.UseBorders = False
        Me.user_add.StylePriority.UseBorderWidth = False
        Me.user_add.StylePriority.UseFont = False
        Me.user_add.StylePriority.UsePadding = False
        Me.user_add.StylePriority.UseTextAlignment = False
        Me.user_add.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'gor_memo
        '
        Me.gor_memo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.gor_memo.BorderWidth = 0.5!
        Me.gor_memo.Dpi = 254.0!
        Me.gor_memo.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.gor_memo.KeepTogether = True
        Me.gor_memo.LocationFloat = New DevExpress.Utils.PointFloat(229.9641!, 0.0!)
        Me.gor_memo.Multiline = True
        Me.gor_memo.Name = "gor_memo"
        Me.gor_memo.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.gor_memo.SizeF = New System.Drawing.SizeF(848.0554!, 71.0!)
        Me.gor_memo.StylePriority.UseBorders = False
        Me.gor_memo.StylePriority.UseBorderWidth = False
        Me.gor_memo.StylePriority.UseFont = False
        Me.gor_memo.StylePriority.UsePadding = False
        Me.gor_memo.StylePriority.UseTextAlignment = False
        Me.gor_memo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'total_ac_dayen
        '
        Me.total_ac_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.total_ac_dayen.BorderWidth = 0.5!
        Me.total_ac_dayen.Dpi = 254.0!
        Me.total_ac_dayen.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.total_ac_dayen.KeepTogether = True
        Me.total_ac_dayen.LocationFloat = New DevExpress.Utils.PointFloat(1078.02!, 0.0!)
        Me.total_ac_dayen.Multiline = True
        Me.total_ac_dayen.Name = "total_ac_dayen"
        Me.total_ac_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.total_ac_dayen.SizeF = New System.Drawing.SizeF(256.6156!, 71.0!)
        Me.total_ac_dayen.StylePriority.UseBorders = False
        Me.total_ac_dayen.StylePriority.UseBorderWidth = False
        Me.total_ac_dayen.StylePriority.UseFont = False
        Me.total_ac_dayen.StylePriority.UsePadding = False
        Me.total_ac_dayen.StylePriority.UseTextAlignment = False
        Me.total_ac_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'total_ac_maden
        '
        Me.total_ac_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.total_ac_maden.BorderWidth = 0.5!
        Me.total_ac_maden.Dpi = 254.0!
        Me.total_ac_maden.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.total_ac_maden.KeepTogether = True
        Me.total_ac_maden.LocationFloat = New DevExpress.Utils.PointFloat(1334.635!, 0.0!)
        Me.total_ac_maden.Multiline = True
        Me.total_ac_maden.Name = "total_ac_maden"
        Me.total_ac_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.total_ac_maden.SizeF = New System.Drawing.SizeF(256.6156!, 71.0!)
        Me.total_ac_maden.StylePriority.UseBorders = False
        Me.total_ac_maden.StylePriority.UseBorderWidth = False
        Me.total_ac_maden.StylePriority.UseFont = False
        Me.total_ac_maden.StylePriority.UsePadding = False
        Me.total_ac_maden.StylePriority.UseTextAlignment = False
        Me.total_ac_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'aprove
        '
        Me.aprove.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.aprove.BorderWidth = 0.5!
        Me.aprove.Dpi = 254.0!
        Me.aprove.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.aprove.KeepTogether = True
        Me.aprove.LocationFloat = New DevExpress.Utils.PointFloat(1591.251!, 0.0!)
        Me.aprove.Multiline = True
        Me.aprove.Name = "aprove"
        Me.aprove.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.aprove.SizeF = New System.Drawing.SizeF(256.6155!, 71.0!)
        Me.aprove.StylePriority.UseBorders = False
        Me.aprove.StylePriority.UseBorderWidth = False
        Me.aprove.StylePriority.UseFont = False
        Me.aprove.StylePriority.UsePadding = False
        Me.aprove.StylePriority.UseTextAlignment = False
        Me.aprove.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'gor_kind
        '
        Me.gor_kind.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.gor_kind.BorderWidth = 0.5!
        Me.gor_kind.Dpi = 254.0!
        Me.gor_kind.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.gor_kind.KeepTogether = True
        Me.gor_kind.LocationFloat = New DevExpress.Utils.PointFloat(1847.866!, 0.0!)
        Me.gor_kind.Multiline = True
        Me.gor_kind.Name = "gor_kind"
        Me.gor_kind.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.gor_kind.SizeF = New System.Drawing.SizeF(263.1344!, 71.0!)
        Me.gor_kind.StylePriority.UseBorders = False
        Me.gor_kind.StylePriority.UseBorderWidth = False
        Me.gor_kind.StylePriority.UseFont = False
        Me.gor_kind.StylePriority.UsePadding = False
        Me.gor_kind.StylePriority.UseTextAlignment = False
        Me.gor_kind.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'gor_date
        '
        Me.gor_date.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.gor_date.BorderWidth = 0.5!
        Me.gor_date.Dpi = 254.0!
        Me.gor_date.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.gor_date.KeepTogether = True
        Me.gor_date.LocationFloat = New DevExpress.Utils.PointFloat(2391.43!, 0.0!)
        Me.gor_date.Name = "gor_date"
        Me.gor_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.gor_date.SizeF = New System.Drawing.SizeF(279.8185!, 71.00001!)
        Me.gor_date.StylePriority.UseBorders = False
        Me.gor_date.StylePriority.UseBorderWidth = False
        Me.gor_date.StylePriority.UseFont = False
        Me.gor_date.StylePriority.UsePadding = False
        Me.gor_date.StylePriority.UseTextAlignment = False
        Me.gor_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'gor_id
        '
        Me.gor_id.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.gor_id.BorderWidth = 0.5!
        Me.gor_id.Dpi = 254.0!
        Me.gor_id.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.gor_id.KeepTogether = True
        Me.gor_id.LocationFloat = New DevExpress.Utils.PointFloat(2111.002!, 0.0!)
        Me.gor_id.Multiline = True
        Me.gor_id.Name = "gor_id"
        Me.gor_id.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.gor_id.SizeF = New System.Drawing.SizeF(280.4282!, 71.0!)
        Me.gor_id.StylePriority.UseBorders = False
        Me.gor_id.StylePriority.UseBorderWidth = False
        Me.gor_id.StylePriority.UseFont = False
        Me.gor_id.StylePriority.UsePadding = False
        Me.gor_id.StylePriority.UseTextAlignment = False
        Me.gor_id.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'm
        '
        Me.m.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(2671.249!, 0.0!)
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(98.75128!, 71.0!)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Branch_Head2_En, Me.Branch_Head1_En, Me.Branch_Head2_Ar, Me.Branch_Head1_Ar, Me.xrLabel17, Me.Pic})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 471.4392!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'Branch_Head2_En
        '
        Me.Branch_Head2_En.CanGrow = False
        Me.Branch_Head2_En.Dpi = 254.0!
        Me.Branch_Head2_En.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Branch_Head2_En.LocationFloat = New DevExpress.Utils.PointFloat(7.000703!, 91.47923!)
        Me.Branch_Head2_En.Multiline = True
        Me.Branch_Head2_En.Name = "Branch_Head2_En"
        Me.Branch_Head2_En.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Branch_Head2_En.SizeF = New System.Drawing.SizeF(693.2085!, 187.6458!)
        Me.Branch_Head2_En.StylePriority.UseFont = False
        Me.Branch_Head2_En.StylePriority.UsePadding = False
        Me.Branch_Head2_En.StylePriority.UseTextAlignment = False
        Me.Branch_Head2_En.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Branch_Head1_En
        '
        Me.Branch_Head1_En.CanGrow = False
        Me.Branch_Head1_En.Dpi = 254.0!
        Me.Branch_Head1_En.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Branch_Head1_En.LocationFloat = New DevExpress.Utils.PointFloat(7.000703!, 17.18423!)
        Me.Branch_Head1_En.Name = "Branch_Head1_En"
        Me.Branch_Head1_En.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Branch_Head1_En.SizeF = New System.Drawing.SizeF(693.2085!, 74.29495!)
        Me.Branch_Head1_En.StylePriority.UseFont = False
        Me.Branch_Head1_En.StylePriority.UseTextAlignment = False
        Me.Branch_Head1_En.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Branch_Head2_Ar
        '
        Me.Branch_Head2_Ar.CanGrow = False
        Me.Branch_Head2_Ar.Dpi = 254.0!
        Me.Branch_Head2_Ar.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Branch_Head2_Ar.LocationFloat = New DevExpress.Utils.PointFloat(2076.792!, 91.47916!)
        Me.Branch_Head2_Ar.Multiline = True
        Me.Branch_Head2_Ar.Name = "Branch_Head2_Ar"
        Me.Branch_Head2_Ar.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Branch_Head2_Ar.SizeF = New System.Drawing.SizeF(693.208!, 187.6458!)
        Me.Branch_Head2_Ar.StylePriority.UseFont = False
        Me.Branch_Head2_Ar.StylePriority.UsePadding = False
        Me.Branch_Head2_Ar.StylePriority.UseTextAlignment = False
        Me.Branch_Head2_Ar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Branch_Head1_Ar
        '
        Me.Branch_Head1_Ar.CanGrow = False
        Me.Branch_Head1_Ar.Dpi = 254.0!
        Me.Branch_Head1_Ar.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Branch_Head1_Ar.LocationFloat = New DevExpress.Utils.PointFloat(2076.792!, 17.18419!)
        Me.Branch_Head1_Ar.Name = "Branch_Head1_Ar"
        Me.Branch_Head1_Ar.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Branch_Head1_Ar.SizeF = New System.Drawing.SizeF(693.208!, 74.29497!)
        Me.Branch_Head1_Ar.StylePriority.UseFont = False
        Me.Branch_Head1_Ar.StylePriority.UseTextAlignment = False
        Me.Branch_Head1_Ar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Monotype Koufi", 13.0!)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1208.361!, 366.125!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.No
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(429.3329!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "قيود اليومية"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(1242.001!, 20.47921!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(349.25!, 251.6458!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(2671.249!, 0.0!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(98.75128!, 76.94086!)
        Me.xrLabel13.StylePriority.UseBackColor = False
        Me.xrLabel13.StylePriority.UseBorders = False
        Me.xrLabel13.StylePriority.UseBorderWidth = False
        Me.xrLabel13.StylePriority.UseFont = False
        Me.xrLabel13.StylePriority.UseForeColor = False
        Me.xrLabel13.StylePriority.UsePadding = False
        Me.xrLabel13.StylePriority.UseTextAlignment = False
        Me.xrLabel13.Text = "م"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel11
        '
        Me.xrLabel11.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel11.BorderWidth = 0.5!
        Me.xrLabel11.Dpi = 254.0!
        Me.xrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(2111.001!, 0.0!)
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(280.4282!, 76.94067!)
        Me.xrLabel11.StylePriority.UseBackColor = False
        Me.xrLabel11.StylePriority.UseBorders = False
        Me.xrLabel11.StylePriority.UseBorderWidth = False
        Me.xrLabel11.StylePriority.UseFont = False
        Me.xrLabel11.StylePriority.UseForeColor = False
        Me.xrLabel11.StylePriority.UsePadding = False
        Me.xrLabel11.StylePriority.UseTextAlignment = False
        Me.xrLabel11.Text = "رقم القيد"
        Me.xrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel10
        '
        Me.xrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrLabel10.BorderWidth = 0.5!
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(2391.43!, 0.0!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(279.8185!, 76.94086!)
        Me.xrLabel10.StylePriority.UseBackColor = False
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseBorderWidth = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseForeColor = False
        Me.xrLabel10.StylePriority.UsePadding = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "التاريخ"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.total_ac_maden_s, Me.total_ac_dayen_s, Me.user_name, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 172.3636!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'total_ac_maden_s
        '
        Me.total_ac_maden_s.BackColor = System.Drawing.Color.Gainsboro
        Me.total_ac_maden_s.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.total_ac_maden_s.BorderWidth = 0.5!
        Me.total_ac_maden_s.Dpi = 254.0!
        Me.total_ac_maden_s.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.total_ac_maden_s.KeepTogether = True
        Me.total_ac_maden_s.LocationFloat = New DevExpress.Utils.PointFloat(1334.635!, 7.0!)
        Me.total_ac_maden_s.Multiline = True
        Me.total_ac_maden_s.Name = "total_ac_maden_s"
        Me.total_ac_maden_s.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.total_ac_maden_s.SizeF = New System.Drawing.SizeF(256.6156!, 71.0!)
        Me.total_ac_maden_s.StylePriority.UseBackColor = False
        Me.total_ac_maden_s.StylePriority.UseBorders = False
        Me.total_ac_maden_s.StylePriority.UseBorderWidth = False
        Me.total_ac_maden_s.StylePriority.UseFont = False
        Me.total_ac_maden_s.StylePriority.UsePadding = False
        Me.total_ac_maden_s.StylePriority.UseTextAlignment = False
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.total_ac_maden_s.Summary = XrSummary2
        Me.total_ac_maden_s.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'total_ac_dayen_s
        '
        Me.total_ac_dayen_s.BackColor = System.Drawing.Color.Gainsboro
        Me.total_ac_dayen_s.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.total_ac_dayen_s.BorderWidth = 0.5!
        Me.total_ac_dayen_s.Dpi = 254.0!
        Me.total_ac_dayen_s.Font = New System.Drawing.Font("Arial Narrow", 11.0!)
        Me.total_ac_dayen_s.KeepTogether = True
        Me.total_ac_dayen_s.LocationFloat = New DevExpress.Utils.PointFloat(1078.02!, 7.0!)
        Me.total_ac_dayen_s.Multiline = True
        Me.total_ac_dayen_s.Name = "total_ac_dayen_s"
        Me.total_ac_dayen_s.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.total_ac_dayen_s.SizeF = New System.Drawing.SizeF(256.6156!, 71.0!)
        Me.total_ac_dayen_s.StylePriority.UseBackColor = False
        Me.total_ac_dayen_s.StylePriority.UseBorders = False
        Me.total_ac_dayen_s.StylePriority.UseBorderWidth = False
        Me.total_ac_dayen_s.StylePriority.UseFont = False
        Me.total_ac_dayen_s.StylePriority.UsePadding = False
        Me.total_ac_dayen_s.StylePriority.UseTextAlignment = False
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.total_ac_dayen_s.Summary = XrSummary3
        Me.total_ac_dayen_s.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'user_name
        '
        Me.user_name.CanGrow = False
        Me.user_name.Dpi = 254.0!
        Me.user_name.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.user_name.LocationFloat = New DevExpress.Utils.PointFloat(2096.001!, 55.7855!)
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
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(2550.396!, 51.22959!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(219.604!, 68.55933!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده :"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "DBSERVER\SQLEXPRESS_stor1Connection"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "oto"
        Table1.Name = "sf_sale"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "fs_code"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "sf_k_code"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "sf_k_name"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "sf_k_unit_name"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "sf_raseed"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "sf_count"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "sf_sale"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "sf_khasm_p"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "sf_khasm_c"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "sf_total"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "sf_cost"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "sf_reph"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "serials"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "shohna"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "tot"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "wasf"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel3, Me.XrLabel1, Me.xrLabel11, Me.xrLabel10, Me.xrLabel13})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 76.94086!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel14.BorderWidth = 0.5!
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0001614888!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(229.9639!, 76.94067!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "المستخدم"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.BorderWidth = 0.5!
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(229.964!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(848.0555!, 76.94067!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "ملاحظات"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.BorderWidth = 0.5!
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1078.02!, 0.0001614888!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(256.6157!, 76.94067!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "إجمالي دائن"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.BorderWidth = 0.5!
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1334.635!, 0.0001614888!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(256.6157!, 76.94067!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "إجمالي مدين"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.BorderWidth = 0.5!
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1591.251!, 0.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(256.6155!, 76.94067!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "حالة القيد"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
        Or DevExpress.XtraPrinting.BorderSide.Right) _
        Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 0.5!
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1847.866!, 0.0001614888!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(263.1344!, 76.94067!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "نوع القيد"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.XrPageInfo2})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 124.3542!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Dpi = 254.0!
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(7.000703!, 65.93416!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(795.02!, 58.42001!)
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Dpi = 254.0!
        Me.XrPageInfo2.Format = "Page {0} of {1}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(1974.98!, 65.93416!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(795.02!, 58.42001!)
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'f_rep01
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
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
    Public WithEvents gor_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents gor_id As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Public WithEvents Branch_Head2_En As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Branch_Head1_En As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Branch_Head2_Ar As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Branch_Head1_Ar As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents user_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Public WithEvents user_add As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents gor_memo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents total_ac_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents total_ac_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents aprove As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents gor_kind As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents total_ac_maden_s As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents total_ac_dayen_s As DevExpress.XtraReports.UI.XRLabel
End Class
