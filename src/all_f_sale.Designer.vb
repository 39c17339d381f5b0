Partial Class all_f_sale
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_f_sale))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.emplo_emplo_name0 = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.user0 = New System.Windows.Forms.ComboBox()
        Me.k_code = New System.Windows.Forms.TextBox()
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
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fs_ref0 = New System.Windows.Forms.TextBox()
        Me.btn_k = New System.Windows.Forms.Button()
        Me.emplo_u_nom0 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.fs_memo = New System.Windows.Forms.TextBox()
        Me.oto0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_date = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_time = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.emplo_emplo_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cost_center_w_s = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_total = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stor_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.m = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ss = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_date_h = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.s_kind = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sapap = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_tak = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id_ky = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List2 = New System.Windows.Forms.ListView()
        Me.otosf = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ms = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_code00 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_k_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_k_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_k_unit_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_count = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_cost = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_total_cost0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_sale = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_b_total = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.g1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.g2 = New System.Windows.Forms.TextBox()
        Me.fs_code0 = New System.Windows.Forms.TextBox()
        Me.oto00 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Labl8 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.fs_code_0 = New System.Windows.Forms.TextBox()
        Me.id_ky0 = New System.Windows.Forms.TextBox()
        Me.lok0 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.ac_code_am = New System.Windows.Forms.TextBox()
        Me.coo = New System.Windows.Forms.Label()
        Me.date_to_h = New System.Windows.Forms.MaskedTextBox()
        Me.date_from_h = New System.Windows.Forms.MaskedTextBox()
        Me.reng2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.stor_id0 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cost_center_id0 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cost_center_w_s0 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.s_kind0 = New System.Windows.Forms.ComboBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.sapap0 = New System.Windows.Forms.ComboBox()
        Me.ملاحظات = New System.Windows.Forms.Label()
        Me.waset0 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.g_kind0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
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
        Me.Label1.Location = New System.Drawing.Point(996, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "السندات"
        '
        'emplo_emplo_name0
        '
        Me.emplo_emplo_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emplo_emplo_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.emplo_emplo_name0.Location = New System.Drawing.Point(299, 88)
        Me.emplo_emplo_name0.Name = "emplo_emplo_name0"
        Me.emplo_emplo_name0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.emplo_emplo_name0.Size = New System.Drawing.Size(154, 20)
        Me.emplo_emplo_name0.TabIndex = 5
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
        Me.user0.Location = New System.Drawing.Point(599, 159)
        Me.user0.Name = "user0"
        Me.user0.Size = New System.Drawing.Size(127, 21)
        Me.user0.TabIndex = 4
        '
        'k_code
        '
        Me.k_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code.Location = New System.Drawing.Point(1056, 398)
        Me.k_code.Name = "k_code"
        Me.k_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_code.Size = New System.Drawing.Size(75, 24)
        Me.k_code.TabIndex = 168
        Me.k_code.Visible = False
        '
        'g_kind0
        '
        Me.g_kind0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_kind0.EditValue = "صرف مواد"
        Me.g_kind0.Location = New System.Drawing.Point(956, 49)
        Me.g_kind0.Name = "g_kind0"
        Me.g_kind0.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.g_kind0.Properties.Appearance.Options.UseBackColor = True
        Me.g_kind0.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.g_kind0.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("صرف مواد", "صرف مواد"), New DevExpress.XtraEditors.Controls.RadioGroupItem("إضافة مواد", "إضافة مواد"), New DevExpress.XtraEditors.Controls.RadioGroupItem("طلب صرف", "طلب صرف")})
        Me.g_kind0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g_kind0.Size = New System.Drawing.Size(280, 29)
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
        Me.reng.Location = New System.Drawing.Point(1130, 87)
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
        Me.DTP1.Location = New System.Drawing.Point(1010, 88)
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
        Me.date_from.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.date_from.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_from.Location = New System.Drawing.Point(1031, 88)
        Me.date_from.Name = "date_from"
        Me.date_from.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from.Size = New System.Drawing.Size(95, 20)
        Me.date_from.TabIndex = 100
        Me.date_from.ValidatingType = GetType(Date)
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(838, 88)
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
        Me.date_to.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.date_to.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_to.Location = New System.Drawing.Point(859, 88)
        Me.date_to.Name = "date_to"
        Me.date_to.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to.Size = New System.Drawing.Size(95, 20)
        Me.date_to.TabIndex = 1
        Me.date_to.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(956, 91)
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
        Me.Label7.Location = New System.Drawing.Point(731, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "مستخدم"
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
        Me.Label9.Location = New System.Drawing.Point(731, 91)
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
        Me.stor_name0.Location = New System.Drawing.Point(599, 87)
        Me.stor_name0.Name = "stor_name0"
        Me.stor_name0.Size = New System.Drawing.Size(127, 21)
        Me.stor_name0.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label11.Location = New System.Drawing.Point(454, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 192
        Me.Label11.Text = "اسم الموظف"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label13.Location = New System.Drawing.Point(228, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 13)
        Me.Label13.TabIndex = 194
        Me.Label13.Text = "مرجع إضافي"
        '
        'fs_ref0
        '
        Me.fs_ref0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_ref0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_ref0.Location = New System.Drawing.Point(154, 135)
        Me.fs_ref0.Name = "fs_ref0"
        Me.fs_ref0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_ref0.Size = New System.Drawing.Size(73, 20)
        Me.fs_ref0.TabIndex = 9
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
        Me.btn_k.Location = New System.Drawing.Point(268, 88)
        Me.btn_k.Name = "btn_k"
        Me.btn_k.Size = New System.Drawing.Size(25, 21)
        Me.btn_k.TabIndex = 195
        Me.btn_k.TabStop = False
        Me.btn_k.Text = "..."
        Me.btn_k.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_k.UseVisualStyleBackColor = False
        '
        'emplo_u_nom0
        '
        Me.emplo_u_nom0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emplo_u_nom0.BackColor = System.Drawing.SystemColors.Control
        Me.emplo_u_nom0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.emplo_u_nom0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.emplo_u_nom0.Location = New System.Drawing.Point(183, 89)
        Me.emplo_u_nom0.Multiline = True
        Me.emplo_u_nom0.Name = "emplo_u_nom0"
        Me.emplo_u_nom0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.emplo_u_nom0.Size = New System.Drawing.Size(79, 20)
        Me.emplo_u_nom0.TabIndex = 196
        Me.emplo_u_nom0.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(454, 139)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 13)
        Me.Label14.TabIndex = 198
        Me.Label14.Text = "وسيط"
        '
        'fs_memo
        '
        Me.fs_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_memo.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_memo.Location = New System.Drawing.Point(299, 158)
        Me.fs_memo.Name = "fs_memo"
        Me.fs_memo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_memo.Size = New System.Drawing.Size(154, 20)
        Me.fs_memo.TabIndex = 8
        '
        'oto0
        '
        Me.oto0.Text = ""
        Me.oto0.Width = 0
        '
        'fs_code
        '
        Me.fs_code.Text = "رقم السند"
        Me.fs_code.Width = 63
        '
        'fs_date
        '
        Me.fs_date.Text = "التاريخ"
        Me.fs_date.Width = 82
        '
        'fs_time
        '
        Me.fs_time.Text = "الوقت"
        Me.fs_time.Width = 66
        '
        'emplo_emplo_name
        '
        Me.emplo_emplo_name.Text = "اسم الموظف"
        Me.emplo_emplo_name.Width = 130
        '
        'cost_center_w_s
        '
        Me.cost_center_w_s.Text = "مشروع - مركز تكلفة"
        Me.cost_center_w_s.Width = 130
        '
        'fs_total
        '
        Me.fs_total.Text = "قيمة تقديرية"
        Me.fs_total.Width = 80
        '
        'stor_name
        '
        Me.stor_name.Text = "المخزن - المستودع"
        Me.stor_name.Width = 126
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto0, Me.m, Me.ss, Me.fs_code, Me.fs_date, Me.fs_date_h, Me.fs_time, Me.stor_name, Me.s_kind, Me.sapap, Me.emplo_emplo_name, Me.cost_center_w_s, Me.fs_tak, Me.fs_total, Me.id_ky})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.ListView1.Location = New System.Drawing.Point(10, 218)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(959, 231)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'm
        '
        Me.m.Text = "م"
        Me.m.Width = 35
        '
        'ss
        '
        Me.ss.Text = "سند"
        Me.ss.Width = 73
        '
        'fs_date_h
        '
        Me.fs_date_h.Text = "التاريخ هـ"
        Me.fs_date_h.Width = 82
        '
        's_kind
        '
        Me.s_kind.Text = "النوع"
        Me.s_kind.Width = 112
        '
        'sapap
        '
        Me.sapap.Text = "نوع فرعي / غرض"
        Me.sapap.Width = 107
        '
        'fs_tak
        '
        Me.fs_tak.Text = "قيمة التكلفة"
        Me.fs_tak.Width = 80
        '
        'id_ky
        '
        Me.id_ky.Text = "id_ky"
        Me.id_ky.Width = 0
        '
        'List2
        '
        Me.List2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List2.BackColor = System.Drawing.SystemColors.Window
        Me.List2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.otosf, Me.ms, Me.fs_code00, Me.sf_k_code, Me.sf_k_name, Me.sf_k_unit_name, Me.sf_count, Me.sf_cost, Me.sf_total_cost0, Me.sf_sale, Me.sf_b_total})
        Me.List2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.List2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.List2.FullRowSelect = True
        Me.List2.GridLines = True
        Me.List2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem2})
        Me.List2.Location = New System.Drawing.Point(10, 480)
        Me.List2.MultiSelect = False
        Me.List2.Name = "List2"
        Me.List2.RightToLeftLayout = True
        Me.List2.Size = New System.Drawing.Size(959, 153)
        Me.List2.TabIndex = 200
        Me.List2.UseCompatibleStateImageBehavior = False
        Me.List2.View = System.Windows.Forms.View.Details
        '
        'otosf
        '
        Me.otosf.Text = ""
        Me.otosf.Width = 0
        '
        'ms
        '
        Me.ms.Text = "م"
        Me.ms.Width = 35
        '
        'fs_code00
        '
        Me.fs_code00.Width = 0
        '
        'sf_k_code
        '
        Me.sf_k_code.Text = "رقم الصنف"
        Me.sf_k_code.Width = 80
        '
        'sf_k_name
        '
        Me.sf_k_name.Text = "اسم الصنف"
        Me.sf_k_name.Width = 200
        '
        'sf_k_unit_name
        '
        Me.sf_k_unit_name.Text = "الوحدة"
        Me.sf_k_unit_name.Width = 65
        '
        'sf_count
        '
        Me.sf_count.Text = "العدد"
        '
        'sf_cost
        '
        Me.sf_cost.DisplayIndex = 9
        Me.sf_cost.Text = "تكلفة"
        Me.sf_cost.Width = 75
        '
        'sf_total_cost0
        '
        Me.sf_total_cost0.DisplayIndex = 10
        Me.sf_total_cost0.Text = "إجمالي تكلفة"
        Me.sf_total_cost0.Width = 97
        '
        'sf_sale
        '
        Me.sf_sale.DisplayIndex = 7
        Me.sf_sale.Text = "تقديري"
        Me.sf_sale.Width = 64
        '
        'sf_b_total
        '
        Me.sf_b_total.DisplayIndex = 8
        Me.sf_b_total.Text = "إجمالي تقديري"
        Me.sf_b_total.Width = 91
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label4.Location = New System.Drawing.Point(893, 454)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 20)
        Me.Label4.TabIndex = 202
        Me.Label4.Text = "إجمالي تكلفة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'g1
        '
        Me.g1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g1.BackColor = System.Drawing.SystemColors.Control
        Me.g1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.g1.Location = New System.Drawing.Point(809, 454)
        Me.g1.Name = "g1"
        Me.g1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g1.Size = New System.Drawing.Size(82, 20)
        Me.g1.TabIndex = 201
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label5.Location = New System.Drawing.Point(736, 454)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 20)
        Me.Label5.TabIndex = 204
        Me.Label5.Text = "إجمالي تقدير"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'g2
        '
        Me.g2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g2.BackColor = System.Drawing.SystemColors.Control
        Me.g2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.g2.Location = New System.Drawing.Point(656, 454)
        Me.g2.Name = "g2"
        Me.g2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g2.Size = New System.Drawing.Size(77, 20)
        Me.g2.TabIndex = 203
        '
        'fs_code0
        '
        Me.fs_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_code0.Location = New System.Drawing.Point(5, 163)
        Me.fs_code0.Name = "fs_code0"
        Me.fs_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_code0.Size = New System.Drawing.Size(32, 20)
        Me.fs_code0.TabIndex = 213
        Me.fs_code0.Visible = False
        '
        'oto00
        '
        Me.oto00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto00.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.oto00.Location = New System.Drawing.Point(59, 145)
        Me.oto00.Name = "oto00"
        Me.oto00.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto00.Size = New System.Drawing.Size(35, 20)
        Me.oto00.TabIndex = 214
        Me.oto00.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(682, 201)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(142, 13)
        Me.Label17.TabIndex = 225
        Me.Label17.Text = "الترتيب من الأحدث إلى الأقدم"
        '
        'Labl8
        '
        Me.Labl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Labl8.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Labl8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Labl8.Location = New System.Drawing.Point(1095, 187)
        Me.Labl8.Name = "Labl8"
        Me.Labl8.Size = New System.Drawing.Size(142, 28)
        Me.Labl8.TabIndex = 226
        Me.Labl8.Text = "صرف مواد"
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
        Me.Button12.Location = New System.Drawing.Point(154, 88)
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
        Me.Button10.TabIndex = 11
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
        Me.Button8.Location = New System.Drawing.Point(572, 87)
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
        Me.Button5.Location = New System.Drawing.Point(572, 159)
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
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(830, 182)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "عرض السندات"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 20
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(974, 330)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(262, 39)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "طباعة المستند"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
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
        Me.Button6.Location = New System.Drawing.Point(974, 285)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(262, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "طباعة التوضيح"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.ImageIndex = 4
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(1149, 218)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(87, 61)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "جديد"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.ImageIndex = 16
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(1062, 218)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(82, 61)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "تعديل"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.ImageIndex = 10
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(975, 218)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 61)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "حذف"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label19.Location = New System.Drawing.Point(960, 138)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 13)
        Me.Label19.TabIndex = 232
        Me.Label19.Text = "رقم السند"
        '
        'fs_code_0
        '
        Me.fs_code_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code_0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_code_0.Location = New System.Drawing.Point(881, 135)
        Me.fs_code_0.Name = "fs_code_0"
        Me.fs_code_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_code_0.Size = New System.Drawing.Size(73, 20)
        Me.fs_code_0.TabIndex = 0
        '
        'id_ky0
        '
        Me.id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.id_ky0.Location = New System.Drawing.Point(5, 141)
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky0.Size = New System.Drawing.Size(32, 20)
        Me.id_ky0.TabIndex = 233
        Me.id_ky0.Visible = False
        '
        'lok0
        '
        Me.lok0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lok0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lok0.Location = New System.Drawing.Point(5, 115)
        Me.lok0.Name = "lok0"
        Me.lok0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lok0.Size = New System.Drawing.Size(32, 20)
        Me.lok0.TabIndex = 236
        Me.lok0.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(1211, 598)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 237
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'ac_code_am
        '
        Me.ac_code_am.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code_am.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_code_am.Location = New System.Drawing.Point(5, 90)
        Me.ac_code_am.Name = "ac_code_am"
        Me.ac_code_am.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code_am.Size = New System.Drawing.Size(32, 20)
        Me.ac_code_am.TabIndex = 238
        Me.ac_code_am.Visible = False
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(12, 199)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
        '
        'date_to_h
        '
        Me.date_to_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_to_h.BackColor = System.Drawing.SystemColors.Info
        Me.date_to_h.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_to_h.Location = New System.Drawing.Point(859, 112)
        Me.date_to_h.Name = "date_to_h"
        Me.date_to_h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to_h.Size = New System.Drawing.Size(95, 20)
        Me.date_to_h.TabIndex = 241
        Me.date_to_h.ValidatingType = GetType(Date)
        '
        'date_from_h
        '
        Me.date_from_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_from_h.BackColor = System.Drawing.SystemColors.Info
        Me.date_from_h.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.date_from_h.Location = New System.Drawing.Point(1031, 112)
        Me.date_from_h.Name = "date_from_h"
        Me.date_from_h.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from_h.Size = New System.Drawing.Size(95, 20)
        Me.date_from_h.TabIndex = 240
        Me.date_from_h.ValidatingType = GetType(Date)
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
        Me.reng2.Location = New System.Drawing.Point(1130, 111)
        Me.reng2.Name = "reng2"
        Me.reng2.Size = New System.Drawing.Size(106, 21)
        Me.reng2.TabIndex = 242
        Me.reng2.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label3.Location = New System.Drawing.Point(955, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 245
        Me.Label3.Text = "إلى تاريخ"
        '
        'stor_id0
        '
        Me.stor_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id0.BackColor = System.Drawing.SystemColors.Control
        Me.stor_id0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.stor_id0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.stor_id0.Location = New System.Drawing.Point(647, 63)
        Me.stor_id0.Multiline = True
        Me.stor_id0.Name = "stor_id0"
        Me.stor_id0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.stor_id0.Size = New System.Drawing.Size(79, 20)
        Me.stor_id0.TabIndex = 246
        Me.stor_id0.TabStop = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 0
        Me.Button4.ImageList = Me.ImageList3
        Me.Button4.Location = New System.Drawing.Point(154, 111)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 251
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'cost_center_id0
        '
        Me.cost_center_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost_center_id0.BackColor = System.Drawing.SystemColors.Control
        Me.cost_center_id0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cost_center_id0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cost_center_id0.Location = New System.Drawing.Point(183, 112)
        Me.cost_center_id0.Multiline = True
        Me.cost_center_id0.Name = "cost_center_id0"
        Me.cost_center_id0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cost_center_id0.Size = New System.Drawing.Size(79, 20)
        Me.cost_center_id0.TabIndex = 250
        Me.cost_center_id0.TabStop = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.Color.Gainsboro
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 0
        Me.Button13.Location = New System.Drawing.Point(268, 111)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 21)
        Me.Button13.TabIndex = 249
        Me.Button13.TabStop = False
        Me.Button13.Text = "..."
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label8.Location = New System.Drawing.Point(454, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 13)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "المشروع/مركز التكلفة"
        '
        'cost_center_w_s0
        '
        Me.cost_center_w_s0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost_center_w_s0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cost_center_w_s0.Location = New System.Drawing.Point(299, 112)
        Me.cost_center_w_s0.Name = "cost_center_w_s0"
        Me.cost_center_w_s0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cost_center_w_s0.Size = New System.Drawing.Size(154, 20)
        Me.cost_center_w_s0.TabIndex = 6
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.Color.Gainsboro
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.ImageIndex = 0
        Me.Button14.ImageList = Me.ImageList3
        Me.Button14.Location = New System.Drawing.Point(572, 111)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(25, 21)
        Me.Button14.TabIndex = 254
        Me.Button14.TabStop = False
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label20.Location = New System.Drawing.Point(731, 115)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 13)
        Me.Label20.TabIndex = 253
        Me.Label20.Text = "نوع السند"
        '
        's_kind0
        '
        Me.s_kind0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_kind0.BackColor = System.Drawing.SystemColors.Control
        Me.s_kind0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.s_kind0.FormattingEnabled = True
        Me.s_kind0.Items.AddRange(New Object() {"صرف إستهلاك", "صرف عهده", "صرف للصيانة", "إهلاك"})
        Me.s_kind0.Location = New System.Drawing.Point(599, 111)
        Me.s_kind0.Name = "s_kind0"
        Me.s_kind0.Size = New System.Drawing.Size(127, 21)
        Me.s_kind0.TabIndex = 2
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.Gainsboro
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 0
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(572, 135)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 257
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(731, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 13)
        Me.Label10.TabIndex = 256
        Me.Label10.Text = "السبب / الغرض"
        '
        'sapap0
        '
        Me.sapap0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sapap0.BackColor = System.Drawing.SystemColors.Control
        Me.sapap0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.sapap0.FormattingEnabled = True
        Me.sapap0.Items.AddRange(New Object() {"صرف إستهلاك", "صرف عهده", "صرف للصيانة", "إهلاك"})
        Me.sapap0.Location = New System.Drawing.Point(599, 135)
        Me.sapap0.Name = "sapap0"
        Me.sapap0.Size = New System.Drawing.Size(127, 21)
        Me.sapap0.TabIndex = 3
        '
        'ملاحظات
        '
        Me.ملاحظات.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ملاحظات.AutoSize = True
        Me.ملاحظات.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ملاحظات.Location = New System.Drawing.Point(454, 161)
        Me.ملاحظات.Name = "ملاحظات"
        Me.ملاحظات.Size = New System.Drawing.Size(48, 13)
        Me.ملاحظات.TabIndex = 259
        Me.ملاحظات.Text = "ملاحظات"
        '
        'waset0
        '
        Me.waset0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.waset0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.waset0.Location = New System.Drawing.Point(299, 135)
        Me.waset0.Name = "waset0"
        Me.waset0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.waset0.Size = New System.Drawing.Size(154, 20)
        Me.waset0.TabIndex = 7
        '
        'all_f_sale
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1249, 639)
        Me.Controls.Add(Me.waset0)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.sapap0)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.s_kind0)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.cost_center_id0)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cost_center_w_s0)
        Me.Controls.Add(Me.stor_id0)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.date_to_h)
        Me.Controls.Add(Me.date_from_h)
        Me.Controls.Add(Me.reng2)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.ac_code_am)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.lok0)
        Me.Controls.Add(Me.id_ky0)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.fs_code_0)
        Me.Controls.Add(Me.Labl8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.oto00)
        Me.Controls.Add(Me.fs_code0)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.g2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.g1)
        Me.Controls.Add(Me.List2)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.fs_memo)
        Me.Controls.Add(Me.emplo_u_nom0)
        Me.Controls.Add(Me.btn_k)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.fs_ref0)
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
        Me.Controls.Add(Me.k_code)
        Me.Controls.Add(Me.user0)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.emplo_emplo_name0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ملاحظات)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "all_f_sale"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "سندات صرف وإضافة المواد"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.g_kind0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
