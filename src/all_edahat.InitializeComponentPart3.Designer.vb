Partial Class all_edahat
    Inherits System.Windows.Forms.Form

    'NOTA: il codice che segue è richiesto da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_edahat))
        Me.LabelControl52.Appearance.Options.UseForeColor = True
        Me.LabelControl52.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl52.Location = New System.Drawing.Point(240, 228)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(114, 20)
        Me.LabelControl52.TabIndex = 260
        Me.LabelControl52.Text = "العملاء : حساب العميل"
        '
        'LabelControl53
        '
        Me.LabelControl53.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl53.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl53.Appearance.Options.UseBackColor = True
        Me.LabelControl53.Appearance.Options.UseFont = True
        Me.LabelControl53.Appearance.Options.UseForeColor = True
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl53.Location = New System.Drawing.Point(8, 207)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(393, 17)
        Me.LabelControl53.TabIndex = 255
        Me.LabelControl53.Text = "من حساب /"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.LabelControl5)
        Me.GroupBox3.Controls.Add(Me.LabelControl70)
        Me.GroupBox3.Controls.Add(Me.LabelControl71)
        Me.GroupBox3.Controls.Add(Me.LabelControl72)
        Me.GroupBox3.Controls.Add(Me.Button19)
        Me.GroupBox3.Controls.Add(Me.g_purch3)
        Me.GroupBox3.Controls.Add(Me.LabelControl43)
        Me.GroupBox3.Controls.Add(Me.Button18)
        Me.GroupBox3.Controls.Add(Me.LabelControl62)
        Me.GroupBox3.Controls.Add(Me.tak)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Controls.Add(Me.Button14)
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.LabelControl54)
        Me.GroupBox3.Controls.Add(Me.LabelControl55)
        Me.GroupBox3.Controls.Add(Me.LabelControl56)
        Me.GroupBox3.Controls.Add(Me.LabelControl57)
        Me.GroupBox3.Controls.Add(Me.LabelControl58)
        Me.GroupBox3.Controls.Add(Me.re_s_g_hesb2)
        Me.GroupBox3.Controls.Add(Me.LabelControl59)
        Me.GroupBox3.Controls.Add(Me.LabelControl60)
        Me.GroupBox3.Controls.Add(Me.LabelControl61)
        Me.GroupBox3.Controls.Add(Me.LabelControl63)
        Me.GroupBox3.Controls.Add(Me.LabelControl64)
        Me.GroupBox3.Controls.Add(Me.LabelControl65)
        Me.GroupBox3.Controls.Add(Me.LabelControl66)
        Me.GroupBox3.Controls.Add(Me.LabelControl67)
        Me.GroupBox3.Controls.Add(Me.tax_sale)
        Me.GroupBox3.Controls.Add(Me.a07)
        Me.GroupBox3.Controls.Add(Me.a03)
        Me.GroupBox3.Controls.Add(Me.LabelControl68)
        Me.GroupBox3.Controls.Add(Me.LabelControl69)
        Me.GroupBox3.Controls.Add(Me.a08)
        Me.GroupBox3.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox3.Location = New System.Drawing.Point(496, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(405, 445)
        Me.GroupBox3.TabIndex = 254
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "قيد اليومية التلقائي لفاتورة المبيعات"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Location = New System.Drawing.Point(7, 342)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(393, 17)
        Me.LabelControl5.TabIndex = 269
        Me.LabelControl5.Text = "من حساب /"
        '
        'LabelControl70
        '
        Me.LabelControl70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl70.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl70.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl70.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl70.Appearance.Options.UseBackColor = True
        Me.LabelControl70.Appearance.Options.UseFont = True
        Me.LabelControl70.Appearance.Options.UseForeColor = True
        Me.LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl70.Location = New System.Drawing.Point(339, 390)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl70.TabIndex = 277
        Me.LabelControl70.Text = "إلى حساب /"
        '
        'LabelControl71
        '
        Me.LabelControl71.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl71.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl71.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl71.Appearance.Options.UseFont = True
        Me.LabelControl71.Appearance.Options.UseForeColor = True
        Me.LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl71.Location = New System.Drawing.Point(121, 408)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(66, 17)
        Me.LabelControl71.TabIndex = 276
        Me.LabelControl71.Text = "حساب المخزون"
        '
        'LabelControl72
        '
        Me.LabelControl72.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl72.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl72.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl72.Appearance.Options.UseFont = True
        Me.LabelControl72.Appearance.Options.UseForeColor = True
        Me.LabelControl72.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl72.Location = New System.Drawing.Point(11, 423)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(171, 17)
        Me.LabelControl72.TabIndex = 279
        Me.LabelControl72.Text = "إجمالي الفاتورة قبل الخصم بدون الضريبة"
        '
        'Button19
        '
        Me.Button19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ImageKey = "Extras-1-(52).png"
        Me.Button19.ImageList = Me.ImageList2
        Me.Button19.Location = New System.Drawing.Point(321, 415)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(32, 22)
        Me.Button19.TabIndex = 278
        Me.Button19.TabStop = False
        Me.Button19.UseVisualStyleBackColor = False
        '
        'g_purch3
        '
        Me.g_purch3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_purch3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.g_purch3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.g_purch3.Location = New System.Drawing.Point(199, 415)
        Me.g_purch3.Name = "g_purch3"
        Me.g_purch3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g_purch3.Size = New System.Drawing.Size(120, 22)
        Me.g_purch3.TabIndex = 275
        Me.g_purch3.Text = "0"
        '
        'LabelControl43
        '
        Me.LabelControl43.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl43.Appearance.Options.UseFont = True
        Me.LabelControl43.Appearance.Options.UseForeColor = True
        Me.LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl43.Location = New System.Drawing.Point(103, 357)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl43.TabIndex = 274
        Me.LabelControl43.Text = "حساب تكلفة البضاعة"
        '
        'Button18
        '
        Me.Button18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button18.ImageKey = "Extras-1-(52).png"
        Me.Button18.ImageList = Me.ImageList2
        Me.Button18.Location = New System.Drawing.Point(321, 366)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(32, 22)
        Me.Button18.TabIndex = 273
        Me.Button18.TabStop = False
        Me.Button18.UseVisualStyleBackColor = False
        '
        'LabelControl62
        '
        Me.LabelControl62.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl62.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl62.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl62.Appearance.Options.UseFont = True
        Me.LabelControl62.Appearance.Options.UseForeColor = True
        Me.LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl62.Location = New System.Drawing.Point(84, 373)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl62.TabIndex = 272
        Me.LabelControl62.Text = "بقيمة الخصم في الفاتورة"
        '
        'tak
        '
        Me.tak.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tak.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tak.ForeColor = System.Drawing.SystemColors.WindowText
        Me.tak.Location = New System.Drawing.Point(200, 366)
        Me.tak.Name = "tak"
        Me.tak.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tak.Size = New System.Drawing.Size(120, 22)
        Me.tak.TabIndex = 271
        Me.tak.Text = "0"
        '
        'Button13
        '
        Me.Button13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ImageKey = "Extras-1-(52).png"
        Me.Button13.ImageList = Me.ImageList2
        Me.Button13.Location = New System.Drawing.Point(322, 275)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(32, 22)
        Me.Button13.TabIndex = 268
        Me.Button13.TabStop = False
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ImageKey = "Extras-1-(52).png"
        Me.Button14.ImageList = Me.ImageList2
        Me.Button14.Location = New System.Drawing.Point(322, 240)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(32, 22)
        Me.Button14.TabIndex = 267
        Me.Button14.TabStop = False
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ImageKey = "Extras-1-(52).png"
        Me.Button15.ImageList = Me.ImageList2
        Me.Button15.Location = New System.Drawing.Point(322, 163)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(32, 22)
        Me.Button15.TabIndex = 266
        Me.Button15.TabStop = False
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ImageKey = "Extras-1-(52).png"
        Me.Button16.ImageList = Me.ImageList2
        Me.Button16.Location = New System.Drawing.Point(322, 126)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(32, 22)
        Me.Button16.TabIndex = 265
        Me.Button16.TabStop = False
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ImageKey = "Extras-1-(52).png"
        Me.Button17.ImageList = Me.ImageList2
        Me.Button17.Location = New System.Drawing.Point(322, 77)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(32, 22)
        Me.Button17.TabIndex = 264
        Me.Button17.TabStop = False
        Me.Button17.UseVisualStyleBackColor = False
        '
        'LabelControl54
        '
        Me.LabelControl54.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.Appearance.Options.UseForeColor = True
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(40, 215)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(150, 17)
        Me.LabelControl54.TabIndex = 262
        Me.LabelControl54.Text = "بقيمة المبلغ المدفوع في بند كاش"
        '
        'LabelControl55
        '
        Me.LabelControl55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl55.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl55.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl55.Appearance.Options.UseFont = True
        Me.LabelControl55.Appearance.Options.UseForeColor = True
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(25, 319)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(162, 17)
        Me.LabelControl55.TabIndex = 261
        Me.LabelControl55.Text = "بإجمالي المبالغ المدفوعة في الفاتورة"
        '
        'LabelControl56
        '
        Me.LabelControl56.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl56.Appearance.Options.UseFont = True
        Me.LabelControl56.Appearance.Options.UseForeColor = True
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(240, 319)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(114, 20)
        Me.LabelControl56.TabIndex = 260
        Me.LabelControl56.Text = "العملاء : حساب العميل"
        '
        'LabelControl57
        '
        Me.LabelControl57.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl57.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Appearance.Options.UseForeColor = True
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(15, 52)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(168, 17)
        Me.LabelControl57.TabIndex = 259
        Me.LabelControl57.Text = "بقيمة الفاتورة بعد الخصم شامل الضريبة"
        '
        'LabelControl58
        '
        Me.LabelControl58.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl58.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl58.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl58.Appearance.Options.UseFont = True
        Me.LabelControl58.Appearance.Options.UseForeColor = True
        Me.LabelControl58.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl58.CausesValidation = False
        Me.LabelControl58.Location = New System.Drawing.Point(53, 270)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(134, 34)
        Me.LabelControl58.TabIndex = 258
        Me.LabelControl58.Text = "حساب مردودات المبيعات العام" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بقيمة كرت المرتجع في الفاتورة" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        're_s_g_hesb2
        '
        Me.re_s_g_hesb2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_g_hesb2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_g_hesb2.ForeColor = System.Drawing.Color.Maroon
        Me.re_s_g_hesb2.Location = New System.Drawing.Point(200, 276)
        Me.re_s_g_hesb2.Name = "re_s_g_hesb2"
        Me.re_s_g_hesb2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_g_hesb2.Size = New System.Drawing.Size(120, 22)
        Me.re_s_g_hesb2.TabIndex = 257
        Me.re_s_g_hesb2.Text = "0"
        '
        'LabelControl59
        '
        Me.LabelControl59.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl59.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl59.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl59.Appearance.Options.UseFont = True
        Me.LabelControl59.Appearance.Options.UseForeColor = True
        Me.LabelControl59.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl59.Location = New System.Drawing.Point(248, 215)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl59.TabIndex = 256
        Me.LabelControl59.Text = "الصندوق في الفاتورة"
        '
        'LabelControl60
        '
        Me.LabelControl60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl60.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl60.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl60.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl60.Appearance.Options.UseBackColor = True
        Me.LabelControl60.Appearance.Options.UseFont = True
        Me.LabelControl60.Appearance.Options.UseForeColor = True
        Me.LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl60.Location = New System.Drawing.Point(346, 300)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(53, 17)
        Me.LabelControl60.TabIndex = 255
        Me.LabelControl60.Text = "إلى حساب /"
        '
        'LabelControl61
        '
        Me.LabelControl61.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl61.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl61.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl61.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl61.Appearance.Options.UseBackColor = True
        Me.LabelControl61.Appearance.Options.UseFont = True
        Me.LabelControl61.Appearance.Options.UseForeColor = True
        Me.LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl61.Location = New System.Drawing.Point(7, 194)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(393, 17)
        Me.LabelControl61.TabIndex = 254
        Me.LabelControl61.Text = "من حساب /"
        '
        'LabelControl63
        '
        Me.LabelControl63.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl63.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl63.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl63.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl63.Appearance.Options.UseBackColor = True
        Me.LabelControl63.Appearance.Options.UseFont = True
        Me.LabelControl63.Appearance.Options.UseForeColor = True
        Me.LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl63.Location = New System.Drawing.Point(346, 101)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(53, 17)
        Me.LabelControl63.TabIndex = 252
        Me.LabelControl63.Text = "إلى حساب /"
        '
        'LabelControl64
        '
        Me.LabelControl64.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl64.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl64.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl64.Appearance.Options.UseFont = True
        Me.LabelControl64.Appearance.Options.UseForeColor = True
        Me.LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl64.Location = New System.Drawing.Point(240, 52)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(114, 20)
        Me.LabelControl64.TabIndex = 251
        Me.LabelControl64.Text = "العملاء : حساب العميل"
        '
        'LabelControl65
        '
        Me.LabelControl65.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl65.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl65.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl65.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl65.Appearance.Options.UseBackColor = True
        Me.LabelControl65.Appearance.Options.UseFont = True
        Me.LabelControl65.Appearance.Options.UseForeColor = True
        Me.LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl65.Location = New System.Drawing.Point(7, 27)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(393, 17)
        Me.LabelControl65.TabIndex = 250
        Me.LabelControl65.Text = "من حساب /"
        '
        'LabelControl66
        '
        Me.LabelControl66.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl66.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl66.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl66.Appearance.Options.UseFont = True
        Me.LabelControl66.Appearance.Options.UseForeColor = True
        Me.LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl66.Location = New System.Drawing.Point(56, 157)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(124, 34)
        Me.LabelControl66.TabIndex = 249
        Me.LabelControl66.Text = "حساب ضريبة القيمة المضافة" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "قيمة الضريبة المستحقة"
        '
        'LabelControl67
        '
        Me.LabelControl67.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl67.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl67.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl67.Appearance.Options.UseFont = True
        Me.LabelControl67.Appearance.Options.UseForeColor = True
        Me.LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl67.CausesValidation = False
        Me.LabelControl67.Location = New System.Drawing.Point(53, 234)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(136, 34)
        Me.LabelControl67.TabIndex = 245
        Me.LabelControl67.Text = "حساب الشبكة / فيزا" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بالقيمة المدفوعة في بند شبكة"
        '
        'tax_sale
        '
        Me.tax_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_sale.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_sale.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tax_sale.Location = New System.Drawing.Point(200, 163)
        Me.tax_sale.Name = "tax_sale"
        Me.tax_sale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax_sale.Size = New System.Drawing.Size(120, 22)
        Me.tax_sale.TabIndex = 248
        Me.tax_sale.Text = "0"
        '
        'a07
        '
        Me.a07.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a07.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.a07.ForeColor = System.Drawing.Color.Maroon
        Me.a07.Location = New System.Drawing.Point(200, 240)
        Me.a07.Name = "a07"
        Me.a07.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a07.Size = New System.Drawing.Size(120, 22)
        Me.a07.TabIndex = 7
        Me.a07.Text = "0"
        '
        'a03
        '
        Me.a03.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a03.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.a03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.a03.Location = New System.Drawing.Point(200, 126)
        Me.a03.Name = "a03"
        Me.a03.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a03.Size = New System.Drawing.Size(120, 22)
        Me.a03.TabIndex = 3
        Me.a03.Text = "0"
        '
        'LabelControl68
        '
        Me.LabelControl68.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl68.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl68.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl68.Appearance.Options.UseFont = True
        Me.LabelControl68.Appearance.Options.UseForeColor = True
        Me.LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl68.Location = New System.Drawing.Point(75, 71)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(115, 34)
        Me.LabelControl68.TabIndex = 247
        Me.LabelControl68.Text = "حساب الخصم المسموح به" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بقيمة الخصم في الفاتورة"
        '
        'LabelControl69
        '
        Me.LabelControl69.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl69.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl69.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl69.Appearance.Options.UseFont = True
        Me.LabelControl69.Appearance.Options.UseForeColor = True
        Me.LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl69.Location = New System.Drawing.Point(13, 120)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(171, 34)
        Me.LabelControl69.TabIndex = 237
        Me.LabelControl69.Text = "حساب المبيعات العام ( الإيرادات )" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "إجمالي الفاتورة قبل الخصم بدون" & _
    " الضريبة"
        '
        'a08
        '
        Me.a08.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a08.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.a08.ForeColor = System.Drawing.Color.Maroon
        Me.a08.Location = New System.Drawing.Point(200, 77)
        Me.a08.Name = "a08"
        Me.a08.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.a08.Size = New System.Drawing.Size(120, 22)
        Me.a08.TabIndex = 8
        Me.a08.Text = "0"
        '
        'NavigationPage5
        '
        Me.NavigationPage5.Caption = "سندات القبض والصرف والتحويل"
        Me.NavigationPage5.Controls.Add(Me.GroupBox15)
        Me.NavigationPage5.Controls.Add(Me.GroupBox4)
        Me.NavigationPage5.Controls.Add(Me.GroupBox5)
        Me.NavigationPage5.Image = CType(resources.GetObject("NavigationPage5.Image"), System.Drawing.Image)
        Me.NavigationPage5.Name = "NavigationPage5"
        Me.NavigationPage5.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.Image
        Me.NavigationPage5.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox15
        '
        Me.GroupBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox15.Controls.Add(Me.LabelControl117)
        Me.GroupBox15.Controls.Add(Me.LabelControl118)
        Me.GroupBox15.Controls.Add(Me.LabelControl119)
        Me.GroupBox15.Controls.Add(Me.LabelControl120)
        Me.GroupBox15.Controls.Add(Me.LabelControl121)
        Me.GroupBox15.Controls.Add(Me.LabelControl122)
        Me.GroupBox15.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox15.Location = New System.Drawing.Point(46, 16)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(422, 133)
        Me.GroupBox15.TabIndex = 275
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "قيد اليومية التلقائي لسند  التحويل بين الصناديق"
        '
        'LabelControl117
        '
        Me.LabelControl117.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl117.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl117.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl117.Appearance.Options.UseFont = True
        Me.LabelControl117.Appearance.Options.UseForeColor = True
        Me.LabelControl117.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl117.Location = New System.Drawing.Point(65, 97)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(105, 20)
        Me.LabelControl117.TabIndex = 271
        Me.LabelControl117.Text = "بقيمة المبلغ المحول"
        '
        'LabelControl118
        '
        Me.LabelControl118.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl118.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl118.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl118.Appearance.Options.UseFont = True
        Me.LabelControl118.Appearance.Options.UseForeColor = True
        Me.LabelControl118.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl118.Location = New System.Drawing.Point(208, 98)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(108, 20)
        Me.LabelControl118.TabIndex = 270
        Me.LabelControl118.Text = "الصندوق المحول منه"
        '
        'LabelControl119
        '
        Me.LabelControl119.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl119.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl119.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl119.Appearance.Options.UseFont = True
        Me.LabelControl119.Appearance.Options.UseForeColor = True
        Me.LabelControl119.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl119.Location = New System.Drawing.Point(340, 84)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(61, 20)
        Me.LabelControl119.TabIndex = 269
        Me.LabelControl119.Text = "إلى حساب /"
        '
        'LabelControl120
        '
        Me.LabelControl120.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl120.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl120.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl120.Appearance.Options.UseFont = True
        Me.LabelControl120.Appearance.Options.UseForeColor = True
        Me.LabelControl120.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl120.Location = New System.Drawing.Point(65, 52)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(105, 20)
        Me.LabelControl120.TabIndex = 259
        Me.LabelControl120.Text = "بقيمة المبلغ المحول"
        '
        'LabelControl121
        '
        Me.LabelControl121.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl121.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl121.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl121.Appearance.Options.UseFont = True
        Me.LabelControl121.Appearance.Options.UseForeColor = True
        Me.LabelControl121.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl121.Location = New System.Drawing.Point(208, 53)
        Me.LabelControl121.Name = "LabelControl121"
        Me.LabelControl121.Size = New System.Drawing.Size(108, 20)
        Me.LabelControl121.TabIndex = 251
        Me.LabelControl121.Text = "الصندوق المحول إليه"
        '
        'LabelControl122
        '
        Me.LabelControl122.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl122.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl122.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl122.Appearance.Options.UseFont = True
        Me.LabelControl122.Appearance.Options.UseForeColor = True
        Me.LabelControl122.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl122.Location = New System.Drawing.Point(343, 33)
        Me.LabelControl122.Name = "LabelControl122"
        Me.LabelControl122.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl122.TabIndex = 250
        Me.LabelControl122.Text = "من حساب /"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.LabelControl78)
        Me.GroupBox4.Controls.Add(Me.LabelControl79)
        Me.GroupBox4.Controls.Add(Me.Button22)
        Me.GroupBox4.Controls.Add(Me.LabelControl80)
        Me.GroupBox4.Controls.Add(Me.LabelControl81)
        Me.GroupBox4.Controls.Add(Me.LabelControl82)
        Me.GroupBox4.Controls.Add(Me.LabelControl83)
        Me.GroupBox4.Controls.Add(Me.tax_purch2)
        Me.GroupBox4.Controls.Add(Me.LabelControl84)
        Me.GroupBox4.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox4.Location = New System.Drawing.Point(481, 155)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(422, 187)
        Me.GroupBox4.TabIndex = 274
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "قيد اليومية التلقائي لسند الصرف"
        '
        'LabelControl78
        '
        Me.LabelControl78.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl78.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl78.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl78.Appearance.Options.UseFont = True
        Me.LabelControl78.Appearance.Options.UseForeColor = True
        Me.LabelControl78.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl78.Location = New System.Drawing.Point(15, 51)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(155, 20)
        Me.LabelControl78.TabIndex = 271
        Me.LabelControl78.Text = "بقيمة المصروف بدون  الضريبة"
        '
        'LabelControl79
        '
        Me.LabelControl79.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl79.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl79.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl79.Appearance.Options.UseFont = True
        Me.LabelControl79.Appearance.Options.UseForeColor = True
        Me.LabelControl79.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl79.Location = New System.Drawing.Point(250, 52)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(121, 20)
        Me.LabelControl79.TabIndex = 270
        Me.LabelControl79.Text = "الحساب في سند القبض" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button22
        '
        Me.Button22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.Maroon
        Me.Button22.ImageKey = "Extras-1-(52).png"
        Me.Button22.ImageList = Me.ImageList2
        Me.Button22.Location = New System.Drawing.Point(339, 82)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(32, 22)
        Me.Button22.TabIndex = 270
        Me.Button22.TabStop = False
        Me.Button22.UseVisualStyleBackColor = False
        '
        'LabelControl80
        '
        Me.LabelControl80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl80.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl80.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl80.Appearance.Options.UseFont = True
        Me.LabelControl80.Appearance.Options.UseForeColor = True
        Me.LabelControl80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl80.Location = New System.Drawing.Point(340, 27)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl80.TabIndex = 269
        Me.LabelControl80.Text = "من حساب /"
        '
        'LabelControl81
        '
        Me.LabelControl81.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl81.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl81.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl81.Appearance.Options.UseFont = True
        Me.LabelControl81.Appearance.Options.UseForeColor = True
        Me.LabelControl81.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl81.Location = New System.Drawing.Point(53, 142)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(117, 20)
        Me.LabelControl81.TabIndex = 259
        Me.LabelControl81.Text = "بقيمة المبلغ المصروف"
        '
        'LabelControl82
        '
        Me.LabelControl82.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl82.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Appearance.Options.UseForeColor = True
        Me.LabelControl82.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl82.Location = New System.Drawing.Point(187, 143)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(184, 20)
        Me.LabelControl82.TabIndex = 251
        Me.LabelControl82.Text = "الصندوق : الصندوق في سند الصرف"
        '
        'LabelControl83
        '
        Me.LabelControl83.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl83.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl83.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl83.Appearance.Options.UseFont = True
        Me.LabelControl83.Appearance.Options.UseForeColor = True
        Me.LabelControl83.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl83.Location = New System.Drawing.Point(343, 117)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(61, 20)
        Me.LabelControl83.TabIndex = 250
        Me.LabelControl83.Text = "إلى حساب /"
        '
        'tax_purch2
        '
        Me.tax_purch2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_purch2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_purch2.ForeColor = System.Drawing.Color.Maroon
        Me.tax_purch2.Location = New System.Drawing.Point(188, 82)
        Me.tax_purch2.Name = "tax_purch2"
        Me.tax_purch2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tax_purch2.Size = New System.Drawing.Size(150, 22)
        Me.tax_purch2.TabIndex = 248
        Me.tax_purch2.Text = "0"
        '
        'LabelControl84
        '
        Me.LabelControl84.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl84.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl84.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl84.Appearance.Options.UseFont = True
        Me.LabelControl84.Appearance.Options.UseForeColor = True
        Me.LabelControl84.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl84.Location = New System.Drawing.Point(24, 76)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(146, 40)
        Me.LabelControl84.TabIndex = 249
        Me.LabelControl84.Text = "حساب ضريبة القيمة المضافة" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "قيمة الضريبة المصرو" & _
    "فة"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.LabelControl85)
        Me.GroupBox5.Controls.Add(Me.LabelControl86)
        Me.GroupBox5.Controls.Add(Me.LabelControl87)
        Me.GroupBox5.Controls.Add(Me.LabelControl88)
        Me.GroupBox5.Controls.Add(Me.LabelControl89)
        Me.GroupBox5.Controls.Add(Me.LabelControl90)
        Me.GroupBox5.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox5.Location = New System.Drawing.Point(481, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(422, 133)
        Me.GroupBox5.TabIndex = 273
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "قيد اليومية التلقائي لسند القبض"
        '
        'LabelControl85
        '
        Me.LabelControl85.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl85.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl85.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl85.Appearance.Options.UseFont = True
        Me.LabelControl85.Appearance.Options.UseForeColor = True
        Me.LabelControl85.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl85.Location = New System.Drawing.Point(13, 97)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(136, 20)
        Me.LabelControl85.TabIndex = 271
        Me.LabelControl85.Text = "عميل أو مورد أو حساب عام"
        '
        'LabelControl86
        '
        Me.LabelControl86.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl86.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl86.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl86.Appearance.Options.UseFont = True
        Me.LabelControl86.Appearance.Options.UseForeColor = True
        Me.LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl86.Location = New System.Drawing.Point(223, 98)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(121, 20)
        Me.LabelControl86.TabIndex = 270
    End Sub

End Class
