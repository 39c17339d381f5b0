<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class t_group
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(t_group))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.g_desc = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.g_name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.g_nom = New System.Windows.Forms.TextBox()
        Me.Txte_image = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.fullpath = New System.Windows.Forms.TextBox()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.g_on_of = New System.Windows.Forms.CheckBox()
        Me.units_list = New System.Windows.Forms.ListView()
        Me.oto1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_unit_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_unit_barcode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.touch = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.touch_gr = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.mem = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.But7 = New System.Windows.Forms.Button()
        Me.k_n_nom0 = New System.Windows.Forms.TextBox()
        Me.k_unit_name0 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.k_n_nom = New DevExpress.XtraEditors.TextEdit()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.k_name0 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.k_n_nom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(842, 36)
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
        Me.Label1.Location = New System.Drawing.Point(610, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "مجموعات شاشة اللمس"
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
        Me.Button1.Location = New System.Drawing.Point(60, 627)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 39)
        Me.Button1.TabIndex = 40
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
        Me.ImageList1.Images.SetKeyName(23, "2.png")
        Me.ImageList1.Images.SetKeyName(24, "navigate_down.png")
        Me.ImageList1.Images.SetKeyName(25, "navigate_down2.png")
        Me.ImageList1.Images.SetKeyName(26, "navigate_up.png")
        Me.ImageList1.Images.SetKeyName(27, "navigate_up2.png")
        Me.ImageList1.Images.SetKeyName(28, "arrow_turn_right.png")
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 2
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(707, 627)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 39)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "حفظ"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkRed
        Me.Label12.Location = New System.Drawing.Point(622, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(208, 31)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "اصناف المجموعة"
        '
        'hala
        '
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(338, 47)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 171
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(135, 105)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(73, 24)
        Me.oto.TabIndex = 170
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(724, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 17)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "الوصف"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'g_desc
        '
        Me.g_desc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_desc.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.g_desc.Location = New System.Drawing.Point(394, 101)
        Me.g_desc.Name = "g_desc"
        Me.g_desc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g_desc.Size = New System.Drawing.Size(327, 24)
        Me.g_desc.TabIndex = 146
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(724, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 17)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "اسم المجموعة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'g_name
        '
        Me.g_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.g_name.Location = New System.Drawing.Point(394, 74)
        Me.g_name.Name = "g_name"
        Me.g_name.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g_name.Size = New System.Drawing.Size(327, 24)
        Me.g_name.TabIndex = 145
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(724, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 17)
        Me.Label2.TabIndex = 159
        Me.Label2.Text = "رقم المجموعة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'g_nom
        '
        Me.g_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.g_nom.Location = New System.Drawing.Point(622, 47)
        Me.g_nom.Name = "g_nom"
        Me.g_nom.ReadOnly = True
        Me.g_nom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.g_nom.Size = New System.Drawing.Size(99, 24)
        Me.g_nom.TabIndex = 144
        '
        'Txte_image
        '
        Me.Txte_image.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txte_image.BackColor = System.Drawing.SystemColors.Control
        Me.Txte_image.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txte_image.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Txte_image.Location = New System.Drawing.Point(248, 166)
        Me.Txte_image.Name = "Txte_image"
        Me.Txte_image.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txte_image.Size = New System.Drawing.Size(173, 13)
        Me.Txte_image.TabIndex = 179
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.ImageIndex = 22
        Me.Button4.ImageList = Me.ImageList1
        Me.Button4.Location = New System.Drawing.Point(248, 47)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 42)
        Me.Button4.TabIndex = 178
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.ImageIndex = 19
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(248, 94)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 36)
        Me.Button5.TabIndex = 177
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Pic1
        '
        Me.Pic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.Location = New System.Drawing.Point(60, 47)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(183, 152)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabIndex = 176
        Me.Pic1.TabStop = False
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
        Me.fullpath.Location = New System.Drawing.Point(248, 186)
        Me.fullpath.Name = "fullpath"
        Me.fullpath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fullpath.Size = New System.Drawing.Size(411, 13)
        Me.fullpath.TabIndex = 235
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
        Me.ImageList2.Images.SetKeyName(22, "Data Backup-96.png")
        '
        'g_on_of
        '
        Me.g_on_of.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_on_of.AutoSize = True
        Me.g_on_of.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.g_on_of.Location = New System.Drawing.Point(585, 131)
        Me.g_on_of.Name = "g_on_of"
        Me.g_on_of.Size = New System.Drawing.Size(136, 21)
        Me.g_on_of.TabIndex = 236
        Me.g_on_of.Text = "مجموعة غير مفعلة"
        Me.g_on_of.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.g_on_of.UseVisualStyleBackColor = True
        '
        'units_list
        '
        Me.units_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.units_list.BackColor = System.Drawing.SystemColors.Window
        Me.units_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto1, Me.k_code, Me.k_name, Me.k_unit_name, Me.k_unit_barcode, Me.touch, Me.touch_gr, Me.mem})
        Me.units_list.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.units_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.units_list.FullRowSelect = True
        Me.units_list.GridLines = True
        Me.units_list.HideSelection = False
        Me.units_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.units_list.Location = New System.Drawing.Point(60, 254)
        Me.units_list.MultiSelect = False
        Me.units_list.Name = "units_list"
        Me.units_list.RightToLeftLayout = True
        Me.units_list.Size = New System.Drawing.Size(760, 366)
        Me.units_list.TabIndex = 237
        Me.units_list.UseCompatibleStateImageBehavior = False
        Me.units_list.View = System.Windows.Forms.View.Details
        '
        'oto1
        '
        Me.oto1.Width = 0
        '
        'k_code
        '
        Me.k_code.Text = "رقم الصنف"
        Me.k_code.Width = 108
        '
        'k_name
        '
        Me.k_name.Text = "اسم الصنف"
        Me.k_name.Width = 173
        '
        'k_unit_name
        '
        Me.k_unit_name.Text = "الوحدة"
        Me.k_unit_name.Width = 75
        '
        'k_unit_barcode
        '
        Me.k_unit_barcode.Text = "باركود"
        Me.k_unit_barcode.Width = 151
        '
        'touch
        '
        Me.touch.Text = "رقم أمر اللمس"
        Me.touch.Width = 88
        '
        'touch_gr
        '
        Me.touch_gr.Text = "رقم المجموعة"
        Me.touch_gr.Width = 0
        '
        'mem
        '
        Me.mem.Text = "ملاحظة"
        Me.mem.Width = 70
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.ImageIndex = 27
        Me.Button3.ImageList = Me.ImageList1
        Me.Button3.Location = New System.Drawing.Point(10, 339)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 42)
        Me.Button3.TabIndex = 238
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button6.ImageIndex = 26
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(10, 385)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(44, 36)
        Me.Button6.TabIndex = 239
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button7.ImageIndex = 25
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(10, 465)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(44, 42)
        Me.Button7.TabIndex = 241
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.ImageIndex = 24
        Me.Button8.ImageList = Me.ImageList1
        Me.Button8.Location = New System.Drawing.Point(10, 425)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(44, 36)
        Me.Button8.TabIndex = 240
        Me.Button8.UseVisualStyleBackColor = True
        '
        'But7
        '
        Me.But7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But7.ImageIndex = 5
        Me.But7.ImageList = Me.ImageList1
        Me.But7.Location = New System.Drawing.Point(464, 205)
        Me.But7.Name = "But7"
        Me.But7.Size = New System.Drawing.Size(42, 43)
        Me.But7.TabIndex = 246
        Me.But7.TabStop = False
        Me.But7.UseVisualStyleBackColor = True
        '
        'k_n_nom0
        '
        Me.k_n_nom0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom0.BackColor = System.Drawing.SystemColors.Control
        Me.k_n_nom0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_n_nom0.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.k_n_nom0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_n_nom0.Location = New System.Drawing.Point(580, 183)
        Me.k_n_nom0.Multiline = True
        Me.k_n_nom0.Name = "k_n_nom0"
        Me.k_n_nom0.Size = New System.Drawing.Size(65, 20)
        Me.k_n_nom0.TabIndex = 245
        Me.k_n_nom0.TabStop = False
        Me.k_n_nom0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k_unit_name0
        '
        Me.k_unit_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_unit_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_unit_name0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.k_unit_name0.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.k_unit_name0.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.k_unit_name0.Location = New System.Drawing.Point(509, 183)
        Me.k_unit_name0.Multiline = True
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.Size = New System.Drawing.Size(65, 20)
        Me.k_unit_name0.TabIndex = 244
        Me.k_unit_name0.TabStop = False
        Me.k_unit_name0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(727, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 14)
        Me.Label7.TabIndex = 243
        Me.Label7.Text = "1- ابحث عن صنف"
        '
        'k_n_nom
        '
        Me.k_n_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_n_nom.EditValue = ""
        Me.k_n_nom.EnterMoveNextControl = True
        Me.k_n_nom.Location = New System.Drawing.Point(507, 205)
        Me.k_n_nom.Name = "k_n_nom"
        Me.k_n_nom.Properties.Appearance.BackColor = System.Drawing.Color.SteelBlue
        Me.k_n_nom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.k_n_nom.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.k_n_nom.Properties.Appearance.Options.UseBackColor = True
        Me.k_n_nom.Properties.Appearance.Options.UseFont = True
        Me.k_n_nom.Properties.Appearance.Options.UseForeColor = True
        Me.k_n_nom.Properties.Appearance.Options.UseTextOptions = True
        Me.k_n_nom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.k_n_nom.Properties.AutoHeight = False
        Me.k_n_nom.Size = New System.Drawing.Size(313, 43)
        Me.k_n_nom.TabIndex = 242
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.ImageKey = "arrow_turn_right.png"
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(394, 205)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(66, 43)
        Me.Button9.TabIndex = 247
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 22
        Me.Button10.ImageList = Me.ImageList2
        Me.Button10.Location = New System.Drawing.Point(60, 211)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(159, 40)
        Me.Button10.TabIndex = 248
        Me.Button10.Text = "إظهار الترتيب الجديد"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'k_name0
        '
        Me.k_name0.Location = New System.Drawing.Point(338, 74)
        Me.k_name0.Name = "k_name0"
        Me.k_name0.Size = New System.Drawing.Size(43, 20)
        Me.k_name0.TabIndex = 249
        Me.k_name0.Visible = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button11.ImageIndex = 10
        Me.Button11.ImageList = Me.ImageList1
        Me.Button11.Location = New System.Drawing.Point(10, 288)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(44, 42)
        Me.Button11.TabIndex = 250
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.ImageIndex = 21
        Me.Button12.ImageList = Me.ImageList1
        Me.Button12.Location = New System.Drawing.Point(446, 627)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(236, 39)
        Me.Button12.TabIndex = 251
        Me.Button12.Text = "توليد أرقام باركود للأصناف الخالية"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = False
        '
        't_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(842, 674)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.k_name0)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.But7)
        Me.Controls.Add(Me.k_n_nom0)
        Me.Controls.Add(Me.k_unit_name0)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.k_n_nom)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.units_list)
        Me.Controls.Add(Me.g_on_of)
        Me.Controls.Add(Me.fullpath)
        Me.Controls.Add(Me.Txte_image)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.g_desc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.g_name)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.g_nom)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label12)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "t_group"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مجموعات شاشة اللمس"
        Me.Panel1.ResumeLayout(False)
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.k_n_nom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents g_desc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents g_name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents g_nom As System.Windows.Forms.TextBox
    Friend WithEvents Txte_image As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fullpath As System.Windows.Forms.TextBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents g_on_of As System.Windows.Forms.CheckBox
    Friend WithEvents units_list As System.Windows.Forms.ListView
    Friend WithEvents oto1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_unit_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_unit_barcode As System.Windows.Forms.ColumnHeader
    Friend WithEvents touch As System.Windows.Forms.ColumnHeader
    Friend WithEvents touch_gr As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents But7 As System.Windows.Forms.Button
    Friend WithEvents k_n_nom0 As System.Windows.Forms.TextBox
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents k_n_nom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents mem As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button12 As System.Windows.Forms.Button
End Class
