<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mezan01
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

    'NOTE: The following procedure is required by the XtraReport designer
    'It can be modified using the XtraReport designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mezan01))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.AccLevel = New DevExpress.XtraReports.UI.XRLabel()
        Me.eft_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.eft_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.end_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.end_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.raseed = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.et1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.copmpany = New DevExpress.XtraReports.UI.XRLabel()
        Me.to_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.from_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.teft_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.teft_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.tac_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.tac_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.tend_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.tend_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.traseed = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule2 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule3 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule4 = New DevExpress.XtraReports.UI.FormattingRule()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.AccLevel, Me.eft_maden, Me.eft_dayen, Me.end_maden, Me.end_dayen, Me.ac_code, Me.ac_name, Me.m, Me.raseed, Me.ac_dayen, Me.ac_maden})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 71.00019!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'AccLevel
        '
        Me.AccLevel.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.AccLevel.BorderWidth = 0.5!
        Me.AccLevel.Dpi = 254.0!
        Me.AccLevel.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule1)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule2)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule3)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule4)
        Me.AccLevel.KeepTogether = True
        Me.AccLevel.LocationFloat = New DevExpress.Utils.PointFloat(2332.227!, 0.0!)
        Me.AccLevel.Multiline = True
        Me.AccLevel.Name = "AccLevel"
        Me.AccLevel.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.AccLevel.SizeF = New System.Drawing.SizeF(50.83508!, 70.99999!)
        Me.AccLevel.StylePriority.UseBorders = False
        Me.AccLevel.StylePriority.UseBorderWidth = False
        Me.AccLevel.StylePriority.UseFont = False
        Me.AccLevel.StylePriority.UsePadding = False
        Me.AccLevel.StylePriority.UseTextAlignment = False
        Me.AccLevel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'eft_maden
        '
        Me.eft_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.eft_maden.BorderWidth = 0.5!
        Me.eft_maden.Dpi = 254.0!
        Me.eft_maden.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.eft_maden.FormattingRules.Add(Me.FormattingRule1)
        Me.eft_maden.FormattingRules.Add(Me.FormattingRule2)
        Me.eft_maden.FormattingRules.Add(Me.FormattingRule3)
        Me.eft_maden.FormattingRules.Add(Me.FormattingRule4)
        Me.eft_maden.KeepTogether = True
        Me.eft_maden.LocationFloat = New DevExpress.Utils.PointFloat(1478.685!, 8.074442E-05!)
        Me.eft_maden.Name = "eft_maden"
        Me.eft_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.eft_maden.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.eft_maden.StylePriority.UseBorders = False
        Me.eft_maden.StylePriority.UseBorderWidth = False
        Me.eft_maden.StylePriority.UseFont = False
        Me.eft_maden.StylePriority.UsePadding = False
        Me.eft_maden.StylePriority.UseTextAlignment = False
        Me.eft_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'eft_dayen
        '
        Me.eft_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.eft_dayen.BorderWidth = 0.5!
        Me.eft_dayen.Dpi = 254.0!
        Me.eft_dayen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.eft_dayen.FormattingRules.Add(Me.FormattingRule1)
        Me.eft_dayen.FormattingRules.Add(Me.FormattingRule2)
        Me.eft_dayen.FormattingRules.Add(Me.FormattingRule3)
        Me.eft_dayen.FormattingRules.Add(Me.FormattingRule4)
        Me.eft_dayen.KeepTogether = True
        Me.eft_dayen.LocationFloat = New DevExpress.Utils.PointFloat(1233.685!, 8.074442E-05!)
        Me.eft_dayen.Name = "eft_dayen"
        Me.eft_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.eft_dayen.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.eft_dayen.StylePriority.UseBorders = False
        Me.eft_dayen.StylePriority.UseBorderWidth = False
        Me.eft_dayen.StylePriority.UseFont = False
        Me.eft_dayen.StylePriority.UsePadding = False
        Me.eft_dayen.StylePriority.UseTextAlignment = False
        Me.eft_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'end_maden
        '
        Me.end_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.end_maden.BorderWidth = 0.5!
        Me.end_maden.Dpi = 254.0!
        Me.end_maden.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.end_maden.FormattingRules.Add(Me.FormattingRule1)
        Me.end_maden.FormattingRules.Add(Me.FormattingRule2)
        Me.end_maden.FormattingRules.Add(Me.FormattingRule3)
        Me.end_maden.FormattingRules.Add(Me.FormattingRule4)
        Me.end_maden.KeepTogether = True
        Me.end_maden.LocationFloat = New DevExpress.Utils.PointFloat(498.3603!, 8.074442E-05!)
        Me.end_maden.Name = "end_maden"
        Me.end_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.end_maden.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.end_maden.StylePriority.UseBorders = False
        Me.end_maden.StylePriority.UseBorderWidth = False
        Me.end_maden.StylePriority.UseFont = False
        Me.end_maden.StylePriority.UsePadding = False
        Me.end_maden.StylePriority.UseTextAlignment = False
        Me.end_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'end_dayen
        '
        Me.end_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.end_dayen.BorderWidth = 0.5!
        Me.end_dayen.Dpi = 254.0!
        Me.end_dayen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.end_dayen.FormattingRules.Add(Me.FormattingRule1)
        Me.end_dayen.FormattingRules.Add(Me.FormattingRule2)
        Me.end_dayen.FormattingRules.Add(Me.FormattingRule3)
        Me.end_dayen.FormattingRules.Add(Me.FormattingRule4)
        Me.end_dayen.KeepTogether = True
        Me.end_dayen.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 0.0!)
        Me.end_dayen.Name = "end_dayen"
        Me.end_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.end_dayen.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.end_dayen.StylePriority.UseBorders = False
        Me.end_dayen.StylePriority.UseBorderWidth = False
        Me.end_dayen.StylePriority.UseFont = False
        Me.end_dayen.StylePriority.UsePadding = False
        Me.end_dayen.StylePriority.UseTextAlignment = False
        Me.end_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_code
        '
        Me.ac_code.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ac_code.BorderWidth = 0.5!
        Me.ac_code.Dpi = 254.0!
        Me.ac_code.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_code.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_code.KeepTogether = True
        Me.ac_code.LocationFloat = New DevExpress.Utils.PointFloat(2383.062!, 8.074442E-05!)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_code.SizeF = New System.Drawing.SizeF(315.1851!, 71.00001!)
        Me.ac_code.StylePriority.UseBorders = False
        Me.ac_code.StylePriority.UseBorderWidth = False
        Me.ac_code.StylePriority.UseFont = False
        Me.ac_code.StylePriority.UsePadding = False
        Me.ac_code.StylePriority.UseTextAlignment = False
        Me.ac_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ac_name
        '
        Me.ac_name.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ac_name.BorderWidth = 0.5!
        Me.ac_name.Dpi = 254.0!
        Me.ac_name.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_name.KeepTogether = True
        Me.ac_name.LocationFloat = New DevExpress.Utils.PointFloat(1723.685!, 0.0!)
        Me.ac_name.Multiline = True
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_name.SizeF = New System.Drawing.SizeF(608.542!, 71.0!)
        Me.ac_name.StylePriority.UseBorders = False
        Me.ac_name.StylePriority.UseBorderWidth = False
        Me.ac_name.StylePriority.UseFont = False
        Me.ac_name.StylePriority.UsePadding = False
        Me.ac_name.StylePriority.UseTextAlignment = False
        Me.ac_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'm
        '
        Me.m.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.m.FormattingRules.Add(Me.FormattingRule1)
        Me.m.FormattingRules.Add(Me.FormattingRule2)
        Me.m.FormattingRules.Add(Me.FormattingRule3)
        Me.m.FormattingRules.Add(Me.FormattingRule4)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(2698.247!, 0.0!)
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(67.00128!, 71.0!)
        Me.m.StylePriority.UseBorders = False
        Me.m.StylePriority.UseBorderWidth = False
        Me.m.StylePriority.UseFont = False
        Me.m.StylePriority.UsePadding = False
        Me.m.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RecordNumber
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.m.Summary = XrSummary1
        Me.m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'raseed
        '
        Me.raseed.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.raseed.BorderWidth = 0.5!
        Me.raseed.Dpi = 254.0!
        Me.raseed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.raseed.FormattingRules.Add(Me.FormattingRule1)
        Me.raseed.FormattingRules.Add(Me.FormattingRule2)
        Me.raseed.FormattingRules.Add(Me.FormattingRule3)
        Me.raseed.FormattingRules.Add(Me.FormattingRule4)
        Me.raseed.KeepTogether = True
        Me.raseed.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 8.074442E-05!)
        Me.raseed.Name = "raseed"
        Me.raseed.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.raseed.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.raseed.StylePriority.UseBorders = False
        Me.raseed.StylePriority.UseBorderWidth = False
        Me.raseed.StylePriority.UseFont = False
        Me.raseed.StylePriority.UsePadding = False
        Me.raseed.StylePriority.UseTextAlignment = False
        Me.raseed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_dayen
        '
        Me.ac_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ac_dayen.BorderWidth = 0.5!
        Me.ac_dayen.Dpi = 254.0!
        Me.ac_dayen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_dayen.KeepTogether = True
        Me.ac_dayen.LocationFloat = New DevExpress.Utils.PointFloat(743.3602!, 8.074442E-05!)
        Me.ac_dayen.Name = "ac_dayen"
        Me.ac_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_dayen.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.ac_dayen.StylePriority.UseBorders = False
        Me.ac_dayen.StylePriority.UseBorderWidth = False
        Me.ac_dayen.StylePriority.UseFont = False
        Me.ac_dayen.StylePriority.UsePadding = False
        Me.ac_dayen.StylePriority.UseTextAlignment = False
        Me.ac_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_maden
        '
        Me.ac_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ac_maden.BorderWidth = 0.5!
        Me.ac_maden.Dpi = 254.0!
        Me.ac_maden.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_maden.KeepTogether = True
        Me.ac_maden.LocationFloat = New DevExpress.Utils.PointFloat(988.3602!, 8.074442E-05!)
        Me.ac_maden.Name = "ac_maden"
        Me.ac_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_maden.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.ac_maden.StylePriority.UseBorders = False
        Me.ac_maden.StylePriority.UseBorderWidth = False
        Me.ac_maden.StylePriority.UseFont = False
        Me.ac_maden.StylePriority.UsePadding = False
        Me.ac_maden.StylePriority.UseTextAlignment = False
        Me.ac_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel15, Me.XrLabel14, Me.XrLabel9, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel3, Me.Pic, Me.et1, Me.copmpany, Me.to_date, Me.XrLabel12, Me.XrLabel4, Me.XrLabel2, Me.XrLabel8, Me.from_date, Me.xrLabel13, Me.xrLabel11, Me.xrLabel10, Me.xrLabel17, Me.XrLabel1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 621.5051!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel18.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.BorderWidth = 0.5!
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(2332.227!, 544.5635!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(50.83508!, 76.94067!)
        Me.XrLabel18.StylePriority.UseBackColor = False
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseBorderWidth = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UsePadding = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "س"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel15.BorderWidth = 0.5!
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 467.6226!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(489.9996!, 76.94083!)
        Me.XrLabel15.StylePriority.UseBackColor = False
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UsePadding = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "الأرصدة النهائية"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(743.3603!, 467.6226!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(489.9996!, 76.94083!)
        Me.XrLabel14.StylePriority.UseBackColor = False
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UsePadding = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "أرصدة الفترة"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.BorderWidth = 0.5!
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1233.36!, 467.6233!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(489.9996!, 76.94083!)
        Me.XrLabel9.StylePriority.UseBackColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseBorderWidth = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UsePadding = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "الأرصدة الافتتاحية"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(988.3602!, 544.5635!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(245.0!, 76.94086!)
        Me.XrLabel7.StylePriority.UseBackColor = False
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UsePadding = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "مدين"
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
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(743.3603!, 544.5635!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(245.0!, 76.94086!)
        Me.XrLabel6.StylePriority.UseBackColor = False
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UsePadding = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "دائن"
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
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(498.3603!, 544.5641!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(245.0!, 76.94086!)
        Me.XrLabel5.StylePriority.UseBackColor = False
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseBorderWidth = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UsePadding = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "مدين"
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
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 544.5635!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(245.0!, 76.94086!)
        Me.XrLabel3.StylePriority.UseBackColor = False
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UsePadding = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "دائن"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(1094.714!, 0.0!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(349.25!, 251.6458!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'et1
        '
        Me.et1.CanGrow = False
        Me.et1.Dpi = 254.0!
        Me.et1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.et1.LocationFloat = New DevExpress.Utils.PointFloat(2068.792!, 72.66038!)
        Me.et1.Multiline = True
        Me.et1.Name = "et1"
        Me.et1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.et1.SizeF = New System.Drawing.SizeF(693.208!, 187.6458!)
        Me.et1.StylePriority.UseFont = False
        Me.et1.StylePriority.UsePadding = False
        Me.et1.StylePriority.UseTextAlignment = False
        Me.et1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'copmpany
        '
        Me.copmpany.CanGrow = False
        Me.copmpany.Dpi = 254.0!
        Me.copmpany.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.copmpany.LocationFloat = New DevExpress.Utils.PointFloat(2068.792!, 2.645833!)
        Me.copmpany.Name = "copmpany"
        Me.copmpany.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany.SizeF = New System.Drawing.SizeF(693.208!, 74.29497!)
        Me.copmpany.StylePriority.UseFont = False
        Me.copmpany.StylePriority.UseTextAlignment = False
        Me.copmpany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'to_date
        '
        Me.to_date.CanGrow = False
        Me.to_date.Dpi = 254.0!
        Me.to_date.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.to_date.LocationFloat = New DevExpress.Utils.PointFloat(1766.752!, 468.7063!)
        Me.to_date.Name = "to_date"
        Me.to_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.to_date.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.to_date.StylePriority.UseFont = False
        Me.to_date.StylePriority.UsePadding = False
        Me.to_date.StylePriority.UseTextAlignment = False
        Me.to_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(2076.792!, 468.5483!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel12.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UsePadding = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "إلى تاريخ :"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.BorderWidth = 0.5!
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2383.062!, 544.5638!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(315.1851!, 76.94055!)
        Me.XrLabel4.StylePriority.UseBackColor = False
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UsePadding = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "رقم الحساب"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.BorderWidth = 0.5!
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(1233.36!, 544.5641!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(245.0!, 76.94086!)
        Me.XrLabel2.StylePriority.UseBackColor = False
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseBorderWidth = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UsePadding = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "دائن"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(2582.332!, 467.9462!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel8.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UsePadding = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "من تاريخ :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'from_date
        '
        Me.from_date.CanGrow = False
        Me.from_date.Dpi = 254.0!
        Me.from_date.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.from_date.LocationFloat = New DevExpress.Utils.PointFloat(2272.291!, 468.1042!)
        Me.from_date.Name = "from_date"
        Me.from_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.from_date.SizeF = New System.Drawing.SizeF(294.1655!, 69.0033!)
        Me.from_date.StylePriority.UseFont = False
        Me.from_date.StylePriority.UsePadding = False
        Me.from_date.StylePriority.UseTextAlignment = False
        Me.from_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(2698.247!, 544.564!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(67.00128!, 76.94086!)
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
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1723.685!, 544.564!)
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(608.542!, 76.94067!)
        Me.xrLabel11.StylePriority.UseBackColor = False
        Me.xrLabel11.StylePriority.UseBorders = False
        Me.xrLabel11.StylePriority.UseBorderWidth = False
        Me.xrLabel11.StylePriority.UseFont = False
        Me.xrLabel11.StylePriority.UseForeColor = False
        Me.xrLabel11.StylePriority.UsePadding = False
        Me.xrLabel11.StylePriority.UseTextAlignment = False
        Me.xrLabel11.Text = "اسم الحساب"
        Me.xrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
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
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1478.685!, 544.5641!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(245.0!, 76.94086!)
        Me.xrLabel10.StylePriority.UseBackColor = False
        Me.xrLabel10.StylePriority.UseBorders = False
        Me.xrLabel10.StylePriority.UseBorderWidth = False
        Me.xrLabel10.StylePriority.UseFont = False
        Me.xrLabel10.StylePriority.UseForeColor = False
        Me.xrLabel10.StylePriority.UsePadding = False
        Me.xrLabel10.StylePriority.UseTextAlignment = False
        Me.xrLabel10.Text = "مدين"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel17
        '
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Monotype Koufi", 13.0!)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(1049.027!, 278.8125!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(429.3328!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "ميزان مراجعة بالأرصدة"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 544.5635!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(253.3602!, 76.94086!)
        Me.XrLabel1.StylePriority.UseBackColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UsePadding = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "الرصيد"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.teft_maden, Me.teft_dayen, Me.tac_maden, Me.tac_dayen, Me.tend_maden, Me.tend_dayen, Me.traseed, Me.XrLabel33, Me.user, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 198.8842!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'teft_maden
        '
        Me.teft_maden.BackColor = System.Drawing.Color.Gainsboro
        Me.teft_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.teft_maden.BorderWidth = 0.5!
        Me.teft_maden.Dpi = 254.0!
        Me.teft_maden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.teft_maden.KeepTogether = True
        Me.teft_maden.LocationFloat = New DevExpress.Utils.PointFloat(1478.685!, 0.0!)
        Me.teft_maden.Name = "teft_maden"
        Me.teft_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.teft_maden.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.teft_maden.StylePriority.UseBackColor = False
        Me.teft_maden.StylePriority.UseBorders = False
        Me.teft_maden.StylePriority.UseBorderWidth = False
        Me.teft_maden.StylePriority.UseFont = False
        Me.teft_maden.StylePriority.UsePadding = False
        Me.teft_maden.StylePriority.UseTextAlignment = False
        Me.teft_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'teft_dayen
        '
        Me.teft_dayen.BackColor = System.Drawing.Color.Gainsboro
        Me.teft_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.teft_dayen.BorderWidth = 0.5!
        Me.teft_dayen.Dpi = 254.0!
        Me.teft_dayen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.teft_dayen.KeepTogether = True
        Me.teft_dayen.LocationFloat = New DevExpress.Utils.PointFloat(1233.36!, 0.0!)
        Me.teft_dayen.Name = "teft_dayen"
        Me.teft_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.teft_dayen.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.teft_dayen.StylePriority.UseBackColor = False
        Me.teft_dayen.StylePriority.UseBorders = False
        Me.teft_dayen.StylePriority.UseBorderWidth = False
        Me.teft_dayen.StylePriority.UseFont = False
        Me.teft_dayen.StylePriority.UsePadding = False
        Me.teft_dayen.StylePriority.UseTextAlignment = False
        Me.teft_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tac_maden
        '
        Me.tac_maden.BackColor = System.Drawing.Color.Gainsboro
        Me.tac_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tac_maden.BorderWidth = 0.5!
        Me.tac_maden.Dpi = 254.0!
        Me.tac_maden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tac_maden.KeepTogether = True
        Me.tac_maden.LocationFloat = New DevExpress.Utils.PointFloat(988.3602!, 0.0!)
        Me.tac_maden.Name = "tac_maden"
        Me.tac_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tac_maden.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.tac_maden.StylePriority.UseBackColor = False
        Me.tac_maden.StylePriority.UseBorders = False
        Me.tac_maden.StylePriority.UseBorderWidth = False
        Me.tac_maden.StylePriority.UseFont = False
        Me.tac_maden.StylePriority.UsePadding = False
        Me.tac_maden.StylePriority.UseTextAlignment = False
        Me.tac_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tac_dayen
        '
        Me.tac_dayen.BackColor = System.Drawing.Color.Gainsboro
        Me.tac_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tac_dayen.BorderWidth = 0.5!
        Me.tac_dayen.Dpi = 254.0!
        Me.tac_dayen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tac_dayen.KeepTogether = True
        Me.tac_dayen.LocationFloat = New DevExpress.Utils.PointFloat(743.3602!, 0.0!)
        Me.tac_dayen.Name = "tac_dayen"
        Me.tac_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tac_dayen.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.tac_dayen.StylePriority.UseBackColor = False
        Me.tac_dayen.StylePriority.UseBorders = False
        Me.tac_dayen.StylePriority.UseBorderWidth = False
        Me.tac_dayen.StylePriority.UseFont = False
        Me.tac_dayen.StylePriority.UsePadding = False
        Me.tac_dayen.StylePriority.UseTextAlignment = False
        Me.tac_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tend_maden
        '
        Me.tend_maden.BackColor = System.Drawing.Color.Gainsboro
        Me.tend_maden.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tend_maden.BorderWidth = 0.5!
        Me.tend_maden.Dpi = 254.0!
        Me.tend_maden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tend_maden.KeepTogether = True
        Me.tend_maden.LocationFloat = New DevExpress.Utils.PointFloat(498.3603!, 0.0!)
        Me.tend_maden.Name = "tend_maden"
        Me.tend_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tend_maden.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.tend_maden.StylePriority.UseBackColor = False
        Me.tend_maden.StylePriority.UseBorders = False
        Me.tend_maden.StylePriority.UseBorderWidth = False
        Me.tend_maden.StylePriority.UseFont = False
        Me.tend_maden.StylePriority.UsePadding = False
        Me.tend_maden.StylePriority.UseTextAlignment = False
        Me.tend_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'tend_dayen
        '
        Me.tend_dayen.BackColor = System.Drawing.Color.Gainsboro
        Me.tend_dayen.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tend_dayen.BorderWidth = 0.5!
        Me.tend_dayen.Dpi = 254.0!
        Me.tend_dayen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.tend_dayen.KeepTogether = True
        Me.tend_dayen.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 0.0!)
        Me.tend_dayen.Name = "tend_dayen"
        Me.tend_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.tend_dayen.SizeF = New System.Drawing.SizeF(245.0!, 71.00001!)
        Me.tend_dayen.StylePriority.UseBackColor = False
        Me.tend_dayen.StylePriority.UseBorders = False
        Me.tend_dayen.StylePriority.UseBorderWidth = False
        Me.tend_dayen.StylePriority.UseFont = False
        Me.tend_dayen.StylePriority.UsePadding = False
        Me.tend_dayen.StylePriority.UseTextAlignment = False
        Me.tend_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'traseed
        '
        Me.traseed.BackColor = System.Drawing.Color.Gainsboro
        Me.traseed.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.traseed.BorderWidth = 0.5!
        Me.traseed.Dpi = 254.0!
        Me.traseed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.traseed.KeepTogether = True
        Me.traseed.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.traseed.Name = "traseed"
        Me.traseed.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.traseed.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.traseed.StylePriority.UseBackColor = False
        Me.traseed.StylePriority.UseBorders = False
        Me.traseed.StylePriority.UseBorderWidth = False
        Me.traseed.StylePriority.UseFont = False
        Me.traseed.StylePriority.UsePadding = False
        Me.traseed.StylePriority.UseTextAlignment = False
        Me.traseed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1220.394!, 120.2625!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel33.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(182.5624!, 68.55933!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UsePadding = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "التوقيع /"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'user
        '
        Me.user.CanGrow = False
        Me.user.Dpi = 254.0!
        Me.user.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.user.LocationFloat = New DevExpress.Utils.PointFloat(2109.772!, 127.8184!)
        Me.user.Name = "user"
        Me.user.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.user.SizeF = New System.Drawing.SizeF(434.3949!, 69.0033!)
        Me.user.StylePriority.UseFont = False
        Me.user.StylePriority.UsePadding = False
        Me.user.StylePriority.UseTextAlignment = False
        Me.user.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel32
        '
        Me.XrLabel32.Dpi = 254.0!
        Me.XrLabel32.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(2544.167!, 120.2625!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel32.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(219.604!, 68.55933!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UsePadding = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "أعده /"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "dbhost.example\SQLEXPRESS_stor1Connection"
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
        'FormattingRule1
        '
        Me.FormattingRule1.Condition = "[AccLevel]  == 1"
        Me.FormattingRule1.Formatting.BackColor = System.Drawing.Color.DarkGray
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'FormattingRule2
        '
        Me.FormattingRule2.Condition = "[AccLevel]  == 2"
        Me.FormattingRule2.Formatting.BackColor = System.Drawing.Color.Silver
        Me.FormattingRule2.Name = "FormattingRule2"
        '
        'FormattingRule3
        '
        Me.FormattingRule3.Condition = "[AccLevel]  == 3"
        Me.FormattingRule3.Formatting.BackColor = System.Drawing.Color.LightGray
        Me.FormattingRule3.Name = "FormattingRule3"
        '
        'FormattingRule4
        '
        Me.FormattingRule4.Condition = "[AccLevel]  == 4"
        Me.FormattingRule4.Formatting.BackColor = System.Drawing.Color.Gainsboro
        Me.FormattingRule4.Name = "FormattingRule4"
        '
        'mezan01
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1, Me.FormattingRule2, Me.FormattingRule3, Me.FormattingRule4})
        Me.Margins = New System.Drawing.Printing.Margins(101, 103, 100, 100)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Rotated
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
    Public WithEvents ac_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents from_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents user As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_code As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents to_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents raseed As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents et1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents copmpany As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents eft_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents eft_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents end_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents end_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents teft_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents teft_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents tac_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents tac_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents tend_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents tend_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents traseed As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents AccLevel As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents FormattingRule2 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents FormattingRule3 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents FormattingRule4 As DevExpress.XtraReports.UI.FormattingRule
End Class
