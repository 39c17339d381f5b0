<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainform
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mg_acc = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_acounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_levels = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_gornal = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_sanad_gor = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_ad_box = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_all_edahat = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_edahat03 = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_kashf_h = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_kinds = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_all_kinds = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_sim_kind = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_all_groups = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_barcode_disin = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_edit_salePrice = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_sarf = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_all_f_sale = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_stors = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_stor_trans = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_gard = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_tas = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_entag = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_stor_balanc = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_movment = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_ohd = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_all_f_ohd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_reports = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_mezan = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_dakhl = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_mezania_o = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_kashf_h_ac = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_sales = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_re_sl = New System.Windows.Forms.ToolStripMenuItem()
        Me.mg_props = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_props = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_default_s_b = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_aspap = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_ad_units = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_user21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_userscontrol = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_inv_kind_f = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mg_acc, Me.mg_kinds, Me.mg_sarf, Me.mg_stors, Me.mg_ohd, Me.mg_reports, Me.mg_sales, Me.mg_props, Me.m_exit})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'mg_acc
        '
        Me.mg_acc.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_acounts, Me.m_levels, Me.m_gornal, Me.m_sanad_gor, Me.m_ad_box, Me.m_all_edahat, Me.m_edahat03, Me.m_kashf_h})
        Me.mg_acc.Name = "mg_acc"
        Me.mg_acc.Text = "الحسابات"
        '
        'm_acounts
        '
        Me.m_acounts.Name = "m_acounts"
        Me.m_acounts.Text = "دليل الحسابات"
        '
        'm_levels
        '
        Me.m_levels.Name = "m_levels"
        Me.m_levels.Text = "مستويات دليل الحسابات"
        '
        'm_gornal
        '
        Me.m_gornal.Name = "m_gornal"
        Me.m_gornal.Text = "قيد يومية"
        '
        'm_sanad_gor
        '
        Me.m_sanad_gor.Name = "m_sanad_gor"
        Me.m_sanad_gor.Text = "إنشاء القيود الآلية"
        '
        'm_ad_box
        '
        Me.m_ad_box.Name = "m_ad_box"
        Me.m_ad_box.Text = "اضافة صندوق"
        '
        'm_all_edahat
        '
        Me.m_all_edahat.Name = "m_all_edahat"
        Me.m_all_edahat.Text = "الإيضاحات وإعدادات القيود"
        '
        'm_edahat03
        '
        Me.m_edahat03.Name = "m_edahat03"
        Me.m_edahat03.Text = "حسابات الإيضاحات"
        '
        'm_kashf_h
        '
        Me.m_kashf_h.Name = "m_kashf_h"
        Me.m_kashf_h.Text = "كشف حساب عميل / مورد"
        '
        'mg_kinds
        '
        Me.mg_kinds.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_all_kinds, Me.m_sim_kind, Me.m_all_groups, Me.m_barcode_disin, Me.m_edit_salePrice})
        Me.mg_kinds.Name = "mg_kinds"
        Me.mg_kinds.Text = "الأصناف"
        '
        'm_all_kinds
        '
        Me.m_all_kinds.Name = "m_all_kinds"
        Me.m_all_kinds.Text = "اصناف البضاعة"
        '
        'm_sim_kind
        '
        Me.m_sim_kind.Name = "m_sim_kind"
        Me.m_sim_kind.Text = "إضافة صنف سريع"
        '
        'm_all_groups
        '
        Me.m_all_groups.Name = "m_all_groups"
        Me.m_all_groups.Text = "مجموعات اصناف اللمس"
        '
        'm_barcode_disin
        '
        Me.m_barcode_disin.Name = "m_barcode_disin"
        Me.m_barcode_disin.Text = "تصميم ملصقات الباركود"
        '
        'm_edit_salePrice
        '
        Me.m_edit_salePrice.Name = "m_edit_salePrice"
        Me.m_edit_salePrice.Text = "تعديل الأسعار التقديرية"
        '
        'mg_sarf
        '
        Me.mg_sarf.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_all_f_sale})
        Me.mg_sarf.Name = "mg_sarf"
        Me.mg_sarf.Text = "الصرف"
        '
        'm_all_f_sale
        '
        Me.m_all_f_sale.Name = "m_all_f_sale"
        Me.m_all_f_sale.Text = "سندات صرف وإضافة المواد"
        '
        'mg_stors
        '
        Me.mg_stors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_stor_trans, Me.m_gard, Me.m_tas, Me.m_entag, Me.m_stor_balanc, Me.m_movment})
        Me.mg_stors.Name = "mg_stors"
        Me.mg_stors.Text = "المخازن"
        '
        'm_stor_trans
        '
        Me.m_stor_trans.Name = "m_stor_trans"
        Me.m_stor_trans.Text = "تحويل بضاعة من مخزن إلى آخر"
        '
        'm_gard
        '
        Me.m_gard.Name = "m_gard"
        Me.m_gard.Text = "جرد مخزن"
        '
        'm_tas
        '
        Me.m_tas.Name = "m_tas"
        Me.m_tas.Text = "تسوية بضاعة"
        '
        'm_entag
        '
        Me.m_entag.Name = "m_entag"
        Me.m_entag.Text = "أمر إنتاج"
        '
        'm_stor_balanc
        '
        Me.m_stor_balanc.Name = "m_stor_balanc"
        Me.m_stor_balanc.Text = "محتويات مخزن"
        '
        'm_movment
        '
        Me.m_movment.Name = "m_movment"
        Me.m_movment.Text = "حركة صنف / مخزن"
        '
        'mg_ohd
        '
        Me.mg_ohd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_all_f_ohd})
        Me.mg_ohd.Name = "mg_ohd"
        Me.mg_ohd.Text = "الموظفين والعهد"
        '
        'm_all_f_ohd
        '
        Me.m_all_f_ohd.Name = "m_all_f_ohd"
        Me.m_all_f_ohd.Text = "حركة العهده للموظفين"
        '
        'mg_reports
        '
        Me.mg_reports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_mezan, Me.m_dakhl, Me.m_mezania_o, Me.m_kashf_h_ac})
        Me.mg_reports.Name = "mg_reports"
        Me.mg_reports.Text = "التقارير"
        '
        'm_mezan
        '
        Me.m_mezan.Name = "m_mezan"
        Me.m_mezan.Text = "ميزان مراجعة بالأرصدة"
        '
        'm_dakhl
        '
        Me.m_dakhl.Name = "m_dakhl"
        Me.m_dakhl.Text = "قائمة الدخل"
        '
        'm_mezania_o
        '
        Me.m_mezania_o.Name = "m_mezania_o"
        Me.m_mezania_o.Text = "الميزانية"
        '
        'm_kashf_h_ac
        '
        Me.m_kashf_h_ac.Name = "m_kashf_h_ac"
        Me.m_kashf_h_ac.Text = "كشف حساب من الحسابات العامة"
        '
        'mg_sales
        '
        Me.mg_sales.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_re_sl})
        Me.mg_sales.Name = "mg_sales"
        Me.mg_sales.Text = "المبيعات"
        '
        'm_re_sl
        '
        Me.m_re_sl.Name = "m_re_sl"
        Me.m_re_sl.Text = "الفواتير"
        '
        'mg_props
        '
        Me.mg_props.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_props, Me.m_default_s_b, Me.m_aspap, Me.m_ad_units, Me.m_user21, Me.m_userscontrol, Me.m_inv_kind_f})
        Me.mg_props.Name = "mg_props"
        Me.mg_props.Text = "الإعدادات"
        '
        'm_props
        '
        Me.m_props.Name = "m_props"
        Me.m_props.Text = "إعدادات البرنامج"
        '
        'm_default_s_b
        '
        Me.m_default_s_b.Name = "m_default_s_b"
        Me.m_default_s_b.Text = "افتراضيات"
        '
        'm_aspap
        '
        Me.m_aspap.Name = "m_aspap"
        Me.m_aspap.Text = "أنواع وأغراض الصرف والإضافة"
        '
        'm_ad_units
        '
        Me.m_ad_units.Name = "m_ad_units"
        Me.m_ad_units.Text = "الوحدات"
        '
        'm_user21
        '
        Me.m_user21.Name = "m_user21"
        Me.m_user21.Text = "إعدادات أخرى للمستخدم"
        '
        'm_userscontrol
        '
        Me.m_userscontrol.Name = "m_userscontrol"
        Me.m_userscontrol.Text = "المستخدمين والصلاحيات"
        '
        'm_inv_kind_f
        '
        Me.m_inv_kind_f.Name = "m_inv_kind_f"
        Me.m_inv_kind_f.Text = "أنواع طباعة السندات"
        '
        'm_exit
        '
        Me.m_exit.Name = "m_exit"
        Me.m_exit.Text = "خروج"
        '
        'mainform
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainform"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "LorbeVik"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mg_acc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_acounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_levels As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_gornal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_sanad_gor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_ad_box As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_all_edahat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_edahat03 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_kashf_h As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_kinds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_all_kinds As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_sim_kind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_all_groups As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_barcode_disin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_edit_salePrice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_sarf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_all_f_sale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_stors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_stor_trans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_gard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_tas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_entag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_stor_balanc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_movment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_ohd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_all_f_ohd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_reports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_mezan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_dakhl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_mezania_o As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_kashf_h_ac As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_sales As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_re_sl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mg_props As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_props As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_default_s_b As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_aspap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_ad_units As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_user21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_userscontrol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_inv_kind_f As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_exit As System.Windows.Forms.ToolStripMenuItem
End Class
