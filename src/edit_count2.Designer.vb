<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class edit_count2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(edit_count2))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.k_khasm0_c = New System.Windows.Forms.TextBox()
        Me.k_khasm0 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.n_price = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.n_count = New System.Windows.Forms.TextBox()
        Me.sf_sale = New System.Windows.Forms.TextBox()
        Me.sf_count = New System.Windows.Forms.TextBox()
        Me.sf_total = New System.Windows.Forms.TextBox()
        Me.f = New System.Windows.Forms.TextBox()
        Me.sf_b_total = New System.Windows.Forms.TextBox()
        Me.sf_tax = New System.Windows.Forms.TextBox()
        Me.k_tax_valu = New System.Windows.Forms.TextBox()
        Me.k_tax = New System.Windows.Forms.CheckBox()
        Me.sf_a_total = New System.Windows.Forms.TextBox()
        Me.cost = New System.Windows.Forms.TextBox()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check2.png")
        Me.ImageList1.Images.SetKeyName(1, "Shutdown-4823.png")
        Me.ImageList1.Images.SetKeyName(2, "undo (2).png")
        Me.ImageList1.Images.SetKeyName(3, "undo.png")
        Me.ImageList1.Images.SetKeyName(4, "One Way Transition-32.png")
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(394, 345)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 42)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "موافق"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 3
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 345)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(140, 42)
        Me.Button10.TabIndex = 13
        Me.Button10.Text = "تراجع"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Lbl1
        '
        Me.Lbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        Me.Lbl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Lbl1.Location = New System.Drawing.Point(244, 4)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(288, 41)
        Me.Lbl1.TabIndex = 167
        Me.Lbl1.Text = "1"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.k_khasm0_c)
        Me.Panel2.Controls.Add(Me.k_khasm0)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.n_price)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.n_count)
        Me.Panel2.Location = New System.Drawing.Point(12, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(522, 278)
        Me.Panel2.TabIndex = 0
        '
        'Button14
        '
        Me.Button14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.Font = New System.Drawing.Font("justagain DIN", 9.749999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Maroon
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button14.ImageIndex = 4
        Me.Button14.ImageList = Me.ImageList1
        Me.Button14.Location = New System.Drawing.Point(29, 109)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(184, 35)
        Me.Button14.TabIndex = 239
        Me.Button14.TabStop = False
        Me.Button14.Text = "اجعل السعر شامل الضريبة"
        Me.Button14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 17.0!)
        Me.Label12.Location = New System.Drawing.Point(61, 197)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 34)
        Me.Label12.TabIndex = 238
        Me.Label12.Text = "أو قيمة الخصم"
        '
        'k_khasm0_c
        '
        Me.k_khasm0_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_khasm0_c.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.k_khasm0_c.Location = New System.Drawing.Point(29, 231)
        Me.k_khasm0_c.Name = "k_khasm0_c"
        Me.k_khasm0_c.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_khasm0_c.Size = New System.Drawing.Size(218, 40)
        Me.k_khasm0_c.TabIndex = 235
        Me.k_khasm0_c.Text = "0"
        Me.k_khasm0_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'k_khasm0
        '
        Me.k_khasm0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.k_khasm0.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.k_khasm0.Location = New System.Drawing.Point(285, 231)
        Me.k_khasm0.Name = "k_khasm0"
        Me.k_khasm0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.k_khasm0.Size = New System.Drawing.Size(218, 40)
        Me.k_khasm0.TabIndex = 236
        Me.k_khasm0.Text = "0"
        Me.k_khasm0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("justagain DIN", 17.0!)
        Me.Label6.Location = New System.Drawing.Point(307, 197)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(163, 34)
        Me.Label6.TabIndex = 237
        Me.Label6.Text = "أدخل نسبة الخصم"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 17.0!)
        Me.Label2.Location = New System.Drawing.Point(341, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 34)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "ادخل السعر الجديد"
        '
        'n_price
        '
        Me.n_price.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.n_price.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.n_price.Location = New System.Drawing.Point(29, 147)
        Me.n_price.Name = "n_price"
        Me.n_price.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_price.Size = New System.Drawing.Size(474, 40)
        Me.n_price.TabIndex = 1
        Me.n_price.Text = "0"
        Me.n_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 17.0!)
        Me.Label1.Location = New System.Drawing.Point(325, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 34)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "أدخل الكمية الجديدة"
        '
        'n_count
        '
        Me.n_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.n_count.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.n_count.Location = New System.Drawing.Point(29, 53)
        Me.n_count.Name = "n_count"
        Me.n_count.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_count.Size = New System.Drawing.Size(474, 40)
        Me.n_count.TabIndex = 0
        Me.n_count.Text = "0"
        Me.n_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sf_sale
        '
        Me.sf_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_sale.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_sale.Location = New System.Drawing.Point(175, 3)
        Me.sf_sale.Name = "sf_sale"
        Me.sf_sale.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_sale.Size = New System.Drawing.Size(39, 24)
        Me.sf_sale.TabIndex = 168
        Me.sf_sale.Text = "0"
        Me.sf_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_sale.Visible = False
        '
        'sf_count
        '
        Me.sf_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_count.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_count.Location = New System.Drawing.Point(220, 3)
        Me.sf_count.Name = "sf_count"
        Me.sf_count.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_count.Size = New System.Drawing.Size(39, 24)
        Me.sf_count.TabIndex = 167
        Me.sf_count.Text = "0"
        Me.sf_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_count.Visible = False
        '
        'sf_total
        '
        Me.sf_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_total.Location = New System.Drawing.Point(130, 3)
        Me.sf_total.Name = "sf_total"
        Me.sf_total.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_total.Size = New System.Drawing.Size(39, 24)
        Me.sf_total.TabIndex = 171
        Me.sf_total.Text = "0"
        Me.sf_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_total.Visible = False
        '
        'f
        '
        Me.f.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f.Location = New System.Drawing.Point(85, 3)
        Me.f.Name = "f"
        Me.f.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f.Size = New System.Drawing.Size(39, 24)
        Me.f.TabIndex = 172
        Me.f.Text = "0"
        Me.f.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.f.Visible = False
        '
        'sf_b_total
        '
        Me.sf_b_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_b_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_b_total.Location = New System.Drawing.Point(355, 4)
        Me.sf_b_total.Name = "sf_b_total"
        Me.sf_b_total.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_b_total.Size = New System.Drawing.Size(39, 24)
        Me.sf_b_total.TabIndex = 173
        Me.sf_b_total.Text = "0"
        Me.sf_b_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_b_total.Visible = False
        '
        'sf_tax
        '
        Me.sf_tax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_tax.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_tax.Location = New System.Drawing.Point(400, 4)
        Me.sf_tax.Name = "sf_tax"
        Me.sf_tax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_tax.Size = New System.Drawing.Size(39, 24)
        Me.sf_tax.TabIndex = 174
        Me.sf_tax.Text = "0"
        Me.sf_tax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_tax.Visible = False
        '
        'k_tax_valu
        '
        Me.k_tax_valu.Location = New System.Drawing.Point(36, 6)
        Me.k_tax_valu.Name = "k_tax_valu"
        Me.k_tax_valu.Size = New System.Drawing.Size(43, 20)
        Me.k_tax_valu.TabIndex = 234
        Me.k_tax_valu.Visible = False
        '
        'k_tax
        '
        Me.k_tax.AutoSize = True
        Me.k_tax.Location = New System.Drawing.Point(73, 28)
        Me.k_tax.Name = "k_tax"
        Me.k_tax.Size = New System.Drawing.Size(79, 17)
        Me.k_tax.TabIndex = 235
        Me.k_tax.Text = "CheckBox1"
        Me.k_tax.UseVisualStyleBackColor = True
        Me.k_tax.Visible = False
        '
        'sf_a_total
        '
        Me.sf_a_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_a_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_a_total.Location = New System.Drawing.Point(355, 28)
        Me.sf_a_total.Name = "sf_a_total"
        Me.sf_a_total.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_a_total.Size = New System.Drawing.Size(39, 24)
        Me.sf_a_total.TabIndex = 236
        Me.sf_a_total.Text = "0"
        Me.sf_a_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_a_total.Visible = False
        '
        'cost
        '
        Me.cost.Enabled = False
        Me.cost.Location = New System.Drawing.Point(158, 26)
        Me.cost.Name = "cost"
        Me.cost.Size = New System.Drawing.Size(94, 20)
        Me.cost.TabIndex = 237
        Me.cost.Visible = False
        '
        'edit_count2
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(543, 399)
        Me.ControlBox = False
        Me.Controls.Add(Me.cost)
        Me.Controls.Add(Me.sf_a_total)
        Me.Controls.Add(Me.k_tax_valu)
        Me.Controls.Add(Me.k_tax)
        Me.Controls.Add(Me.sf_tax)
        Me.Controls.Add(Me.sf_b_total)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.sf_total)
        Me.Controls.Add(Me.sf_sale)
        Me.Controls.Add(Me.sf_count)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Lbl1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "edit_count"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعديل الكمية"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents n_count As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sf_sale As System.Windows.Forms.TextBox
    Friend WithEvents sf_count As System.Windows.Forms.TextBox
    Friend WithEvents sf_total As System.Windows.Forms.TextBox
    Friend WithEvents f As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents n_price As System.Windows.Forms.TextBox
    Friend WithEvents sf_b_total As System.Windows.Forms.TextBox
    Friend WithEvents sf_tax As System.Windows.Forms.TextBox
    Friend WithEvents k_tax_valu As System.Windows.Forms.TextBox
    Friend WithEvents k_tax As System.Windows.Forms.CheckBox
    Friend WithEvents sf_a_total As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents k_khasm0_c As System.Windows.Forms.TextBox
    Friend WithEvents k_khasm0 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents cost As System.Windows.Forms.TextBox
End Class
