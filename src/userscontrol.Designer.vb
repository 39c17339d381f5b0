<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class userscontrol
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.hala2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.U_username = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.U_password = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.u_level = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.yyr = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.yr_List = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.u_a06 = New System.Windows.Forms.CheckBox()
        Me.u_a09 = New System.Windows.Forms.CheckBox()
        Me.u_B02 = New System.Windows.Forms.CheckBox()
        Me.u_b03 = New System.Windows.Forms.CheckBox()
        Me.u_B04 = New System.Windows.Forms.CheckBox()
        Me.u_b05 = New System.Windows.Forms.CheckBox()
        Me.u_b06 = New System.Windows.Forms.CheckBox()
        Me.u_b07 = New System.Windows.Forms.CheckBox()
        Me.u_b08 = New System.Windows.Forms.CheckBox()
        Me.u_B09 = New System.Windows.Forms.CheckBox()
        Me.u_c02 = New System.Windows.Forms.CheckBox()
        Me.u_s01 = New System.Windows.Forms.CheckBox()
        Me.u_s02 = New System.Windows.Forms.CheckBox()
        Me.u_s05 = New System.Windows.Forms.CheckBox()
        Me.u_s10 = New System.Windows.Forms.CheckBox()
        Me.u_s17 = New System.Windows.Forms.CheckBox()
        Me.u_oh_add = New System.Windows.Forms.CheckBox()
        Me.u_oh_edit = New System.Windows.Forms.CheckBox()
        Me.u_oh_dell = New System.Windows.Forms.CheckBox()
        Me.u_oh_rep = New System.Windows.Forms.CheckBox()
        Me.u_cost_view = New System.Windows.Forms.CheckBox()
        Me.u_reph_view = New System.Windows.Forms.CheckBox()
        Me.u_am_raseed = New System.Windows.Forms.CheckBox()
        Me.view_user2 = New System.Windows.Forms.CheckBox()
        Me.u_v_f4 = New System.Windows.Forms.CheckBox()
        Me.u_v_f5 = New System.Windows.Forms.CheckBox()
        Me.u_v_f_hala = New System.Windows.Forms.CheckBox()
        Me.v_chk2 = New System.Windows.Forms.CheckBox()
        Me.v_chk3 = New System.Windows.Forms.CheckBox()
        Me.tax_view0 = New System.Windows.Forms.CheckBox()
        Me.tax_view_a0 = New System.Windows.Forms.CheckBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.hala2)
        Me.Panel1.BackColor = System.Drawing.Color.SteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 36)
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
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(343, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(297, 36)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "المستخدمين والصلاحيات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(12, 44)
        Me.hala.Name = "hala"
        Me.hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.hala.Size = New System.Drawing.Size(47, 24)
        Me.hala.TabIndex = 0
        Me.hala.Text = "new"
        Me.hala.Visible = False
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(62, 44)
        Me.oto.Name = "oto"
        Me.oto.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.oto.Size = New System.Drawing.Size(47, 24)
        Me.oto.TabIndex = 1
        Me.oto.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(520, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 17)
        Me.Label2.TabIndex = 305
        Me.Label2.Text = "اسم المستخدم"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U_username
        '
        Me.U_username.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.U_username.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.U_username.Location = New System.Drawing.Point(317, 50)
        Me.U_username.Name = "U_username"
        Me.U_username.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.U_username.Size = New System.Drawing.Size(200, 24)
        Me.U_username.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(520, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 17)
        Me.Label3.TabIndex = 307
        Me.Label3.Text = "كلمة المرور"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'U_password
        '
        Me.U_password.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.U_password.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.U_password.Location = New System.Drawing.Point(317, 82)
        Me.U_password.Name = "U_password"
        Me.U_password.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.U_password.Size = New System.Drawing.Size(200, 24)
        Me.U_password.TabIndex = 3
        Me.U_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(520, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 17)
        Me.Label4.TabIndex = 309
        Me.Label4.Text = "المستوى"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'u_level
        '
        Me.u_level.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.u_level.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.u_level.Location = New System.Drawing.Point(317, 114)
        Me.u_level.Name = "u_level"
        Me.u_level.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_level.Size = New System.Drawing.Size(200, 24)
        Me.u_level.TabIndex = 4
        Me.u_level.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.u_level.Items.AddRange(New Object() {"مدير", "مستخدم"})
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(180, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 17)
        Me.Label5.TabIndex = 311
        Me.Label5.Text = "السنوات المسموحة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'yyr
        '
        Me.yyr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.yyr.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.yyr.Location = New System.Drawing.Point(110, 50)
        Me.yyr.Name = "yyr"
        Me.yyr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.yyr.Size = New System.Drawing.Size(67, 24)
        Me.yyr.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.Location = New System.Drawing.Point(12, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 40)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "إضافة"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'yr_List
        '
        Me.yr_List.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.yr_List.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.yr_List.ItemHeight = 16
        Me.yr_List.Location = New System.Drawing.Point(110, 80)
        Me.yr_List.Name = "yr_List"
        Me.yr_List.Size = New System.Drawing.Size(67, 68)
        Me.yr_List.TabIndex = 40
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button3.Location = New System.Drawing.Point(12, 92)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(92, 40)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "حذف"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tax_view_a0)
        Me.GroupBox1.Controls.Add(Me.tax_view0)
        Me.GroupBox1.Controls.Add(Me.v_chk3)
        Me.GroupBox1.Controls.Add(Me.v_chk2)
        Me.GroupBox1.Controls.Add(Me.u_v_f_hala)
        Me.GroupBox1.Controls.Add(Me.u_v_f5)
        Me.GroupBox1.Controls.Add(Me.u_v_f4)
        Me.GroupBox1.Controls.Add(Me.view_user2)
        Me.GroupBox1.Controls.Add(Me.u_am_raseed)
        Me.GroupBox1.Controls.Add(Me.u_reph_view)
        Me.GroupBox1.Controls.Add(Me.u_cost_view)
        Me.GroupBox1.Controls.Add(Me.u_oh_rep)
        Me.GroupBox1.Controls.Add(Me.u_oh_dell)
        Me.GroupBox1.Controls.Add(Me.u_oh_edit)
        Me.GroupBox1.Controls.Add(Me.u_oh_add)
        Me.GroupBox1.Controls.Add(Me.u_s17)
        Me.GroupBox1.Controls.Add(Me.u_s10)
        Me.GroupBox1.Controls.Add(Me.u_s05)
        Me.GroupBox1.Controls.Add(Me.u_s02)
        Me.GroupBox1.Controls.Add(Me.u_s01)
        Me.GroupBox1.Controls.Add(Me.u_c02)
        Me.GroupBox1.Controls.Add(Me.u_B09)
        Me.GroupBox1.Controls.Add(Me.u_b08)
        Me.GroupBox1.Controls.Add(Me.u_b07)
        Me.GroupBox1.Controls.Add(Me.u_b06)
        Me.GroupBox1.Controls.Add(Me.u_b05)
        Me.GroupBox1.Controls.Add(Me.u_B04)
        Me.GroupBox1.Controls.Add(Me.u_b03)
        Me.GroupBox1.Controls.Add(Me.u_B02)
        Me.GroupBox1.Controls.Add(Me.u_a09)
        Me.GroupBox1.Controls.Add(Me.u_a06)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 156)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(616, 310)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "الصلاحيات"
        '
        'u_a06
        '
        Me.u_a06.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_a06.Location = New System.Drawing.Point(406, 22)
        Me.u_a06.Name = "u_a06"
        Me.u_a06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_a06.Size = New System.Drawing.Size(195, 22)
        Me.u_a06.TabIndex = 8
        Me.u_a06.Text = "تصميم ملصقات الباركود"
        Me.u_a06.UseVisualStyleBackColor = True
        '
        'u_a09
        '
        Me.u_a09.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_a09.Location = New System.Drawing.Point(406, 48)
        Me.u_a09.Name = "u_a09"
        Me.u_a09.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_a09.Size = New System.Drawing.Size(195, 22)
        Me.u_a09.TabIndex = 9
        Me.u_a09.Text = "إدارة المستخدمين"
        Me.u_a09.UseVisualStyleBackColor = True
        '
        'u_B02
        '
        Me.u_B02.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_B02.Location = New System.Drawing.Point(406, 74)
        Me.u_B02.Name = "u_B02"
        Me.u_B02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_B02.Size = New System.Drawing.Size(195, 22)
        Me.u_B02.TabIndex = 10
        Me.u_B02.Text = "إضافة صنف جديد"
        Me.u_B02.UseVisualStyleBackColor = True
        '
        'u_b03
        '
        Me.u_b03.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_b03.Location = New System.Drawing.Point(406, 100)
        Me.u_b03.Name = "u_b03"
        Me.u_b03.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_b03.Size = New System.Drawing.Size(195, 22)
        Me.u_b03.TabIndex = 11
        Me.u_b03.Text = "تعديل صنف"
        Me.u_b03.UseVisualStyleBackColor = True
        '
        'u_B04
        '
        Me.u_B04.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_B04.Location = New System.Drawing.Point(406, 126)
        Me.u_B04.Name = "u_B04"
        Me.u_B04.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_B04.Size = New System.Drawing.Size(195, 22)
        Me.u_B04.TabIndex = 12
        Me.u_B04.Text = "حذف صنف"
        Me.u_B04.UseVisualStyleBackColor = True
        '
        'u_b05
        '
        Me.u_b05.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_b05.Location = New System.Drawing.Point(406, 152)
        Me.u_b05.Name = "u_b05"
        Me.u_b05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_b05.Size = New System.Drawing.Size(195, 22)
        Me.u_b05.TabIndex = 13
        Me.u_b05.Text = "حركة صنف"
        Me.u_b05.UseVisualStyleBackColor = True
        '
        'u_b06
        '
        Me.u_b06.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_b06.Location = New System.Drawing.Point(406, 178)
        Me.u_b06.Name = "u_b06"
        Me.u_b06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_b06.Size = New System.Drawing.Size(195, 22)
        Me.u_b06.TabIndex = 14
        Me.u_b06.Text = "أرصدة المخازن"
        Me.u_b06.UseVisualStyleBackColor = True
        '
        'u_b07
        '
        Me.u_b07.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_b07.Location = New System.Drawing.Point(406, 204)
        Me.u_b07.Name = "u_b07"
        Me.u_b07.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_b07.Size = New System.Drawing.Size(195, 22)
        Me.u_b07.TabIndex = 15
        Me.u_b07.Text = "حركة مخزن"
        Me.u_b07.UseVisualStyleBackColor = True
        '
        'u_b08
        '
        Me.u_b08.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_b08.Location = New System.Drawing.Point(406, 230)
        Me.u_b08.Name = "u_b08"
        Me.u_b08.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_b08.Size = New System.Drawing.Size(195, 22)
        Me.u_b08.TabIndex = 16
        Me.u_b08.Text = "تعديل أسعار البيع"
        Me.u_b08.UseVisualStyleBackColor = True
        '
        'u_B09
        '
        Me.u_B09.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_B09.Location = New System.Drawing.Point(406, 256)
        Me.u_B09.Name = "u_B09"
        Me.u_B09.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_B09.Size = New System.Drawing.Size(195, 22)
        Me.u_B09.TabIndex = 17
        Me.u_B09.Text = "طباعة ملصقات الباركود"
        Me.u_B09.UseVisualStyleBackColor = True
        '
        'u_c02
        '
        Me.u_c02.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_c02.Location = New System.Drawing.Point(406, 282)
        Me.u_c02.Name = "u_c02"
        Me.u_c02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_c02.Size = New System.Drawing.Size(195, 22)
        Me.u_c02.TabIndex = 18
        Me.u_c02.Text = "إضافة حساب جديد"
        Me.u_c02.UseVisualStyleBackColor = True
        '
        'u_s01
        '
        Me.u_s01.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_s01.Location = New System.Drawing.Point(206, 22)
        Me.u_s01.Name = "u_s01"
        Me.u_s01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_s01.Size = New System.Drawing.Size(195, 22)
        Me.u_s01.TabIndex = 19
        Me.u_s01.Text = "سندات الصرف"
        Me.u_s01.UseVisualStyleBackColor = True
        '
        'u_s02
        '
        Me.u_s02.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_s02.Location = New System.Drawing.Point(206, 48)
        Me.u_s02.Name = "u_s02"
        Me.u_s02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_s02.Size = New System.Drawing.Size(195, 22)
        Me.u_s02.TabIndex = 20
        Me.u_s02.Text = "صرف عهدة"
        Me.u_s02.UseVisualStyleBackColor = True
        '
        'u_s05
        '
        Me.u_s05.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_s05.Location = New System.Drawing.Point(206, 74)
        Me.u_s05.Name = "u_s05"
        Me.u_s05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_s05.Size = New System.Drawing.Size(195, 22)
        Me.u_s05.TabIndex = 21
        Me.u_s05.Text = "سندات الإضافة"
        Me.u_s05.UseVisualStyleBackColor = True
        '
        'u_s10
        '
        Me.u_s10.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_s10.Location = New System.Drawing.Point(206, 100)
        Me.u_s10.Name = "u_s10"
        Me.u_s10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_s10.Size = New System.Drawing.Size(195, 22)
        Me.u_s10.TabIndex = 22
        Me.u_s10.Text = "إرجاع عهدة"
        Me.u_s10.UseVisualStyleBackColor = True
        '
        'u_s17
        '
        Me.u_s17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_s17.Location = New System.Drawing.Point(206, 126)
        Me.u_s17.Name = "u_s17"
        Me.u_s17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_s17.Size = New System.Drawing.Size(195, 22)
        Me.u_s17.TabIndex = 23
        Me.u_s17.Text = "طلبات الصرف"
        Me.u_s17.UseVisualStyleBackColor = True
        '
        'u_oh_add
        '
        Me.u_oh_add.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_oh_add.Location = New System.Drawing.Point(206, 152)
        Me.u_oh_add.Name = "u_oh_add"
        Me.u_oh_add.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_oh_add.Size = New System.Drawing.Size(195, 22)
        Me.u_oh_add.TabIndex = 24
        Me.u_oh_add.Text = "إضافة موظف"
        Me.u_oh_add.UseVisualStyleBackColor = True
        '
        'u_oh_edit
        '
        Me.u_oh_edit.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_oh_edit.Location = New System.Drawing.Point(206, 178)
        Me.u_oh_edit.Name = "u_oh_edit"
        Me.u_oh_edit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_oh_edit.Size = New System.Drawing.Size(195, 22)
        Me.u_oh_edit.TabIndex = 25
        Me.u_oh_edit.Text = "تعديل موظف"
        Me.u_oh_edit.UseVisualStyleBackColor = True
        '
        'u_oh_dell
        '
        Me.u_oh_dell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_oh_dell.Location = New System.Drawing.Point(206, 204)
        Me.u_oh_dell.Name = "u_oh_dell"
        Me.u_oh_dell.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_oh_dell.Size = New System.Drawing.Size(195, 22)
        Me.u_oh_dell.TabIndex = 26
        Me.u_oh_dell.Text = "حذف موظف"
        Me.u_oh_dell.UseVisualStyleBackColor = True
        '
        'u_oh_rep
        '
        Me.u_oh_rep.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_oh_rep.Location = New System.Drawing.Point(206, 230)
        Me.u_oh_rep.Name = "u_oh_rep"
        Me.u_oh_rep.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_oh_rep.Size = New System.Drawing.Size(195, 22)
        Me.u_oh_rep.TabIndex = 27
        Me.u_oh_rep.Text = "تقارير العهد"
        Me.u_oh_rep.UseVisualStyleBackColor = True
        '
        'u_cost_view
        '
        Me.u_cost_view.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_cost_view.Location = New System.Drawing.Point(206, 256)
        Me.u_cost_view.Name = "u_cost_view"
        Me.u_cost_view.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_cost_view.Size = New System.Drawing.Size(195, 22)
        Me.u_cost_view.TabIndex = 28
        Me.u_cost_view.Text = "عرض التكلفة"
        Me.u_cost_view.UseVisualStyleBackColor = True
        '
        'u_reph_view
        '
        Me.u_reph_view.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_reph_view.Location = New System.Drawing.Point(206, 282)
        Me.u_reph_view.Name = "u_reph_view"
        Me.u_reph_view.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_reph_view.Size = New System.Drawing.Size(195, 22)
        Me.u_reph_view.TabIndex = 29
        Me.u_reph_view.Text = "عرض الربح"
        Me.u_reph_view.UseVisualStyleBackColor = True
        '
        'u_am_raseed
        '
        Me.u_am_raseed.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_am_raseed.Location = New System.Drawing.Point(6, 22)
        Me.u_am_raseed.Name = "u_am_raseed"
        Me.u_am_raseed.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_am_raseed.Size = New System.Drawing.Size(195, 22)
        Me.u_am_raseed.TabIndex = 30
        Me.u_am_raseed.Text = "عرض رصيد العميل"
        Me.u_am_raseed.UseVisualStyleBackColor = True
        '
        'view_user2
        '
        Me.view_user2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.view_user2.Location = New System.Drawing.Point(6, 48)
        Me.view_user2.Name = "view_user2"
        Me.view_user2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.view_user2.Size = New System.Drawing.Size(195, 22)
        Me.view_user2.TabIndex = 31
        Me.view_user2.Text = "إعدادات المستخدم في السندات"
        Me.view_user2.UseVisualStyleBackColor = True
        '
        'u_v_f4
        '
        Me.u_v_f4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_v_f4.Location = New System.Drawing.Point(6, 74)
        Me.u_v_f4.Name = "u_v_f4"
        Me.u_v_f4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_v_f4.Size = New System.Drawing.Size(195, 22)
        Me.u_v_f4.TabIndex = 32
        Me.u_v_f4.Text = "عرض نسبة الخصم"
        Me.u_v_f4.UseVisualStyleBackColor = True
        '
        'u_v_f5
        '
        Me.u_v_f5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_v_f5.Location = New System.Drawing.Point(6, 100)
        Me.u_v_f5.Name = "u_v_f5"
        Me.u_v_f5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_v_f5.Size = New System.Drawing.Size(195, 22)
        Me.u_v_f5.TabIndex = 33
        Me.u_v_f5.Text = "عرض قيمة الخصم"
        Me.u_v_f5.UseVisualStyleBackColor = True
        '
        'u_v_f_hala
        '
        Me.u_v_f_hala.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.u_v_f_hala.Location = New System.Drawing.Point(6, 126)
        Me.u_v_f_hala.Name = "u_v_f_hala"
        Me.u_v_f_hala.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.u_v_f_hala.Size = New System.Drawing.Size(195, 22)
        Me.u_v_f_hala.TabIndex = 34
        Me.u_v_f_hala.Text = "عرض حالة السند"
        Me.u_v_f_hala.UseVisualStyleBackColor = True
        '
        'v_chk2
        '
        Me.v_chk2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.v_chk2.Location = New System.Drawing.Point(6, 152)
        Me.v_chk2.Name = "v_chk2"
        Me.v_chk2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.v_chk2.Size = New System.Drawing.Size(195, 22)
        Me.v_chk2.TabIndex = 35
        Me.v_chk2.Text = "خصائص الصنف عند الإضافة"
        Me.v_chk2.UseVisualStyleBackColor = True
        '
        'v_chk3
        '
        Me.v_chk3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.v_chk3.Location = New System.Drawing.Point(6, 178)
        Me.v_chk3.Name = "v_chk3"
        Me.v_chk3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.v_chk3.Size = New System.Drawing.Size(195, 22)
        Me.v_chk3.TabIndex = 36
        Me.v_chk3.Text = "آخر سعر للعميل"
        Me.v_chk3.UseVisualStyleBackColor = True
        '
        'tax_view0
        '
        Me.tax_view0.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_view0.Location = New System.Drawing.Point(6, 204)
        Me.tax_view0.Name = "tax_view0"
        Me.tax_view0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tax_view0.Size = New System.Drawing.Size(195, 22)
        Me.tax_view0.TabIndex = 37
        Me.tax_view0.Text = "عرض إجمالي الضريبة"
        Me.tax_view0.UseVisualStyleBackColor = True
        '
        'tax_view_a0
        '
        Me.tax_view_a0.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.tax_view_a0.Location = New System.Drawing.Point(6, 230)
        Me.tax_view_a0.Name = "tax_view_a0"
        Me.tax_view_a0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tax_view_a0.Size = New System.Drawing.Size(195, 22)
        Me.tax_view_a0.TabIndex = 38
        Me.tax_view_a0.Text = "عرض عمود الضريبة"
        Me.tax_view_a0.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button17.Location = New System.Drawing.Point(515, 480)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(113, 40)
        Me.Button17.TabIndex = 39
        Me.Button17.Text = "حفظ"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.Location = New System.Drawing.Point(340, 480)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(170, 40)
        Me.Button2.Enabled = False
        Me.Button2.TabIndex = 40
        Me.Button2.Text = "إعدادات المستخدم"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button5.Location = New System.Drawing.Point(12, 480)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(113, 40)
        Me.Button5.TabIndex = 41
        Me.Button5.Text = "إغلاق"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'userscontrol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 540)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.yr_List)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.yyr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.u_level)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.U_password)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.U_username)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.oto)
        Me.Controls.Add(Me.hala)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "userscontrol"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "المستخدمين والصلاحيات"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents U_username As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents U_password As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents u_level As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents yyr As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents yr_List As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents u_a06 As System.Windows.Forms.CheckBox
    Friend WithEvents u_a09 As System.Windows.Forms.CheckBox
    Friend WithEvents u_B02 As System.Windows.Forms.CheckBox
    Friend WithEvents u_b03 As System.Windows.Forms.CheckBox
    Friend WithEvents u_B04 As System.Windows.Forms.CheckBox
    Friend WithEvents u_b05 As System.Windows.Forms.CheckBox
    Friend WithEvents u_b06 As System.Windows.Forms.CheckBox
    Friend WithEvents u_b07 As System.Windows.Forms.CheckBox
    Friend WithEvents u_b08 As System.Windows.Forms.CheckBox
    Friend WithEvents u_B09 As System.Windows.Forms.CheckBox
    Friend WithEvents u_c02 As System.Windows.Forms.CheckBox
    Friend WithEvents u_s01 As System.Windows.Forms.CheckBox
    Friend WithEvents u_s02 As System.Windows.Forms.CheckBox
    Friend WithEvents u_s05 As System.Windows.Forms.CheckBox
    Friend WithEvents u_s10 As System.Windows.Forms.CheckBox
    Friend WithEvents u_s17 As System.Windows.Forms.CheckBox
    Friend WithEvents u_oh_add As System.Windows.Forms.CheckBox
    Friend WithEvents u_oh_edit As System.Windows.Forms.CheckBox
    Friend WithEvents u_oh_dell As System.Windows.Forms.CheckBox
    Friend WithEvents u_oh_rep As System.Windows.Forms.CheckBox
    Friend WithEvents u_cost_view As System.Windows.Forms.CheckBox
    Friend WithEvents u_reph_view As System.Windows.Forms.CheckBox
    Friend WithEvents u_am_raseed As System.Windows.Forms.CheckBox
    Friend WithEvents view_user2 As System.Windows.Forms.CheckBox
    Friend WithEvents u_v_f4 As System.Windows.Forms.CheckBox
    Friend WithEvents u_v_f5 As System.Windows.Forms.CheckBox
    Friend WithEvents u_v_f_hala As System.Windows.Forms.CheckBox
    Friend WithEvents v_chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents v_chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents tax_view0 As System.Windows.Forms.CheckBox
    Friend WithEvents tax_view_a0 As System.Windows.Forms.CheckBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
