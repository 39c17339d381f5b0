Partial Class f_sale
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_sale))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.k_n_nom = New DevExpress.XtraEditors.TextEdit()
        Me.ChkB1 = New DevExpress.XtraEditors.CheckButton()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.countt = New DevExpress.XtraEditors.TextEdit()
        Me.sale_p = New DevExpress.XtraEditors.TextEdit()
        Me.emplo_emplo_name = New System.Windows.Forms.TextBox()
        Me.fs_memo = New System.Windows.Forms.TextBox()
        Me.fs_ref = New System.Windows.Forms.TextBox()
        Me.emplo_u_nom = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.fs_code = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.TotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.s_time = New DevExpress.XtraEditors.TimeEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.stor_id = New System.Windows.Forms.TextBox()
        Me.f_hala = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.stor_name = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.fs_khasm_p = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.countt_mt = New DevExpress.XtraEditors.TextEdit()
        Me.cprint = New DevExpress.XtraEditors.CheckEdit()
        Me.fs_total = New DevExpress.XtraEditors.TextEdit()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.s_date_h = New System.Windows.Forms.MaskedTextBox()
        Me.s_date = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.kham01 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.fs_tak = New DevExpress.XtraEditors.TextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.But7 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.k_n_nom0 = New System.Windows.Forms.TextBox()
        Me.k_unit_name0 = New System.Windows.Forms.TextBox()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.unit_count = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Split1 = New System.Windows.Forms.SplitContainer()
        Me.Picx2 = New System.Windows.Forms.PictureBox()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.talap_id_ky = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sapap = New System.Windows.Forms.ComboBox()
        Me.waset = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cost_center_id = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cost_center_w_s = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.s_kind = New System.Windows.Forms.ComboBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.kham02 = New System.Windows.Forms.CheckBox()
        Me.k_nosale = New System.Windows.Forms.CheckBox()
        Me.ssm = New System.Windows.Forms.TextBox()
        Me.chk_raseed = New System.Windows.Forms.TextBox()
        Me.k_tax = New System.Windows.Forms.CheckBox()
        Me.k_tax_valu = New System.Windows.Forms.TextBox()
        Me.date_mod = New System.Windows.Forms.TextBox()
        Me.user_mod = New System.Windows.Forms.TextBox()
        Me.date_add = New System.Windows.Forms.TextBox()
        Me.user_add = New System.Windows.Forms.TextBox()
        Me.tot0 = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.k_khasm0_c = New System.Windows.Forms.TextBox()
        Me.k_khasm0 = New System.Windows.Forms.TextBox()
        Me.k_name0 = New System.Windows.Forms.TextBox()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_unit_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_raseed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.matlop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_count = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_total_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_sale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_b_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.serials = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.shohna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fs_code1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oto_sf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.setu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.model = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.wasf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_ky1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.shamel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.k_n_nom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sale_p.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fs_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.countt_mt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cprint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fs_total.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fs_tak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit_count.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Split1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Split1.Panel1.SuspendLayout()
        Me.Split1.SuspendLayout()
        CType(Me.Picx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList1.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList1.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList1.Images.SetKeyName(3, "add2.png")
        Me.ImageList1.Images.SetKeyName(4, "tick.png")
        Me.ImageList1.Images.SetKeyName(5, "printer.png")
        Me.ImageList1.Images.SetKeyName(6, "delete2.png")
        Me.ImageList1.Images.SetKeyName(7, "barcode.png")
        Me.ImageList1.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList1.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList1.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList1.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList1.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList1.Images.SetKeyName(14, "skins.png")
        Me.ImageList1.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList1.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList1.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(18, "gear.png")
        Me.ImageList1.Images.SetKeyName(19, "icons8-Cash in Hand-50.png")
        Me.ImageList1.Images.SetKeyName(20, "emotion_grin.png")
        Me.ImageList1.Images.SetKeyName(21, "icons8-Receive Cash-64.png")
        Me.ImageList1.Images.SetKeyName(22, "icons8-Administrative Tools-64.png")
        Me.ImageList1.Images.SetKeyName(23, "Delete-16.png")
        '
        'k_n_nom
        '
        Me.k_n_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom.EditValue = ""
        Me.k_n_nom.EnterMoveNextControl = True
        Me.k_n_nom.Location = New System.Drawing.Point(810, 218)
        Me.k_n_nom.Name = "k_n_nom"
        Me.k_n_nom.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.k_n_nom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.k_n_nom.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.k_n_nom.Properties.Appearance.Options.UseBackColor = True
        Me.k_n_nom.Properties.Appearance.Options.UseFont = True
        Me.k_n_nom.Properties.Appearance.Options.UseForeColor = True
        Me.k_n_nom.Properties.Appearance.Options.UseTextOptions = True
        Me.k_n_nom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.k_n_nom.Properties.AutoHeight = False
        Me.k_n_nom.Size = New System.Drawing.Size(313, 33)
        Me.k_n_nom.TabIndex = 0
        '
        'ChkB1
        '
        Me.ChkB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkB1.ImageIndex = 1
        Me.ChkB1.ImageList = Me.ImageList3
        Me.ChkB1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ChkB1.Location = New System.Drawing.Point(714, 218)
        Me.ChkB1.Name = "ChkB1"
        Me.ChkB1.Size = New System.Drawing.Size(48, 33)
        Me.ChkB1.TabIndex = 3
        Me.ChkB1.TabStop = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList3.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList3.Images.SetKeyName(2, "Extras-1-(52).png")
        '
        'countt
        '
        Me.countt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countt.EditValue = "1"
        Me.countt.EnterMoveNextControl = True
        Me.countt.Location = New System.Drawing.Point(506, 218)
        Me.countt.Name = "countt"
        Me.countt.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.countt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.countt.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.countt.Properties.Appearance.Options.UseBackColor = True
        Me.countt.Properties.Appearance.Options.UseFont = True
        Me.countt.Properties.Appearance.Options.UseForeColor = True
        Me.countt.Properties.Appearance.Options.UseTextOptions = True
        Me.countt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.countt.Properties.AutoHeight = False
        Me.countt.Size = New System.Drawing.Size(72, 33)
        Me.countt.TabIndex = 2
        '
        'sale_p
        '
        Me.sale_p.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sale_p.EditValue = "0"
        Me.sale_p.EnterMoveNextControl = True
        Me.sale_p.Location = New System.Drawing.Point(406, 218)
        Me.sale_p.Name = "sale_p"
        Me.sale_p.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.sale_p.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.sale_p.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.sale_p.Properties.Appearance.Options.UseBackColor = True
        Me.sale_p.Properties.Appearance.Options.UseFont = True
        Me.sale_p.Properties.Appearance.Options.UseForeColor = True
        Me.sale_p.Properties.Appearance.Options.UseTextOptions = True
        Me.sale_p.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sale_p.Properties.AutoHeight = False
        Me.sale_p.Size = New System.Drawing.Size(95, 33)
        Me.sale_p.TabIndex = 3
        '
        'emplo_emplo_name
        '
        Me.emplo_emplo_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emplo_emplo_name.BackColor = System.Drawing.SystemColors.Control
        Me.emplo_emplo_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.emplo_emplo_name.Location = New System.Drawing.Point(176, 69)
        Me.emplo_emplo_name.Name = "emplo_emplo_name"
        Me.emplo_emplo_name.ReadOnly = True
        Me.emplo_emplo_name.Size = New System.Drawing.Size(248, 24)
        Me.emplo_emplo_name.TabIndex = 7
        Me.emplo_emplo_name.TabStop = False
        '
        'fs_memo
        '
        Me.fs_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_memo.BackColor = System.Drawing.SystemColors.Control
        Me.fs_memo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_memo.Location = New System.Drawing.Point(176, 153)
        Me.fs_memo.Multiline = True
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.Size = New System.Drawing.Size(248, 24)
        Me.fs_memo.TabIndex = 8
        Me.fs_memo.TabStop = False
        '
        'fs_ref
        '
        Me.fs_ref.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_ref.BackColor = System.Drawing.SystemColors.Control
        Me.fs_ref.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_ref.Location = New System.Drawing.Point(15, 152)
        Me.fs_ref.Name = "fs_ref"
        Me.fs_ref.Size = New System.Drawing.Size(117, 24)
        Me.fs_ref.TabIndex = 9
        Me.fs_ref.TabStop = False
        '
        'emplo_u_nom
        '
        Me.emplo_u_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emplo_u_nom.BackColor = System.Drawing.SystemColors.Control
        Me.emplo_u_nom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.emplo_u_nom.Enabled = False
        Me.emplo_u_nom.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.emplo_u_nom.Location = New System.Drawing.Point(42, 69)
        Me.emplo_u_nom.Multiline = True
        Me.emplo_u_nom.Name = "emplo_u_nom"
        Me.emplo_u_nom.ReadOnly = True
        Me.emplo_u_nom.Size = New System.Drawing.Size(90, 24)
        Me.emplo_u_nom.TabIndex = 10
        Me.emplo_u_nom.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1, "Pin Filled-50.png")
        Me.ImageList2.Images.SetKeyName(2, "Delete-16.png")
        '
        'TextEdit7
        '
        Me.TextEdit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.Location = New System.Drawing.Point(364, 6)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AutoHeight = False
        Me.TextEdit7.Size = New System.Drawing.Size(203, 129)
        Me.TextEdit7.TabIndex = 17
        Me.TextEdit7.TabStop = False
        '
        'fs_code
        '
        Me.fs_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code.EditValue = " "
        Me.fs_code.Enabled = False
        Me.fs_code.Location = New System.Drawing.Point(370, 12)
        Me.fs_code.Name = "fs_code"
        Me.fs_code.Properties.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.fs_code.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fs_code.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.fs_code.Properties.Appearance.Options.UseBackColor = True
        Me.fs_code.Properties.Appearance.Options.UseFont = True
        Me.fs_code.Properties.Appearance.Options.UseForeColor = True
        Me.fs_code.Properties.Appearance.Options.UseTextOptions = True
        Me.fs_code.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fs_code.Properties.AutoHeight = False
        Me.fs_code.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.fs_code.Size = New System.Drawing.Size(128, 27)
        Me.fs_code.TabIndex = 15
        Me.fs_code.TabStop = False
        '
        'TextEdit8
        '
        Me.TextEdit8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit8.EditValue = "س رقم"
        Me.TextEdit8.Location = New System.Drawing.Point(502, 12)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AutoHeight = False
        Me.TextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit8.Size = New System.Drawing.Size(60, 27)
        Me.TextEdit8.TabIndex = 18
        Me.TextEdit8.TabStop = False
        '
        'TotalAmount
        '
        Me.TotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalAmount.EditValue = "0"
        Me.TotalAmount.Enabled = False
        Me.TotalAmount.Location = New System.Drawing.Point(370, 70)
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TotalAmount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.TotalAmount.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TotalAmount.Properties.Appearance.Options.UseBackColor = True
        Me.TotalAmount.Properties.Appearance.Options.UseFont = True
        Me.TotalAmount.Properties.Appearance.Options.UseForeColor = True
        Me.TotalAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.TotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TotalAmount.Properties.AutoHeight = False
        Me.TotalAmount.Size = New System.Drawing.Size(80, 59)
        Me.TotalAmount.TabIndex = 16
        Me.TotalAmount.TabStop = False
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(370, 42)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.AutoHeight = False
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.Mask.EditMask = "t"
        Me.DateEdit2.Size = New System.Drawing.Size(79, 24)
        Me.DateEdit2.TabIndex = 20
        Me.DateEdit2.TabStop = False
        '
        's_time
        '
        Me.s_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_time.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.s_time.EditValue = New Date(2016, 5, 9, 0, 0, 0, 0)
        Me.s_time.Location = New System.Drawing.Point(370, 42)
        Me.s_time.Name = "s_time"
        Me.s_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_time.Properties.Appearance.Options.UseFont = True
        Me.s_time.Properties.AutoHeight = False
        Me.s_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.s_time.Properties.Mask.EditMask = "t"
        Me.s_time.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.s_time.Size = New System.Drawing.Size(80, 24)
        Me.s_time.TabIndex = 21
        Me.s_time.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 545)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1267, 90)
        Me.Panel2.TabIndex = 22
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SlateGray
        Me.Panel3.Controls.Add(Me.Panel6)
        Me.Panel3.Controls.Add(Me.stor_id)
        Me.Panel3.Controls.Add(Me.f_hala)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.stor_name)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1267, 38)
        Me.Panel3.TabIndex = 34
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Location = New System.Drawing.Point(421, -2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(211, 42)
        Me.Panel6.TabIndex = 230
        '
        'stor_id
        '
        Me.stor_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id.BackColor = System.Drawing.SystemColors.Control
        Me.stor_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stor_id.Enabled = False
        Me.stor_id.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_id.Location = New System.Drawing.Point(575, 8)
        Me.stor_id.Name = "stor_id"
        Me.stor_id.ReadOnly = True
        Me.stor_id.Size = New System.Drawing.Size(46, 24)
        Me.stor_id.TabIndex = 229
        Me.stor_id.Text = "0"
        Me.stor_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'f_hala
        '
        Me.f_hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f_hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f_hala.FormattingEnabled = True
        Me.f_hala.Location = New System.Drawing.Point(652, 7)
        Me.f_hala.Name = "f_hala"
        Me.f_hala.Size = New System.Drawing.Size(127, 24)
        Me.f_hala.Sorted = True
        Me.f_hala.TabIndex = 161
        Me.f_hala.TabStop = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(781, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 17)
        Me.Label17.TabIndex = 160
        Me.Label17.Text = "حالة السند"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageKey = "gear.png"
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(15, 1)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 35)
        Me.Button7.TabIndex = 159
        Me.Button7.TabStop = False
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'stor_name
        '
        Me.stor_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stor_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_name.FormattingEnabled = True
        Me.stor_name.Location = New System.Drawing.Point(932, 7)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Size = New System.Drawing.Size(188, 24)
        Me.stor_name.TabIndex = 145
        Me.stor_name.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(1122, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 17)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "صرف من المخزن"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 47)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 35)
        Me.Button10.TabIndex = 32
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageKey = "add2.png"
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(901, 47)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(115, 35)
        Me.Button6.TabIndex = 28
        Me.Button6.TabStop = False
        Me.Button6.Text = "جديد F10"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageKey = "printer.png"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(1022, 47)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(115, 35)
        Me.Button5.TabIndex = 27
        Me.Button5.TabStop = False
        Me.Button5.Text = "طباعة F11"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageKey = "tick.png"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(1143, 47)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 35)
        Me.Button4.TabIndex = 26
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ F9"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'fs_khasm_p
        '
        Me.fs_khasm_p.Location = New System.Drawing.Point(176, 303)
        Me.fs_khasm_p.Name = "fs_khasm_p"
        Me.fs_khasm_p.Size = New System.Drawing.Size(27, 20)
        Me.fs_khasm_p.TabIndex = 132
        Me.fs_khasm_p.Text = "0"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.countt_mt)
        Me.Panel1.Controls.Add(Me.cprint)
        Me.Panel1.Controls.Add(Me.fs_total)
        Me.Panel1.Controls.Add(Me.DTP1)
        Me.Panel1.Controls.Add(Me.s_date_h)
        Me.Panel1.Controls.Add(Me.s_date)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.kham01)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.fs_tak)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.But7)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.k_n_nom0)
        Me.Panel1.Controls.Add(Me.k_unit_name0)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.unit_count)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.TextEdit9)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.s_time)
        Me.Panel1.Controls.Add(Me.DateEdit2)
        Me.Panel1.Controls.Add(Me.TotalAmount)
        Me.Panel1.Controls.Add(Me.TextEdit8)
        Me.Panel1.Controls.Add(Me.fs_code)
        Me.Panel1.Controls.Add(Me.TextEdit7)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.sale_p)
        Me.Panel1.Controls.Add(Me.countt)
        Me.Panel1.Controls.Add(Me.ChkB1)
        Me.Panel1.Controls.Add(Me.k_n_nom)
        Me.Panel1.Controls.Add(Me.Split1)
        Me.Panel1.Controls.Add(Me.oto)
        Me.Panel1.Controls.Add(Me.id_ky)
        Me.Panel1.Controls.Add(Me.Pic1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.kham02)
        Me.Panel1.Controls.Add(Me.k_nosale)
        Me.Panel1.Controls.Add(Me.ssm)
        Me.Panel1.Controls.Add(Me.chk_raseed)
        Me.Panel1.Controls.Add(Me.k_tax)
        Me.Panel1.Controls.Add(Me.k_tax_valu)
        Me.Panel1.Controls.Add(Me.date_mod)
        Me.Panel1.Controls.Add(Me.user_mod)
        Me.Panel1.Controls.Add(Me.date_add)
        Me.Panel1.Controls.Add(Me.user_add)
        Me.Panel1.Controls.Add(Me.tot0)
        Me.Panel1.Controls.Add(Me.hala)
        Me.Panel1.Controls.Add(Me.k_khasm0_c)
        Me.Panel1.Controls.Add(Me.k_khasm0)
        Me.Panel1.Controls.Add(Me.k_name0)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1267, 635)
        Me.Panel1.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(596, 202)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 14)
        Me.Label13.TabIndex = 257
        Me.Label13.Text = "2-المطلوب" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'countt_mt
        '
        Me.countt_mt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countt_mt.EditValue = "0"
        Me.countt_mt.EnterMoveNextControl = True
        Me.countt_mt.Location = New System.Drawing.Point(582, 218)
        Me.countt_mt.Name = "countt_mt"
        Me.countt_mt.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.countt_mt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.countt_mt.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.countt_mt.Properties.Appearance.Options.UseBackColor = True
        Me.countt_mt.Properties.Appearance.Options.UseFont = True
        Me.countt_mt.Properties.Appearance.Options.UseForeColor = True
        Me.countt_mt.Properties.Appearance.Options.UseTextOptions = True
        Me.countt_mt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.countt_mt.Properties.AutoHeight = False
        Me.countt_mt.Size = New System.Drawing.Size(72, 33)
        Me.countt_mt.TabIndex = 1
        '
        'cprint
        '
        Me.cprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cprint.EditValue = True
        Me.cprint.Location = New System.Drawing.Point(1132, 338)
        Me.cprint.Name = "cprint"
        Me.cprint.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.cprint.Properties.Appearance.ForeColor = System.Drawing.Color.Teal
        Me.cprint.Properties.Appearance.Options.UseFont = True
        Me.cprint.Properties.Appearance.Options.UseForeColor = True
        Me.cprint.Properties.Caption = "طباعة عند الحفظ السند"
        Me.cprint.Size = New System.Drawing.Size(128, 21)
        Me.cprint.TabIndex = 255
        '
        'fs_total
        '
        Me.fs_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_total.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fs_total.EditValue = "0"
        Me.fs_total.Enabled = False
        Me.fs_total.Location = New System.Drawing.Point(364, 160)
        Me.fs_total.Name = "fs_total"
        Me.fs_total.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fs_total.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_total.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.fs_total.Properties.Appearance.Options.UseBackColor = True
        Me.fs_total.Properties.Appearance.Options.UseFont = True
        Me.fs_total.Properties.Appearance.Options.UseForeColor = True
        Me.fs_total.Properties.Appearance.Options.UseTextOptions = True
        Me.fs_total.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fs_total.Properties.AutoHeight = False
        Me.fs_total.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fs_total.Properties.ReadOnly = True
        Me.fs_total.Size = New System.Drawing.Size(101, 24)
        Me.fs_total.TabIndex = 228
        Me.fs_total.TabStop = False
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(450, 42)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 252
        Me.DTP1.TabStop = False
        '
        's_date_h
        '
        Me.s_date_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_date_h.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_date_h.Location = New System.Drawing.Point(469, 68)
        Me.s_date_h.Mask = "00/00/0000"
        Me.s_date_h.Name = "s_date_h"
        Me.s_date_h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_date_h.Size = New System.Drawing.Size(93, 24)
        Me.s_date_h.TabIndex = 254
        Me.s_date_h.TabStop = False
        Me.s_date_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's_date
        '
        Me.s_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_date.Location = New System.Drawing.Point(469, 42)
        Me.s_date.Mask = "00/00/0000"
        Me.s_date.Name = "s_date"
        Me.s_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_date.Size = New System.Drawing.Size(93, 24)
        Me.s_date.TabIndex = 253
        Me.s_date.TabStop = False
        Me.s_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1105, 189)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 14)
        Me.Label11.TabIndex = 241
        Me.Label11.Text = "؟؟"
        '
        'kham01
        '
        Me.kham01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kham01.BackColor = System.Drawing.SystemColors.Control
        Me.kham01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.kham01.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.kham01.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.kham01.Location = New System.Drawing.Point(950, 196)
        Me.kham01.Multiline = True
        Me.kham01.Name = "kham01"
        Me.kham01.Size = New System.Drawing.Size(79, 20)
        Me.kham01.TabIndex = 239
        Me.kham01.TabStop = False
        Me.kham01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.BackColor = System.Drawing.Color.SteelBlue
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(364, 142)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(101, 18)
        Me.Label41.TabIndex = 215
        Me.Label41.Text = "إجمالي تقديري"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fs_tak
        '
        Me.fs_tak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_tak.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fs_tak.EditValue = "0"
        Me.fs_tak.Enabled = False
        Me.fs_tak.Location = New System.Drawing.Point(465, 160)
        Me.fs_tak.Name = "fs_tak"
        Me.fs_tak.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.fs_tak.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_tak.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.fs_tak.Properties.Appearance.Options.UseBackColor = True
        Me.fs_tak.Properties.Appearance.Options.UseFont = True
        Me.fs_tak.Properties.Appearance.Options.UseForeColor = True
        Me.fs_tak.Properties.Appearance.Options.UseTextOptions = True
        Me.fs_tak.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fs_tak.Properties.AutoHeight = False
        Me.fs_tak.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.fs_tak.Properties.ReadOnly = True
        Me.fs_tak.Size = New System.Drawing.Size(102, 24)
        Me.fs_tak.TabIndex = 131
        Me.fs_tak.TabStop = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.SteelBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(465, 142)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(102, 18)
        Me.Label16.TabIndex = 150
        Me.Label16.Text = "إجمالي تكلفة"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(660, 218)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(53, 33)
        Me.Button13.TabIndex = 233
        Me.Button13.Text = "?  F3"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1134, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'But7
        '
        Me.But7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But7.ImageIndex = 2
        Me.But7.ImageList = Me.ImageList3
        Me.But7.Location = New System.Drawing.Point(767, 218)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(42, 33)
        Me.But7.TabIndex = 229
        Me.But7.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(775, 204)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 14)
        Me.Label14.TabIndex = 228
        Me.Label14.Text = "F2"
        '
        'k_n_nom0
        '
        Me.k_n_nom0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom0.BackColor = System.Drawing.SystemColors.Control
        Me.k_n_nom0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_n_nom0.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.k_n_nom0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_n_nom0.Location = New System.Drawing.Point(880, 196)
        Me.k_n_nom0.Multiline = True
        Me.k_n_nom0.Name = "k_n_nom0"
        Me.k_n_nom0.Size = New System.Drawing.Size(65, 20)
        Me.k_n_nom0.TabIndex = 226
        Me.k_n_nom0.TabStop = False
        Me.k_n_nom0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k_unit_name0
        '
        Me.k_unit_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_unit_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_unit_name0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_unit_name0.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.k_unit_name0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_unit_name0.Location = New System.Drawing.Point(810, 196)
        Me.k_unit_name0.Multiline = True
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.Size = New System.Drawing.Size(65, 20)
        Me.k_unit_name0.TabIndex = 225
        Me.k_unit_name0.TabStop = False
        Me.k_unit_name0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hala2
        '
        Me.hala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala2.BackColor = System.Drawing.Color.Transparent
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.Black
        Me.hala2.Location = New System.Drawing.Point(1138, 189)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(119, 32)
        Me.hala2.TabIndex = 126
        Me.hala2.Text = " "
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'unit_count
        '
        Me.unit_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.unit_count.EditValue = "0"
        Me.unit_count.Enabled = False
        Me.unit_count.EnterMoveNextControl = True
        Me.unit_count.Location = New System.Drawing.Point(469, 105)
        Me.unit_count.Name = "unit_count"
        Me.unit_count.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.unit_count.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.unit_count.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unit_count.Properties.Appearance.Options.UseBackColor = True
        Me.unit_count.Properties.Appearance.Options.UseFont = True
        Me.unit_count.Properties.Appearance.Options.UseForeColor = True
        Me.unit_count.Properties.Appearance.Options.UseTextOptions = True
        Me.unit_count.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.unit_count.Properties.AutoHeight = False
        Me.unit_count.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.unit_count.Properties.ReadOnly = True
        Me.unit_count.Size = New System.Drawing.Size(42, 24)
        Me.unit_count.TabIndex = 114
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.SteelBlue
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(517, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 14)
        Me.Label12.TabIndex = 113
        Me.Label12.Text = "الوحدات"
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.ImageKey = "printer.png"
        Me.Button15.Location = New System.Drawing.Point(1133, 512)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 27)
        Me.Button15.TabIndex = 33
        Me.Button15.TabStop = False
        Me.Button15.Text = "خيارات الصنف  F7"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.ImageKey = "printer.png"
        Me.Button14.Location = New System.Drawing.Point(1133, 482)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 27)
        Me.Button14.TabIndex = 32
        Me.Button14.TabStop = False
        Me.Button14.Text = "حذف الصنف  F8"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageKey = "printer.png"
        Me.Button12.Location = New System.Drawing.Point(1133, 450)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 27)
        Me.Button12.TabIndex = 30
        Me.Button12.TabStop = False
        Me.Button12.Text = "تعديل : الكمية  F5"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextEdit9
        '
        Me.TextEdit9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit9.EditValue = "سند صرف"
        Me.TextEdit9.Location = New System.Drawing.Point(1138, 144)
        Me.TextEdit9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.LightCoral
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TextEdit9.Properties.AutoHeight = False
        Me.TextEdit9.Size = New System.Drawing.Size(120, 43)
        Me.TextEdit9.TabIndex = 25
        Me.TextEdit9.TabStop = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button3.ImageKey = "Save as-100.png"
        Me.Button3.Location = New System.Drawing.Point(1138, 219)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 113)
        Me.Button3.TabIndex = 24
        Me.Button3.TabStop = False
        Me.Button3.Text = "حفظ|طباعة|جديد" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F12"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(355, 202)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 14)
        Me.Label10.TabIndex = 110
        Me.Label10.Text = "5- اضف"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(418, 202)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 14)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "4- قيمة تقديرية"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(515, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 14)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "3- المنصرف"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1030, 202)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 14)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "1- ابحث عن صنف"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ImageKey = "arrow_turn_right.png"
        Me.Button1.ImageList = Me.ImageList3
        Me.Button1.Location = New System.Drawing.Point(336, 218)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 33)
        Me.Button1.TabIndex = 4
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Split1
        '
        Me.Split1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Split1.Location = New System.Drawing.Point(12, 253)
        Me.Split1.Name = "Split1"
        Me.Split1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Split1.Panel1
        '
        Me.Split1.Panel1.Controls.Add(Me.Picx2)
        Me.Split1.Panel1.Controls.Add(Me.dg)
        Me.Split1.Panel1.Controls.Add(Me.fs_khasm_p)
        Me.Split1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'Split1.Panel2
        '
        Me.Split1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Split1.Panel2Collapsed = True
        Me.Split1.Panel2MinSize = 0
        Me.Split1.Size = New System.Drawing.Size(1112, 286)
        Me.Split1.SplitterDistance = 159
        Me.Split1.TabIndex = 128
        '
        'Picx2
        '
        Me.Picx2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Picx2.Location = New System.Drawing.Point(3, 159)
        Me.Picx2.Name = "Picx2"
        Me.Picx2.Size = New System.Drawing.Size(129, 108)
        Me.Picx2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Picx2.TabIndex = 247
        Me.Picx2.TabStop = False
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.sf_k_code, Me.sf_k_name, Me.sf_k_unit_name, Me.sf_raseed, Me.matlop, Me.sf_count, Me.sf_cost, Me.sf_total_cost, Me.sf_sale, Me.sf_b_total, Me.serials, Me.shohna, Me.tot, Me.fs_code1, Me.oto_sf, Me.setu, Me.model, Me.edit, Me.wasf, Me.id_ky1, Me.shamel})
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(0, 0)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(1112, 286)
        Me.dg.TabIndex = 1
        Me.dg.TabStop = False
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Location = New System.Drawing.Point(437, 30)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 20)
        Me.oto.TabIndex = 134
        '
        'id_ky
        '
        Me.id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky.Location = New System.Drawing.Point(404, 18)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Size = New System.Drawing.Size(75, 20)
        Me.id_ky.TabIndex = 234
        '
        'Pic1
        '
        Me.Pic1.Location = New System.Drawing.Point(13, 9)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(142, 130)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 105
        Me.Pic1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.talap_id_ky)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.sapap)
        Me.GroupBox1.Controls.Add(Me.waset)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.emplo_emplo_name)
        Me.GroupBox1.Controls.Add(Me.fs_ref)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.emplo_u_nom)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.cost_center_id)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cost_center_w_s)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.s_kind)
        Me.GroupBox1.Controls.Add(Me.fs_memo)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Location = New System.Drawing.Point(573, 1)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(547, 186)
        Me.GroupBox1.TabIndex = 251
        Me.GroupBox1.TabStop = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ImageKey = "bullet_arrow_right.png"
        Me.Button17.ImageList = Me.ImageList1
        Me.Button17.Location = New System.Drawing.Point(15, 41)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 24)
        Me.Button17.TabIndex = 256
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.Gainsboro
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 2
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(16, 97)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(25, 24)
        Me.Button9.TabIndex = 255
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.Color.Gainsboro
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageIndex = 2
        Me.Button8.ImageList = Me.ImageList2
        Me.Button8.Location = New System.Drawing.Point(15, 69)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(25, 24)
        Me.Button8.TabIndex = 254
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'talap_id_ky
        '
        Me.talap_id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.talap_id_ky.BackColor = System.Drawing.SystemColors.Control
        Me.talap_id_ky.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.talap_id_ky.Location = New System.Drawing.Point(53, 41)
        Me.talap_id_ky.Name = "talap_id_ky"
        Me.talap_id_ky.Size = New System.Drawing.Size(80, 24)
        Me.talap_id_ky.TabIndex = 252
        Me.talap_id_ky.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(75, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 17)
        Me.Label5.TabIndex = 253
        Me.Label5.Text = "طلب رقم"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(430, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 17)
        Me.Label4.TabIndex = 251
        Me.Label4.Text = "نوع فرعي"
        '
        'sapap
        '
        Me.sapap.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sapap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sapap.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sapap.FormattingEnabled = True
        Me.sapap.Location = New System.Drawing.Point(251, 41)
        Me.sapap.Name = "sapap"
        Me.sapap.Size = New System.Drawing.Size(173, 24)
        Me.sapap.TabIndex = 250
        '
        'waset
        '
        Me.waset.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.waset.BackColor = System.Drawing.SystemColors.Control
        Me.waset.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.waset.Location = New System.Drawing.Point(176, 125)
        Me.waset.Name = "waset"
        Me.waset.Size = New System.Drawing.Size(248, 24)
        Me.waset.TabIndex = 248
        Me.waset.TabStop = False
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label20.Location = New System.Drawing.Point(428, 131)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 17)
        Me.Label20.TabIndex = 249
        Me.Label20.Text = "وسيط"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label19.Location = New System.Drawing.Point(428, 103)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(116, 17)
        Me.Label19.TabIndex = 247
        Me.Label19.Text = "مشروع/مركز تكلفة"
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ImageKey = "bullet_arrow_right.png"
        Me.Button16.ImageList = Me.ImageList1
        Me.Button16.Location = New System.Drawing.Point(138, 97)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(32, 24)
        Me.Button16.TabIndex = 246
        Me.Button16.TabStop = False
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageKey = "bullet_arrow_right.png"
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(138, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 24)
        Me.Button2.TabIndex = 11
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'cost_center_id
        '
        Me.cost_center_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost_center_id.BackColor = System.Drawing.SystemColors.Control
        Me.cost_center_id.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cost_center_id.Enabled = False
        Me.cost_center_id.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cost_center_id.Location = New System.Drawing.Point(42, 97)
        Me.cost_center_id.Multiline = True
        Me.cost_center_id.Name = "cost_center_id"
        Me.cost_center_id.ReadOnly = True
        Me.cost_center_id.Size = New System.Drawing.Size(90, 24)
        Me.cost_center_id.TabIndex = 245
        Me.cost_center_id.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(428, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "عهدة للموظف"
        '
        'cost_center_w_s
        '
        Me.cost_center_w_s.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost_center_w_s.BackColor = System.Drawing.SystemColors.Control
        Me.cost_center_w_s.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cost_center_w_s.Location = New System.Drawing.Point(176, 97)
        Me.cost_center_w_s.Name = "cost_center_w_s"
        Me.cost_center_w_s.ReadOnly = True
        Me.cost_center_w_s.Size = New System.Drawing.Size(248, 24)
        Me.cost_center_w_s.TabIndex = 244
        Me.cost_center_w_s.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(425, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 17)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "الغرض / ملاحظات"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label18.Location = New System.Drawing.Point(430, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 17)
        Me.Label18.TabIndex = 243
        Me.Label18.Text = "نوع الصرف"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(56, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "مرجع إضافي"
        '
        's_kind
        '
        Me.s_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_kind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.s_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_kind.FormattingEnabled = True
        Me.s_kind.Location = New System.Drawing.Point(251, 13)
        Me.s_kind.Name = "s_kind"
        Me.s_kind.Size = New System.Drawing.Size(173, 24)
        Me.s_kind.TabIndex = 242
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ImageKey = "bullet_arrow_right.png"
        Me.Button11.ImageList = Me.ImageList1
        Me.Button11.Location = New System.Drawing.Point(138, 152)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 24)
        Me.Button11.TabIndex = 235
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = False
        '
        'kham02
        '
        Me.kham02.AutoSize = True
        Me.kham02.Location = New System.Drawing.Point(56, 107)
        Me.kham02.Name = "kham02"
        Me.kham02.Size = New System.Drawing.Size(63, 17)
        Me.kham02.TabIndex = 240
        Me.kham02.Text = "kham02"
        Me.kham02.UseVisualStyleBackColor = True
        '
        'k_nosale
        '
        Me.k_nosale.AutoSize = True
        Me.k_nosale.Location = New System.Drawing.Point(17, 33)
        Me.k_nosale.Name = "k_nosale"
        Me.k_nosale.Size = New System.Drawing.Size(68, 17)
        Me.k_nosale.TabIndex = 238
        Me.k_nosale.Text = "k_nosale"
        Me.k_nosale.UseVisualStyleBackColor = True
        '
        'ssm
        '
        Me.ssm.Location = New System.Drawing.Point(109, 41)
        Me.ssm.Name = "ssm"
        Me.ssm.Size = New System.Drawing.Size(28, 20)
        Me.ssm.TabIndex = 237
        '
        'chk_raseed
        '
        Me.chk_raseed.Location = New System.Drawing.Point(109, 67)
        Me.chk_raseed.Name = "chk_raseed"
        Me.chk_raseed.Size = New System.Drawing.Size(28, 20)
        Me.chk_raseed.TabIndex = 236
        '
        'k_tax
        '
        Me.k_tax.AutoSize = True
        Me.k_tax.Location = New System.Drawing.Point(17, 13)
        Me.k_tax.Name = "k_tax"
        Me.k_tax.Size = New System.Drawing.Size(79, 17)
        Me.k_tax.TabIndex = 231
        Me.k_tax.Text = "CheckBox1"
        Me.k_tax.UseVisualStyleBackColor = True
        '
        'k_tax_valu
        '
        Me.k_tax_valu.Location = New System.Drawing.Point(23, 56)
        Me.k_tax_valu.Name = "k_tax_valu"
        Me.k_tax_valu.Size = New System.Drawing.Size(43, 20)
        Me.k_tax_valu.TabIndex = 230
        '
        'date_mod
        '
        Me.date_mod.Location = New System.Drawing.Point(72, 118)
        Me.date_mod.Name = "date_mod"
        Me.date_mod.Size = New System.Drawing.Size(50, 20)
        Me.date_mod.TabIndex = 143
        '
        'user_mod
        '
        Me.user_mod.Location = New System.Drawing.Point(72, 96)
        Me.user_mod.Name = "user_mod"
        Me.user_mod.Size = New System.Drawing.Size(50, 20)
        Me.user_mod.TabIndex = 142
        '
        'date_add
        '
        Me.date_add.Location = New System.Drawing.Point(23, 70)
        Me.date_add.Name = "date_add"
        Me.date_add.Size = New System.Drawing.Size(50, 20)
        Me.date_add.TabIndex = 140
        '
        'user_add
        '
        Me.user_add.Location = New System.Drawing.Point(72, 41)
        Me.user_add.Name = "user_add"
        Me.user_add.Size = New System.Drawing.Size(50, 20)
        Me.user_add.TabIndex = 141
        '
        'tot0
        '
        Me.tot0.Location = New System.Drawing.Point(23, 116)
        Me.tot0.Name = "tot0"
        Me.tot0.Size = New System.Drawing.Size(99, 20)
        Me.tot0.TabIndex = 132
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(72, 11)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.Text = "new"
        '
        'k_khasm0_c
        '
        Me.k_khasm0_c.Location = New System.Drawing.Point(23, 96)
        Me.k_khasm0_c.Name = "k_khasm0_c"
        Me.k_khasm0_c.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0_c.TabIndex = 119
        '
        'k_khasm0
        '
        Me.k_khasm0.Location = New System.Drawing.Point(23, 76)
        Me.k_khasm0.Name = "k_khasm0"
        Me.k_khasm0.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0.TabIndex = 118
        '
        'k_name0
        '
        Me.k_name0.Location = New System.Drawing.Point(23, 36)
        Me.k_name0.Name = "k_name0"
        Me.k_name0.Size = New System.Drawing.Size(43, 20)
        Me.k_name0.TabIndex = 115
        '
        's
        '
        Me.s.HeaderText = "م"
        Me.s.Name = "s"
        Me.s.ReadOnly = True
        Me.s.Width = 30
        '
        'sf_k_code
        '
        Me.sf_k_code.HeaderText = "رقم الصنف"
        Me.sf_k_code.Name = "sf_k_code"
        Me.sf_k_code.ReadOnly = True
        Me.sf_k_code.Width = 75
        '
        'sf_k_name
        '
        Me.sf_k_name.HeaderText = "اسم الصنف"
        Me.sf_k_name.Name = "sf_k_name"
        Me.sf_k_name.ReadOnly = True
        Me.sf_k_name.Width = 200
        '
        'sf_k_unit_name
        '
        Me.sf_k_unit_name.HeaderText = "الوحدة"
        Me.sf_k_unit_name.Name = "sf_k_unit_name"
        Me.sf_k_unit_name.ReadOnly = True
        Me.sf_k_unit_name.Width = 70
        '
        'sf_raseed
        '
        Me.sf_raseed.HeaderText = "المتاح بالرصيد"
        Me.sf_raseed.Name = "sf_raseed"
        Me.sf_raseed.ReadOnly = True
        Me.sf_raseed.Width = 80
        '
        'matlop
        '
        Me.matlop.HeaderText = "المطلوب"
        Me.matlop.Name = "matlop"
        Me.matlop.ReadOnly = True
        Me.matlop.Width = 70
        '
        'sf_count
        '
        Me.sf_count.HeaderText = "المنصرف"
        Me.sf_count.Name = "sf_count"
        Me.sf_count.ReadOnly = True
        Me.sf_count.Width = 80
        '
        'sf_cost
        '
        Me.sf_cost.HeaderText = "التكلفة"
        Me.sf_cost.Name = "sf_cost"
        Me.sf_cost.ReadOnly = True
        Me.sf_cost.Width = 50
        '
        'sf_total_cost
        '
        Me.sf_total_cost.HeaderText = "إجمالي تكلفة"
        Me.sf_total_cost.Name = "sf_total_cost"
        Me.sf_total_cost.ReadOnly = True
        '
        'sf_sale
        '
        Me.sf_sale.HeaderText = "قيمة تقديرية"
        Me.sf_sale.Name = "sf_sale"
        Me.sf_sale.ReadOnly = True
        Me.sf_sale.Width = 70
        '
        'sf_b_total
        '
        Me.sf_b_total.HeaderText = "إجمالي تقديري"
        Me.sf_b_total.Name = "sf_b_total"
        Me.sf_b_total.ReadOnly = True
        Me.sf_b_total.Width = 90
        '
        'serials
        '
        Me.serials.HeaderText = "كود سيريال"
        Me.serials.Name = "serials"
        Me.serials.ReadOnly = True
        Me.serials.Width = 130
        '
        'shohna
        '
        Me.shohna.HeaderText = "كود الشحنة"
        Me.shohna.Name = "shohna"
        Me.shohna.ReadOnly = True
        Me.shohna.Width = 70
        '
        'tot
        '
        Me.tot.HeaderText = "tot"
        Me.tot.Name = "tot"
        Me.tot.ReadOnly = True
        Me.tot.Visible = False
        '
        'fs_code1
        '
        Me.fs_code1.HeaderText = "رقم الفاتوة"
        Me.fs_code1.Name = "fs_code1"
        Me.fs_code1.ReadOnly = True
        Me.fs_code1.Visible = False
        '
        'oto_sf
        '
        Me.oto_sf.HeaderText = "oto"
        Me.oto_sf.Name = "oto_sf"
        Me.oto_sf.ReadOnly = True
        Me.oto_sf.Visible = False
        '
        'setu
        '
        Me.setu.HeaderText = "stu"
        Me.setu.Name = "setu"
        Me.setu.ReadOnly = True
        Me.setu.Visible = False
        '
        'model
        '
        Me.model.HeaderText = "الموديل"
        Me.model.Name = "model"
        Me.model.ReadOnly = True
        '
        'edit
        '
        Me.edit.HeaderText = ""
        Me.edit.Name = "edit"
        Me.edit.ReadOnly = True
        Me.edit.Text = "....."
        Me.edit.UseColumnTextForButtonValue = True
        Me.edit.Width = 50
        '
        'wasf
        '
        Me.wasf.HeaderText = "wasf"
        Me.wasf.Name = "wasf"
        Me.wasf.ReadOnly = True
        Me.wasf.Visible = False
        '
        'id_ky1
        '
        Me.id_ky1.HeaderText = "id_ky1"
        Me.id_ky1.Name = "id_ky1"
        Me.id_ky1.ReadOnly = True
        Me.id_ky1.Visible = False
        '
        'shamel
        '
        Me.shamel.HeaderText = "shamel"
        Me.shamel.Name = "shamel"
        Me.shamel.ReadOnly = True
        Me.shamel.Visible = False
        '
        'f_sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1267, 635)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "f_sale"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "صرف مواد"
        CType(Me.k_n_nom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sale_p.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fs_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.countt_mt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cprint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fs_total.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fs_tak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit_count.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split1.Panel1.ResumeLayout(False)
        Me.Split1.Panel1.PerformLayout()
        CType(Me.Split1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split1.ResumeLayout(False)
        CType(Me.Picx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
