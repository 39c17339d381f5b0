Partial Class props
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(props))
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node2")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1", New System.Windows.Forms.TreeNode() {TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node0", New System.Windows.Forms.TreeNode() {TreeNode5})
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node2")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1", New System.Windows.Forms.TreeNode() {TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node0", New System.Windows.Forms.TreeNode() {TreeNode8})
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.bak = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.img_path = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.curncy = New System.Windows.Forms.TextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.sub_curncy = New System.Windows.Forms.TextBox()
        Me.nombers = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.a4 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.units_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.a1 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.stors_list = New System.Windows.Forms.ListView()
        Me.oto1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stor_id = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.stor_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AccID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.stor_id0 = New System.Windows.Forms.TextBox()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.NavigationPane1 = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ameen = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.moder = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.edara = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.wezara = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.taz = New System.Windows.Forms.TextBox()
        Me.Txte_image = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.copmpany_e = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.v_hed_3 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.v_hed_2 = New System.Windows.Forms.CheckBox()
        Me.v_hed_1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.ete = New System.Windows.Forms.TextBox()
        Me.copmpany_a = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.eta = New System.Windows.Forms.TextBox()
        Me.NavigationPage3 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.use_server_date = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.share_on = New System.Windows.Forms.CheckBox()
        Me.date_kind = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.fasl = New System.Windows.Forms.CheckBox()
        Me.rassed = New System.Windows.Forms.CheckBox()
        Me.separeat = New System.Windows.Forms.CheckBox()
        Me.NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.acount2 = New System.Windows.Forms.TextBox()
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.a3 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.users_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.NavigationPage7 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tax_valu = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tax_ok = New System.Windows.Forms.CheckBox()
        Me.use_serial = New System.Windows.Forms.CheckBox()
        Me.g_cost = New DevExpress.XtraEditors.RadioGroup()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.p_cost = New DevExpress.XtraEditors.RadioGroup()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NavigationPage8 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.u_nom0 = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.a_k = New System.Windows.Forms.TextBox()
        Me.aksam_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.a_e = New System.Windows.Forms.TextBox()
        Me.edarat_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.emplo_list = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.u_nom = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.TreeListColumn1 = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.toolStripMenuItem0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.اختيارالمجلدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Pafull_path = New System.Windows.Forms.TextBox()
        Me.UseFullPath = New System.Windows.Forms.CheckBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.full_path = New System.Windows.Forms.TextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.hala = New System.Windows.Forms.Label()
        Me.id = New System.Windows.Forms.TextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.p_id = New System.Windows.Forms.TextBox()
        Me.w_s = New DevExpress.XtraEditors.TextEdit()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.NavigationPage6 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.l_dell = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.AspapTree = New System.Windows.Forms.TreeView()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sa_e = New System.Windows.Forms.TextBox()
        Me.ListAspap = New System.Windows.Forms.ListView()
        Me.sk_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sk_kind = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sk_main_sap = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.sk_sub_sap = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.NavigationPage9 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.sarf_taz = New System.Windows.Forms.TextBox()
        Me.edafa_taz = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPane1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.NavigationPage4.SuspendLayout()
        Me.NavigationPage5.SuspendLayout()
        Me.NavigationPage7.SuspendLayout()
        CType(Me.g_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage8.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.w_s.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPage6.SuspendLayout()
        Me.NavigationPage9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1031, 43)
        Me.Panel1.TabIndex = 19
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(729, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(290, 36)
        Me.Label20.TabIndex = 89
        Me.Label20.Text = "الإعدادات الأساسية للبرنامج "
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
        Me.ImageList1.Images.SetKeyName(22, "gear.png")
        Me.ImageList1.Images.SetKeyName(23, "barcode.png")
        Me.ImageList1.Images.SetKeyName(24, "sallary_deferrais.png")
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
        Me.Button1.Location = New System.Drawing.Point(185, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 39)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "حفظ و إغلاق "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.bak)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.img_path)
        Me.GroupBox1.Location = New System.Drawing.Point(335, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 105)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "مسارات"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(367, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 14)
        Me.Label10.TabIndex = 252
        Me.Label10.Text = "النسخة الإحتياطية"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button18.ImageList = Me.ImageList1
        Me.Button18.Location = New System.Drawing.Point(23, 59)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(30, 24)
        Me.Button18.TabIndex = 251
        Me.Button18.Text = "......"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'bak
        '
        Me.bak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bak.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.bak.Location = New System.Drawing.Point(59, 59)
        Me.bak.Name = "bak"
        Me.bak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.bak.Size = New System.Drawing.Size(302, 24)
        Me.bak.TabIndex = 250
        Me.bak.Text = "ddd."
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(367, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 14)
        Me.Label16.TabIndex = 245
        Me.Label16.Text = "مسار صورة الصنف"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button16.ImageList = Me.ImageList1
        Me.Button16.Location = New System.Drawing.Point(23, 27)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(30, 24)
        Me.Button16.TabIndex = 244
        Me.Button16.Text = "......"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'img_path
        '
        Me.img_path.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.img_path.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.img_path.Location = New System.Drawing.Point(59, 27)
        Me.img_path.Name = "img_path"
        Me.img_path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.img_path.Size = New System.Drawing.Size(302, 24)
        Me.img_path.TabIndex = 243
        Me.img_path.Text = "ddd."
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LabelControl8)
        Me.GroupBox2.Controls.Add(Me.curncy)
        Me.GroupBox2.Controls.Add(Me.LabelControl7)
        Me.GroupBox2.Controls.Add(Me.sub_curncy)
        Me.GroupBox2.Controls.Add(Me.nombers)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(335, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(469, 108)
        Me.GroupBox2.TabIndex = 249
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "اسم العملة للدولة المستخدم في تقييم الأسعار"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(212, 36)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(58, 14)
        Me.LabelControl8.TabIndex = 233
        Me.LabelControl8.Text = "كسر العملة"
        '
        'curncy
        '
        Me.curncy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.curncy.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.curncy.Location = New System.Drawing.Point(278, 31)
        Me.curncy.Name = "curncy"
        Me.curncy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.curncy.Size = New System.Drawing.Size(100, 22)
        Me.curncy.TabIndex = 230
        Me.curncy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(381, 36)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(49, 14)
        Me.LabelControl7.TabIndex = 231
        Me.LabelControl7.Text = "نوع العملة"
        '
        'sub_curncy
        '
        Me.sub_curncy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sub_curncy.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.sub_curncy.Location = New System.Drawing.Point(154, 31)
        Me.sub_curncy.Name = "sub_curncy"
        Me.sub_curncy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sub_curncy.Size = New System.Drawing.Size(53, 22)
        Me.sub_curncy.TabIndex = 232
        Me.sub_curncy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nombers
        '
        Me.nombers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nombers.BackColor = System.Drawing.SystemColors.Control
        Me.nombers.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.nombers.FormattingEnabled = True
        Me.nombers.Items.AddRange(New Object() {"عربية", "إنجليزية"})
        Me.nombers.Location = New System.Drawing.Point(278, 59)
        Me.nombers.Name = "nombers"
        Me.nombers.Size = New System.Drawing.Size(100, 24)
        Me.nombers.TabIndex = 225
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(384, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 14)
        Me.Label11.TabIndex = 226
        Me.Label11.Text = "شكل الأرقام"
        '
        'a4
        '
        Me.a4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a4.Location = New System.Drawing.Point(536, 202)
        Me.a4.Name = "a4"
        Me.a4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a4.Size = New System.Drawing.Size(58, 24)
        Me.a4.TabIndex = 102
        Me.a4.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageIndex = 4
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(444, 228)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(113, 39)
        Me.Button4.TabIndex = 99
        Me.Button4.Text = "جديد"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageIndex = 16
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(444, 272)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(113, 39)
        Me.Button5.TabIndex = 100
        Me.Button5.Text = "تعديل"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 10
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(444, 316)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(113, 39)
        Me.Button6.TabIndex = 101
        Me.Button6.Text = "حذف"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'units_list
        '
        Me.units_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.units_list.BackColor = System.Drawing.SystemColors.Window
        Me.units_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.units_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.units_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.units_list.FullRowSelect = True
        Me.units_list.GridLines = True
        Me.units_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem43})
        Me.units_list.Location = New System.Drawing.Point(563, 228)
        Me.units_list.MultiSelect = False
        Me.units_list.Name = "units_list"
        Me.units_list.RightToLeftLayout = True
        Me.units_list.Size = New System.Drawing.Size(234, 162)
        Me.units_list.TabIndex = 6
        Me.units_list.UseCompatibleStateImageBehavior = False
        Me.units_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.Width = 0
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "اسم الوحدة"
        Me.ColumnHeader6.Width = 200
        '
        'a1
        '
        Me.a1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a1.Location = New System.Drawing.Point(416, 18)
        Me.a1.Name = "a1"
        Me.a1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a1.Size = New System.Drawing.Size(58, 24)
        Me.a1.TabIndex = 85
        Me.a1.Visible = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 4
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(297, 53)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 39)
        Me.Button2.TabIndex = 73
        Me.Button2.Text = "جديد"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 16
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(297, 97)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(113, 39)
        Me.Button3.TabIndex = 74
        Me.Button3.Text = "تعديل"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 10
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(297, 141)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(113, 39)
        Me.Button7.TabIndex = 75
        Me.Button7.Text = "حذف"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'stors_list
        '
        Me.stors_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stors_list.BackColor = System.Drawing.SystemColors.Window
        Me.stors_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto1, Me.stor_id, Me.stor_name, Me.AccID})
        Me.stors_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.stors_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.stors_list.FullRowSelect = True
        Me.stors_list.GridLines = True
        Me.stors_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem44})
        Me.stors_list.Location = New System.Drawing.Point(416, 53)
        Me.stors_list.MultiSelect = False
        Me.stors_list.Name = "stors_list"
        Me.stors_list.RightToLeftLayout = True
        Me.stors_list.Size = New System.Drawing.Size(381, 127)
        Me.stors_list.TabIndex = 3
        Me.stors_list.UseCompatibleStateImageBehavior = False
        Me.stors_list.View = System.Windows.Forms.View.Details
        '
        'oto1
        '
        Me.oto1.Text = ""
        Me.oto1.Width = 0
        '
        'stor_id
        '
        Me.stor_id.Text = "رقم المستودع"
        Me.stor_id.Width = 91
        '
        'stor_name
        '
        Me.stor_name.Text = "اسم المستودع"
        Me.stor_name.Width = 228
        '
        'AccID
        '
        Me.AccID.Width = 0
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 14.25!)
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(492, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(316, 41)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "2- تكويد المستودعات /المخازن / الفروع"
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.oto.Location = New System.Drawing.Point(295, 3)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(58, 16)
        Me.oto.TabIndex = 96
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("justagain DIN", 14.25!)
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.Location = New System.Drawing.Point(594, 193)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(208, 41)
        Me.Label18.TabIndex = 97
        Me.Label18.Text = "3- تكويد وحدات الأصناف"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(810, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 41)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "بيانات المحل أو المنشأة"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'stor_id0
        '
        Me.stor_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_id0.Location = New System.Drawing.Point(352, 18)
        Me.stor_id0.Name = "stor_id0"
        Me.stor_id0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.stor_id0.Size = New System.Drawing.Size(58, 24)
        Me.stor_id0.TabIndex = 258
        Me.stor_id0.Visible = False
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1031, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 648)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1031, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 648)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1031, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 648)
        '
        'NavigationPane1
        '
        Me.NavigationPane1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NavigationPane1.Appearance.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.AppearanceButton.Hovered.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.NavigationPane1.AppearanceButton.Normal.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.AppearanceButton.Pressed.ForeColor = System.Drawing.Color.Maroon
        Me.NavigationPane1.AppearanceButton.Pressed.Options.UseFont = True
        Me.NavigationPane1.AppearanceButton.Pressed.Options.UseForeColor = True
        Me.NavigationPane1.Controls.Add(Me.NavigationPage1)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage3)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage4)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage5)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage7)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage8)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage2)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage6)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage9)
        Me.NavigationPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPane1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.NavigationPane1.Location = New System.Drawing.Point(0, 43)
        Me.NavigationPane1.Name = "NavigationPane1"
        Me.NavigationPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.NavigationPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage1, Me.NavigationPage4, Me.NavigationPage6, Me.NavigationPage8, Me.NavigationPage2, Me.NavigationPage9, Me.NavigationPage7, Me.NavigationPage3, Me.NavigationPage5})
        Me.NavigationPane1.RegularSize = New System.Drawing.Size(1031, 549)
        Me.NavigationPane1.SelectedPage = Me.NavigationPage1
        Me.NavigationPane1.Size = New System.Drawing.Size(1031, 549)
        Me.NavigationPane1.TabIndex = 0
        Me.NavigationPane1.Text = "NavigationPane1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "بيانات الإدارة أو المنشأه"
        Me.NavigationPage1.Controls.Add(Me.Label28)
        Me.NavigationPage1.Controls.Add(Me.ameen)
        Me.NavigationPage1.Controls.Add(Me.Label27)
        Me.NavigationPage1.Controls.Add(Me.moder)
        Me.NavigationPage1.Controls.Add(Me.Label26)
        Me.NavigationPage1.Controls.Add(Me.edara)
        Me.NavigationPage1.Controls.Add(Me.Label25)
        Me.NavigationPage1.Controls.Add(Me.wezara)
        Me.NavigationPage1.Controls.Add(Me.Label21)
        Me.NavigationPage1.Controls.Add(Me.Label36)
        Me.NavigationPage1.Controls.Add(Me.taz)
        Me.NavigationPage1.Controls.Add(Me.Txte_image)
        Me.NavigationPage1.Controls.Add(Me.Label23)
        Me.NavigationPage1.Controls.Add(Me.Label22)
        Me.NavigationPage1.Controls.Add(Me.copmpany_e)
        Me.NavigationPage1.Controls.Add(Me.Label4)
        Me.NavigationPage1.Controls.Add(Me.v_hed_3)
        Me.NavigationPage1.Controls.Add(Me.Label19)
        Me.NavigationPage1.Controls.Add(Me.v_hed_2)
        Me.NavigationPage1.Controls.Add(Me.v_hed_1)
        Me.NavigationPage1.Controls.Add(Me.Label3)
        Me.NavigationPage1.Controls.Add(Me.Pic1)
        Me.NavigationPage1.Controls.Add(Me.ete)
        Me.NavigationPage1.Controls.Add(Me.copmpany_a)
        Me.NavigationPage1.Controls.Add(Me.Button14)
        Me.NavigationPage1.Controls.Add(Me.Label1)
        Me.NavigationPage1.Controls.Add(Me.Button15)
        Me.NavigationPage1.Controls.Add(Me.Label17)
        Me.NavigationPage1.Controls.Add(Me.eta)
        Me.NavigationPage1.Image = CType(resources.GetObject("NavigationPage1.Image"), System.Drawing.Image)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage1.Size = New System.Drawing.Size(825, 489)
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(693, 438)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(129, 17)
        Me.Label28.TabIndex = 285
        Me.Label28.Text = "أمين / مأمور المستودع"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ameen
        '
        Me.ameen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ameen.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ameen.Location = New System.Drawing.Point(465, 435)
        Me.ameen.Name = "ameen"
        Me.ameen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ameen.Size = New System.Drawing.Size(222, 22)
        Me.ameen.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(693, 413)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 17)
        Me.Label27.TabIndex = 283
        Me.Label27.Text = "مدير إدارة المستودعات"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'moder
        '
        Me.moder.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.moder.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.moder.Location = New System.Drawing.Point(465, 410)
        Me.moder.Name = "moder"
        Me.moder.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.moder.Size = New System.Drawing.Size(222, 22)
        Me.moder.TabIndex = 10
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(693, 388)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(129, 17)
        Me.Label26.TabIndex = 281
        Me.Label26.Text = "إدارة مستودعات"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'edara
        '
        Me.edara.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edara.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edara.Location = New System.Drawing.Point(465, 385)
        Me.edara.Name = "edara"
        Me.edara.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.edara.Size = New System.Drawing.Size(222, 22)
        Me.edara.TabIndex = 9
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(693, 363)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 17)
        Me.Label25.TabIndex = 279
        Me.Label25.Text = "وزارة"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'wezara
        '
        Me.wezara.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wezara.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.wezara.Location = New System.Drawing.Point(465, 360)
        Me.wezara.Name = "wezara"
        Me.wezara.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.wezara.Size = New System.Drawing.Size(222, 22)
        Me.wezara.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(498, 328)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(289, 27)
        Me.Label21.TabIndex = 277
        Me.Label21.Text = "بيانات السندات إذا كان المستودع حكومي"
        '
        'Label36
        '
        Me.Label36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(498, 186)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(288, 17)
        Me.Label36.TabIndex = 276
        Me.Label36.Text = "تذييل التقارير "
        '
        'taz
        '
        Me.taz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.taz.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.taz.Location = New System.Drawing.Point(59, 206)
        Me.taz.Multiline = True
        Me.taz.Name = "taz"
        Me.taz.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.taz.Size = New System.Drawing.Size(724, 44)
        Me.taz.TabIndex = 4
        '
        'Txte_image
        '
        Me.Txte_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txte_image.BackColor = System.Drawing.SystemColors.Control
        Me.Txte_image.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txte_image.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Txte_image.Location = New System.Drawing.Point(286, 187)
        Me.Txte_image.Name = "Txte_image"
        Me.Txte_image.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txte_image.Size = New System.Drawing.Size(280, 13)
        Me.Txte_image.TabIndex = 274
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label23.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label23.Location = New System.Drawing.Point(616, 18)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(171, 27)
        Me.Label23.TabIndex = 258
        Me.Label23.Text = "بيانات الإدارة أو المنشأه"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label22.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label22.Location = New System.Drawing.Point(590, 252)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(197, 27)
        Me.Label22.TabIndex = 257
        Me.Label22.Text = "إظهار الترويسه والتذييل في"
        '
        'copmpany_e
        '
        Me.copmpany_e.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.copmpany_e.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.copmpany_e.Location = New System.Drawing.Point(62, 61)
        Me.copmpany_e.Name = "copmpany_e"
        Me.copmpany_e.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.copmpany_e.Size = New System.Drawing.Size(240, 24)
        Me.copmpany_e.TabIndex = 2
        Me.copmpany_e.Text = "0"
        Me.copmpany_e.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(542, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(244, 17)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "بيانات الاتصال ( مثل العنوان والتلفون...."
        '
        'v_hed_3
        '
        Me.v_hed_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_hed_3.AutoSize = True
        Me.v_hed_3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.v_hed_3.Location = New System.Drawing.Point(507, 282)
        Me.v_hed_3.Name = "v_hed_3"
        Me.v_hed_3.Size = New System.Drawing.Size(88, 18)
        Me.v_hed_3.TabIndex = 7
        Me.v_hed_3.Text = "سند الإضافة"
        Me.v_hed_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_hed_3.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(429, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 27)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "الشعار"
        '
        'v_hed_2
        '
        Me.v_hed_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_hed_2.AutoSize = True
        Me.v_hed_2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.v_hed_2.Location = New System.Drawing.Point(616, 282)
        Me.v_hed_2.Name = "v_hed_2"
        Me.v_hed_2.Size = New System.Drawing.Size(83, 18)
        Me.v_hed_2.TabIndex = 6
        Me.v_hed_2.Text = "سند الصرف"
        Me.v_hed_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_hed_2.UseVisualStyleBackColor = True
        '
        'v_hed_1
        '
        Me.v_hed_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_hed_1.AutoSize = True
        Me.v_hed_1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.v_hed_1.Location = New System.Drawing.Point(725, 282)
        Me.v_hed_1.Name = "v_hed_1"
        Me.v_hed_1.Size = New System.Drawing.Size(58, 18)
        Me.v_hed_1.TabIndex = 5
        Me.v_hed_1.Text = "التقارير"
        Me.v_hed_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.v_hed_1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(711, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 17)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "الاسم "
        '
        'Pic1
        '
        Me.Pic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Location = New System.Drawing.Point(317, 63)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(155, 118)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 104
        Me.Pic1.TabStop = False
        '
        'ete
        '
        Me.ete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ete.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ete.Location = New System.Drawing.Point(62, 107)
        Me.ete.Multiline = True
        Me.ete.Name = "ete"
        Me.ete.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ete.Size = New System.Drawing.Size(240, 73)
        Me.ete.TabIndex = 3
        Me.ete.Text = "0"
        Me.ete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'copmpany_a
        '
        Me.copmpany_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.copmpany_a.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.copmpany_a.Location = New System.Drawing.Point(543, 62)
        Me.copmpany_a.Name = "copmpany_a"
        Me.copmpany_a.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.copmpany_a.Size = New System.Drawing.Size(240, 24)
        Me.copmpany_a.TabIndex = 0
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button14.ImageIndex = 19
        Me.Button14.ImageList = Me.ImageList1
        Me.Button14.Location = New System.Drawing.Point(478, 145)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(44, 36)
        Me.Button14.TabIndex = 105
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(58, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 17)
        Me.Label1.TabIndex = 251
        Me.Label1.Text = "Company name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.ImageIndex = 20
        Me.Button15.ImageList = Me.ImageList1
        Me.Button15.Location = New System.Drawing.Point(478, 63)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(44, 42)
        Me.Button15.TabIndex = 106
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label17.Location = New System.Drawing.Point(62, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 17)
        Me.Label17.TabIndex = 253
        Me.Label17.Text = "Details"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'eta
        '
        Me.eta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eta.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.eta.Location = New System.Drawing.Point(543, 108)
        Me.eta.Multiline = True
        Me.eta.Name = "eta"
        Me.eta.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.eta.Size = New System.Drawing.Size(240, 73)
        Me.eta.TabIndex = 1
        '
        'NavigationPage3
        '
        Me.NavigationPage3.Caption = "إعدادات أخرى"
        Me.NavigationPage3.Controls.Add(Me.GroupBox3)
        Me.NavigationPage3.Controls.Add(Me.Label38)
        Me.NavigationPage3.Controls.Add(Me.fasl)
        Me.NavigationPage3.Controls.Add(Me.rassed)
        Me.NavigationPage3.Controls.Add(Me.separeat)
        Me.NavigationPage3.Controls.Add(Me.GroupBox1)
        Me.NavigationPage3.Controls.Add(Me.GroupBox2)
        Me.NavigationPage3.Image = CType(resources.GetObject("NavigationPage3.Image"), System.Drawing.Image)
        Me.NavigationPage3.Name = "NavigationPage3"
        Me.NavigationPage3.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage3.Size = New System.Drawing.Size(825, 489)
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.use_server_date)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.share_on)
        Me.GroupBox3.Controls.Add(Me.date_kind)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(335, 243)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(469, 101)
        Me.GroupBox3.TabIndex = 270
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "التقويم"
        '
        'use_server_date
        '
        Me.use_server_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.use_server_date.AutoSize = True
        Me.use_server_date.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.use_server_date.Location = New System.Drawing.Point(211, 72)
        Me.use_server_date.Name = "use_server_date"
        Me.use_server_date.Size = New System.Drawing.Size(150, 20)
        Me.use_server_date.TabIndex = 267
        Me.use_server_date.Text = "استخدام تاريخ السيرفر"
        Me.use_server_date.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label39.ForeColor = System.Drawing.Color.Maroon
        Me.Label39.Location = New System.Drawing.Point(46, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(191, 14)
        Me.Label39.TabIndex = 266
        Me.Label39.Text = "يتحكم في التسلسل التلقائي والبحث"
        '
        'share_on
        '
        Me.share_on.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.share_on.AutoSize = True
        Me.share_on.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.share_on.Location = New System.Drawing.Point(185, 46)
        Me.share_on.Name = "share_on"
        Me.share_on.Size = New System.Drawing.Size(176, 20)
        Me.share_on.TabIndex = 265
        Me.share_on.Text = "لا تتحكم في إعدادات الجهاز"
        Me.share_on.UseVisualStyleBackColor = True
        '
        'date_kind
        '
        Me.date_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_kind.BackColor = System.Drawing.SystemColors.Control
        Me.date_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_kind.FormattingEnabled = True
        Me.date_kind.Items.AddRange(New Object() {"ميلادي", "هجري"})
        Me.date_kind.Location = New System.Drawing.Point(240, 19)
        Me.date_kind.Name = "date_kind"
        Me.date_kind.Size = New System.Drawing.Size(121, 24)
        Me.date_kind.TabIndex = 261
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(367, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 14)
        Me.Label24.TabIndex = 262
        Me.Label24.Text = "التقويم الأساسي"
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(485, 441)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(316, 30)
        Me.Label38.TabIndex = 268
        Me.Label38.Text = "هذا الاختيار ليس له تأثير على ترصيد المحاسبة العامة"
        '
        'fasl
        '
        Me.fasl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fasl.AutoSize = True
        Me.fasl.Enabled = False
        Me.fasl.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.fasl.Location = New System.Drawing.Point(478, 419)
        Me.fasl.Name = "fasl"
        Me.fasl.Size = New System.Drawing.Size(326, 18)
        Me.fasl.TabIndex = 252
        Me.fasl.Text = "فصل السنوات ( يتم ترصيد البضاعة في بداية كل سنة مالية )"
        Me.fasl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.fasl.UseVisualStyleBackColor = True
        '
        'rassed
        '
        Me.rassed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rassed.AutoSize = True
        Me.rassed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rassed.Location = New System.Drawing.Point(623, 395)
        Me.rassed.Name = "rassed"
        Me.rassed.Size = New System.Drawing.Size(181, 18)
        Me.rassed.TabIndex = 251
        Me.rassed.Text = "السماح بالصرف عند نفاذ الرصيد"
        Me.rassed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.rassed.UseVisualStyleBackColor = True
        '
        'separeat
        '
        Me.separeat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.separeat.AutoSize = True
        Me.separeat.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.separeat.Location = New System.Drawing.Point(524, 362)
        Me.separeat.Name = "separeat"
        Me.separeat.Size = New System.Drawing.Size(280, 18)
        Me.separeat.TabIndex = 250
        Me.separeat.Text = "إعادة الترقيم أليا مع بداية كل سنة  لجميع السندات"
        Me.separeat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.separeat.UseVisualStyleBackColor = True
        '
        'NavigationPage4
        '
        Me.NavigationPage4.Caption = "المستودعات - الوحدات"
        Me.NavigationPage4.Controls.Add(Me.stors_list)
        Me.NavigationPage4.Controls.Add(Me.Label29)
        Me.NavigationPage4.Controls.Add(Me.Label13)
        Me.NavigationPage4.Controls.Add(Me.acount2)
        Me.NavigationPage4.Controls.Add(Me.stor_id0)
        Me.NavigationPage4.Controls.Add(Me.a4)
        Me.NavigationPage4.Controls.Add(Me.Button4)
        Me.NavigationPage4.Controls.Add(Me.Button5)
        Me.NavigationPage4.Controls.Add(Me.Button6)
        Me.NavigationPage4.Controls.Add(Me.Label5)
        Me.NavigationPage4.Controls.Add(Me.units_list)
        Me.NavigationPage4.Controls.Add(Me.Label18)
        Me.NavigationPage4.Controls.Add(Me.a1)
        Me.NavigationPage4.Controls.Add(Me.Button2)
        Me.NavigationPage4.Controls.Add(Me.Button3)
        Me.NavigationPage4.Controls.Add(Me.Button7)
        Me.NavigationPage4.Image = CType(resources.GetObject("NavigationPage4.Image"), System.Drawing.Image)
        Me.NavigationPage4.Name = "NavigationPage4"
        Me.NavigationPage4.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage4.Size = New System.Drawing.Size(825, 489)
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(476, 436)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(325, 41)
        Me.Label29.TabIndex = 267
        Me.Label29.Text = "لا تقم بتغير التكويد إذا كنت تستخدم الدليل المحاسبي"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(584, 415)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 14)
        Me.Label13.TabIndex = 262
        Me.Label13.Text = "بداية ترقيم الموردين"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'acount2
        '
        Me.acount2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.acount2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.acount2.Location = New System.Drawing.Point(693, 409)
        Me.acount2.Name = "acount2"
        Me.acount2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.acount2.Size = New System.Drawing.Size(104, 24)
        Me.acount2.TabIndex = 261
        Me.acount2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Caption = "المستخدمين والصلاحيات"
        Me.NavigationPage5.Controls.Add(Me.a3)
        Me.NavigationPage5.Controls.Add(Me.Button11)
        Me.NavigationPage5.Controls.Add(Me.Button12)
        Me.NavigationPage5.Controls.Add(Me.Button13)
        Me.NavigationPage5.Controls.Add(Me.users_list)
        Me.NavigationPage5.Controls.Add(Me.Label7)
        Me.NavigationPage5.Image = CType(resources.GetObject("NavigationPage5.Image"), System.Drawing.Image)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage5.Size = New System.Drawing.Size(825, 489)
        '
        'a3
        '
        Me.a3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a3.Location = New System.Drawing.Point(585, 11)
        Me.a3.Name = "a3"
        Me.a3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a3.Size = New System.Drawing.Size(58, 24)
        Me.a3.TabIndex = 93
        Me.a3.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.ImageIndex = 4
        Me.Button11.ImageList = Me.ImageList1
        Me.Button11.Location = New System.Drawing.Point(445, 43)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(113, 39)
        Me.Button11.TabIndex = 90
        Me.Button11.Text = "جديد"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 16
        Me.Button12.ImageList = Me.ImageList1
        Me.Button12.Location = New System.Drawing.Point(445, 87)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(113, 39)
        Me.Button12.TabIndex = 91
        Me.Button12.Text = "تعديل"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button13.ImageIndex = 10
        Me.Button13.ImageList = Me.ImageList1
        Me.Button13.Location = New System.Drawing.Point(445, 131)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(113, 39)
        Me.Button13.TabIndex = 92
        Me.Button13.Text = "حذف"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'users_list
        '
        Me.users_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.users_list.BackColor = System.Drawing.SystemColors.Window
        Me.users_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader2})
        Me.users_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.users_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.users_list.FullRowSelect = True
        Me.users_list.GridLines = True
        Me.users_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem45})
        Me.users_list.Location = New System.Drawing.Point(564, 43)
        Me.users_list.MultiSelect = False
        Me.users_list.Name = "users_list"
        Me.users_list.RightToLeftLayout = True
        Me.users_list.Size = New System.Drawing.Size(234, 218)
        Me.users_list.TabIndex = 88
        Me.users_list.UseCompatibleStateImageBehavior = False
        Me.users_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "اسم المستخدم"
        Me.ColumnHeader2.Width = 200
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("justagain DIN", 14.25!)
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(601, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 41)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "مستخدمي البرنامج"
        '
        'NavigationPage7
        '
        Me.NavigationPage7.Appearance.Options.UseBackColor = True
        Me.NavigationPage7.Appearance.Options.UseFont = True
        Me.NavigationPage7.Caption = "إعدادات التكلفة والتقييم"
        Me.NavigationPage7.Controls.Add(Me.Label14)
        Me.NavigationPage7.Controls.Add(Me.tax_valu)
        Me.NavigationPage7.Controls.Add(Me.Label12)
        Me.NavigationPage7.Controls.Add(Me.tax_ok)
        Me.NavigationPage7.Controls.Add(Me.use_serial)
        Me.NavigationPage7.Controls.Add(Me.g_cost)
        Me.NavigationPage7.Controls.Add(Me.Label30)
        Me.NavigationPage7.Controls.Add(Me.p_cost)
        Me.NavigationPage7.Controls.Add(Me.Label31)
        Me.NavigationPage7.Controls.Add(Me.Label15)
        Me.NavigationPage7.Image = CType(resources.GetObject("NavigationPage7.Image"), System.Drawing.Image)
        Me.NavigationPage7.Name = "NavigationPage7"
        Me.NavigationPage7.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage7.Size = New System.Drawing.Size(825, 489)
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(702, 383)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 14)
        Me.Label14.TabIndex = 255
        Me.Label14.Text = "نسبة الضريبة"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tax_valu
        '
        Me.tax_valu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_valu.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tax_valu.Location = New System.Drawing.Point(731, 400)
        Me.tax_valu.Name = "tax_valu"
        Me.tax_valu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tax_valu.Size = New System.Drawing.Size(40, 24)
        Me.tax_valu.TabIndex = 256
        Me.tax_valu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(387, 310)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(418, 41)
        Me.Label12.TabIndex = 254
        Me.Label12.Text = "تفعيل وإيقاف تفعيل الضريبة"
        '
        'tax_ok
        '
        Me.tax_ok.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_ok.AutoSize = True
        Me.tax_ok.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_ok.Location = New System.Drawing.Point(618, 354)
        Me.tax_ok.Name = "tax_ok"
        Me.tax_ok.Size = New System.Drawing.Size(153, 18)
        Me.tax_ok.TabIndex = 253
        Me.tax_ok.Text = "تفعيل الضريبة في البرنامج"
        Me.tax_ok.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tax_ok.UseVisualStyleBackColor = True
        '
        'use_serial
        '
        Me.use_serial.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.use_serial.AutoSize = True
        Me.use_serial.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.use_serial.Location = New System.Drawing.Point(568, 146)
        Me.use_serial.Name = "use_serial"
        Me.use_serial.Size = New System.Drawing.Size(203, 18)
        Me.use_serial.TabIndex = 252
        Me.use_serial.Text = "استخدام السريال في تحديد التكلفة"
        Me.use_serial.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.use_serial.UseVisualStyleBackColor = True
        '
        'g_cost
        '
        Me.g_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_cost.EditValue = "1"
        Me.g_cost.Location = New System.Drawing.Point(601, 207)
        Me.g_cost.Name = "g_cost"
        Me.g_cost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.g_cost.Properties.Appearance.Options.UseBackColor = True
        Me.g_cost.Properties.Appearance.Options.UseTextOptions = True
        Me.g_cost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.g_cost.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.g_cost.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.g_cost.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "سعر التكلفة في تكويد الصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "آخر سعر تكلفة للصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "متوسط سعر التكلفة للصنف")})
        Me.g_cost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g_cost.Size = New System.Drawing.Size(175, 92)
        Me.g_cost.TabIndex = 117
        Me.g_cost.TabStop = False
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(387, 177)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(418, 41)
        Me.Label30.TabIndex = 116
        Me.Label30.Text = "سعر التكلفة الافتراضي المستخدم في الجرد والتسوية"
        '
        'p_cost
        '
        Me.p_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_cost.EditValue = "1"
        Me.p_cost.Location = New System.Drawing.Point(512, 48)
        Me.p_cost.Name = "p_cost"
        Me.p_cost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.p_cost.Properties.Appearance.Options.UseBackColor = True
        Me.p_cost.Properties.Appearance.Options.UseTextOptions = True
        Me.p_cost.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.p_cost.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.p_cost.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.p_cost.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "سعر الشراء في تكويد الصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "آخر سعر شراء للصنف"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "متوسط سعر الشراء للصنف للكمية المتوفرة")})
        Me.p_cost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p_cost.Size = New System.Drawing.Size(264, 92)
        Me.p_cost.TabIndex = 115
        Me.p_cost.TabStop = False
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Maroon
        Me.Label31.Location = New System.Drawing.Point(433, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(372, 41)
        Me.Label31.TabIndex = 114
        Me.Label31.Text = "سعر التكلفة المستخدم في التقييم عند صرف مواد"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Label15.Location = New System.Drawing.Point(704, 401)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(28, 22)
        Me.Label15.TabIndex = 257
        Me.Label15.Text = "%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NavigationPage8
        '
        Me.NavigationPage8.Caption = "الهيكل الإداري للموظفين"
        Me.NavigationPage8.Controls.Add(Me.u_nom0)
        Me.NavigationPage8.Controls.Add(Me.Button33)
        Me.NavigationPage8.Controls.Add(Me.TreeView1)
        Me.NavigationPage8.Controls.Add(Me.Label50)
        Me.NavigationPage8.Controls.Add(Me.Label49)
        Me.NavigationPage8.Controls.Add(Me.Label48)
        Me.NavigationPage8.Controls.Add(Me.a_k)
        Me.NavigationPage8.Controls.Add(Me.aksam_list)
        Me.NavigationPage8.Controls.Add(Me.Button29)
        Me.NavigationPage8.Controls.Add(Me.Button30)
        Me.NavigationPage8.Controls.Add(Me.Button31)
        Me.NavigationPage8.Controls.Add(Me.a_e)
        Me.NavigationPage8.Controls.Add(Me.edarat_list)
        Me.NavigationPage8.Controls.Add(Me.Button26)
        Me.NavigationPage8.Controls.Add(Me.Button27)
        Me.NavigationPage8.Controls.Add(Me.Button28)
        Me.NavigationPage8.Controls.Add(Me.a2)
        Me.NavigationPage8.Controls.Add(Me.emplo_list)
        Me.NavigationPage8.Controls.Add(Me.Button10)
        Me.NavigationPage8.Controls.Add(Me.Button9)
        Me.NavigationPage8.Controls.Add(Me.Button8)
        Me.NavigationPage8.Image = CType(resources.GetObject("NavigationPage8.Image"), System.Drawing.Image)
        Me.NavigationPage8.Name = "NavigationPage8"
        Me.NavigationPage8.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage8.Size = New System.Drawing.Size(825, 489)
        '
        'u_nom0
        '
        Me.u_nom0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.u_nom0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.u_nom0.Location = New System.Drawing.Point(445, 215)
        Me.u_nom0.Name = "u_nom0"
        Me.u_nom0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_nom0.Size = New System.Drawing.Size(58, 24)
        Me.u_nom0.TabIndex = 261
        Me.u_nom0.Visible = False
        '
        'Button33
        '
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button33.BackColor = System.Drawing.SystemColors.Control
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button33.ImageIndex = 24
        Me.Button33.ImageList = Me.ImageList1
        Me.Button33.Location = New System.Drawing.Point(454, 407)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(113, 74)
        Me.Button33.TabIndex = 260
        Me.Button33.Text = "تسجيل عهدة افتتاحية للموظف"
        Me.Button33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button33.UseVisualStyleBackColor = False
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TreeView1.HotTracking = True
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList2
        Me.TreeView1.ItemHeight = 22
        Me.TreeView1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TreeView1.Location = New System.Drawing.Point(89, 242)
        Me.TreeView1.Name = "TreeView1"
        TreeNode4.Name = "Node2"
        TreeNode4.Text = "Node2"
        TreeNode5.Name = "Node1"
        TreeNode5.Text = "Node1"
        TreeNode6.Name = "Node0"
        TreeNode6.Text = "Node0"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode6})
        Me.TreeView1.SelectedImageIndex = 3
        Me.TreeView1.Size = New System.Drawing.Size(353, 239)
        Me.TreeView1.TabIndex = 258
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Home_16x16.png")
        Me.ImageList2.Images.SetKeyName(1, "Status_16x16.png")
        Me.ImageList2.Images.SetKeyName(2, "BOPosition2_16x16.png")
        Me.ImageList2.Images.SetKeyName(3, "Apply_16x16.png")
        '
        'Label50
        '
        Me.Label50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(568, 215)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(238, 26)
        Me.Label50.TabIndex = 257
        Me.Label50.Text = "الموظفين"
        '
        'Label49
        '
        Me.Label49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(208, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(238, 26)
        Me.Label49.TabIndex = 256
        Me.Label49.Text = "الأقسام"
        '
        'Label48
        '
        Me.Label48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(573, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(238, 26)
        Me.Label48.TabIndex = 255
        Me.Label48.Text = "الإدارات أو الفروع"
        '
        'a_k
        '
        Me.a_k.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a_k.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a_k.Location = New System.Drawing.Point(144, 172)
        Me.a_k.Name = "a_k"
        Me.a_k.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a_k.Size = New System.Drawing.Size(58, 24)
        Me.a_k.TabIndex = 254
        Me.a_k.Visible = False
        '
        'aksam_list
        '
        Me.aksam_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aksam_list.BackColor = System.Drawing.SystemColors.Window
        Me.aksam_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14})
        Me.aksam_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.aksam_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.aksam_list.FullRowSelect = True
        Me.aksam_list.GridLines = True
        Me.aksam_list.HideSelection = False
        Me.aksam_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem46})
        Me.aksam_list.Location = New System.Drawing.Point(208, 37)
        Me.aksam_list.MultiSelect = False
        Me.aksam_list.Name = "aksam_list"
        Me.aksam_list.RightToLeftLayout = True
        Me.aksam_list.Size = New System.Drawing.Size(234, 174)
        Me.aksam_list.TabIndex = 250
        Me.aksam_list.UseCompatibleStateImageBehavior = False
        Me.aksam_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Width = 0
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "اسم القسم"
        Me.ColumnHeader14.Width = 210
        '
        'Button29
        '
        Me.Button29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button29.ImageIndex = 10
        Me.Button29.ImageList = Me.ImageList1
        Me.Button29.Location = New System.Drawing.Point(89, 125)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(113, 39)
        Me.Button29.TabIndex = 253
        Me.Button29.Text = "حذف"
        Me.Button29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button30.ImageIndex = 16
        Me.Button30.ImageList = Me.ImageList1
        Me.Button30.Location = New System.Drawing.Point(89, 81)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(113, 39)
        Me.Button30.TabIndex = 252
        Me.Button30.Text = "تعديل"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button31.BackColor = System.Drawing.SystemColors.Control
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button31.ImageIndex = 1
        Me.Button31.ImageList = Me.ImageList1
        Me.Button31.Location = New System.Drawing.Point(89, 37)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(113, 39)
        Me.Button31.TabIndex = 251
        Me.Button31.Text = "جديد"
        Me.Button31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button31.UseVisualStyleBackColor = False
        '
        'a_e
        '
        Me.a_e.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a_e.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a_e.Location = New System.Drawing.Point(509, 170)
        Me.a_e.Name = "a_e"
        Me.a_e.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a_e.Size = New System.Drawing.Size(58, 24)
        Me.a_e.TabIndex = 249
        Me.a_e.Visible = False
        '
        'edarat_list
        '
        Me.edarat_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edarat_list.BackColor = System.Drawing.SystemColors.Window
        Me.edarat_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12})
        Me.edarat_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.edarat_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.edarat_list.FullRowSelect = True
        Me.edarat_list.GridLines = True
        Me.edarat_list.HideSelection = False
        Me.edarat_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem47})
        Me.edarat_list.Location = New System.Drawing.Point(573, 37)
        Me.edarat_list.MultiSelect = False
        Me.edarat_list.Name = "edarat_list"
        Me.edarat_list.RightToLeftLayout = True
        Me.edarat_list.Size = New System.Drawing.Size(234, 174)
        Me.edarat_list.TabIndex = 245
        Me.edarat_list.UseCompatibleStateImageBehavior = False
        Me.edarat_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "اسم الإدارة او الفرع"
        Me.ColumnHeader12.Width = 210
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button26.ImageIndex = 10
        Me.Button26.ImageList = Me.ImageList1
        Me.Button26.Location = New System.Drawing.Point(454, 125)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(113, 39)
        Me.Button26.TabIndex = 248
        Me.Button26.Text = "حذف"
        Me.Button26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button27.ImageIndex = 16
        Me.Button27.ImageList = Me.ImageList1
        Me.Button27.Location = New System.Drawing.Point(454, 81)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(113, 39)
        Me.Button27.TabIndex = 247
        Me.Button27.Text = "تعديل"
        Me.Button27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button28.ImageIndex = 1
        Me.Button28.ImageList = Me.ImageList1
        Me.Button28.Location = New System.Drawing.Point(454, 37)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(113, 39)
        Me.Button28.TabIndex = 246
        Me.Button28.Text = "جديد"
        Me.Button28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button28.UseVisualStyleBackColor = False
        '
        'a2
        '
        Me.a2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a2.Location = New System.Drawing.Point(509, 215)
        Me.a2.Name = "a2"
        Me.a2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.a2.Size = New System.Drawing.Size(58, 24)
        Me.a2.TabIndex = 244
        Me.a2.Visible = False
        '
        'emplo_list
        '
        Me.emplo_list.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.emplo_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emplo_list.BackColor = System.Drawing.SystemColors.Window
        Me.emplo_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader1, Me.u_nom})
        Me.emplo_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.emplo_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.emplo_list.FullRowSelect = True
        Me.emplo_list.GridLines = True
        Me.emplo_list.HideSelection = False
        Me.emplo_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem48})
        Me.emplo_list.Location = New System.Drawing.Point(573, 242)
        Me.emplo_list.MultiSelect = False
        Me.emplo_list.Name = "emplo_list"
        Me.emplo_list.RightToLeftLayout = True
        Me.emplo_list.Size = New System.Drawing.Size(234, 239)
        Me.emplo_list.TabIndex = 240
        Me.emplo_list.UseCompatibleStateImageBehavior = False
        Me.emplo_list.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "اسم الموظف"
        Me.ColumnHeader1.Width = 210
        '
        'u_nom
        '
        Me.u_nom.Text = "رقم الموظف"
        Me.u_nom.Width = 0
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 10
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(454, 330)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 39)
        Me.Button10.TabIndex = 243
        Me.Button10.Text = "حذف"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 16
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(454, 286)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(113, 39)
        Me.Button9.TabIndex = 242
        Me.Button9.Text = "تعديل"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.ImageIndex = 1
        Me.Button8.ImageList = Me.ImageList1
        Me.Button8.Location = New System.Drawing.Point(454, 242)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(113, 39)
        Me.Button8.TabIndex = 241
        Me.Button8.Text = "جديد"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = " مراكز التكلفة أو المشاريع"
        Me.NavigationPage2.Controls.Add(Me.TreeList1)
        Me.NavigationPage2.Controls.Add(Me.GroupControl1)
        Me.NavigationPage2.Image = CType(resources.GetObject("NavigationPage2.Image"), System.Drawing.Image)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage2.Size = New System.Drawing.Size(825, 489)
        '
        'TreeList1
        '
        Me.TreeList1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeList1.Appearance.FocusedCell.BackColor = System.Drawing.SystemColors.Highlight
        Me.TreeList1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.TreeList1.Appearance.FocusedRow.BackColor = System.Drawing.SystemColors.Highlight
        Me.TreeList1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.TreeList1.Appearance.SelectedRow.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TreeList1.Appearance.TreeLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TreeList1.Appearance.TreeLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TreeList1.Appearance.TreeLine.Options.UseBackColor = True
        Me.TreeList1.Appearance.TreeLine.Options.UseForeColor = True
        Me.TreeList1.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.TreeListColumn1})
        Me.TreeList1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.TreeList1.ImageIndexFieldName = ""
        Me.TreeList1.KeyFieldName = "id"
        Me.TreeList1.Location = New System.Drawing.Point(3, 3)
        Me.TreeList1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.OptionsBehavior.AllowIncrementalSearch = True
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsBehavior.EnableFiltering = True
        Me.TreeList1.OptionsFilter.AllowFilterEditor = False
        Me.TreeList1.OptionsFilter.FilterMode = DevExpress.XtraTreeList.FilterMode.Smart
        Me.TreeList1.OptionsView.AutoCalcPreviewLineCount = True
        Me.TreeList1.OptionsView.ShowAutoFilterRow = True
        Me.TreeList1.OptionsView.ShowPreview = True
        Me.TreeList1.ParentFieldName = "p_id"
        Me.TreeList1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TreeList1.RowHeight = 22
        Me.TreeList1.Size = New System.Drawing.Size(313, 488)
        Me.TreeList1.TabIndex = 22
        '
        'TreeListColumn1
        '
        Me.TreeListColumn1.Caption = "شجرة مراكز التكلفة / المشاريع"
        Me.TreeListColumn1.FieldName = "w_s"
        Me.TreeListColumn1.Name = "TreeListColumn1"
        Me.TreeListColumn1.Visible = True
        Me.TreeListColumn1.VisibleIndex = 0
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStripMenuItem0, Me.ToolStripMenuItem1, Me.ToolStripSeparator1, Me.اختيارالمجلدToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(166, 76)
        '
        'toolStripMenuItem0
        '
        Me.toolStripMenuItem0.Name = "toolStripMenuItem0"
        Me.toolStripMenuItem0.Size = New System.Drawing.Size(165, 22)
        Me.toolStripMenuItem0.Text = "إضافة موقع رئيسي"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(165, 22)
        Me.ToolStripMenuItem1.Text = "إضافة موقع فرعي"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(162, 6)
        '
        'اختيارالمجلدToolStripMenuItem
        '
        Me.اختيارالمجلدToolStripMenuItem.Name = "اختيارالمجلدToolStripMenuItem"
        Me.اختيارالمجلدToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.اختيارالمجلدToolStripMenuItem.Text = "اختيار موقع"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.Appearance.Options.UseTextOptions = True
        Me.GroupControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.Pafull_path)
        Me.GroupControl1.Controls.Add(Me.UseFullPath)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.GroupBox12)
        Me.GroupControl1.Controls.Add(Me.Button50)
        Me.GroupControl1.Controls.Add(Me.Button44)
        Me.GroupControl1.Controls.Add(Me.Button45)
        Me.GroupControl1.Controls.Add(Me.Button19)
        Me.GroupControl1.Controls.Add(Me.Button20)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(317, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(508, 489)
        Me.GroupControl1.TabIndex = 21
        Me.GroupControl1.Text = "مراكز التكلفة ومستوياتها"
        '
        'Pafull_path
        '
        Me.Pafull_path.Location = New System.Drawing.Point(124, 272)
        Me.Pafull_path.Multiline = True
        Me.Pafull_path.Name = "Pafull_path"
        Me.Pafull_path.ReadOnly = True
        Me.Pafull_path.Size = New System.Drawing.Size(302, 25)
        Me.Pafull_path.TabIndex = 280
        Me.Pafull_path.Visible = False
        '
        'UseFullPath
        '
        Me.UseFullPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UseFullPath.AutoSize = True
        Me.UseFullPath.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.UseFullPath.Location = New System.Drawing.Point(73, 246)
        Me.UseFullPath.Name = "UseFullPath"
        Me.UseFullPath.Size = New System.Drawing.Size(353, 20)
        Me.UseFullPath.TabIndex = 266
        Me.UseFullPath.Text = "استخدم المسار الكامل عند اختيار مركز التكلفة في السندات"
        Me.UseFullPath.UseVisualStyleBackColor = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(432, 116)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 14)
        Me.LabelControl1.TabIndex = 99
        Me.LabelControl1.Text = "رقم المركز"
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.full_path)
        Me.GroupBox12.Controls.Add(Me.LabelControl4)
        Me.GroupBox12.Controls.Add(Me.hala)
        Me.GroupBox12.Controls.Add(Me.id)
        Me.GroupBox12.Controls.Add(Me.LabelControl3)
        Me.GroupBox12.Controls.Add(Me.LabelControl2)
        Me.GroupBox12.Controls.Add(Me.p_id)
        Me.GroupBox12.Controls.Add(Me.w_s)
        Me.GroupBox12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox12.Location = New System.Drawing.Point(118, 28)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(379, 212)
        Me.GroupBox12.TabIndex = 278
        Me.GroupBox12.TabStop = False
        '
        'full_path
        '
        Me.full_path.Location = New System.Drawing.Point(6, 137)
        Me.full_path.Multiline = True
        Me.full_path.Name = "full_path"
        Me.full_path.ReadOnly = True
        Me.full_path.Size = New System.Drawing.Size(302, 69)
        Me.full_path.TabIndex = 129
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(310, 142)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl4.TabIndex = 128
        Me.LabelControl4.Text = "المسار كامل"
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala.ForeColor = System.Drawing.Color.Black
        Me.hala.Location = New System.Drawing.Point(3, 13)
        Me.hala.Name = "hala"
        Me.hala.Size = New System.Drawing.Size(37, 32)
        Me.hala.TabIndex = 126
        Me.hala.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'id
        '
        Me.id.Location = New System.Drawing.Point(258, 77)
        Me.id.Name = "id"
        Me.id.ReadOnly = True
        Me.id.Size = New System.Drawing.Size(50, 24)
        Me.id.TabIndex = 97
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(314, 116)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl3.TabIndex = 100
        Me.LabelControl3.Text = "رقم الأب"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(193, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(115, 14)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "مركز التكلفة / المشروع"
        '
        'p_id
        '
        Me.p_id.Location = New System.Drawing.Point(258, 107)
        Me.p_id.Name = "p_id"
        Me.p_id.ReadOnly = True
        Me.p_id.Size = New System.Drawing.Size(50, 24)
        Me.p_id.TabIndex = 98
        '
        'w_s
        '
        Me.w_s.AllowDrop = True
        Me.w_s.EditValue = ""
        Me.w_s.EnterMoveNextControl = True
        Me.w_s.Location = New System.Drawing.Point(6, 45)
        Me.w_s.Name = "w_s"
        Me.w_s.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.w_s.Properties.Appearance.Options.UseFont = True
        Me.w_s.Size = New System.Drawing.Size(302, 26)
        Me.w_s.TabIndex = 0
        '
        'Button50
        '
        Me.Button50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button50.BackColor = System.Drawing.Color.Transparent
        Me.Button50.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button50.FlatAppearance.BorderSize = 0
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button50.ImageIndex = 10
        Me.Button50.ImageList = Me.ImageList4
        Me.Button50.Location = New System.Drawing.Point(5, 131)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(28, 23)
        Me.Button50.TabIndex = 277
        Me.Button50.UseVisualStyleBackColor = False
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
        Me.Button44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button44.BackColor = System.Drawing.Color.Transparent
        Me.Button44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button44.FlatAppearance.BorderSize = 0
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.ImageIndex = 8
        Me.Button44.ImageList = Me.ImageList4
        Me.Button44.Location = New System.Drawing.Point(5, 161)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(28, 23)
        Me.Button44.TabIndex = 276
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button45.BackColor = System.Drawing.Color.Transparent
        Me.Button45.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button45.FlatAppearance.BorderSize = 0
        Me.Button45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button45.ImageIndex = 7
        Me.Button45.ImageList = Me.ImageList4
        Me.Button45.Location = New System.Drawing.Point(5, 190)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(28, 23)
        Me.Button45.TabIndex = 275
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button19.ImageIndex = 10
        Me.Button19.ImageList = Me.ImageList1
        Me.Button19.Location = New System.Drawing.Point(5, 75)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(107, 35)
        Me.Button19.TabIndex = 127
        Me.Button19.Text = "حذف"
        Me.Button19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button20.ImageIndex = 2
        Me.Button20.ImageList = Me.ImageList1
        Me.Button20.Location = New System.Drawing.Point(5, 37)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(107, 35)
        Me.Button20.TabIndex = 101
        Me.Button20.Text = "حفظ"
        Me.Button20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.UseVisualStyleBackColor = False
        '
        'NavigationPage6
        '
        Me.NavigationPage6.Caption = "أنواع الصرف والإضافة"
        Me.NavigationPage6.Controls.Add(Me.Label32)
        Me.NavigationPage6.Controls.Add(Me.l_dell)
        Me.NavigationPage6.Controls.Add(Me.Button21)
        Me.NavigationPage6.Controls.Add(Me.Button22)
        Me.NavigationPage6.Controls.Add(Me.AspapTree)
        Me.NavigationPage6.Controls.Add(Me.Label2)
        Me.NavigationPage6.Controls.Add(Me.sa_e)
        Me.NavigationPage6.Controls.Add(Me.ListAspap)
        Me.NavigationPage6.Controls.Add(Me.Button24)
        Me.NavigationPage6.Controls.Add(Me.Button25)
        Me.NavigationPage6.Controls.Add(Me.Button32)
        Me.NavigationPage6.Image = CType(resources.GetObject("NavigationPage6.Image"), System.Drawing.Image)
        Me.NavigationPage6.Name = "NavigationPage6"
        Me.NavigationPage6.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage6.Size = New System.Drawing.Size(825, 489)
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.Location = New System.Drawing.Point(301, 299)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(118, 173)
        Me.Label32.TabIndex = 280
        Me.Label32.Text = "النوع : عهده " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "و النوع : إرجاع عهده" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "هي أنواع خاصة بالعهد ولا يمكن حذفها أو التعديل عليه" &
            ""
        '
        'l_dell
        '
        Me.l_dell.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_dell.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.l_dell.Location = New System.Drawing.Point(358, 210)
        Me.l_dell.Name = "l_dell"
        Me.l_dell.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.l_dell.Size = New System.Drawing.Size(58, 24)
        Me.l_dell.TabIndex = 279
        Me.l_dell.Text = "0"
        Me.l_dell.Visible = False
        '
        'Button21
        '
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ImageIndex = 8
        Me.Button21.ImageList = Me.ImageList4
        Me.Button21.Location = New System.Drawing.Point(268, 18)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(28, 23)
        Me.Button21.TabIndex = 278
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.BackColor = System.Drawing.Color.Transparent
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ImageIndex = 7
        Me.Button22.ImageList = Me.ImageList4
        Me.Button22.Location = New System.Drawing.Point(234, 18)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(28, 23)
        Me.Button22.TabIndex = 277
        Me.Button22.UseVisualStyleBackColor = False
        '
        'AspapTree
        '
        Me.AspapTree.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AspapTree.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AspapTree.HotTracking = True
        Me.AspapTree.ImageIndex = 0
        Me.AspapTree.ImageList = Me.ImageList3
        Me.AspapTree.ItemHeight = 22
        Me.AspapTree.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AspapTree.Location = New System.Drawing.Point(11, 42)
        Me.AspapTree.Name = "AspapTree"
        TreeNode7.Name = "Node2"
        TreeNode7.Text = "Node2"
        TreeNode8.Name = "Node1"
        TreeNode8.Text = "Node1"
        TreeNode9.Name = "Node0"
        TreeNode9.Text = "Node0"
        Me.AspapTree.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9})
        Me.AspapTree.SelectedImageIndex = 3
        Me.AspapTree.Size = New System.Drawing.Size(285, 430)
        Me.AspapTree.TabIndex = 271
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "Home_16x16.png")
        Me.ImageList3.Images.SetKeyName(1, "Handle With Care.png")
        Me.ImageList3.Images.SetKeyName(2, "Control Panel 2.png")
        Me.ImageList3.Images.SetKeyName(3, "image11.png")
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(545, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 26)
        Me.Label2.TabIndex = 270
        Me.Label2.Text = "الأنواع والأنواع الفرعية"
        '
        'sa_e
        '
        Me.sa_e.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sa_e.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sa_e.Location = New System.Drawing.Point(357, 180)
        Me.sa_e.Name = "sa_e"
        Me.sa_e.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sa_e.Size = New System.Drawing.Size(58, 24)
        Me.sa_e.TabIndex = 263
        Me.sa_e.Visible = False
        '
        'ListAspap
        '
        Me.ListAspap.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListAspap.BackColor = System.Drawing.SystemColors.Window
        Me.ListAspap.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.sk_oto, Me.sk_kind, Me.sk_main_sap, Me.sk_sub_sap})
        Me.ListAspap.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.ListAspap.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.ListAspap.FullRowSelect = True
        Me.ListAspap.GridLines = True
        Me.ListAspap.HideSelection = False
        Me.ListAspap.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem49})
        Me.ListAspap.Location = New System.Drawing.Point(422, 42)
        Me.ListAspap.MultiSelect = False
        Me.ListAspap.Name = "ListAspap"
        Me.ListAspap.RightToLeftLayout = True
        Me.ListAspap.Size = New System.Drawing.Size(395, 430)
        Me.ListAspap.TabIndex = 259
        Me.ListAspap.UseCompatibleStateImageBehavior = False
        Me.ListAspap.View = System.Windows.Forms.View.Details
        '
        'sk_oto
        '
        Me.sk_oto.Width = 0
        '
        'sk_kind
        '
        Me.sk_kind.Text = "السند"
        Me.sk_kind.Width = 63
        '
        'sk_main_sap
        '
        Me.sk_main_sap.Text = "النوع"
        Me.sk_main_sap.Width = 117
        '
        'sk_sub_sap
        '
        Me.sk_sub_sap.Text = "السبب / الغرض"
        Me.sk_sub_sap.Width = 396
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button24.ImageIndex = 10
        Me.Button24.ImageList = Me.ImageList1
        Me.Button24.Location = New System.Drawing.Point(302, 135)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(113, 39)
        Me.Button24.TabIndex = 262
        Me.Button24.Text = "حذف"
        Me.Button24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button25.ImageIndex = 16
        Me.Button25.ImageList = Me.ImageList1
        Me.Button25.Location = New System.Drawing.Point(303, 90)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(113, 39)
        Me.Button25.TabIndex = 261
        Me.Button25.Text = "تعديل"
        Me.Button25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button32.ImageIndex = 1
        Me.Button32.ImageList = Me.ImageList1
        Me.Button32.Location = New System.Drawing.Point(303, 45)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(113, 39)
        Me.Button32.TabIndex = 260
        Me.Button32.Text = "جديد"
        Me.Button32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button32.UseVisualStyleBackColor = False
        '
        'NavigationPage9
        '
        Me.NavigationPage9.Caption = "صيغة إقرارات السندات"
        Me.NavigationPage9.Controls.Add(Me.sarf_taz)
        Me.NavigationPage9.Controls.Add(Me.edafa_taz)
        Me.NavigationPage9.Controls.Add(Me.Label8)
        Me.NavigationPage9.Controls.Add(Me.Label6)
        Me.NavigationPage9.Image = CType(resources.GetObject("NavigationPage9.Image"), System.Drawing.Image)
        Me.NavigationPage9.Name = "NavigationPage9"
        Me.NavigationPage9.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage9.Size = New System.Drawing.Size(825, 489)
        '
        'sarf_taz
        '
        Me.sarf_taz.Location = New System.Drawing.Point(220, 268)
        Me.sarf_taz.Multiline = True
        Me.sarf_taz.Name = "sarf_taz"
        Me.sarf_taz.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.sarf_taz.Size = New System.Drawing.Size(584, 168)
        Me.sarf_taz.TabIndex = 74
        '
        'edafa_taz
        '
        Me.edafa_taz.Location = New System.Drawing.Point(220, 47)
        Me.edafa_taz.Multiline = True
        Me.edafa_taz.Name = "edafa_taz"
        Me.edafa_taz.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.edafa_taz.Size = New System.Drawing.Size(584, 168)
        Me.edafa_taz.TabIndex = 73
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 13.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(508, 234)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(301, 31)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "2- صيغة الأقرار أسفل سند صرف المواد"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 13.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(508, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(301, 31)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "1- صيغة الأقرار أسفل سند إضافة المواد"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.Button35)
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 592)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1031, 56)
        Me.Panel2.TabIndex = 263
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button35.BackColor = System.Drawing.SystemColors.Control
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button35.ImageIndex = 23
        Me.Button35.ImageList = Me.ImageList1
        Me.Button35.Location = New System.Drawing.Point(824, 8)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(195, 39)
        Me.Button35.TabIndex = 270
        Me.Button35.Text = "تصميم ملصقات الباركود"
        Me.Button35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button17.ImageIndex = 21
        Me.Button17.ImageList = Me.ImageList1
        Me.Button17.Location = New System.Drawing.Point(12, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(121, 39)
        Me.Button17.TabIndex = 269
        Me.Button17.Text = "إغلاق"
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.Font = New System.Drawing.Font("justagain DIN", 13.0!)
        Me.Label37.ForeColor = System.Drawing.Color.Maroon
        Me.Label37.Location = New System.Drawing.Point(381, 14)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(437, 33)
        Me.Label37.TabIndex = 268
        Me.Label37.Text = "ملاحظة :: بعد ضبط الإعدادات قم بإغلاق البرنامج وإعادة تشغيله."
        '
        'props
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1031, 648)
        Me.Controls.Add(Me.NavigationPane1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "props"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إعدادات البرنامج"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.NavigationPage1.PerformLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage3.ResumeLayout(False)
        Me.NavigationPage3.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.NavigationPage4.ResumeLayout(False)
        Me.NavigationPage4.PerformLayout()
        Me.NavigationPage5.ResumeLayout(False)
        Me.NavigationPage5.PerformLayout()
        Me.NavigationPage7.ResumeLayout(False)
        Me.NavigationPage7.PerformLayout()
        CType(Me.g_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage8.ResumeLayout(False)
        Me.NavigationPage8.PerformLayout()
        Me.NavigationPage2.ResumeLayout(False)
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.w_s.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPage6.ResumeLayout(False)
        Me.NavigationPage6.PerformLayout()
        Me.NavigationPage9.ResumeLayout(False)
        Me.NavigationPage9.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents curncy As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sub_curncy As System.Windows.Forms.TextBox
    Friend WithEvents nombers As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents a4 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents units_list As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents a1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents oto1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents AccID As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents stor_id0 As System.Windows.Forms.TextBox
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents NavigationPane1 As DevExpress.XtraBars.Navigation.NavigationPane
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents copmpany_e As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents v_hed_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents v_hed_2 As System.Windows.Forms.CheckBox
    Friend WithEvents v_hed_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents ete As System.Windows.Forms.TextBox
    Friend WithEvents copmpany_a As System.Windows.Forms.TextBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents eta As System.Windows.Forms.TextBox
    Friend WithEvents NavigationPage3 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents NavigationPage4 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents acount2 As System.Windows.Forms.TextBox
    Friend WithEvents NavigationPage5 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
