Partial Public Class all_edahat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(all_edahat))
        Me.LabelControl86.Text = "الحساب في سند القبض" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LabelControl87.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl87.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Appearance.Options.UseForeColor = True
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl87.Location = New System.Drawing.Point(340, 84)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(61, 20)
        Me.LabelControl87.TabIndex = 269
        Me.LabelControl87.Text = "إلى حساب /"
        Me.LabelControl88.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl88.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl88.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl88.Appearance.Options.UseFont = True
        Me.LabelControl88.Appearance.Options.UseForeColor = True
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl88.Location = New System.Drawing.Point(34, 52)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(115, 20)
        Me.LabelControl88.TabIndex = 259
        Me.LabelControl88.Text = "بقيمة المبلغ المقبوض"
        Me.LabelControl89.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl89.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl89.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl89.Appearance.Options.UseFont = True
        Me.LabelControl89.Appearance.Options.UseForeColor = True
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl89.Location = New System.Drawing.Point(162, 53)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(182, 20)
        Me.LabelControl89.TabIndex = 251
        Me.LabelControl89.Text = "الصندوق : الصندوق في سند القبض"
        Me.LabelControl90.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl90.Appearance.Font = New System.Drawing.Font("justagain DIN", 10.0!)
        Me.LabelControl90.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl90.Appearance.Options.UseFont = True
        Me.LabelControl90.Appearance.Options.UseForeColor = True
        Me.LabelControl90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl90.Location = New System.Drawing.Point(343, 31)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(59, 20)
        Me.LabelControl90.TabIndex = 250
        Me.LabelControl90.Text = "من حساب /"
        '
        'NavigationPage7
        '
        Me.NavigationPage7.Appearance.Options.UseBackColor = True
        Me.NavigationPage7.Appearance.Options.UseFont = True
        Me.NavigationPage7.Caption = "تكويد العملاء والموردين"
        Me.NavigationPage7.Controls.Add(Me.GroupBox6)
        Me.NavigationPage7.Controls.Add(Me.GroupBox7)
        Me.NavigationPage7.Image = CType(resources.GetObject("NavigationPage7.Image"), System.Drawing.Image)
        Me.NavigationPage7.Name = "NavigationPage7"
        Me.NavigationPage7.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage7.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Button23)
        Me.GroupBox6.Controls.Add(Me.LabelControl91)
        Me.GroupBox6.Controls.Add(Me.LabelControl92)
        Me.GroupBox6.Controls.Add(Me.LabelControl93)
        Me.GroupBox6.Controls.Add(Me.LabelControl94)
        Me.GroupBox6.Controls.Add(Me.mor_tar)
        Me.GroupBox6.Controls.Add(Me.Lbl2)
        Me.GroupBox6.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox6.Location = New System.Drawing.Point(452, 169)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(450, 171)
        Me.GroupBox6.TabIndex = 274
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "قيد اليومية التلقائي لترصيد الموردون"
        '
        'Button23
        '
        Me.Button23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.Maroon
        Me.Button23.ImageKey = "Extras-1-(52).png"
        Me.Button23.ImageList = Me.ImageList2
        Me.Button23.Location = New System.Drawing.Point(368, 64)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(32, 22)
        Me.Button23.TabIndex = 270
        Me.Button23.TabStop = False
        Me.Button23.UseVisualStyleBackColor = False
        '
        'LabelControl91
        '
        Me.LabelControl91.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl91.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl91.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl91.Appearance.Options.UseFont = True
        Me.LabelControl91.Appearance.Options.UseForeColor = True
        Me.LabelControl91.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl91.Location = New System.Drawing.Point(371, 40)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(64, 17)
        Me.LabelControl91.TabIndex = 269
        Me.LabelControl91.Text = "من حساب /"
        '
        'LabelControl92
        '
        Me.LabelControl92.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl92.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl92.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl92.Appearance.Options.UseFont = True
        Me.LabelControl92.Appearance.Options.UseForeColor = True
        Me.LabelControl92.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl92.Location = New System.Drawing.Point(83, 128)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(124, 17)
        Me.LabelControl92.TabIndex = 259
        Me.LabelControl92.Text = "بالرصيد الافتتاحي الدائن"
        '
        'LabelControl93
        '
        Me.LabelControl93.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl93.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl93.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl93.Appearance.Options.UseFont = True
        Me.LabelControl93.Appearance.Options.UseForeColor = True
        Me.LabelControl93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl93.Location = New System.Drawing.Point(213, 129)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(186, 17)
        Me.LabelControl93.TabIndex = 251
        Me.LabelControl93.Text = "الموردون : المورد في تكويد المورد"
        '
        'LabelControl94
        '
        Me.LabelControl94.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl94.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl94.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl94.Appearance.Options.UseFont = True
        Me.LabelControl94.Appearance.Options.UseForeColor = True
        Me.LabelControl94.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl94.Location = New System.Drawing.Point(371, 102)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(65, 17)
        Me.LabelControl94.TabIndex = 250
        Me.LabelControl94.Text = "إلى حساب /"
        '
        'mor_tar
        '
        Me.mor_tar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mor_tar.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.mor_tar.ForeColor = System.Drawing.Color.Maroon
        Me.mor_tar.Location = New System.Drawing.Point(216, 64)
        Me.mor_tar.Name = "mor_tar"
        Me.mor_tar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mor_tar.Size = New System.Drawing.Size(150, 22)
        Me.mor_tar.TabIndex = 248
        Me.mor_tar.Text = "0"
        '
        'Lbl2
        '
        Me.Lbl2.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.Lbl2.Appearance.Options.UseFont = True
        Me.Lbl2.Appearance.Options.UseForeColor = True
        Me.Lbl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Lbl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Lbl2.Location = New System.Drawing.Point(12, 62)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(198, 24)
        Me.Lbl2.TabIndex = 249
        Me.Lbl2.Text = "0"
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.Button24)
        Me.GroupBox7.Controls.Add(Me.om_tar)
        Me.GroupBox7.Controls.Add(Me.Lbl1)
        Me.GroupBox7.Controls.Add(Me.LabelControl95)
        Me.GroupBox7.Controls.Add(Me.LabelControl96)
        Me.GroupBox7.Controls.Add(Me.LabelControl97)
        Me.GroupBox7.Controls.Add(Me.LabelControl98)
        Me.GroupBox7.Font = New System.Drawing.Font("justagain DIN", 12.0!)
        Me.GroupBox7.Location = New System.Drawing.Point(452, 14)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(450, 149)
        Me.GroupBox7.TabIndex = 273
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "قيد اليومية التلقائي لترصيد العملاء"
        '
        'Button24
        '
        Me.Button24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.Maroon
        Me.Button24.ImageKey = "Extras-1-(52).png"
        Me.Button24.ImageList = Me.ImageList2
        Me.Button24.Location = New System.Drawing.Point(368, 105)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(32, 22)
        Me.Button24.TabIndex = 273
        Me.Button24.TabStop = False
        Me.Button24.UseVisualStyleBackColor = False
        '
        'om_tar
        '
        Me.om_tar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.om_tar.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.om_tar.ForeColor = System.Drawing.Color.Maroon
        Me.om_tar.Location = New System.Drawing.Point(216, 105)
        Me.om_tar.Name = "om_tar"
        Me.om_tar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.om_tar.Size = New System.Drawing.Size(150, 22)
        Me.om_tar.TabIndex = 272
        Me.om_tar.Text = "0"
        '
        'Lbl1
        '
        Me.Lbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl1.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl1.Appearance.Options.UseFont = True
        Me.Lbl1.Appearance.Options.UseForeColor = True
        Me.Lbl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.Lbl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.Lbl1.Location = New System.Drawing.Point(12, 105)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(198, 22)
        Me.Lbl1.TabIndex = 271
        Me.Lbl1.Text = "0"
        '
        'LabelControl95
        '
        Me.LabelControl95.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl95.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl95.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl95.Appearance.Options.UseFont = True
        Me.LabelControl95.Appearance.Options.UseForeColor = True
        Me.LabelControl95.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl95.Location = New System.Drawing.Point(368, 76)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(65, 17)
        Me.LabelControl95.TabIndex = 269
        Me.LabelControl95.Text = "إلى حساب /"
        '
        'LabelControl96
        '
        Me.LabelControl96.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl96.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl96.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl96.Appearance.Options.UseFont = True
        Me.LabelControl96.Appearance.Options.UseForeColor = True
        Me.LabelControl96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl96.Location = New System.Drawing.Point(78, 49)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(129, 17)
        Me.LabelControl96.TabIndex = 259
        Me.LabelControl96.Text = "بالرصيد الافتتاحي المدين" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl97
        '
        Me.LabelControl97.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl97.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl97.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl97.Appearance.Options.UseFont = True
        Me.LabelControl97.Appearance.Options.UseForeColor = True
        Me.LabelControl97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl97.Location = New System.Drawing.Point(221, 50)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(178, 17)
        Me.LabelControl97.TabIndex = 251
        Me.LabelControl97.Text = "العملاء : العميل في تكويد العميل" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LabelControl98
        '
        Me.LabelControl98.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl98.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl98.Appearance.Options.UseFont = True
        Me.LabelControl98.Appearance.Options.UseForeColor = True
        Me.LabelControl98.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl98.Location = New System.Drawing.Point(371, 27)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(64, 17)
        Me.LabelControl98.TabIndex = 250
        Me.LabelControl98.Text = "من حساب /"
        '
        'NavigationPage2
        '
        Me.NavigationPage2.Caption = "إفتتاحي كرت الصنف"
        Me.NavigationPage2.Controls.Add(Me.GroupBox9)
        Me.NavigationPage2.Image = CType(resources.GetObject("NavigationPage2.Image"), System.Drawing.Image)
        Me.NavigationPage2.Name = "NavigationPage2"
        Me.NavigationPage2.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage2.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.edahat_50)
        Me.GroupBox9.Controls.Add(Me.edahat_40)
        Me.GroupBox9.Controls.Add(Me.Button25)
        Me.GroupBox9.Controls.Add(Me.edahat_5)
        Me.GroupBox9.Controls.Add(Me.LabelControl99)
        Me.GroupBox9.Controls.Add(Me.LabelControl100)
        Me.GroupBox9.Controls.Add(Me.Button26)
        Me.GroupBox9.Controls.Add(Me.edahat_4)
        Me.GroupBox9.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(449, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(450, 116)
        Me.GroupBox9.TabIndex = 255
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "الرصيد الافتتاحي للأصناف في كرت الصنف"
        '
        'edahat_50
        '
        Me.edahat_50.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_50.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_50.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_50.Appearance.Options.UseFont = True
        Me.edahat_50.Appearance.Options.UseForeColor = True
        Me.edahat_50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_50.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_50.Location = New System.Drawing.Point(7, 79)
        Me.edahat_50.Name = "edahat_50"
        Me.edahat_50.Size = New System.Drawing.Size(215, 22)
        Me.edahat_50.TabIndex = 275
        Me.edahat_50.Text = "0"
        '
        'edahat_40
        '
        Me.edahat_40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_40.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_40.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_40.Appearance.Options.UseFont = True
        Me.edahat_40.Appearance.Options.UseForeColor = True
        Me.edahat_40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_40.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_40.Location = New System.Drawing.Point(7, 38)
        Me.edahat_40.Name = "edahat_40"
        Me.edahat_40.Size = New System.Drawing.Size(215, 22)
        Me.edahat_40.TabIndex = 274
        Me.edahat_40.Text = "0"
        '
        'Button25
        '
        Me.Button25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.Maroon
        Me.Button25.ImageKey = "Extras-1-(52).png"
        Me.Button25.ImageList = Me.ImageList2
        Me.Button25.Location = New System.Drawing.Point(328, 79)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(32, 22)
        Me.Button25.TabIndex = 273
        Me.Button25.TabStop = False
        Me.Button25.UseVisualStyleBackColor = False
        '
        'edahat_5
        '
        Me.edahat_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_5.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_5.Location = New System.Drawing.Point(226, 79)
        Me.edahat_5.Name = "edahat_5"
        Me.edahat_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_5.Size = New System.Drawing.Size(101, 22)
        Me.edahat_5.TabIndex = 271
        Me.edahat_5.Text = "0"
        '
        'LabelControl99
        '
        Me.LabelControl99.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl99.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl99.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl99.Appearance.Options.UseFont = True
        Me.LabelControl99.Appearance.Options.UseForeColor = True
        Me.LabelControl99.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl99.Location = New System.Drawing.Point(368, 84)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl99.TabIndex = 269
        Me.LabelControl99.Text = "إلى حساب /"
        '
        'LabelControl100
        '
        Me.LabelControl100.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl100.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl100.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl100.Appearance.Options.UseFont = True
        Me.LabelControl100.Appearance.Options.UseForeColor = True
        Me.LabelControl100.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl100.Location = New System.Drawing.Point(370, 43)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl100.TabIndex = 250
        Me.LabelControl100.Text = "من حساب /"
        '
        'Button26
        '
        Me.Button26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.Maroon
        Me.Button26.ImageKey = "Extras-1-(52).png"
        Me.Button26.ImageList = Me.ImageList2
        Me.Button26.Location = New System.Drawing.Point(328, 38)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(32, 22)
        Me.Button26.TabIndex = 270
        Me.Button26.TabStop = False
        Me.Button26.UseVisualStyleBackColor = False
        '
        'edahat_4
        '
        Me.edahat_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_4.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_4.Location = New System.Drawing.Point(226, 38)
        Me.edahat_4.Name = "edahat_4"
        Me.edahat_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_4.Size = New System.Drawing.Size(101, 22)
        Me.edahat_4.TabIndex = 248
        Me.edahat_4.Text = "0"
        '
        'NavigationPage6
        '
        Me.NavigationPage6.Caption = "كشف جرد إفتتاحي البرنامج"
        Me.NavigationPage6.Controls.Add(Me.GroupBox10)
        Me.NavigationPage6.Image = CType(resources.GetObject("NavigationPage6.Image"), System.Drawing.Image)
        Me.NavigationPage6.Name = "NavigationPage6"
        Me.NavigationPage6.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage6.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.edahat_70)
        Me.GroupBox10.Controls.Add(Me.edahat_60)
        Me.GroupBox10.Controls.Add(Me.Button27)
        Me.GroupBox10.Controls.Add(Me.edahat_7)
        Me.GroupBox10.Controls.Add(Me.LabelControl101)
        Me.GroupBox10.Controls.Add(Me.LabelControl102)
        Me.GroupBox10.Controls.Add(Me.Button28)
        Me.GroupBox10.Controls.Add(Me.edahat_6)
        Me.GroupBox10.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(451, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(450, 116)
        Me.GroupBox10.TabIndex = 256
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "جرد افتتاحي البرنامج"
        '
        'edahat_70
        '
        Me.edahat_70.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_70.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_70.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_70.Appearance.Options.UseFont = True
        Me.edahat_70.Appearance.Options.UseForeColor = True
        Me.edahat_70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_70.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_70.Location = New System.Drawing.Point(7, 79)
        Me.edahat_70.Name = "edahat_70"
        Me.edahat_70.Size = New System.Drawing.Size(215, 22)
        Me.edahat_70.TabIndex = 275
        Me.edahat_70.Text = "0"
        '
        'edahat_60
        '
        Me.edahat_60.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_60.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_60.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_60.Appearance.Options.UseFont = True
        Me.edahat_60.Appearance.Options.UseForeColor = True
        Me.edahat_60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_60.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_60.Location = New System.Drawing.Point(7, 38)
        Me.edahat_60.Name = "edahat_60"
        Me.edahat_60.Size = New System.Drawing.Size(215, 22)
        Me.edahat_60.TabIndex = 274
        Me.edahat_60.Text = "0"
        '
        'Button27
        '
        Me.Button27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.Maroon
        Me.Button27.ImageKey = "Extras-1-(52).png"
        Me.Button27.ImageList = Me.ImageList2
        Me.Button27.Location = New System.Drawing.Point(328, 79)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(32, 22)
        Me.Button27.TabIndex = 273
        Me.Button27.TabStop = False
        Me.Button27.UseVisualStyleBackColor = False
        '
        'edahat_7
        '
        Me.edahat_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_7.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_7.Location = New System.Drawing.Point(226, 79)
        Me.edahat_7.Name = "edahat_7"
        Me.edahat_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_7.Size = New System.Drawing.Size(101, 22)
        Me.edahat_7.TabIndex = 271
        Me.edahat_7.Text = "0"
        '
        'LabelControl101
        '
        Me.LabelControl101.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl101.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl101.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl101.Appearance.Options.UseFont = True
        Me.LabelControl101.Appearance.Options.UseForeColor = True
        Me.LabelControl101.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl101.Location = New System.Drawing.Point(368, 84)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl101.TabIndex = 269
        Me.LabelControl101.Text = "إلى حساب /"
        '
        'LabelControl102
        '
        Me.LabelControl102.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl102.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl102.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl102.Appearance.Options.UseFont = True
        Me.LabelControl102.Appearance.Options.UseForeColor = True
        Me.LabelControl102.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl102.Location = New System.Drawing.Point(370, 43)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl102.TabIndex = 250
        Me.LabelControl102.Text = "من حساب /"
        '
        'Button28
        '
        Me.Button28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.ForeColor = System.Drawing.Color.Maroon
        Me.Button28.ImageKey = "Extras-1-(52).png"
        Me.Button28.ImageList = Me.ImageList2
        Me.Button28.Location = New System.Drawing.Point(328, 38)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(32, 22)
        Me.Button28.TabIndex = 270
        Me.Button28.TabStop = False
        Me.Button28.UseVisualStyleBackColor = False
        '
        'edahat_6
        '
        Me.edahat_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_6.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_6.Location = New System.Drawing.Point(226, 38)
        Me.edahat_6.Name = "edahat_6"
        Me.edahat_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_6.Size = New System.Drawing.Size(101, 22)
        Me.edahat_6.TabIndex = 248
        Me.edahat_6.Text = "0"
        '
        'NavigationPage8
        '
        Me.NavigationPage8.Caption = "كشف جرد إفتتاحي السنة المالية"
        Me.NavigationPage8.Controls.Add(Me.GroupBox11)
        Me.NavigationPage8.Image = CType(resources.GetObject("NavigationPage8.Image"), System.Drawing.Image)
        Me.NavigationPage8.Name = "NavigationPage8"
        Me.NavigationPage8.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage8.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.edahat_90)
        Me.GroupBox11.Controls.Add(Me.edahat_80)
        Me.GroupBox11.Controls.Add(Me.Button29)
        Me.GroupBox11.Controls.Add(Me.edahat_9)
        Me.GroupBox11.Controls.Add(Me.LabelControl103)
        Me.GroupBox11.Controls.Add(Me.LabelControl104)
        Me.GroupBox11.Controls.Add(Me.Button30)
        Me.GroupBox11.Controls.Add(Me.edahat_8)
        Me.GroupBox11.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(449, 16)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(450, 116)
        Me.GroupBox11.TabIndex = 256
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "جرد افتتاحي السنة المالية"
        '
        'edahat_90
        '
        Me.edahat_90.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_90.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_90.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_90.Appearance.Options.UseFont = True
        Me.edahat_90.Appearance.Options.UseForeColor = True
        Me.edahat_90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_90.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_90.Location = New System.Drawing.Point(7, 79)
        Me.edahat_90.Name = "edahat_90"
        Me.edahat_90.Size = New System.Drawing.Size(215, 22)
        Me.edahat_90.TabIndex = 275
        Me.edahat_90.Text = "0"
        '
        'edahat_80
        '
        Me.edahat_80.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_80.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_80.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_80.Appearance.Options.UseFont = True
        Me.edahat_80.Appearance.Options.UseForeColor = True
        Me.edahat_80.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_80.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_80.Location = New System.Drawing.Point(7, 38)
        Me.edahat_80.Name = "edahat_80"
        Me.edahat_80.Size = New System.Drawing.Size(215, 22)
        Me.edahat_80.TabIndex = 274
        Me.edahat_80.Text = "0"
        '
        'Button29
        '
        Me.Button29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.ForeColor = System.Drawing.Color.Maroon
        Me.Button29.ImageKey = "Extras-1-(52).png"
        Me.Button29.ImageList = Me.ImageList2
        Me.Button29.Location = New System.Drawing.Point(328, 79)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(32, 22)
        Me.Button29.TabIndex = 273
        Me.Button29.TabStop = False
        Me.Button29.UseVisualStyleBackColor = False
        '
        'edahat_9
        '
        Me.edahat_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_9.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_9.Location = New System.Drawing.Point(226, 79)
        Me.edahat_9.Name = "edahat_9"
        Me.edahat_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_9.Size = New System.Drawing.Size(101, 22)
        Me.edahat_9.TabIndex = 271
        Me.edahat_9.Text = "0"
        '
        'LabelControl103
        '
        Me.LabelControl103.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl103.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl103.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl103.Appearance.Options.UseFont = True
        Me.LabelControl103.Appearance.Options.UseForeColor = True
        Me.LabelControl103.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl103.Location = New System.Drawing.Point(368, 84)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl103.TabIndex = 269
        Me.LabelControl103.Text = "إلى حساب /"
        '
        'LabelControl104
        '
        Me.LabelControl104.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl104.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl104.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl104.Appearance.Options.UseFont = True
        Me.LabelControl104.Appearance.Options.UseForeColor = True
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl104.Location = New System.Drawing.Point(370, 43)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl104.TabIndex = 250
        Me.LabelControl104.Text = "من حساب /"
        '
        'Button30
        '
        Me.Button30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.ForeColor = System.Drawing.Color.Maroon
        Me.Button30.ImageKey = "Extras-1-(52).png"
        Me.Button30.ImageList = Me.ImageList2
        Me.Button30.Location = New System.Drawing.Point(328, 38)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(32, 22)
        Me.Button30.TabIndex = 270
        Me.Button30.TabStop = False
        Me.Button30.UseVisualStyleBackColor = False
        '
        'edahat_8
        '
        Me.edahat_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_8.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_8.Location = New System.Drawing.Point(226, 38)
        Me.edahat_8.Name = "edahat_8"
        Me.edahat_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_8.Size = New System.Drawing.Size(101, 22)
        Me.edahat_8.TabIndex = 248
        Me.edahat_8.Text = "0"
        '
        'NavigationPage9
        '
        Me.NavigationPage9.Caption = "كشف جرد إغلاق السنة المالية"
        Me.NavigationPage9.Controls.Add(Me.GroupBox12)
        Me.NavigationPage9.Image = CType(resources.GetObject("NavigationPage9.Image"), System.Drawing.Image)
        Me.NavigationPage9.Name = "NavigationPage9"
        Me.NavigationPage9.Properties.ShowMode = DevExpress.XtraBars.Navigation.ItemShowMode.ImageAndText
        Me.NavigationPage9.Size = New System.Drawing.Size(915, 463)
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.edahat_130)
        Me.GroupBox12.Controls.Add(Me.edahat_110)
        Me.GroupBox12.Controls.Add(Me.Button31)
        Me.GroupBox12.Controls.Add(Me.edahat_13)
        Me.GroupBox12.Controls.Add(Me.LabelControl109)
        Me.GroupBox12.Controls.Add(Me.LabelControl110)
        Me.GroupBox12.Controls.Add(Me.Button32)
        Me.GroupBox12.Controls.Add(Me.edahat_11)
        Me.GroupBox12.Controls.Add(Me.edahat_120)
        Me.GroupBox12.Controls.Add(Me.edahat_100)
        Me.GroupBox12.Controls.Add(Me.Button33)
        Me.GroupBox12.Controls.Add(Me.edahat_12)
        Me.GroupBox12.Controls.Add(Me.LabelControl111)
        Me.GroupBox12.Controls.Add(Me.LabelControl112)
        Me.GroupBox12.Controls.Add(Me.Button34)
        Me.GroupBox12.Controls.Add(Me.edahat_10)
        Me.GroupBox12.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(225, 23)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(669, 179)
        Me.GroupBox12.TabIndex = 257
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "جرد إغلاق السنة المالية"
        '
        'edahat_130
        '
        Me.edahat_130.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_130.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_130.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_130.Appearance.Options.UseFont = True
        Me.edahat_130.Appearance.Options.UseForeColor = True
        Me.edahat_130.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_130.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_130.Location = New System.Drawing.Point(226, 140)
        Me.edahat_130.Name = "edahat_130"
        Me.edahat_130.Size = New System.Drawing.Size(215, 22)
        Me.edahat_130.TabIndex = 283
        Me.edahat_130.Text = "0"
        '
        'edahat_110
        '
        Me.edahat_110.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_110.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_110.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_110.Appearance.Options.UseFont = True
        Me.edahat_110.Appearance.Options.UseForeColor = True
        Me.edahat_110.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_110.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_110.Location = New System.Drawing.Point(226, 68)
        Me.edahat_110.Name = "edahat_110"
        Me.edahat_110.Size = New System.Drawing.Size(215, 22)
        Me.edahat_110.TabIndex = 282
        Me.edahat_110.Text = "0"
        '
        'Button31
        '
        Me.Button31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button31.BackColor = System.Drawing.SystemColors.Control
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button31.ForeColor = System.Drawing.Color.Maroon
        Me.Button31.ImageKey = "Extras-1-(52).png"
        Me.Button31.ImageList = Me.ImageList2
        Me.Button31.Location = New System.Drawing.Point(547, 140)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(32, 22)
        Me.Button31.TabIndex = 281
        Me.Button31.TabStop = False
        Me.Button31.UseVisualStyleBackColor = False
        '
        'edahat_13
        '
        Me.edahat_13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_13.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_13.Location = New System.Drawing.Point(445, 140)
        Me.edahat_13.Name = "edahat_13"
        Me.edahat_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_13.Size = New System.Drawing.Size(101, 22)
        Me.edahat_13.TabIndex = 280
        Me.edahat_13.Text = "0"
        '
        'LabelControl109
        '
        Me.LabelControl109.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl109.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl109.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl109.Appearance.Options.UseFont = True
        Me.LabelControl109.Appearance.Options.UseForeColor = True
        Me.LabelControl109.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl109.Location = New System.Drawing.Point(587, 145)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl109.TabIndex = 278
        Me.LabelControl109.Text = "إلى حساب /"
        '
        'LabelControl110
        '
        Me.LabelControl110.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl110.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl110.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl110.Appearance.Options.UseFont = True
        Me.LabelControl110.Appearance.Options.UseForeColor = True
        Me.LabelControl110.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl110.Location = New System.Drawing.Point(589, 73)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl110.TabIndex = 277
        Me.LabelControl110.Text = "من حساب /"
        '
        'Button32
        '
        Me.Button32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.ForeColor = System.Drawing.Color.Maroon
        Me.Button32.ImageKey = "Extras-1-(52).png"
        Me.Button32.ImageList = Me.ImageList2
        Me.Button32.Location = New System.Drawing.Point(547, 68)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(32, 22)
        Me.Button32.TabIndex = 279
        Me.Button32.TabStop = False
        Me.Button32.UseVisualStyleBackColor = False
        '
        'edahat_11
        '
        Me.edahat_11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.edahat_11.ForeColor = System.Drawing.Color.Maroon
        Me.edahat_11.Location = New System.Drawing.Point(445, 68)
        Me.edahat_11.Name = "edahat_11"
        Me.edahat_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edahat_11.Size = New System.Drawing.Size(101, 22)
        Me.edahat_11.TabIndex = 276
        Me.edahat_11.Text = "0"
        '
        'edahat_120
        '
        Me.edahat_120.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edahat_120.Appearance.Font = New System.Drawing.Font("justagain Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edahat_120.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.edahat_120.Appearance.Options.UseFont = True
        Me.edahat_120.Appearance.Options.UseForeColor = True
        Me.edahat_120.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.edahat_120.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edahat_120.Location = New System.Drawing.Point(226, 109)
        Me.edahat_120.Name = "edahat_120"
        Me.edahat_120.Size = New System.Drawing.Size(215, 22)
    End Sub
End Class
