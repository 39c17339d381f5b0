<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kashf
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.Pic = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Branch_Head1_Ar = New DevExpress.XtraReports.UI.XRLabel()
        Me.Branch_Head2_Ar = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_code = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_name = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.from_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.to_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.a2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.xrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_r_date = New DevExpress.XtraReports.UI.XRLabel()
        Me.kind = New DevExpress.XtraReports.UI.XRLabel()
        Me.oto = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_memo = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_maden = New DevExpress.XtraReports.UI.XRLabel()
        Me.ac_dayen = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.s1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.s2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.m1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.m2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.safi = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ac_r_date, Me.kind, Me.oto, Me.ac_memo, Me.ac_maden, Me.ac_dayen})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 60!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 100!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Pic, Me.Branch_Head1_Ar, Me.Branch_Head2_Ar, Me.xrLabel17, Me.XrLabel8, Me.ac_code, Me.XrLabel2, Me.ac_name, Me.XrLabel4, Me.from_date, Me.XrLabel12, Me.to_date, Me.XrLabel5, Me.a1, Me.a2})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 460!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.ReportHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.xrLabel10, Me.XrLabel6, Me.XrLabel7, Me.XrLabel9, Me.xrLabel11, Me.xrLabel13})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 60!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14, Me.s1, Me.s2, Me.XrLabel15, Me.m1, Me.m2, Me.XrLabel16, Me.safi})
        Me.GroupFooter1.Dpi = 254.0!
        Me.GroupFooter1.HeightF = 200!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.GroupFooter1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Pic
        '
        Me.Pic.Dpi = 254.0!
        Me.Pic.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Pic.Name = "Pic"
        Me.Pic.SizeF = New System.Drawing.SizeF(300.0!, 220.0!)
        Me.Pic.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'Branch_Head1_Ar
        '
        Me.Branch_Head1_Ar.Dpi = 254.0!
        Me.Branch_Head1_Ar.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Branch_Head1_Ar.LocationFloat = New DevExpress.Utils.PointFloat(1100.0!, 0.0!)
        Me.Branch_Head1_Ar.Name = "Branch_Head1_Ar"
        Me.Branch_Head1_Ar.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Branch_Head1_Ar.SizeF = New System.Drawing.SizeF(800.0!, 70.0!)
        Me.Branch_Head1_Ar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Branch_Head2_Ar
        '
        Me.Branch_Head2_Ar.Dpi = 254.0!
        Me.Branch_Head2_Ar.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Branch_Head2_Ar.LocationFloat = New DevExpress.Utils.PointFloat(1100.0!, 70.0!)
        Me.Branch_Head2_Ar.Name = "Branch_Head2_Ar"
        Me.Branch_Head2_Ar.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.Branch_Head2_Ar.SizeF = New System.Drawing.SizeF(800.0!, 60.0!)
        Me.Branch_Head2_Ar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'xrLabel17
        '
        Me.xrLabel17.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel17.BorderWidth = 0.5!
        Me.xrLabel17.Dpi = 254.0!
        Me.xrLabel17.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(700.0!, 150.0!)
        Me.xrLabel17.Name = "xrLabel17"
        Me.xrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel17.SizeF = New System.Drawing.SizeF(500.0!, 80.0!)
        Me.xrLabel17.Text = "كشف حساب"
        Me.xrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1650.0!, 250.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.XrLabel8.Text = "رقم الحساب :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ac_code
        '
        Me.ac_code.Dpi = 254.0!
        Me.ac_code.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ac_code.LocationFloat = New DevExpress.Utils.PointFloat(1300.0!, 250.0!)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_code.SizeF = New System.Drawing.SizeF(350.0!, 60.0!)
        Me.ac_code.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(900.0!, 250.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.XrLabel2.Text = "اسم الحساب :"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ac_name
        '
        Me.ac_name.Dpi = 254.0!
        Me.ac_name.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ac_name.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 250.0!)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_name.SizeF = New System.Drawing.SizeF(900.0!, 60.0!)
        Me.ac_name.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1650.0!, 310.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.XrLabel4.Text = "من تاريخ :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'from_date
        '
        Me.from_date.Dpi = 254.0!
        Me.from_date.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.from_date.LocationFloat = New DevExpress.Utils.PointFloat(1300.0!, 310.0!)
        Me.from_date.Name = "from_date"
        Me.from_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.from_date.SizeF = New System.Drawing.SizeF(350.0!, 60.0!)
        Me.from_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel12
        '
        Me.XrLabel12.Dpi = 254.0!
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(900.0!, 310.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.XrLabel12.Text = "إلى تاريخ :"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'to_date
        '
        Me.to_date.Dpi = 254.0!
        Me.to_date.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.to_date.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 310.0!)
        Me.to_date.Name = "to_date"
        Me.to_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.to_date.SizeF = New System.Drawing.SizeF(350.0!, 60.0!)
        Me.to_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel5.BorderWidth = 0.5!
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 380.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(1300.0!, 60.0!)
        Me.XrLabel5.Text = "الرصيد السابق"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a1
        '
        Me.a1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a1.BorderWidth = 0.5!
        Me.a1.Dpi = 254.0!
        Me.a1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.a1.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 380.0!)
        Me.a1.Name = "a1"
        Me.a1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.a1.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.a1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'a2
        '
        Me.a2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.a2.BorderWidth = 0.5!
        Me.a2.Dpi = 254.0!
        Me.a2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.a2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 380.0!)
        Me.a2.Name = "a2"
        Me.a2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.a2.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.a2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel10
        '
        Me.xrLabel10.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel10.BorderWidth = 0.5!
        Me.xrLabel10.Dpi = 254.0!
        Me.xrLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1650.0!, 0.0!)
        Me.xrLabel10.Name = "xrLabel10"
        Me.xrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel10.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.xrLabel10.Text = "التاريخ"
        Me.xrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel6.BorderWidth = 0.5!
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 0.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.XrLabel6.Text = "النوع"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel7.BorderWidth = 0.5!
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1250.0!, 0.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(150.0!, 60.0!)
        Me.XrLabel7.Text = "الرقم"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel9.BorderWidth = 0.5!
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(650.0!, 60.0!)
        Me.XrLabel9.Text = "البيان"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel11
        '
        Me.xrLabel11.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel11.BorderWidth = 0.5!
        Me.xrLabel11.Dpi = 254.0!
        Me.xrLabel11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.xrLabel11.Name = "xrLabel11"
        Me.xrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel11.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.xrLabel11.Text = "مدين"
        Me.xrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'xrLabel13
        '
        Me.xrLabel13.BackColor = System.Drawing.Color.Gainsboro
        Me.xrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.xrLabel13.BorderWidth = 0.5!
        Me.xrLabel13.Dpi = 254.0!
        Me.xrLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.xrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.xrLabel13.Name = "xrLabel13"
        Me.xrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.xrLabel13.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.xrLabel13.Text = "دائن"
        Me.xrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_r_date
        '
        Me.ac_r_date.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_r_date.BorderWidth = 0.5!
        Me.ac_r_date.Dpi = 254.0!
        Me.ac_r_date.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ac_r_date.LocationFloat = New DevExpress.Utils.PointFloat(1650.0!, 0.0!)
        Me.ac_r_date.Name = "ac_r_date"
        Me.ac_r_date.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_r_date.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.ac_r_date.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'kind
        '
        Me.kind.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.kind.BorderWidth = 0.5!
        Me.kind.Dpi = 254.0!
        Me.kind.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.kind.LocationFloat = New DevExpress.Utils.PointFloat(1400.0!, 0.0!)
        Me.kind.Name = "kind"
        Me.kind.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.kind.SizeF = New System.Drawing.SizeF(250.0!, 60.0!)
        Me.kind.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'oto
        '
        Me.oto.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.oto.BorderWidth = 0.5!
        Me.oto.Dpi = 254.0!
        Me.oto.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.oto.LocationFloat = New DevExpress.Utils.PointFloat(1250.0!, 0.0!)
        Me.oto.Name = "oto"
        Me.oto.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.oto.SizeF = New System.Drawing.SizeF(150.0!, 60.0!)
        Me.oto.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_memo
        '
        Me.ac_memo.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_memo.BorderWidth = 0.5!
        Me.ac_memo.Dpi = 254.0!
        Me.ac_memo.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ac_memo.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.ac_memo.Name = "ac_memo"
        Me.ac_memo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_memo.SizeF = New System.Drawing.SizeF(650.0!, 60.0!)
        Me.ac_memo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ac_maden
        '
        Me.ac_maden.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_maden.BorderWidth = 0.5!
        Me.ac_maden.Dpi = 254.0!
        Me.ac_maden.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ac_maden.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.ac_maden.Name = "ac_maden"
        Me.ac_maden.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_maden.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.ac_maden.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ac_dayen
        '
        Me.ac_dayen.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ac_dayen.BorderWidth = 0.5!
        Me.ac_dayen.Dpi = 254.0!
        Me.ac_dayen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ac_dayen.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.ac_dayen.Name = "ac_dayen"
        Me.ac_dayen.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.ac_dayen.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.ac_dayen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel14.BorderWidth = 0.5!
        Me.XrLabel14.Dpi = 254.0!
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(1300.0!, 60.0!)
        Me.XrLabel14.Text = "مجموع الحركة خلال الفترة"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's1
        '
        Me.s1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.s1.BorderWidth = 0.5!
        Me.s1.Dpi = 254.0!
        Me.s1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.s1.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.s1.Name = "s1"
        Me.s1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.s1.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        XrSummary1.IgnoreNullValues = True
        Me.s1.Summary = XrSummary1
        Me.s1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        's2
        '
        Me.s2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.s2.BorderWidth = 0.5!
        Me.s2.Dpi = 254.0!
        Me.s2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.s2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.s2.Name = "s2"
        Me.s2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.s2.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        XrSummary2.IgnoreNullValues = True
        Me.s2.Summary = XrSummary2
        Me.s2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel15.BorderWidth = 0.5!
        Me.XrLabel15.Dpi = 254.0!
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 60.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(1300.0!, 60.0!)
        Me.XrLabel15.Text = "المجموع مع الرصيد السابق"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'm1
        '
        Me.m1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.m1.BorderWidth = 0.5!
        Me.m1.Dpi = 254.0!
        Me.m1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.m1.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 60.0!)
        Me.m1.Name = "m1"
        Me.m1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.m1.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.m1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'm2
        '
        Me.m2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.m2.BorderWidth = 0.5!
        Me.m2.Dpi = 254.0!
        Me.m2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.m2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.0!)
        Me.m2.Name = "m2"
        Me.m2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.m2.SizeF = New System.Drawing.SizeF(300.0!, 60.0!)
        Me.m2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.BackColor = System.Drawing.Color.Gainsboro
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrLabel16.BorderWidth = 0.5!
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 120.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(1300.0!, 60.0!)
        Me.XrLabel16.Text = "الرصيد"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'safi
        '
        Me.safi.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.safi.BorderWidth = 0.5!
        Me.safi.Dpi = 254.0!
        Me.safi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.safi.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 120.0!)
        Me.safi.Name = "safi"
        Me.safi.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.safi.SizeF = New System.Drawing.SizeF(600.0!, 60.0!)
        Me.safi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'kashf
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupFooter1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 25.0!
        Me.Version = "16.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Public WithEvents Pic As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents Branch_Head1_Ar As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents Branch_Head2_Ar As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_code As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_name As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents from_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents to_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents a2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents xrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_r_date As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents kind As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents oto As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_memo As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_maden As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents ac_dayen As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents s1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents s2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents m1 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents m2 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Public WithEvents safi As DevExpress.XtraReports.UI.XRLabel
End Class
