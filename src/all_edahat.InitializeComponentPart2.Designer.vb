Partial Class all_edahat
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_edahat))
        Me.GroupBox8.Controls.Add(Me.Button8)
        Me.GroupBox8.Controls.Add(Me.LabelControl17)
        Me.GroupBox8.Controls.Add(Me.LabelControl15)
        Me.GroupBox8.Controls.Add(Me.LabelControl16)
        Me.GroupBox8.Controls.Add(Me.LabelControl14)
        Me.GroupBox8.Controls.Add(Me.LabelControl12)
        Me.GroupBox8.Controls.Add(Me.LabelControl9)
        Me.GroupBox8.Controls.Add(Me.LabelControl10)
        Me.GroupBox8.Controls.Add(Me.LabelControl3)
        Me.GroupBox8.Controls.Add(Me.LabelControl1)
        Me.GroupBox8.Controls.Add(Me.LabelControl7)
        Me.GroupBox8.Controls.Add(Me.LabelControl6)
        Me.GroupBox8.Controls.Add(Me.re_p_tax)
        Me.GroupBox8.Controls.Add(Me.re_p_visa)
        Me.GroupBox8.Controls.Add(Me.re_p_g_hesb)
        Me.GroupBox8.Controls.Add(Me.re_p_kh)
        Me.GroupBox8.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox8.Location = New System.Drawing.Point(83, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(405, 378)
        Me.GroupBox8.TabIndex = 254
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "قيد اليومية التلقائي لمردودات المشتريات"
        '
        'LabelControl38
        '
        Me.LabelControl38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseForeColor = True
        Me.LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl38.CausesValidation = False
        Me.LabelControl38.Location = New System.Drawing.Point(102, 278)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(85, 17)
        Me.LabelControl38.TabIndex = 272
        Me.LabelControl38.Text = "حساب الشبكة / فيزا"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(340, 113)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl4.TabIndex = 252
        Me.LabelControl4.Text = "إلى حساب /"
        '
        'LabelControl37
        '
        Me.LabelControl37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl37.Appearance.Options.UseFont = True
        Me.LabelControl37.Appearance.Options.UseForeColor = True
        Me.LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl37.Location = New System.Drawing.Point(88, 185)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl37.TabIndex = 271
        Me.LabelControl37.Text = "قيمة الضريبة المستحقة"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(109, 130)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 20)
        Me.LabelControl2.TabIndex = 237
        Me.LabelControl2.Text = "حساب المخزون"
        '
        'LabelControl36
        '
        Me.LabelControl36.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Appearance.Options.UseForeColor = True
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl36.Location = New System.Drawing.Point(12, 146)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(171, 17)
        Me.LabelControl36.TabIndex = 270
        Me.LabelControl36.Text = "إجمالي الفاتورة قبل الخصم بدون الضريبة"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Location = New System.Drawing.Point(86, 77)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(102, 17)
        Me.LabelControl8.TabIndex = 247
        Me.LabelControl8.Text = "حساب الخصم المكتسب"
        '
        'LabelControl35
        '
        Me.LabelControl35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Appearance.Options.UseForeColor = True
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl35.Location = New System.Drawing.Point(79, 93)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl35.TabIndex = 269
        Me.LabelControl35.Text = "بقيمة الخصم في الفاتورة"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ImageKey = "Extras-1-(52).png"
        Me.Button7.ImageList = Me.ImageList2
        Me.Button7.Location = New System.Drawing.Point(322, 284)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(32, 22)
        Me.Button7.TabIndex = 268
        Me.Button7.TabStop = False
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ImageKey = "Extras-1-(52).png"
        Me.Button6.ImageList = Me.ImageList2
        Me.Button6.Location = New System.Drawing.Point(322, 175)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(32, 22)
        Me.Button6.TabIndex = 267
        Me.Button6.TabStop = False
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ImageKey = "Extras-1-(52).png"
        Me.Button5.ImageList = Me.ImageList2
        Me.Button5.Location = New System.Drawing.Point(322, 138)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(32, 22)
        Me.Button5.TabIndex = 266
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ImageKey = "Extras-1-(52).png"
        Me.Button8.ImageList = Me.ImageList2
        Me.Button8.Location = New System.Drawing.Point(322, 83)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(32, 22)
        Me.Button8.TabIndex = 265
        Me.Button8.TabStop = False
        Me.Button8.UseVisualStyleBackColor = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Appearance.Options.UseForeColor = True
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl17.Location = New System.Drawing.Point(37, 253)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(150, 17)
        Me.LabelControl17.TabIndex = 262
        Me.LabelControl17.Text = "بقيمة المبلغ المدفوع في بند كاش"
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Appearance.Options.UseForeColor = True
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl15.Location = New System.Drawing.Point(17, 335)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(168, 17)
        Me.LabelControl15.TabIndex = 261
        Me.LabelControl15.Text = "بقيمة الفاتورة بعد الخصم شامل الضريبة"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Appearance.Options.UseForeColor = True
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl16.Location = New System.Drawing.Point(230, 335)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(123, 20)
        Me.LabelControl16.TabIndex = 260
        Me.LabelControl16.Text = "الموردون : حساب المورد"
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Appearance.Options.UseForeColor = True
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.Location = New System.Drawing.Point(17, 52)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(168, 17)
        Me.LabelControl14.TabIndex = 259
        Me.LabelControl14.Text = "بقيمة الفاتورة بعد الخصم شامل الضريبة"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Location = New System.Drawing.Point(247, 253)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl12.TabIndex = 256
        Me.LabelControl12.Text = "الصندوق في الفاتورة"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl9.Appearance.Options.UseBackColor = True
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl9.Location = New System.Drawing.Point(340, 316)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl9.TabIndex = 255
        Me.LabelControl9.Text = "إلى حساب /"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseForeColor = True
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(6, 229)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(392, 19)
        Me.LabelControl10.TabIndex = 254
        Me.LabelControl10.Text = "من حساب /"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(230, 52)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(123, 20)
        Me.LabelControl3.TabIndex = 251
        Me.LabelControl3.Text = "الموردون : حساب المورد"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(6, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(392, 19)
        Me.LabelControl1.TabIndex = 250
        Me.LabelControl1.Text = "من حساب /"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Appearance.Options.UseForeColor = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Location = New System.Drawing.Point(63, 169)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(124, 17)
        Me.LabelControl7.TabIndex = 249
        Me.LabelControl7.Text = "حساب ضريبة القيمة المضافة"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.CausesValidation = False
        Me.LabelControl6.Location = New System.Drawing.Point(50, 292)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(136, 17)
        Me.LabelControl6.TabIndex = 245
        Me.LabelControl6.Text = "بالقيمة المدفوعة في بند شبكة"
        '
        're_p_tax
        '
        Me.re_p_tax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_p_tax.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_p_tax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.re_p_tax.Location = New System.Drawing.Point(200, 175)
        Me.re_p_tax.Name = "re_p_tax"
        Me.re_p_tax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_p_tax.Size = New System.Drawing.Size(120, 22)
        Me.re_p_tax.TabIndex = 248
        Me.re_p_tax.Text = "0"
        '
        're_p_visa
        '
        Me.re_p_visa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_p_visa.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_p_visa.ForeColor = System.Drawing.Color.Maroon
        Me.re_p_visa.Location = New System.Drawing.Point(200, 284)
        Me.re_p_visa.Name = "re_p_visa"
        Me.re_p_visa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_p_visa.Size = New System.Drawing.Size(120, 22)
        Me.re_p_visa.TabIndex = 7
        Me.re_p_visa.Text = "0"
        '
        're_p_g_hesb
        '
        Me.re_p_g_hesb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_p_g_hesb.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_p_g_hesb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.re_p_g_hesb.Location = New System.Drawing.Point(200, 138)
        Me.re_p_g_hesb.Name = "re_p_g_hesb"
        Me.re_p_g_hesb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_p_g_hesb.Size = New System.Drawing.Size(120, 22)
        Me.re_p_g_hesb.TabIndex = 3
        Me.re_p_g_hesb.Text = "0"
        '
        're_p_kh
        '
        Me.re_p_kh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_p_kh.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_p_kh.ForeColor = System.Drawing.Color.Maroon
        Me.re_p_kh.Location = New System.Drawing.Point(200, 83)
        Me.re_p_kh.Name = "re_p_kh"
        Me.re_p_kh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_p_kh.Size = New System.Drawing.Size(120, 22)
        Me.re_p_kh.TabIndex = 8
        Me.re_p_kh.Text = "0"
        '
        'NavigationPage4
        '
        Me.NavigationPage4.Caption = "المبيعات ومردودات المبيعات"
        Me.NavigationPage4.Controls.Add(Me.GroupBox2)
        Me.NavigationPage4.Controls.Add(Me.GroupBox3)
        Me.NavigationPage4.Image = CType(resources.GetObject("NavigationPage4.Image"), System.Drawing.Image)
        Me.NavigationPage4.Name = "NavigationPage4"
        Me.NavigationPage4.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage4.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LabelControl25)
        Me.GroupBox2.Controls.Add(Me.LabelControl73)
        Me.GroupBox2.Controls.Add(Me.LabelControl74)
        Me.GroupBox2.Controls.Add(Me.LabelControl75)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.tak2)
        Me.GroupBox2.Controls.Add(Me.LabelControl76)
        Me.GroupBox2.Controls.Add(Me.Button21)
        Me.GroupBox2.Controls.Add(Me.LabelControl77)
        Me.GroupBox2.Controls.Add(Me.g_purch4)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.LabelControl39)
        Me.GroupBox2.Controls.Add(Me.LabelControl40)
        Me.GroupBox2.Controls.Add(Me.LabelControl41)
        Me.GroupBox2.Controls.Add(Me.LabelControl42)
        Me.GroupBox2.Controls.Add(Me.LabelControl44)
        Me.GroupBox2.Controls.Add(Me.LabelControl45)
        Me.GroupBox2.Controls.Add(Me.LabelControl46)
        Me.GroupBox2.Controls.Add(Me.re_s_visa)
        Me.GroupBox2.Controls.Add(Me.LabelControl47)
        Me.GroupBox2.Controls.Add(Me.re_s_kh)
        Me.GroupBox2.Controls.Add(Me.LabelControl48)
        Me.GroupBox2.Controls.Add(Me.LabelControl49)
        Me.GroupBox2.Controls.Add(Me.re_s_tax)
        Me.GroupBox2.Controls.Add(Me.re_s_g_hesb)
        Me.GroupBox2.Controls.Add(Me.LabelControl50)
        Me.GroupBox2.Controls.Add(Me.LabelControl51)
        Me.GroupBox2.Controls.Add(Me.LabelControl52)
        Me.GroupBox2.Controls.Add(Me.LabelControl53)
        Me.GroupBox2.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(74, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(405, 445)
        Me.GroupBox2.TabIndex = 255
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "قيد اليومية التلقائي لمردودات المبيعات"
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl25.Appearance.Options.UseBackColor = True
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Appearance.Options.UseForeColor = True
        Me.LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl25.Location = New System.Drawing.Point(8, 342)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(393, 17)
        Me.LabelControl25.TabIndex = 273
        Me.LabelControl25.Text = "من حساب /"
        '
        'LabelControl73
        '
        Me.LabelControl73.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl73.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl73.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl73.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl73.Appearance.Options.UseBackColor = True
        Me.LabelControl73.Appearance.Options.UseFont = True
        Me.LabelControl73.Appearance.Options.UseForeColor = True
        Me.LabelControl73.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl73.Location = New System.Drawing.Point(340, 393)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(58, 19)
        Me.LabelControl73.TabIndex = 286
        Me.LabelControl73.Text = "إلى حساب /"
        '
        'LabelControl74
        '
        Me.LabelControl74.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl74.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl74.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl74.Appearance.Options.UseFont = True
        Me.LabelControl74.Appearance.Options.UseForeColor = True
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl74.Location = New System.Drawing.Point(95, 411)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl74.TabIndex = 285
        Me.LabelControl74.Text = "حساب تكلفة البضاعة"
        '
        'LabelControl75
        '
        Me.LabelControl75.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl75.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl75.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl75.Appearance.Options.UseFont = True
        Me.LabelControl75.Appearance.Options.UseForeColor = True
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl75.Location = New System.Drawing.Point(12, 426)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(171, 17)
        Me.LabelControl75.TabIndex = 288
        Me.LabelControl75.Text = "إجمالي الفاتورة قبل الخصم بدون الضريبة"
        '
        'Button20
        '
        Me.Button20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ImageKey = "Extras-1-(52).png"
        Me.Button20.ImageList = Me.ImageList2
        Me.Button20.Location = New System.Drawing.Point(322, 418)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(32, 22)
        Me.Button20.TabIndex = 287
        Me.Button20.TabStop = False
        Me.Button20.UseVisualStyleBackColor = False
        '
        'tak2
        '
        Me.tak2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tak2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tak2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tak2.Location = New System.Drawing.Point(200, 418)
        Me.tak2.Name = "tak2"
        Me.tak2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tak2.Size = New System.Drawing.Size(120, 22)
        Me.tak2.TabIndex = 284
        Me.tak2.Text = "0"
        '
        'LabelControl76
        '
        Me.LabelControl76.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl76.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl76.Appearance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelControl76.Appearance.Options.UseFont = True
        Me.LabelControl76.Appearance.Options.UseForeColor = True
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl76.Location = New System.Drawing.Point(119, 360)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(66, 17)
        Me.LabelControl76.TabIndex = 283
        Me.LabelControl76.Text = "حساب المخزون"
        '
        'Button21
        '
        Me.Button21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button21.ImageKey = "Extras-1-(52).png"
        Me.Button21.ImageList = Me.ImageList2
        Me.Button21.Location = New System.Drawing.Point(322, 369)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(32, 22)
        Me.Button21.TabIndex = 282
        Me.Button21.TabStop = False
        Me.Button21.UseVisualStyleBackColor = False
        '
        'LabelControl77
        '
        Me.LabelControl77.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl77.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl77.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl77.Appearance.Options.UseFont = True
        Me.LabelControl77.Appearance.Options.UseForeColor = True
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl77.Location = New System.Drawing.Point(76, 376)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(108, 17)
        Me.LabelControl77.TabIndex = 281
        Me.LabelControl77.Text = "بقيمة الخصم في الفاتورة"
        '
        'g_purch4
        '
        Me.g_purch4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.g_purch4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.g_purch4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.g_purch4.Location = New System.Drawing.Point(201, 369)
        Me.g_purch4.Name = "g_purch4"
        Me.g_purch4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.g_purch4.Size = New System.Drawing.Size(120, 22)
        Me.g_purch4.TabIndex = 280
        Me.g_purch4.Text = "0"
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ImageKey = "Extras-1-(52).png"
        Me.Button9.ImageList = Me.ImageList2
        Me.Button9.Location = New System.Drawing.Point(322, 295)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(32, 22)
        Me.Button9.TabIndex = 272
        Me.Button9.TabStop = False
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ImageKey = "Extras-1-(52).png"
        Me.Button10.ImageList = Me.ImageList2
        Me.Button10.Location = New System.Drawing.Point(322, 175)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(32, 22)
        Me.Button10.TabIndex = 271
        Me.Button10.TabStop = False
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ImageKey = "Extras-1-(52).png"
        Me.Button11.ImageList = Me.ImageList2
        Me.Button11.Location = New System.Drawing.Point(322, 90)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 22)
        Me.Button11.TabIndex = 270
        Me.Button11.TabStop = False
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ImageKey = "Extras-1-(52).png"
        Me.Button12.ImageList = Me.ImageList2
        Me.Button12.Location = New System.Drawing.Point(322, 53)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(32, 22)
        Me.Button12.TabIndex = 269
        Me.Button12.TabStop = False
        Me.Button12.UseVisualStyleBackColor = False
        '
        'LabelControl39
        '
        Me.LabelControl39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl39.Appearance.Options.UseFont = True
        Me.LabelControl39.Appearance.Options.UseForeColor = True
        Me.LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl39.Location = New System.Drawing.Point(40, 270)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(150, 17)
        Me.LabelControl39.TabIndex = 262
        Me.LabelControl39.Text = "بقيمة المبلغ المدفوع في بند كاش"
        '
        'LabelControl40
        '
        Me.LabelControl40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl40.Appearance.Options.UseFont = True
        Me.LabelControl40.Appearance.Options.UseForeColor = True
        Me.LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl40.Location = New System.Drawing.Point(15, 144)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(168, 17)
        Me.LabelControl40.TabIndex = 259
        Me.LabelControl40.Text = "بقيمة الفاتورة بعد الخصم شامل الضريبة"
        '
        'LabelControl41
        '
        Me.LabelControl41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl41.Appearance.Options.UseFont = True
        Me.LabelControl41.Appearance.Options.UseForeColor = True
        Me.LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl41.Location = New System.Drawing.Point(248, 270)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(106, 20)
        Me.LabelControl41.TabIndex = 256
        Me.LabelControl41.Text = "الصندوق في الفاتورة"
        '
        'LabelControl42
        '
        Me.LabelControl42.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl42.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl42.Appearance.Options.UseBackColor = True
        Me.LabelControl42.Appearance.Options.UseFont = True
        Me.LabelControl42.Appearance.Options.UseForeColor = True
        Me.LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl42.Location = New System.Drawing.Point(347, 251)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(53, 17)
        Me.LabelControl42.TabIndex = 254
        Me.LabelControl42.Text = "إلى حساب /"
        '
        'LabelControl44
        '
        Me.LabelControl44.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl44.Appearance.Options.UseFont = True
        Me.LabelControl44.Appearance.Options.UseForeColor = True
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl44.Location = New System.Drawing.Point(240, 144)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(114, 20)
        Me.LabelControl44.TabIndex = 251
        Me.LabelControl44.Text = "العملاء : حساب العميل"
        '
        'LabelControl45
        '
        Me.LabelControl45.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl45.Appearance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl45.Appearance.Options.UseBackColor = True
        Me.LabelControl45.Appearance.Options.UseFont = True
        Me.LabelControl45.Appearance.Options.UseForeColor = True
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl45.Location = New System.Drawing.Point(347, 119)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(53, 17)
        Me.LabelControl45.TabIndex = 250
        Me.LabelControl45.Text = "إلى حساب /"
        '
        'LabelControl46
        '
        Me.LabelControl46.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl46.Appearance.Options.UseFont = True
        Me.LabelControl46.Appearance.Options.UseForeColor = True
        Me.LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl46.CausesValidation = False
        Me.LabelControl46.Location = New System.Drawing.Point(53, 289)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(136, 34)
        Me.LabelControl46.TabIndex = 245
        Me.LabelControl46.Text = "حساب الشبكة / فيزا" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بالقيمة المدفوعة في بند شبكة"
        '
        're_s_visa
        '
        Me.re_s_visa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_visa.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_visa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.re_s_visa.Location = New System.Drawing.Point(200, 295)
        Me.re_s_visa.Name = "re_s_visa"
        Me.re_s_visa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_visa.Size = New System.Drawing.Size(120, 22)
        Me.re_s_visa.TabIndex = 7
        Me.re_s_visa.Text = "0"
        '
        'LabelControl47
        '
        Me.LabelControl47.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.Appearance.Options.UseForeColor = True
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl47.Location = New System.Drawing.Point(35, 169)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(150, 34)
        Me.LabelControl47.TabIndex = 247
        Me.LabelControl47.Text = "حساب الخصم المسموح به المرتجع" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "بقيمة الخصم في الفاتورة"
        '
        're_s_kh
        '
        Me.re_s_kh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_kh.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_kh.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.re_s_kh.Location = New System.Drawing.Point(200, 175)
        Me.re_s_kh.Name = "re_s_kh"
        Me.re_s_kh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_kh.Size = New System.Drawing.Size(120, 22)
        Me.re_s_kh.TabIndex = 8
        Me.re_s_kh.Text = "0"
        '
        'LabelControl48
        '
        Me.LabelControl48.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl48.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl48.Appearance.Options.UseBackColor = True
        Me.LabelControl48.Appearance.Options.UseFont = True
        Me.LabelControl48.Appearance.Options.UseForeColor = True
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl48.Location = New System.Drawing.Point(8, 28)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(393, 17)
        Me.LabelControl48.TabIndex = 252
        Me.LabelControl48.Text = "من حساب /"
        '
        'LabelControl49
        '
        Me.LabelControl49.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl49.Appearance.Options.UseFont = True
        Me.LabelControl49.Appearance.Options.UseForeColor = True
        Me.LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl49.Location = New System.Drawing.Point(65, 84)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(124, 34)
        Me.LabelControl49.TabIndex = 249
        Me.LabelControl49.Text = "حساب ضريبة القيمة المضافة" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "قيمة الضريبة المرتجعة"
        '
        're_s_tax
        '
        Me.re_s_tax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_tax.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_tax.ForeColor = System.Drawing.Color.Maroon
        Me.re_s_tax.Location = New System.Drawing.Point(200, 90)
        Me.re_s_tax.Name = "re_s_tax"
        Me.re_s_tax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_tax.Size = New System.Drawing.Size(120, 22)
        Me.re_s_tax.TabIndex = 248
        Me.re_s_tax.Text = "0"
        '
        're_s_g_hesb
        '
        Me.re_s_g_hesb.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.re_s_g_hesb.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.re_s_g_hesb.ForeColor = System.Drawing.Color.Maroon
        Me.re_s_g_hesb.Location = New System.Drawing.Point(200, 53)
        Me.re_s_g_hesb.Name = "re_s_g_hesb"
        Me.re_s_g_hesb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.re_s_g_hesb.Size = New System.Drawing.Size(120, 22)
        Me.re_s_g_hesb.TabIndex = 3
        Me.re_s_g_hesb.Text = "0"
        '
        'LabelControl50
        '
        Me.LabelControl50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl50.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.Appearance.Options.UseForeColor = True
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl50.Location = New System.Drawing.Point(13, 47)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(171, 34)
        Me.LabelControl50.TabIndex = 237
        Me.LabelControl50.Text = "حساب مردودات المبيعات العام" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "إجمالي الفاتورة قبل الخصم بدون الضريبة"
        '
        'LabelControl51
        '
        Me.LabelControl51.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("justagain DIN", 9.0!)
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.Appearance.Options.UseForeColor = True
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl51.Location = New System.Drawing.Point(19, 228)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(169, 17)
        Me.LabelControl51.TabIndex = 261
        Me.LabelControl51.Text = "بقيمة المدفوع للعميل من مبلغ المرتجع"
        '
        'LabelControl52
        '
        Me.LabelControl52.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl52.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl52.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl52.Appearance.Options.UseFont = True
    End Sub

End Class
