<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class memo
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
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.a6 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.a7 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.a8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.place1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.place2 = New System.Windows.Forms.TextBox()
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.List1 = New System.Windows.Forms.ListView()
        Me.stor_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.raseed = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button5 = New System.Windows.Forms.Button()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox1.Controls.Add(Me.a2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.a6)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.a7)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.a8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.place1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.place2)
        Me.GroupBox1.Controls.Add(Me.Pic1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Size = New System.Drawing.Size(420, 210)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "بيانات الصنف"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(250, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Size = New System.Drawing.Size(160, 20)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "القيمة التقديرية"
        '
        'a2
        '
        Me.a2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a2.Location = New System.Drawing.Point(130, 23)
        Me.a2.Name = "a2"
        Me.a2.ReadOnly = True
        Me.a2.TabStop = False
        Me.a2.BackColor = System.Drawing.SystemColors.Window
        Me.a2.Size = New System.Drawing.Size(115, 24)
        Me.a2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(250, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "سعر الشراء في التكويد"
        '
        'a6
        '
        Me.a6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a6.Location = New System.Drawing.Point(130, 53)
        Me.a6.Name = "a6"
        Me.a6.ReadOnly = True
        Me.a6.TabStop = False
        Me.a6.BackColor = System.Drawing.SystemColors.Window
        Me.a6.Size = New System.Drawing.Size(115, 24)
        Me.a6.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(250, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Size = New System.Drawing.Size(160, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "آخر سعر شراء"
        '
        'a7
        '
        Me.a7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a7.Location = New System.Drawing.Point(130, 83)
        Me.a7.Name = "a7"
        Me.a7.ReadOnly = True
        Me.a7.TabStop = False
        Me.a7.BackColor = System.Drawing.SystemColors.Window
        Me.a7.Size = New System.Drawing.Size(115, 24)
        Me.a7.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(250, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Size = New System.Drawing.Size(160, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "متوسط التكلفة"
        '
        'a8
        '
        Me.a8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.a8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.a8.Location = New System.Drawing.Point(130, 113)
        Me.a8.Name = "a8"
        Me.a8.ReadOnly = True
        Me.a8.TabStop = False
        Me.a8.BackColor = System.Drawing.SystemColors.Window
        Me.a8.Size = New System.Drawing.Size(115, 24)
        Me.a8.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(250, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Size = New System.Drawing.Size(160, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "مكان التخزين"
        '
        'place1
        '
        Me.place1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.place1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.place1.Location = New System.Drawing.Point(10, 143)
        Me.place1.Name = "place1"
        Me.place1.ReadOnly = True
        Me.place1.TabStop = False
        Me.place1.BackColor = System.Drawing.SystemColors.Window
        Me.place1.Size = New System.Drawing.Size(235, 24)
        Me.place1.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(250, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Size = New System.Drawing.Size(160, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "المكان الفرعي"
        '
        'place2
        '
        Me.place2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.place2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.place2.Location = New System.Drawing.Point(10, 173)
        Me.place2.Name = "place2"
        Me.place2.ReadOnly = True
        Me.place2.TabStop = False
        Me.place2.BackColor = System.Drawing.SystemColors.Window
        Me.place2.Size = New System.Drawing.Size(235, 24)
        Me.place2.TabIndex = 13
        '
        'Pic1
        '
        Me.Pic1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Pic1.Location = New System.Drawing.Point(10, 20)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pic1.TabStop = False
        Me.Pic1.Size = New System.Drawing.Size(110, 110)
        Me.Pic1.TabIndex = 14
        '
        'List1
        '
        Me.List1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.stor_name, Me.raseed})
        Me.List1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.List1.Location = New System.Drawing.Point(10, 244)
        Me.List1.Name = "List1"
        Me.List1.FullRowSelect = True
        Me.List1.GridLines = True
        Me.List1.RightToLeftLayout = True
        Me.List1.UseCompatibleStateImageBehavior = False
        Me.List1.View = System.Windows.Forms.View.Details
        Me.List1.Size = New System.Drawing.Size(420, 150)
        Me.List1.TabIndex = 15
        '
        'stor_name
        '
        Me.stor_name.Name = "stor_name"
        Me.stor_name.Text = "المخزن"
        Me.stor_name.Width = 260
        '
        'raseed
        '
        Me.raseed.Name = "raseed"
        Me.raseed.Text = "الرصيد"
        Me.raseed.Width = 140
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button5.Location = New System.Drawing.Point(10, 402)
        Me.Button5.Name = "Button5"
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Size = New System.Drawing.Size(106, 36)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "إخفاء"
        '
        'memo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button5
        Me.ClientSize = New System.Drawing.Size(440, 446)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.Button5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "memo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "معلومات الصنف"
        Me.TopMost = True
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents a2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents a6 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents a7 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents a8 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents place1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents place2 As System.Windows.Forms.TextBox
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents List1 As System.Windows.Forms.ListView
    Friend WithEvents stor_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents raseed As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
