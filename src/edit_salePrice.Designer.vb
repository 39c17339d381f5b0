<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class edit_salePrice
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.s1 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nesba = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.dg = New System.Windows.Forms.DataGridView()
        Me.oto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_uint_puy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.k_unit_price1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tak_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        CType(Me.dg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(660, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "بحث بالاسم / الكود"
        '
        's1
        '
        Me.s1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.s1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s1.Location = New System.Drawing.Point(420, 28)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(235, 24)
        Me.s1.TabIndex = 2
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button9.Location = New System.Drawing.Point(300, 24)
        Me.Button9.Name = "Button9"
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Size = New System.Drawing.Size(110, 36)
        Me.Button9.TabIndex = 3
        Me.Button9.Text = "عرض"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(660, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "نسبة التعديل %"
        '
        'nesba
        '
        Me.nesba.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nesba.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.nesba.Location = New System.Drawing.Point(555, 62)
        Me.nesba.Name = "nesba"
        Me.nesba.Size = New System.Drawing.Size(100, 24)
        Me.nesba.TabIndex = 5
        Me.nesba.Text = "0"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button3.Location = New System.Drawing.Point(300, 58)
        Me.Button3.Name = "Button3"
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Size = New System.Drawing.Size(250, 36)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "تطبيق النسبة على سعر الشراء"
        '
        'dg
        '
        Me.dg.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dg.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.oto, Me.k_code, Me.k_name, Me.k_unit_name, Me.k_uint_puy, Me.k_unit_price1, Me.tak_date})
        Me.dg.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dg.Location = New System.Drawing.Point(10, 100)
        Me.dg.Name = "dg"
        Me.dg.AllowUserToAddRows = False
        Me.dg.AllowUserToDeleteRows = False
        Me.dg.AutoGenerateColumns = False
        Me.dg.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg.RowHeadersVisible = False
        Me.dg.Size = New System.Drawing.Size(750, 330)
        Me.dg.TabIndex = 7
        '
        'oto
        '
        Me.oto.HeaderText = "oto"
        Me.oto.Name = "oto"
        Me.oto.DataPropertyName = "oto"
        Me.oto.Visible = False
        '
        'k_code
        '
        Me.k_code.HeaderText = "رقم الصنف"
        Me.k_code.Name = "k_code"
        Me.k_code.DataPropertyName = "k_code"
        Me.k_code.ReadOnly = True
        Me.k_code.Width = 90
        '
        'k_name
        '
        Me.k_name.HeaderText = "اسم الصنف"
        Me.k_name.Name = "k_name"
        Me.k_name.DataPropertyName = "k_name"
        Me.k_name.ReadOnly = True
        Me.k_name.Width = 250
        '
        'k_unit_name
        '
        Me.k_unit_name.HeaderText = "الوحدة"
        Me.k_unit_name.Name = "k_unit_name"
        Me.k_unit_name.DataPropertyName = "k_unit_name"
        Me.k_unit_name.ReadOnly = True
        Me.k_unit_name.Width = 80
        '
        'k_uint_puy
        '
        Me.k_uint_puy.HeaderText = "سعر الشراء"
        Me.k_uint_puy.Name = "k_uint_puy"
        Me.k_uint_puy.DataPropertyName = "k_uint_puy"
        Me.k_uint_puy.ReadOnly = True
        Me.k_uint_puy.Width = 95
        '
        'k_unit_price1
        '
        Me.k_unit_price1.HeaderText = "القيمة التقديرية"
        Me.k_unit_price1.Name = "k_unit_price1"
        Me.k_unit_price1.DataPropertyName = "k_unit_price1"
        Me.k_unit_price1.Width = 110
        '
        'tak_date
        '
        Me.tak_date.HeaderText = "تاريخ التقدير"
        Me.tak_date.Name = "tak_date"
        Me.tak_date.DataPropertyName = "tak_date"
        Me.tak_date.ReadOnly = True
        Me.tak_date.Width = 100
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button2.Location = New System.Drawing.Point(560, 440)
        Me.Button2.Name = "Button2"
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.UseVisualStyleBackColor = False
        Me.Button2.Size = New System.Drawing.Size(200, 36)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "حفظ التعديلات"
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button10.Location = New System.Drawing.Point(10, 440)
        Me.Button10.Name = "Button10"
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Size = New System.Drawing.Size(113, 36)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "إغلاق"
        '
        'edit_salePrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(770, 486)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.s1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nesba)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.dg)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button10)
        Me.Name = "edit_salePrice"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تعديل القيم التقديرية للأصناف"
        CType(Me.dg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nesba As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents dg As System.Windows.Forms.DataGridView
    Friend WithEvents oto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_code As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_uint_puy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents k_unit_price1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tak_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
