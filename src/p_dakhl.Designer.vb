<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class p_dakhl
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

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(p_dakhl))
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Notes = New DevExpress.XtraReports.UI.XRLabel()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule2 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule3 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule4 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.FormattingRule5 = New DevExpress.XtraReports.UI.FormattingRule()
        Me.AccLevel = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.m = New DevExpress.XtraReports.UI.XRLabel()
        Me.raseed = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.copmpany = New DevExpress.XtraReports.UI.XRLabel()
        Me.et1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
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
        Me.ac_maden_t = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_dayen_t = New DevExpress.XtraReports.UI.XRLabel()
        Me.raseed_t = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.user = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.a_m = New DevExpress.XtraReports.UI.XRLabel()
        Me.a_d = New DevExpress.XtraReports.UI.XRLabel()
        Me.a_r = New DevExpress.XtraReports.UI.XRLabel()
        Me.a_cod_c = New DevExpress.XtraReports.UI.XRLabel()
        Me.a_l = New DevExpress.XtraReports.UI.XRLabel()
        Me.a_cod_n = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_r = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_d = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_m = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_cod_n = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_l = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_cod_c = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi_r = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi_d = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi_m = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Notes, Me.AccLevel, Me.ac_code, Me.ac_dayen, Me.ac_maden, Me.ac_name, Me.m, Me.raseed})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 71.00017!
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.LockedInUserDesigner = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Notes
        '
        Me.Notes.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Notes.BorderWidth = 0.5!
        Me.Notes.Dpi = 254.0!
        Me.Notes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Notes.FormattingRules.Add(Me.FormattingRule1)
        Me.Notes.FormattingRules.Add(Me.FormattingRule2)
        Me.Notes.FormattingRules.Add(Me.FormattingRule3)
        Me.Notes.FormattingRules.Add(Me.FormattingRule4)
        Me.Notes.FormattingRules.Add(Me.FormattingRule5)
        Me.Notes.KeepTogether = True
        Me.Notes.LocationFloat = New DevExpress.Utils.PointFloat(59.3199!, 0.0001614888!)
        Me.Notes.Name = "Notes"
        Me.Notes.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Notes.SizeF = New System.Drawing.SizeF(115.7769!, 71.00001!)
        Me.Notes.StylePriority.UseBorders = False
        Me.Notes.StylePriority.UseBorderWidth = False
        Me.Notes.StylePriority.UseFont = False
        Me.Notes.StylePriority.UsePadding = False
        Me.Notes.StylePriority.UseTextAlignment = False
        Me.Notes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Notes.Visible = False
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Condition = "[AccLevel] == 1"
        Me.FormattingRule1.Formatting.BackColor = System.Drawing.Color.DarkGray
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'FormattingRule2
        '
        Me.FormattingRule2.Condition = "[AccLevel] == 2"
        Me.FormattingRule2.Formatting.BackColor = System.Drawing.Color.Silver
        Me.FormattingRule2.Name = "FormattingRule2"
        '
        'FormattingRule3
        '
        Me.FormattingRule3.Condition = "[AccLevel] ==3"
        Me.FormattingRule3.Formatting.BackColor = System.Drawing.Color.LightGray
        Me.FormattingRule3.Name = "FormattingRule3"
        '
        'FormattingRule4
        '
        Me.FormattingRule4.Condition = "[AccLevel] == 4"
        Me.FormattingRule4.Formatting.BackColor = System.Drawing.Color.Gainsboro
        Me.FormattingRule4.Name = "FormattingRule4"
        '
        'FormattingRule5
        '
        Me.FormattingRule5.Condition = "[Notes]  !=  ''"
        Me.FormattingRule5.Formatting.BackColor = System.Drawing.Color.IndianRed
        Me.FormattingRule5.Name = "FormattingRule5"
        '
        'AccLevel
        '
        Me.AccLevel.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.AccLevel.BorderWidth = 0.5!
        Me.AccLevel.Dpi = 254.0!
        Me.AccLevel.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule1)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule2)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule3)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule4)
        Me.AccLevel.FormattingRules.Add(Me.FormattingRule5)
        Me.AccLevel.KeepTogether = True
        Me.AccLevel.LocationFloat = New DevExpress.Utils.PointFloat(1437.124!, 0.0001614888!)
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
        'ac_code
        '
        Me.ac_code.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_code.BorderWidth = 0.5!
        Me.ac_code.Dpi = 254.0!
        Me.ac_code.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_code.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_code.FormattingRules.Add(Me.FormattingRule5)
        Me.ac_code.KeepTogether = True
        Me.ac_code.LocationFloat = New DevExpress.Utils.PointFloat(1487.959!, 8.074442E-05!)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_code.SizeF = New System.Drawing.SizeF(333.7062!, 71.00001!)
        Me.ac_code.StylePriority.UseBorders = False
        Me.ac_code.StylePriority.UseBorderWidth = False
        Me.ac_code.StylePriority.UseFont = False
        Me.ac_code.StylePriority.UsePadding = False
        Me.ac_code.StylePriority.UseTextAlignment = False
        Me.ac_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ac_dayen
        '
        Me.ac_dayen.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_dayen.BorderWidth = 0.5!
        Me.ac_dayen.Dpi = 254.0!
        Me.ac_dayen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_dayen.FormattingRules.Add(Me.FormattingRule5)
        Me.ac_dayen.KeepTogether = True
        Me.ac_dayen.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 8.074442E-05!)
        Me.ac_dayen.Name = "ac_dayen"
        Me.ac_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_dayen.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.ac_dayen.StylePriority.UseBorders = False
        Me.ac_dayen.StylePriority.UseBorderWidth = False
        Me.ac_dayen.StylePriority.UseFont = False
        Me.ac_dayen.StylePriority.UsePadding = False
        Me.ac_dayen.StylePriority.UseTextAlignment = False
        Me.ac_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_maden
        '
        Me.ac_maden.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_maden.BorderWidth = 0.5!
        Me.ac_maden.Dpi = 254.0!
        Me.ac_maden.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_maden.FormattingRules.Add(Me.FormattingRule5)
        Me.ac_maden.KeepTogether = True
        Me.ac_maden.LocationFloat = New DevExpress.Utils.PointFloat(506.7204!, 0.0!)
        Me.ac_maden.Name = "ac_maden"
        Me.ac_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_maden.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.ac_maden.StylePriority.UseBorders = False
        Me.ac_maden.StylePriority.UseBorderWidth = False
        Me.ac_maden.StylePriority.UseFont = False
        Me.ac_maden.StylePriority.UsePadding = False
        Me.ac_maden.StylePriority.UseTextAlignment = False
        Me.ac_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_name
        '
        Me.ac_name.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_name.BorderWidth = 0.5!
        Me.ac_name.Dpi = 254.0!
        Me.ac_name.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule1)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule2)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule3)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule4)
        Me.ac_name.FormattingRules.Add(Me.FormattingRule5)
        Me.ac_name.KeepTogether = True
        Me.ac_name.LocationFloat = New DevExpress.Utils.PointFloat(757.1447!, 0.0!)
        Me.ac_name.Multiline = True
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_name.SizeF = New System.Drawing.SizeF(679.9794!, 71.0!)
        Me.ac_name.StylePriority.UseBorders = False
        Me.ac_name.StylePriority.UseBorderWidth = False
        Me.ac_name.StylePriority.UseFont = False
        Me.ac_name.StylePriority.UsePadding = False
        Me.ac_name.StylePriority.UseTextAlignment = False
        Me.ac_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'm
        '
        Me.m.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.m.BorderWidth = 0.5!
        Me.m.Dpi = 254.0!
        Me.m.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.m.FormattingRules.Add(Me.FormattingRule1)
        Me.m.FormattingRules.Add(Me.FormattingRule2)
        Me.m.FormattingRules.Add(Me.FormattingRule3)
        Me.m.FormattingRules.Add(Me.FormattingRule4)
        Me.m.FormattingRules.Add(Me.FormattingRule5)
        Me.m.KeepTogether = True
        Me.m.LocationFloat = New DevExpress.Utils.PointFloat(1821.665!, 0.0!)
        Me.m.Name = "m"
        Me.m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.m.SizeF = New System.Drawing.SizeF(67.00128!, 71.0!)
        Me.m.StylePriority.UseBorders = False
        Me.m.StylePriority.UseBorderWidth = False
        Me.m.StylePriority.UseFont = False
        Me.m.StylePriority.UsePadding = False
        Me.m.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.RunningSum
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.m.Summary = XrSummary1
        Me.m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'raseed
        '
        Me.raseed.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.raseed.BorderWidth = 0.5!
        Me.raseed.Dpi = 254.0!
        Me.raseed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.raseed.FormattingRules.Add(Me.FormattingRule1)
        Me.raseed.FormattingRules.Add(Me.FormattingRule2)
        Me.raseed.FormattingRules.Add(Me.FormattingRule3)
        Me.raseed.FormattingRules.Add(Me.FormattingRule4)
        Me.raseed.FormattingRules.Add(Me.FormattingRule5)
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
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.copmpany, Me.et1, Me.Pic, Me.to_date, Me.XrLabel12, Me.XrLabel4, Me.XrLabel2, Me.XrLabel8, Me.from_date, Me.xrLabel13, Me.xrLabel11, Me.xrLabel10, Me.xrLabel17, Me.XrLabel1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 745.5049!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'XrLabel18
        '
        Me.XrLabel18.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel18.BorderWidth = 0.5!
        Me.XrLabel18.Dpi = 254.0!
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(1437.124!, 668.5643!)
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
        'copmpany
        '
        Me.copmpany.CanGrow = False
        Me.copmpany.Dpi = 254.0!
        Me.copmpany.Font = New System.Drawing.Font("Times New Roman", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.copmpany.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 0.0!)
        Me.copmpany.Name = "copmpany"
        Me.copmpany.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.copmpany.SizeF = New System.Drawing.SizeF(693.208!, 74.29497!)
        Me.copmpany.StylePriority.UseFont = False
        Me.copmpany.StylePriority.UseTextAlignment = False
        Me.copmpany.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'et1
        '
        Me.et1.CanGrow = False
        Me.et1.Dpi = 254.0!
        Me.et1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.et1.LocationFloat = New DevExpress.Utils.PointFloat(1202.792!, 70.01454!)
        Me.et1.Multiline = True
        Me.et1.Name = "et1"
        Me.et1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.et1.SizeF = New System.Drawing.SizeF(693.208!, 187.6458!)
        Me.et1.StylePriority.UseFont = False
        Me.et1.StylePriority.UsePadding = False
        Me.et1.StylePriority.UseTextAlignment = False
        Me.et1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(837.2275!, 0.0!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(349.25!, 251.6458!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'to_date
        '
        Me.to_date.CanGrow = False
        Me.to_date.Dpi = 254.0!
        Me.to_date.Font = New System.Drawing.Font("Traditional Arabic", 13.0!, System.Drawing.FontStyle.Bold)
        Me.to_date.LocationFloat = New DevExpress.Utils.PointFloat(1395.263!, 574.5607!)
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
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(1705.303!, 574.4026!)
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
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel4.BorderWidth = 0.5!
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1487.959!, 668.5638!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(333.7061!, 76.94061!)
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
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel2.BorderWidth = 0.5!
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 668.564!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(253.3602!, 76.94086!)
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
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1706.104!, 499.3994!)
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
        Me.from_date.LocationFloat = New DevExpress.Utils.PointFloat(1396.063!, 499.5574!)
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
        Me.xrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1821.665!, 668.564!)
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
        Me.xrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel11.BorderWidth = 0.5!
        Me.xrLabel11.Dpi = 254.0!
        Me.xrLabel11.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(757.1447!, 668.564!)
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(679.9794!, 76.94067!)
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
        Me.xrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel10.BorderWidth = 0.5!
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(506.7204!, 668.564!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(253.3602!, 76.94086!)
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
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(757.1448!, 366.125!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(429.3328!, 74.29498!)
        Me.xrLabel17.StylePriority.UseFont = False
        Me.xrLabel17.StylePriority.UsePadding = False
        Me.xrLabel17.StylePriority.UseTextAlignment = False
        Me.xrLabel17.Text = "قائمة الدخل"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel1.BorderWidth = 0.5!
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 668.5635!)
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
        Me.XrLabel1.Text = "الفرق"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.safi_r, Me.safi_d, Me.safi_m, Me.b_r, Me.b_d, Me.b_m, Me.b_cod_n, Me.b_l, Me.b_cod_c, Me.a_cod_c, Me.a_l, Me.a_cod_n, Me.a_m, Me.a_d, Me.a_r, Me.ac_maden_t, Me.ac_dayen_t, Me.raseed_t, Me.XrLabel33, Me.user, Me.XrLabel32})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 409.1407!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'ac_maden_t
        '
        Me.ac_maden_t.BackColor = System.Drawing.Color.Gainsboro
        Me.ac_maden_t.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_maden_t.BorderWidth = 0.5!
        Me.ac_maden_t.Dpi = 254.0!
        Me.ac_maden_t.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_maden_t.KeepTogether = True
        Me.ac_maden_t.LocationFloat = New DevExpress.Utils.PointFloat(506.7206!, 213.0!)
        Me.ac_maden_t.Name = "ac_maden_t"
        Me.ac_maden_t.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_maden_t.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.ac_maden_t.StylePriority.UseBackColor = False
        Me.ac_maden_t.StylePriority.UseBorders = False
        Me.ac_maden_t.StylePriority.UseBorderWidth = False
        Me.ac_maden_t.StylePriority.UseFont = False
        Me.ac_maden_t.StylePriority.UsePadding = False
        Me.ac_maden_t.StylePriority.UseTextAlignment = False
        XrSummary2.IgnoreNullValues = True
        Me.ac_maden_t.Summary = XrSummary2
        Me.ac_maden_t.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_dayen_t
        '
        Me.ac_dayen_t.BackColor = System.Drawing.Color.Gainsboro
        Me.ac_dayen_t.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_dayen_t.BorderWidth = 0.5!
        Me.ac_dayen_t.Dpi = 254.0!
        Me.ac_dayen_t.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ac_dayen_t.KeepTogether = True
        Me.ac_dayen_t.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 213.0001!)
        Me.ac_dayen_t.Name = "ac_dayen_t"
        Me.ac_dayen_t.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ac_dayen_t.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.ac_dayen_t.StylePriority.UseBackColor = False
        Me.ac_dayen_t.StylePriority.UseBorders = False
        Me.ac_dayen_t.StylePriority.UseBorderWidth = False
        Me.ac_dayen_t.StylePriority.UseFont = False
        Me.ac_dayen_t.StylePriority.UsePadding = False
        Me.ac_dayen_t.StylePriority.UseTextAlignment = False
        XrSummary3.IgnoreNullValues = True
        Me.ac_dayen_t.Summary = XrSummary3
        Me.ac_dayen_t.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'raseed_t
        '
        Me.raseed_t.BackColor = System.Drawing.Color.Gainsboro
        Me.raseed_t.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.raseed_t.BorderWidth = 0.5!
        Me.raseed_t.Dpi = 254.0!
        Me.raseed_t.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.raseed_t.KeepTogether = True
        Me.raseed_t.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 213.0001!)
        Me.raseed_t.Name = "raseed_t"
        Me.raseed_t.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.raseed_t.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.raseed_t.StylePriority.UseBackColor = False
        Me.raseed_t.StylePriority.UseBorders = False
        Me.raseed_t.StylePriority.UseBorderWidth = False
        Me.raseed_t.StylePriority.UseFont = False
        Me.raseed_t.StylePriority.UsePadding = False
        Me.raseed_t.StylePriority.UseTextAlignment = False
        XrSummary4.IgnoreNullValues = True
        Me.raseed_t.Summary = XrSummary4
        Me.raseed_t.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel33
        '
        Me.XrLabel33.Dpi = 254.0!
        Me.XrLabel33.Font = New System.Drawing.Font("Traditional Arabic", 14.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(430.6877!, 318.1165!)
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
        Me.user.LocationFloat = New DevExpress.Utils.PointFloat(1242.001!, 325.6726!)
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
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(1676.396!, 318.1167!)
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
        Me.SqlDataSource1.ConnectionName = "HOSTPC\SQLEXPRESS_stor1Connection"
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
        'a_m
        '
        Me.a_m.BackColor = System.Drawing.Color.Gainsboro
        Me.a_m.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a_m.BorderWidth = 0.5!
        Me.a_m.Dpi = 254.0!
        Me.a_m.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.a_m.KeepTogether = True
        Me.a_m.LocationFloat = New DevExpress.Utils.PointFloat(506.7205!, 71.00001!)
        Me.a_m.Name = "a_m"
        Me.a_m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a_m.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.a_m.StylePriority.UseBackColor = False
        Me.a_m.StylePriority.UseBorders = False
        Me.a_m.StylePriority.UseBorderWidth = False
        Me.a_m.StylePriority.UseFont = False
        Me.a_m.StylePriority.UsePadding = False
        Me.a_m.StylePriority.UseTextAlignment = False
        XrSummary5.IgnoreNullValues = True
        Me.a_m.Summary = XrSummary5
        Me.a_m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a_d
        '
        Me.a_d.BackColor = System.Drawing.Color.Gainsboro
        Me.a_d.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a_d.BorderWidth = 0.5!
        Me.a_d.Dpi = 254.0!
        Me.a_d.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.a_d.KeepTogether = True
        Me.a_d.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 71.00001!)
        Me.a_d.Name = "a_d"
        Me.a_d.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a_d.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.a_d.StylePriority.UseBackColor = False
        Me.a_d.StylePriority.UseBorders = False
        Me.a_d.StylePriority.UseBorderWidth = False
        Me.a_d.StylePriority.UseFont = False
        Me.a_d.StylePriority.UsePadding = False
        Me.a_d.StylePriority.UseTextAlignment = False
        XrSummary6.IgnoreNullValues = True
        Me.a_d.Summary = XrSummary6
        Me.a_d.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a_r
        '
        Me.a_r.BackColor = System.Drawing.Color.Gainsboro
        Me.a_r.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a_r.BorderWidth = 0.5!
        Me.a_r.Dpi = 254.0!
        Me.a_r.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.a_r.KeepTogether = True
        Me.a_r.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 71.00001!)
        Me.a_r.Name = "a_r"
        Me.a_r.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a_r.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.a_r.StylePriority.UseBackColor = False
        Me.a_r.StylePriority.UseBorders = False
        Me.a_r.StylePriority.UseBorderWidth = False
        Me.a_r.StylePriority.UseFont = False
        Me.a_r.StylePriority.UsePadding = False
        Me.a_r.StylePriority.UseTextAlignment = False
        XrSummary7.IgnoreNullValues = True
        Me.a_r.Summary = XrSummary7
        Me.a_r.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a_cod_c
        '
        Me.a_cod_c.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a_cod_c.BorderWidth = 0.5!
        Me.a_cod_c.Dpi = 254.0!
        Me.a_cod_c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.a_cod_c.KeepTogether = True
        Me.a_cod_c.LocationFloat = New DevExpress.Utils.PointFloat(1487.959!, 71.00001!)
        Me.a_cod_c.Name = "a_cod_c"
        Me.a_cod_c.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a_cod_c.SizeF = New System.Drawing.SizeF(333.7062!, 71.00001!)
        Me.a_cod_c.StylePriority.UseBorders = False
        Me.a_cod_c.StylePriority.UseBorderWidth = False
        Me.a_cod_c.StylePriority.UseFont = False
        Me.a_cod_c.StylePriority.UsePadding = False
        Me.a_cod_c.StylePriority.UseTextAlignment = False
        Me.a_cod_c.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'a_l
        '
        Me.a_l.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a_l.BorderWidth = 0.5!
        Me.a_l.Dpi = 254.0!
        Me.a_l.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.a_l.KeepTogether = True
        Me.a_l.LocationFloat = New DevExpress.Utils.PointFloat(1437.124!, 71.00018!)
        Me.a_l.Multiline = True
        Me.a_l.Name = "a_l"
        Me.a_l.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a_l.SizeF = New System.Drawing.SizeF(50.83508!, 70.99999!)
        Me.a_l.StylePriority.UseBorders = False
        Me.a_l.StylePriority.UseBorderWidth = False
        Me.a_l.StylePriority.UseFont = False
        Me.a_l.StylePriority.UsePadding = False
        Me.a_l.StylePriority.UseTextAlignment = False
        Me.a_l.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a_cod_n
        '
        Me.a_cod_n.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a_cod_n.BorderWidth = 0.5!
        Me.a_cod_n.Dpi = 254.0!
        Me.a_cod_n.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.a_cod_n.KeepTogether = True
        Me.a_cod_n.LocationFloat = New DevExpress.Utils.PointFloat(757.1447!, 71.00001!)
        Me.a_cod_n.Multiline = True
        Me.a_cod_n.Name = "a_cod_n"
        Me.a_cod_n.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.a_cod_n.SizeF = New System.Drawing.SizeF(679.9794!, 71.0!)
        Me.a_cod_n.StylePriority.UseBorders = False
        Me.a_cod_n.StylePriority.UseBorderWidth = False
        Me.a_cod_n.StylePriority.UseFont = False
        Me.a_cod_n.StylePriority.UsePadding = False
        Me.a_cod_n.StylePriority.UseTextAlignment = False
        Me.a_cod_n.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'b_r
        '
        Me.b_r.BackColor = System.Drawing.Color.Gainsboro
        Me.b_r.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.b_r.BorderWidth = 0.5!
        Me.b_r.Dpi = 254.0!
        Me.b_r.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b_r.KeepTogether = True
        Me.b_r.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 142.0!)
        Me.b_r.Name = "b_r"
        Me.b_r.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b_r.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.b_r.StylePriority.UseBackColor = False
        Me.b_r.StylePriority.UseBorders = False
        Me.b_r.StylePriority.UseBorderWidth = False
        Me.b_r.StylePriority.UseFont = False
        Me.b_r.StylePriority.UsePadding = False
        Me.b_r.StylePriority.UseTextAlignment = False
        XrSummary8.IgnoreNullValues = True
        Me.b_r.Summary = XrSummary8
        Me.b_r.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b_d
        '
        Me.b_d.BackColor = System.Drawing.Color.Gainsboro
        Me.b_d.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.b_d.BorderWidth = 0.5!
        Me.b_d.Dpi = 254.0!
        Me.b_d.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b_d.KeepTogether = True
        Me.b_d.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 142.0!)
        Me.b_d.Name = "b_d"
        Me.b_d.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b_d.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.b_d.StylePriority.UseBackColor = False
        Me.b_d.StylePriority.UseBorders = False
        Me.b_d.StylePriority.UseBorderWidth = False
        Me.b_d.StylePriority.UseFont = False
        Me.b_d.StylePriority.UsePadding = False
        Me.b_d.StylePriority.UseTextAlignment = False
        XrSummary9.IgnoreNullValues = True
        Me.b_d.Summary = XrSummary9
        Me.b_d.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b_m
        '
        Me.b_m.BackColor = System.Drawing.Color.Gainsboro
        Me.b_m.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.b_m.BorderWidth = 0.5!
        Me.b_m.Dpi = 254.0!
        Me.b_m.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b_m.KeepTogether = True
        Me.b_m.LocationFloat = New DevExpress.Utils.PointFloat(506.7205!, 142.0!)
        Me.b_m.Name = "b_m"
        Me.b_m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b_m.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.b_m.StylePriority.UseBackColor = False
        Me.b_m.StylePriority.UseBorders = False
        Me.b_m.StylePriority.UseBorderWidth = False
        Me.b_m.StylePriority.UseFont = False
        Me.b_m.StylePriority.UsePadding = False
        Me.b_m.StylePriority.UseTextAlignment = False
        XrSummary10.IgnoreNullValues = True
        Me.b_m.Summary = XrSummary10
        Me.b_m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b_cod_n
        '
        Me.b_cod_n.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.b_cod_n.BorderWidth = 0.5!
        Me.b_cod_n.Dpi = 254.0!
        Me.b_cod_n.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.b_cod_n.KeepTogether = True
        Me.b_cod_n.LocationFloat = New DevExpress.Utils.PointFloat(757.1447!, 142.0!)
        Me.b_cod_n.Multiline = True
        Me.b_cod_n.Name = "b_cod_n"
        Me.b_cod_n.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b_cod_n.SizeF = New System.Drawing.SizeF(679.9794!, 71.0!)
        Me.b_cod_n.StylePriority.UseBorders = False
        Me.b_cod_n.StylePriority.UseBorderWidth = False
        Me.b_cod_n.StylePriority.UseFont = False
        Me.b_cod_n.StylePriority.UsePadding = False
        Me.b_cod_n.StylePriority.UseTextAlignment = False
        Me.b_cod_n.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'b_l
        '
        Me.b_l.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.b_l.BorderWidth = 0.5!
        Me.b_l.Dpi = 254.0!
        Me.b_l.Font = New System.Drawing.Font("Arial Narrow", 10.0!)
        Me.b_l.KeepTogether = True
        Me.b_l.LocationFloat = New DevExpress.Utils.PointFloat(1437.124!, 142.0002!)
        Me.b_l.Multiline = True
        Me.b_l.Name = "b_l"
        Me.b_l.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b_l.SizeF = New System.Drawing.SizeF(50.83508!, 70.99999!)
        Me.b_l.StylePriority.UseBorders = False
        Me.b_l.StylePriority.UseBorderWidth = False
        Me.b_l.StylePriority.UseFont = False
        Me.b_l.StylePriority.UsePadding = False
        Me.b_l.StylePriority.UseTextAlignment = False
        Me.b_l.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'b_cod_c
        '
        Me.b_cod_c.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.b_cod_c.BorderWidth = 0.5!
        Me.b_cod_c.Dpi = 254.0!
        Me.b_cod_c.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.b_cod_c.KeepTogether = True
        Me.b_cod_c.LocationFloat = New DevExpress.Utils.PointFloat(1487.959!, 142.0!)
        Me.b_cod_c.Name = "b_cod_c"
        Me.b_cod_c.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.b_cod_c.SizeF = New System.Drawing.SizeF(333.7062!, 71.00001!)
        Me.b_cod_c.StylePriority.UseBorders = False
        Me.b_cod_c.StylePriority.UseBorderWidth = False
        Me.b_cod_c.StylePriority.UseFont = False
        Me.b_cod_c.StylePriority.UsePadding = False
        Me.b_cod_c.StylePriority.UseTextAlignment = False
        Me.b_cod_c.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'safi_r
        '
        Me.safi_r.BackColor = System.Drawing.Color.Gainsboro
        Me.safi_r.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.safi_r.BorderWidth = 0.5!
        Me.safi_r.Dpi = 254.0!
        Me.safi_r.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.safi_r.KeepTogether = True
        Me.safi_r.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.safi_r.Name = "safi_r"
        Me.safi_r.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi_r.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.safi_r.StylePriority.UseBackColor = False
        Me.safi_r.StylePriority.UseBorders = False
        Me.safi_r.StylePriority.UseBorderWidth = False
        Me.safi_r.StylePriority.UseFont = False
        Me.safi_r.StylePriority.UsePadding = False
        Me.safi_r.StylePriority.UseTextAlignment = False
        XrSummary11.IgnoreNullValues = True
        Me.safi_r.Summary = XrSummary11
        Me.safi_r.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi_d
        '
        Me.safi_d.BackColor = System.Drawing.Color.Gainsboro
        Me.safi_d.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.safi_d.BorderWidth = 0.5!
        Me.safi_d.Dpi = 254.0!
        Me.safi_d.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.safi_d.KeepTogether = True
        Me.safi_d.LocationFloat = New DevExpress.Utils.PointFloat(253.3602!, 0.0!)
        Me.safi_d.Name = "safi_d"
        Me.safi_d.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi_d.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.safi_d.StylePriority.UseBackColor = False
        Me.safi_d.StylePriority.UseBorders = False
        Me.safi_d.StylePriority.UseBorderWidth = False
        Me.safi_d.StylePriority.UseFont = False
        Me.safi_d.StylePriority.UsePadding = False
        Me.safi_d.StylePriority.UseTextAlignment = False
        XrSummary12.IgnoreNullValues = True
        Me.safi_d.Summary = XrSummary12
        Me.safi_d.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi_m
        '
        Me.safi_m.BackColor = System.Drawing.Color.Gainsboro
        Me.safi_m.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.safi_m.BorderWidth = 0.5!
        Me.safi_m.Dpi = 254.0!
        Me.safi_m.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.safi_m.KeepTogether = True
        Me.safi_m.LocationFloat = New DevExpress.Utils.PointFloat(506.7206!, 0.0!)
        Me.safi_m.Name = "safi_m"
        Me.safi_m.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.safi_m.SizeF = New System.Drawing.SizeF(253.3602!, 71.00001!)
        Me.safi_m.StylePriority.UseBackColor = False
        Me.safi_m.StylePriority.UseBorders = False
        Me.safi_m.StylePriority.UseBorderWidth = False
        Me.safi_m.StylePriority.UseFont = False
        Me.safi_m.StylePriority.UsePadding = False
        Me.safi_m.StylePriority.UseTextAlignment = False
        XrSummary13.IgnoreNullValues = True
        Me.safi_m.Summary = XrSummary13
        Me.safi_m.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'p_dakhl
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.GroupFooter1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Dpi = 254.0!
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1, Me.FormattingRule2, Me.FormattingRule3, Me.FormattingRule4, Me.FormattingRule5})
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2970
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
    Public WithEvents ac_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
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
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents from_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents copmpany As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents et1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents ac_maden_t As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_dayen_t As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents raseed_t As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents AccLevel As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents FormattingRule2 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents FormattingRule3 As DevExpress.XtraReports.UI.FormattingRule
    Friend WithEvents FormattingRule4 As DevExpress.XtraReports.UI.FormattingRule
    Public WithEvents Notes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents FormattingRule5 As DevExpress.XtraReports.UI.FormattingRule
    Public WithEvents a_m As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a_d As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a_r As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b_r As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b_d As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b_m As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b_cod_n As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b_l As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents b_cod_c As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a_cod_c As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a_l As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a_cod_n As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi_r As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi_d As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi_m As DevExpress.XtraReports.UI.XRLabel
End Class
