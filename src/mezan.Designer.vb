<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mezan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mezan))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ac_code = New System.Windows.Forms.TextBox()
        Me.ac_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chek1 = New System.Windows.Forms.CheckBox()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.date_to = New System.Windows.Forms.MaskedTextBox()
        Me.date_from = New System.Windows.Forms.MaskedTextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ProgBar = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList1.Images.SetKeyName(1, "sheduled_task.png")
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(225, 77)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 17)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "من تاريخ"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(341, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 17)
        Me.Label2.TabIndex = 175
        Me.Label2.Text = "الحساب"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "bullet_arrow_right.png")
        '
        'ac_code
        '
        Me.ac_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code.BackColor = System.Drawing.SystemColors.Control
        Me.ac_code.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ac_code.Enabled = False
        Me.ac_code.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ac_code.Location = New System.Drawing.Point(6, 39)
        Me.ac_code.Multiline = True
        Me.ac_code.Name = "ac_code"
        Me.ac_code.Size = New System.Drawing.Size(97, 24)
        Me.ac_code.TabIndex = 173
        Me.ac_code.TabStop = False
        '
        'ac_name
        '
        Me.ac_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name.BackColor = System.Drawing.SystemColors.Window
        Me.ac_name.Enabled = False
        Me.ac_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_name.Location = New System.Drawing.Point(147, 39)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Size = New System.Drawing.Size(248, 24)
        Me.ac_name.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(131, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "إلى تاريخ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.ProgBar)
        Me.GroupBox1.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.chek1)
        Me.GroupBox1.Controls.Add(Me.reng)
        Me.GroupBox1.Controls.Add(Me.date_to)
        Me.GroupBox1.Controls.Add(Me.date_from)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ac_name)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ac_code)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(411, 452)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "المعايير"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"المستوى الأول", "المستوى الثاني", "المستوى الثالث", "المستوى الرابع", "المستوى الخامس"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(273, 156)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(120, 140)
        Me.CheckedListBox1.TabIndex = 247
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(54, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(342, 14)
        Me.Label3.TabIndex = 246
        Me.Label3.Text = "حدد المستوىات لعرض قائمة الدخل تستطيع تحديد أكثر من مستوى "
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 13.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(64, 341)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(334, 57)
        Me.Label6.TabIndex = 245
        Me.Label6.Text = "يقوم البرنامج بمعالجة كمية كبيرة من البيانات .. يستغرق بعض الوقت"
        '
        'chek1
        '
        Me.chek1.AutoSize = True
        Me.chek1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.chek1.Location = New System.Drawing.Point(227, 301)
        Me.chek1.Name = "chek1"
        Me.chek1.Size = New System.Drawing.Size(166, 21)
        Me.chek1.TabIndex = 231
        Me.chek1.Text = "الأرصدة الغير صفرية فقط"
        Me.chek1.UseVisualStyleBackColor = True
        '
        'reng
        '
        Me.reng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng.BackColor = System.Drawing.SystemColors.Control
        Me.reng.DisplayMember = "العام الحالي"
        Me.reng.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.reng.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.reng.FormattingEnabled = True
        Me.reng.ItemHeight = 14
        Me.reng.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng.Location = New System.Drawing.Point(287, 100)
        Me.reng.Name = "reng"
        Me.reng.Size = New System.Drawing.Size(106, 22)
        Me.reng.TabIndex = 179
        Me.reng.TabStop = False
        '
        'date_to
        '
        Me.date_to.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.date_to.Location = New System.Drawing.Point(98, 100)
        Me.date_to.Mask = "00/00/0000"
        Me.date_to.Name = "date_to"
        Me.date_to.Size = New System.Drawing.Size(90, 22)
        Me.date_to.TabIndex = 2
        '
        'date_from
        '
        Me.date_from.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.date_from.Location = New System.Drawing.Point(192, 100)
        Me.date_from.Mask = "00/00/0000"
        Me.date_from.Name = "date_from"
        Me.date_from.Size = New System.Drawing.Size(90, 22)
        Me.date_from.TabIndex = 1
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(28, 401)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(96, 39)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 1
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(264, 401)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(129, 39)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "عرض"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ImageKey = "bullet_arrow_right.png"
        Me.Button1.ImageList = Me.ImageList2
        Me.Button1.Location = New System.Drawing.Point(109, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 24)
        Me.Button1.TabIndex = 174
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(433, 20)
        Me.Panel1.TabIndex = 179
        '
        'ProgBar
        '
        Me.ProgBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgBar.Location = New System.Drawing.Point(6, 333)
        Me.ProgBar.Maximum = 8
        Me.ProgBar.Name = "ProgBar"
        Me.ProgBar.Size = New System.Drawing.Size(384, 10)
        Me.ProgBar.TabIndex = 248
        '
        'mezan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(433, 497)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mezan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ميزان مراجعة بالأرصدة"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ac_code As System.Windows.Forms.TextBox
    Friend WithEvents ac_name As System.Windows.Forms.TextBox
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents date_from As System.Windows.Forms.MaskedTextBox
    Friend WithEvents date_to As System.Windows.Forms.MaskedTextBox
    Friend WithEvents reng As System.Windows.Forms.ComboBox
    Friend WithEvents chek1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ProgBar As System.Windows.Forms.ProgressBar
End Class
