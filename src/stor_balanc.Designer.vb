<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class stor_balanc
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.stor_name0 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.k_code0 = New System.Windows.Forms.TextBox()
        Me.k_name0 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.k_unit_name0 = New System.Windows.Forms.TextBox()
        Me.zero0 = New System.Windows.Forms.CheckBox()
        Me.stor_id0 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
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
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.stor_name0)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.k_code0)
        Me.GroupBox1.Controls.Add(Me.k_name0)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.k_unit_name0)
        Me.GroupBox1.Controls.Add(Me.zero0)
        Me.GroupBox1.Controls.Add(Me.stor_id0)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Size = New System.Drawing.Size(470, 160)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "معايير التقرير"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(370, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "المخزن"
        '
        'stor_name0
        '
        Me.stor_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_name0.Location = New System.Drawing.Point(150, 26)
        Me.stor_name0.Name = "stor_name0"
        Me.stor_name0.FormattingEnabled = True
        Me.stor_name0.Size = New System.Drawing.Size(215, 24)
        Me.stor_name0.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(370, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "الصنف"
        '
        'k_code0
        '
        Me.k_code0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_code0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_code0.Location = New System.Drawing.Point(265, 60)
        Me.k_code0.Name = "k_code0"
        Me.k_code0.ReadOnly = True
        Me.k_code0.TabStop = False
        Me.k_code0.BackColor = System.Drawing.SystemColors.Control
        Me.k_code0.Size = New System.Drawing.Size(100, 24)
        Me.k_code0.TabIndex = 5
        '
        'k_name0
        '
        Me.k_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_name0.Location = New System.Drawing.Point(70, 60)
        Me.k_name0.Name = "k_name0"
        Me.k_name0.ReadOnly = True
        Me.k_name0.TabStop = False
        Me.k_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_name0.Size = New System.Drawing.Size(190, 24)
        Me.k_name0.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Button1.Location = New System.Drawing.Point(20, 60)
        Me.Button1.Name = "Button1"
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Size = New System.Drawing.Size(45, 24)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "..."
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label10.Location = New System.Drawing.Point(370, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Size = New System.Drawing.Size(90, 20)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "الوحدة"
        '
        'k_unit_name0
        '
        Me.k_unit_name0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_unit_name0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.k_unit_name0.Location = New System.Drawing.Point(265, 94)
        Me.k_unit_name0.Name = "k_unit_name0"
        Me.k_unit_name0.ReadOnly = True
        Me.k_unit_name0.TabStop = False
        Me.k_unit_name0.BackColor = System.Drawing.SystemColors.Control
        Me.k_unit_name0.Size = New System.Drawing.Size(100, 24)
        Me.k_unit_name0.TabIndex = 9
        '
        'zero0
        '
        Me.zero0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.zero0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.zero0.Location = New System.Drawing.Point(150, 126)
        Me.zero0.Name = "zero0"
        Me.zero0.Size = New System.Drawing.Size(215, 24)
        Me.zero0.TabIndex = 10
        Me.zero0.Text = "إظهار الأصناف ذات الرصيد صفر"
        '
        'stor_id0
        '
        Me.stor_id0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stor_id0.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.stor_id0.Location = New System.Drawing.Point(20, 126)
        Me.stor_id0.Name = "stor_id0"
        Me.stor_id0.TabStop = False
        Me.stor_id0.Visible = False
        Me.stor_id0.Size = New System.Drawing.Size(50, 24)
        Me.stor_id0.TabIndex = 11
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button9.Location = New System.Drawing.Point(280, 196)
        Me.Button9.Name = "Button9"
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Size = New System.Drawing.Size(200, 36)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "عرض"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button2.Location = New System.Drawing.Point(150, 196)
        Me.Button2.Name = "Button2"
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Size = New System.Drawing.Size(120, 36)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "مسح الصنف"
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button10.Location = New System.Drawing.Point(10, 196)
        Me.Button10.Name = "Button10"
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Size = New System.Drawing.Size(113, 36)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "إغلاق"
        '
        'stor_balanc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(490, 244)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button10)
        Me.Name = "stor_balanc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تقرير محتويات مخزن - الأرصدة الحالية"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents stor_name0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents k_code0 As System.Windows.Forms.TextBox
    Friend WithEvents k_name0 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents k_unit_name0 As System.Windows.Forms.TextBox
    Friend WithEvents zero0 As System.Windows.Forms.CheckBox
    Friend WithEvents stor_id0 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
