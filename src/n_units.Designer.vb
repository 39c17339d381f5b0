<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class n_units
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(n_units))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.k_unit_shad = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.k_unit_name = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.k_unit_nom = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.k_code = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.k_unit_barcode = New System.Windows.Forms.TextBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.k_unit_price1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.k_uint_puy = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.k_unit_pasic = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.old_k_unit_nom = New System.Windows.Forms.TextBox()
        Me.old_k_unit_name = New System.Windows.Forms.TextBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ehlak_per = New System.Windows.Forms.TextBox()
        Me.ehlak_asas = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tak_date = New System.Windows.Forms.MaskedTextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(20, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 14)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "اسم الوحدة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'k_unit_shad
        '
        Me.k_unit_shad.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_unit_shad.Location = New System.Drawing.Point(113, 103)
        Me.k_unit_shad.Name = "k_unit_shad"
        Me.k_unit_shad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_unit_shad.Size = New System.Drawing.Size(88, 22)
        Me.k_unit_shad.TabIndex = 2
        Me.k_unit_shad.Text = "1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(519, 36)
        Me.Panel1.TabIndex = 19
        '
        'hala2
        '
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.White
        Me.hala2.Location = New System.Drawing.Point(11, 4)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(133, 32)
        Me.hala2.TabIndex = 124
        Me.hala2.Text = " "
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(298, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 30)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "وحدات الأصل - الصنف"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(20, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 14)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "الشد / عدد"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'k_unit_name
        '
        Me.k_unit_name.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_unit_name.FormattingEnabled = True
        Me.k_unit_name.Location = New System.Drawing.Point(113, 77)
        Me.k_unit_name.Name = "k_unit_name"
        Me.k_unit_name.Size = New System.Drawing.Size(88, 22)
        Me.k_unit_name.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(367, 373)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 38)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "إغلاق"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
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
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 2
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(227, 373)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 38)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "موافق"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(20, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 14)
        Me.Label12.TabIndex = 96
        Me.Label12.Text = "مسلسل الوحدة"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'k_unit_nom
        '
        Me.k_unit_nom.Enabled = False
        Me.k_unit_nom.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_unit_nom.Location = New System.Drawing.Point(113, 50)
        Me.k_unit_nom.Name = "k_unit_nom"
        Me.k_unit_nom.ReadOnly = True
        Me.k_unit_nom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_unit_nom.Size = New System.Drawing.Size(88, 22)
        Me.k_unit_nom.TabIndex = 0
        Me.k_unit_nom.TabStop = False
        Me.k_unit_nom.Text = "0"
        Me.k_unit_nom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(453, 125)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 114
        Me.hala.Visible = False
        '
        'oto
        '
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(453, 70)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(47, 24)
        Me.oto.TabIndex = 123
        Me.oto.Visible = False
        '
        'k_code
        '
        Me.k_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code.Location = New System.Drawing.Point(453, 95)
        Me.k_code.Name = "k_code"
        Me.k_code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_code.Size = New System.Drawing.Size(47, 24)
        Me.k_code.TabIndex = 124
        Me.k_code.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(8, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 52)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "باركود / رقم المورد .... يقبل أكثر من رقم"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'k_unit_barcode
        '
        Me.k_unit_barcode.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_unit_barcode.Location = New System.Drawing.Point(113, 157)
        Me.k_unit_barcode.Multiline = True
        Me.k_unit_barcode.Name = "k_unit_barcode"
        Me.k_unit_barcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.k_unit_barcode.Size = New System.Drawing.Size(353, 52)
        Me.k_unit_barcode.TabIndex = 4
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbl1.Location = New System.Drawing.Point(27, 246)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(82, 14)
        Me.lbl1.TabIndex = 128
        Me.lbl1.Text = "القيمة التقديرية"
        '
        'k_unit_price1
        '
        Me.k_unit_price1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_unit_price1.Location = New System.Drawing.Point(113, 239)
        Me.k_unit_price1.Name = "k_unit_price1"
        Me.k_unit_price1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_unit_price1.Size = New System.Drawing.Size(66, 22)
        Me.k_unit_price1.TabIndex = 6
        Me.k_unit_price1.Text = "0"
        Me.k_unit_price1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(43, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 14)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "سعر الشراء"
        '
        'k_uint_puy
        '
        Me.k_uint_puy.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_uint_puy.Location = New System.Drawing.Point(113, 213)
        Me.k_uint_puy.Name = "k_uint_puy"
        Me.k_uint_puy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_uint_puy.Size = New System.Drawing.Size(66, 22)
        Me.k_uint_puy.TabIndex = 5
        Me.k_uint_puy.Text = "0"
        Me.k_uint_puy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Button13.Location = New System.Drawing.Point(468, 157)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(26, 52)
        Me.Button13.TabIndex = 131
        Me.Button13.Text = "<<"
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = False
        '
        'k_unit_pasic
        '
        Me.k_unit_pasic.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.k_unit_pasic.FormattingEnabled = True
        Me.k_unit_pasic.Items.AddRange(New Object() {"نعم", "لا"})
        Me.k_unit_pasic.Location = New System.Drawing.Point(113, 129)
        Me.k_unit_pasic.Name = "k_unit_pasic"
        Me.k_unit_pasic.Size = New System.Drawing.Size(88, 22)
        Me.k_unit_pasic.TabIndex = 3
        Me.k_unit_pasic.Text = "لا"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(5, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(101, 14)
        Me.Label9.TabIndex = 137
        Me.Label9.Text = "الوحدة الاساسية"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(205, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 12)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "الأساسية تكون هي أصغر وحدة"
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(447, 44)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit1.Size = New System.Drawing.Size(58, 20)
        Me.TextEdit1.TabIndex = 143
        Me.TextEdit1.Visible = False
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(379, 39)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TextEdit2.Size = New System.Drawing.Size(48, 20)
        Me.TextEdit2.TabIndex = 147
        Me.TextEdit2.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.ImageIndex = 4
        Me.Button3.Location = New System.Drawing.Point(367, 210)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(85, 27)
        Me.Button3.TabIndex = 149
        Me.Button3.Text = "توليد تلقائي"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = False
        '
        'old_k_unit_nom
        '
        Me.old_k_unit_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.old_k_unit_nom.Location = New System.Drawing.Point(416, 65)
        Me.old_k_unit_nom.Name = "old_k_unit_nom"
        Me.old_k_unit_nom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.old_k_unit_nom.Size = New System.Drawing.Size(31, 24)
        Me.old_k_unit_nom.TabIndex = 151
        Me.old_k_unit_nom.Visible = False
        '
        'old_k_unit_name
        '
        Me.old_k_unit_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.old_k_unit_name.Location = New System.Drawing.Point(416, 95)
        Me.old_k_unit_name.Name = "old_k_unit_name"
        Me.old_k_unit_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.old_k_unit_name.Size = New System.Drawing.Size(31, 24)
        Me.old_k_unit_name.TabIndex = 150
        Me.old_k_unit_name.Visible = False
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbl2.Location = New System.Drawing.Point(45, 272)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(64, 14)
        Me.lbl2.TabIndex = 140
        Me.lbl2.Text = "تاريخ التقدير"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(35, 296)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 14)
        Me.Label4.TabIndex = 153
        Me.Label4.Text = "نسبة الإهلاك"
        '
        'ehlak_per
        '
        Me.ehlak_per.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ehlak_per.Location = New System.Drawing.Point(113, 291)
        Me.ehlak_per.Name = "ehlak_per"
        Me.ehlak_per.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ehlak_per.Size = New System.Drawing.Size(66, 22)
        Me.ehlak_per.TabIndex = 8
        Me.ehlak_per.Text = "0"
        Me.ehlak_per.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ehlak_asas
        '
        Me.ehlak_asas.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ehlak_asas.FormattingEnabled = True
        Me.ehlak_asas.Items.AddRange(New Object() {"يومي", "شهري", "سنوي"})
        Me.ehlak_asas.Location = New System.Drawing.Point(113, 317)
        Me.ehlak_asas.Name = "ehlak_asas"
        Me.ehlak_asas.Size = New System.Drawing.Size(66, 22)
        Me.ehlak_asas.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(40, 322)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 14)
        Me.Label5.TabIndex = 155
        Me.Label5.Text = "على أساس"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(204, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 12)
        Me.Label8.TabIndex = 156
        Me.Label8.Text = " الكمية من الوحدة الاساسية"
        '
        'tak_date
        '
        Me.tak_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tak_date.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tak_date.Location = New System.Drawing.Point(113, 264)
        Me.tak_date.Mask = "00/00/0000"
        Me.tak_date.Name = "tak_date"
        Me.tak_date.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tak_date.Size = New System.Drawing.Size(79, 22)
        Me.tak_date.TabIndex = 7
        Me.tak_date.TabStop = False
        Me.tak_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'n_units
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(519, 430)
        Me.Controls.Add(Me.tak_date)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ehlak_asas)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ehlak_per)
        Me.Controls.Add(Me.old_k_unit_nom)
        Me.Controls.Add(Me.old_k_unit_name)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextEdit2)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.k_unit_pasic)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.k_uint_puy)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.k_unit_price1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.k_unit_barcode)
        Me.Controls.Add(Me.k_code)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.k_unit_nom)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.k_unit_name)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.k_unit_shad)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "n_units"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "وحدات الأصناف"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents k_unit_shad As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents k_unit_name As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents k_unit_nom As System.Windows.Forms.TextBox
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents k_code As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents k_unit_barcode As System.Windows.Forms.TextBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents k_unit_price1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents k_uint_puy As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents k_unit_pasic As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents old_k_unit_nom As System.Windows.Forms.TextBox
    Friend WithEvents old_k_unit_name As System.Windows.Forms.TextBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ehlak_per As System.Windows.Forms.TextBox
    Friend WithEvents ehlak_asas As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tak_date As System.Windows.Forms.MaskedTextBox
End Class
