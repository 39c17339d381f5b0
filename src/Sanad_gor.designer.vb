Partial Class sanad_gor
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sanad_gor))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ac_name0 = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.user0 = New System.Windows.Forms.ComboBox()
        Me.g_kind0 = New DevExpress.XtraEditors.RadioGroup()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.date_from = New System.Windows.Forms.MaskedTextBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.date_to = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.stor_name0 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btn_k = New System.Windows.Forms.Button()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.id_ky0 = New System.Windows.Forms.TextBox()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.snd_kind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_ky = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fs_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fs_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fs_time = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stor_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fs_safi_a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gor_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gor_id_ky = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.opn = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ck = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.chk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.des = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lok0 = New DevExpress.XtraEditors.RadioGroup()
        Me.snd = New System.Windows.Forms.TextBox()
        Me.gor_id_ky0 = New System.Windows.Forms.TextBox()
        Me.coo = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DTP22 = New System.Windows.Forms.DateTimePicker()
        Me.date_to2 = New System.Windows.Forms.MaskedTextBox()
        Me.DTP12 = New System.Windows.Forms.DateTimePicker()
        Me.date_from2 = New System.Windows.Forms.MaskedTextBox()
        Me.reng2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.g_kind0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lok0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList1.Images.SetKeyName(1, "add2.png")
        Me.ImageList1.Images.SetKeyName(2, "check2.png")
        Me.ImageList1.Images.SetKeyName(3, "disk.png")
        Me.ImageList1.Images.SetKeyName(4, "edit_add.png")
        Me.ImageList1.Images.SetKeyName(5, "Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(6, "Currency Exchange.png")
        Me.ImageList1.Images.SetKeyName(7, "edit_remove.png")
        Me.ImageList1.Images.SetKeyName(8, "Sell Property.png")
        Me.ImageList1.Images.SetKeyName(9, "Currency Exchange.png")
        Me.ImageList1.Images.SetKeyName(10, "delete2.png")
        Me.ImageList1.Images.SetKeyName(11, "edit_remove.png")
        Me.ImageList1.Images.SetKeyName(12, "money.png")
        Me.ImageList1.Images.SetKeyName(13, "My Money XP.png")
        Me.ImageList1.Images.SetKeyName(14, "note_edit (2).png")
        Me.ImageList1.Images.SetKeyName(15, "pencil_delete.png")
        Me.ImageList1.Images.SetKeyName(16, "richtext_editor.png")
        Me.ImageList1.Images.SetKeyName(17, "Sell Property.png")
        Me.ImageList1.Images.SetKeyName(18, "printer.png")
        Me.ImageList1.Images.SetKeyName(19, "folder_explore.png")
        Me.ImageList1.Images.SetKeyName(20, "report.png")
        Me.ImageList1.Images.SetKeyName(21, "barcode.png")
        Me.ImageList1.Images.SetKeyName(22, "Search-52.png")
        Me.ImageList1.Images.SetKeyName(23, "Search-523232.png")
        Me.ImageList1.Images.SetKeyName(24, "Search-522525.png")
        Me.ImageList1.Images.SetKeyName(25, "red_line.png")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1249, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(1058, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "جميع السندات"
        '
        'ac_name0
        '
        Me.ac_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_name0.Location = New System.Drawing.Point(329, 118)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_name0.Size = New System.Drawing.Size(131, 20)
        Me.ac_name0.TabIndex = 3
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Search-522525.png")
        '
        'user0
        '
        Me.user0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.user0.BackColor = System.Drawing.SystemColors.Control
        Me.user0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.user0.FormattingEnabled = True
        Me.user0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.user0.Location = New System.Drawing.Point(329, 149)
        Me.user0.Name = "user0"
        Me.user0.Size = New System.Drawing.Size(131, 21)
        Me.user0.TabIndex = 7
        '
        'g_kind0
        '
        Me.g_kind0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_kind0.EditValue = "%"
        Me.g_kind0.Location = New System.Drawing.Point(336, 45)
        Me.g_kind0.Name = "g_kind0"
        Me.g_kind0.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.g_kind0.Properties.Appearance.Options.UseBackColor = True
        Me.g_kind0.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.g_kind0.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("%", "الكل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ترصيد إفتتاحي", "ترصيد إفتتاحي"), New DevExpress.XtraEditors.Controls.RadioGroupItem("فواتير المبيعات", "فواتير المبيعات"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مردودات المبيعات", "مردودات المبيعات"), New DevExpress.XtraEditors.Controls.RadioGroupItem("فواتير المشتريات", "فواتير المشتريات"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مردودات المشتريات", "مردودات المشتريات"), New DevExpress.XtraEditors.Controls.RadioGroupItem("سندات القبض", "سندات القبض"), New DevExpress.XtraEditors.Controls.RadioGroupItem("سندات الصرف", "سندات الصرف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("سندات التحويل", "سندات التحويل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("ترصيد افتتاحي بضاعة", "ترصيد افتتاحي بضاعة"), New DevExpress.XtraEditors.Controls.RadioGroupItem("جرد افتتاحي بضاعة", "جرد افتتاحي بضاعة"), New DevExpress.XtraEditors.Controls.RadioGroupItem("جرد افتتاحي السنة المالية", "جرد افتتاحي السنة المالية"), New DevExpress.XtraEditors.Controls.RadioGroupItem("جرد إغلاق السنة المالية", "جرد إغلاق السنة المالية"), New DevExpress.XtraEditors.Controls.RadioGroupItem("تسوية بضاعة", "تسوية بضاعة")})
        Me.g_kind0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g_kind0.Size = New System.Drawing.Size(900, 58)
        Me.g_kind0.TabIndex = 169
        Me.g_kind0.TabStop = False
        '
        'reng
        '
        Me.reng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng.BackColor = System.Drawing.SystemColors.Control
        Me.reng.DisplayMember = "العام الحالي"
        Me.reng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.reng.FormattingEnabled = True
        Me.reng.ItemHeight = 13
        Me.reng.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng.Location = New System.Drawing.Point(1070, 118)
        Me.reng.Name = "reng"
        Me.reng.Size = New System.Drawing.Size(106, 21)
        Me.reng.TabIndex = 172
        Me.reng.TabStop = False
        '
        'DTP1
        '
        Me.DTP1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP1.Location = New System.Drawing.Point(947, 119)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP1.RightToLeftLayout = True
        Me.DTP1.Size = New System.Drawing.Size(20, 20)
        Me.DTP1.TabIndex = 174
        Me.DTP1.TabStop = False
        '
        'date_from
        '
        Me.date_from.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_from.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_from.Location = New System.Drawing.Point(969, 119)
        Me.date_from.Name = "date_from"
        Me.date_from.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from.Size = New System.Drawing.Size(96, 20)
        Me.date_from.TabIndex = 0
        Me.date_from.ValidatingType = GetType(Date)
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(765, 118)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP2.RightToLeftLayout = True
        Me.DTP2.Size = New System.Drawing.Size(20, 20)
        Me.DTP2.TabIndex = 176
        Me.DTP2.TabStop = False
        '
        'date_to
        '
        Me.date_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_to.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_to.Location = New System.Drawing.Point(786, 118)
        Me.date_to.Name = "date_to"
        Me.date_to.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to.Size = New System.Drawing.Size(96, 20)
        Me.date_to.TabIndex = 1
        Me.date_to.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(885, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 177
        Me.Label2.Text = "إلى تاريخ"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label7.Location = New System.Drawing.Point(465, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "اسم المستخدم"
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label9.Location = New System.Drawing.Point(706, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 186
        Me.Label9.Text = "المخزن"
        '
        'stor_name0
        '
        Me.stor_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name0.BackColor = System.Drawing.SystemColors.Control
        Me.stor_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.stor_name0.FormattingEnabled = True
        Me.stor_name0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.stor_name0.Location = New System.Drawing.Point(588, 117)
        Me.stor_name0.Name = "stor_name0"
        Me.stor_name0.Size = New System.Drawing.Size(113, 21)
        Me.stor_name0.TabIndex = 2
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label11.Location = New System.Drawing.Point(466, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 13)
        Me.Label11.TabIndex = 192
        Me.Label11.Text = "اسم الحساب"
        '
        'btn_k
        '
        Me.btn_k.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_k.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_k.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_k.FlatAppearance.BorderSize = 0
        Me.btn_k.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btn_k.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_k.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.btn_k.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_k.ImageIndex = 0
        Me.btn_k.Location = New System.Drawing.Point(298, 118)
        Me.btn_k.Name = "btn_k"
        Me.btn_k.Size = New System.Drawing.Size(25, 21)
        Me.btn_k.TabIndex = 195
        Me.btn_k.TabStop = False
        Me.btn_k.Text = "..."
        Me.btn_k.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_k.UseVisualStyleBackColor = False
        '
        'ac_code0
        '
        Me.ac_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code0.BackColor = System.Drawing.SystemColors.Control
        Me.ac_code0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_code0.Location = New System.Drawing.Point(213, 119)
        Me.ac_code0.Multiline = True
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code0.Size = New System.Drawing.Size(79, 20)
        Me.ac_code0.TabIndex = 196
        Me.ac_code0.TabStop = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.Color.Gainsboro
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 0
        Me.Button12.ImageList = Me.ImageList3
        Me.Button12.Location = New System.Drawing.Point(184, 118)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(25, 21)
        Me.Button12.TabIndex = 199
        Me.Button12.TabStop = False
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(5, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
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
        Me.Button8.ImageIndex = 0
        Me.Button8.ImageList = Me.ImageList3
        Me.Button8.Location = New System.Drawing.Point(562, 117)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(25, 21)
        Me.Button8.TabIndex = 187
        Me.Button8.TabStop = False
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Gainsboro
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 0
        Me.Button5.ImageList = Me.ImageList3
        Me.Button5.Location = New System.Drawing.Point(298, 149)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 21)
        Me.Button5.TabIndex = 184
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(791, 183)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(175, 32)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "عرض السندات"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 18
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(974, 288)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(262, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "طباعة التوضيح"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.ImageIndex = 16
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(975, 221)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(141, 61)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "ترحيل التحديد"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'id_ky0
        '
        Me.id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.id_ky0.Location = New System.Drawing.Point(346, 183)
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky0.Size = New System.Drawing.Size(105, 20)
        Me.id_ky0.TabIndex = 233
        Me.id_ky0.Visible = False
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.snd_kind, Me.fs_code, Me.fs_date, Me.fs_time, Me.stor_name, Me.ac_code, Me.ac_name, Me.fs_safi_a, Me.lok, Me.tar, Me.opn, Me.chk, Me.des, Me.id_ky, Me.gor_id, Me.gor_id_ky, Me.ck})
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(5, 221)
        Me.dg.Name = "dg"
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(964, 411)
        Me.dg.TabIndex = 234
        Me.dg.TabStop = False
        '
        's
        '
        Me.s.HeaderText = "م"
        Me.s.Name = "s"
        Me.s.Width = 30
        '
        'snd_kind
        '
        Me.snd_kind.DataPropertyName = "snd_kind"
        Me.snd_kind.HeaderText = "نوع السند"
        Me.snd_kind.Name = "snd_kind"
        Me.snd_kind.ReadOnly = True
        Me.snd_kind.Width = 130
        '
        'id_ky
        '
        Me.id_ky.DataPropertyName = "id_ky"
        Me.id_ky.HeaderText = "رقم فريد"
        Me.id_ky.Name = "id_ky"
        Me.id_ky.ReadOnly = True
        Me.id_ky.Visible = False
        '
        'fs_code
        '
        Me.fs_code.DataPropertyName = "fs_code"
        Me.fs_code.HeaderText = "رقم السند"
        Me.fs_code.Name = "fs_code"
        Me.fs_code.ReadOnly = True
        Me.fs_code.Width = 45
        '
        'fs_date
        '
        Me.fs_date.DataPropertyName = "fs_date"
        Me.fs_date.HeaderText = "تاريخ السند"
        Me.fs_date.Name = "fs_date"
        Me.fs_date.ReadOnly = True
        Me.fs_date.Width = 70
        '
        'fs_time
        '
        Me.fs_time.DataPropertyName = "fs_time"
        Me.fs_time.HeaderText = "الوقت"
        Me.fs_time.Name = "fs_time"
        Me.fs_time.ReadOnly = True
        Me.fs_time.Width = 60
        '
        'stor_name
        '
        Me.stor_name.DataPropertyName = "stor_name"
        Me.stor_name.HeaderText = "المخزن"
        Me.stor_name.Name = "stor_name"
        Me.stor_name.ReadOnly = True
        '
        'ac_code
        '
        Me.ac_code.DataPropertyName = "ac_code"
        Me.ac_code.HeaderText = "رقم الحساب"
        Me.ac_code.Name = "ac_code"
        Me.ac_code.ReadOnly = True
        Me.ac_code.Width = 80
        '
        'ac_name
        '
        Me.ac_name.DataPropertyName = "ac_name"
        Me.ac_name.HeaderText = "اسم الحساب"
        Me.ac_name.Name = "ac_name"
        Me.ac_name.ReadOnly = True
        Me.ac_name.Width = 170
        '
        'fs_safi_a
        '
        Me.fs_safi_a.DataPropertyName = "fs_safi_a"
        Me.fs_safi_a.HeaderText = "القيمة"
        Me.fs_safi_a.Name = "fs_safi_a"
        Me.fs_safi_a.ReadOnly = True
        Me.fs_safi_a.Width = 80
        '
        'gor_id
        '
        Me.gor_id.DataPropertyName = "gor_id"
        Me.gor_id.HeaderText = "رقم القيد"
        Me.gor_id.Name = "gor_id"
        Me.gor_id.ReadOnly = True
        Me.gor_id.Visible = False
        Me.gor_id.Width = 50
        '
        'gor_id_ky
        '
        Me.gor_id_ky.DataPropertyName = "gor_id_ky"
        Me.gor_id_ky.HeaderText = "رقم فريد ق"
        Me.gor_id_ky.Name = "gor_id_ky"
        Me.gor_id_ky.ReadOnly = True
        Me.gor_id_ky.Visible = False
        Me.gor_id_ky.Width = 50
        '
        'lok
        '
        Me.lok.HeaderText = "مرحل"
        Me.lok.Name = "lok"
        Me.lok.ReadOnly = True
        Me.lok.Width = 35
        '
        'tar
        '
        Me.tar.HeaderText = "ترحيل"
        Me.tar.Name = "tar"
        Me.tar.Text = "ترحيل"
        Me.tar.UseColumnTextForButtonValue = True
        Me.tar.Width = 50
        '
        'opn
        '
        Me.opn.HeaderText = "فتح القيد"
        Me.opn.Name = "opn"
        Me.opn.Text = "فتح القيد"
        Me.opn.UseColumnTextForButtonValue = True
        Me.opn.Width = 65
        '
        'ck
        '
        Me.ck.DataPropertyName = "lok"
        Me.ck.HeaderText = "ck"
        Me.ck.Name = "ck"
        Me.ck.ReadOnly = True
        Me.ck.Visible = False
        Me.ck.Width = 30
        '
        'chk
        '
        Me.chk.HeaderText = "اختيار"
        Me.chk.Name = "chk"
        Me.chk.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.chk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.chk.Width = 40
        '
        'des
        '
        Me.des.HeaderText = "إهمال"
        Me.des.Name = "des"
        Me.des.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.des.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.des.Text = "إهمال"
        Me.des.UseColumnTextForButtonValue = True
        Me.des.Width = 45
        '
        'lok0
        '
        Me.lok0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lok0.EditValue = False
        Me.lok0.Location = New System.Drawing.Point(972, 183)
        Me.lok0.Name = "lok0"
        Me.lok0.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.lok0.Properties.Appearance.Options.UseBackColor = True
        Me.lok0.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lok0.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("%", "الكل"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "مرحل"), New DevExpress.XtraEditors.Controls.RadioGroupItem(False, "غير مرحل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مهمل", "مهمل")})
        Me.lok0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lok0.Size = New System.Drawing.Size(262, 29)
        Me.lok0.TabIndex = 235
        Me.lok0.TabStop = False
        '
        'snd
        '
        Me.snd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.snd.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.snd.Location = New System.Drawing.Point(235, 183)
        Me.snd.Name = "snd"
        Me.snd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.snd.Size = New System.Drawing.Size(105, 20)
        Me.snd.TabIndex = 237
        Me.snd.Visible = False
        '
        'gor_id_ky0
        '
        Me.gor_id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gor_id_ky0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.gor_id_ky0.Location = New System.Drawing.Point(124, 183)
        Me.gor_id_ky0.Name = "gor_id_ky0"
        Me.gor_id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.gor_id_ky0.Size = New System.Drawing.Size(105, 20)
        Me.gor_id_ky0.TabIndex = 238
        Me.gor_id_ky0.Visible = False
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(5, 201)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 25
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(1122, 221)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 61)
        Me.Button1.TabIndex = 240
        Me.Button1.Text = "اختيار الكل"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 20
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(974, 338)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(262, 39)
        Me.Button3.TabIndex = 241
        Me.Button3.Text = "فتح شاشة قيود اليومية"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label3.Location = New System.Drawing.Point(885, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 247
        Me.Label3.Text = "إلى تاريخ"
        Me.Label3.Visible = False
        '
        'DTP22
        '
        Me.DTP22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP22.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP22.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP22.Location = New System.Drawing.Point(765, 150)
        Me.DTP22.Name = "DTP22"
        Me.DTP22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP22.RightToLeftLayout = True
        Me.DTP22.Size = New System.Drawing.Size(20, 20)
        Me.DTP22.TabIndex = 246
        Me.DTP22.TabStop = False
        Me.DTP22.Visible = False
        '
        'date_to2
        '
        Me.date_to2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_to2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_to2.Location = New System.Drawing.Point(786, 150)
        Me.date_to2.Name = "date_to2"
        Me.date_to2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to2.Size = New System.Drawing.Size(96, 20)
        Me.date_to2.TabIndex = 243
        Me.date_to2.ValidatingType = GetType(Date)
        Me.date_to2.Visible = False
        '
        'DTP12
        '
        Me.DTP12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP12.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP12.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP12.Location = New System.Drawing.Point(947, 150)
        Me.DTP12.Name = "DTP12"
        Me.DTP12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DTP12.RightToLeftLayout = True
        Me.DTP12.Size = New System.Drawing.Size(20, 20)
        Me.DTP12.TabIndex = 245
        Me.DTP12.TabStop = False
        Me.DTP12.Visible = False
        '
        'date_from2
        '
        Me.date_from2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_from2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_from2.Location = New System.Drawing.Point(969, 150)
        Me.date_from2.Name = "date_from2"
        Me.date_from2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from2.Size = New System.Drawing.Size(96, 20)
        Me.date_from2.TabIndex = 242
        Me.date_from2.ValidatingType = GetType(Date)
        Me.date_from2.Visible = False
        '
        'reng2
        '
        Me.reng2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng2.BackColor = System.Drawing.SystemColors.Control
        Me.reng2.DisplayMember = "العام الحالي"
        Me.reng2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.reng2.FormattingEnabled = True
        Me.reng2.ItemHeight = 13
        Me.reng2.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng2.Location = New System.Drawing.Point(1070, 149)
        Me.reng2.Name = "reng2"
        Me.reng2.Size = New System.Drawing.Size(106, 21)
        Me.reng2.TabIndex = 244
        Me.reng2.TabStop = False
        Me.reng2.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label4.Location = New System.Drawing.Point(1180, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 248
        Me.Label4.Text = "تاريخ السند"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(1178, 153)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 249
        Me.Label5.Text = "تاريخ الترحيل"
        Me.Label5.Visible = False
        '
        'sanad_gor
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1249, 639)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTP22)
        Me.Controls.Add(Me.date_to2)
        Me.Controls.Add(Me.DTP12)
        Me.Controls.Add(Me.date_from2)
        Me.Controls.Add(Me.reng2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.gor_id_ky0)
        Me.Controls.Add(Me.snd)
        Me.Controls.Add(Me.lok0)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.id_ky0)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.ac_code0)
        Me.Controls.Add(Me.btn_k)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.stor_name0)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.date_to)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.date_from)
        Me.Controls.Add(Me.reng)
        Me.Controls.Add(Me.g_kind0)
        Me.Controls.Add(Me.user0)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ac_name0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "sanad_gor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "إنشاء القيود الآلية"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.g_kind0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lok0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
