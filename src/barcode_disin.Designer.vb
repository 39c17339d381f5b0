<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class barcode_disin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(barcode_disin))
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.wasf_hight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.r_marg = New DevExpress.XtraEditors.SpinEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.k_name_hight = New DevExpress.XtraEditors.SpinEdit()
        Me.adress_hight = New DevExpress.XtraEditors.SpinEdit()
        Me.b_hight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.bar_hight = New DevExpress.XtraEditors.SpinEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.bar_wide = New DevExpress.XtraEditors.SpinEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.left_marg = New DevExpress.XtraEditors.SpinEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.wasf = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.k_price = New System.Windows.Forms.CheckBox()
        Me.k_kode = New System.Windows.Forms.CheckBox()
        Me.k_name = New System.Windows.Forms.CheckBox()
        Me.b_adress = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.top_marg = New DevExpress.XtraEditors.SpinEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.font = New System.Windows.Forms.ComboBox()
        Me.adress_size = New DevExpress.XtraEditors.SpinEdit()
        Me.k_name_size = New DevExpress.XtraEditors.SpinEdit()
        Me.k_price_size = New DevExpress.XtraEditors.SpinEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.printer_list = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.curncy = New DevExpress.XtraEditors.TextEdit()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.par_kind = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.wasf_hight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.r_marg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k_name_hight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adress_hight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b_hight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bar_hight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bar_wide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.left_marg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.b_adress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.top_marg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adress_size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k_name_size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k_price_size.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.curncy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 3
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(110, 38)
        Me.Button10.TabIndex = 34
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Shutdown-52.png")
        Me.ImageList1.Images.SetKeyName(1, "Shutdown-52.png")
        Me.ImageList1.Images.SetKeyName(2, "Shutdown-48.png")
        Me.ImageList1.Images.SetKeyName(3, "Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(4, "printer.png")
        Me.ImageList1.Images.SetKeyName(5, "Shutdown-4823.png")
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("justagain DIN", 21.0!)
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(463, 9)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(269, 56)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "تصميم ملصقات الباركود"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 14.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 66)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(734, 36)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "عدل هذه المقاسات واطبع نموذج الملصق حتى تصل إلى الشكل الأفضل "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Panel1.Controls.Add(Me.wasf_hight)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.r_marg)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.k_name_hight)
        Me.Panel1.Controls.Add(Me.adress_hight)
        Me.Panel1.Controls.Add(Me.b_hight)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.bar_hight)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.bar_wide)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.left_marg)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.top_marg)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Location = New System.Drawing.Point(309, 159)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(379, 225)
        Me.Panel1.TabIndex = 37
        '
        'wasf_hight
        '
        Me.wasf_hight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wasf_hight.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.wasf_hight.Location = New System.Drawing.Point(292, 162)
        Me.wasf_hight.Name = "wasf_hight"
        Me.wasf_hight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.wasf_hight.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.wasf_hight.Size = New System.Drawing.Size(74, 20)
        Me.wasf_hight.TabIndex = 226
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(292, 143)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 21)
        Me.Label16.TabIndex = 227
        Me.Label16.Text = "ارتفاع الوصف"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'r_marg
        '
        Me.r_marg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.r_marg.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.r_marg.Location = New System.Drawing.Point(6, 146)
        Me.r_marg.Name = "r_marg"
        Me.r_marg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.r_marg.Size = New System.Drawing.Size(74, 20)
        Me.r_marg.TabIndex = 224
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 123)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(73, 21)
        Me.Label15.TabIndex = 225
        Me.Label15.Text = "الهامش الأيمن"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'k_name_hight
        '
        Me.k_name_hight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_name_hight.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.k_name_hight.Location = New System.Drawing.Point(292, 121)
        Me.k_name_hight.Name = "k_name_hight"
        Me.k_name_hight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.k_name_hight.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.k_name_hight.Size = New System.Drawing.Size(74, 20)
        Me.k_name_hight.TabIndex = 222
        '
        'adress_hight
        '
        Me.adress_hight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adress_hight.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.adress_hight.Location = New System.Drawing.Point(292, 41)
        Me.adress_hight.Name = "adress_hight"
        Me.adress_hight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.adress_hight.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.adress_hight.Size = New System.Drawing.Size(74, 20)
        Me.adress_hight.TabIndex = 48
        '
        'b_hight
        '
        Me.b_hight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b_hight.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.b_hight.Location = New System.Drawing.Point(292, 79)
        Me.b_hight.Name = "b_hight"
        Me.b_hight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.b_hight.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.b_hight.Size = New System.Drawing.Size(74, 20)
        Me.b_hight.TabIndex = 220
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(292, 60)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 21)
        Me.Label13.TabIndex = 221
        Me.Label13.Text = "ارتفاع الباركود"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bar_hight
        '
        Me.bar_hight.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bar_hight.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.bar_hight.Location = New System.Drawing.Point(126, 198)
        Me.bar_hight.Name = "bar_hight"
        Me.bar_hight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.bar_hight.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.bar_hight.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.bar_hight.Size = New System.Drawing.Size(74, 20)
        Me.bar_hight.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(126, 175)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 21)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "ارتفاع الملصق"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(292, 18)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 21)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "إرتفاع العنوان"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bar_wide
        '
        Me.bar_wide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bar_wide.EditValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.bar_wide.Location = New System.Drawing.Point(206, 198)
        Me.bar_wide.Name = "bar_wide"
        Me.bar_wide.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.bar_wide.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.bar_wide.Properties.MinValue = New Decimal(New Integer() {200, 0, 0, 0})
        Me.bar_wide.Size = New System.Drawing.Size(74, 20)
        Me.bar_wide.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(206, 175)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 21)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "عرض الملصق"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'left_marg
        '
        Me.left_marg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.left_marg.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.left_marg.Location = New System.Drawing.Point(6, 75)
        Me.left_marg.Name = "left_marg"
        Me.left_marg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.left_marg.Size = New System.Drawing.Size(74, 20)
        Me.left_marg.TabIndex = 42
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 52)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 21)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "الهامش الأيسر"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.wasf)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.k_price)
        Me.Panel2.Controls.Add(Me.k_kode)
        Me.Panel2.Controls.Add(Me.k_name)
        Me.Panel2.Controls.Add(Me.b_adress)
        Me.Panel2.Location = New System.Drawing.Point(83, 52)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(197, 115)
        Me.Panel2.TabIndex = 40
        '
        'wasf
        '
        Me.wasf.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wasf.AutoSize = True
        Me.wasf.Checked = True
        Me.wasf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.wasf.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.wasf.Location = New System.Drawing.Point(110, 76)
        Me.wasf.Name = "wasf"
        Me.wasf.Size = New System.Drawing.Size(84, 20)
        Me.wasf.TabIndex = 51
        Me.wasf.Text = "وصف الصنف"
        Me.wasf.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(19, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(156, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'k_price
        '
        Me.k_price.AutoSize = True
        Me.k_price.Checked = True
        Me.k_price.CheckState = System.Windows.Forms.CheckState.Checked
        Me.k_price.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.k_price.Location = New System.Drawing.Point(3, 94)
        Me.k_price.Name = "k_price"
        Me.k_price.Size = New System.Drawing.Size(52, 20)
        Me.k_price.TabIndex = 50
        Me.k_price.Text = "القيمة"
        Me.k_price.UseVisualStyleBackColor = True
        '
        'k_kode
        '
        Me.k_kode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_kode.AutoSize = True
        Me.k_kode.Checked = True
        Me.k_kode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.k_kode.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.k_kode.Location = New System.Drawing.Point(119, 94)
        Me.k_kode.Name = "k_kode"
        Me.k_kode.Size = New System.Drawing.Size(75, 20)
        Me.k_kode.TabIndex = 49
        Me.k_kode.Text = "كود الصنف"
        Me.k_kode.UseVisualStyleBackColor = True
        '
        'k_name
        '
        Me.k_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_name.AutoSize = True
        Me.k_name.Checked = True
        Me.k_name.CheckState = System.Windows.Forms.CheckState.Checked
        Me.k_name.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.k_name.Location = New System.Drawing.Point(119, 57)
        Me.k_name.Name = "k_name"
        Me.k_name.Size = New System.Drawing.Size(75, 20)
        Me.k_name.TabIndex = 48
        Me.k_name.Text = "اسم الصنف"
        Me.k_name.UseVisualStyleBackColor = True
        '
        'b_adress
        '
        Me.b_adress.Location = New System.Drawing.Point(19, 10)
        Me.b_adress.Name = "b_adress"
        Me.b_adress.Properties.AutoHeight = False
        Me.b_adress.Size = New System.Drawing.Size(156, 20)
        Me.b_adress.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(156, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 21)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "الهامش العلوي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'top_marg
        '
        Me.top_marg.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.top_marg.Location = New System.Drawing.Point(154, 26)
        Me.top_marg.Name = "top_marg"
        Me.top_marg.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.top_marg.Size = New System.Drawing.Size(74, 20)
        Me.top_marg.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(276, 102)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 21)
        Me.Label14.TabIndex = 223
        Me.Label14.Text = "ارتفاع اسم الصنف"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'font
        '
        Me.font.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.font.FormattingEnabled = True
        Me.font.Location = New System.Drawing.Point(492, 414)
        Me.font.Name = "font"
        Me.font.Size = New System.Drawing.Size(196, 21)
        Me.font.TabIndex = 38
        '
        'adress_size
        '
        Me.adress_size.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adress_size.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.adress_size.Location = New System.Drawing.Point(614, 466)
        Me.adress_size.Name = "adress_size"
        Me.adress_size.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.adress_size.Properties.MaxValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.adress_size.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.adress_size.Size = New System.Drawing.Size(74, 20)
        Me.adress_size.TabIndex = 43
        '
        'k_name_size
        '
        Me.k_name_size.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_name_size.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.k_name_size.Location = New System.Drawing.Point(526, 466)
        Me.k_name_size.Name = "k_name_size"
        Me.k_name_size.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.k_name_size.Properties.MaxValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.k_name_size.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.k_name_size.Size = New System.Drawing.Size(74, 20)
        Me.k_name_size.TabIndex = 44
        '
        'k_price_size
        '
        Me.k_price_size.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_price_size.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.k_price_size.Location = New System.Drawing.Point(437, 466)
        Me.k_price_size.Name = "k_price_size"
        Me.k_price_size.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.k_price_size.Properties.MaxValue = New Decimal(New Integer() {40, 0, 0, 0})
        Me.k_price_size.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.k_price_size.Size = New System.Drawing.Size(74, 20)
        Me.k_price_size.TabIndex = 45
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(614, 396)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 21)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "الخط المستخدم "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(441, 448)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 21)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "حجم السعر"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(613, 448)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 21)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "حجم العنوان"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(512, 448)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 21)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "حجم اسم الصنف"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button15.ImageIndex = 4
        Me.Button15.ImageList = Me.ImageList1
        Me.Button15.Location = New System.Drawing.Point(41, 305)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(262, 81)
        Me.Button15.TabIndex = 219
        Me.Button15.Text = "حفظ وتجربة"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = False
        '
        'printer_list
        '
        Me.printer_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.printer_list.BackColor = System.Drawing.SystemColors.Control
        Me.printer_list.DisplayMember = "العام الحالي"
        Me.printer_list.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.printer_list.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.printer_list.FormattingEnabled = True
        Me.printer_list.ItemHeight = 14
        Me.printer_list.Location = New System.Drawing.Point(41, 259)
        Me.printer_list.Name = "printer_list"
        Me.printer_list.Size = New System.Drawing.Size(261, 22)
        Me.printer_list.TabIndex = 218
        Me.printer_list.TabStop = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(341, 448)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 21)
        Me.Label12.TabIndex = 220
        Me.Label12.Text = "رمز العملة"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'curncy
        '
        Me.curncy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.curncy.Location = New System.Drawing.Point(309, 466)
        Me.curncy.Name = "curncy"
        Me.curncy.Properties.AutoHeight = False
        Me.curncy.Size = New System.Drawing.Size(102, 20)
        Me.curncy.TabIndex = 51
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 513)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 221
        Me.PictureBox3.TabStop = False
        '
        'par_kind
        '
        Me.par_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.par_kind.FormattingEnabled = True
        Me.par_kind.Items.AddRange(New Object() {"الكود الدولي", "كود الصنف"})
        Me.par_kind.Location = New System.Drawing.Point(309, 414)
        Me.par_kind.Name = "par_kind"
        Me.par_kind.Size = New System.Drawing.Size(177, 21)
        Me.par_kind.TabIndex = 222
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(358, 396)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(127, 21)
        Me.Label17.TabIndex = 223
        Me.Label17.Text = "رقم الباركود المطبوع"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'barcode_disin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(741, 553)
        Me.Controls.Add(Me.par_kind)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.curncy)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.printer_list)
        Me.Controls.Add(Me.k_price_size)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.k_name_size)
        Me.Controls.Add(Me.adress_size)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.font)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button10)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "barcode_disin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تصميم ملصقات الباركود"
        Me.Panel1.ResumeLayout(False)
        CType(Me.wasf_hight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.r_marg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k_name_hight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adress_hight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b_hight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bar_hight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bar_wide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.left_marg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.b_adress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.top_marg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adress_size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k_name_size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k_price_size.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.curncy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents left_marg As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents top_marg As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents b_adress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bar_wide As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bar_hight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents k_price As System.Windows.Forms.CheckBox
    Friend WithEvents k_kode As System.Windows.Forms.CheckBox
    Friend WithEvents k_name As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents font As System.Windows.Forms.ComboBox
    Friend WithEvents adress_size As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents k_name_size As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents k_price_size As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents printer_list As System.Windows.Forms.ComboBox
    Friend WithEvents b_hight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents adress_hight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents k_name_hight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents curncy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents r_marg As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents wasf As System.Windows.Forms.CheckBox
    Friend WithEvents wasf_hight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents par_kind As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
