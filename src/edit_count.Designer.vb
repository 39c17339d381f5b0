<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class edit_count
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(edit_count))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.n_matlop = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.sf_sale = New System.Windows.Forms.TextBox()
        Me.n_sf_cost = New System.Windows.Forms.TextBox()
        Me.n_count = New System.Windows.Forms.TextBox()
        Me.cost = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.f = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.sf_total = New System.Windows.Forms.TextBox()
        Me.sf_cost = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.sf_count = New System.Windows.Forms.TextBox()
        Me.sf_b_total = New System.Windows.Forms.TextBox()
        Me.sf_a_total = New System.Windows.Forms.TextBox()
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
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(169, 345)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 42)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "موافق"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 3
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(9, 345)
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
        Me.Lbl1.Location = New System.Drawing.Point(19, 4)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(288, 41)
        Me.Lbl1.TabIndex = 167
        Me.Lbl1.Text = "1"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.n_matlop)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.sf_sale)
        Me.Panel2.Controls.Add(Me.n_sf_cost)
        Me.Panel2.Controls.Add(Me.n_count)
        Me.Panel2.Controls.Add(Me.cost)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.f)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.sf_total)
        Me.Panel2.Controls.Add(Me.sf_cost)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.sf_count)
        Me.Panel2.Location = New System.Drawing.Point(9, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 278)
        Me.Panel2.TabIndex = 0
        '
        'n_matlop
        '
        Me.n_matlop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.n_matlop.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.n_matlop.Location = New System.Drawing.Point(63, 41)
        Me.n_matlop.Name = "n_matlop"
        Me.n_matlop.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_matlop.Size = New System.Drawing.Size(178, 32)
        Me.n_matlop.TabIndex = 0
        Me.n_matlop.Text = "0"
        Me.n_matlop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label4.Location = New System.Drawing.Point(88, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 29)
        Me.Label4.TabIndex = 239
        Me.Label4.Text = "الكمية المطلوبة"
        '
        'sf_sale
        '
        Me.sf_sale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_sale.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.sf_sale.Location = New System.Drawing.Point(63, 241)
        Me.sf_sale.Name = "sf_sale"
        Me.sf_sale.ReadOnly = True
        Me.sf_sale.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_sale.Size = New System.Drawing.Size(178, 32)
        Me.sf_sale.TabIndex = 3
        Me.sf_sale.Text = "0"
        Me.sf_sale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'n_sf_cost
        '
        Me.n_sf_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.n_sf_cost.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.n_sf_cost.Location = New System.Drawing.Point(63, 178)
        Me.n_sf_cost.Name = "n_sf_cost"
        Me.n_sf_cost.ReadOnly = True
        Me.n_sf_cost.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_sf_cost.Size = New System.Drawing.Size(178, 32)
        Me.n_sf_cost.TabIndex = 2
        Me.n_sf_cost.Text = "0"
        Me.n_sf_cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'n_count
        '
        Me.n_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.n_count.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.n_count.Location = New System.Drawing.Point(63, 104)
        Me.n_count.Name = "n_count"
        Me.n_count.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.n_count.Size = New System.Drawing.Size(178, 32)
        Me.n_count.TabIndex = 1
        Me.n_count.Text = "0"
        Me.n_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cost
        '
        Me.cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cost.Enabled = False
        Me.cost.Location = New System.Drawing.Point(22, 53)
        Me.cost.Name = "cost"
        Me.cost.Size = New System.Drawing.Size(33, 20)
        Me.cost.TabIndex = 237
        Me.cost.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label3.Location = New System.Drawing.Point(116, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 29)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "التقديرية"
        '
        'f
        '
        Me.f.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f.Location = New System.Drawing.Point(16, 169)
        Me.f.Name = "f"
        Me.f.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f.Size = New System.Drawing.Size(39, 24)
        Me.f.TabIndex = 172
        Me.f.Text = "0"
        Me.f.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.f.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label2.Location = New System.Drawing.Point(120, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 29)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "التكلفة"
        '
        'sf_total
        '
        Me.sf_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_total.Location = New System.Drawing.Point(16, 139)
        Me.sf_total.Name = "sf_total"
        Me.sf_total.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_total.Size = New System.Drawing.Size(39, 24)
        Me.sf_total.TabIndex = 171
        Me.sf_total.Text = "0"
        Me.sf_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_total.Visible = False
        '
        'sf_cost
        '
        Me.sf_cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_cost.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_cost.Location = New System.Drawing.Point(16, 109)
        Me.sf_cost.Name = "sf_cost"
        Me.sf_cost.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_cost.Size = New System.Drawing.Size(39, 24)
        Me.sf_cost.TabIndex = 168
        Me.sf_cost.Text = "0"
        Me.sf_cost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_cost.Visible = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label1.Location = New System.Drawing.Point(94, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 29)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "تعديل الكمية"
        '
        'sf_count
        '
        Me.sf_count.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_count.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_count.Location = New System.Drawing.Point(16, 79)
        Me.sf_count.Name = "sf_count"
        Me.sf_count.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_count.Size = New System.Drawing.Size(39, 24)
        Me.sf_count.TabIndex = 167
        Me.sf_count.Text = "0"
        Me.sf_count.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_count.Visible = False
        '
        'sf_b_total
        '
        Me.sf_b_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_b_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_b_total.Location = New System.Drawing.Point(130, 4)
        Me.sf_b_total.Name = "sf_b_total"
        Me.sf_b_total.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_b_total.Size = New System.Drawing.Size(39, 24)
        Me.sf_b_total.TabIndex = 173
        Me.sf_b_total.Text = "0"
        Me.sf_b_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_b_total.Visible = False
        '
        'sf_a_total
        '
        Me.sf_a_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sf_a_total.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.sf_a_total.Location = New System.Drawing.Point(130, 28)
        Me.sf_a_total.Name = "sf_a_total"
        Me.sf_a_total.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.sf_a_total.Size = New System.Drawing.Size(39, 24)
        Me.sf_a_total.TabIndex = 236
        Me.sf_a_total.Text = "0"
        Me.sf_a_total.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sf_a_total.Visible = False
        '
        'edit_count
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(318, 399)
        Me.ControlBox = False
        Me.Controls.Add(Me.sf_a_total)
        Me.Controls.Add(Me.sf_b_total)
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
    Friend WithEvents sf_cost As System.Windows.Forms.TextBox
    Friend WithEvents sf_count As System.Windows.Forms.TextBox
    Friend WithEvents sf_total As System.Windows.Forms.TextBox
    Friend WithEvents f As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents n_sf_cost As System.Windows.Forms.TextBox
    Friend WithEvents sf_b_total As System.Windows.Forms.TextBox
    Friend WithEvents sf_a_total As System.Windows.Forms.TextBox
    Friend WithEvents cost As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sf_sale As System.Windows.Forms.TextBox
    Friend WithEvents n_matlop As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
