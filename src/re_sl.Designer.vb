<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class re_sl
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(re_sl))
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ac_name0 = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.user0 = New System.Windows.Forms.ComboBox()
        Me.k_code = New System.Windows.Forms.TextBox()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.date_from = New System.Windows.Forms.MaskedTextBox()
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.date_to = New System.Windows.Forms.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.box_name0 = New System.Windows.Forms.ComboBox()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.stor_name0 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.mandop0 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.fs_ref0 = New System.Windows.Forms.TextBox()
        Me.btn_k = New System.Windows.Forms.Button()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.fs_memo0 = New System.Windows.Forms.TextBox()
        Me.oto0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_date = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_time = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_ref = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ac_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_pmethod = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_total = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_khasm_c = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_safi = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_madfo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_baki = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stor_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.box_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.m = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.f_tax = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_safi_a = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.mandop = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_tak = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_reph = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.id_ky = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lok = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List2 = New System.Windows.Forms.ListView()
        Me.otosf = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ms = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_code00 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_k_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_k_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_k_unit_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_raseed = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_count = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_sale = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_b_total = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_khasm_p = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_khasm_c = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_tax = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_total = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_cost = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sf_reph = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.fs_code0 = New System.Windows.Forms.TextBox()
        Me.oto00 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.fs_code_0 = New System.Windows.Forms.TextBox()
        Me.id_ky0 = New System.Windows.Forms.TextBox()
        Me.lok0 = New System.Windows.Forms.TextBox()
        Me.ac_code_am = New System.Windows.Forms.TextBox()
        Me.coo = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.sub_oto = New System.Windows.Forms.TextBox()
        Me.k_code0 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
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
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1068, 36)
        Me.Panel1.TabIndex = 151
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(877, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "الفواتير"
        '
        'ac_name0
        '
        Me.ac_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_name0.Location = New System.Drawing.Point(315, 146)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_name0.Size = New System.Drawing.Size(216, 20)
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
        Me.user0.Location = New System.Drawing.Point(831, 90)
        Me.user0.Name = "user0"
        Me.user0.Size = New System.Drawing.Size(113, 21)
        Me.user0.TabIndex = 7
        '
        'k_code
        '
        Me.k_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code.Location = New System.Drawing.Point(47, 93)
        Me.k_code.Name = "k_code"
        Me.k_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_code.Size = New System.Drawing.Size(30, 24)
        Me.k_code.TabIndex = 168
        Me.k_code.Visible = False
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
        Me.reng.Location = New System.Drawing.Point(949, 59)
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
        Me.DTP1.Location = New System.Drawing.Point(810, 60)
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
        Me.date_from.Location = New System.Drawing.Point(831, 60)
        Me.date_from.Name = "date_from"
        Me.date_from.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_from.Size = New System.Drawing.Size(113, 20)
        Me.date_from.TabIndex = 0
        Me.date_from.ValidatingType = GetType(Date)
        '
        'DTP2
        '
        Me.DTP2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DTP2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.DTP2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP2.Location = New System.Drawing.Point(610, 59)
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
        Me.date_to.Location = New System.Drawing.Point(632, 59)
        Me.date_to.Name = "date_to"
        Me.date_to.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.date_to.Size = New System.Drawing.Size(113, 20)
        Me.date_to.TabIndex = 1
        Me.date_to.ValidatingType = GetType(Date)
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label2.Location = New System.Drawing.Point(748, 62)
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
        Me.Label7.Location = New System.Drawing.Point(949, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 180
        Me.Label7.Text = "اسم المستخدم"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label8.Location = New System.Drawing.Point(750, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 182
        Me.Label8.Text = "الخزينة"
        '
        'box_name0
        '
        Me.box_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box_name0.BackColor = System.Drawing.SystemColors.Control
        Me.box_name0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.box_name0.FormattingEnabled = True
        Me.box_name0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.box_name0.Location = New System.Drawing.Point(632, 90)
        Me.box_name0.Name = "box_name0"
        Me.box_name0.Size = New System.Drawing.Size(113, 21)
        Me.box_name0.TabIndex = 4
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
        Me.Label9.Location = New System.Drawing.Point(536, 62)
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
        Me.stor_name0.Location = New System.Drawing.Point(418, 58)
        Me.stor_name0.Name = "stor_name0"
        Me.stor_name0.Size = New System.Drawing.Size(113, 21)
        Me.stor_name0.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label10.Location = New System.Drawing.Point(536, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "مندوب البيع"
        '
        'mandop0
        '
        Me.mandop0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mandop0.BackColor = System.Drawing.SystemColors.Control
        Me.mandop0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.mandop0.FormattingEnabled = True
        Me.mandop0.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
        Me.mandop0.Location = New System.Drawing.Point(418, 90)
        Me.mandop0.Name = "mandop0"
        Me.mandop0.Size = New System.Drawing.Size(113, 21)
        Me.mandop0.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label11.Location = New System.Drawing.Point(537, 149)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 13)
        Me.Label11.TabIndex = 192
        Me.Label11.Text = "اسم الحساب /العميل"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label13.Location = New System.Drawing.Point(292, 93)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 194
        Me.Label13.Text = "رقم المرحع/الحركة"
        '
        'fs_ref0
        '
        Me.fs_ref0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_ref0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_ref0.Location = New System.Drawing.Point(155, 90)
        Me.fs_ref0.Name = "fs_ref0"
        Me.fs_ref0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_ref0.Size = New System.Drawing.Size(131, 20)
        Me.fs_ref0.TabIndex = 6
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
        Me.btn_k.Location = New System.Drawing.Point(288, 146)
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
        Me.ac_code0.Location = New System.Drawing.Point(186, 146)
        Me.ac_code0.Multiline = True
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code0.Size = New System.Drawing.Size(100, 21)
        Me.ac_code0.TabIndex = 196
        Me.ac_code0.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label14.Location = New System.Drawing.Point(537, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 13)
        Me.Label14.TabIndex = 198
        Me.Label14.Text = "ملاحظات"
        '
        'fs_memo0
        '
        Me.fs_memo0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_memo0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_memo0.Location = New System.Drawing.Point(155, 120)
        Me.fs_memo0.Name = "fs_memo0"
        Me.fs_memo0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_memo0.Size = New System.Drawing.Size(376, 20)
        Me.fs_memo0.TabIndex = 8
        '
        'oto0
        '
        Me.oto0.Text = ""
        Me.oto0.Width = 0
        '
        'fs_code
        '
        Me.fs_code.Text = "رقم"
        Me.fs_code.Width = 65
        '
        'fs_date
        '
        Me.fs_date.Text = "التاريخ"
        Me.fs_date.Width = 80
        '
        'fs_time
        '
        Me.fs_time.Text = "الوقت"
        Me.fs_time.Width = 77
        '
        'fs_ref
        '
        Me.fs_ref.Text = "المرجع"
        Me.fs_ref.Width = 65
        '
        'ac_name
        '
        Me.ac_name.Text = "العميل"
        Me.ac_name.Width = 120
        '
        'fs_pmethod
        '
        Me.fs_pmethod.Text = "الدفع"
        Me.fs_pmethod.Width = 40
        '
        'fs_total
        '
        Me.fs_total.Text = "الإجمالي"
        '
        'fs_khasm_c
        '
        Me.fs_khasm_c.Text = "الخصم"
        '
        'fs_safi
        '
        Me.fs_safi.Text = "بعد الخصم"
        Me.fs_safi.Width = 63
        '
        'fs_madfo
        '
        Me.fs_madfo.Text = "المدفوع"
        '
        'fs_baki
        '
        Me.fs_baki.Text = "الباقي"
        '
        'stor_name
        '
        Me.stor_name.Text = "المخزن"
        Me.stor_name.Width = 100
        '
        'box_name
        '
        Me.box_name.Text = "الخزينة"
        Me.box_name.Width = 100
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackColor = System.Drawing.SystemColors.Window
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto0, Me.m, Me.fs_date, Me.fs_time, Me.fs_code, Me.fs_ref, Me.ac_name, Me.fs_pmethod, Me.fs_total, Me.fs_khasm_c, Me.fs_safi, Me.f_tax, Me.fs_safi_a, Me.fs_madfo, Me.fs_baki, Me.stor_name, Me.box_name, Me.mandop, Me.fs_tak, Me.fs_reph, Me.id_ky, Me.lok})
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem26})
        Me.ListView1.Location = New System.Drawing.Point(8, 184)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListView1.RightToLeftLayout = True
        Me.ListView1.Size = New System.Drawing.Size(1047, 155)
        Me.ListView1.TabIndex = 12
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'm
        '
        Me.m.Text = "م"
        Me.m.Width = 35
        '
        'f_tax
        '
        Me.f_tax.Text = "ضريبة"
        '
        'fs_safi_a
        '
        Me.fs_safi_a.Text = "الصافي"
        Me.fs_safi_a.Width = 70
        '
        'mandop
        '
        Me.mandop.Text = "المندوب"
        Me.mandop.Width = 100
        '
        'fs_tak
        '
        Me.fs_tak.Text = "التكلفة"
        '
        'fs_reph
        '
        Me.fs_reph.Text = "الربح"
        '
        'id_ky
        '
        Me.id_ky.Width = 0
        '
        'lok
        '
        Me.lok.Text = "lok"
        Me.lok.Width = 0
        '
        'List2
        '
        Me.List2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List2.BackColor = System.Drawing.SystemColors.Window
        Me.List2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.otosf, Me.ms, Me.fs_code00, Me.sf_k_code, Me.sf_k_name, Me.sf_k_unit_name, Me.sf_raseed, Me.sf_count, Me.sf_sale, Me.sf_b_total, Me.sf_khasm_p, Me.sf_khasm_c, Me.sf_tax, Me.sf_total, Me.sf_cost, Me.sf_reph})
        Me.List2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.List2.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.List2.FullRowSelect = True
        Me.List2.GridLines = True
        Me.List2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem27})
        Me.List2.Location = New System.Drawing.Point(8, 342)
        Me.List2.MultiSelect = False
        Me.List2.Name = "List2"
        Me.List2.RightToLeftLayout = True
        Me.List2.Size = New System.Drawing.Size(1047, 243)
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
        Me.sf_k_name.Width = 150
        '
        'sf_k_unit_name
        '
        Me.sf_k_unit_name.Text = "الوحدة"
        Me.sf_k_unit_name.Width = 65
        '
        'sf_raseed
        '
        Me.sf_raseed.Text = "المتاح"
        '
        'sf_count
        '
        Me.sf_count.Text = "العدد"
        '
        'sf_sale
        '
        Me.sf_sale.Text = "سعر البيع"
        '
        'sf_b_total
        '
        Me.sf_b_total.Text = "الإجمالي"
        '
        'sf_khasm_p
        '
        Me.sf_khasm_p.Text = "الخصم %"
        '
        'sf_khasm_c
        '
        Me.sf_khasm_c.Text = "الخصم"
        '
        'sf_tax
        '
        Me.sf_tax.Text = "ضريبة"
        '
        'sf_total
        '
        Me.sf_total.Text = "الصافي"
        Me.sf_total.Width = 87
        '
        'sf_cost
        '
        Me.sf_cost.Text = "تكلفة"
        Me.sf_cost.Width = 75
        '
        'sf_reph
        '
        Me.sf_reph.Text = "الربح"
        '
        'fs_code0
        '
        Me.fs_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_code0.Location = New System.Drawing.Point(12, 116)
        Me.fs_code0.Name = "fs_code0"
        Me.fs_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_code0.Size = New System.Drawing.Size(30, 20)
        Me.fs_code0.TabIndex = 213
        Me.fs_code0.Visible = False
        '
        'oto00
        '
        Me.oto00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto00.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.oto00.Location = New System.Drawing.Point(12, 91)
        Me.oto00.Name = "oto00"
        Me.oto00.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto00.Size = New System.Drawing.Size(29, 20)
        Me.oto00.TabIndex = 214
        Me.oto00.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(768, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(142, 13)
        Me.Label17.TabIndex = 225
        Me.Label17.Text = "الترتيب من الأحدث إلى الأقدم"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label19.Location = New System.Drawing.Point(751, 123)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 232
        Me.Label19.Text = "رقم الفاتورة"
        '
        'fs_code_0
        '
        Me.fs_code_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_code_0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fs_code_0.Location = New System.Drawing.Point(632, 120)
        Me.fs_code_0.Name = "fs_code_0"
        Me.fs_code_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_code_0.Size = New System.Drawing.Size(113, 20)
        Me.fs_code_0.TabIndex = 231
        '
        'id_ky0
        '
        Me.id_ky0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.id_ky0.Location = New System.Drawing.Point(12, 142)
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.id_ky0.Size = New System.Drawing.Size(30, 20)
        Me.id_ky0.TabIndex = 233
        Me.id_ky0.Visible = False
        '
        'lok0
        '
        Me.lok0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lok0.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lok0.Location = New System.Drawing.Point(90, 149)
        Me.lok0.Name = "lok0"
        Me.lok0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lok0.Size = New System.Drawing.Size(17, 20)
        Me.lok0.TabIndex = 236
        Me.lok0.Visible = False
        '
        'ac_code_am
        '
        Me.ac_code_am.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code_am.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ac_code_am.Location = New System.Drawing.Point(64, 150)
        Me.ac_code_am.Name = "ac_code_am"
        Me.ac_code_am.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_code_am.Size = New System.Drawing.Size(25, 20)
        Me.ac_code_am.TabIndex = 238
        Me.ac_code_am.Visible = False
        '
        'coo
        '
        Me.coo.AutoSize = True
        Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.coo.Location = New System.Drawing.Point(12, 165)
        Me.coo.Name = "coo"
        Me.coo.Size = New System.Drawing.Size(16, 17)
        Me.coo.TabIndex = 239
        Me.coo.Text = "0"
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
        Me.Button9.Location = New System.Drawing.Point(916, 146)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "عرض الفواتير"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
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
        Me.Button12.Location = New System.Drawing.Point(155, 146)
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
        Me.Button11.Location = New System.Drawing.Point(392, 90)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 21)
        Me.Button11.TabIndex = 190
        Me.Button11.TabStop = False
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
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
        Me.Button8.Location = New System.Drawing.Point(392, 58)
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
        Me.Button5.Location = New System.Drawing.Point(805, 90)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 21)
        Me.Button5.TabIndex = 184
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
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
        Me.Button4.Location = New System.Drawing.Point(606, 90)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 21)
        Me.Button4.TabIndex = 183
        Me.Button4.TabStop = False
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'sub_oto
        '
        Me.sub_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sub_oto.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.sub_oto.Location = New System.Drawing.Point(650, 146)
        Me.sub_oto.Name = "sub_oto"
        Me.sub_oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sub_oto.Size = New System.Drawing.Size(95, 20)
        Me.sub_oto.TabIndex = 240
        '
        'k_code0
        '
        Me.k_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_code0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code0.Location = New System.Drawing.Point(83, 93)
        Me.k_code0.Name = "k_code0"
        Me.k_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_code0.Size = New System.Drawing.Size(30, 24)
        Me.k_code0.TabIndex = 241
        Me.k_code0.Visible = False
        '
        're_sl
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1068, 590)
        Me.Controls.Add(Me.k_code0)
        Me.Controls.Add(Me.sub_oto)
        Me.Controls.Add(Me.coo)
        Me.Controls.Add(Me.ac_code_am)
        Me.Controls.Add(Me.lok0)
        Me.Controls.Add(Me.id_ky0)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.fs_code_0)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.oto00)
        Me.Controls.Add(Me.fs_code0)
        Me.Controls.Add(Me.List2)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.fs_memo0)
        Me.Controls.Add(Me.ac_code0)
        Me.Controls.Add(Me.btn_k)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.fs_ref0)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.mandop0)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.stor_name0)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.box_name0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.date_to)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.date_from)
        Me.Controls.Add(Me.reng)
        Me.Controls.Add(Me.k_code)
        Me.Controls.Add(Me.user0)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.ac_name0)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ListView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "re_sl"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الفواتير"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ac_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents user0 As System.Windows.Forms.ComboBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents k_code As System.Windows.Forms.TextBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents reng As System.Windows.Forms.ComboBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_from As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date_to As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents box_name0 As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents stor_name0 As System.Windows.Forms.ComboBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mandop0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents fs_ref0 As System.Windows.Forms.TextBox
    Friend WithEvents btn_k As System.Windows.Forms.Button
    Friend WithEvents ac_code0 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents fs_memo0 As System.Windows.Forms.TextBox
    Friend WithEvents oto0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_date As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_time As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_ref As System.Windows.Forms.ColumnHeader
    Friend WithEvents ac_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_pmethod As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_total As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_khasm_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_safi As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_madfo As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_baki As System.Windows.Forms.ColumnHeader
    Friend WithEvents stor_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents box_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents m As System.Windows.Forms.ColumnHeader
    Friend WithEvents mandop As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents List2 As System.Windows.Forms.ListView
    Friend WithEvents otosf As System.Windows.Forms.ColumnHeader
    Friend WithEvents ms As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_k_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_k_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_k_unit_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_raseed As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_count As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_sale As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_khasm_p As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_khasm_c As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_total As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_cost As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_reph As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_tak As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_reph As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_code0 As System.Windows.Forms.TextBox
    Friend WithEvents fs_code00 As System.Windows.Forms.ColumnHeader
    Friend WithEvents oto00 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents f_tax As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_b_total As System.Windows.Forms.ColumnHeader
    Friend WithEvents sf_tax As System.Windows.Forms.ColumnHeader
    Friend WithEvents fs_safi_a As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents fs_code_0 As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.ColumnHeader
    Friend WithEvents id_ky0 As System.Windows.Forms.TextBox
    Friend WithEvents lok0 As System.Windows.Forms.TextBox
    Friend WithEvents lok As System.Windows.Forms.ColumnHeader
    Friend WithEvents ac_code_am As System.Windows.Forms.TextBox
    Friend WithEvents coo As System.Windows.Forms.Label
    Friend WithEvents sub_oto As System.Windows.Forms.TextBox
    Friend WithEvents k_code0 As System.Windows.Forms.TextBox
End Class
