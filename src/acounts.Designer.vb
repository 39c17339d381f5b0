<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acounts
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
        Me.hala2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ac_kind = New DevExpress.XtraEditors.RadioGroup()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ac_code = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ac_name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ac_grop = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ac_r_date = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ac_adress = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ac_mobil = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tax_nom = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ac_memo = New System.Windows.Forms.TextBox()
        Me.ac_stop = New System.Windows.Forms.CheckBox()
        Me.tax = New System.Windows.Forms.CheckBox()
        Me.hala = New System.Windows.Forms.TextBox()
        Me.frm_in = New System.Windows.Forms.TextBox()
        Me.oto = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.ac_kind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'hala2
        '
        Me.hala2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala2.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.hala2.Location = New System.Drawing.Point(330, 26)
        Me.hala2.Name = "hala2"
        Me.hala2.ForeColor = System.Drawing.Color.Maroon
        Me.hala2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.hala2.Size = New System.Drawing.Size(140, 24)
        Me.hala2.TabIndex = 1
        Me.hala2.Text = "حساب جديد"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ac_kind)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ac_code)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ac_name)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ac_grop)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ac_r_date)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ac_adress)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ac_mobil)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tax_nom)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ac_memo)
        Me.GroupBox1.Controls.Add(Me.ac_stop)
        Me.GroupBox1.Controls.Add(Me.tax)
        Me.GroupBox1.Controls.Add(Me.hala)
        Me.GroupBox1.Controls.Add(Me.frm_in)
        Me.GroupBox1.Controls.Add(Me.oto)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Size = New System.Drawing.Size(470, 380)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "بيانات الحساب"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label1.Location = New System.Drawing.Point(370, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Size = New System.Drawing.Size(90, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "نوع الحساب"
        '
        'ac_kind
        '
        Me.ac_kind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_kind.Location = New System.Drawing.Point(20, 22)
        Me.ac_kind.Name = "ac_kind"
        Me.ac_kind.EditValue = "عميل"
        Me.ac_kind.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ac_kind.Properties.Appearance.Options.UseBackColor = True
        Me.ac_kind.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ac_kind.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("عميل", "عميل"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مورد", "مورد"), New DevExpress.XtraEditors.Controls.RadioGroupItem("مندوب مبيعات", "مندوب مبيعات")})
        Me.ac_kind.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ac_kind.Size = New System.Drawing.Size(340, 28)
        Me.ac_kind.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label2.Location = New System.Drawing.Point(370, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Size = New System.Drawing.Size(90, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "رقم الحساب"
        '
        'ac_code
        '
        Me.ac_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_code.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_code.Location = New System.Drawing.Point(220, 58)
        Me.ac_code.Name = "ac_code"
        Me.ac_code.ReadOnly = True
        Me.ac_code.Size = New System.Drawing.Size(140, 24)
        Me.ac_code.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label3.Location = New System.Drawing.Point(370, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Size = New System.Drawing.Size(90, 20)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "اسم الحساب"
        '
        'ac_name
        '
        Me.ac_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_name.Location = New System.Drawing.Point(20, 90)
        Me.ac_name.Name = "ac_name"
        Me.ac_name.Size = New System.Drawing.Size(340, 24)
        Me.ac_name.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(370, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "المجموعة"
        '
        'ac_grop
        '
        Me.ac_grop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_grop.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_grop.Location = New System.Drawing.Point(20, 122)
        Me.ac_grop.Name = "ac_grop"
        Me.ac_grop.Size = New System.Drawing.Size(340, 24)
        Me.ac_grop.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(370, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "تاريخ التسجيل"
        '
        'ac_r_date
        '
        Me.ac_r_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_r_date.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_r_date.Location = New System.Drawing.Point(220, 154)
        Me.ac_r_date.Name = "ac_r_date"
        Me.ac_r_date.Size = New System.Drawing.Size(140, 24)
        Me.ac_r_date.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(370, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "العنوان"
        '
        'ac_adress
        '
        Me.ac_adress.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_adress.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_adress.Location = New System.Drawing.Point(20, 186)
        Me.ac_adress.Name = "ac_adress"
        Me.ac_adress.Size = New System.Drawing.Size(340, 24)
        Me.ac_adress.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label7.Location = New System.Drawing.Point(370, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "الجوال"
        '
        'ac_mobil
        '
        Me.ac_mobil.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_mobil.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_mobil.Location = New System.Drawing.Point(220, 218)
        Me.ac_mobil.Name = "ac_mobil"
        Me.ac_mobil.Size = New System.Drawing.Size(140, 24)
        Me.ac_mobil.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label8.Location = New System.Drawing.Point(370, 252)
        Me.Label8.Name = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "الرقم الضريبي"
        '
        'tax_nom
        '
        Me.tax_nom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax_nom.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tax_nom.Location = New System.Drawing.Point(220, 250)
        Me.tax_nom.Name = "tax_nom"
        Me.tax_nom.Size = New System.Drawing.Size(140, 24)
        Me.tax_nom.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label9.Location = New System.Drawing.Point(370, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Size = New System.Drawing.Size(90, 20)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "ملاحظات"
        '
        'ac_memo
        '
        Me.ac_memo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_memo.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_memo.Location = New System.Drawing.Point(20, 282)
        Me.ac_memo.Name = "ac_memo"
        Me.ac_memo.Size = New System.Drawing.Size(340, 24)
        Me.ac_memo.TabIndex = 20
        '
        'ac_stop
        '
        Me.ac_stop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ac_stop.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ac_stop.Location = New System.Drawing.Point(220, 318)
        Me.ac_stop.Name = "ac_stop"
        Me.ac_stop.Size = New System.Drawing.Size(140, 24)
        Me.ac_stop.TabIndex = 21
        Me.ac_stop.Text = "إيقاف التعامل"
        '
        'tax
        '
        Me.tax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.tax.Location = New System.Drawing.Point(20, 318)
        Me.tax.Name = "tax"
        Me.tax.Size = New System.Drawing.Size(180, 24)
        Me.tax.TabIndex = 22
        Me.tax.Text = "غير خاضع للضريبة"
        '
        'hala
        '
        Me.hala.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.hala.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.hala.Location = New System.Drawing.Point(20, 350)
        Me.hala.Name = "hala"
        Me.hala.Enabled = False
        Me.hala.TabStop = False
        Me.hala.Visible = False
        Me.hala.Size = New System.Drawing.Size(50, 24)
        Me.hala.TabIndex = 23
        Me.hala.Text = "new"
        '
        'frm_in
        '
        Me.frm_in.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frm_in.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.frm_in.Location = New System.Drawing.Point(80, 350)
        Me.frm_in.Name = "frm_in"
        Me.frm_in.Enabled = False
        Me.frm_in.TabStop = False
        Me.frm_in.Visible = False
        Me.frm_in.Size = New System.Drawing.Size(50, 24)
        Me.frm_in.TabIndex = 24
        '
        'oto
        '
        Me.oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.oto.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.oto.Location = New System.Drawing.Point(140, 350)
        Me.oto.Name = "oto"
        Me.oto.Enabled = False
        Me.oto.TabStop = False
        Me.oto.Visible = False
        Me.oto.Size = New System.Drawing.Size(50, 24)
        Me.oto.TabIndex = 25
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button3.Location = New System.Drawing.Point(330, 444)
        Me.Button3.Name = "Button3"
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Size = New System.Drawing.Size(150, 36)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "حفظ"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button1.Location = New System.Drawing.Point(175, 444)
        Me.Button1.Name = "Button1"
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Size = New System.Drawing.Size(150, 36)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "فتح حساب"
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button4.Location = New System.Drawing.Point(95, 444)
        Me.Button4.Name = "Button4"
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Size = New System.Drawing.Size(75, 36)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "جديد"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.Button2.Location = New System.Drawing.Point(10, 444)
        Me.Button2.Name = "Button2"
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Size = New System.Drawing.Size(80, 36)
        Me.Button2.TabIndex = 29
        Me.Button2.Text = "إغلاق"
        '
        'acounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(490, 492)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.hala2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Name = "acounts"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الحسابات - بطاقة حساب"
        CType(Me.ac_kind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents hala2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ac_kind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ac_code As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ac_name As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ac_grop As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ac_r_date As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ac_adress As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ac_mobil As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tax_nom As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ac_memo As System.Windows.Forms.TextBox
    Friend WithEvents ac_stop As System.Windows.Forms.CheckBox
    Friend WithEvents tax As System.Windows.Forms.CheckBox
    Friend WithEvents hala As System.Windows.Forms.TextBox
    Friend WithEvents frm_in As System.Windows.Forms.TextBox
    Friend WithEvents oto As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
