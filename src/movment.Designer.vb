<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class movment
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reng = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.reng2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.date_from = New System.Windows.Forms.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.date_to = New System.Windows.Forms.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.date_from_h = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.date_to_h = New System.Windows.Forms.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.stor_name0 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.haraka0 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.k_code0 = New System.Windows.Forms.TextBox()
        Me.k_name0 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.k_unit_name0 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.shohna0 = New System.Windows.Forms.TextBox()
        Me.haraka00 = New System.Windows.Forms.TextBox()
        Me.kind00 = New System.Windows.Forms.TextBox()
        Me.stor_id0 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Panel1.Size = New System.Drawing.Size(0, 20)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.reng)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.reng2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.date_from)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.date_to)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.date_from_h)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.date_to_h)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.stor_name0)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.haraka0)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.k_code0)
        Me.GroupBox1.Controls.Add(Me.k_name0)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.k_unit_name0)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.shohna0)
        Me.GroupBox1.Controls.Add(Me.haraka00)
        Me.GroupBox1.Controls.Add(Me.kind00)
        Me.GroupBox1.Controls.Add(Me.stor_id0)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Size = New System.Drawing.Size(520, 330)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "معايير التقرير"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(420, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "الفترة"
        '
        'reng
        '
        Me.reng.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.reng.Location = New System.Drawing.Point(290, 26)
        Me.reng.Name = "reng"
        Me.reng.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng.FormattingEnabled = True
        Me.reng.Size = New System.Drawing.Size(125, 24)
        Me.reng.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(200, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "هجري"
        '
        'reng2
        '
        Me.reng2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.reng2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.reng2.Location = New System.Drawing.Point(70, 26)
        Me.reng2.Name = "reng2"
        Me.reng2.Items.AddRange(New Object() {"من تاريخ", "اليوم", "الأمس", "الأسبوع الحالي", "الشهر الحالي", "العام الحالي", "العام السابق", "من البداية"})
        Me.reng2.FormattingEnabled = True
        Me.reng2.Size = New System.Drawing.Size(125, 24)
        Me.reng2.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(420, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "من تاريخ"
        '
        'date_from
        '
        Me.date_from.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_from.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_from.Location = New System.Drawing.Point(315, 60)
        Me.date_from.Name = "date_from"
        Me.date_from.Mask = "00/00/0000"
        Me.date_from.Size = New System.Drawing.Size(100, 24)
        Me.date_from.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(200, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "إلى تاريخ"
        '
        'date_to
        '
        Me.date_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_to.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_to.Location = New System.Drawing.Point(95, 60)
        Me.date_to.Name = "date_to"
        Me.date_to.Mask = "00/00/0000"
        Me.date_to.Size = New System.Drawing.Size(100, 24)
        Me.date_to.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(420, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "من تاريخ هـ"
        '
        'date_from_h
        '
        Me.date_from_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_from_h.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_from_h.Location = New System.Drawing.Point(315, 92)
        Me.date_from_h.Name = "date_from_h"
        Me.date_from_h.Mask = "00/00/0000"
        Me.date_from_h.Size = New System.Drawing.Size(100, 24)
        Me.date_from_h.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(200, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "إلى تاريخ هـ"
        '
        'date_to_h
        '
        Me.date_to_h.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.date_to_h.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.date_to_h.Location = New System.Drawing.Point(95, 92)
        Me.date_to_h.Name = "date_to_h"
        Me.date_to_h.Mask = "00/00/0000"
        Me.date_to_h.Size = New System.Drawing.Size(100, 24)
        Me.date_to_h.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(420, 128)
        Me.Label7.Name = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "المخزن"
        '
        'stor_name0
        '
        Me.stor_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_name0.Location = New System.Drawing.Point(200, 126)
        Me.stor_name0.Name = "stor_name0"
        Me.stor_name0.FormattingEnabled = True
        Me.stor_name0.Size = New System.Drawing.Size(215, 24)
        Me.stor_name0.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(420, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "الحركة"
        '
        'haraka0
        '
        Me.haraka0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.haraka0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.haraka0.Location = New System.Drawing.Point(200, 160)
        Me.haraka0.Name = "haraka0"
        Me.haraka0.FormattingEnabled = True
        Me.haraka0.Size = New System.Drawing.Size(215, 24)
        Me.haraka0.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(420, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "الصنف"
        '
        'k_code0
        '
        Me.k_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_code0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code0.Location = New System.Drawing.Point(315, 194)
        Me.k_code0.Name = "k_code0"
        Me.k_code0.ReadOnly = True
        Me.k_code0.TabStop = False
        Me.k_code0.BackColor = System.Drawing.SystemColors.Control
        Me.k_code0.Size = New System.Drawing.Size(100, 24)
        Me.k_code0.TabIndex = 19
        '
        'k_name0
        '
        Me.k_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_name0.Location = New System.Drawing.Point(70, 194)
        Me.k_name0.Name = "k_name0"
        Me.k_name0.ReadOnly = True
        Me.k_name0.TabStop = False
        Me.k_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_name0.Size = New System.Drawing.Size(240, 24)
        Me.k_name0.TabIndex = 20
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(20, 194)
        Me.Button1.Name = "Button1"
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Size = New System.Drawing.Size(45, 24)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "..."
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(420, 230)
        Me.Label10.Name = "Label10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "الوحدة"
        '
        'k_unit_name0
        '
        Me.k_unit_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_unit_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_unit_name0.Location = New System.Drawing.Point(315, 228)
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.ReadOnly = True
        Me.k_unit_name0.TabStop = False
        Me.k_unit_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_unit_name0.Size = New System.Drawing.Size(100, 24)
        Me.k_unit_name0.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label11.Location = New System.Drawing.Point(420, 264)
        Me.Label11.Name = "Label11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Size = New System.Drawing.Size(90, 20)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "رقم الشحنة"
        '
        'shohna0
        '
        Me.shohna0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shohna0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.shohna0.Location = New System.Drawing.Point(200, 262)
        Me.shohna0.Name = "shohna0"
        Me.shohna0.Size = New System.Drawing.Size(215, 24)
        Me.shohna0.TabIndex = 25
        '
        'haraka00
        '
        Me.haraka00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.haraka00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.haraka00.Location = New System.Drawing.Point(20, 296)
        Me.haraka00.Name = "haraka00"
        Me.haraka00.TabStop = False
        Me.haraka00.Visible = False
        Me.haraka00.Size = New System.Drawing.Size(50, 24)
        Me.haraka00.TabIndex = 26
        '
        'kind00
        '
        Me.kind00.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.kind00.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.kind00.Location = New System.Drawing.Point(80, 296)
        Me.kind00.Name = "kind00"
        Me.kind00.TabStop = False
        Me.kind00.Visible = False
        Me.kind00.Size = New System.Drawing.Size(50, 24)
        Me.kind00.TabIndex = 27
        '
        'stor_id0
        '
        Me.stor_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_id0.Location = New System.Drawing.Point(140, 296)
        Me.stor_id0.Name = "stor_id0"
        Me.stor_id0.TabStop = False
        Me.stor_id0.Visible = False
        Me.stor_id0.Size = New System.Drawing.Size(50, 24)
        Me.stor_id0.TabIndex = 28
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button9.Location = New System.Drawing.Point(330, 366)
        Me.Button9.Name = "Button9"
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Size = New System.Drawing.Size(200, 36)
        Me.Button9.TabIndex = 29
        Me.Button9.Text = "عرض"
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button10.Location = New System.Drawing.Point(10, 366)
        Me.Button10.Name = "Button10"
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Size = New System.Drawing.Size(113, 36)
        Me.Button10.TabIndex = 30
        Me.Button10.Text = "إغلاق"
        '
        'movment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(540, 414)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Name = "movment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تقرير حركة صنف - مخزن"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents reng As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents reng2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents date_from As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents date_to As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents date_from_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents date_to_h As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents stor_name0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents haraka0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents k_code0 As System.Windows.Forms.TextBox
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents shohna0 As System.Windows.Forms.TextBox
    Friend WithEvents haraka00 As System.Windows.Forms.TextBox
    Friend WithEvents kind00 As System.Windows.Forms.TextBox
    Friend WithEvents stor_id0 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
