<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class p_parcode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(p_parcode))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.v_b_p = New System.Windows.Forms.CheckBox()
        Me.s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_code0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_name0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_name0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_price10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_barcode0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.countt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.print = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.wasf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ImageList1.Images.SetKeyName(25, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(26, "One Way Transition-32.png")
        Me.ImageList1.Images.SetKeyName(27, "sallary_deferrais.png")
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.ImageIndex = 21
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(752, 95)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(262, 39)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "معالج تصميم ملصقات الباركود"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.ImageIndex = 27
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(752, 140)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(262, 39)
        Me.Button7.TabIndex = 15
        Me.Button7.Text = "توليد أرقام باركود للأصناف الخالية"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 25
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 44)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = False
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
        Me.Button15.ImageIndex = 18
        Me.Button15.ImageList = Me.ImageList1
        Me.Button15.Location = New System.Drawing.Point(752, 320)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(262, 81)
        Me.Button15.TabIndex = 217
        Me.Button15.Text = "طباعة ملصقات الباركود للكل"
        Me.Button15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Font = New System.Drawing.Font("justagain DIN", 20.0!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(687, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(328, 42)
        Me.Label14.TabIndex = 218
        Me.Label14.Text = "طباعة ملصقات الباركود"
        '
        'dg
        '
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.BackgroundColor = System.Drawing.Color.White
        Me.dg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dg.ColumnHeadersHeight = 35
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.s, Me.k_code0, Me.k_name0, Me.k_unit_name0, Me.k_unit_price10, Me.k_unit_barcode0, Me.countt, Me.print, Me.wasf})
        Me.dg.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dg.Location = New System.Drawing.Point(12, 95)
        Me.dg.Name = "dg"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dg.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dg.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg.Size = New System.Drawing.Size(734, 532)
        Me.dg.TabIndex = 219
        Me.dg.TabStop = False
        '
        'v_b_p
        '
        Me.v_b_p.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.v_b_p.AutoSize = True
        Me.v_b_p.Font = New System.Drawing.Font("justagain DIN", 8.0!)
        Me.v_b_p.Location = New System.Drawing.Point(640, 69)
        Me.v_b_p.Name = "v_b_p"
        Me.v_b_p.Size = New System.Drawing.Size(106, 20)
        Me.v_b_p.TabIndex = 220
        Me.v_b_p.Text = "معاينة قبل الطباعة"
        Me.v_b_p.UseVisualStyleBackColor = True
        '
        's
        '
        Me.s.HeaderText = "م"
        Me.s.Name = "s"
        Me.s.Width = 30
        '
        'k_code0
        '
        Me.k_code0.DataPropertyName = "k_code"
        Me.k_code0.HeaderText = "رقم الصنف"
        Me.k_code0.Name = "k_code0"
        Me.k_code0.ReadOnly = True
        '
        'k_name0
        '
        Me.k_name0.DataPropertyName = "k_name"
        Me.k_name0.HeaderText = "اسم الصنف"
        Me.k_name0.Name = "k_name0"
        Me.k_name0.ReadOnly = True
        Me.k_name0.Width = 180
        '
        'k_unit_name0
        '
        Me.k_unit_name0.DataPropertyName = "k_unit_name"
        Me.k_unit_name0.HeaderText = "الوحدة"
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.ReadOnly = True
        Me.k_unit_name0.Width = 70
        '
        'k_unit_price10
        '
        Me.k_unit_price10.DataPropertyName = "k_unit_price1"
        Me.k_unit_price10.HeaderText = "قيمة تقديرية"
        Me.k_unit_price10.Name = "k_unit_price10"
        Me.k_unit_price10.ReadOnly = True
        Me.k_unit_price10.Width = 80
        '
        'k_unit_barcode0
        '
        Me.k_unit_barcode0.DataPropertyName = "k_unit_barcode"
        Me.k_unit_barcode0.HeaderText = "رقم الباركود"
        Me.k_unit_barcode0.Name = "k_unit_barcode0"
        Me.k_unit_barcode0.ReadOnly = True
        '
        'countt
        '
        Me.countt.DataPropertyName = "sf_count"
        Me.countt.HeaderText = "العدد"
        Me.countt.Name = "countt"
        Me.countt.Width = 50
        '
        'print
        '
        Me.print.HeaderText = "طباعة"
        Me.print.Name = "print"
        Me.print.Text = "طباعة"
        Me.print.UseColumnTextForButtonValue = True
        Me.print.Width = 60
        '
        'wasf
        '
        Me.wasf.DataPropertyName = "k_decrp"
        Me.wasf.HeaderText = "wasf"
        Me.wasf.Name = "wasf"
        Me.wasf.Visible = False
        '
        'p_parcode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1027, 639)
        Me.Controls.Add(Me.v_b_p)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "p_parcode"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "طباعة ملصقات الباركود"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents v_b_p As System.Windows.Forms.CheckBox
    Friend WithEvents s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_code0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_name0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_name0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_price10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_barcode0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents countt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents print As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents wasf As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
