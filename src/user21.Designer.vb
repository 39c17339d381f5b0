<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class user21
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(user21))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.uu = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.inv_s_kind_add = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.inv_s_kind = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.else_printer = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.invoice_printer_2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.p_v = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.invoice_printer = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.print_count = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.par_printer = New System.Windows.Forms.ComboBox()
        Me.nombers = New System.Windows.Forms.ComboBox()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.v_image = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.v_f1 = New System.Windows.Forms.CheckBox()
        Me.v_f3 = New System.Windows.Forms.CheckBox()
        Me.v_f6 = New System.Windows.Forms.CheckBox()
        Me.v_f7 = New System.Windows.Forms.CheckBox()
        Me.v_f2 = New System.Windows.Forms.CheckBox()
        Me.v_takdery = New System.Windows.Forms.CheckBox()
        Me.v_matlop = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.inv_s_kind_tlb = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.uu)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(856, 44)
        Me.Panel1.TabIndex = 19
        '
        'uu
        '
        Me.uu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uu.BackColor = System.Drawing.Color.Transparent
        Me.uu.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uu.ForeColor = System.Drawing.Color.Maroon
        Me.uu.Location = New System.Drawing.Point(7, 8)
        Me.uu.Name = "uu"
        Me.uu.Size = New System.Drawing.Size(208, 31)
        Me.uu.TabIndex = 98
        Me.uu.Text = "خيارات أخرى"
        Me.uu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(526, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 42)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "إعدادات السندات والكشوف"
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
        Me.ImageList1.Images.SetKeyName(20, "breakpoint_selection_delete.png")
        Me.ImageList1.Images.SetKeyName(21, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(22, "icons8-lock-64.png")
        '
        'ofd
        '
        '
        'chk6
        '
        Me.chk6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk6.AutoSize = True
        Me.chk6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk6.Location = New System.Drawing.Point(606, 83)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(208, 21)
        Me.chk6.TabIndex = 93
        Me.chk6.Text = "تفعيل افتراضي لطباعة السندات"
        Me.chk6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(635, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(208, 41)
        Me.Label8.TabIndex = 97
        Me.Label8.Text = "خيارات أخرى"
        '
        'chk7
        '
        Me.chk7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk7.AutoSize = True
        Me.chk7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk7.Location = New System.Drawing.Point(598, 108)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(216, 21)
        Me.chk7.TabIndex = 107
        Me.chk7.Text = "عدم تكرار نفس الصنف في السند"
        Me.chk7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk7.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel2.Location = New System.Drawing.Point(255, 42)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 391)
        Me.Panel2.TabIndex = 112
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(0, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(249, 41)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "إخفاء وإظهار حقول في السندات"
        '
        'chk8
        '
        Me.chk8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk8.AutoSize = True
        Me.chk8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chk8.Location = New System.Drawing.Point(592, 133)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(222, 21)
        Me.chk8.TabIndex = 120
        Me.chk8.Text = "إضافة الصنف للسند بمجرد اختياره"
        Me.chk8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk8.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.inv_s_kind_tlb)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.inv_s_kind_add)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.inv_s_kind)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.else_printer)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.invoice_printer_2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.p_v)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.invoice_printer)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.print_count)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.par_printer)
        Me.GroupBox1.Controls.Add(Me.nombers)
        Me.GroupBox1.Location = New System.Drawing.Point(283, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(533, 264)
        Me.GroupBox1.TabIndex = 237
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "إعدادات الطباعة"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(161, 71)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 27)
        Me.Button3.TabIndex = 258
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'inv_s_kind_add
        '
        Me.inv_s_kind_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inv_s_kind_add.BackColor = System.Drawing.SystemColors.Control
        Me.inv_s_kind_add.DisplayMember = "العام الحالي"
        Me.inv_s_kind_add.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.inv_s_kind_add.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.inv_s_kind_add.FormattingEnabled = True
        Me.inv_s_kind_add.ItemHeight = 14
        Me.inv_s_kind_add.Location = New System.Drawing.Point(185, 73)
        Me.inv_s_kind_add.Name = "inv_s_kind_add"
        Me.inv_s_kind_add.Size = New System.Drawing.Size(229, 22)
        Me.inv_s_kind_add.TabIndex = 256
        Me.inv_s_kind_add.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(420, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 17)
        Me.Label2.TabIndex = 257
        Me.Label2.Text = "نوع سند الإضافة"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(161, 44)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(18, 27)
        Me.Button4.TabIndex = 255
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'inv_s_kind
        '
        Me.inv_s_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inv_s_kind.BackColor = System.Drawing.SystemColors.Control
        Me.inv_s_kind.DisplayMember = "العام الحالي"
        Me.inv_s_kind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.inv_s_kind.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.inv_s_kind.FormattingEnabled = True
        Me.inv_s_kind.ItemHeight = 14
        Me.inv_s_kind.Location = New System.Drawing.Point(185, 46)
        Me.inv_s_kind.Name = "inv_s_kind"
        Me.inv_s_kind.Size = New System.Drawing.Size(229, 22)
        Me.inv_s_kind.TabIndex = 253
        Me.inv_s_kind.TabStop = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(420, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 17)
        Me.Label11.TabIndex = 254
        Me.Label11.Text = "نوع سند الصرف"
        '
        'else_printer
        '
        Me.else_printer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.else_printer.BackColor = System.Drawing.SystemColors.Control
        Me.else_printer.DisplayMember = "العام الحالي"
        Me.else_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.else_printer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.else_printer.FormattingEnabled = True
        Me.else_printer.ItemHeight = 14
        Me.else_printer.Location = New System.Drawing.Point(185, 204)
        Me.else_printer.Name = "else_printer"
        Me.else_printer.Size = New System.Drawing.Size(229, 22)
        Me.else_printer.TabIndex = 249
        Me.else_printer.TabStop = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(420, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 17)
        Me.Label7.TabIndex = 250
        Me.Label7.Text = "طابعة التقارير"
        '
        'invoice_printer_2
        '
        Me.invoice_printer_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invoice_printer_2.BackColor = System.Drawing.SystemColors.Control
        Me.invoice_printer_2.DisplayMember = "العام الحالي"
        Me.invoice_printer_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.invoice_printer_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.invoice_printer_2.FormattingEnabled = True
        Me.invoice_printer_2.ItemHeight = 14
        Me.invoice_printer_2.Location = New System.Drawing.Point(185, 176)
        Me.invoice_printer_2.Name = "invoice_printer_2"
        Me.invoice_printer_2.Size = New System.Drawing.Size(229, 22)
        Me.invoice_printer_2.TabIndex = 247
        Me.invoice_printer_2.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(420, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 17)
        Me.Label6.TabIndex = 248
        Me.Label6.Text = "طابعة االسندات 2"
        '
        'p_v
        '
        Me.p_v.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_v.AutoSize = True
        Me.p_v.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.p_v.Location = New System.Drawing.Point(268, 153)
        Me.p_v.Name = "p_v"
        Me.p_v.Size = New System.Drawing.Size(146, 18)
        Me.p_v.TabIndex = 246
        Me.p_v.Text = "عرض السند قبل طباعته"
        Me.p_v.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.p_v.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label28.Location = New System.Drawing.Point(420, 131)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 17)
        Me.Label28.TabIndex = 242
        Me.Label28.Text = "عدد النسخ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'invoice_printer
        '
        Me.invoice_printer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.invoice_printer.BackColor = System.Drawing.SystemColors.Control
        Me.invoice_printer.DisplayMember = "العام الحالي"
        Me.invoice_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.invoice_printer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.invoice_printer.FormattingEnabled = True
        Me.invoice_printer.ItemHeight = 14
        Me.invoice_printer.Location = New System.Drawing.Point(185, 19)
        Me.invoice_printer.Name = "invoice_printer"
        Me.invoice_printer.Size = New System.Drawing.Size(229, 22)
        Me.invoice_printer.TabIndex = 239
        Me.invoice_printer.TabStop = False
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label27.Location = New System.Drawing.Point(420, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(93, 17)
        Me.Label27.TabIndex = 241
        Me.Label27.Text = "طابعة السندات"
        '
        'print_count
        '
        Me.print_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.print_count.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.print_count.Location = New System.Drawing.Point(379, 126)
        Me.print_count.Name = "print_count"
        Me.print_count.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.print_count.Size = New System.Drawing.Size(35, 24)
        Me.print_count.TabIndex = 224
        Me.print_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(420, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 17)
        Me.Label10.TabIndex = 240
        Me.Label10.Text = "طابعة الباركود"
        '
        'par_printer
        '
        Me.par_printer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.par_printer.BackColor = System.Drawing.SystemColors.Control
        Me.par_printer.DisplayMember = "العام الحالي"
        Me.par_printer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.par_printer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.par_printer.FormattingEnabled = True
        Me.par_printer.ItemHeight = 14
        Me.par_printer.Location = New System.Drawing.Point(185, 232)
        Me.par_printer.Name = "par_printer"
        Me.par_printer.Size = New System.Drawing.Size(229, 22)
        Me.par_printer.TabIndex = 238
        Me.par_printer.TabStop = False
        '
        'nombers
        '
        Me.nombers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nombers.BackColor = System.Drawing.SystemColors.Control
        Me.nombers.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.nombers.FormattingEnabled = True
        Me.nombers.Items.AddRange(New Object() {"عربية", "إنجليزية"})
        Me.nombers.Location = New System.Drawing.Point(179, -218)
        Me.nombers.Name = "nombers"
        Me.nombers.Size = New System.Drawing.Size(90, 24)
        Me.nombers.TabIndex = 225
        Me.nombers.Visible = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 2
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(12, 454)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "حفظ و إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 22
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(163, 454)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(208, 40)
        Me.Button2.TabIndex = 246
        Me.Button2.Text = "تعديل كلمة المرور للمستخدم الحالي"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'v_image
        '
        Me.v_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_image.AutoSize = True
        Me.v_image.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_image.Location = New System.Drawing.Point(536, 158)
        Me.v_image.Name = "v_image"
        Me.v_image.Size = New System.Drawing.Size(278, 21)
        Me.v_image.TabIndex = 250
        Me.v_image.Text = "عرض صورة الصنف على الشاشه بعد اختياره"
        Me.v_image.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_image.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(41, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(197, 41)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "حقول في تفصيل السند"
        '
        'v_f1
        '
        Me.v_f1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f1.AutoSize = True
        Me.v_f1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f1.Location = New System.Drawing.Point(147, 155)
        Me.v_f1.Name = "v_f1"
        Me.v_f1.Size = New System.Drawing.Size(64, 21)
        Me.v_f1.TabIndex = 88
        Me.v_f1.Text = "الوحدة"
        Me.v_f1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f1.UseVisualStyleBackColor = True
        '
        'v_f3
        '
        Me.v_f3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f3.AutoSize = True
        Me.v_f3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f3.Location = New System.Drawing.Point(109, 281)
        Me.v_f3.Name = "v_f3"
        Me.v_f3.Size = New System.Drawing.Size(102, 21)
        Me.v_f3.TabIndex = 92
        Me.v_f3.Text = "الرصيد المتاح"
        Me.v_f3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f3.UseVisualStyleBackColor = True
        Me.v_f3.Visible = False
        '
        'v_f6
        '
        Me.v_f6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f6.AutoSize = True
        Me.v_f6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f6.Location = New System.Drawing.Point(41, 197)
        Me.v_f6.Name = "v_f6"
        Me.v_f6.Size = New System.Drawing.Size(170, 21)
        Me.v_f6.TabIndex = 116
        Me.v_f6.Text = "كود السيرال ( Serial No )"
        Me.v_f6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f6.UseVisualStyleBackColor = True
        '
        'v_f7
        '
        Me.v_f7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f7.AutoSize = True
        Me.v_f7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f7.Location = New System.Drawing.Point(115, 218)
        Me.v_f7.Name = "v_f7"
        Me.v_f7.Size = New System.Drawing.Size(96, 21)
        Me.v_f7.TabIndex = 117
        Me.v_f7.Text = "كود الشحنة"
        Me.v_f7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f7.UseVisualStyleBackColor = True
        '
        'v_f2
        '
        Me.v_f2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_f2.AutoSize = True
        Me.v_f2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_f2.Location = New System.Drawing.Point(141, 176)
        Me.v_f2.Name = "v_f2"
        Me.v_f2.Size = New System.Drawing.Size(70, 21)
        Me.v_f2.TabIndex = 118
        Me.v_f2.Text = "الموديل"
        Me.v_f2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_f2.UseVisualStyleBackColor = True
        '
        'v_takdery
        '
        Me.v_takdery.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_takdery.AutoSize = True
        Me.v_takdery.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_takdery.Location = New System.Drawing.Point(96, 239)
        Me.v_takdery.Name = "v_takdery"
        Me.v_takdery.Size = New System.Drawing.Size(115, 21)
        Me.v_takdery.TabIndex = 251
        Me.v_takdery.Text = "السعر التقديري"
        Me.v_takdery.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_takdery.UseVisualStyleBackColor = True
        '
        'v_matlop
        '
        Me.v_matlop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_matlop.AutoSize = True
        Me.v_matlop.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.v_matlop.Location = New System.Drawing.Point(95, 260)
        Me.v_matlop.Name = "v_matlop"
        Me.v_matlop.Size = New System.Drawing.Size(116, 21)
        Me.v_matlop.TabIndex = 252
        Me.v_matlop.Text = "الكمية المطلوبه"
        Me.v_matlop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_matlop.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Transparent
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(161, 98)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(18, 27)
        Me.Button5.TabIndex = 261
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'inv_s_kind_tlb
        '
        Me.inv_s_kind_tlb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.inv_s_kind_tlb.BackColor = System.Drawing.SystemColors.Control
        Me.inv_s_kind_tlb.DisplayMember = "العام الحالي"
        Me.inv_s_kind_tlb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.inv_s_kind_tlb.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.inv_s_kind_tlb.FormattingEnabled = True
        Me.inv_s_kind_tlb.ItemHeight = 14
        Me.inv_s_kind_tlb.Location = New System.Drawing.Point(185, 100)
        Me.inv_s_kind_tlb.Name = "inv_s_kind_tlb"
        Me.inv_s_kind_tlb.Size = New System.Drawing.Size(229, 22)
        Me.inv_s_kind_tlb.TabIndex = 259
        Me.inv_s_kind_tlb.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(420, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 17)
        Me.Label3.TabIndex = 260
        Me.Label3.Text = "نوع سند الطلب"
        '
        'user21
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(856, 510)
        Me.Controls.Add(Me.v_matlop)
        Me.Controls.Add(Me.v_takdery)
        Me.Controls.Add(Me.v_image)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chk8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.v_f2)
        Me.Controls.Add(Me.v_f7)
        Me.Controls.Add(Me.v_f6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.chk7)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chk6)
        Me.Controls.Add(Me.v_f3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.v_f1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "user21"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إعدادات أخرى للمستخدم"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents p_v As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents invoice_printer As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents print_count As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents par_printer As System.Windows.Forms.ComboBox
    Friend WithEvents nombers As System.Windows.Forms.ComboBox
    Friend WithEvents else_printer As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents invoice_printer_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents uu As System.Windows.Forms.Label
    Friend WithEvents inv_s_kind As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents v_image As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents v_f1 As System.Windows.Forms.CheckBox
    Friend WithEvents v_f3 As System.Windows.Forms.CheckBox
    Friend WithEvents v_f6 As System.Windows.Forms.CheckBox
    Friend WithEvents v_f7 As System.Windows.Forms.CheckBox
    Friend WithEvents v_f2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents inv_s_kind_add As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents v_takdery As System.Windows.Forms.CheckBox
    Friend WithEvents v_matlop As System.Windows.Forms.CheckBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents inv_s_kind_tlb As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
