<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_edafi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_edafi))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.esh_estlam_date = New System.Windows.Forms.TextBox()
        Me.esh_estlam_nom = New System.Windows.Forms.TextBox()
        Me.moaina_date = New System.Windows.Forms.TextBox()
        Me.moaina_nom = New System.Windows.Forms.TextBox()
        Me.shahn_date = New System.Windows.Forms.TextBox()
        Me.shahn_nom = New System.Windows.Forms.TextBox()
        Me.amr_shera_date = New System.Windows.Forms.TextBox()
        Me.amr_shera_nom = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "check2.png")
        Me.ImageList1.Images.SetKeyName(1, "Shutdown-4823.png")
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(198, 288)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(150, 42)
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
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 1
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(12, 288)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(93, 42)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "إغلاق"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.esh_estlam_date)
        Me.Panel3.Controls.Add(Me.esh_estlam_nom)
        Me.Panel3.Controls.Add(Me.moaina_date)
        Me.Panel3.Controls.Add(Me.moaina_nom)
        Me.Panel3.Controls.Add(Me.shahn_date)
        Me.Panel3.Controls.Add(Me.shahn_nom)
        Me.Panel3.Controls.Add(Me.amr_shera_date)
        Me.Panel3.Controls.Add(Me.amr_shera_nom)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(12, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(350, 266)
        Me.Panel3.TabIndex = 0
        Me.Panel3.TabStop = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(215, 239)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 14)
        Me.Label6.TabIndex = 292
        Me.Label6.Text = "وتاريخ"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(215, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 14)
        Me.Label7.TabIndex = 291
        Me.Label7.Text = "إشعار استلام مؤقت رقم"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(216, 185)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(34, 14)
        Me.Label8.TabIndex = 290
        Me.Label8.Text = "وتاريخ"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(216, 158)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 14)
        Me.Label9.TabIndex = 289
        Me.Label9.Text = "محضر معاينة رقم"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(216, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 14)
        Me.Label3.TabIndex = 288
        Me.Label3.Text = "وتاريخ"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(216, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 14)
        Me.Label5.TabIndex = 287
        Me.Label5.Text = "وثيقة شحن رقم"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(217, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 14)
        Me.Label2.TabIndex = 286
        Me.Label2.Text = "وتاريخ"
        '
        'esh_estlam_date
        '
        Me.esh_estlam_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.esh_estlam_date.BackColor = System.Drawing.SystemColors.Control
        Me.esh_estlam_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.esh_estlam_date.Location = New System.Drawing.Point(94, 231)
        Me.esh_estlam_date.Name = "esh_estlam_date"
        Me.esh_estlam_date.Size = New System.Drawing.Size(117, 24)
        Me.esh_estlam_date.TabIndex = 7
        '
        'esh_estlam_nom
        '
        Me.esh_estlam_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.esh_estlam_nom.BackColor = System.Drawing.SystemColors.Control
        Me.esh_estlam_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.esh_estlam_nom.Location = New System.Drawing.Point(94, 204)
        Me.esh_estlam_nom.Name = "esh_estlam_nom"
        Me.esh_estlam_nom.Size = New System.Drawing.Size(117, 24)
        Me.esh_estlam_nom.TabIndex = 6
        '
        'moaina_date
        '
        Me.moaina_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.moaina_date.BackColor = System.Drawing.SystemColors.Control
        Me.moaina_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.moaina_date.Location = New System.Drawing.Point(94, 177)
        Me.moaina_date.Name = "moaina_date"
        Me.moaina_date.Size = New System.Drawing.Size(117, 24)
        Me.moaina_date.TabIndex = 5
        '
        'moaina_nom
        '
        Me.moaina_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.moaina_nom.BackColor = System.Drawing.SystemColors.Control
        Me.moaina_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.moaina_nom.Location = New System.Drawing.Point(94, 150)
        Me.moaina_nom.Name = "moaina_nom"
        Me.moaina_nom.Size = New System.Drawing.Size(117, 24)
        Me.moaina_nom.TabIndex = 4
        '
        'shahn_date
        '
        Me.shahn_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shahn_date.BackColor = System.Drawing.SystemColors.Control
        Me.shahn_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.shahn_date.Location = New System.Drawing.Point(94, 123)
        Me.shahn_date.Name = "shahn_date"
        Me.shahn_date.Size = New System.Drawing.Size(117, 24)
        Me.shahn_date.TabIndex = 3
        '
        'shahn_nom
        '
        Me.shahn_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.shahn_nom.BackColor = System.Drawing.SystemColors.Control
        Me.shahn_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.shahn_nom.Location = New System.Drawing.Point(94, 96)
        Me.shahn_nom.Name = "shahn_nom"
        Me.shahn_nom.Size = New System.Drawing.Size(117, 24)
        Me.shahn_nom.TabIndex = 2
        '
        'amr_shera_date
        '
        Me.amr_shera_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.amr_shera_date.BackColor = System.Drawing.SystemColors.Control
        Me.amr_shera_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.amr_shera_date.Location = New System.Drawing.Point(94, 69)
        Me.amr_shera_date.Name = "amr_shera_date"
        Me.amr_shera_date.Size = New System.Drawing.Size(117, 24)
        Me.amr_shera_date.TabIndex = 1
        '
        'amr_shera_nom
        '
        Me.amr_shera_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.amr_shera_nom.BackColor = System.Drawing.SystemColors.Control
        Me.amr_shera_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.amr_shera_nom.Location = New System.Drawing.Point(94, 42)
        Me.amr_shera_nom.Name = "amr_shera_nom"
        Me.amr_shera_nom.Size = New System.Drawing.Size(117, 24)
        Me.amr_shera_nom.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(217, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 14)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "أمر شراء رقم"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(212, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 17)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "معلومات إضافية أخرى"
        '
        'f_edafi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(375, 342)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "f_edafi"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "خيارات الصنف"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents esh_estlam_date As System.Windows.Forms.TextBox
    Friend WithEvents esh_estlam_nom As System.Windows.Forms.TextBox
    Friend WithEvents moaina_date As System.Windows.Forms.TextBox
    Friend WithEvents moaina_nom As System.Windows.Forms.TextBox
    Friend WithEvents shahn_date As System.Windows.Forms.TextBox
    Friend WithEvents shahn_nom As System.Windows.Forms.TextBox
    Friend WithEvents amr_shera_date As System.Windows.Forms.TextBox
    Friend WithEvents amr_shera_nom As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
