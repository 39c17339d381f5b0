<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kinds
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kinds))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.dg1 = New System.Windows.Forms.DataGridView()
        Me.m = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oto_u = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_code0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_nom0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_name0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_pasic0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_shad0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_barcode0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_uint_puy0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_price10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tak_date0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ehlak_per0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ehlak_asas0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.a02 = New System.Windows.Forms.TextBox()
        Me.a01 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oto_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_code_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_nom_gd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_name_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stor_id_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stor_name_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.first_count_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit_cost_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.les_count_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.raseed_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.raseed_date_dg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.raseed_tim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gor_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gor_id_ky = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.des = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.yr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_size = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.wasf = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.stopk = New System.Windows.Forms.CheckBox()
        Me.k_tasref = New System.Windows.Forms.CheckBox()
        Me.k_nosale = New System.Windows.Forms.CheckBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.k_Figure = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.k_weight = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.k_color = New System.Windows.Forms.TextBox()
        Me.k_kind4 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.k_kind3 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.k_kind2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.k_decrp = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.k_name = New System.Windows.Forms.TextBox()
        Me.k_kind1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.k_code = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.model = New System.Windows.Forms.TextBox()
        Me.Txte_image = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.fullpath = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tas_ac_name = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tas_ac_code = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.kham02 = New System.Windows.Forms.CheckBox()
        Me.kham01 = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.mada = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.place2 = New System.Windows.Forms.ComboBox()
        Me.place1 = New System.Windows.Forms.ComboBox()
        Me.Grp3 = New System.Windows.Forms.GroupBox()
        Me.shamel = New System.Windows.Forms.CheckBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tax = New System.Windows.Forms.CheckBox()
        Me.k_tax_valu = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grp3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(910, 36)
        Me.Panel1.TabIndex = 19
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(18, 2)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 125
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(757, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "تكويد الأصناف"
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
        Me.ImageList1.Images.SetKeyName(20, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(21, "barcode.png")
        Me.ImageList1.Images.SetKeyName(22, "breakpoint_selection_delete.png")
        Me.ImageList1.Images.SetKeyName(23, "Extras-1-(44).png")
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        Me.dg1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(83, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.ColumnHeadersHeight = 35
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.m, Me.oto_u, Me.k_code0, Me.k_unit_nom0, Me.k_unit_name0, Me.k_unit_pasic0, Me.k_unit_shad0, Me.k_unit_barcode0, Me.k_uint_puy0, Me.k_unit_price10, Me.tak_date0, Me.ehlak_per0, Me.ehlak_asas0})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg1.DefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg1.Location = New System.Drawing.Point(11, 350)
        Me.dg1.Name = "dg1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dg1.RowHeadersWidth = 20
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(889, 111)
        Me.dg1.TabIndex = 143
        Me.dg1.TabStop = False
        '
        'm
        '
        Me.m.HeaderText = "م"
        Me.m.Name = "m"
        Me.m.ReadOnly = True
        Me.m.Width = 30
        '
        'oto_u
        '
        Me.oto_u.DataPropertyName = "oto"
        Me.oto_u.HeaderText = "oto_u"
        Me.oto_u.Name = "oto_u"
        Me.oto_u.ReadOnly = True
        Me.oto_u.Visible = False
        '
        'k_code0
        '
        Me.k_code0.DataPropertyName = "k_code"
        Me.k_code0.HeaderText = "k_code0"
        Me.k_code0.Name = "k_code0"
        Me.k_code0.ReadOnly = True
        Me.k_code0.Visible = False
        '
        'k_unit_nom0
        '
        Me.k_unit_nom0.DataPropertyName = "k_unit_nom"
        Me.k_unit_nom0.HeaderText = "k_unit_nom0"
        Me.k_unit_nom0.Name = "k_unit_nom0"
        Me.k_unit_nom0.ReadOnly = True
        Me.k_unit_nom0.Visible = False
        '
        'k_unit_name0
        '
        Me.k_unit_name0.DataPropertyName = "k_unit_name"
        Me.k_unit_name0.HeaderText = "الوحدة"
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.ReadOnly = True
        Me.k_unit_name0.Width = 75
        '
        'k_unit_pasic0
        '
        Me.k_unit_pasic0.DataPropertyName = "k_unit_pasic"
        Me.k_unit_pasic0.HeaderText = "اساسية"
        Me.k_unit_pasic0.Name = "k_unit_pasic0"
        Me.k_unit_pasic0.Width = 60
        '
        'k_unit_shad0
        '
        Me.k_unit_shad0.DataPropertyName = "k_unit_shad"
        Me.k_unit_shad0.HeaderText = "الباكج الشد"
        Me.k_unit_shad0.Name = "k_unit_shad0"
        Me.k_unit_shad0.Width = 80
        '
        'k_unit_barcode0
        '
        Me.k_unit_barcode0.DataPropertyName = "k_unit_barcode"
        Me.k_unit_barcode0.HeaderText = "رقم الباركود/رقم المورد"
        Me.k_unit_barcode0.Name = "k_unit_barcode0"
        Me.k_unit_barcode0.ReadOnly = True
        Me.k_unit_barcode0.Width = 150
        '
        'k_uint_puy0
        '
        Me.k_uint_puy0.DataPropertyName = "k_uint_puy"
        Me.k_uint_puy0.HeaderText = "سعر الشراء"
        Me.k_uint_puy0.Name = "k_uint_puy0"
        Me.k_uint_puy0.Width = 80
        '
        'k_unit_price10
        '
        Me.k_unit_price10.DataPropertyName = "k_unit_price1"
        Me.k_unit_price10.HeaderText = "القيمة التقديرية"
        Me.k_unit_price10.Name = "k_unit_price10"
        '
        'tak_date0
        '
        Me.tak_date0.DataPropertyName = "tak_date"
        Me.tak_date0.HeaderText = "تاريخ التقدير"
        Me.tak_date0.Name = "tak_date0"
        Me.tak_date0.Width = 80
        '
        'ehlak_per0
        '
        Me.ehlak_per0.DataPropertyName = "ehlak_per"
        Me.ehlak_per0.HeaderText = "نسبة الإهلاك"
        Me.ehlak_per0.Name = "ehlak_per0"
        Me.ehlak_per0.Width = 80
        '
        'ehlak_asas0
        '
        Me.ehlak_asas0.DataPropertyName = "ehlak_asas"
        Me.ehlak_asas0.HeaderText = "على أساس"
        Me.ehlak_asas0.Name = "ehlak_asas0"
        Me.ehlak_asas0.Width = 80
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label15.ForeColor = System.Drawing.Color.DarkRed
        Me.Label15.Location = New System.Drawing.Point(501, 335)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(224, 12)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "وجود أكثر من وحده للصنف مثل ( كرتون ، حبه ، متر) "
        '
        'a02
        '
        Me.a02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a02.Location = New System.Drawing.Point(580, 468)
        Me.a02.Name = "a02"
        Me.a02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a02.Size = New System.Drawing.Size(73, 24)
        Me.a02.TabIndex = 88
        Me.a02.Visible = False
        '
        'a01
        '
        Me.a01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a01.Location = New System.Drawing.Point(501, 467)
        Me.a01.Name = "a01"
        Me.a01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a01.Size = New System.Drawing.Size(73, 24)
        Me.a01.TabIndex = 87
        Me.a01.Visible = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("justagain DIN", 13.5!)
        Me.Label14.ForeColor = System.Drawing.Color.DarkRed
        Me.Label14.Location = New System.Drawing.Point(448, 493)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(456, 31)
        Me.Label14.TabIndex = 86
        Me.Label14.Text = "الأرصدة الافتتاحية من الصنف (عند تشغيل البرنامج لأول مره فقط )"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkRed
        Me.Label12.Location = New System.Drawing.Point(690, 322)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(208, 31)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "تشكيلة وحدات الصنف "
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dg.ColumnHeadersHeight = 30
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.oto_dg, Me.k_code_dg, Me.k_unit_nom_gd, Me.k_unit_name_dg, Me.stor_id_dg, Me.stor_name_dg, Me.first_count_dg, Me.unit_cost_dg, Me.les_count_dg, Me.raseed_dg, Me.raseed_date_dg, Me.raseed_tim, Me.gor_id, Me.gor_id_ky, Me.lok, Me.des, Me.yr})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.DefaultCellStyle = DataGridViewCellStyle5
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(350, 521)
        Me.dg.Name = "dg"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dg.RowHeadersWidth = 20
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dg.Size = New System.Drawing.Size(550, 90)
        Me.dg.TabIndex = 142
        Me.dg.TabStop = False
        '
        's
        '
        Me.s.HeaderText = "م"
        Me.s.Name = "s"
        Me.s.Visible = False
        Me.s.Width = 30
        '
        'oto_dg
        '
        Me.oto_dg.DataPropertyName = "oto"
        Me.oto_dg.HeaderText = "oto"
        Me.oto_dg.Name = "oto_dg"
        Me.oto_dg.Visible = False
        '
        'k_code_dg
        '
        Me.k_code_dg.DataPropertyName = "k_code"
        Me.k_code_dg.HeaderText = "كود الصنف"
        Me.k_code_dg.Name = "k_code_dg"
        Me.k_code_dg.Visible = False
        '
        'k_unit_nom_gd
        '
        Me.k_unit_nom_gd.HeaderText = "كود الوحدة"
        Me.k_unit_nom_gd.Name = "k_unit_nom_gd"
        Me.k_unit_nom_gd.Visible = False
        '
        'k_unit_name_dg
        '
        Me.k_unit_name_dg.DataPropertyName = "k_unit_name"
        Me.k_unit_name_dg.HeaderText = "الوحدة"
        Me.k_unit_name_dg.Name = "k_unit_name_dg"
        Me.k_unit_name_dg.Width = 70
        '
        'stor_id_dg
        '
        Me.stor_id_dg.DataPropertyName = "stor_id"
        Me.stor_id_dg.HeaderText = "كود المخزن"
        Me.stor_id_dg.Name = "stor_id_dg"
        Me.stor_id_dg.ReadOnly = True
        Me.stor_id_dg.Width = 70
        '
        'stor_name_dg
        '
        Me.stor_name_dg.DataPropertyName = "stor_name"
        Me.stor_name_dg.HeaderText = "اسم المخزن"
        Me.stor_name_dg.Name = "stor_name_dg"
        Me.stor_name_dg.ReadOnly = True
        Me.stor_name_dg.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.stor_name_dg.Width = 150
        '
        'first_count_dg
        '
        Me.first_count_dg.DataPropertyName = "first_count"
        Me.first_count_dg.HeaderText = "الكمية الافتتاحية"
        Me.first_count_dg.Name = "first_count_dg"
        '
        'unit_cost_dg
        '
        Me.unit_cost_dg.DataPropertyName = "unit_cost"
        Me.unit_cost_dg.HeaderText = "سعر الشراء"
        Me.unit_cost_dg.Name = "unit_cost_dg"
        Me.unit_cost_dg.Visible = False
        Me.unit_cost_dg.Width = 80
        '
        'les_count_dg
        '
        Me.les_count_dg.DataPropertyName = "les_count"
        Me.les_count_dg.HeaderText = "أقل كمية/حد الطلب"
        Me.les_count_dg.Name = "les_count_dg"
        Me.les_count_dg.Width = 115
        '
        'raseed_dg
        '
        Me.raseed_dg.DataPropertyName = "raseed"
        Me.raseed_dg.HeaderText = "الرصيد"
        Me.raseed_dg.Name = "raseed_dg"
        Me.raseed_dg.Visible = False
        Me.raseed_dg.Width = 60
        '
        'raseed_date_dg
        '
        Me.raseed_date_dg.DataPropertyName = "raseed_date"
        Me.raseed_date_dg.HeaderText = "تاريخ الرصيد"
        Me.raseed_date_dg.Name = "raseed_date_dg"
        Me.raseed_date_dg.Visible = False
        Me.raseed_date_dg.Width = 60
        '
        'raseed_tim
        '
        Me.raseed_tim.HeaderText = "وقت الترصيد"
        Me.raseed_tim.Name = "raseed_tim"
        Me.raseed_tim.Visible = False
        '
        'gor_id
        '
        Me.gor_id.HeaderText = "gor_id"
        Me.gor_id.Name = "gor_id"
        Me.gor_id.Visible = False
        '
        'gor_id_ky
        '
        Me.gor_id_ky.HeaderText = "gor_id_ky"
        Me.gor_id_ky.Name = "gor_id_ky"
        Me.gor_id_ky.Visible = False
        '
        'lok
        '
        Me.lok.HeaderText = "lok"
        Me.lok.Name = "lok"
        Me.lok.Visible = False
        '
        'des
        '
        Me.des.HeaderText = "des"
        Me.des.Name = "des"
        Me.des.Visible = False
        '
        'yr
        '
        Me.yr.DataPropertyName = "yr"
        Me.yr.HeaderText = "السنة"
        Me.yr.Name = "yr"
        Me.yr.ReadOnly = True
        Me.yr.Visible = False
        Me.yr.Width = 70
        '
        'k_size
        '
        Me.k_size.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_size.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_size.Location = New System.Drawing.Point(467, 155)
        Me.k_size.Name = "k_size"
        Me.k_size.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_size.Size = New System.Drawing.Size(119, 24)
        Me.k_size.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(797, 268)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 17)
        Me.Label16.TabIndex = 172
        Me.Label16.Text = "وصف إضافي"
        '
        'wasf
        '
        Me.wasf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wasf.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.wasf.Location = New System.Drawing.Point(467, 268)
        Me.wasf.Multiline = True
        Me.wasf.Name = "wasf"
        Me.wasf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wasf.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.wasf.Size = New System.Drawing.Size(327, 51)
        Me.wasf.TabIndex = 12
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(177, 46)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 171
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'stopk
        '
        Me.stopk.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stopk.AutoSize = True
        Me.stopk.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stopk.Location = New System.Drawing.Point(462, 49)
        Me.stopk.Name = "stopk"
        Me.stopk.Size = New System.Drawing.Size(152, 21)
        Me.stopk.TabIndex = 158
        Me.stopk.Text = "إيقاف استخدام الصنف"
        Me.stopk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.stopk.UseVisualStyleBackColor = True
        '
        'k_tasref
        '
        Me.k_tasref.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_tasref.AutoSize = True
        Me.k_tasref.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_tasref.Location = New System.Drawing.Point(229, 241)
        Me.k_tasref.Name = "k_tasref"
        Me.k_tasref.Size = New System.Drawing.Size(137, 21)
        Me.k_tasref.TabIndex = 19
        Me.k_tasref.Text = "صنف تحت التصريف"
        Me.k_tasref.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.k_tasref.UseVisualStyleBackColor = True
        '
        'k_nosale
        '
        Me.k_nosale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_nosale.AutoSize = True
        Me.k_nosale.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_nosale.Location = New System.Drawing.Point(188, 216)
        Me.k_nosale.Name = "k_nosale"
        Me.k_nosale.Size = New System.Drawing.Size(178, 21)
        Me.k_nosale.TabIndex = 18
        Me.k_nosale.Text = "صنف خدمي ليس له رصيد"
        Me.k_nosale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.k_nosale.UseVisualStyleBackColor = True
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(177, 74)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(38, 24)
        Me.oto.TabIndex = 170
        Me.oto.Visible = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(368, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 35)
        Me.Label11.TabIndex = 169
        Me.Label11.Text = "كود مورد" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "رقم مصنعي"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_Figure
        '
        Me.k_Figure.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_Figure.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_Figure.Location = New System.Drawing.Point(221, 74)
        Me.k_Figure.Name = "k_Figure"
        Me.k_Figure.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_Figure.Size = New System.Drawing.Size(145, 24)
        Me.k_Figure.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label13.Location = New System.Drawing.Point(588, 215)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 17)
        Me.Label13.TabIndex = 168
        Me.Label13.Text = "الوزن"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_weight
        '
        Me.k_weight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_weight.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_weight.Location = New System.Drawing.Point(467, 209)
        Me.k_weight.Name = "k_weight"
        Me.k_weight.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_weight.Size = New System.Drawing.Size(119, 24)
        Me.k_weight.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(588, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 17)
        Me.Label10.TabIndex = 167
        Me.Label10.Text = "المقاس"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(588, 189)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 17)
        Me.Label9.TabIndex = 166
        Me.Label9.Text = "اللون"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_color
        '
        Me.k_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_color.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_color.Location = New System.Drawing.Point(467, 182)
        Me.k_color.Name = "k_color"
        Me.k_color.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_color.Size = New System.Drawing.Size(119, 24)
        Me.k_color.TabIndex = 10
        '
        'k_kind4
        '
        Me.k_kind4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_kind4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_kind4.FormattingEnabled = True
        Me.k_kind4.Location = New System.Drawing.Point(656, 209)
        Me.k_kind4.Name = "k_kind4"
        Me.k_kind4.Size = New System.Drawing.Size(138, 24)
        Me.k_kind4.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(797, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 17)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "تصنيف فرعي 3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_kind3
        '
        Me.k_kind3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_kind3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_kind3.FormattingEnabled = True
        Me.k_kind3.Location = New System.Drawing.Point(656, 182)
        Me.k_kind3.Name = "k_kind3"
        Me.k_kind3.Size = New System.Drawing.Size(138, 24)
        Me.k_kind3.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(797, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 17)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = "تصنيف فرعي 2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_kind2
        '
        Me.k_kind2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_kind2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_kind2.FormattingEnabled = True
        Me.k_kind2.Location = New System.Drawing.Point(656, 155)
        Me.k_kind2.Name = "k_kind2"
        Me.k_kind2.Size = New System.Drawing.Size(138, 24)
        Me.k_kind2.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(797, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 17)
        Me.Label5.TabIndex = 163
        Me.Label5.Text = "تصنيف فرعي 1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(797, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 17)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "الوصف"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_decrp
        '
        Me.k_decrp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_decrp.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_decrp.Location = New System.Drawing.Point(467, 101)
        Me.k_decrp.Name = "k_decrp"
        Me.k_decrp.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_decrp.Size = New System.Drawing.Size(327, 24)
        Me.k_decrp.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(797, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 17)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "اسم الصنف"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_name
        '
        Me.k_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_name.Location = New System.Drawing.Point(467, 74)
        Me.k_name.Name = "k_name"
        Me.k_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_name.Size = New System.Drawing.Size(327, 24)
        Me.k_name.TabIndex = 1
        '
        'k_kind1
        '
        Me.k_kind1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_kind1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_kind1.FormattingEnabled = True
        Me.k_kind1.Location = New System.Drawing.Point(656, 128)
        Me.k_kind1.Name = "k_kind1"
        Me.k_kind1.Size = New System.Drawing.Size(138, 24)
        Me.k_kind1.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(797, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 17)
        Me.Label6.TabIndex = 160
        Me.Label6.Text = "تصنيف أساسي"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(797, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 17)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "كود الصنف"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'k_code
        '
        Me.k_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code.Location = New System.Drawing.Point(649, 47)
        Me.k_code.Name = "k_code"
        Me.k_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_code.Size = New System.Drawing.Size(145, 24)
        Me.k_code.TabIndex = 0
        Me.k_code.TabStop = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(588, 137)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 17)
        Me.Label17.TabIndex = 174
        Me.Label17.Text = "موديل"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'model
        '
        Me.model.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.model.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.model.Location = New System.Drawing.Point(467, 128)
        Me.model.Name = "model"
        Me.model.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.model.Size = New System.Drawing.Size(119, 24)
        Me.model.TabIndex = 8
        '
        'Txte_image
        '
        Me.Txte_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txte_image.BackColor = System.Drawing.SystemColors.Control
        Me.Txte_image.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txte_image.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Txte_image.Location = New System.Drawing.Point(13, 253)
        Me.Txte_image.Name = "Txte_image"
        Me.Txte_image.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txte_image.Size = New System.Drawing.Size(173, 13)
        Me.Txte_image.TabIndex = 179
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'fullpath
        '
        Me.fullpath.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fullpath.BackColor = System.Drawing.SystemColors.Control
        Me.fullpath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.fullpath.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.fullpath.Location = New System.Drawing.Point(11, 230)
        Me.fullpath.Name = "fullpath"
        Me.fullpath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fullpath.Size = New System.Drawing.Size(173, 13)
        Me.fullpath.TabIndex = 235
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(369, 302)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 17)
        Me.Label18.TabIndex = 239
        Me.Label18.Text = "اسم المورد"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tas_ac_name
        '
        Me.tas_ac_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tas_ac_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tas_ac_name.Location = New System.Drawing.Point(39, 295)
        Me.tas_ac_name.Name = "tas_ac_name"
        Me.tas_ac_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tas_ac_name.Size = New System.Drawing.Size(327, 24)
        Me.tas_ac_name.TabIndex = 21
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.Location = New System.Drawing.Point(369, 275)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 17)
        Me.Label20.TabIndex = 238
        Me.Label20.Text = "كود المورد"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tas_ac_code
        '
        Me.tas_ac_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tas_ac_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tas_ac_code.Location = New System.Drawing.Point(221, 268)
        Me.tas_ac_code.Name = "tas_ac_code"
        Me.tas_ac_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tas_ac_code.Size = New System.Drawing.Size(145, 24)
        Me.tas_ac_code.TabIndex = 20
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList2.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList2.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList2.Images.SetKeyName(3, "add2.png")
        Me.ImageList2.Images.SetKeyName(4, "tick.png")
        Me.ImageList2.Images.SetKeyName(5, "printer.png")
        Me.ImageList2.Images.SetKeyName(6, "delete2.png")
        Me.ImageList2.Images.SetKeyName(7, "barcode.png")
        Me.ImageList2.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList2.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList2.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList2.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList2.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList2.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList2.Images.SetKeyName(14, "skins.png")
        Me.ImageList2.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList2.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList2.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList2.Images.SetKeyName(18, "gear.png")
        Me.ImageList2.Images.SetKeyName(19, "icons8-Cash in Hand-50.png")
        Me.ImageList2.Images.SetKeyName(20, "emotion_grin.png")
        Me.ImageList2.Images.SetKeyName(21, "icons8-Receive Cash-64.png")
        '
        'kham02
        '
        Me.kham02.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kham02.AutoSize = True
        Me.kham02.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.kham02.Location = New System.Drawing.Point(202, 191)
        Me.kham02.Name = "kham02"
        Me.kham02.Size = New System.Drawing.Size(164, 21)
        Me.kham02.TabIndex = 17
        Me.kham02.Text = "صنف خام لا يمكن صرفه"
        Me.kham02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.kham02.UseVisualStyleBackColor = True
        '
        'kham01
        '
        Me.kham01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kham01.DisplayMember = "صنف عادي"
        Me.kham01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.kham01.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.kham01.FormattingEnabled = True
        Me.kham01.Items.AddRange(New Object() {"صنف عادي", "صنف منتج", "خام إنتاج", "إنتاج فوري", "أصول"})
        Me.kham01.Location = New System.Drawing.Point(221, 162)
        Me.kham01.Name = "kham01"
        Me.kham01.Size = New System.Drawing.Size(145, 24)
        Me.kham01.TabIndex = 16
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(368, 169)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 17)
        Me.Label21.TabIndex = 243
        Me.Label21.Text = "فئة الصنف"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageKey = "Extras-1-(44).png"
        Me.Button8.ImageList = Me.ImageList1
        Me.Button8.Location = New System.Drawing.Point(126, 466)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(130, 39)
        Me.Button8.TabIndex = 244
        Me.Button8.TabStop = False
        Me.Button8.Text = "مكونات الصنف"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ImageKey = "bullet_arrow_right.png"
        Me.Button7.ImageList = Me.ImageList2
        Me.Button7.Location = New System.Drawing.Point(185, 268)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 24)
        Me.Button7.TabIndex = 240
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.ImageIndex = 22
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(127, 185)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 36)
        Me.Button4.TabIndex = 178
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.ImageIndex = 19
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(11, 185)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 36)
        Me.Button5.TabIndex = 177
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Pic1
        '
        Me.Pic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Location = New System.Drawing.Point(12, 47)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(159, 132)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 176
        Me.Pic1.TabStop = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageKey = "barcode.png"
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(602, 625)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(121, 40)
        Me.Button9.TabIndex = 43
        Me.Button9.TabStop = False
        Me.Button9.Text = "طباعة باركود"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 1
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(467, 625)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(121, 40)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "جديد"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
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
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 2
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(729, 625)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(164, 40)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "حفظ الصنف"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 20
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(12, 625)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 40)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.ImageIndex = 16
        Me.Button14.ImageList = Me.ImageList1
        Me.Button14.Location = New System.Drawing.Point(259, 466)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(88, 39)
        Me.Button14.TabIndex = 76
        Me.Button14.Text = "تعديل"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 4
        Me.Button13.ImageList = Me.ImageList1
        Me.Button13.Location = New System.Drawing.Point(350, 466)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(88, 39)
        Me.Button13.TabIndex = 22
        Me.Button13.Text = "جديد"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button15.ImageIndex = 10
        Me.Button15.ImageList = Me.ImageList1
        Me.Button15.Location = New System.Drawing.Point(12, 466)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(88, 39)
        Me.Button15.TabIndex = 77
        Me.Button15.Text = "حذف"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.UseVisualStyleBackColor = False
        '
        'mada
        '
        Me.mada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mada.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.mada.Location = New System.Drawing.Point(467, 238)
        Me.mada.Name = "mada"
        Me.mada.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.mada.Size = New System.Drawing.Size(327, 24)
        Me.mada.TabIndex = 7
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label22.Location = New System.Drawing.Point(797, 245)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(95, 17)
        Me.Label22.TabIndex = 246
        Me.Label22.Text = "مواد فعاله"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label23.Location = New System.Drawing.Point(368, 108)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 17)
        Me.Label23.TabIndex = 248
        Me.Label23.Text = "موقع التخزين"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label24.Location = New System.Drawing.Point(368, 135)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 17)
        Me.Label24.TabIndex = 250
        Me.Label24.Text = "موقع فرعي"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'place2
        '
        Me.place2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.place2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.place2.FormattingEnabled = True
        Me.place2.Location = New System.Drawing.Point(221, 128)
        Me.place2.Name = "place2"
        Me.place2.Size = New System.Drawing.Size(145, 24)
        Me.place2.TabIndex = 15
        '
        'place1
        '
        Me.place1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.place1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.place1.FormattingEnabled = True
        Me.place1.Location = New System.Drawing.Point(221, 101)
        Me.place1.Name = "place1"
        Me.place1.Size = New System.Drawing.Size(145, 24)
        Me.place1.TabIndex = 14
        '
        'Grp3
        '
        Me.Grp3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Grp3.Controls.Add(Me.shamel)
        Me.Grp3.Controls.Add(Me.Button6)
        Me.Grp3.Controls.Add(Me.Label19)
        Me.Grp3.Controls.Add(Me.tax)
        Me.Grp3.Controls.Add(Me.k_tax_valu)
        Me.Grp3.Location = New System.Drawing.Point(56, 521)
        Me.Grp3.Name = "Grp3"
        Me.Grp3.Size = New System.Drawing.Size(291, 95)
        Me.Grp3.TabIndex = 251
        Me.Grp3.TabStop = False
        Me.Grp3.Text = "الضريبة"
        '
        'shamel
        '
        Me.shamel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shamel.AutoSize = True
        Me.shamel.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.shamel.Location = New System.Drawing.Point(137, 69)
        Me.shamel.Name = "shamel"
        Me.shamel.Size = New System.Drawing.Size(129, 18)
        Me.shamel.TabIndex = 251
        Me.shamel.Text = "السعر شامل الضريبة"
        Me.shamel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.shamel.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(6, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 39)
        Me.Button6.TabIndex = 250
        Me.Button6.Text = "نسبة صفرية"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(148, 43)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(72, 14)
        Me.Label19.TabIndex = 247
        Me.Label19.Text = "نسبة الضريبة"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tax
        '
        Me.tax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax.AutoSize = True
        Me.tax.Checked = True
        Me.tax.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tax.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax.Location = New System.Drawing.Point(173, 18)
        Me.tax.Name = "tax"
        Me.tax.Size = New System.Drawing.Size(93, 18)
        Me.tax.TabIndex = 234
        Me.tax.Text = "خاضع للضريبة"
        Me.tax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tax.UseVisualStyleBackColor = True
        '
        'k_tax_valu
        '
        Me.k_tax_valu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_tax_valu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_tax_valu.Location = New System.Drawing.Point(226, 39)
        Me.k_tax_valu.Name = "k_tax_valu"
        Me.k_tax_valu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_tax_valu.Size = New System.Drawing.Size(40, 24)
        Me.k_tax_valu.TabIndex = 248
        Me.k_tax_valu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label25.Location = New System.Drawing.Point(307, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(62, 22)
        Me.Label25.TabIndex = 252
        Me.Label25.Text = "رقم خاص"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kinds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(910, 674)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Grp3)
        Me.Controls.Add(Me.place2)
        Me.Controls.Add(Me.place1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.mada)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.kham01)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.kham02)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.tas_ac_name)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tas_ac_code)
        Me.Controls.Add(Me.fullpath)
        Me.Controls.Add(Me.Txte_image)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.k_size)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.wasf)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.stopk)
        Me.Controls.Add(Me.k_tasref)
        Me.Controls.Add(Me.k_nosale)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.k_Figure)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.k_weight)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.k_color)
        Me.Controls.Add(Me.k_kind4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.k_kind3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.k_kind2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.k_decrp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.k_name)
        Me.Controls.Add(Me.k_kind1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.k_code)
        Me.Controls.Add(Me.a02)
        Me.Controls.Add(Me.dg1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.a01)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.model)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "kinds"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تكويد الأصناف"
        Me.Panel1.ResumeLayout(False)
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp3.ResumeLayout(False)
        Me.Grp3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents a01 As System.Windows.Forms.TextBox
    Friend WithEvents a02 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents dg1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents k_size As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents wasf As System.Windows.Forms.TextBox
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents stopk As System.Windows.Forms.CheckBox
    Friend WithEvents k_tasref As System.Windows.Forms.CheckBox
    Friend WithEvents k_nosale As System.Windows.Forms.CheckBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents k_Figure As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents k_weight As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents k_color As System.Windows.Forms.TextBox
    Friend WithEvents k_kind4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents k_kind3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents k_kind2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents k_decrp As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents k_name As System.Windows.Forms.TextBox
    Friend WithEvents k_kind1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents k_code As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents model As System.Windows.Forms.TextBox
    Friend WithEvents Txte_image As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fullpath As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tas_ac_name As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tas_ac_code As System.Windows.Forms.TextBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents kham02 As System.Windows.Forms.CheckBox
    Friend WithEvents kham01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents mada As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents place2 As System.Windows.Forms.ComboBox
    Friend WithEvents place1 As System.Windows.Forms.ComboBox
    Friend WithEvents m As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_u As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_code0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_nom0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_name0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_pasic0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_shad0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_barcode0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_uint_puy0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_price10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tak_date0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ehlak_per0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ehlak_asas0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_code_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_nom_gd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_name_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stor_id_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stor_name_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents first_count_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit_cost_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents les_count_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents raseed_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents raseed_date_dg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents raseed_tim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gor_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gor_id_ky As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lok As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents des As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents yr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents shamel As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tax As System.Windows.Forms.CheckBox
    Friend WithEvents k_tax_valu As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
