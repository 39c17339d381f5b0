<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kashf_h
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
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ac_code = New System.Windows.Forms.TextBox()
        Me.ac_name = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.report_kind = New System.Windows.Forms.TextBox()
        Me.to_date = New System.Windows.Forms.MaskedTextBox()
        Me.from_date = New System.Windows.Forms.MaskedTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ac_kind = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.ac_kind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label12.Location = New System.Drawing.Point(336, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 17)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "من تاريخ"
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.Location = New System.Drawing.Point(23, 183)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(113, 39)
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
        Me.Button9.Location = New System.Drawing.Point(191, 183)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(202, 39)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "عرض"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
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
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Text = "..."
        Me.Button1.Location = New System.Drawing.Point(124, 39)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(32, 24)
        Me.Button1.TabIndex = 174
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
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
        Me.ac_code.Size = New System.Drawing.Size(117, 24)
        Me.ac_code.TabIndex = 173
        Me.ac_code.TabStop = False
        '
        'ac_name
        '
        Me.ac_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name.BackColor = System.Drawing.SystemColors.Window
        Me.ac_name.Enabled = False
        Me.ac_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_name.Location = New System.Drawing.Point(160, 39)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Size = New System.Drawing.Size(235, 24)
        Me.ac_name.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(207, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 17)
        Me.Label1.TabIndex = 177
        Me.Label1.Text = "إلى تاريخ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.ac_kind)
        Me.GroupBox1.Controls.Add(Me.report_kind)
        Me.GroupBox1.Controls.Add(Me.to_date)
        Me.GroupBox1.Controls.Add(Me.from_date)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ac_name)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.ac_code)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(411, 247)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "معايير الكشف"
        '
        'report_kind
        '
        Me.report_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.report_kind.BackColor = System.Drawing.SystemColors.Window
        Me.report_kind.Enabled = False
        Me.report_kind.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.report_kind.Location = New System.Drawing.Point(23, 99)
        Me.report_kind.Name = "report_kind"
        Me.report_kind.Size = New System.Drawing.Size(47, 24)
        Me.report_kind.TabIndex = 178
        Me.report_kind.Visible = False
        '
        'to_date
        '
        Me.to_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.to_date.Location = New System.Drawing.Point(149, 99)
        Me.to_date.Mask = "00/00/0000"
        Me.to_date.Name = "to_date"
        Me.to_date.Size = New System.Drawing.Size(115, 24)
        Me.to_date.TabIndex = 2
        '
        'from_date
        '
        Me.from_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.from_date.Location = New System.Drawing.Point(278, 99)
        Me.from_date.Mask = "00/00/0000"
        Me.from_date.Name = "from_date"
        Me.from_date.Size = New System.Drawing.Size(115, 24)
        Me.from_date.TabIndex = 1
        '
        'ac_kind
        '
        Me.ac_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_kind.EditValue = "عميل"
        Me.ac_kind.Location = New System.Drawing.Point(149, 140)
        Me.ac_kind.Name = "ac_kind"
        Me.ac_kind.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ac_kind.Properties.Appearance.Options.UseBackColor = True
        Me.ac_kind.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ac_kind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("عميل", "عميل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مورد", "مورد")})
        Me.ac_kind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_kind.Size = New System.Drawing.Size(244, 28)
        Me.ac_kind.TabIndex = 179
        Me.ac_kind.TabStop = False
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
        'kashf_h_ac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(433, 297)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "kashf_h"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "كشف حساب عميل / مورد"
        CType(Me.ac_kind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents from_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents to_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents report_kind As System.Windows.Forms.TextBox
    Friend WithEvents ac_kind As DevExpress.XtraEditors.RadioGroup
End Class
