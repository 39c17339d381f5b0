<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class add_talab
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.s1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.List1 = New System.Windows.Forms.ListView()
        Me.t_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.t_fs_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.t_fs_date = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.t_emplo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.t_stor = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.List2 = New System.Windows.Forms.ListView()
        Me.l_oto = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.l_k_code = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.l_k_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.l_unit = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.l_count = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Button5.Location = New System.Drawing.Point(12, 424)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 29)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "إخفاء"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!)
        Me.Button1.Location = New System.Drawing.Point(124, 424)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 29)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "إضافة إلى السند"
        Me.Button1.UseVisualStyleBackColor = False
        '
        's1
        '
        Me.s1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.s1.Location = New System.Drawing.Point(357, 17)
        Me.s1.Name = "s1"
        Me.s1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.s1.Size = New System.Drawing.Size(130, 24)
        Me.s1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(493, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(95, 17)
        Me.Label4.TabIndex = 162
        Me.Label4.Text = "رقم الطلب"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.s1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 56)
        Me.Panel1.TabIndex = 171
        '
        'List1
        '
        Me.List1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.t_oto, Me.t_fs_code, Me.t_fs_date, Me.t_emplo, Me.t_stor})
        Me.List1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.List1.FullRowSelect = True
        Me.List1.GridLines = True
        Me.List1.HideSelection = False
        Me.List1.Location = New System.Drawing.Point(0, 56)
        Me.List1.MultiSelect = False
        Me.List1.Name = "List1"
        Me.List1.RightToLeftLayout = True
        Me.List1.Size = New System.Drawing.Size(600, 170)
        Me.List1.TabIndex = 1
        Me.List1.UseCompatibleStateImageBehavior = False
        Me.List1.View = System.Windows.Forms.View.Details
        '
        't_oto
        '
        Me.t_oto.Text = ""
        Me.t_oto.Width = 0
        '
        't_fs_code
        '
        Me.t_fs_code.Text = "رقم الطلب"
        Me.t_fs_code.Width = 80
        '
        't_fs_date
        '
        Me.t_fs_date.Text = "التاريخ"
        Me.t_fs_date.Width = 100
        '
        't_emplo
        '
        Me.t_emplo.Text = "الموظف"
        Me.t_emplo.Width = 230
        '
        't_stor
        '
        Me.t_stor.Text = "المخزن"
        Me.t_stor.Width = 165
        '
        'List2
        '
        Me.List2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.l_oto, Me.l_k_code, Me.l_k_name, Me.l_unit, Me.l_count})
        Me.List2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.List2.FullRowSelect = True
        Me.List2.GridLines = True
        Me.List2.Location = New System.Drawing.Point(0, 230)
        Me.List2.Name = "List2"
        Me.List2.RightToLeftLayout = True
        Me.List2.Size = New System.Drawing.Size(600, 186)
        Me.List2.TabIndex = 2
        Me.List2.UseCompatibleStateImageBehavior = False
        Me.List2.View = System.Windows.Forms.View.Details
        '
        'l_oto
        '
        Me.l_oto.Text = ""
        Me.l_oto.Width = 0
        '
        'l_k_code
        '
        Me.l_k_code.Text = "كود الصنف"
        Me.l_k_code.Width = 100
        '
        'l_k_name
        '
        Me.l_k_name.Text = "اسم الصنف"
        Me.l_k_name.Width = 275
        '
        'l_unit
        '
        Me.l_unit.Text = "الوحدة"
        Me.l_unit.Width = 100
        '
        'l_count
        '
        Me.l_count.Text = "الكمية"
        Me.l_count.Width = 100
        '
        'add_talab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(600, 460)
        Me.Controls.Add(Me.List2)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "add_talab"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إضافة من طلب صرف مواد"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents s1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents List1 As System.Windows.Forms.ListView
    Friend WithEvents t_oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents t_fs_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents t_fs_date As System.Windows.Forms.ColumnHeader
    Friend WithEvents t_emplo As System.Windows.Forms.ColumnHeader
    Friend WithEvents t_stor As System.Windows.Forms.ColumnHeader
    Friend WithEvents List2 As System.Windows.Forms.ListView
    Friend WithEvents l_oto As System.Windows.Forms.ColumnHeader
    Friend WithEvents l_k_code As System.Windows.Forms.ColumnHeader
    Friend WithEvents l_k_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents l_unit As System.Windows.Forms.ColumnHeader
    Friend WithEvents l_count As System.Windows.Forms.ColumnHeader
End Class
