<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class all_kinds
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_kinds))
    Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
    Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
    Me.ListView1 = New System.Windows.Forms.ListView()
    Me.oto0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ac_kind = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ac_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_name0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.raseed = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.pric1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_uint_puy0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.av = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.last_puy = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.kind1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.kind2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.les_count = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.kham010 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_barcode0 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.s1 = New System.Windows.Forms.TextBox()
    Me.k_kind2 = New System.Windows.Forms.ComboBox()
    Me.k_kind1 = New System.Windows.Forms.ComboBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.ac_kind2 = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.s12 = New System.Windows.Forms.TextBox()
    Me.oto = New System.Windows.Forms.TextBox()
    Me.k_code = New System.Windows.Forms.TextBox()
    Me.List2 = New System.Windows.Forms.ListView()
    Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.Label7 = New System.Windows.Forms.Label()
    Me.units_list = New System.Windows.Forms.ListView()
    Me.oto1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_code1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_nom = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_shad = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_barcode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_uint_puy = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_price1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.k_unit_pasic = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
    Me.ProgBar = New System.Windows.Forms.ProgressBar()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Button12 = New System.Windows.Forms.Button()
    Me.Button14 = New System.Windows.Forms.Button()
    Me.Button11 = New System.Windows.Forms.Button()
    Me.Button10 = New System.Windows.Forms.Button()
    Me.Button9 = New System.Windows.Forms.Button()
    Me.Button8 = New System.Windows.Forms.Button()
    Me.Button7 = New System.Windows.Forms.Button()
    Me.Button6 = New System.Windows.Forms.Button()
    Me.Button4 = New System.Windows.Forms.Button()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.Button2 = New System.Windows.Forms.Button()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.estn = New System.Windows.Forms.CheckBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.ac_code0 = New System.Windows.Forms.TextBox()
    Me.coo = New System.Windows.Forms.Label()
    Me.kham01 = New System.Windows.Forms.ComboBox()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.Button13 = New System.Windows.Forms.Button()
    Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
    Me.Label8 = New System.Windows.Forms.Label()
    Me.mada = New System.Windows.Forms.TextBox()
    Me.Button15 = New System.Windows.Forms.Button()
    Me.Button16 = New System.Windows.Forms.Button()
    Me.Button17 = New System.Windows.Forms.Button()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.k_kind3 = New System.Windows.Forms.ComboBox()
    Me.Button18 = New System.Windows.Forms.Button()
    Me.Button19 = New System.Windows.Forms.Button()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.place1 = New System.Windows.Forms.ComboBox()
    Me.place2 = New System.Windows.Forms.ComboBox()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.k_Figure = New System.Windows.Forms.TextBox()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.wasf = New System.Windows.Forms.TextBox()
    Me.TreeView1 = New System.Windows.Forms.TreeView()
    Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
    Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
    Me.Button44 = New System.Windows.Forms.Button()
    Me.Button45 = New System.Windows.Forms.Button()
    Me.Button20 = New System.Windows.Forms.Button()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'ListView1
    '
    Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ListView1.BackColor = System.Drawing.SystemColors.Window
    Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto0, Me.ac_kind, Me.ac_code, Me.k_unit_name0, Me.raseed, Me.pric1, Me.k_uint_puy0, Me.av, Me.last_puy, Me.kind1, Me.kind2, Me.les_count, Me.kham010, Me.k_unit_barcode0})
    Me.ListView1.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.ListView1.ForeColor = System.Drawing.SystemColors.WindowFrame
    Me.ListView1.FullRowSelect = True
    Me.ListView1.GridLines = True
    Me.ListView1.Location = New System.Drawing.Point(206, 192)
    Me.ListView1.MultiSelect = False
    Me.ListView1.Name = "ListView1"
    Me.ListView1.RightToLeftLayout = True
    Me.ListView1.Size = New System.Drawing.Size(784, 300)
    Me.ListView1.TabIndex = 12
    Me.ListView1.UseCompatibleStateImageBehavior = False
    Me.ListView1.View = System.Windows.Forms.View.Details
    '
    'oto0
    '
    Me.oto0.Tag = "oto0"
    Me.oto0.Text = ""
    Me.oto0.Width = 0
    '
    'ac_kind
    '
    Me.ac_kind.Tag = "k_code"
    Me.ac_kind.Text = "رقم الصنف"
    Me.ac_kind.Width = 127
    '
    'ac_code
    '
    Me.ac_code.Tag = "k_name"
    Me.ac_code.Text = "اسم الصنف"
    Me.ac_code.Width = 241
    '
    'k_unit_name0
    '
    Me.k_unit_name0.Tag = "k_unit_name"
    Me.k_unit_name0.Text = "الوحدة"
    Me.k_unit_name0.Width = 50
    '
    'raseed
    '
    Me.raseed.Tag = "raseed"
    Me.raseed.Text = "الكمية المتاحة"
    Me.raseed.Width = 85
    '
    'pric1
    '
    Me.pric1.Tag = "k_unit_price1"
    Me.pric1.Text = "قيمة تقديرية"
    Me.pric1.Width = 75
    '
    'k_uint_puy0
    '
    Me.k_uint_puy0.Tag = "k_uint_puy0"
    Me.k_uint_puy0.Text = "سعر تكلفة"
    Me.k_uint_puy0.Width = 75
    '
    'av
    '
    Me.av.Tag = "av"
    Me.av.Text = "متوسط سعر التكلفة"
    Me.av.Width = 110
    '
    'last_puy
    '
    Me.last_puy.Tag = "last_puy"
    Me.last_puy.Text = "آخر سعر تكلفة"
    Me.last_puy.Width = 90
    '
    'kind1
    '
    Me.kind1.Tag = "kind1"
    Me.kind1.Text = "تصنيف 1"
    Me.kind1.Width = 100
    '
    'kind2
    '
    Me.kind2.Tag = "kind2"
    Me.kind2.Text = "تصنيف 2"
    Me.kind2.Width = 100
    '
    'les_count
    '
    Me.les_count.Tag = "les_count"
    Me.les_count.Text = "حد الطلب"
    '
    'kham010
    '
    Me.kham010.Tag = "kham010"
    Me.kham010.Text = "فئة الصنف"
    Me.kham010.Width = 70
    '
    'k_unit_barcode0
    '
    Me.k_unit_barcode0.Tag = "k_unit_barcode"
    Me.k_unit_barcode0.Text = "باركود"
    Me.k_unit_barcode0.Width = 0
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
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel1.Location = New System.Drawing.Point(0, 0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(1270, 36)
    Me.Panel1.TabIndex = 151
    '
    'Label1
    '
    Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("justagain DIN", 20.0!)
    Me.Label1.ForeColor = System.Drawing.Color.White
    Me.Label1.Location = New System.Drawing.Point(995, -2)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(275, 36)
    Me.Label1.TabIndex = 87
    Me.Label1.Text = "الأصناف - الأصول"
    '
    'Label12
    '
    Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label12.AutoSize = True
    Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label12.Location = New System.Drawing.Point(1189, 86)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(67, 14)
    Me.Label12.TabIndex = 153
    Me.Label12.Text = "بحث بالاسم"
    '
    's1
    '
    Me.s1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.s1.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.s1.Location = New System.Drawing.Point(1026, 81)
    Me.s1.Name = "s1"
    Me.s1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.s1.Size = New System.Drawing.Size(158, 22)
    Me.s1.TabIndex = 1
    '
    'k_kind2
    '
    Me.k_kind2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.k_kind2.BackColor = System.Drawing.SystemColors.Control
    Me.k_kind2.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.k_kind2.FormattingEnabled = True
    Me.k_kind2.Location = New System.Drawing.Point(555, 81)
    Me.k_kind2.Name = "k_kind2"
    Me.k_kind2.Size = New System.Drawing.Size(150, 22)
    Me.k_kind2.TabIndex = 7
    '
    'k_kind1
    '
    Me.k_kind1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.k_kind1.BackColor = System.Drawing.SystemColors.Control
    Me.k_kind1.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.k_kind1.FormattingEnabled = True
    Me.k_kind1.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
    Me.k_kind1.Location = New System.Drawing.Point(555, 53)
    Me.k_kind1.Name = "k_kind1"
    Me.k_kind1.Size = New System.Drawing.Size(150, 22)
    Me.k_kind1.TabIndex = 6
    '
    'Label4
    '
    Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label4.Location = New System.Drawing.Point(711, 55)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label4.Size = New System.Drawing.Size(86, 17)
    Me.Label4.TabIndex = 162
    Me.Label4.Text = "تصنيف اساسي"
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label5
    '
    Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label5.Location = New System.Drawing.Point(711, 86)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label5.Size = New System.Drawing.Size(86, 17)
    Me.Label5.TabIndex = 163
    Me.Label5.Text = "تصنيف فرعي 1"
    Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'ac_kind2
    '
    Me.ac_kind2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ac_kind2.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.ac_kind2.Location = New System.Drawing.Point(180, 72)
    Me.ac_kind2.Name = "ac_kind2"
    Me.ac_kind2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.ac_kind2.Size = New System.Drawing.Size(75, 24)
    Me.ac_kind2.TabIndex = 164
    Me.ac_kind2.Visible = False
    '
    'Label6
    '
    Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label6.Location = New System.Drawing.Point(938, 59)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(72, 14)
    Me.Label6.TabIndex = 166
    Me.Label6.Text = "بحث بالباركود"
    '
    's12
    '
    Me.s12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.s12.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.s12.Location = New System.Drawing.Point(801, 53)
    Me.s12.Name = "s12"
    Me.s12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.s12.Size = New System.Drawing.Size(131, 22)
    Me.s12.TabIndex = 3
    '
    'oto
    '
    Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.oto.Location = New System.Drawing.Point(180, 42)
    Me.oto.Name = "oto"
    Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.oto.Size = New System.Drawing.Size(75, 24)
    Me.oto.TabIndex = 167
    Me.oto.Visible = False
    '
    'k_code
    '
    Me.k_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.k_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.k_code.Location = New System.Drawing.Point(432, 603)
    Me.k_code.Name = "k_code"
    Me.k_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.k_code.Size = New System.Drawing.Size(75, 24)
    Me.k_code.TabIndex = 168
    Me.k_code.Visible = False
    '
    'List2
    '
    Me.List2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.List2.BackColor = System.Drawing.SystemColors.Window
    Me.List2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
    Me.List2.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.List2.ForeColor = System.Drawing.SystemColors.WindowFrame
    Me.List2.FullRowSelect = True
    Me.List2.GridLines = True
    Me.List2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem23})
    Me.List2.Location = New System.Drawing.Point(995, 516)
    Me.List2.MultiSelect = False
    Me.List2.Name = "List2"
    Me.List2.RightToLeftLayout = True
    Me.List2.Size = New System.Drawing.Size(262, 111)
    Me.List2.TabIndex = 173
    Me.List2.UseCompatibleStateImageBehavior = False
    Me.List2.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader5
    '
    Me.ColumnHeader5.Text = "المخزن"
    Me.ColumnHeader5.Width = 100
    '
    'ColumnHeader6
    '
    Me.ColumnHeader6.Text = "الكمية"
    Me.ColumnHeader6.Width = 70
    '
    'ColumnHeader7
    '
    Me.ColumnHeader7.Text = "محجوزة"
    Me.ColumnHeader7.Width = 70
    '
    'Label7
    '
    Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label7.AutoSize = True
    Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
    Me.Label7.Location = New System.Drawing.Point(1044, 496)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(215, 17)
    Me.Label7.TabIndex = 174
    Me.Label7.Text = "الكميات الحالية للأصناف في المخازن"
    '
    'units_list
    '
    Me.units_list.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.units_list.BackColor = System.Drawing.SystemColors.Window
    Me.units_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto1, Me.k_code1, Me.k_unit_nom, Me.k_unit_name, Me.k_unit_shad, Me.k_unit_barcode, Me.k_uint_puy, Me.k_unit_price1, Me.k_unit_pasic})
    Me.units_list.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.units_list.ForeColor = System.Drawing.SystemColors.WindowFrame
    Me.units_list.FullRowSelect = True
    Me.units_list.GridLines = True
    Me.units_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem24})
    Me.units_list.Location = New System.Drawing.Point(206, 514)
    Me.units_list.MultiSelect = False
    Me.units_list.Name = "units_list"
    Me.units_list.RightToLeftLayout = True
    Me.units_list.Size = New System.Drawing.Size(784, 113)
    Me.units_list.TabIndex = 175
    Me.units_list.UseCompatibleStateImageBehavior = False
    Me.units_list.View = System.Windows.Forms.View.Details
    '
    'oto1
    '
    Me.oto1.Width = 0
    '
    'k_code1
    '
    Me.k_code1.Width = 0
    '
    'k_unit_nom
    '
    Me.k_unit_nom.Text = "م"
    Me.k_unit_nom.Width = 20
    '
    'k_unit_name
    '
    Me.k_unit_name.Text = "الوحدة"
    Me.k_unit_name.Width = 70
    '
    'k_unit_shad
    '
    Me.k_unit_shad.Text = "الباكج-الشد"
    Me.k_unit_shad.Width = 80
    '
    'k_unit_barcode
    '
    Me.k_unit_barcode.Text = "رقم الباركود"
    Me.k_unit_barcode.Width = 357
    '
    'k_uint_puy
    '
    Me.k_uint_puy.Text = "التكلفة"
    Me.k_uint_puy.Width = 74
    '
    'k_unit_price1
    '
    Me.k_unit_price1.Text = "قيمة تقديرية"
    Me.k_unit_price1.Width = 77
    '
    'k_unit_pasic
    '
    Me.k_unit_pasic.Text = "أساسية"
    '
    'ProgBar
    '
    Me.ProgBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ProgBar.Location = New System.Drawing.Point(206, 179)
    Me.ProgBar.Name = "ProgBar"
    Me.ProgBar.Size = New System.Drawing.Size(782, 10)
    Me.ProgBar.TabIndex = 177
    '
    'Label2
    '
    Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.5!)
    Me.Label2.ForeColor = System.Drawing.Color.Maroon
    Me.Label2.Location = New System.Drawing.Point(265, 143)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label2.Size = New System.Drawing.Size(357, 15)
    Me.Label2.TabIndex = 178
    Me.Label2.Text = "ربما تجد بعض البطئ مع العمل عبر الانترنت . حيث يتم حساب كمية كبيرة من البيانات"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Button12
    '
    Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button12.BackColor = System.Drawing.SystemColors.Control
    Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button12.FlatAppearance.BorderSize = 0
    Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button12.ImageIndex = 5
    Me.Button12.ImageList = Me.ImageList1
    Me.Button12.Location = New System.Drawing.Point(628, 143)
    Me.Button12.Name = "Button12"
    Me.Button12.Size = New System.Drawing.Size(238, 33)
    Me.Button12.TabIndex = 176
    Me.Button12.Text = "عرض الأصناف التي وصلت حد الطلب"
    Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button12.UseVisualStyleBackColor = False
    '
    'Button14
    '
    Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button14.BackColor = System.Drawing.SystemColors.Control
    Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button14.ImageIndex = 20
    Me.Button14.ImageList = Me.ImageList1
    Me.Button14.Location = New System.Drawing.Point(995, 395)
    Me.Button14.Name = "Button14"
    Me.Button14.Size = New System.Drawing.Size(262, 39)
    Me.Button14.TabIndex = 172
    Me.Button14.Text = "تقرير شحنة"
    Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button14.UseVisualStyleBackColor = False
    '
    'Button11
    '
    Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button11.BackColor = System.Drawing.SystemColors.Control
    Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button11.ImageIndex = 20
    Me.Button11.ImageList = Me.ImageList1
    Me.Button11.Location = New System.Drawing.Point(995, 350)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(141, 39)
    Me.Button11.TabIndex = 169
    Me.Button11.Text = "تقرير حركة مخزن"
    Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button11.UseVisualStyleBackColor = False
    '
    'Button10
    '
    Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button10.ImageIndex = 0
    Me.Button10.ImageList = Me.ImageList1
    Me.Button10.Location = New System.Drawing.Point(10, 42)
    Me.Button10.Name = "Button10"
    Me.Button10.Size = New System.Drawing.Size(113, 44)
    Me.Button10.TabIndex = 13
    Me.Button10.Text = "إغلاق"
    Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button10.UseVisualStyleBackColor = True
    '
    'Button9
    '
    Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button9.FlatAppearance.BorderSize = 0
    Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button9.ImageIndex = 5
    Me.Button9.ImageList = Me.ImageList1
    Me.Button9.Location = New System.Drawing.Point(872, 143)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(118, 33)
    Me.Button9.TabIndex = 12
    Me.Button9.Text = "عرض"
    Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button9.UseVisualStyleBackColor = False
    '
    'Button8
    '
    Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button8.BackColor = System.Drawing.SystemColors.Control
    Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button8.ImageIndex = 20
    Me.Button8.ImageList = Me.ImageList1
    Me.Button8.Location = New System.Drawing.Point(995, 305)
    Me.Button8.Name = "Button8"
    Me.Button8.Size = New System.Drawing.Size(262, 39)
    Me.Button8.TabIndex = 12
    Me.Button8.Text = "تقرير محتويات مخزن - الأرصده الحاليه"
    Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button8.UseVisualStyleBackColor = False
    '
    'Button7
    '
    Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button7.BackColor = System.Drawing.SystemColors.Control
    Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button7.ImageIndex = 20
    Me.Button7.ImageList = Me.ImageList1
    Me.Button7.Location = New System.Drawing.Point(1145, 350)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(112, 39)
    Me.Button7.TabIndex = 11
    Me.Button7.Text = "حركة صنف"
    Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button7.UseVisualStyleBackColor = False
    '
    'Button6
    '
    Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button6.BackColor = System.Drawing.SystemColors.Control
    Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button6.ImageIndex = 18
    Me.Button6.ImageList = Me.ImageList1
    Me.Button6.Location = New System.Drawing.Point(995, 260)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(262, 39)
    Me.Button6.TabIndex = 10
    Me.Button6.Text = "طباعة قائمة الأصناف - الأصول"
    Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button6.UseVisualStyleBackColor = False
    '
    'Button4
    '
    Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button4.BackColor = System.Drawing.SystemColors.Control
    Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
    Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopRight
    Me.Button4.ImageIndex = 21
    Me.Button4.ImageList = Me.ImageList1
    Me.Button4.Location = New System.Drawing.Point(995, 440)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(126, 52)
    Me.Button4.TabIndex = 9
    Me.Button4.Text = "طباعة" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ملصقات باركود"
    Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button4.UseVisualStyleBackColor = False
    '
    'Button3
    '
    Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button3.BackColor = System.Drawing.SystemColors.Control
    Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
    Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Button3.ImageIndex = 4
    Me.Button3.ImageList = Me.ImageList1
    Me.Button3.Location = New System.Drawing.Point(1170, 193)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(87, 61)
    Me.Button3.TabIndex = 5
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
    Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
    Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Button2.ImageIndex = 16
    Me.Button2.ImageList = Me.ImageList1
    Me.Button2.Location = New System.Drawing.Point(1083, 193)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(82, 61)
    Me.Button2.TabIndex = 6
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
    Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
    Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Button1.ImageIndex = 10
    Me.Button1.ImageList = Me.ImageList1
    Me.Button1.Location = New System.Drawing.Point(996, 193)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(82, 61)
    Me.Button1.TabIndex = 7
    Me.Button1.Text = "حذف"
    Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.Button1.UseVisualStyleBackColor = False
    '
    'estn
    '
    Me.estn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.estn.AutoSize = True
    Me.estn.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.estn.Location = New System.Drawing.Point(387, 158)
    Me.estn.Name = "estn"
    Me.estn.Size = New System.Drawing.Size(235, 18)
    Me.estn.TabIndex = 179
    Me.estn.Text = "إظهار الكمية المتاحة والمتوسطات السعرية"
    Me.estn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.estn.UseVisualStyleBackColor = True
    '
    'Label3
    '
    Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label3.Location = New System.Drawing.Point(1189, 58)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(60, 14)
    Me.Label3.TabIndex = 181
    Me.Label3.Text = "بحث بالكود"
    '
    'ac_code0
    '
    Me.ac_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.ac_code0.Location = New System.Drawing.Point(1026, 53)
    Me.ac_code0.Name = "ac_code0"
    Me.ac_code0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.ac_code0.Size = New System.Drawing.Size(158, 22)
    Me.ac_code0.TabIndex = 0
    '
    'coo
    '
    Me.coo.AutoSize = True
    Me.coo.Font = New System.Drawing.Font("Tahoma", 10.0!)
    Me.coo.Location = New System.Drawing.Point(206, 159)
    Me.coo.Name = "coo"
    Me.coo.Size = New System.Drawing.Size(16, 17)
    Me.coo.TabIndex = 182
    Me.coo.Text = "0"
    '
    'kham01
    '
    Me.kham01.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.kham01.BackColor = System.Drawing.SystemColors.Control
    Me.kham01.DisplayMember = "صنف عادي"
    Me.kham01.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.kham01.FormattingEnabled = True
    Me.kham01.Items.AddRange(New Object() {"صنف عادي", "صنف منتج", "خام إنتاج", "إنتاج فوري", "أصول"})
    Me.kham01.Location = New System.Drawing.Point(1053, 109)
    Me.kham01.Name = "kham01"
    Me.kham01.Size = New System.Drawing.Size(131, 22)
    Me.kham01.TabIndex = 2
    '
    'Label21
    '
    Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label21.Location = New System.Drawing.Point(1186, 114)
    Me.Label21.Name = "Label21"
    Me.Label21.Size = New System.Drawing.Size(75, 17)
    Me.Label21.TabIndex = 245
    Me.Label21.Text = "فئة الصنف"
    Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Button13
    '
    Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button13.BackColor = System.Drawing.Color.Gainsboro
    Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button13.FlatAppearance.BorderSize = 0
    Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button13.ImageIndex = 0
    Me.Button13.ImageList = Me.ImageList3
    Me.Button13.Location = New System.Drawing.Point(1026, 110)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(25, 21)
    Me.Button13.TabIndex = 246
    Me.Button13.TabStop = False
    Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button13.UseVisualStyleBackColor = False
    '
    'ImageList3
    '
    Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList3.Images.SetKeyName(0, "Delete-16.png")
    '
    'Label8
    '
    Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label8.AutoSize = True
    Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label8.Location = New System.Drawing.Point(938, 87)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(72, 14)
    Me.Label8.TabIndex = 248
    Me.Label8.Text = "المادة الفعالة"
    '
    'mada
    '
    Me.mada.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.mada.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.mada.Location = New System.Drawing.Point(801, 81)
    Me.mada.Name = "mada"
    Me.mada.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.mada.Size = New System.Drawing.Size(131, 22)
    Me.mada.TabIndex = 4
    '
    'Button15
    '
    Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button15.BackColor = System.Drawing.Color.Gainsboro
    Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button15.FlatAppearance.BorderSize = 0
    Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button15.ImageIndex = 0
    Me.Button15.ImageList = Me.ImageList3
    Me.Button15.Location = New System.Drawing.Point(527, 54)
    Me.Button15.Name = "Button15"
    Me.Button15.Size = New System.Drawing.Size(25, 21)
    Me.Button15.TabIndex = 249
    Me.Button15.TabStop = False
    Me.Button15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button15.UseVisualStyleBackColor = False
    '
    'Button16
    '
    Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button16.BackColor = System.Drawing.Color.Gainsboro
    Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button16.FlatAppearance.BorderSize = 0
    Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button16.ImageIndex = 0
    Me.Button16.ImageList = Me.ImageList3
    Me.Button16.Location = New System.Drawing.Point(527, 80)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(25, 21)
    Me.Button16.TabIndex = 250
    Me.Button16.TabStop = False
    Me.Button16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button16.UseVisualStyleBackColor = False
    '
    'Button17
    '
    Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button17.BackColor = System.Drawing.Color.Gainsboro
    Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button17.FlatAppearance.BorderSize = 0
    Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button17.ImageIndex = 0
    Me.Button17.ImageList = Me.ImageList3
    Me.Button17.Location = New System.Drawing.Point(527, 109)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(25, 21)
    Me.Button17.TabIndex = 253
    Me.Button17.TabStop = False
    Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button17.UseVisualStyleBackColor = False
    '
    'Label9
    '
    Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label9.Location = New System.Drawing.Point(711, 114)
    Me.Label9.Name = "Label9"
    Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label9.Size = New System.Drawing.Size(86, 17)
    Me.Label9.TabIndex = 252
    Me.Label9.Text = "تصنيف فرعي 2"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'k_kind3
    '
    Me.k_kind3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.k_kind3.BackColor = System.Drawing.SystemColors.Control
    Me.k_kind3.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.k_kind3.FormattingEnabled = True
    Me.k_kind3.Location = New System.Drawing.Point(555, 109)
    Me.k_kind3.Name = "k_kind3"
    Me.k_kind3.Size = New System.Drawing.Size(150, 22)
    Me.k_kind3.TabIndex = 8
    '
    'Button18
    '
    Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button18.BackColor = System.Drawing.Color.Gainsboro
    Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button18.FlatAppearance.BorderSize = 0
    Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button18.ImageIndex = 0
    Me.Button18.ImageList = Me.ImageList3
    Me.Button18.Location = New System.Drawing.Point(261, 81)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(25, 21)
    Me.Button18.TabIndex = 259
    Me.Button18.TabStop = False
    Me.Button18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button18.UseVisualStyleBackColor = False
    '
    'Button19
    '
    Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Button19.BackColor = System.Drawing.Color.Gainsboro
    Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button19.FlatAppearance.BorderSize = 0
    Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
    Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
    Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button19.ImageIndex = 0
    Me.Button19.ImageList = Me.ImageList3
    Me.Button19.Location = New System.Drawing.Point(261, 53)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(25, 21)
    Me.Button19.TabIndex = 258
    Me.Button19.TabStop = False
    Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button19.UseVisualStyleBackColor = False
    '
    'Label10
    '
    Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label10.Location = New System.Drawing.Point(441, 85)
    Me.Label10.Name = "Label10"
    Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label10.Size = New System.Drawing.Size(76, 17)
    Me.Label10.TabIndex = 257
    Me.Label10.Text = "موقع فرعي"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label11
    '
    Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label11.Location = New System.Drawing.Point(441, 54)
    Me.Label11.Name = "Label11"
    Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Label11.Size = New System.Drawing.Size(76, 17)
    Me.Label11.TabIndex = 256
    Me.Label11.Text = "موقع التخزين"
    Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'place1
    '
    Me.place1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.place1.BackColor = System.Drawing.SystemColors.Control
    Me.place1.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.place1.FormattingEnabled = True
    Me.place1.Items.AddRange(New Object() {"كل الحسابات", "العملاء فقط", "الموردين فقط", "مندوبين المبيعات فقط", "الحسابات الأخرى فقط"})
    Me.place1.Location = New System.Drawing.Point(289, 52)
    Me.place1.Name = "place1"
    Me.place1.Size = New System.Drawing.Size(150, 22)
    Me.place1.TabIndex = 9
    '
    'place2
    '
    Me.place2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.place2.BackColor = System.Drawing.SystemColors.Control
    Me.place2.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.place2.FormattingEnabled = True
    Me.place2.Location = New System.Drawing.Point(289, 80)
    Me.place2.Name = "place2"
    Me.place2.Size = New System.Drawing.Size(150, 22)
    Me.place2.TabIndex = 10
    '
    'Label13
    '
    Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label13.AutoSize = True
    Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label13.Location = New System.Drawing.Point(938, 114)
    Me.Label13.Name = "Label13"
    Me.Label13.Size = New System.Drawing.Size(79, 14)
    Me.Label13.TabIndex = 261
    Me.Label13.Text = "الرقم المصنعي"
    '
    'k_Figure
    '
    Me.k_Figure.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.k_Figure.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.k_Figure.Location = New System.Drawing.Point(801, 108)
    Me.k_Figure.Name = "k_Figure"
    Me.k_Figure.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.k_Figure.Size = New System.Drawing.Size(131, 22)
    Me.k_Figure.TabIndex = 5
    '
    'Label14
    '
    Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label14.AutoSize = True
    Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.Label14.Location = New System.Drawing.Point(441, 114)
    Me.Label14.Name = "Label14"
    Me.Label14.Size = New System.Drawing.Size(82, 14)
    Me.Label14.TabIndex = 263
    Me.Label14.Text = "الوصف الإضافي"
    '
    'wasf
    '
    Me.wasf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.wasf.Font = New System.Drawing.Font("Tahoma", 9.0!)
    Me.wasf.Location = New System.Drawing.Point(261, 108)
    Me.wasf.Name = "wasf"
    Me.wasf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.wasf.Size = New System.Drawing.Size(178, 22)
    Me.wasf.TabIndex = 11
    '
    'TreeView1
    '
    Me.TreeView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.TreeView1.BackColor = System.Drawing.Color.WhiteSmoke
    Me.TreeView1.Cursor = System.Windows.Forms.Cursors.Default
    Me.TreeView1.FullRowSelect = True
    Me.TreeView1.HotTracking = True
    Me.TreeView1.ItemHeight = 22
    Me.TreeView1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.TreeView1.Location = New System.Drawing.Point(10, 179)
    Me.TreeView1.Name = "TreeView1"
    Me.TreeView1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TreeView1.RightToLeftLayout = True
    Me.TreeView1.Size = New System.Drawing.Size(194, 448)
    Me.TreeView1.TabIndex = 266
    '
    'ImageList2
    '
    Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList2.Images.SetKeyName(0, "BO_Category.png")
    Me.ImageList2.Images.SetKeyName(1, "Other_32x32.png")
    Me.ImageList2.Images.SetKeyName(2, "folders.png")
    Me.ImageList2.Images.SetKeyName(3, "create-pressed.png")
    Me.ImageList2.Images.SetKeyName(4, "folders_explorer.png")
    Me.ImageList2.Images.SetKeyName(5, "Action_Inline_Edit.png")
    Me.ImageList2.Images.SetKeyName(6, "ModelEditor_Action_Schema.ico")
    Me.ImageList2.Images.SetKeyName(7, "Action_WindowList.png")
    Me.ImageList2.Images.SetKeyName(8, "Action_Open_12x12.png")
    Me.ImageList2.Images.SetKeyName(9, "favicon.ico")
    Me.ImageList2.Images.SetKeyName(10, "icons8-level-1-50.png")
    Me.ImageList2.Images.SetKeyName(11, "icons8-level-2-50.png")
    Me.ImageList2.Images.SetKeyName(12, "icons8-circled-3-c-50.png")
    '
    'ImageList4
    '
    Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
    Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
    Me.ImageList4.Images.SetKeyName(0, "sheduled_task.png")
    Me.ImageList4.Images.SetKeyName(1, "Circled Play-48.png")
    Me.ImageList4.Images.SetKeyName(2, "Stop Sign-48.png")
    Me.ImageList4.Images.SetKeyName(3, "Circled Pause Filled-50.png")
    Me.ImageList4.Images.SetKeyName(4, "navigate_right2.png")
    Me.ImageList4.Images.SetKeyName(5, "Circled Play-482.png")
    Me.ImageList4.Images.SetKeyName(6, "link_add (2).png")
    Me.ImageList4.Images.SetKeyName(7, "Flow Chart-203.png")
    Me.ImageList4.Images.SetKeyName(8, "Genealogy-202.png")
    Me.ImageList4.Images.SetKeyName(9, "One Way Transition-16.png")
    Me.ImageList4.Images.SetKeyName(10, "red_line.png")
    '
    'Button44
    '
    Me.Button44.BackColor = System.Drawing.Color.Transparent
    Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button44.FlatAppearance.BorderSize = 0
    Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button44.ImageIndex = 8
    Me.Button44.ImageList = Me.ImageList4
    Me.Button44.Location = New System.Drawing.Point(10, 150)
    Me.Button44.Name = "Button44"
    Me.Button44.Size = New System.Drawing.Size(28, 23)
    Me.Button44.TabIndex = 287
    Me.Button44.UseVisualStyleBackColor = False
    '
    'Button45
    '
    Me.Button45.BackColor = System.Drawing.Color.Transparent
    Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button45.FlatAppearance.BorderSize = 0
    Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button45.ImageIndex = 7
    Me.Button45.ImageList = Me.ImageList4
    Me.Button45.Location = New System.Drawing.Point(8, 121)
    Me.Button45.Name = "Button45"
    Me.Button45.Size = New System.Drawing.Size(28, 23)
    Me.Button45.TabIndex = 286
    Me.Button45.UseVisualStyleBackColor = False
    '
    'Button20
    '
    Me.Button20.BackColor = System.Drawing.Color.Transparent
    Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button20.FlatAppearance.BorderSize = 0
    Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.Button20.ImageIndex = 10
    Me.Button20.ImageList = Me.ImageList4
    Me.Button20.Location = New System.Drawing.Point(44, 150)
    Me.Button20.Name = "Button20"
    Me.Button20.Size = New System.Drawing.Size(160, 23)
    Me.Button20.TabIndex = 289
    Me.Button20.Text = "عرض الشجرة للتصنيف"
    Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button20.UseVisualStyleBackColor = False
    '
    'all_kinds
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(1270, 639)
    Me.Controls.Add(Me.Button20)
    Me.Controls.Add(Me.Button44)
    Me.Controls.Add(Me.Button45)
    Me.Controls.Add(Me.Label14)
    Me.Controls.Add(Me.wasf)
    Me.Controls.Add(Me.Label13)
    Me.Controls.Add(Me.k_Figure)
    Me.Controls.Add(Me.Button18)
    Me.Controls.Add(Me.Button19)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.Label11)
    Me.Controls.Add(Me.place1)
    Me.Controls.Add(Me.place2)
    Me.Controls.Add(Me.Button17)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.k_kind3)
    Me.Controls.Add(Me.Button16)
    Me.Controls.Add(Me.Button15)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.mada)
    Me.Controls.Add(Me.Button12)
    Me.Controls.Add(Me.Button9)
    Me.Controls.Add(Me.Button13)
    Me.Controls.Add(Me.kham01)
    Me.Controls.Add(Me.Label21)
    Me.Controls.Add(Me.coo)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.ac_code0)
    Me.Controls.Add(Me.estn)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.ProgBar)
    Me.Controls.Add(Me.units_list)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.List2)
    Me.Controls.Add(Me.Button14)
    Me.Controls.Add(Me.Button11)
    Me.Controls.Add(Me.k_code)
    Me.Controls.Add(Me.oto)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.s12)
    Me.Controls.Add(Me.ac_kind2)
    Me.Controls.Add(Me.Button10)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.k_kind1)
    Me.Controls.Add(Me.k_kind2)
    Me.Controls.Add(Me.Label12)
    Me.Controls.Add(Me.s1)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.Button7)
    Me.Controls.Add(Me.Button6)
    Me.Controls.Add(Me.Button4)
    Me.Controls.Add(Me.Button3)
    Me.Controls.Add(Me.Button2)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.ListView1)
    Me.Controls.Add(Me.Button8)
    Me.Controls.Add(Me.TreeView1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "all_kinds"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.Text = "اصناف البضاعة"
    Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents ListView1 As System.Windows.Forms.ListView
  Friend WithEvents ac_kind As System.Windows.Forms.ColumnHeader
  Friend WithEvents ac_code As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_name0 As System.Windows.Forms.ColumnHeader
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents Button6 As System.Windows.Forms.Button
  Friend WithEvents Button7 As System.Windows.Forms.Button
  Friend WithEvents Button8 As System.Windows.Forms.Button
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label12 As System.Windows.Forms.Label
  Friend WithEvents s1 As System.Windows.Forms.TextBox
  Friend WithEvents k_kind2 As System.Windows.Forms.ComboBox
  Friend WithEvents Button9 As System.Windows.Forms.Button
  Friend WithEvents k_kind1 As System.Windows.Forms.ComboBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
  Friend WithEvents raseed As System.Windows.Forms.ColumnHeader
  Friend WithEvents pric1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents Button10 As System.Windows.Forms.Button
  Friend WithEvents ac_kind2 As System.Windows.Forms.TextBox
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents s12 As System.Windows.Forms.TextBox
  Friend WithEvents oto0 As System.Windows.Forms.ColumnHeader
  Friend WithEvents oto As System.Windows.Forms.TextBox
  Friend WithEvents av As System.Windows.Forms.ColumnHeader
  Friend WithEvents last_puy As System.Windows.Forms.ColumnHeader
  Friend WithEvents kind1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents kind2 As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_code As System.Windows.Forms.TextBox
  Friend WithEvents Button11 As System.Windows.Forms.Button
  Friend WithEvents Button14 As System.Windows.Forms.Button
  Friend WithEvents List2 As System.Windows.Forms.ListView
  Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
  Friend WithEvents Label7 As System.Windows.Forms.Label
  Friend WithEvents units_list As System.Windows.Forms.ListView
  Friend WithEvents oto1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_code1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_nom As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_name As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_shad As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_barcode As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_price1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_uint_puy As System.Windows.Forms.ColumnHeader
  Friend WithEvents k_unit_pasic As System.Windows.Forms.ColumnHeader
  Friend WithEvents les_count As System.Windows.Forms.ColumnHeader
  Friend WithEvents Button12 As System.Windows.Forms.Button
  Friend WithEvents ProgBar As System.Windows.Forms.ProgressBar
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents k_uint_puy0 As System.Windows.Forms.ColumnHeader
  Friend WithEvents estn As System.Windows.Forms.CheckBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents ac_code0 As System.Windows.Forms.TextBox
  Friend WithEvents coo As System.Windows.Forms.Label
  Friend WithEvents kham01 As System.Windows.Forms.ComboBox
  Friend WithEvents Label21 As System.Windows.Forms.Label
  Friend WithEvents Button13 As System.Windows.Forms.Button
  Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
  Friend WithEvents kham010 As System.Windows.Forms.ColumnHeader
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents mada As System.Windows.Forms.TextBox
  Friend WithEvents Button15 As System.Windows.Forms.Button
  Friend WithEvents Button16 As System.Windows.Forms.Button
  Friend WithEvents Button17 As System.Windows.Forms.Button
  Friend WithEvents Label9 As System.Windows.Forms.Label
  Friend WithEvents k_kind3 As System.Windows.Forms.ComboBox
  Friend WithEvents Button18 As System.Windows.Forms.Button
  Friend WithEvents Button19 As System.Windows.Forms.Button
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents Label11 As System.Windows.Forms.Label
  Friend WithEvents place1 As System.Windows.Forms.ComboBox
  Friend WithEvents place2 As System.Windows.Forms.ComboBox
  Friend WithEvents Label13 As System.Windows.Forms.Label
  Friend WithEvents k_Figure As System.Windows.Forms.TextBox
  Friend WithEvents Label14 As System.Windows.Forms.Label
  Friend WithEvents wasf As System.Windows.Forms.TextBox
  Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
  Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
  Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
  Friend WithEvents Button44 As System.Windows.Forms.Button
  Friend WithEvents Button45 As System.Windows.Forms.Button
  Friend WithEvents Button20 As System.Windows.Forms.Button
  Friend WithEvents k_unit_barcode0 As System.Windows.Forms.ColumnHeader
End Class
