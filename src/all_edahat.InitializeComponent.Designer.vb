Partial Class all_edahat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_edahat))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.NavigationPane1 = New DevExpress.XtraBars.Navigation.NavigationPane()
        Me.NavigationPage1 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.p_visa = New System.Windows.Forms.TextBox()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.kh_in = New System.Windows.Forms.TextBox()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.tax_purch = New System.Windows.Forms.TextBox()
        Me.g_purch = New System.Windows.Forms.TextBox()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.re_p_tax = New System.Windows.Forms.TextBox()
        Me.re_p_visa = New System.Windows.Forms.TextBox()
        Me.re_p_g_hesb = New System.Windows.Forms.TextBox()
        Me.re_p_kh = New System.Windows.Forms.TextBox()
        Me.NavigationPage4 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.tak2 = New System.Windows.Forms.TextBox()
        Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
        Me.g_purch4 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.re_s_visa = New System.Windows.Forms.TextBox()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.re_s_kh = New System.Windows.Forms.TextBox()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.re_s_tax = New System.Windows.Forms.TextBox()
        Me.re_s_g_hesb = New System.Windows.Forms.TextBox()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.g_purch3 = New System.Windows.Forms.TextBox()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.tak = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.re_s_g_hesb2 = New System.Windows.Forms.TextBox()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
        Me.tax_sale = New System.Windows.Forms.TextBox()
        Me.a07 = New System.Windows.Forms.TextBox()
        Me.a03 = New System.Windows.Forms.TextBox()
        Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
        Me.a08 = New System.Windows.Forms.TextBox()
        Me.NavigationPage5 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.LabelControl117 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl118 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl119 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl120 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl121 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl122 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
        Me.tax_purch2 = New System.Windows.Forms.TextBox()
        Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl()
        Me.NavigationPage7 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl92 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl93 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl()
        Me.mor_tar = New System.Windows.Forms.TextBox()
        Me.Lbl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.om_tar = New System.Windows.Forms.TextBox()
        Me.Lbl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl95 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl96 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl97 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl98 = New DevExpress.XtraEditors.LabelControl()
        Me.NavigationPage2 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.edahat_50 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_40 = New DevExpress.XtraEditors.LabelControl()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.edahat_5 = New System.Windows.Forms.TextBox()
        Me.LabelControl99 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl100 = New DevExpress.XtraEditors.LabelControl()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.edahat_4 = New System.Windows.Forms.TextBox()
        Me.NavigationPage6 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.edahat_70 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_60 = New DevExpress.XtraEditors.LabelControl()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.edahat_7 = New System.Windows.Forms.TextBox()
        Me.LabelControl101 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl102 = New DevExpress.XtraEditors.LabelControl()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.edahat_6 = New System.Windows.Forms.TextBox()
        Me.NavigationPage8 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.edahat_90 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_80 = New DevExpress.XtraEditors.LabelControl()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.edahat_9 = New System.Windows.Forms.TextBox()
        Me.LabelControl103 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl104 = New DevExpress.XtraEditors.LabelControl()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.edahat_8 = New System.Windows.Forms.TextBox()
        Me.NavigationPage9 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.edahat_130 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_110 = New DevExpress.XtraEditors.LabelControl()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.edahat_13 = New System.Windows.Forms.TextBox()
        Me.LabelControl109 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl110 = New DevExpress.XtraEditors.LabelControl()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.edahat_11 = New System.Windows.Forms.TextBox()
        Me.edahat_120 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_100 = New DevExpress.XtraEditors.LabelControl()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.edahat_12 = New System.Windows.Forms.TextBox()
        Me.LabelControl111 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl112 = New DevExpress.XtraEditors.LabelControl()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.edahat_10 = New System.Windows.Forms.TextBox()
        Me.NavigationPage10 = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.edahat_170 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_160 = New DevExpress.XtraEditors.LabelControl()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.edahat_17 = New System.Windows.Forms.TextBox()
        Me.LabelControl113 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl114 = New DevExpress.XtraEditors.LabelControl()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.edahat_16 = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.edahat_150 = New DevExpress.XtraEditors.LabelControl()
        Me.edahat_140 = New DevExpress.XtraEditors.LabelControl()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.edahat_15 = New System.Windows.Forms.TextBox()
        Me.LabelControl115 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl116 = New DevExpress.XtraEditors.LabelControl()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.edahat_14 = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationPane1.SuspendLayout()
        Me.NavigationPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.NavigationPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.NavigationPage5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.NavigationPage7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.NavigationPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.NavigationPage6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.NavigationPage8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.NavigationPage9.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.NavigationPage10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(1163, 43)
        Me.Panel1.TabIndex = 19
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(766, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(385, 36)
        Me.Label20.TabIndex = 89
        Me.Label20.Text = "إعدادات قيود اليومية التلقائية و التكويد"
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
        Me.Button1.ImageIndex = 21
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(30, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 39)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.oto.Location = New System.Drawing.Point(427, 3)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(58, 16)
        Me.oto.TabIndex = 96
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(942, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 41)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "بيانات المحل أو المنشأة"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(1163, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 622)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1163, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 622)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1163, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 622)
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
        Me.NavigationPane1.Controls.Add(Me.NavigationPage4)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage5)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage7)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage2)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage6)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage8)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage9)
        Me.NavigationPane1.Controls.Add(Me.NavigationPage10)
        Me.NavigationPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPane1.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.NavigationPane1.Location = New System.Drawing.Point(0, 43)
        Me.NavigationPane1.Name = "NavigationPane1"
        Me.NavigationPane1.PageProperties.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavigationPane1.PageProperties.AppearanceCaption.Options.UseFont = True
        Me.NavigationPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.NavigationPage7, Me.NavigationPage1, Me.NavigationPage4, Me.NavigationPage5, Me.NavigationPage2, Me.NavigationPage6, Me.NavigationPage8, Me.NavigationPage9, Me.NavigationPage10})
        Me.NavigationPane1.RegularSize = New System.Drawing.Size(1163, 523)
        Me.NavigationPane1.SelectedPage = Me.NavigationPage7
        Me.NavigationPane1.Size = New System.Drawing.Size(1163, 523)
        Me.NavigationPane1.TabIndex = 253
        Me.NavigationPane1.Text = "NavigationPane1"
        '
        'NavigationPage1
        '
        Me.NavigationPage1.Caption = "المشتريات ومردودات المشتريات"
        Me.NavigationPage1.Controls.Add(Me.GroupBox1)
        Me.NavigationPage1.Controls.Add(Me.GroupBox8)
        Me.NavigationPage1.Image = CType(resources.GetObject("NavigationPage1.Image"), System.Drawing.Image)
        Me.NavigationPage1.Name = "NavigationPage1"
        Me.NavigationPage1.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage1.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.LabelControl34)
        Me.GroupBox1.Controls.Add(Me.LabelControl33)
        Me.GroupBox1.Controls.Add(Me.LabelControl26)
        Me.GroupBox1.Controls.Add(Me.LabelControl21)
        Me.GroupBox1.Controls.Add(Me.LabelControl32)
        Me.GroupBox1.Controls.Add(Me.LabelControl13)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button37)
        Me.GroupBox1.Controls.Add(Me.LabelControl11)
        Me.GroupBox1.Controls.Add(Me.LabelControl20)
        Me.GroupBox1.Controls.Add(Me.LabelControl22)
        Me.GroupBox1.Controls.Add(Me.LabelControl24)
        Me.GroupBox1.Controls.Add(Me.LabelControl27)
        Me.GroupBox1.Controls.Add(Me.LabelControl28)
        Me.GroupBox1.Controls.Add(Me.LabelControl30)
        Me.GroupBox1.Controls.Add(Me.p_visa)
        Me.GroupBox1.Controls.Add(Me.LabelControl31)
        Me.GroupBox1.Controls.Add(Me.kh_in)
        Me.GroupBox1.Controls.Add(Me.LabelControl29)
        Me.GroupBox1.Controls.Add(Me.tax_purch)
        Me.GroupBox1.Controls.Add(Me.g_purch)
        Me.GroupBox1.Controls.Add(Me.LabelControl18)
        Me.GroupBox1.Controls.Add(Me.LabelControl19)
        Me.GroupBox1.Controls.Add(Me.LabelControl23)
        Me.GroupBox1.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(497, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(405, 378)
        Me.GroupBox1.TabIndex = 255
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "قيد اليومية التلقائي لفاتورة المشتريات"
        '
        'LabelControl34
        '
        Me.LabelControl34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Appearance.Options.UseForeColor = True
        Me.LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl34.Location = New System.Drawing.Point(45, 166)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(137, 17)
        Me.LabelControl34.TabIndex = 270
        Me.LabelControl34.Text = "حساب الخصم المكتسب المرتجع"
        '
        'LabelControl33
        '
        Me.LabelControl33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Appearance.Options.UseForeColor = True
        Me.LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl33.CausesValidation = False
        Me.LabelControl33.Location = New System.Drawing.Point(82, 321)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(101, 20)
        Me.LabelControl33.TabIndex = 269
        Me.LabelControl33.Text = "حساب الشبكة / فيزا" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl26.Appearance.Options.UseBackColor = True
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Appearance.Options.UseForeColor = True
        Me.LabelControl26.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl26.Location = New System.Drawing.Point(6, 28)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(393, 19)
        Me.LabelControl26.TabIndex = 252
        Me.LabelControl26.Text = "من حساب /"
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Appearance.Options.UseForeColor = True
        Me.LabelControl21.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl21.Location = New System.Drawing.Point(82, 99)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(99, 17)
        Me.LabelControl21.TabIndex = 268
        Me.LabelControl21.Text = "قيمة الضريبة المدفوعة"
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Appearance.Options.UseForeColor = True
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl32.Location = New System.Drawing.Point(106, 45)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(77, 20)
        Me.LabelControl32.TabIndex = 237
        Me.LabelControl32.Text = "حساب المخزون"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Appearance.Options.UseForeColor = True
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl13.Location = New System.Drawing.Point(9, 62)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(171, 17)
        Me.LabelControl13.TabIndex = 267
        Me.LabelControl13.Text = "إجمالي الفاتورة قبل الخصم بدون الضريبة"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button3.ImageKey = "Extras-1-(52).png"
        Me.Button3.ImageList = Me.ImageList2
        Me.Button3.Location = New System.Drawing.Point(310, 331)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 22)
        Me.Button3.TabIndex = 266
        Me.Button3.TabStop = False
        Me.Button3.UseVisualStyleBackColor = False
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
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button2.ImageKey = "Extras-1-(52).png"
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(310, 175)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 22)
        Me.Button2.TabIndex = 265
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button4.ImageKey = "Extras-1-(52).png"
        Me.Button4.ImageList = Me.ImageList2
        Me.Button4.Location = New System.Drawing.Point(310, 90)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(32, 22)
        Me.Button4.TabIndex = 264
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button37.BackColor = System.Drawing.SystemColors.Control
        Me.Button37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button37.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button37.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button37.ImageKey = "Extras-1-(52).png"
        Me.Button37.ImageList = Me.ImageList2
        Me.Button37.Location = New System.Drawing.Point(310, 53)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(32, 22)
        Me.Button37.TabIndex = 263
        Me.Button37.TabStop = False
        Me.Button37.UseVisualStyleBackColor = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Location = New System.Drawing.Point(31, 302)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(150, 17)
        Me.LabelControl11.TabIndex = 262
        Me.LabelControl11.Text = "بقيمة المبلغ المدفوع في بند كاش"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Appearance.Options.UseForeColor = True
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl20.Location = New System.Drawing.Point(11, 144)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(168, 17)
        Me.LabelControl20.TabIndex = 259
        Me.LabelControl20.Text = "بقيمة الفاتورة بعد الخصم شامل الضريبة"
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Appearance.Options.UseForeColor = True
        Me.LabelControl22.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl22.Location = New System.Drawing.Point(234, 302)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl22.TabIndex = 256
        Me.LabelControl22.Text = "الصندوق في الفاتورة"
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl24.Appearance.Options.UseBackColor = True
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Appearance.Options.UseForeColor = True
        Me.LabelControl24.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl24.Location = New System.Drawing.Point(341, 283)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl24.TabIndex = 254
        Me.LabelControl24.Text = "إلى حساب /"
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Appearance.Options.UseForeColor = True
        Me.LabelControl27.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl27.Location = New System.Drawing.Point(217, 143)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(123, 20)
        Me.LabelControl27.TabIndex = 251
        Me.LabelControl27.Text = "الموردون : حساب المورد"
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl28.Appearance.Options.UseBackColor = True
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Appearance.Options.UseForeColor = True
        Me.LabelControl28.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl28.Location = New System.Drawing.Point(341, 119)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl28.TabIndex = 250
        Me.LabelControl28.Text = "إلى حساب /"
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Appearance.Options.UseForeColor = True
        Me.LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl30.CausesValidation = False
        Me.LabelControl30.Location = New System.Drawing.Point(44, 338)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(136, 17)
        Me.LabelControl30.TabIndex = 245
        Me.LabelControl30.Text = "بالقيمة المدفوعة في بند شبكة"
        '
        'p_visa
        '
        Me.p_visa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_visa.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.p_visa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.p_visa.Location = New System.Drawing.Point(189, 331)
        Me.p_visa.Name = "p_visa"
        Me.p_visa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.p_visa.Size = New System.Drawing.Size(120, 22)
        Me.p_visa.TabIndex = 7
        Me.p_visa.Text = "0"
        '
        'LabelControl31
        '
        Me.LabelControl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Appearance.Options.UseForeColor = True
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl31.Location = New System.Drawing.Point(73, 182)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl31.TabIndex = 247
        Me.LabelControl31.Text = "بقيمة الخصم في الفاتورة"
        '
        'kh_in
        '
        Me.kh_in.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kh_in.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.kh_in.ForeColor = System.Drawing.SystemColors.WindowText
        Me.kh_in.Location = New System.Drawing.Point(189, 175)
        Me.kh_in.Name = "kh_in"
        Me.kh_in.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.kh_in.Size = New System.Drawing.Size(120, 22)
        Me.kh_in.TabIndex = 8
        Me.kh_in.Text = "0"
        '
        'LabelControl29
        '
        Me.LabelControl29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Appearance.Options.UseForeColor = True
        Me.LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl29.Location = New System.Drawing.Point(37, 82)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(146, 20)
        Me.LabelControl29.TabIndex = 249
        Me.LabelControl29.Text = "حساب ضريبة القيمة المضافة"
        '
        'tax_purch
        '
        Me.tax_purch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_purch.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_purch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tax_purch.Location = New System.Drawing.Point(189, 90)
        Me.tax_purch.Name = "tax_purch"
        Me.tax_purch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax_purch.Size = New System.Drawing.Size(120, 22)
        Me.tax_purch.TabIndex = 248
        Me.tax_purch.Text = "0"
        '
        'g_purch
        '
        Me.g_purch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_purch.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.g_purch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.g_purch.Location = New System.Drawing.Point(189, 53)
        Me.g_purch.Name = "g_purch"
        Me.g_purch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g_purch.Size = New System.Drawing.Size(120, 22)
        Me.g_purch.TabIndex = 3
        Me.g_purch.Text = "0"
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Appearance.Options.UseForeColor = True
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl18.Location = New System.Drawing.Point(27, 253)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(153, 17)
        Me.LabelControl18.TabIndex = 261
        Me.LabelControl18.Text = "بقيمة المبالغ المدفوعة في الفاتورة"
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Appearance.Options.UseForeColor = True
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl19.Location = New System.Drawing.Point(217, 253)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(123, 20)
        Me.LabelControl19.TabIndex = 260
        Me.LabelControl19.Text = "الموردون : حساب المورد"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl23.Appearance.Options.UseBackColor = True
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Appearance.Options.UseForeColor = True
        Me.LabelControl23.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl23.Location = New System.Drawing.Point(6, 229)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(393, 19)
        Me.LabelControl23.TabIndex = 255
        Me.LabelControl23.Text = "من حساب /"
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.LabelControl38)
        Me.GroupBox8.Controls.Add(Me.LabelControl4)
        Me.GroupBox8.Controls.Add(Me.LabelControl37)
        Me.GroupBox8.Controls.Add(Me.LabelControl2)
        Me.GroupBox8.Controls.Add(Me.LabelControl36)
        Me.GroupBox8.Controls.Add(Me.LabelControl8)
        Me.GroupBox8.Controls.Add(Me.LabelControl35)
        Me.GroupBox8.Controls.Add(Me.Button7)
        Me.GroupBox8.Controls.Add(Me.Button6)
        Me.GroupBox8.Controls.Add(Me.Button5)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub
End Class
