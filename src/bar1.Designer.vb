<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bar1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Code128Generator1 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.wasf = New DevExpress.XtraReports.UI.XRLabel()
        Me.k_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.k_price = New DevExpress.XtraReports.UI.XRLabel()
        Me.k_kode = New DevExpress.XtraReports.UI.XRLabel()
        Me.b_adress = New DevExpress.XtraReports.UI.XRLabel()
        Me.k_b_code = New DevExpress.XtraReports.UI.XRBarCode()
        Me.Title = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.FieldCaption = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.PageInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DataField = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.wasf, Me.k_name, Me.k_price, Me.k_kode, Me.b_adress, Me.k_b_code})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.Detail.HeightF = 272.4792!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.SnapLinePadding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.StyleName = "DataField"
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.StylePriority.UsePadding = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'wasf
        '
        Me.wasf.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.wasf.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.wasf.BackColor = System.Drawing.Color.Transparent
        Me.wasf.CanGrow = False
        Me.wasf.Dpi = 254.0!
        Me.wasf.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.wasf.LocationFloat = New DevExpress.Utils.PointFloat(10.2713!, 186.9144!)
        Me.wasf.Name = "wasf"
        Me.wasf.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.wasf.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.wasf.SizeF = New System.Drawing.SizeF(397.4574!, 42.78244!)
        Me.wasf.StyleName = "Title"
        Me.wasf.StylePriority.UseBackColor = False
        Me.wasf.StylePriority.UseFont = False
        Me.wasf.StylePriority.UseTextAlignment = False
        Me.wasf.Text = "wasf"
        Me.wasf.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'k_name
        '
        Me.k_name.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.k_name.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.k_name.BackColor = System.Drawing.Color.Transparent
        Me.k_name.CanGrow = False
        Me.k_name.Dpi = 254.0!
        Me.k_name.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.k_name.LocationFloat = New DevExpress.Utils.PointFloat(17.0!, 149.1075!)
        Me.k_name.Name = "k_name"
        Me.k_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.k_name.RightToLeft = DevExpress.XtraReports.UI.RightToLeft.Yes
        Me.k_name.SizeF = New System.Drawing.SizeF(397.4574!, 42.78244!)
        Me.k_name.StyleName = "Title"
        Me.k_name.StylePriority.UseBackColor = False
        Me.k_name.StylePriority.UseFont = False
        Me.k_name.StylePriority.UseTextAlignment = False
        Me.k_name.Text = "ÌæÇá 128gb"
        Me.k_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'k_price
        '
        Me.k_price.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.k_price.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.k_price.BackColor = System.Drawing.Color.Transparent
        Me.k_price.CanGrow = False
        Me.k_price.Dpi = 254.0!
        Me.k_price.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.k_price.LocationFloat = New DevExpress.Utils.PointFloat(17.0!, 229.6968!)
        Me.k_price.Name = "k_price"
        Me.k_price.Padding = New DevExpress.XtraPrinting.PaddingInfo(10, 10, 0, 0, 254.0!)
        Me.k_price.SizeF = New System.Drawing.SizeF(397.4574!, 42.78239!)
        Me.k_price.StyleName = "Title"
        Me.k_price.StylePriority.UseBackColor = False
        Me.k_price.StylePriority.UseFont = False
        Me.k_price.StylePriority.UsePadding = False
        Me.k_price.StylePriority.UseTextAlignment = False
        Me.k_price.Text = "price"
        Me.k_price.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'k_kode
        '
        Me.k_kode.BackColor = System.Drawing.Color.Transparent
        Me.k_kode.CanShrink = True
        Me.k_kode.Dpi = 254.0!
        Me.k_kode.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.k_kode.LocationFloat = New DevExpress.Utils.PointFloat(16.99999!, 229.6968!)
        Me.k_kode.Multiline = True
        Me.k_kode.Name = "k_kode"
        Me.k_kode.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.k_kode.SizeF = New System.Drawing.SizeF(398.9782!, 42.78239!)
        Me.k_kode.StyleName = "Title"
        Me.k_kode.StylePriority.UseBackColor = False
        Me.k_kode.StylePriority.UseFont = False
        Me.k_kode.StylePriority.UseTextAlignment = False
        Me.k_kode.Text = "kode"
        Me.k_kode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'b_adress
        '
        Me.b_adress.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.b_adress.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.b_adress.BackColor = System.Drawing.Color.Transparent
        Me.b_adress.CanGrow = False
        Me.b_adress.Dpi = 254.0!
        Me.b_adress.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold)
        Me.b_adress.LocationFloat = New DevExpress.Utils.PointFloat(17.0!, 21.16667!)
        Me.b_adress.Multiline = True
        Me.b_adress.Name = "b_adress"
        Me.b_adress.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.b_adress.SizeF = New System.Drawing.SizeF(397.4574!, 50.0!)
        Me.b_adress.StyleName = "Title"
        Me.b_adress.StylePriority.UseBackColor = False
        Me.b_adress.StylePriority.UseFont = False
        Me.b_adress.StylePriority.UseTextAlignment = False
        Me.b_adress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'k_b_code
        '
        Me.k_b_code.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
        Me.k_b_code.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.k_b_code.AutoModule = True
        Me.k_b_code.Dpi = 254.0!
        Me.k_b_code.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.k_b_code.LocationFloat = New DevExpress.Utils.PointFloat(16.99999!, 71.16669!)
        Me.k_b_code.Module = 1.0!
        Me.k_b_code.Name = "k_b_code"
        Me.k_b_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
        Me.k_b_code.SizeF = New System.Drawing.SizeF(397.4573!, 77.94081!)
        Me.k_b_code.StylePriority.UseFont = False
        Me.k_b_code.StylePriority.UseTextAlignment = False
        Me.k_b_code.Symbology = Code128Generator1
        Me.k_b_code.Text = "1234567891234"
        Me.k_b_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.White
        Me.Title.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Title.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Title.BorderWidth = 1.0!
        Me.Title.Font = New System.Drawing.Font("Times New Roman", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Title.ForeColor = System.Drawing.Color.Maroon
        Me.Title.Name = "Title"
        '
        'FieldCaption
        '
        Me.FieldCaption.BackColor = System.Drawing.Color.White
        Me.FieldCaption.BorderColor = System.Drawing.SystemColors.ControlText
        Me.FieldCaption.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FieldCaption.BorderWidth = 1.0!
        Me.FieldCaption.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FieldCaption.ForeColor = System.Drawing.Color.Maroon
        Me.FieldCaption.Name = "FieldCaption"
        '
        'PageInfo
        '
        Me.PageInfo.BackColor = System.Drawing.Color.White
        Me.PageInfo.BorderColor = System.Drawing.SystemColors.ControlText
        Me.PageInfo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageInfo.BorderWidth = 1.0!
        Me.PageInfo.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PageInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PageInfo.Name = "PageInfo"
        '
        'DataField
        '
        Me.DataField.BackColor = System.Drawing.Color.White
        Me.DataField.BorderColor = System.Drawing.SystemColors.ControlText
        Me.DataField.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DataField.BorderWidth = 1.0!
        Me.DataField.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.DataField.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DataField.Name = "DataField"
        Me.DataField.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 0.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 0.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'bar1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 300
        Me.PageWidth = 418
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 31.75!
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.Title, Me.FieldCaption, Me.PageInfo, Me.DataField})
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Title As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents FieldCaption As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents PageInfo As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DataField As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents b_adress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents k_b_code As DevExpress.XtraReports.UI.XRBarCode
    Public WithEvents k_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents k_price As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents k_kode As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents wasf As DevExpress.XtraReports.UI.XRLabel
End Class
