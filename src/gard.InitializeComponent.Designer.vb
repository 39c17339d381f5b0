Partial Class gard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gard))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.k_n_nom = New DevExpress.XtraEditors.TextEdit()
        Me.ChkB1 = New DevExpress.XtraEditors.CheckButton()
        Me.countt = New DevExpress.XtraEditors.TextEdit()
        Me.sale_p = New DevExpress.XtraEditors.TextEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.fs_memo = New System.Windows.Forms.TextBox()
        Me.fs_ref = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.stor_id = New System.Windows.Forms.TextBox()
        Me.gard_kind = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.stor_name = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.fs_khasm_p = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.s_date_h = New System.Windows.Forms.MaskedTextBox()
        Me.s_date = New System.Windows.Forms.MaskedTextBox()
        Me.unit_count = New DevExpress.XtraEditors.TextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.s_time = New DevExpress.XtraEditors.TimeEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.TotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
        Me.fs_code = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.id_ky = New System.Windows.Forms.TextBox()
        Me.ssm = New System.Windows.Forms.TextBox()
        Me.chk_raseed = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.But7 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.k_n_nom0 = New System.Windows.Forms.TextBox()
        Me.k_unit_name0 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.fs_safi = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.fs_total = New System.Windows.Forms.TextBox()
        Me.back = New System.Windows.Forms.TextBox()
        Me.pcash = New System.Windows.Forms.TextBox()
        Me.resale = New System.Windows.Forms.TextBox()
        Me.net = New System.Windows.Forms.TextBox()
        Me.cash = New System.Windows.Forms.TextBox()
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
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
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
        Me.fs_tak = New System.Windows.Forms.TextBox()
        Me.fs_reph = New System.Windows.Forms.TextBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        CType(Me.k_n_nom.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.countt.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.sale_p.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel2.SuspendLayout
        Me.Panel3.SuspendLayout
        Me.Panel1.SuspendLayout
        CType(Me.unit_count.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.s_time.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DateEdit2.Properties.CalendarTimeProperties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.DateEdit2.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TotalAmount.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextEdit8.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.fs_code.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextEdit7.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel5.SuspendLayout
        CType(Me.TextEdit1.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextEdit9.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.s_raseed.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Split1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Split1.Panel1.SuspendLayout
        Me.Split1.Panel2.SuspendLayout
        Me.Split1.SuspendLayout
        CType(Me.dg,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Pic1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0,"arrow_turn_right.png")
        Me.ImageList1.Images.SetKeyName(1,"arrow_left.png")
        Me.ImageList1.Images.SetKeyName(2,"bullet_arrow_right.png")
        Me.ImageList1.Images.SetKeyName(3,"add2.png")
        Me.ImageList1.Images.SetKeyName(4,"tick.png")
        Me.ImageList1.Images.SetKeyName(5,"printer.png")
        Me.ImageList1.Images.SetKeyName(6,"delete2.png")
        Me.ImageList1.Images.SetKeyName(7,"barcode.png")
        Me.ImageList1.Images.SetKeyName(8,"tag_blue_edit.png")
        Me.ImageList1.Images.SetKeyName(9,"hand_property.png")
        Me.ImageList1.Images.SetKeyName(10,"Shutdown-48.png")
        Me.ImageList1.Images.SetKeyName(11,"Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(12,"row_add_before.png")
        Me.ImageList1.Images.SetKeyName(13,"Save as-100.png")
        Me.ImageList1.Images.SetKeyName(14,"skins.png")
        Me.ImageList1.Images.SetKeyName(15,"Refund-48.png")
        Me.ImageList1.Images.SetKeyName(16,"Banknotes-48.png")
        Me.ImageList1.Images.SetKeyName(17,"Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(18,"gear.png")
        Me.ImageList1.Images.SetKeyName(19,"icons8-Cash in Hand-50.png")
        Me.ImageList1.Images.SetKeyName(20,"emotion_grin.png")
        Me.ImageList1.Images.SetKeyName(21,"icons8-Receive Cash-64.png")
        '
        'k_n_nom
        '
        Me.k_n_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.k_n_nom.EditValue = ""
        Me.k_n_nom.EnterMoveNextControl = true
        Me.k_n_nom.Location = New System.Drawing.Point(839, 105)
        Me.k_n_nom.Name = "k_n_nom"
        Me.k_n_nom.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.k_n_nom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15!)
        Me.k_n_nom.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.k_n_nom.Properties.Appearance.Options.UseBackColor = true
        Me.k_n_nom.Properties.Appearance.Options.UseFont = true
        Me.k_n_nom.Properties.Appearance.Options.UseForeColor = true
        Me.k_n_nom.Properties.Appearance.Options.UseTextOptions = true
        Me.k_n_nom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.k_n_nom.Properties.AutoHeight = false
        Me.k_n_nom.Size = New System.Drawing.Size(284, 35)
        Me.k_n_nom.TabIndex = 0
        '
        'ChkB1
        '
        Me.ChkB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.ChkB1.ImageIndex = 1
        Me.ChkB1.ImageList = Me.ImageList1
        Me.ChkB1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.ChkB1.Location = New System.Drawing.Point(737, 105)
        Me.ChkB1.Name = "ChkB1"
        Me.ChkB1.Size = New System.Drawing.Size(48, 35)
        Me.ChkB1.TabIndex = 3
        Me.ChkB1.TabStop = false
        '
        'countt
        '
        Me.countt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.countt.EditValue = "1"
        Me.countt.EnterMoveNextControl = true
        Me.countt.Location = New System.Drawing.Point(585, 105)
        Me.countt.Name = "countt"
        Me.countt.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.countt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15!)
        Me.countt.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.countt.Properties.Appearance.Options.UseBackColor = true
        Me.countt.Properties.Appearance.Options.UseFont = true
        Me.countt.Properties.Appearance.Options.UseForeColor = true
        Me.countt.Properties.Appearance.Options.UseTextOptions = true
        Me.countt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.countt.Properties.AutoHeight = false
        Me.countt.Size = New System.Drawing.Size(72, 35)
        Me.countt.TabIndex = 1
        '
        'sale_p
        '
        Me.sale_p.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.sale_p.EditValue = "0"
        Me.sale_p.EnterMoveNextControl = true
        Me.sale_p.Location = New System.Drawing.Point(485, 105)
        Me.sale_p.Name = "sale_p"
        Me.sale_p.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.sale_p.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15!)
        Me.sale_p.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.sale_p.Properties.Appearance.Options.UseBackColor = true
        Me.sale_p.Properties.Appearance.Options.UseFont = true
        Me.sale_p.Properties.Appearance.Options.UseForeColor = true
        Me.sale_p.Properties.Appearance.Options.UseTextOptions = true
        Me.sale_p.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.sale_p.Properties.AutoHeight = false
        Me.sale_p.Size = New System.Drawing.Size(95, 35)
        Me.sale_p.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ImageKey = "arrow_turn_right.png"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(415, 105)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 35)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = false
        '
        'fs_memo
        '
        Me.fs_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.fs_memo.BackColor = System.Drawing.SystemColors.Control
        Me.fs_memo.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.fs_memo.Location = New System.Drawing.Point(747, 40)
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.Size = New System.Drawing.Size(323, 24)
        Me.fs_memo.TabIndex = 8
        Me.fs_memo.TabStop = false
        '
        'fs_ref
        '
        Me.fs_ref.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.fs_ref.BackColor = System.Drawing.SystemColors.Control
        Me.fs_ref.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.fs_ref.Location = New System.Drawing.Point(942, 14)
        Me.fs_ref.Name = "fs_ref"
        Me.fs_ref.Size = New System.Drawing.Size(128, 24)
        Me.fs_ref.TabIndex = 9
        Me.fs_ref.TabStop = false
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0,"Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1,"Pin Filled-50.png")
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
        Me.Panel3.Controls.Add(Me.gard_kind)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.stor_name)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1267, 38)
        Me.Panel3.TabIndex = 34
        '
        'stor_id
        '
        Me.stor_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.stor_id.BackColor = System.Drawing.SystemColors.Control
        Me.stor_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.stor_id.Enabled = false
        Me.stor_id.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.stor_id.Location = New System.Drawing.Point(541, 8)
        Me.stor_id.Name = "stor_id"
        Me.stor_id.ReadOnly = true
        Me.stor_id.Size = New System.Drawing.Size(46, 24)
        Me.stor_id.TabIndex = 231
        Me.stor_id.Text = "0"
        Me.stor_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gard_kind
        '
        Me.gard_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gard_kind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.gard_kind.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.gard_kind.FormattingEnabled = true
        Me.gard_kind.Items.AddRange(New Object() {"جرد افتتاحي بضاعة", "جرد افتتاحي السنة المالية", "جرد إغلاق السنة المالية", "تسوية بضاعة"})
        Me.gard_kind.Location = New System.Drawing.Point(675, 7)
        Me.gard_kind.Name = "gard_kind"
        Me.gard_kind.Size = New System.Drawing.Size(190, 24)
        Me.gard_kind.TabIndex = 147
        Me.gard_kind.TabStop = false
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Label4.Location = New System.Drawing.Point(867, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 146
        Me.Label4.Text = "نوع الجرد"
        '
        'stor_name
        '
        Me.stor_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.stor_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stor_name.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.stor_name.FormattingEnabled = true
        Me.stor_name.Location = New System.Drawing.Point(937, 7)
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Size = New System.Drawing.Size(190, 24)
        Me.stor_name.TabIndex = 145
        Me.stor_name.TabStop = false
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Label6.Location = New System.Drawing.Point(1129, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 17)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "المخزن"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 47)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 35)
        Me.Button10.TabIndex = 32
        Me.Button10.TabStop = false
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = false
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Enabled = false
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageKey = "add2.png"
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(901, 47)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(115, 35)
        Me.Button6.TabIndex = 28
        Me.Button6.TabStop = false
        Me.Button6.Text = "جديد F10"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = false
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Enabled = false
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageKey = "printer.png"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(1022, 47)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(115, 35)
        Me.Button5.TabIndex = 27
        Me.Button5.TabStop = false
        Me.Button5.Text = "طباعة F11"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = false
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageKey = "tick.png"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(1143, 47)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 35)
        Me.Button4.TabIndex = 26
        Me.Button4.TabStop = false
        Me.Button4.Text = "حفظ F9"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = false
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
        Me.Panel1.Controls.Add(Me.Pic1)
        Me.Panel1.Controls.Add(Me.DTP1)
        Me.Panel1.Controls.Add(Me.s_date_h)
        Me.Panel1.Controls.Add(Me.s_date)
        Me.Panel1.Controls.Add(Me.unit_count)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.s_time)
        Me.Panel1.Controls.Add(Me.DateEdit2)
        Me.Panel1.Controls.Add(Me.TotalAmount)
        Me.Panel1.Controls.Add(Me.TextEdit8)
        Me.Panel1.Controls.Add(Me.fs_code)
        Me.Panel1.Controls.Add(Me.TextEdit7)
        Me.Panel1.Controls.Add(Me.oto)
        Me.Panel1.Controls.Add(Me.id_ky)
        Me.Panel1.Controls.Add(Me.ssm)
        Me.Panel1.Controls.Add(Me.chk_raseed)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.But7)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.k_n_nom0)
        Me.Panel1.Controls.Add(Me.k_unit_name0)
        Me.Panel1.Controls.Add(Me.Panel5)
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
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextEdit9)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel2)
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
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1267, 635)
        Me.Panel1.TabIndex = 0
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(297, 47)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = true
        Me.DTP1.Size = New System.Drawing.Size(20, 24)
        Me.DTP1.TabIndex = 291
        Me.DTP1.TabStop = false
        '
        's_date_h
        '
        Me.s_date_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.s_date_h.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.s_date_h.Location = New System.Drawing.Point(316, 73)
        Me.s_date_h.Mask = "00/00/0000"
        Me.s_date_h.Name = "s_date_h"
        Me.s_date_h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_date_h.Size = New System.Drawing.Size(93, 24)
        Me.s_date_h.TabIndex = 293
        Me.s_date_h.TabStop = false
        Me.s_date_h.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        's_date
        '
        Me.s_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.s_date.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.s_date.Location = New System.Drawing.Point(316, 47)
        Me.s_date.Mask = "00/00/0000"
        Me.s_date.Name = "s_date"
        Me.s_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.s_date.Size = New System.Drawing.Size(93, 24)
        Me.s_date.TabIndex = 292
        Me.s_date.TabStop = false
        Me.s_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'unit_count
        '
        Me.unit_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.unit_count.EditValue = "0"
        Me.unit_count.Enabled = false
        Me.unit_count.EnterMoveNextControl = true
        Me.unit_count.Location = New System.Drawing.Point(316, 110)
        Me.unit_count.Name = "unit_count"
        Me.unit_count.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.unit_count.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.unit_count.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.unit_count.Properties.Appearance.Options.UseBackColor = true
        Me.unit_count.Properties.Appearance.Options.UseFont = true
        Me.unit_count.Properties.Appearance.Options.UseForeColor = true
        Me.unit_count.Properties.Appearance.Options.UseTextOptions = true
        Me.unit_count.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.unit_count.Properties.AutoHeight = false
        Me.unit_count.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.unit_count.Properties.ReadOnly = true
        Me.unit_count.Size = New System.Drawing.Size(42, 24)
        Me.unit_count.TabIndex = 288
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.Color.SteelBlue
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9!)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(364, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 14)
        Me.Label12.TabIndex = 287
        Me.Label12.Text = "الوحدات"
        '
        's_time
        '
        Me.s_time.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.s_time.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.s_time.EditValue = New Date(2016, 5, 9, 0, 0, 0, 0)
        Me.s_time.Location = New System.Drawing.Point(217, 47)
        Me.s_time.Name = "s_time"
        Me.s_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.s_time.Properties.Appearance.Options.UseFont = true
        Me.s_time.Properties.AutoHeight = false
        Me.s_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.s_time.Properties.Mask.EditMask = "t"
        Me.s_time.Properties.Mask.UseMaskAsDisplayFormat = true
        Me.s_time.Size = New System.Drawing.Size(80, 24)
        Me.s_time.TabIndex = 286
        Me.s_time.TabStop = false
        '
        'DateEdit2
        '
        Me.DateEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.DateEdit2.EditValue = Nothing
        Me.DateEdit2.Location = New System.Drawing.Point(217, 47)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.AutoHeight = false
        Me.DateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.Mask.EditMask = "t"
        Me.DateEdit2.Size = New System.Drawing.Size(79, 24)
        Me.DateEdit2.TabIndex = 285
        Me.DateEdit2.TabStop = false
        '
        'TotalAmount
        '
        Me.TotalAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TotalAmount.EditValue = "0"
        Me.TotalAmount.Enabled = false
        Me.TotalAmount.Location = New System.Drawing.Point(217, 75)
        Me.TotalAmount.Name = "TotalAmount"
        Me.TotalAmount.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.TotalAmount.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15!)
        Me.TotalAmount.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TotalAmount.Properties.Appearance.Options.UseBackColor = true
        Me.TotalAmount.Properties.Appearance.Options.UseFont = true
        Me.TotalAmount.Properties.Appearance.Options.UseForeColor = true
        Me.TotalAmount.Properties.Appearance.Options.UseTextOptions = true
        Me.TotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TotalAmount.Properties.AutoHeight = false
        Me.TotalAmount.Size = New System.Drawing.Size(96, 59)
        Me.TotalAmount.TabIndex = 282
        Me.TotalAmount.TabStop = false
        '
        'TextEdit8
        '
        Me.TextEdit8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TextEdit8.EditValue = "س رقم"
        Me.TextEdit8.Location = New System.Drawing.Point(349, 17)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = true
        Me.TextEdit8.Properties.Appearance.Options.UseFont = true
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = true
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = true
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AutoHeight = false
        Me.TextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.TextEdit8.Size = New System.Drawing.Size(60, 27)
        Me.TextEdit8.TabIndex = 284
        Me.TextEdit8.TabStop = false
        '
        'fs_code
        '
        Me.fs_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.fs_code.EditValue = " "
        Me.fs_code.Enabled = false
        Me.fs_code.Location = New System.Drawing.Point(217, 17)
        Me.fs_code.Name = "fs_code"
        Me.fs_code.Properties.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.fs_code.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.fs_code.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.fs_code.Properties.Appearance.Options.UseBackColor = true
        Me.fs_code.Properties.Appearance.Options.UseFont = true
        Me.fs_code.Properties.Appearance.Options.UseForeColor = true
        Me.fs_code.Properties.Appearance.Options.UseTextOptions = true
        Me.fs_code.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fs_code.Properties.AutoHeight = false
        Me.fs_code.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.fs_code.Size = New System.Drawing.Size(128, 27)
        Me.fs_code.TabIndex = 281
        Me.fs_code.TabStop = false
        '
        'TextEdit7
        '
        Me.TextEdit7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TextEdit7.EditValue = ""
        Me.TextEdit7.Location = New System.Drawing.Point(211, 11)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = true
        Me.TextEdit7.Properties.Appearance.Options.UseFont = true
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = true
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = true
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AutoHeight = false
        Me.TextEdit7.Size = New System.Drawing.Size(203, 129)
        Me.TextEdit7.TabIndex = 283
        Me.TextEdit7.TabStop = false
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.oto.Location = New System.Drawing.Point(284, 35)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 20)
        Me.oto.TabIndex = 289
        '
        'id_ky
        '
        Me.id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.id_ky.Location = New System.Drawing.Point(251, 23)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Size = New System.Drawing.Size(75, 20)
        Me.id_ky.TabIndex = 290
        '
        'ssm
        '
        Me.ssm.Location = New System.Drawing.Point(98, 75)
        Me.ssm.Name = "ssm"
        Me.ssm.Size = New System.Drawing.Size(43, 20)
        Me.ssm.TabIndex = 242
        '
        'chk_raseed
        '
        Me.chk_raseed.Location = New System.Drawing.Point(98, 49)
        Me.chk_raseed.Name = "chk_raseed"
        Me.chk_raseed.Size = New System.Drawing.Size(43, 20)
        Me.chk_raseed.TabIndex = 241
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.LorbeVik.My.Resources.Resources.LorbeVikLogo21
        Me.PictureBox1.Location = New System.Drawing.Point(1135, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = false
        '
        'But7
        '
        Me.But7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.But7.ImageIndex = 17
        Me.But7.ImageList = Me.ImageList1
        Me.But7.Location = New System.Drawing.Point(797, 105)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(42, 35)
        Me.But7.TabIndex = 229
        Me.But7.UseVisualStyleBackColor = true
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(168,Byte),Integer), CType(CType(231,Byte),Integer))
        Me.Label14.Location = New System.Drawing.Point(805, 91)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 14)
        Me.Label14.TabIndex = 228
        Me.Label14.Text = "F2"
        '
        'k_n_nom0
        '
        Me.k_n_nom0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.k_n_nom0.BackColor = System.Drawing.SystemColors.Control
        Me.k_n_nom0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_n_nom0.Font = New System.Drawing.Font("Tahoma", 12!)
        Me.k_n_nom0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_n_nom0.Location = New System.Drawing.Point(910, 83)
        Me.k_n_nom0.Multiline = true
        Me.k_n_nom0.Name = "k_n_nom0"
        Me.k_n_nom0.Size = New System.Drawing.Size(65, 20)
        Me.k_n_nom0.TabIndex = 226
        Me.k_n_nom0.TabStop = false
        Me.k_n_nom0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k_unit_name0
        '
        Me.k_unit_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.k_unit_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_unit_name0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_unit_name0.Font = New System.Drawing.Font("Tahoma", 12!)
        Me.k_unit_name0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_unit_name0.Location = New System.Drawing.Point(839, 83)
        Me.k_unit_name0.Multiline = true
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.Size = New System.Drawing.Size(65, 20)
        Me.k_unit_name0.TabIndex = 225
        Me.k_unit_name0.TabStop = false
        Me.k_unit_name0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.fs_safi)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.TextEdit1)
        Me.Panel5.Controls.Add(Me.Label41)
        Me.Panel5.Controls.Add(Me.fs_total)
        Me.Panel5.Controls.Add(Me.stor_id)
        Me.Panel5.Controls.Add(Me.back)
        Me.Panel5.Controls.Add(Me.pcash)
        Me.Panel5.Controls.Add(Me.resale)
        Me.Panel5.Controls.Add(Me.net)
        Me.Panel5.Controls.Add(Me.cash)
        Me.Panel5.Location = New System.Drawing.Point(0, 507)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1267, 38)
        Me.Panel5.TabIndex = 224
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9!)
        Me.Label2.Location = New System.Drawing.Point(1127, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 14)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "إجمالي قيمة الجرد"
        '
        'fs_safi
        '
        Me.fs_safi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.fs_safi.BackColor = System.Drawing.SystemColors.Control
        Me.fs_safi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fs_safi.Enabled = false
        Me.fs_safi.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.fs_safi.Location = New System.Drawing.Point(1001, 8)
        Me.fs_safi.Name = "fs_safi"
        Me.fs_safi.Size = New System.Drawing.Size(122, 24)
        Me.fs_safi.TabIndex = 227
        Me.fs_safi.Text = "0"
        Me.fs_safi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Panel6.Location = New System.Drawing.Point(485, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(196, 30)
        Me.Panel6.TabIndex = 226
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextEdit1.EditValue = "0"
        Me.TextEdit1.Location = New System.Drawing.Point(557, 548)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13!)
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = true
        Me.TextEdit1.Properties.Appearance.Options.UseFont = true
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = true
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = true
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AutoHeight = false
        Me.TextEdit1.Properties.ReadOnly = true
        Me.TextEdit1.Size = New System.Drawing.Size(77, 30)
        Me.TextEdit1.TabIndex = 151
        Me.TextEdit1.TabStop = false
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = true
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9!)
        Me.Label41.Location = New System.Drawing.Point(886, 13)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(113, 14)
        Me.Label41.TabIndex = 215
        Me.Label41.Text = "إجمالي قيمة التسوية"
        '
        'fs_total
        '
        Me.fs_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.fs_total.BackColor = System.Drawing.SystemColors.Control
        Me.fs_total.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fs_total.Enabled = false
        Me.fs_total.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.fs_total.Location = New System.Drawing.Point(760, 8)
        Me.fs_total.Name = "fs_total"
        Me.fs_total.Size = New System.Drawing.Size(122, 24)
        Me.fs_total.TabIndex = 159
        Me.fs_total.Text = "0"
        Me.fs_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'back
        '
        Me.back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.back.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.back.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.back.Enabled = false
        Me.back.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.back.Location = New System.Drawing.Point(502, 10)
        Me.back.Name = "back"
        Me.back.Size = New System.Drawing.Size(33, 24)
        Me.back.TabIndex = 225
        Me.back.Text = "0"
        Me.back.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pcash
        '
        Me.pcash.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.pcash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pcash.Enabled = false
        Me.pcash.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.pcash.Location = New System.Drawing.Point(541, 10)
        Me.pcash.Name = "pcash"
        Me.pcash.Size = New System.Drawing.Size(33, 24)
        Me.pcash.TabIndex = 224
        Me.pcash.Text = "0"
        Me.pcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'resale
        '
        Me.resale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.resale.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.resale.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.resale.Enabled = false
        Me.resale.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.resale.Location = New System.Drawing.Point(502, 8)
        Me.resale.Name = "resale"
        Me.resale.Size = New System.Drawing.Size(33, 24)
        Me.resale.TabIndex = 223
        Me.resale.Text = "0"
        Me.resale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'net
        '
        Me.net.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.net.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.net.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.net.Enabled = false
        Me.net.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.net.Location = New System.Drawing.Point(541, 8)
        Me.net.Name = "net"
        Me.net.Size = New System.Drawing.Size(33, 24)
        Me.net.TabIndex = 222
        Me.net.Text = "0"
        Me.net.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cash
        '
        Me.cash.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.cash.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.cash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cash.Enabled = false
        Me.cash.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.cash.Location = New System.Drawing.Point(580, 8)
        Me.cash.Name = "cash"
        Me.cash.Size = New System.Drawing.Size(33, 24)
        Me.cash.TabIndex = 221
        Me.cash.Text = "0"
        Me.cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'date_mod
        '
        Me.date_mod.Location = New System.Drawing.Point(77, 114)
        Me.date_mod.Name = "date_mod"
        Me.date_mod.Size = New System.Drawing.Size(84, 20)
        Me.date_mod.TabIndex = 143
        '
        'user_mod
        '
        Me.user_mod.Location = New System.Drawing.Point(77, 92)
        Me.user_mod.Name = "user_mod"
        Me.user_mod.Size = New System.Drawing.Size(84, 20)
        Me.user_mod.TabIndex = 142
        '
        'date_add
        '
        Me.date_add.Location = New System.Drawing.Point(77, 64)
        Me.date_add.Name = "date_add"
        Me.date_add.Size = New System.Drawing.Size(84, 20)
        Me.date_add.TabIndex = 140
        '
        'user_add
        '
        Me.user_add.Location = New System.Drawing.Point(77, 37)
        Me.user_add.Name = "user_add"
        Me.user_add.Size = New System.Drawing.Size(84, 20)
        Me.user_add.TabIndex = 141
        '
        'tot0
        '
        Me.tot0.Location = New System.Drawing.Point(28, 112)
        Me.tot0.Name = "tot0"
        Me.tot0.Size = New System.Drawing.Size(43, 20)
        Me.tot0.TabIndex = 132
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.hala.Location = New System.Drawing.Point(77, 23)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.Text = "new"
        '
        'hala2
        '
        Me.hala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.hala2.BackColor = System.Drawing.Color.Transparent
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.hala2.ForeColor = System.Drawing.Color.Black
        Me.hala2.Location = New System.Drawing.Point(1138, 189)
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
        '
        'k_khasm0
        '
        Me.k_khasm0.Location = New System.Drawing.Point(28, 72)
        Me.k_khasm0.Name = "k_khasm0"
        Me.k_khasm0.Size = New System.Drawing.Size(43, 20)
        Me.k_khasm0.TabIndex = 118
        '
        'k_name0
        '
        Me.k_name0.Location = New System.Drawing.Point(28, 32)
        Me.k_name0.Name = "k_name0"
        Me.k_name0.Size = New System.Drawing.Size(43, 20)
        Me.k_name0.TabIndex = 115
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.ImageKey = "printer.png"
        Me.Button15.Location = New System.Drawing.Point(1138, 456)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(120, 27)
        Me.Button15.TabIndex = 33
        Me.Button15.TabStop = false
        Me.Button15.Text = "خيارات الصنف  F7"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = false
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.ImageKey = "printer.png"
        Me.Button14.Location = New System.Drawing.Point(1138, 426)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(120, 27)
        Me.Button14.TabIndex = 32
        Me.Button14.TabStop = false
        Me.Button14.Text = "حذف الصنف  F8"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = false
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageKey = "printer.png"
        Me.Button12.Location = New System.Drawing.Point(1138, 366)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(120, 57)
        Me.Button12.TabIndex = 30
        Me.Button12.TabStop = false
        Me.Button12.Text = "تعديل الكمية "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"تعديل السعر" & Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &"  F5"
        Me.Button12.UseVisualStyleBackColor = false
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Label3.Location = New System.Drawing.Point(1073, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "المرجع"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Label1.Location = New System.Drawing.Point(1071, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 17)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "ملاحظات"
        '
        'TextEdit9
        '
        Me.TextEdit9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TextEdit9.EditValue = "كشف جرد"
        Me.TextEdit9.Location = New System.Drawing.Point(1138, 144)
        Me.TextEdit9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(52,Byte),Integer), CType(CType(89,Byte),Integer))
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = true
        Me.TextEdit9.Properties.Appearance.Options.UseFont = true
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = true
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = true
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TextEdit9.Properties.AutoHeight = false
        Me.TextEdit9.Size = New System.Drawing.Size(120, 43)
        Me.TextEdit9.TabIndex = 25
        Me.TextEdit9.TabStop = false
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(247,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"),System.Drawing.Image)
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.Button3.ImageKey = "Save as-100.png"
        Me.Button3.Location = New System.Drawing.Point(1138, 219)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 113)
        Me.Button3.TabIndex = 24
        Me.Button3.TabStop = false
        Me.Button3.Text = "حفظ|طباعة|جديد"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) &Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10) _
            &"F12"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("justagain DIN", 9!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(168,Byte),Integer), CType(CType(231,Byte),Integer))
        Me.Label11.Location = New System.Drawing.Point(662, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 17)
        Me.Label11.TabIndex = 111
        Me.Label11.Text = "متاح بالمخزن"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("justagain DIN", 9!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(168,Byte),Integer), CType(CType(231,Byte),Integer))
        Me.Label10.Location = New System.Drawing.Point(434, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 17)
        Me.Label10.TabIndex = 110
        Me.Label10.Text = "4- اضف"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 9!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(168,Byte),Integer), CType(CType(231,Byte),Integer))
        Me.Label9.Location = New System.Drawing.Point(500, 85)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 17)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "3- سعر تكلفة"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 9!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(168,Byte),Integer), CType(CType(231,Byte),Integer))
        Me.Label8.Location = New System.Drawing.Point(580, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 17)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "2- كمية فعلية"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(168,Byte),Integer), CType(CType(231,Byte),Integer))
        Me.Label7.Location = New System.Drawing.Point(1030, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 14)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "1- ابحث عن صنف"
        '
        's_raseed
        '
        Me.s_raseed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.s_raseed.EditValue = "0"
        Me.s_raseed.Enabled = false
        Me.s_raseed.EnterMoveNextControl = true
        Me.s_raseed.Location = New System.Drawing.Point(662, 105)
        Me.s_raseed.Name = "s_raseed"
        Me.s_raseed.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlDark
        Me.s_raseed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10!)
        Me.s_raseed.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.s_raseed.Properties.Appearance.Options.UseBackColor = true
        Me.s_raseed.Properties.Appearance.Options.UseFont = true
        Me.s_raseed.Properties.Appearance.Options.UseForeColor = true
        Me.s_raseed.Properties.Appearance.Options.UseTextOptions = true
        Me.s_raseed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.s_raseed.Properties.AutoHeight = false
        Me.s_raseed.Properties.ReadOnly = true
        Me.s_raseed.Size = New System.Drawing.Size(70, 35)
        Me.s_raseed.TabIndex = 106
        '
        'Split1
        '
        Me.Split1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.Split1.Location = New System.Drawing.Point(12, 147)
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
        Me.Split1.Panel2Collapsed = true
        Me.Split1.Panel2MinSize = 0
        Me.Split1.Size = New System.Drawing.Size(1112, 354)
        Me.Split1.SplitterDistance = 205
        Me.Split1.TabIndex = 128
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = false
        Me.dg.AllowUserToDeleteRows = false
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.sf_k_code, Me.sf_k_name, Me.sf_k_unit_name, Me.sf_raseed, Me.sf_count, Me.added, Me.sf_cost, Me.sf_total, Me.serials, Me.shohna, Me.tot, Me.fs_code1, Me.oto_sf, Me.setu, Me.model, Me.edit, Me.wasf, Me.id_ky1, Me.sf_total_rel})
        Me.dg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(0, 0)
        Me.dg.Name = "dg"
        Me.dg.ReadOnly = true
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(1112, 354)
        Me.dg.TabIndex = 1
        Me.dg.TabStop = false
        '
        's
        '
        Me.s.HeaderText = "م"
        Me.s.Name = "s"
        Me.s.ReadOnly = true
        Me.s.Width = 30
        '
        'sf_k_code
        '
        Me.sf_k_code.HeaderText = "رقم الصنف"
        Me.sf_k_code.Name = "sf_k_code"
        Me.sf_k_code.ReadOnly = true
        '
        'sf_k_name
        '
        Me.sf_k_name.HeaderText = "اسم الصنف"
        Me.sf_k_name.Name = "sf_k_name"
        Me.sf_k_name.ReadOnly = true
        Me.sf_k_name.Width = 200
        '
        'sf_k_unit_name
        '
        Me.sf_k_unit_name.HeaderText = "الوحدة"
        Me.sf_k_unit_name.Name = "sf_k_unit_name"
        Me.sf_k_unit_name.ReadOnly = true
        Me.sf_k_unit_name.Width = 70
        '
        'sf_raseed
        '
        Me.sf_raseed.HeaderText = "المتاح بالرصيد"
        Me.sf_raseed.Name = "sf_raseed"
        Me.sf_raseed.ReadOnly = true
        Me.sf_raseed.Width = 80
        '
        'sf_count
        '
        Me.sf_count.HeaderText = "كمية الجرد"
        Me.sf_count.Name = "sf_count"
        Me.sf_count.ReadOnly = true
        Me.sf_count.Width = 80
        '
        'added
        '
        Me.added.HeaderText = "كمية مضافة"
        Me.added.Name = "added"
        Me.added.ReadOnly = true
        Me.added.Width = 80
        '
        'sf_cost
        '
        Me.sf_cost.HeaderText = "سعر تكلفة"
        Me.sf_cost.Name = "sf_cost"
        Me.sf_cost.ReadOnly = true
        Me.sf_cost.Width = 80
        '
        'sf_total
        '
        Me.sf_total.HeaderText = "قيمة التسوية"
        Me.sf_total.Name = "sf_total"
        Me.sf_total.ReadOnly = true
        Me.sf_total.Width = 80
        '
        'serials
        '
        Me.serials.HeaderText = "كود سيريال"
        Me.serials.Name = "serials"
        Me.serials.ReadOnly = true
        Me.serials.Width = 130
        '
        'shohna
        '
        Me.shohna.HeaderText = "كود الشحنة"
        Me.shohna.Name = "shohna"
        Me.shohna.ReadOnly = true
        Me.shohna.Width = 70
        '
        'tot
        '
        Me.tot.HeaderText = "tot"
        Me.tot.Name = "tot"
        Me.tot.ReadOnly = true
        Me.tot.Visible = false
        '
        'fs_code1
        '
        Me.fs_code1.HeaderText = "رقم الفاتوة"
        Me.fs_code1.Name = "fs_code1"
        Me.fs_code1.ReadOnly = true
        Me.fs_code1.Visible = false
        '
        'oto_sf
        '
        Me.oto_sf.HeaderText = "oto"
        Me.oto_sf.Name = "oto_sf"
        Me.oto_sf.ReadOnly = true
        Me.oto_sf.Visible = false
        '
        'setu
        '
        Me.setu.HeaderText = "stu"
        Me.setu.Name = "setu"
        Me.setu.ReadOnly = true
        Me.setu.Visible = false
        '
        'model
        '
        Me.model.HeaderText = "الموديل"
        Me.model.Name = "model"
        Me.model.ReadOnly = true
        '
        'edit
        '
        Me.edit.HeaderText = ""
        Me.edit.Name = "edit"
        Me.edit.ReadOnly = true
        Me.edit.Text = "خيارات"
        Me.edit.UseColumnTextForButtonValue = true
        Me.edit.Width = 50
        '
        'wasf
        '
        Me.wasf.HeaderText = "wasf"
        Me.wasf.Name = "wasf"
        Me.wasf.ReadOnly = true
        Me.wasf.Visible = false
        '
        'id_ky1
        '
        Me.id_ky1.HeaderText = "id_ky1"
        Me.id_ky1.Name = "id_ky1"
        Me.id_ky1.ReadOnly = true
        Me.id_ky1.Visible = false
        '
        'sf_total_rel
        '
        Me.sf_total_rel.HeaderText = "قيمة الجرد"
        Me.sf_total_rel.Name = "sf_total_rel"
        Me.sf_total_rel.ReadOnly = true
        Me.sf_total_rel.Width = 80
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
        Me.Pic1.TabStop = false
        '
        'gard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1267, 635)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Name = "gard"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = true
        Me.Text = "جرد مخزن : محل"
        CType(Me.k_n_nom.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.countt.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.sale_p.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel2.ResumeLayout(false)
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        CType(Me.unit_count.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.s_time.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DateEdit2.Properties.CalendarTimeProperties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.DateEdit2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TotalAmount.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextEdit8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.fs_code.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextEdit7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel5.ResumeLayout(false)
        Me.Panel5.PerformLayout
        CType(Me.TextEdit1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextEdit9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.s_raseed.Properties,System.ComponentModel.ISupportInitialize).EndInit
        Me.Split1.Panel1.ResumeLayout(false)
        Me.Split1.Panel1.PerformLayout
        Me.Split1.Panel2.ResumeLayout(false)
        Me.Split1.Panel2.PerformLayout
        CType(Me.Split1,System.ComponentModel.ISupportInitialize).EndInit
        Me.Split1.ResumeLayout(false)
        CType(Me.dg,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Pic1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents k_khasm0_c As System.Windows.Forms.TextBox
    Friend WithEvents k_khasm0 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Split1 As System.Windows.Forms.SplitContainer
    Friend WithEvents oto_sf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
End Class
