Partial Class all_edahat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_edahat))
        Me.edahat_120.TabIndex = 275
        Me.edahat_120.Text = "0"
        Me.edahat_100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_100.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_100.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_100.Appearance.Options.UseFont = True
        Me.edahat_100.Appearance.Options.UseForeColor = True
        Me.edahat_100.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.edahat_100.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edahat_100.Location = New System.Drawing.Point(226, 38)
        Me.edahat_100.Name = "edahat_100"
        Me.edahat_100.Size = New System.Drawing.Size(215, 22)
        Me.edahat_100.TabIndex = 274
        Me.edahat_100.Text = "0"
        '
        'Button33
        '
        Me.Button33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button33.BackColor = System.Drawing.SystemColors.Control
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button33.ForeColor = System.Drawing.Color.Maroon
        Me.Button33.ImageKey = "Extras-1-(52).png"
        Me.Button33.ImageList = Me.ImageList2
        Me.Button33.Location = New System.Drawing.Point(547, 109)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(32, 22)
        Me.Button33.TabIndex = 273
        Me.Button33.TabStop = False
        Me.Button33.UseVisualStyleBackColor = False
        '
        'edahat_12
        '
        Me.edahat_12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_12.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_12.Location = New System.Drawing.Point(445, 109)
        Me.edahat_12.Name = "edahat_12"
        Me.edahat_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_12.Size = New System.Drawing.Size(101, 22)
        Me.edahat_12.TabIndex = 271
        Me.edahat_12.Text = "0"
        '
        'LabelControl111
        '
        Me.LabelControl111.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl111.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl111.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl111.Appearance.Options.UseFont = True
        Me.LabelControl111.Appearance.Options.UseForeColor = True
        Me.LabelControl111.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl111.Location = New System.Drawing.Point(587, 114)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl111.TabIndex = 269
        Me.LabelControl111.Text = "إلى حساب /"
        '
        'LabelControl112
        '
        Me.LabelControl112.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl112.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl112.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl112.Appearance.Options.UseFont = True
        Me.LabelControl112.Appearance.Options.UseForeColor = True
        Me.LabelControl112.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl112.Location = New System.Drawing.Point(589, 43)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl112.TabIndex = 250
        Me.LabelControl112.Text = "من حساب /"
        '
        'Button34
        '
        Me.Button34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button34.BackColor = System.Drawing.SystemColors.Control
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button34.ForeColor = System.Drawing.Color.Maroon
        Me.Button34.ImageKey = "Extras-1-(52).png"
        Me.Button34.ImageList = Me.ImageList2
        Me.Button34.Location = New System.Drawing.Point(547, 38)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(32, 22)
        Me.Button34.TabIndex = 270
        Me.Button34.TabStop = False
        Me.Button34.UseVisualStyleBackColor = False
        '
        'edahat_10
        '
        Me.edahat_10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_10.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_10.Location = New System.Drawing.Point(445, 38)
        Me.edahat_10.Name = "edahat_10"
        Me.edahat_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_10.Size = New System.Drawing.Size(101, 22)
        Me.edahat_10.TabIndex = 248
        Me.edahat_10.Text = "0"
        '
        'NavigationPage10
        '
        Me.NavigationPage10.Caption = "كشف جرد تسوية بضاعة"
        Me.NavigationPage10.Controls.Add(Me.GroupBox13)
        Me.NavigationPage10.Controls.Add(Me.GroupBox14)
        Me.NavigationPage10.Image = CType(resources.GetObject("NavigationPage10.Image"), System.Drawing.Image)
        Me.NavigationPage10.Name = "NavigationPage10"
        Me.NavigationPage10.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.[Image]
        Me.NavigationPage10.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.edahat_170)
        Me.GroupBox13.Controls.Add(Me.edahat_160)
        Me.GroupBox13.Controls.Add(Me.Button35)
        Me.GroupBox13.Controls.Add(Me.edahat_17)
        Me.GroupBox13.Controls.Add(Me.LabelControl113)
        Me.GroupBox13.Controls.Add(Me.LabelControl114)
        Me.GroupBox13.Controls.Add(Me.Button36)
        Me.GroupBox13.Controls.Add(Me.edahat_16)
        Me.GroupBox13.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(445, 140)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(450, 116)
        Me.GroupBox13.TabIndex = 278
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "الزيادة في التسوية"
        '
        'edahat_170
        '
        Me.edahat_170.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_170.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_170.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_170.Appearance.Options.UseFont = True
        Me.edahat_170.Appearance.Options.UseForeColor = True
        Me.edahat_170.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.edahat_170.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edahat_170.Location = New System.Drawing.Point(7, 79)
        Me.edahat_170.Name = "edahat_170"
        Me.edahat_170.Size = New System.Drawing.Size(215, 22)
        Me.edahat_170.TabIndex = 275
        Me.edahat_170.Text = "0"
        '
        'edahat_160
        '
        Me.edahat_160.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_160.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_160.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_160.Appearance.Options.UseFont = True
        Me.edahat_160.Appearance.Options.UseForeColor = True
        Me.edahat_160.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.edahat_160.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edahat_160.Location = New System.Drawing.Point(7, 38)
        Me.edahat_160.Name = "edahat_160"
        Me.edahat_160.Size = New System.Drawing.Size(215, 22)
        Me.edahat_160.TabIndex = 274
        Me.edahat_160.Text = "0"
        '
        'Button35
        '
        Me.Button35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button35.BackColor = System.Drawing.SystemColors.Control
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button35.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button35.ForeColor = System.Drawing.Color.Maroon
        Me.Button35.ImageKey = "Extras-1-(52).png"
        Me.Button35.ImageList = Me.ImageList2
        Me.Button35.Location = New System.Drawing.Point(328, 79)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(32, 22)
        Me.Button35.TabIndex = 273
        Me.Button35.TabStop = False
        Me.Button35.UseVisualStyleBackColor = False
        '
        'edahat_17
        '
        Me.edahat_17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_17.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_17.Location = New System.Drawing.Point(226, 79)
        Me.edahat_17.Name = "edahat_17"
        Me.edahat_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_17.Size = New System.Drawing.Size(101, 22)
        Me.edahat_17.TabIndex = 271
        Me.edahat_17.Text = "0"
        '
        'LabelControl113
        '
        Me.LabelControl113.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl113.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl113.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl113.Appearance.Options.UseFont = True
        Me.LabelControl113.Appearance.Options.UseForeColor = True
        Me.LabelControl113.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl113.Location = New System.Drawing.Point(368, 84)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl113.TabIndex = 269
        Me.LabelControl113.Text = "إلى حساب /"
        '
        'LabelControl114
        '
        Me.LabelControl114.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl114.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl114.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl114.Appearance.Options.UseFont = True
        Me.LabelControl114.Appearance.Options.UseForeColor = True
        Me.LabelControl114.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl114.Location = New System.Drawing.Point(370, 43)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl114.TabIndex = 250
        Me.LabelControl114.Text = "من حساب /"
        '
        'Button36
        '
        Me.Button36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button36.BackColor = System.Drawing.SystemColors.Control
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button36.ForeColor = System.Drawing.Color.Maroon
        Me.Button36.ImageKey = "Extras-1-(52).png"
        Me.Button36.ImageList = Me.ImageList2
        Me.Button36.Location = New System.Drawing.Point(328, 38)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(32, 22)
        Me.Button36.TabIndex = 270
        Me.Button36.TabStop = False
        Me.Button36.UseVisualStyleBackColor = False
        '
        'edahat_16
        '
        Me.edahat_16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_16.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_16.Location = New System.Drawing.Point(226, 38)
        Me.edahat_16.Name = "edahat_16"
        Me.edahat_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_16.Size = New System.Drawing.Size(101, 22)
        Me.edahat_16.TabIndex = 248
        Me.edahat_16.Text = "0"
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.edahat_150)
        Me.GroupBox14.Controls.Add(Me.edahat_140)
        Me.GroupBox14.Controls.Add(Me.Button38)
        Me.GroupBox14.Controls.Add(Me.edahat_15)
        Me.GroupBox14.Controls.Add(Me.LabelControl115)
        Me.GroupBox14.Controls.Add(Me.LabelControl116)
        Me.GroupBox14.Controls.Add(Me.Button39)
        Me.GroupBox14.Controls.Add(Me.edahat_14)
        Me.GroupBox14.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(445, 18)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(450, 116)
        Me.GroupBox14.TabIndex = 277
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "العجز في التسوية"
        '
        'edahat_150
        '
        Me.edahat_150.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_150.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_150.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_150.Appearance.Options.UseFont = True
        Me.edahat_150.Appearance.Options.UseForeColor = True
        Me.edahat_150.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.edahat_150.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edahat_150.Location = New System.Drawing.Point(7, 79)
        Me.edahat_150.Name = "edahat_150"
        Me.edahat_150.Size = New System.Drawing.Size(215, 22)
        Me.edahat_150.TabIndex = 275
        Me.edahat_150.Text = "0"
        '
        'edahat_140
        '
        Me.edahat_140.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_140.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_140.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_140.Appearance.Options.UseFont = True
        Me.edahat_140.Appearance.Options.UseForeColor = True
        Me.edahat_140.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.edahat_140.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edahat_140.Location = New System.Drawing.Point(7, 38)
        Me.edahat_140.Name = "edahat_140"
        Me.edahat_140.Size = New System.Drawing.Size(215, 22)
        Me.edahat_140.TabIndex = 274
        Me.edahat_140.Text = "0"
        '
        'Button38
        '
        Me.Button38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button38.BackColor = System.Drawing.SystemColors.Control
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button38.ForeColor = System.Drawing.Color.Maroon
        Me.Button38.ImageKey = "Extras-1-(52).png"
        Me.Button38.ImageList = Me.ImageList2
        Me.Button38.Location = New System.Drawing.Point(328, 79)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(32, 22)
        Me.Button38.TabIndex = 273
        Me.Button38.TabStop = False
        Me.Button38.UseVisualStyleBackColor = False
        '
        'edahat_15
        '
        Me.edahat_15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_15.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_15.Location = New System.Drawing.Point(226, 79)
        Me.edahat_15.Name = "edahat_15"
        Me.edahat_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_15.Size = New System.Drawing.Size(101, 22)
        Me.edahat_15.TabIndex = 271
        Me.edahat_15.Text = "0"
        '
        'LabelControl115
        '
        Me.LabelControl115.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl115.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl115.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl115.Appearance.Options.UseFont = True
        Me.LabelControl115.Appearance.Options.UseForeColor = True
        Me.LabelControl115.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl115.Location = New System.Drawing.Point(368, 84)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl115.TabIndex = 269
        Me.LabelControl115.Text = "إلى حساب /"
        '
        'LabelControl116
        '
        Me.LabelControl116.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl116.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl116.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl116.Appearance.Options.UseFont = True
        Me.LabelControl116.Appearance.Options.UseForeColor = True
        Me.LabelControl116.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl116.Location = New System.Drawing.Point(370, 43)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl116.TabIndex = 250
        Me.LabelControl116.Text = "من حساب /"
        '
        'Button39
        '
        Me.Button39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button39.BackColor = System.Drawing.SystemColors.Control
        Me.Button39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button39.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button39.ForeColor = System.Drawing.Color.Maroon
        Me.Button39.ImageKey = "Extras-1-(52).png"
        Me.Button39.ImageList = Me.ImageList2
        Me.Button39.Location = New System.Drawing.Point(328, 38)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(32, 22)
        Me.Button39.TabIndex = 270
        Me.Button39.TabStop = False
        Me.Button39.UseVisualStyleBackColor = False
        '
        'edahat_14
        '
        Me.edahat_14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_14.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_14.Location = New System.Drawing.Point(226, 38)
        Me.edahat_14.Name = "edahat_14"
        Me.edahat_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_14.Size = New System.Drawing.Size(101, 22)
        Me.edahat_14.TabIndex = 248
        Me.edahat_14.Text = "0"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 566)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1163, 56)
        Me.Panel2.TabIndex = 263
        '
        'Button40
        '
        Me.Button40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button40.BackColor = System.Drawing.SystemColors.Control
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button40.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button40.ImageIndex = 2
        Me.Button40.ImageList = Me.ImageList1
        Me.Button40.Location = New System.Drawing.Point(172, 8)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(130, 39)
        Me.Button40.TabIndex = 41
        Me.Button40.Text = "حفظ و إغلاق "
        Me.Button40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button40.UseVisualStyleBackColor = False
        '
        'all_edahat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1163, 622)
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
        Me.Name = "all_edahat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الإيضاحات وإعدادات القيود"
        Me.Panel1.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationPane1.ResumeLayout(False)
        Me.NavigationPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.NavigationPage4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.NavigationPage5.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.NavigationPage7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.NavigationPage2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.NavigationPage6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.NavigationPage8.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.NavigationPage9.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.NavigationPage10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
