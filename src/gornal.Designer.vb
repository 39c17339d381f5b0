<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class gornal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(gornal))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.k_n_nom = New DevExpress.XtraEditors.TextEdit()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.gor_m = New DevExpress.XtraEditors.TextEdit()
        Me.gor_d = New DevExpress.XtraEditors.TextEdit()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gor_memo = New System.Windows.Forms.TextBox()
        Me.gor_ref = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.gor_id0 = New DevExpress.XtraEditors.TextEdit()
        Me.gor_time = New DevExpress.XtraEditors.TimeEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.taz = New System.Windows.Forms.Label()
        Me.q_inv_oto = New System.Windows.Forms.TextBox()
        Me.oto0 = New System.Windows.Forms.TextBox()
        Me.total_ac_dayen = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.gor_date = New DevExpress.XtraEditors.DateEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.s_kind = New System.Windows.Forms.TextBox()
        Me.aprove = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.gor_kind = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_maden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_dayen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.oto_sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.setu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ac_memo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.stu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_ky0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.del = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.gor_id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.But7 = New System.Windows.Forms.Button()
        Me.total_ac_maden = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ac_code0 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.date_mod = New System.Windows.Forms.TextBox()
        Me.user_mod = New System.Windows.Forms.TextBox()
        Me.date_add = New System.Windows.Forms.TextBox()
        Me.user_add = New System.Windows.Forms.TextBox()
        Me.tot0 = New System.Windows.Forms.TextBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Serv_discount0 = New System.Windows.Forms.TextBox()
        Me.ac_name0 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.id_ky = New System.Windows.Forms.TextBox()
        CType(Me.k_n_nom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gor_m.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gor_d.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gor_id0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gor_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gor_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gor_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList1.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList1.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList1.Images.SetKeyName(3, "add2.png")
        Me.ImageList1.Images.SetKeyName(4, "tick.png")
        Me.ImageList1.Images.SetKeyName(5, "printer.png")
        Me.ImageList1.Images.SetKeyName(6, "delete2.png")
        Me.ImageList1.Images.SetKeyName(7, "barcode.png")
        Me.ImageList1.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList1.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList1.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList1.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList1.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList1.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList1.Images.SetKeyName(14, "skins.png")
        Me.ImageList1.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList1.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList1.Images.SetKeyName(17, "Extras-1-(52).png")
        Me.ImageList1.Images.SetKeyName(18, "to_do_list_cheked_all.png")
        '
        'k_n_nom
        '
        Me.k_n_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom.EditValue = ""
        Me.k_n_nom.EnterMoveNextControl = True
        Me.k_n_nom.Location = New System.Drawing.Point(839, 109)
        Me.k_n_nom.Name = "k_n_nom"
        Me.k_n_nom.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.k_n_nom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.k_n_nom.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.k_n_nom.Properties.Appearance.Options.UseBackColor = True
        Me.k_n_nom.Properties.Appearance.Options.UseFont = True
        Me.k_n_nom.Properties.Appearance.Options.UseForeColor = True
        Me.k_n_nom.Properties.Appearance.Options.UseTextOptions = True
        Me.k_n_nom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.k_n_nom.Properties.AutoHeight = False
        Me.k_n_nom.Size = New System.Drawing.Size(284, 32)
        Me.k_n_nom.TabIndex = 0
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "arrow_turn_right.png")
        Me.ImageList3.Images.SetKeyName(1, "arrow_left.png")
        Me.ImageList3.Images.SetKeyName(2, "bullet_arrow_right.png")
        Me.ImageList3.Images.SetKeyName(3, "add2.png")
        Me.ImageList3.Images.SetKeyName(4, "tick.png")
        Me.ImageList3.Images.SetKeyName(5, "printer.png")
        Me.ImageList3.Images.SetKeyName(6, "delete2.png")
        Me.ImageList3.Images.SetKeyName(7, "barcode.png")
        Me.ImageList3.Images.SetKeyName(8, "tag_blue_edit.png")
        Me.ImageList3.Images.SetKeyName(9, "hand_property.png")
        Me.ImageList3.Images.SetKeyName(10, "Shutdown-48.png")
        Me.ImageList3.Images.SetKeyName(11, "Shutdown-482.png")
        Me.ImageList3.Images.SetKeyName(12, "row_add_before.png")
        Me.ImageList3.Images.SetKeyName(13, "Save as-100.png")
        Me.ImageList3.Images.SetKeyName(14, "skins.png")
        Me.ImageList3.Images.SetKeyName(15, "Refund-48.png")
        Me.ImageList3.Images.SetKeyName(16, "Banknotes-48.png")
        Me.ImageList3.Images.SetKeyName(17, "Extras-1-(52).png")
        '
        'gor_m
        '
        Me.gor_m.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gor_m.EditValue = "0"
        Me.gor_m.EnterMoveNextControl = True
        Me.gor_m.Location = New System.Drawing.Point(659, 109)
        Me.gor_m.Name = "gor_m"
        Me.gor_m.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.gor_m.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.gor_m.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.gor_m.Properties.Appearance.Options.UseBackColor = True
        Me.gor_m.Properties.Appearance.Options.UseFont = True
        Me.gor_m.Properties.Appearance.Options.UseForeColor = True
        Me.gor_m.Properties.Appearance.Options.UseTextOptions = True
        Me.gor_m.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gor_m.Properties.AutoHeight = False
        Me.gor_m.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gor_m.Size = New System.Drawing.Size(95, 32)
        Me.gor_m.TabIndex = 1
        '
        'gor_d
        '
        Me.gor_d.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gor_d.EditValue = "0"
        Me.gor_d.EnterMoveNextControl = True
        Me.gor_d.Location = New System.Drawing.Point(559, 109)
        Me.gor_d.Name = "gor_d"
        Me.gor_d.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.gor_d.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.gor_d.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.gor_d.Properties.Appearance.Options.UseBackColor = True
        Me.gor_d.Properties.Appearance.Options.UseFont = True
        Me.gor_d.Properties.Appearance.Options.UseForeColor = True
        Me.gor_d.Properties.Appearance.Options.UseTextOptions = True
        Me.gor_d.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gor_d.Properties.AutoHeight = False
        Me.gor_d.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.gor_d.Size = New System.Drawing.Size(95, 32)
        Me.gor_d.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ImageKey = "arrow_turn_right.png"
        Me.Button1.ImageList = Me.ImageList3
        Me.Button1.Location = New System.Drawing.Point(489, 109)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 32)
        Me.Button1.TabIndex = 3
        Me.Button1.UseVisualStyleBackColor = False
        '
        'gor_memo
        '
        Me.gor_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gor_memo.BackColor = System.Drawing.SystemColors.Window
        Me.gor_memo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gor_memo.Location = New System.Drawing.Point(534, 506)
        Me.gor_memo.Multiline = True
        Me.gor_memo.Name = "gor_memo"
        Me.gor_memo.Size = New System.Drawing.Size(588, 58)
        Me.gor_memo.TabIndex = 8
        Me.gor_memo.TabStop = False
        '
        'gor_ref
        '
        Me.gor_ref.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gor_ref.BackColor = System.Drawing.SystemColors.Window
        Me.gor_ref.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gor_ref.Location = New System.Drawing.Point(9, 14)
        Me.gor_ref.Name = "gor_ref"
        Me.gor_ref.Size = New System.Drawing.Size(93, 24)
        Me.gor_ref.TabIndex = 9
        Me.gor_ref.TabStop = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Pin-50.png")
        Me.ImageList2.Images.SetKeyName(1, "Pin Filled-50.png")
        '
        'gor_id0
        '
        Me.gor_id0.EditValue = " "
        Me.gor_id0.Enabled = False
        Me.gor_id0.Location = New System.Drawing.Point(17, 15)
        Me.gor_id0.Name = "gor_id0"
        Me.gor_id0.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.gor_id0.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.gor_id0.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.gor_id0.Properties.Appearance.Options.UseBackColor = True
        Me.gor_id0.Properties.Appearance.Options.UseFont = True
        Me.gor_id0.Properties.Appearance.Options.UseForeColor = True
        Me.gor_id0.Properties.Appearance.Options.UseTextOptions = True
        Me.gor_id0.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gor_id0.Properties.AutoHeight = False
        Me.gor_id0.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.gor_id0.Size = New System.Drawing.Size(110, 27)
        Me.gor_id0.TabIndex = 15
        Me.gor_id0.TabStop = False
        '
        'gor_time
        '
        Me.gor_time.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.gor_time.EditValue = New Date(2016, 5, 9, 0, 0, 0, 0)
        Me.gor_time.Location = New System.Drawing.Point(17, 82)
        Me.gor_time.Name = "gor_time"
        Me.gor_time.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.gor_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gor_time.Properties.Appearance.Options.UseBackColor = True
        Me.gor_time.Properties.Appearance.Options.UseFont = True
        Me.gor_time.Properties.AutoHeight = False
        Me.gor_time.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.gor_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.gor_time.Properties.Mask.EditMask = "t"
        Me.gor_time.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.gor_time.Size = New System.Drawing.Size(110, 28)
        Me.gor_time.TabIndex = 21
        Me.gor_time.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.aprove)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 584)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1267, 51)
        Me.Panel2.TabIndex = 22
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageKey = "Shutdown-482.png"
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 7)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(115, 35)
        Me.Button10.TabIndex = 32
        Me.Button10.TabStop = False
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageKey = "add2.png"
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(901, 7)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(115, 35)
        Me.Button6.TabIndex = 28
        Me.Button6.TabStop = False
        Me.Button6.Text = "جديد F10"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Enabled = False
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.ImageKey = "printer.png"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(1022, 7)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(115, 35)
        Me.Button5.TabIndex = 27
        Me.Button5.TabStop = False
        Me.Button5.Text = "طباعة F11"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.ImageKey = "tick.png"
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(1143, 7)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(115, 35)
        Me.Button4.TabIndex = 0
        Me.Button4.TabStop = False
        Me.Button4.Text = "حفظ F9"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.taz)
        Me.Panel1.Controls.Add(Me.q_inv_oto)
        Me.Panel1.Controls.Add(Me.oto0)
        Me.Panel1.Controls.Add(Me.total_ac_dayen)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.oto)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.dg)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.But7)
        Me.Panel1.Controls.Add(Me.total_ac_maden)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.ac_code0)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.date_mod)
        Me.Panel1.Controls.Add(Me.user_mod)
        Me.Panel1.Controls.Add(Me.date_add)
        Me.Panel1.Controls.Add(Me.user_add)
        Me.Panel1.Controls.Add(Me.tot0)
        Me.Panel1.Controls.Add(Me.hala)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Serv_discount0)
        Me.Panel1.Controls.Add(Me.ac_name0)
        Me.Panel1.Controls.Add(Me.gor_memo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextEdit9)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.gor_d)
        Me.Panel1.Controls.Add(Me.gor_m)
        Me.Panel1.Controls.Add(Me.k_n_nom)
        Me.Panel1.Controls.Add(Me.id_ky)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1267, 635)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(1134, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(124, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 237
        Me.PictureBox1.TabStop = False
        '
        'taz
        '
        Me.taz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.taz.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.taz.Location = New System.Drawing.Point(187, 534)
        Me.taz.Name = "taz"
        Me.taz.Size = New System.Drawing.Size(227, 30)
        Me.taz.TabIndex = 236
        Me.taz.Text = " "
        Me.taz.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'q_inv_oto
        '
        Me.q_inv_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.q_inv_oto.Location = New System.Drawing.Point(120, 289)
        Me.q_inv_oto.Name = "q_inv_oto"
        Me.q_inv_oto.Size = New System.Drawing.Size(61, 20)
        Me.q_inv_oto.TabIndex = 234
        Me.q_inv_oto.Visible = False
        '
        'oto0
        '
        Me.oto0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto0.Location = New System.Drawing.Point(82, 263)
        Me.oto0.Name = "oto0"
        Me.oto0.Size = New System.Drawing.Size(43, 20)
        Me.oto0.TabIndex = 233
        Me.oto0.Visible = False
        '
        'total_ac_dayen
        '
        Me.total_ac_dayen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.total_ac_dayen.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.total_ac_dayen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total_ac_dayen.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.total_ac_dayen.Location = New System.Drawing.Point(187, 504)
        Me.total_ac_dayen.Name = "total_ac_dayen"
        Me.total_ac_dayen.Size = New System.Drawing.Size(110, 27)
        Me.total_ac_dayen.TabIndex = 6
        Me.total_ac_dayen.Text = "0"
        Me.total_ac_dayen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.gor_date)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.gor_id0)
        Me.GroupBox2.Controls.Add(Me.gor_time)
        Me.GroupBox2.Location = New System.Drawing.Point(187, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(201, 122)
        Me.GroupBox2.TabIndex = 231
        Me.GroupBox2.TabStop = False
        '
        'gor_date
        '
        Me.gor_date.EditValue = Nothing
        Me.gor_date.Location = New System.Drawing.Point(17, 48)
        Me.gor_date.Name = "gor_date"
        Me.gor_date.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.gor_date.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gor_date.Properties.Appearance.Options.UseBackColor = True
        Me.gor_date.Properties.Appearance.Options.UseFont = True
        Me.gor_date.Properties.AutoHeight = False
        Me.gor_date.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.gor_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.gor_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.gor_date.Size = New System.Drawing.Size(110, 28)
        Me.gor_date.TabIndex = 30
        Me.gor_date.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(133, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 17)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "الوقت"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(133, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 17)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "تاريخ القيد"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(133, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "رقم القيد"
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Location = New System.Drawing.Point(20, 195)
        Me.oto.Name = "oto"
        Me.oto.Size = New System.Drawing.Size(47, 20)
        Me.oto.TabIndex = 134
        Me.oto.Visible = False
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(337, 487)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(73, 14)
        Me.Label41.TabIndex = 215
        Me.Label41.Text = "إجمالي مدين"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.s_kind)
        Me.GroupBox1.Controls.Add(Me.gor_kind)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.gor_ref)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(394, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(728, 51)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(356, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 17)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "السند"
        '
        's_kind
        '
        Me.s_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s_kind.BackColor = System.Drawing.SystemColors.Window
        Me.s_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s_kind.Location = New System.Drawing.Point(160, 14)
        Me.s_kind.Name = "s_kind"
        Me.s_kind.Size = New System.Drawing.Size(193, 24)
        Me.s_kind.TabIndex = 32
        Me.s_kind.TabStop = False
        '
        'aprove
        '
        Me.aprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.aprove.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.aprove.FormattingEnabled = True
        Me.aprove.Items.AddRange(New Object() {"قيد مبدئي", "قيد معتمد"})
        Me.aprove.Location = New System.Drawing.Point(626, 15)
        Me.aprove.Name = "aprove"
        Me.aprove.Size = New System.Drawing.Size(196, 24)
        Me.aprove.TabIndex = 31
        Me.aprove.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(824, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 17)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "حالة القيد"
        '
        'gor_kind
        '
        Me.gor_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gor_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.gor_kind.FormattingEnabled = True
        Me.gor_kind.Items.AddRange(New Object() {"قيد افتتاحي", "قيد ختامي", "قيد عام"})
        Me.gor_kind.Location = New System.Drawing.Point(411, 14)
        Me.gor_kind.Name = "gor_kind"
        Me.gor_kind.Size = New System.Drawing.Size(251, 24)
        Me.gor_kind.TabIndex = 29
        Me.gor_kind.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(105, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 17)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "المرجع"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(662, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "نوع القيد"
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.ac_code, Me.ac_name, Me.ac_maden, Me.ac_dayen, Me.oto_sub, Me.setu, Me.ac_memo, Me.stu, Me.id_ky0, Me.del, Me.gor_id})
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(187, 147)
        Me.dg.Name = "dg"
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dg.Size = New System.Drawing.Size(935, 333)
        Me.dg.TabIndex = 1
        '
        's
        '
        Me.s.HeaderText = "م"
        Me.s.Name = "s"
        Me.s.Width = 30
        '
        'ac_code
        '
        Me.ac_code.HeaderText = "رقم الحساب"
        Me.ac_code.Name = "ac_code"
        Me.ac_code.Width = 120
        '
        'ac_name
        '
        Me.ac_name.HeaderText = "اسم الحساب"
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Width = 300
        '
        'ac_maden
        '
        Me.ac_maden.HeaderText = "مدين"
        Me.ac_maden.Name = "ac_maden"
        Me.ac_maden.Width = 90
        '
        'ac_dayen
        '
        Me.ac_dayen.HeaderText = "دائن"
        Me.ac_dayen.Name = "ac_dayen"
        Me.ac_dayen.Width = 90
        '
        'oto_sub
        '
        Me.oto_sub.HeaderText = "oto"
        Me.oto_sub.Name = "oto_sub"
        Me.oto_sub.Visible = False
        '
        'setu
        '
        Me.setu.HeaderText = "stu"
        Me.setu.Name = "setu"
        Me.setu.Visible = False
        '
        'ac_memo
        '
        Me.ac_memo.HeaderText = "ملاحظات / بيان"
        Me.ac_memo.Name = "ac_memo"
        Me.ac_memo.Width = 220
        '
        'stu
        '
        Me.stu.HeaderText = "Column1"
        Me.stu.Name = "stu"
        Me.stu.Visible = False
        '
        'id_ky0
        '
        Me.id_ky0.HeaderText = "id_ky0"
        Me.id_ky0.Name = "id_ky0"
        Me.id_ky0.Visible = False
        '
        'del
        '
        Me.del.HeaderText = ""
        Me.del.Name = "del"
        Me.del.Width = 30
        '
        'gor_id
        '
        Me.gor_id.HeaderText = "gor_id"
        Me.gor_id.Name = "gor_id"
        Me.gor_id.Visible = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(231, 487)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 14)
        Me.Label16.TabIndex = 150
        Me.Label16.Text = "إجمالي دائن"
        '
        'But7
        '
        Me.But7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But7.ImageIndex = 17
        Me.But7.ImageList = Me.ImageList3
        Me.But7.Location = New System.Drawing.Point(797, 109)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(42, 32)
        Me.But7.TabIndex = 1
        Me.But7.UseVisualStyleBackColor = True
        '
        'total_ac_maden
        '
        Me.total_ac_maden.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.total_ac_maden.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.total_ac_maden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.total_ac_maden.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.total_ac_maden.Location = New System.Drawing.Point(301, 504)
        Me.total_ac_maden.Name = "total_ac_maden"
        Me.total_ac_maden.ReadOnly = True
        Me.total_ac_maden.Size = New System.Drawing.Size(110, 27)
        Me.total_ac_maden.TabIndex = 5
        Me.total_ac_maden.Text = "0"
        Me.total_ac_maden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(805, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 14)
        Me.Label14.TabIndex = 228
        Me.Label14.Text = "F3"
        '
        'ac_code0
        '
        Me.ac_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code0.BackColor = System.Drawing.SystemColors.Control
        Me.ac_code0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ac_code0.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ac_code0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.ac_code0.Location = New System.Drawing.Point(839, 87)
        Me.ac_code0.Multiline = True
        Me.ac_code0.Name = "ac_code0"
        Me.ac_code0.Size = New System.Drawing.Size(141, 20)
        Me.ac_code0.TabIndex = 226
        Me.ac_code0.TabStop = False
        Me.ac_code0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel5.Controls.Add(Me.TextEdit1)
        Me.Panel5.Location = New System.Drawing.Point(1, 574)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1267, 10)
        Me.Panel5.TabIndex = 224
        '
        'TextEdit1
        '
        Me.TextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextEdit1.EditValue = "0"
        Me.TextEdit1.Location = New System.Drawing.Point(557, 520)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AutoHeight = False
        Me.TextEdit1.Properties.ReadOnly = True
        Me.TextEdit1.Size = New System.Drawing.Size(77, 30)
        Me.TextEdit1.TabIndex = 151
        Me.TextEdit1.TabStop = False
        '
        'date_mod
        '
        Me.date_mod.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_mod.Location = New System.Drawing.Point(82, 237)
        Me.date_mod.Name = "date_mod"
        Me.date_mod.Size = New System.Drawing.Size(61, 20)
        Me.date_mod.TabIndex = 143
        Me.date_mod.Visible = False
        '
        'user_mod
        '
        Me.user_mod.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.user_mod.Location = New System.Drawing.Point(82, 215)
        Me.user_mod.Name = "user_mod"
        Me.user_mod.Size = New System.Drawing.Size(61, 20)
        Me.user_mod.TabIndex = 142
        Me.user_mod.Visible = False
        '
        'date_add
        '
        Me.date_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_add.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.date_add.Location = New System.Drawing.Point(534, 487)
        Me.date_add.Name = "date_add"
        Me.date_add.Size = New System.Drawing.Size(220, 13)
        Me.date_add.TabIndex = 140
        Me.date_add.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'user_add
        '
        Me.user_add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.user_add.Location = New System.Drawing.Point(82, 147)
        Me.user_add.Name = "user_add"
        Me.user_add.Size = New System.Drawing.Size(61, 20)
        Me.user_add.TabIndex = 141
        Me.user_add.Visible = False
        '
        'tot0
        '
        Me.tot0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tot0.Location = New System.Drawing.Point(24, 245)
        Me.tot0.Name = "tot0"
        Me.tot0.Size = New System.Drawing.Size(43, 20)
        Me.tot0.TabIndex = 132
        Me.tot0.Visible = False
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(29, 148)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 125
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'hala2
        '
        Me.hala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala2.BackColor = System.Drawing.Color.Transparent
        Me.hala2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.hala2.ForeColor = System.Drawing.Color.Black
        Me.hala2.Location = New System.Drawing.Point(1136, 189)
        Me.hala2.Name = "hala2"
        Me.hala2.Size = New System.Drawing.Size(119, 32)
        Me.hala2.TabIndex = 126
        Me.hala2.Text = " "
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Serv_discount0
        '
        Me.Serv_discount0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Serv_discount0.Location = New System.Drawing.Point(24, 225)
        Me.Serv_discount0.Name = "Serv_discount0"
        Me.Serv_discount0.Size = New System.Drawing.Size(43, 20)
        Me.Serv_discount0.TabIndex = 119
        Me.Serv_discount0.Visible = False
        '
        'ac_name0
        '
        Me.ac_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name0.Location = New System.Drawing.Point(24, 152)
        Me.ac_name0.Name = "ac_name0"
        Me.ac_name0.Size = New System.Drawing.Size(43, 20)
        Me.ac_name0.TabIndex = 115
        Me.ac_name0.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(1064, 483)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 17)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "شرح عام"
        '
        'TextEdit9
        '
        Me.TextEdit9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextEdit9.EditValue = "قيد يومية"
        Me.TextEdit9.Location = New System.Drawing.Point(1136, 144)
        Me.TextEdit9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.TextEdit9.Properties.AutoHeight = False
        Me.TextEdit9.Size = New System.Drawing.Size(120, 43)
        Me.TextEdit9.TabIndex = 25
        Me.TextEdit9.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(626, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 14)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "دائن"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(724, 93)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 14)
        Me.Label8.TabIndex = 108
        Me.Label8.Text = "مدين"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1030, 93)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 14)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "ابحث عن حساب"
        '
        'id_ky
        '
        Me.id_ky.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.id_ky.Location = New System.Drawing.Point(788, 289)
        Me.id_ky.Name = "id_ky"
        Me.id_ky.Size = New System.Drawing.Size(107, 20)
        Me.id_ky.TabIndex = 235
        '
        'gornal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1267, 635)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "gornal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "قيد يومية"
        CType(Me.k_n_nom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gor_m.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gor_d.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gor_id0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gor_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gor_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gor_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gor_m As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gor_d As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents gor_memo As System.Windows.Forms.TextBox
    Friend WithEvents gor_ref As System.Windows.Forms.TextBox
    Friend WithEvents gor_id0 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gor_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents total_ac_maden As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ac_code0 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents date_mod As System.Windows.Forms.TextBox
    Friend WithEvents user_mod As System.Windows.Forms.TextBox
    Friend WithEvents date_add As System.Windows.Forms.TextBox
    Friend WithEvents user_add As System.Windows.Forms.TextBox
    Friend WithEvents tot0 As System.Windows.Forms.TextBox
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents Serv_discount0 As System.Windows.Forms.TextBox
    Friend WithEvents ac_name0 As System.Windows.Forms.TextBox
    Friend WithEvents total_ac_dayen As System.Windows.Forms.TextBox
    Friend WithEvents oto0 As System.Windows.Forms.TextBox
    Friend WithEvents id_ky As System.Windows.Forms.TextBox
    Friend WithEvents gor_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gor_kind As System.Windows.Forms.ComboBox
    Friend WithEvents q_inv_oto As System.Windows.Forms.TextBox
    Friend WithEvents aprove As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_maden As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_dayen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents oto_sub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents setu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ac_memo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_ky0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents del As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents gor_id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taz As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents s_kind As System.Windows.Forms.TextBox
End Class
