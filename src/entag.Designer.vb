Partial Class entag
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(entag))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.k_n_nom = New DevExpress.XtraEditors.TextEdit()
        Me.ChkB1 = New DevExpress.XtraEditors.CheckButton()
        Me.countt = New DevExpress.XtraEditors.TextEdit()
        Me.sale_p = New DevExpress.XtraEditors.TextEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.fs_memo = New System.Windows.Forms.TextBox()
        Me.fs_ref = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.fs_code = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.TotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.s_time = New DevExpress.XtraEditors.TimeEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.fs_safi_ent = New System.Windows.Forms.TextBox()
        Me.fs_total_ent = New System.Windows.Forms.TextBox()
        Me.back_ent = New System.Windows.Forms.TextBox()
        Me.pcash_ent = New System.Windows.Forms.TextBox()
        Me.resale_ent = New System.Windows.Forms.TextBox()
        Me.net_ent = New System.Windows.Forms.TextBox()
        Me.cash_ent = New System.Windows.Forms.TextBox()
        Me.fs_safi = New System.Windows.Forms.TextBox()
        Me.fs_total = New System.Windows.Forms.TextBox()
        Me.back = New System.Windows.Forms.TextBox()
        Me.pcash = New System.Windows.Forms.TextBox()
        Me.resale = New System.Windows.Forms.TextBox()
        Me.net = New System.Windows.Forms.TextBox()
        Me.cash = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.entag_kind = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.stor_name_ent = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fs_khasm_p = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.stor_id_to = New System.Windows.Forms.TextBox()
        Me.stor_id = New System.Windows.Forms.TextBox()
        Me.id_ky_sale = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.unit_count = New DevExpress.XtraEditors.TextEdit()
        Me.stor_name = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.k_name0_ent = New System.Windows.Forms.TextBox()
        Me.tot0_ent = New System.Windows.Forms.TextBox()
        Me.k_khasm0_c_ent = New System.Windows.Forms.TextBox()
        Me.k_khasm0_ent = New System.Windows.Forms.TextBox()
        Me.ssm_ent = New System.Windows.Forms.TextBox()
        Me.chk_raseed_ent = New System.Windows.Forms.TextBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dg_ent = New System.Windows.Forms.DataGridView()
        Me.s_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_code_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_name_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_unit_name_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_raseed_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_count_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.added_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_cost_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_total_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.serials_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.shohna_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tot_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fs_code1_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oto_sf_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.setu_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.model_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.edit_ent = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.wasf_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_ky1_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_total_rel_ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.delll_ent = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.But7_ent = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.k_n_nom0_ent = New System.Windows.Forms.TextBox()
        Me.k_unit_name0_ent = New System.Windows.Forms.TextBox()
        Me.unit_count_ent = New DevExpress.XtraEditors.TextEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TotalAmount_ent = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.s_raseed_ent = New DevExpress.XtraEditors.TextEdit()
        Me.Button1_ent = New System.Windows.Forms.Button()
        Me.sale_p_ent = New DevExpress.XtraEditors.TextEdit()
        Me.countt_ent = New DevExpress.XtraEditors.TextEdit()
        Me.ChkB1_ent = New DevExpress.XtraEditors.CheckButton()
        Me.k_n_nom_ent = New DevExpress.XtraEditors.TextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.fs_date_sale = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.fs_code_sale = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.ac_name0 = New System.Windows.Forms.TextBox()
        Me.ssm = New System.Windows.Forms.TextBox()
        Me.chk_raseed = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.But7 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.k_n_nom0 = New System.Windows.Forms.TextBox()
        Me.k_unit_name0 = New System.Windows.Forms.TextBox()
        Me.date_mod = New System.Windows.Forms.TextBox()
        Me.user_mod = New System.Windows.Forms.TextBox()
        Me.date_add = New System.Windows.Forms.TextBox()
        Me.user_add = New System.Windows.Forms.TextBox()
        Me.tot0 = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.k_khasm0_c = New System.Windows.Forms.TextBox()
        Me.k_khasm0 = New System.Windows.Forms.TextBox()
        Me.k_name0 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.s_raseed = New DevExpress.XtraEditors.TextEdit()
        Me.Split1 = New System.Windows.Forms.SplitContainer()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_k_unit_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_raseed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_count = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.added = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sf_total = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.sf_total_rel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.delll = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.fs_tak = New System.Windows.Forms.TextBox()
        Me.fs_reph = New System.Windows.Forms.TextBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.s_date_h = New System.Windows.Forms.MaskedTextBox()
        Me.s_date = New System.Windows.Forms.MaskedTextBox()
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
        CType(Me.unit_count.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dg_ent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.unit_count_ent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalAmount_ent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_raseed_ent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sale_p_ent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.countt_ent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k_n_nom_ent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.s_raseed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Split1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Split1.Panel1.SuspendLayout()
        Me.Split1.Panel2.SuspendLayout()
        Me.Split1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'k_n_nom
        '
        Me.k_n_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom.EditValue = ""
        Me.k_n_nom.EnterMoveNextControl = True
        Me.k_n_nom.Location = New System.Drawing.Point(988, 110)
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
        Me.k_n_nom.Size = New System.Drawing.Size(284, 32)
        Me.k_n_nom.TabIndex = 0
        '
        'ChkB1
        '
        Me.ChkB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkB1.ImageIndex = 1
        Me.ChkB1.ImageList = Me.ImageList1
        Me.ChkB1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ChkB1.Location = New System.Drawing.Point(886, 110)
        Me.ChkB1.Name = "ChkB1"
        Me.ChkB1.Size = New System.Drawing.Size(48, 32)
        Me.ChkB1.TabIndex = 3
        Me.ChkB1.TabStop = False
        '
        'countt
        '
        Me.countt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countt.EditValue = "1"
        Me.countt.EnterMoveNextControl = True
        Me.countt.Location = New System.Drawing.Point(734, 110)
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
        Me.countt.Size = New System.Drawing.Size(72, 32)
        Me.countt.TabIndex = 1
        '
        'sale_p
        '
        Me.sale_p.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sale_p.EditValue = "0"
        Me.sale_p.EnterMoveNextControl = True
        Me.sale_p.Location = New System.Drawing.Point(634, 110)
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
        Me.sale_p.Size = New System.Drawing.Size(95, 32)
        Me.sale_p.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ImageKey = "arrow_turn_right.png"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(564, 110)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = False
        '
        'fs_memo
        '
        Me.fs_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_memo.BackColor = System.Drawing.SystemColors.Control
        Me.fs_memo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_memo.Location = New System.Drawing.Point(971, 42)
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
        Me.fs_ref.Location = New System.Drawing.Point(585, 13)
        Me.fs_ref.Name = "fs_ref"
        Me.fs_ref.Size = New System.Drawing.Size(128, 24)
        Me.fs_ref.TabIndex = 9
        Me.fs_ref.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1, "Pin Filled-50.png")
        '
        'TextEdit7
        '
        Me.TextEdit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.Location = New System.Drawing.Point(249, 10)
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
        Me.TextEdit7.Size = New System.Drawing.Size(203, 71)
        Me.TextEdit7.TabIndex = 17
        Me.TextEdit7.TabStop = False
        '
        'fs_code
        '
        Me.fs_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code.EditValue = " "
        Me.fs_code.Enabled = False
        Me.fs_code.Location = New System.Drawing.Point(340, 16)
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
        Me.fs_code.Size = New System.Drawing.Size(62, 27)
        Me.fs_code.TabIndex = 15
        Me.fs_code.TabStop = False
        '
        'TextEdit8
        '
        Me.TextEdit8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit8.EditValue = "رقم"
        Me.TextEdit8.Location = New System.Drawing.Point(405, 16)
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
        Me.TextEdit8.Size = New System.Drawing.Size(42, 27)
        Me.TextEdit8.TabIndex = 18
        Me.TextEdit8.TabStop = False
        '
        'TotalAmount
        '
        Me.TotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalAmount.EditValue = "0"
        Me.TotalAmount.Enabled = False
        Me.TotalAmount.Location = New System.Drawing.Point(255, 151)
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Properties.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.TotalAmount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.TotalAmount.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TotalAmount.Properties.Appearance.Options.UseBackColor = True
        Me.TotalAmount.Properties.Appearance.Options.UseFont = True
        Me.TotalAmount.Properties.Appearance.Options.UseForeColor = True
        Me.TotalAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.TotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TotalAmount.Properties.AutoHeight = False
        Me.TotalAmount.Size = New System.Drawing.Size(192, 56)
        Me.TotalAmount.TabIndex = 16
        Me.TotalAmount.TabStop = False
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(259, 15)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.AutoHeight = False
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.Mask.EditMask = "t"
        Me.DateEdit2.Size = New System.Drawing.Size(74, 24)
        Me.DateEdit2.TabIndex = 20
        Me.DateEdit2.TabStop = False
        '
        's_time
        '
        Me.s_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_time.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.s_time.EditValue = New Date(2016, 5, 9, 0, 0, 0, 0)
        Me.s_time.Location = New System.Drawing.Point(259, 15)
        Me.s_time.Name = "s_time"
        Me.s_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_time.Properties.Appearance.Options.UseFont = True
        Me.s_time.Properties.AutoHeight = False
        Me.s_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.s_time.Properties.Mask.EditMask = "t"
        Me.s_time.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.s_time.Size = New System.Drawing.Size(75, 28)
        Me.s_time.TabIndex = 21
        Me.s_time.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.fs_safi_ent)
        Me.Panel2.Controls.Add(Me.fs_total_ent)
        Me.Panel2.Controls.Add(Me.back_ent)
        Me.Panel2.Controls.Add(Me.pcash_ent)
        Me.Panel2.Controls.Add(Me.resale_ent)
        Me.Panel2.Controls.Add(Me.net_ent)
        Me.Panel2.Controls.Add(Me.cash_ent)
        Me.Panel2.Controls.Add(Me.fs_safi)
        Me.Panel2.Controls.Add(Me.fs_total)
        Me.Panel2.Controls.Add(Me.back)
        Me.Panel2.Controls.Add(Me.pcash)
        Me.Panel2.Controls.Add(Me.resale)
        Me.Panel2.Controls.Add(Me.net)
        Me.Panel2.Controls.Add(Me.cash)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 545)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1416, 90)
        Me.Panel2.TabIndex = 22
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Location = New System.Drawing.Point(446, 41)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(467, 49)
        Me.Panel4.TabIndex = 242
        '
        'fs_safi_ent
        '
        Me.fs_safi_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_safi_ent.BackColor = System.Drawing.SystemColors.Control
        Me.fs_safi_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fs_safi_ent.Enabled = False
        Me.fs_safi_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_safi_ent.Location = New System.Drawing.Point(646, 66)
        Me.fs_safi_ent.Name = "fs_safi_ent"
        Me.fs_safi_ent.Size = New System.Drawing.Size(41, 24)
        Me.fs_safi_ent.TabIndex = 240
        Me.fs_safi_ent.Text = "0"
        Me.fs_safi_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_total_ent
        '
        Me.fs_total_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_total_ent.BackColor = System.Drawing.SystemColors.Control
        Me.fs_total_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fs_total_ent.Enabled = False
        Me.fs_total_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_total_ent.Location = New System.Drawing.Point(599, 66)
        Me.fs_total_ent.Name = "fs_total_ent"
        Me.fs_total_ent.Size = New System.Drawing.Size(41, 24)
        Me.fs_total_ent.TabIndex = 239
        Me.fs_total_ent.Text = "0"
        Me.fs_total_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'back_ent
        '
        Me.back_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.back_ent.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.back_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.back_ent.Enabled = False
        Me.back_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.back_ent.Location = New System.Drawing.Point(691, 66)
        Me.back_ent.Name = "back_ent"
        Me.back_ent.Size = New System.Drawing.Size(33, 24)
        Me.back_ent.TabIndex = 238
        Me.back_ent.Text = "0"
        Me.back_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pcash_ent
        '
        Me.pcash_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcash_ent.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.pcash_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcash_ent.Enabled = False
        Me.pcash_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pcash_ent.Location = New System.Drawing.Point(730, 66)
        Me.pcash_ent.Name = "pcash_ent"
        Me.pcash_ent.Size = New System.Drawing.Size(33, 24)
        Me.pcash_ent.TabIndex = 237
        Me.pcash_ent.Text = "0"
        Me.pcash_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'resale_ent
        '
        Me.resale_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resale_ent.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.resale_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.resale_ent.Enabled = False
        Me.resale_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.resale_ent.Location = New System.Drawing.Point(769, 66)
        Me.resale_ent.Name = "resale_ent"
        Me.resale_ent.Size = New System.Drawing.Size(33, 24)
        Me.resale_ent.TabIndex = 236
        Me.resale_ent.Text = "0"
        Me.resale_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'net_ent
        '
        Me.net_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.net_ent.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.net_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.net_ent.Enabled = False
        Me.net_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.net_ent.Location = New System.Drawing.Point(808, 66)
        Me.net_ent.Name = "net_ent"
        Me.net_ent.Size = New System.Drawing.Size(33, 24)
        Me.net_ent.TabIndex = 235
        Me.net_ent.Text = "0"
        Me.net_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cash_ent
        '
        Me.cash_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cash_ent.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.cash_ent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cash_ent.Enabled = False
        Me.cash_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cash_ent.Location = New System.Drawing.Point(847, 66)
        Me.cash_ent.Name = "cash_ent"
        Me.cash_ent.Size = New System.Drawing.Size(33, 24)
        Me.cash_ent.TabIndex = 234
        Me.cash_ent.Text = "0"
        Me.cash_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_safi
        '
        Me.fs_safi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_safi.BackColor = System.Drawing.SystemColors.Control
        Me.fs_safi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fs_safi.Enabled = False
        Me.fs_safi.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_safi.Location = New System.Drawing.Point(646, 41)
        Me.fs_safi.Name = "fs_safi"
        Me.fs_safi.Size = New System.Drawing.Size(41, 24)
        Me.fs_safi.TabIndex = 233
        Me.fs_safi.Text = "0"
        Me.fs_safi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_total
        '
        Me.fs_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_total.BackColor = System.Drawing.SystemColors.Control
        Me.fs_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fs_total.Enabled = False
        Me.fs_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_total.Location = New System.Drawing.Point(599, 41)
        Me.fs_total.Name = "fs_total"
        Me.fs_total.Size = New System.Drawing.Size(41, 24)
        Me.fs_total.TabIndex = 232
        Me.fs_total.Text = "0"
        Me.fs_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'back
        '
        Me.back.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.back.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.back.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.back.Enabled = False
        Me.back.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.back.Location = New System.Drawing.Point(691, 41)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(33, 24)
        Me.back.TabIndex = 231
        Me.back.Text = "0"
        Me.back.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pcash
        '
        Me.pcash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.pcash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcash.Enabled = False
        Me.pcash.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.pcash.Location = New System.Drawing.Point(730, 41)
        Me.pcash.Name = "pcash"
        Me.pcash.Size = New System.Drawing.Size(33, 24)
        Me.pcash.TabIndex = 230
        Me.pcash.Text = "0"
        Me.pcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'resale
        '
        Me.resale.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resale.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.resale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.resale.Enabled = False
        Me.resale.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.resale.Location = New System.Drawing.Point(769, 41)
        Me.resale.Name = "resale"
        Me.resale.Size = New System.Drawing.Size(33, 24)
        Me.resale.TabIndex = 229
        Me.resale.Text = "0"
        Me.resale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'net
        '
        Me.net.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.net.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.net.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.net.Enabled = False
        Me.net.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.net.Location = New System.Drawing.Point(808, 41)
        Me.net.Name = "net"
        Me.net.Size = New System.Drawing.Size(33, 24)
        Me.net.TabIndex = 228
        Me.net.Text = "0"
        Me.net.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cash
        '
        Me.cash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cash.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.cash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cash.Enabled = False
        Me.cash.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cash.Location = New System.Drawing.Point(847, 41)
        Me.cash.Name = "cash"
        Me.cash.Size = New System.Drawing.Size(33, 24)
        Me.cash.TabIndex = 227
        Me.cash.Text = "0"
        Me.cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.SlateGray
        Me.Panel3.Controls.Add(Me.entag_kind)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1416, 38)
        Me.Panel3.TabIndex = 34
        '
        'entag_kind
        '
        Me.entag_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.entag_kind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.entag_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.entag_kind.FormattingEnabled = True
        Me.entag_kind.Items.AddRange(New Object() {"إنتاج فوري", "إنتاج عادي"})
        Me.entag_kind.Location = New System.Drawing.Point(1082, 8)
        Me.entag_kind.Name = "entag_kind"
        Me.entag_kind.Size = New System.Drawing.Size(190, 24)
        Me.entag_kind.TabIndex = 147
        Me.entag_kind.TabStop = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(1274, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 17)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "نوع أمر الإنتاج"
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
        Me.Button6.Location = New System.Drawing.Point(1050, 47)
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
        Me.Button5.Location = New System.Drawing.Point(1171, 47)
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
        Me.Button4.Location = New System.Drawing.Point(1292, 47)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 35)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ F9"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'stor_name_ent
        '
        Me.stor_name_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name_ent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stor_name_ent.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_name_ent.FormattingEnabled = True
        Me.stor_name_ent.Location = New System.Drawing.Point(249, 477)
        Me.stor_name_ent.Name = "stor_name_ent"
        Me.stor_name_ent.Size = New System.Drawing.Size(201, 24)
        Me.stor_name_ent.TabIndex = 145
        Me.stor_name_ent.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(357, 458)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 17)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "خصم من مخزن"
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
        Me.Panel1.Controls.Add(Me.s_date_h)
        Me.Panel1.Controls.Add(Me.s_date)
        Me.Panel1.Controls.Add(Me.stor_id_to)
        Me.Panel1.Controls.Add(Me.stor_id)
        Me.Panel1.Controls.Add(Me.id_ky_sale)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.unit_count)
        Me.Panel1.Controls.Add(Me.stor_name)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.stor_name_ent)
        Me.Panel1.Controls.Add(Me.TotalAmount)
        Me.Panel1.Controls.Add(Me.TextEdit1)
        Me.Panel1.Controls.Add(Me.k_name0_ent)
        Me.Panel1.Controls.Add(Me.tot0_ent)
        Me.Panel1.Controls.Add(Me.k_khasm0_c_ent)
        Me.Panel1.Controls.Add(Me.k_khasm0_ent)
        Me.Panel1.Controls.Add(Me.ssm_ent)
        Me.Panel1.Controls.Add(Me.chk_raseed_ent)
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.But7_ent)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.k_n_nom0_ent)
        Me.Panel1.Controls.Add(Me.k_unit_name0_ent)
        Me.Panel1.Controls.Add(Me.unit_count_ent)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TotalAmount_ent)
        Me.Panel1.Controls.Add(Me.TextEdit6)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.s_raseed_ent)
        Me.Panel1.Controls.Add(Me.Button1_ent)
        Me.Panel1.Controls.Add(Me.sale_p_ent)
        Me.Panel1.Controls.Add(Me.countt_ent)
        Me.Panel1.Controls.Add(Me.ChkB1_ent)
        Me.Panel1.Controls.Add(Me.k_n_nom_ent)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.fs_date_sale)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.fs_code_sale)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ac_code0)
        Me.Panel1.Controls.Add(Me.ac_name0)
        Me.Panel1.Controls.Add(Me.ssm)
        Me.Panel1.Controls.Add(Me.chk_raseed)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.But7)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.k_n_nom0)
        Me.Panel1.Controls.Add(Me.k_unit_name0)
        Me.Panel1.Controls.Add(Me.date_mod)
        Me.Panel1.Controls.Add(Me.user_mod)
        Me.Panel1.Controls.Add(Me.date_add)
        Me.Panel1.Controls.Add(Me.user_add)
        Me.Panel1.Controls.Add(Me.tot0)
        Me.Panel1.Controls.Add(Me.hala)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.k_khasm0_c)
        Me.Panel1.Controls.Add(Me.k_khasm0)
        Me.Panel1.Controls.Add(Me.k_name0)
        Me.Panel1.Controls.Add(Me.fs_memo)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextEdit9)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.s_time)
        Me.Panel1.Controls.Add(Me.DateEdit2)
        Me.Panel1.Controls.Add(Me.TextEdit8)
        Me.Panel1.Controls.Add(Me.fs_code)
        Me.Panel1.Controls.Add(Me.TextEdit7)
        Me.Panel1.Controls.Add(Me.fs_ref)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.s_raseed)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.sale_p)
        Me.Panel1.Controls.Add(Me.countt)
        Me.Panel1.Controls.Add(Me.ChkB1)
        Me.Panel1.Controls.Add(Me.k_n_nom)
        Me.Panel1.Controls.Add(Me.Split1)
        Me.Panel1.Controls.Add(Me.Pic1)
        Me.Panel1.Controls.Add(Me.oto)
        Me.Panel1.Controls.Add(Me.id_ky)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1416, 635)
        Me.Panel1.TabIndex = 0
        '
        'stor_id_to
        '
        Me.stor_id_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id_to.BackColor = System.Drawing.SystemColors.Control
        Me.stor_id_to.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stor_id_to.Enabled = False
        Me.stor_id_to.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_id_to.Location = New System.Drawing.Point(249, 283)
        Me.stor_id_to.Name = "stor_id_to"
        Me.stor_id_to.ReadOnly = True
        Me.stor_id_to.Size = New System.Drawing.Size(46, 24)
        Me.stor_id_to.TabIndex = 293
        Me.stor_id_to.Text = "0"
        Me.stor_id_to.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.stor_id_to.Visible = False
        '
        'stor_id
        '
        Me.stor_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id.BackColor = System.Drawing.SystemColors.Control
        Me.stor_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stor_id.Enabled = False
        Me.stor_id.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_id.Location = New System.Drawing.Point(249, 507)
        Me.stor_id.Name = "stor_id"
        Me.stor_id.ReadOnly = True
        Me.stor_id.Size = New System.Drawing.Size(46, 24)
        Me.stor_id.TabIndex = 292
        Me.stor_id.Text = "0"
        Me.stor_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.stor_id.Visible = False
        '
        'id_ky_sale
        '
        Me.id_ky_sale.Location = New System.Drawing.Point(458, 12)
        Me.id_ky_sale.Name = "id_ky_sale"
        Me.id_ky_sale.Size = New System.Drawing.Size(43, 20)
        Me.id_ky_sale.TabIndex = 290
        Me.id_ky_sale.Visible = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(828, 324)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(53, 31)
        Me.Button7.TabIndex = 289
        Me.Button7.Text = "? "
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(827, 110)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(53, 31)
        Me.Button13.TabIndex = 288
        Me.Button13.Text = "? "
        Me.Button13.UseVisualStyleBackColor = False
        '
        'unit_count
        '
        Me.unit_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.unit_count.EditValue = "0"
        Me.unit_count.Enabled = False
        Me.unit_count.EnterMoveNextControl = True
        Me.unit_count.Location = New System.Drawing.Point(250, 213)
        Me.unit_count.Name = "unit_count"
        Me.unit_count.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.unit_count.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.unit_count.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unit_count.Properties.Appearance.Options.UseBackColor = True
        Me.unit_count.Properties.Appearance.Options.UseFont = True
        Me.unit_count.Properties.Appearance.Options.UseForeColor = True
        Me.unit_count.Properties.Appearance.Options.UseTextOptions = True
        Me.unit_count.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.unit_count.Properties.AutoHeight = False
        Me.unit_count.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.unit_count.Properties.ReadOnly = True
        Me.unit_count.Size = New System.Drawing.Size(128, 24)
        Me.unit_count.TabIndex = 114
        '
        'stor_name
        '
        Me.stor_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stor_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_name.FormattingEnabled = True
        Me.stor_name.Location = New System.Drawing.Point(249, 254)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Size = New System.Drawing.Size(201, 24)
        Me.stor_name.TabIndex = 149
        Me.stor_name.TabStop = False
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(354, 237)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(101, 17)
        Me.Label23.TabIndex = 148
        Me.Label23.Text = "إضافة إلى مخزن"
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.Location = New System.Drawing.Point(249, 145)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AutoHeight = False
        Me.TextEdit1.Size = New System.Drawing.Size(203, 68)
        Me.TextEdit1.TabIndex = 287
        Me.TextEdit1.TabStop = False
        '
        'k_name0_ent
        '
        Me.k_name0_ent.Location = New System.Drawing.Point(28, 152)
        Me.k_name0_ent.Name = "k_name0_ent"
        Me.k_name0_ent.Size = New System.Drawing.Size(43, 20)
        Me.k_name0_ent.TabIndex = 286
        Me.k_name0_ent.Visible = False
        '
        'tot0_ent
        '
        Me.tot0_ent.Location = New System.Drawing.Point(141, 190)
        Me.tot0_ent.Name = "tot0_ent"
        Me.tot0_ent.Size = New System.Drawing.Size(43, 20)
        Me.tot0_ent.TabIndex = 285
        Me.tot0_ent.Visible = False
        '
        'k_khasm0_c_ent
        '
        Me.k_khasm0_c_ent.Location = New System.Drawing.Point(141, 170)
        Me.k_khasm0_c_ent.Name = "k_khasm0_c_ent"
        Me.k_khasm0_c_ent.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0_c_ent.TabIndex = 284
        Me.k_khasm0_c_ent.Visible = False
        '
        'k_khasm0_ent
        '
        Me.k_khasm0_ent.Location = New System.Drawing.Point(141, 150)
        Me.k_khasm0_ent.Name = "k_khasm0_ent"
        Me.k_khasm0_ent.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0_ent.TabIndex = 283
        Me.k_khasm0_ent.Visible = False
        '
        'ssm_ent
        '
        Me.ssm_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ssm_ent.Location = New System.Drawing.Point(84, 222)
        Me.ssm_ent.Name = "ssm_ent"
        Me.ssm_ent.Size = New System.Drawing.Size(43, 20)
        Me.ssm_ent.TabIndex = 282
        Me.ssm_ent.Visible = False
        '
        'chk_raseed_ent
        '
        Me.chk_raseed_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_raseed_ent.Location = New System.Drawing.Point(88, 201)
        Me.chk_raseed_ent.Name = "chk_raseed_ent"
        Me.chk_raseed_ent.Size = New System.Drawing.Size(43, 20)
        Me.chk_raseed_ent.TabIndex = 281
        Me.chk_raseed_ent.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(459, 361)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dg_ent)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBox4)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBox5)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Panel2Collapsed = True
        Me.SplitContainer1.Panel2MinSize = 0
        Me.SplitContainer1.Size = New System.Drawing.Size(814, 178)
        Me.SplitContainer1.SplitterDistance = 103
        Me.SplitContainer1.TabIndex = 280
        '
        'dg_ent
        '
        Me.dg_ent.AllowUserToAddRows = False
        Me.dg_ent.AllowUserToDeleteRows = False
        Me.dg_ent.BackgroundColor = System.Drawing.Color.White
        Me.dg_ent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg_ent.ColumnHeadersHeight = 35
        Me.dg_ent.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s_ent, Me.sf_k_code_ent, Me.sf_k_name_ent, Me.sf_k_unit_name_ent, Me.sf_raseed_ent, Me.sf_count_ent, Me.added_ent, Me.sf_cost_ent, Me.sf_total_ent, Me.serials_ent, Me.shohna_ent, Me.tot_ent, Me.fs_code1_ent, Me.oto_sf_ent, Me.setu_ent, Me.model_ent, Me.edit_ent, Me.wasf_ent, Me.id_ky1_ent, Me.sf_total_rel_ent, Me.delll_ent})
        Me.dg_ent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg_ent.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg_ent.Location = New System.Drawing.Point(0, 0)
        Me.dg_ent.Name = "dg_ent"
        Me.dg_ent.ReadOnly = True
        Me.dg_ent.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg_ent.Size = New System.Drawing.Size(814, 178)
        Me.dg_ent.TabIndex = 1
        Me.dg_ent.TabStop = False
        '
        's_ent
        '
        Me.s_ent.HeaderText = "م"
        Me.s_ent.Name = "s_ent"
        Me.s_ent.ReadOnly = True
        Me.s_ent.Width = 30
        '
        'sf_k_code_ent
        '
        Me.sf_k_code_ent.HeaderText = "رقم الصنف"
        Me.sf_k_code_ent.Name = "sf_k_code_ent"
        Me.sf_k_code_ent.ReadOnly = True
        '
        'sf_k_name_ent
        '
        Me.sf_k_name_ent.HeaderText = "اسم الصنف"
        Me.sf_k_name_ent.Name = "sf_k_name_ent"
        Me.sf_k_name_ent.ReadOnly = True
        Me.sf_k_name_ent.Width = 200
        '
        'sf_k_unit_name_ent
        '
        Me.sf_k_unit_name_ent.HeaderText = "الوحدة"
        Me.sf_k_unit_name_ent.Name = "sf_k_unit_name_ent"
        Me.sf_k_unit_name_ent.ReadOnly = True
        Me.sf_k_unit_name_ent.Width = 70
        '
        'sf_raseed_ent
        '
        Me.sf_raseed_ent.HeaderText = "المتاح بالرصيد"
        Me.sf_raseed_ent.Name = "sf_raseed_ent"
        Me.sf_raseed_ent.ReadOnly = True
        Me.sf_raseed_ent.Visible = False
        Me.sf_raseed_ent.Width = 80
        '
        'sf_count_ent
        '
        Me.sf_count_ent.HeaderText = "كمية الجرد"
        Me.sf_count_ent.Name = "sf_count_ent"
        Me.sf_count_ent.ReadOnly = True
        Me.sf_count_ent.Visible = False
        Me.sf_count_ent.Width = 80
        '
        'added_ent
        '
        Me.added_ent.HeaderText = "كمية مخصومة"
        Me.added_ent.Name = "added_ent"
        Me.added_ent.ReadOnly = True
        Me.added_ent.Width = 80
        '
        'sf_cost_ent
        '
        Me.sf_cost_ent.HeaderText = "سعر التكلفة"
        Me.sf_cost_ent.Name = "sf_cost_ent"
        Me.sf_cost_ent.ReadOnly = True
        Me.sf_cost_ent.Width = 80
        '
        'sf_total_ent
        '
        Me.sf_total_ent.HeaderText = "إجمالي التكلفة"
        Me.sf_total_ent.Name = "sf_total_ent"
        Me.sf_total_ent.ReadOnly = True
        Me.sf_total_ent.Width = 80
        '
        'serials_ent
        '
        Me.serials_ent.HeaderText = "كود سيريال"
        Me.serials_ent.Name = "serials_ent"
        Me.serials_ent.ReadOnly = True
        Me.serials_ent.Visible = False
        Me.serials_ent.Width = 130
        '
        'shohna_ent
        '
        Me.shohna_ent.HeaderText = "كود الشحنة"
        Me.shohna_ent.Name = "shohna_ent"
        Me.shohna_ent.ReadOnly = True
        Me.shohna_ent.Visible = False
        Me.shohna_ent.Width = 70
        '
        'tot_ent
        '
        Me.tot_ent.HeaderText = "tot"
        Me.tot_ent.Name = "tot_ent"
        Me.tot_ent.ReadOnly = True
        Me.tot_ent.Visible = False
        '
        'fs_code1_ent
        '
        Me.fs_code1_ent.HeaderText = "رقم الفاتوة"
        Me.fs_code1_ent.Name = "fs_code1_ent"
        Me.fs_code1_ent.ReadOnly = True
        Me.fs_code1_ent.Visible = False
        '
        'oto_sf_ent
        '
        Me.oto_sf_ent.HeaderText = "oto"
        Me.oto_sf_ent.Name = "oto_sf_ent"
        Me.oto_sf_ent.ReadOnly = True
        Me.oto_sf_ent.Visible = False
        '
        'setu_ent
        '
        Me.setu_ent.HeaderText = "stu"
        Me.setu_ent.Name = "setu_ent"
        Me.setu_ent.ReadOnly = True
        Me.setu_ent.Visible = False
        '
        'model_ent
        '
        Me.model_ent.HeaderText = "الموديل"
        Me.model_ent.Name = "model_ent"
        Me.model_ent.ReadOnly = True
        Me.model_ent.Visible = False
        '
        'edit_ent
        '
        Me.edit_ent.HeaderText = ""
        Me.edit_ent.Name = "edit_ent"
        Me.edit_ent.ReadOnly = True
        Me.edit_ent.Text = "خيارات"
        Me.edit_ent.UseColumnTextForButtonValue = True
        Me.edit_ent.Width = 50
        '
        'wasf_ent
        '
        Me.wasf_ent.HeaderText = "wasf"
        Me.wasf_ent.Name = "wasf_ent"
        Me.wasf_ent.ReadOnly = True
        Me.wasf_ent.Visible = False
        '
        'id_ky1_ent
        '
        Me.id_ky1_ent.HeaderText = "id_ky1"
        Me.id_ky1_ent.Name = "id_ky1_ent"
        Me.id_ky1_ent.ReadOnly = True
        Me.id_ky1_ent.Visible = False
        '
        'sf_total_rel_ent
        '
        Me.sf_total_rel_ent.HeaderText = "sf_total_rel"
        Me.sf_total_rel_ent.Name = "sf_total_rel_ent"
        Me.sf_total_rel_ent.ReadOnly = True
        Me.sf_total_rel_ent.Visible = False
        '
        'delll_ent
        '
        Me.delll_ent.HeaderText = "حذف"
        Me.delll_ent.Name = "delll_ent"
        Me.delll_ent.ReadOnly = True
        Me.delll_ent.Text = "حذف"
        Me.delll_ent.UseColumnTextForButtonValue = True
        Me.delll_ent.Width = 42
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(16, 303)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(27, 20)
        Me.TextBox3.TabIndex = 155
        Me.TextBox3.Text = "0"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(176, 303)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(27, 20)
        Me.TextBox4.TabIndex = 132
        Me.TextBox4.Text = "0"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(83, 54)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(47, 20)
        Me.TextBox5.TabIndex = 156
        Me.TextBox5.Text = "0"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(1198, 278)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 29)
        Me.Label2.TabIndex = 279
        Me.Label2.Text = "المكونات"
        '
        'But7_ent
        '
        Me.But7_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But7_ent.ImageIndex = 17
        Me.But7_ent.ImageList = Me.ImageList1
        Me.But7_ent.Location = New System.Drawing.Point(947, 323)
        Me.But7_ent.Name = "But7_ent"
        Me.But7_ent.Size = New System.Drawing.Size(42, 32)
        Me.But7_ent.TabIndex = 278
        Me.But7_ent.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(955, 309)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 14)
        Me.Label16.TabIndex = 277
        Me.Label16.Text = "F2"
        '
        'k_n_nom0_ent
        '
        Me.k_n_nom0_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom0_ent.BackColor = System.Drawing.SystemColors.Control
        Me.k_n_nom0_ent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_n_nom0_ent.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.k_n_nom0_ent.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_n_nom0_ent.Location = New System.Drawing.Point(1079, 301)
        Me.k_n_nom0_ent.Multiline = True
        Me.k_n_nom0_ent.Name = "k_n_nom0_ent"
        Me.k_n_nom0_ent.Size = New System.Drawing.Size(86, 20)
        Me.k_n_nom0_ent.TabIndex = 276
        Me.k_n_nom0_ent.TabStop = False
        Me.k_n_nom0_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k_unit_name0_ent
        '
        Me.k_unit_name0_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_unit_name0_ent.BackColor = System.Drawing.SystemColors.Control
        Me.k_unit_name0_ent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_unit_name0_ent.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.k_unit_name0_ent.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_unit_name0_ent.Location = New System.Drawing.Point(989, 301)
        Me.k_unit_name0_ent.Multiline = True
        Me.k_unit_name0_ent.Name = "k_unit_name0_ent"
        Me.k_unit_name0_ent.Size = New System.Drawing.Size(85, 20)
        Me.k_unit_name0_ent.TabIndex = 275
        Me.k_unit_name0_ent.TabStop = False
        Me.k_unit_name0_ent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'unit_count_ent
        '
        Me.unit_count_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.unit_count_ent.EditValue = "0"
        Me.unit_count_ent.Enabled = False
        Me.unit_count_ent.EnterMoveNextControl = True
        Me.unit_count_ent.Location = New System.Drawing.Point(251, 429)
        Me.unit_count_ent.Name = "unit_count_ent"
        Me.unit_count_ent.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.unit_count_ent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.unit_count_ent.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unit_count_ent.Properties.Appearance.Options.UseBackColor = True
        Me.unit_count_ent.Properties.Appearance.Options.UseFont = True
        Me.unit_count_ent.Properties.Appearance.Options.UseForeColor = True
        Me.unit_count_ent.Properties.Appearance.Options.UseTextOptions = True
        Me.unit_count_ent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.unit_count_ent.Properties.AutoHeight = False
        Me.unit_count_ent.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.unit_count_ent.Properties.ReadOnly = True
        Me.unit_count_ent.Size = New System.Drawing.Size(128, 24)
        Me.unit_count_ent.TabIndex = 272
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(384, 437)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 14)
        Me.Label17.TabIndex = 271
        Me.Label17.Text = "الوحدات"
        '
        'TotalAmount_ent
        '
        Me.TotalAmount_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TotalAmount_ent.EditValue = "0"
        Me.TotalAmount_ent.Enabled = False
        Me.TotalAmount_ent.Location = New System.Drawing.Point(255, 366)
        Me.TotalAmount_ent.Name = "TotalAmount_ent"
        Me.TotalAmount_ent.Properties.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.TotalAmount_ent.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.TotalAmount_ent.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TotalAmount_ent.Properties.Appearance.Options.UseBackColor = True
        Me.TotalAmount_ent.Properties.Appearance.Options.UseFont = True
        Me.TotalAmount_ent.Properties.Appearance.Options.UseForeColor = True
        Me.TotalAmount_ent.Properties.Appearance.Options.UseTextOptions = True
        Me.TotalAmount_ent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TotalAmount_ent.Properties.AutoHeight = False
        Me.TotalAmount_ent.Size = New System.Drawing.Size(192, 56)
        Me.TotalAmount_ent.TabIndex = 259
        Me.TotalAmount_ent.TabStop = False
        '
        'TextEdit6
        '
        Me.TextEdit6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit6.EditValue = ""
        Me.TextEdit6.Location = New System.Drawing.Point(249, 360)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AutoHeight = False
        Me.TextEdit6.Size = New System.Drawing.Size(203, 68)
        Me.TextEdit6.TabIndex = 260
        Me.TextEdit6.TabStop = False
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(380, 306)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 17)
        Me.Label18.TabIndex = 270
        Me.Label18.Text = "متاح بالمخزن"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(584, 303)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 17)
        Me.Label19.TabIndex = 269
        Me.Label19.Text = "4- اضف"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(650, 303)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 17)
        Me.Label20.TabIndex = 268
        Me.Label20.Text = "3- سعر التكلفة"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(730, 303)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 17)
        Me.Label21.TabIndex = 267
        Me.Label21.Text = "2- كمية / عدد"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(1180, 307)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(95, 14)
        Me.Label22.TabIndex = 266
        Me.Label22.Text = "1- ابحث عن صنف"
        '
        's_raseed_ent
        '
        Me.s_raseed_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_raseed_ent.EditValue = "0"
        Me.s_raseed_ent.Enabled = False
        Me.s_raseed_ent.EnterMoveNextControl = True
        Me.s_raseed_ent.Location = New System.Drawing.Point(380, 326)
        Me.s_raseed_ent.Name = "s_raseed_ent"
        Me.s_raseed_ent.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlDark
        Me.s_raseed_ent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_raseed_ent.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.s_raseed_ent.Properties.Appearance.Options.UseBackColor = True
        Me.s_raseed_ent.Properties.Appearance.Options.UseFont = True
        Me.s_raseed_ent.Properties.Appearance.Options.UseForeColor = True
        Me.s_raseed_ent.Properties.Appearance.Options.UseTextOptions = True
        Me.s_raseed_ent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.s_raseed_ent.Properties.AutoHeight = False
        Me.s_raseed_ent.Properties.ReadOnly = True
        Me.s_raseed_ent.Size = New System.Drawing.Size(70, 32)
        Me.s_raseed_ent.TabIndex = 265
        Me.s_raseed_ent.Visible = False
        '
        'Button1_ent
        '
        Me.Button1_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1_ent.BackColor = System.Drawing.SystemColors.Control
        Me.Button1_ent.FlatAppearance.BorderSize = 0
        Me.Button1_ent.ImageKey = "arrow_turn_right.png"
        Me.Button1_ent.ImageList = Me.ImageList1
        Me.Button1_ent.Location = New System.Drawing.Point(565, 323)
        Me.Button1_ent.Name = "Button1_ent"
        Me.Button1_ent.Size = New System.Drawing.Size(66, 32)
        Me.Button1_ent.TabIndex = 7
        Me.Button1_ent.UseVisualStyleBackColor = False
        '
        'sale_p_ent
        '
        Me.sale_p_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sale_p_ent.EditValue = "0"
        Me.sale_p_ent.EnterMoveNextControl = True
        Me.sale_p_ent.Location = New System.Drawing.Point(635, 323)
        Me.sale_p_ent.Name = "sale_p_ent"
        Me.sale_p_ent.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.sale_p_ent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.sale_p_ent.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.sale_p_ent.Properties.Appearance.Options.UseBackColor = True
        Me.sale_p_ent.Properties.Appearance.Options.UseFont = True
        Me.sale_p_ent.Properties.Appearance.Options.UseForeColor = True
        Me.sale_p_ent.Properties.Appearance.Options.UseTextOptions = True
        Me.sale_p_ent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sale_p_ent.Properties.AutoHeight = False
        Me.sale_p_ent.Size = New System.Drawing.Size(95, 32)
        Me.sale_p_ent.TabIndex = 6
        '
        'countt_ent
        '
        Me.countt_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.countt_ent.EditValue = "1"
        Me.countt_ent.EnterMoveNextControl = True
        Me.countt_ent.Location = New System.Drawing.Point(735, 323)
        Me.countt_ent.Name = "countt_ent"
        Me.countt_ent.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.countt_ent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.countt_ent.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.countt_ent.Properties.Appearance.Options.UseBackColor = True
        Me.countt_ent.Properties.Appearance.Options.UseFont = True
        Me.countt_ent.Properties.Appearance.Options.UseForeColor = True
        Me.countt_ent.Properties.Appearance.Options.UseTextOptions = True
        Me.countt_ent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.countt_ent.Properties.AutoHeight = False
        Me.countt_ent.Size = New System.Drawing.Size(72, 32)
        Me.countt_ent.TabIndex = 5
        '
        'ChkB1_ent
        '
        Me.ChkB1_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkB1_ent.ImageIndex = 1
        Me.ChkB1_ent.ImageList = Me.ImageList1
        Me.ChkB1_ent.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.ChkB1_ent.Location = New System.Drawing.Point(887, 323)
        Me.ChkB1_ent.Name = "ChkB1_ent"
        Me.ChkB1_ent.Size = New System.Drawing.Size(48, 32)
        Me.ChkB1_ent.TabIndex = 256
        Me.ChkB1_ent.TabStop = False
        '
        'k_n_nom_ent
        '
        Me.k_n_nom_ent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom_ent.EditValue = ""
        Me.k_n_nom_ent.EnterMoveNextControl = True
        Me.k_n_nom_ent.Location = New System.Drawing.Point(989, 323)
        Me.k_n_nom_ent.Name = "k_n_nom_ent"
        Me.k_n_nom_ent.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.k_n_nom_ent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.k_n_nom_ent.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.k_n_nom_ent.Properties.Appearance.Options.UseBackColor = True
        Me.k_n_nom_ent.Properties.Appearance.Options.UseFont = True
        Me.k_n_nom_ent.Properties.Appearance.Options.UseForeColor = True
        Me.k_n_nom_ent.Properties.Appearance.Options.UseTextOptions = True
        Me.k_n_nom_ent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.k_n_nom_ent.Properties.AutoHeight = False
        Me.k_n_nom_ent.Size = New System.Drawing.Size(284, 32)
        Me.k_n_nom_ent.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label15.Location = New System.Drawing.Point(715, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 17)
        Me.Label15.TabIndex = 252
        Me.Label15.Text = "بتاريخ"
        '
        'fs_date_sale
        '
        Me.fs_date_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_date_sale.BackColor = System.Drawing.SystemColors.Control
        Me.fs_date_sale.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_date_sale.Location = New System.Drawing.Point(585, 42)
        Me.fs_date_sale.Name = "fs_date_sale"
        Me.fs_date_sale.Size = New System.Drawing.Size(128, 24)
        Me.fs_date_sale.TabIndex = 251
        Me.fs_date_sale.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(831, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 17)
        Me.Label5.TabIndex = 250
        Me.Label5.Text = "رقم سند صرف"
        '
        'fs_code_sale
        '
        Me.fs_code_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code_sale.BackColor = System.Drawing.SystemColors.Control
        Me.fs_code_sale.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.fs_code_sale.Location = New System.Drawing.Point(769, 42)
        Me.fs_code_sale.Name = "fs_code_sale"
        Me.fs_code_sale.Size = New System.Drawing.Size(60, 24)
        Me.fs_code_sale.TabIndex = 249
        Me.fs_code_sale.TabStop = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ImageKey = "bullet_arrow_right.png"
        Me.Button11.ImageList = Me.ImageList1
        Me.Button11.Location = New System.Drawing.Point(933, 42)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 24)
        Me.Button11.TabIndex = 248
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(1223, 19)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 17)
        Me.Label13.TabIndex = 247
        Me.Label13.Text = "العميل"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageKey = "bullet_arrow_right.png"
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(933, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 24)
        Me.Button2.TabIndex = 246
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ac_code0
        '
        Me.ac_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code0.BackColor = System.Drawing.SystemColors.Control
        Me.ac_code0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ac_code0.Enabled = False
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ac_code0.Location = New System.Drawing.Point(769, 13)
        Me.ac_code0.Multiline = True
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.Size = New System.Drawing.Size(158, 24)
        Me.ac_code0.TabIndex = 245
        Me.ac_code0.TabStop = False
        '
        'ac_name0
        '
        Me.ac_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name0.BackColor = System.Drawing.SystemColors.Control
        Me.ac_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_name0.Location = New System.Drawing.Point(971, 13)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.Size = New System.Drawing.Size(248, 24)
        Me.ac_name0.TabIndex = 243
        Me.ac_name0.TabStop = False
        '
        'ssm
        '
        Me.ssm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ssm.Location = New System.Drawing.Point(84, 173)
        Me.ssm.Name = "ssm"
        Me.ssm.Size = New System.Drawing.Size(43, 20)
        Me.ssm.TabIndex = 242
        Me.ssm.Visible = False
        '
        'chk_raseed
        '
        Me.chk_raseed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_raseed.Location = New System.Drawing.Point(88, 152)
        Me.chk_raseed.Name = "chk_raseed"
        Me.chk_raseed.Size = New System.Drawing.Size(43, 20)
        Me.chk_raseed.TabIndex = 241
        Me.chk_raseed.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1284, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'But7
        '
        Me.But7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But7.ImageIndex = 17
        Me.But7.ImageList = Me.ImageList1
        Me.But7.Location = New System.Drawing.Point(946, 110)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(42, 32)
        Me.But7.TabIndex = 229
        Me.But7.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(954, 96)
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
        Me.k_n_nom0.Location = New System.Drawing.Point(1078, 88)
        Me.k_n_nom0.Multiline = True
        Me.k_n_nom0.Name = "k_n_nom0"
        Me.k_n_nom0.Size = New System.Drawing.Size(86, 20)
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
        Me.k_unit_name0.Location = New System.Drawing.Point(988, 88)
        Me.k_unit_name0.Multiline = True
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.Size = New System.Drawing.Size(85, 20)
        Me.k_unit_name0.TabIndex = 225
        Me.k_unit_name0.TabStop = False
        Me.k_unit_name0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'date_mod
        '
        Me.date_mod.Location = New System.Drawing.Point(77, 114)
        Me.date_mod.Name = "date_mod"
        Me.date_mod.Size = New System.Drawing.Size(84, 20)
        Me.date_mod.TabIndex = 143
        Me.date_mod.Visible = False
        '
        'user_mod
        '
        Me.user_mod.Location = New System.Drawing.Point(77, 92)
        Me.user_mod.Name = "user_mod"
        Me.user_mod.Size = New System.Drawing.Size(84, 20)
        Me.user_mod.TabIndex = 142
        Me.user_mod.Visible = False
        '
        'date_add
        '
        Me.date_add.Location = New System.Drawing.Point(77, 64)
        Me.date_add.Name = "date_add"
        Me.date_add.Size = New System.Drawing.Size(84, 20)
        Me.date_add.TabIndex = 140
        Me.date_add.Visible = False
        '
        'user_add
        '
        Me.user_add.Location = New System.Drawing.Point(77, 37)
        Me.user_add.Name = "user_add"
        Me.user_add.Size = New System.Drawing.Size(84, 20)
        Me.user_add.TabIndex = 141
        Me.user_add.Visible = False
        '
        'tot0
        '
        Me.tot0.Location = New System.Drawing.Point(28, 112)
        Me.tot0.Name = "tot0"
        Me.tot0.Size = New System.Drawing.Size(43, 20)
        Me.tot0.TabIndex = 132
        Me.tot0.Visible = False
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(77, 7)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'hala2
        '
        Me.hala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala2.BackColor = System.Drawing.Color.Transparent
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.Black
        Me.hala2.Location = New System.Drawing.Point(1287, 189)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(119, 32)
        Me.hala2.TabIndex = 126
        Me.hala2.Text = " "
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'k_khasm0_c
        '
        Me.k_khasm0_c.Location = New System.Drawing.Point(28, 92)
        Me.k_khasm0_c.Name = "k_khasm0_c"
        Me.k_khasm0_c.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0_c.TabIndex = 119
        Me.k_khasm0_c.Visible = False
        '
        'k_khasm0
        '
        Me.k_khasm0.Location = New System.Drawing.Point(28, 72)
        Me.k_khasm0.Name = "k_khasm0"
        Me.k_khasm0.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0.TabIndex = 118
        Me.k_khasm0.Visible = False
        '
        'k_name0
        '
        Me.k_name0.Location = New System.Drawing.Point(28, 32)
        Me.k_name0.Name = "k_name0"
        Me.k_name0.Size = New System.Drawing.Size(43, 20)
        Me.k_name0.TabIndex = 115
        Me.k_name0.Visible = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(384, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 14)
        Me.Label12.TabIndex = 113
        Me.Label12.Text = "الوحدات"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(715, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "المرجع"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(1220, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 17)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "ملاحظات"
        '
        'TextEdit9
        '
        Me.TextEdit9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit9.EditValue = "أمر إنتاج"
        Me.TextEdit9.Location = New System.Drawing.Point(1287, 144)
        Me.TextEdit9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(89, Byte), Integer))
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
        Me.Button3.Location = New System.Drawing.Point(1287, 219)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 113)
        Me.Button3.TabIndex = 24
        Me.Button3.TabStop = False
        Me.Button3.Text = "حفظ|طباعة|جديد" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F12"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(391, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 17)
        Me.Label11.TabIndex = 111
        Me.Label11.Text = "متاح بالمخزن"
        Me.Label11.Visible = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(583, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 17)
        Me.Label10.TabIndex = 110
        Me.Label10.Text = "4- اضف"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(649, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 17)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "3- سعر التكلفة"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(729, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "2- كمية /عدد"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1179, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 14)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "1- ابحث عن صنف"
        '
        's_raseed
        '
        Me.s_raseed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_raseed.EditValue = "0"
        Me.s_raseed.Enabled = False
        Me.s_raseed.EnterMoveNextControl = True
        Me.s_raseed.Location = New System.Drawing.Point(382, 107)
        Me.s_raseed.Name = "s_raseed"
        Me.s_raseed.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlDark
        Me.s_raseed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_raseed.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.s_raseed.Properties.Appearance.Options.UseBackColor = True
        Me.s_raseed.Properties.Appearance.Options.UseFont = True
        Me.s_raseed.Properties.Appearance.Options.UseForeColor = True
        Me.s_raseed.Properties.Appearance.Options.UseTextOptions = True
        Me.s_raseed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.s_raseed.Properties.AutoHeight = False
        Me.s_raseed.Properties.ReadOnly = True
        Me.s_raseed.Size = New System.Drawing.Size(70, 32)
        Me.s_raseed.TabIndex = 106
        Me.s_raseed.Visible = False
        '
        'Split1
        '
        Me.Split1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Split1.Location = New System.Drawing.Point(459, 147)
        Me.Split1.Name = "Split1"
        Me.Split1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Split1.Panel1
        '
        Me.Split1.Panel1.Controls.Add(Me.dg)
        Me.Split1.Panel1.Controls.Add(Me.fs_tak)
        Me.Split1.Panel1.Controls.Add(Me.fs_khasm_p)
        Me.Split1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'Split1.Panel2
        '
        Me.Split1.Panel2.Controls.Add(Me.fs_reph)
        Me.Split1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Split1.Panel2Collapsed = True
        Me.Split1.Panel2MinSize = 0
        Me.Split1.Size = New System.Drawing.Size(814, 128)
        Me.Split1.SplitterDistance = 103
        Me.Split1.TabIndex = 128
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.sf_k_code, Me.sf_k_name, Me.sf_k_unit_name, Me.sf_raseed, Me.sf_count, Me.added, Me.sf_cost, Me.sf_total, Me.serials, Me.shohna, Me.tot, Me.fs_code1, Me.oto_sf, Me.setu, Me.model, Me.edit, Me.wasf, Me.id_ky1, Me.sf_total_rel, Me.delll})
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(0, 0)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = True
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(814, 128)
        Me.dg.TabIndex = 1
        Me.dg.TabStop = False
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
        Me.sf_raseed.Visible = False
        Me.sf_raseed.Width = 80
        '
        'sf_count
        '
        Me.sf_count.HeaderText = "كمية الجرد"
        Me.sf_count.Name = "sf_count"
        Me.sf_count.ReadOnly = True
        Me.sf_count.Visible = False
        Me.sf_count.Width = 80
        '
        'added
        '
        Me.added.HeaderText = "كمية مضافة"
        Me.added.Name = "added"
        Me.added.ReadOnly = True
        Me.added.Width = 80
        '
        'sf_cost
        '
        Me.sf_cost.HeaderText = "سعر التكلفة"
        Me.sf_cost.Name = "sf_cost"
        Me.sf_cost.ReadOnly = True
        Me.sf_cost.Width = 80
        '
        'sf_total
        '
        Me.sf_total.HeaderText = "إجمالي التكلفة"
        Me.sf_total.Name = "sf_total"
        Me.sf_total.ReadOnly = True
        Me.sf_total.Width = 80
        '
        'serials
        '
        Me.serials.HeaderText = "كود سيريال"
        Me.serials.Name = "serials"
        Me.serials.ReadOnly = True
        Me.serials.Visible = False
        Me.serials.Width = 130
        '
        'shohna
        '
        Me.shohna.HeaderText = "كود الشحنة"
        Me.shohna.Name = "shohna"
        Me.shohna.ReadOnly = True
        Me.shohna.Visible = False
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
        Me.model.Visible = False
        '
        'edit
        '
        Me.edit.HeaderText = ""
        Me.edit.Name = "edit"
        Me.edit.ReadOnly = True
        Me.edit.Text = "خيارات"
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
        'sf_total_rel
        '
        Me.sf_total_rel.HeaderText = "sf_total_rel"
        Me.sf_total_rel.Name = "sf_total_rel"
        Me.sf_total_rel.ReadOnly = True
        Me.sf_total_rel.Visible = False
        '
        'delll
        '
        Me.delll.HeaderText = "حذف"
        Me.delll.Name = "delll"
        Me.delll.ReadOnly = True
        Me.delll.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.delll.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.delll.Text = "حذف"
        Me.delll.UseColumnTextForButtonValue = True
        Me.delll.Width = 42
        '
        'fs_tak
        '
        Me.fs_tak.Location = New System.Drawing.Point(16, 303)
        Me.fs_tak.Name = "fs_tak"
        Me.fs_tak.Size = New System.Drawing.Size(27, 20)
        Me.fs_tak.TabIndex = 155
        Me.fs_tak.Text = "0"
        '
        'fs_reph
        '
        Me.fs_reph.Location = New System.Drawing.Point(83, 54)
        Me.fs_reph.Name = "fs_reph"
        Me.fs_reph.Size = New System.Drawing.Size(47, 20)
        Me.fs_reph.TabIndex = 156
        Me.fs_reph.Text = "0"
        '
        'Pic1
        '
        Me.Pic1.Location = New System.Drawing.Point(12, 16)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(172, 118)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 105
        Me.Pic1.TabStop = False
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Location = New System.Drawing.Point(322, 34)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 20)
        Me.oto.TabIndex = 134
        '
        'id_ky
        '
        Me.id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky.Location = New System.Drawing.Point(280, 18)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Size = New System.Drawing.Size(84, 20)
        Me.id_ky.TabIndex = 240
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(1221, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 29)
        Me.Label24.TabIndex = 291
        Me.Label24.Text = "المنتج"
        '
        's_date_h
        '
        Me.s_date_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_date_h.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_date_h.Location = New System.Drawing.Point(259, 47)
        Me.s_date_h.Mask = "00/00/0000"
        Me.s_date_h.Name = "s_date_h"
        Me.s_date_h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_date_h.Size = New System.Drawing.Size(93, 24)
        Me.s_date_h.TabIndex = 295
        Me.s_date_h.TabStop = False
        Me.s_date_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's_date
        '
        Me.s_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_date.Location = New System.Drawing.Point(354, 47)
        Me.s_date.Mask = "00/00/0000"
        Me.s_date.Name = "s_date"
        Me.s_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_date.Size = New System.Drawing.Size(93, 24)
        Me.s_date.TabIndex = 294
        Me.s_date.TabStop = False
        Me.s_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'entag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1416, 635)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "entag"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "أمر إنتاج"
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
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.unit_count.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dg_ent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.unit_count_ent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalAmount_ent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_raseed_ent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sale_p_ent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.countt_ent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k_n_nom_ent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.s_raseed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split1.Panel1.ResumeLayout(False)
        Me.Split1.Panel1.PerformLayout()
        Me.Split1.Panel2.ResumeLayout(False)
        Me.Split1.Panel2.PerformLayout()
        CType(Me.Split1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Split1.ResumeLayout(False)
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents countt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fs_ref As System.Windows.Forms.TextBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents entag_kind As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fs_khasm_p As System.Windows.Forms.TextBox
    Friend WithEvents oto_sf_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky1_ent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents fs_date_sale As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents fs_code_sale As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ac_code0 As System.Windows.Forms.TextBox
    Friend WithEvents ac_name0 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents date_mod As System.Windows.Forms.TextBox
    Friend WithEvents user_mod As System.Windows.Forms.TextBox
    Friend WithEvents date_add As System.Windows.Forms.TextBox
    Friend WithEvents user_add As System.Windows.Forms.TextBox
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents k_khasm0_c As System.Windows.Forms.TextBox
    Friend WithEvents k_khasm0 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Split1 As System.Windows.Forms.SplitContainer
    Friend WithEvents fs_tak As System.Windows.Forms.TextBox
    Friend WithEvents fs_reph As System.Windows.Forms.TextBox
End Class
