<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_sumery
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f_sumery))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.fs_safi = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.fs_baki = New System.Windows.Forms.TextBox()
        Me.fs_total = New DevExpress.XtraEditors.TextEdit()
        Me.fs_khasm_c = New System.Windows.Forms.TextBox()
        Me.fs_khasm_p = New System.Windows.Forms.TextBox()
        Me.cash = New System.Windows.Forms.TextBox()
        Me.f = New System.Windows.Forms.TextBox()
        Me.net = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.resale = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.back = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.pcash = New System.Windows.Forms.TextBox()
        Me.fs_madfo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cprint = New DevExpress.XtraEditors.CheckEdit()
        Me.Ltax = New System.Windows.Forms.Label()
        Me.tax = New System.Windows.Forms.TextBox()
        Me.fs_safi_a = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.box_name = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.fs_total.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cprint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ImageList1.Images.SetKeyName(4, "Checked Checkbox-52.png")
        Me.ImageList1.Images.SetKeyName(5, "disk.png")
        '
        'Button9
        '
        Me.Button9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.ImageList1
        Me.Button9.Location = New System.Drawing.Point(489, 306)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(140, 43)
        Me.Button9.TabIndex = 13
        Me.Button9.Text = "موافق  F12"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Lbl1
        '
        Me.Lbl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Lbl1.Font = New System.Drawing.Font("justagain DIN", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.Teal
        Me.Lbl1.Location = New System.Drawing.Point(481, -1)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(154, 42)
        Me.Lbl1.TabIndex = 167
        Me.Lbl1.Text = "ملخلص الفاتورة"
        Me.Lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(505, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 26)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "إجمالي الفاتورة"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button10
        '
        Me.Button10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.ImageIndex = 3
        Me.Button10.ImageList = Me.ImageList1
        Me.Button10.Location = New System.Drawing.Point(360, 306)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(123, 43)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "تراجع"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(382, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 26)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "خصم نسبة %"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(259, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 26)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "الخصم قيمة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(136, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 26)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "بعد الخصم"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fs_safi
        '
        Me.fs_safi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_safi.BackColor = System.Drawing.SystemColors.Control
        Me.fs_safi.Enabled = False
        Me.fs_safi.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.fs_safi.Location = New System.Drawing.Point(136, 88)
        Me.fs_safi.Name = "fs_safi"
        Me.fs_safi.ReadOnly = True
        Me.fs_safi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_safi.Size = New System.Drawing.Size(123, 27)
        Me.fs_safi.TabIndex = 3
        Me.fs_safi.TabStop = False
        Me.fs_safi.Text = "0"
        Me.fs_safi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(505, 180)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 26)
        Me.Label5.TabIndex = 179
        Me.Label5.Text = "مدفوع كاش"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 26)
        Me.Label6.TabIndex = 181
        Me.Label6.Text = "الباقي آجل"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fs_baki
        '
        Me.fs_baki.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_baki.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.fs_baki.Enabled = False
        Me.fs_baki.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.fs_baki.Location = New System.Drawing.Point(13, 209)
        Me.fs_baki.Name = "fs_baki"
        Me.fs_baki.ReadOnly = True
        Me.fs_baki.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_baki.Size = New System.Drawing.Size(123, 26)
        Me.fs_baki.TabIndex = 10
        Me.fs_baki.TabStop = False
        Me.fs_baki.Text = "0"
        Me.fs_baki.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_total
        '
        Me.fs_total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_total.EditValue = "0"
        Me.fs_total.Enabled = False
        Me.fs_total.EnterMoveNextControl = True
        Me.fs_total.Location = New System.Drawing.Point(505, 88)
        Me.fs_total.Name = "fs_total"
        Me.fs_total.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.fs_total.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.fs_total.Properties.Appearance.Options.UseBackColor = True
        Me.fs_total.Properties.Appearance.Options.UseFont = True
        Me.fs_total.Properties.Appearance.Options.UseTextOptions = True
        Me.fs_total.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.fs_total.Properties.AutoHeight = False
        Me.fs_total.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.fs_total.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.fs_total.Size = New System.Drawing.Size(123, 27)
        Me.fs_total.TabIndex = 0
        Me.fs_total.TabStop = False
        '
        'fs_khasm_c
        '
        Me.fs_khasm_c.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_khasm_c.BackColor = System.Drawing.SystemColors.Control
        Me.fs_khasm_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.fs_khasm_c.Location = New System.Drawing.Point(259, 88)
        Me.fs_khasm_c.Name = "fs_khasm_c"
        Me.fs_khasm_c.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_khasm_c.Size = New System.Drawing.Size(123, 27)
        Me.fs_khasm_c.TabIndex = 1
        Me.fs_khasm_c.Text = "0"
        Me.fs_khasm_c.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_khasm_p
        '
        Me.fs_khasm_p.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_khasm_p.BackColor = System.Drawing.SystemColors.Control
        Me.fs_khasm_p.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.fs_khasm_p.Location = New System.Drawing.Point(382, 88)
        Me.fs_khasm_p.Name = "fs_khasm_p"
        Me.fs_khasm_p.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_khasm_p.Size = New System.Drawing.Size(123, 27)
        Me.fs_khasm_p.TabIndex = 5
        Me.fs_khasm_p.Text = "0"
        Me.fs_khasm_p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cash
        '
        Me.cash.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cash.BackColor = System.Drawing.SystemColors.Control
        Me.cash.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.cash.Location = New System.Drawing.Point(505, 209)
        Me.cash.Name = "cash"
        Me.cash.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cash.Size = New System.Drawing.Size(123, 26)
        Me.cash.TabIndex = 2
        Me.cash.Text = "0"
        Me.cash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'f
        '
        Me.f.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.f.Location = New System.Drawing.Point(436, 12)
        Me.f.Name = "f"
        Me.f.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f.Size = New System.Drawing.Size(39, 24)
        Me.f.TabIndex = 183
        Me.f.Text = "0"
        Me.f.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.f.Visible = False
        '
        'net
        '
        Me.net.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.net.BackColor = System.Drawing.SystemColors.Control
        Me.net.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.net.Location = New System.Drawing.Point(382, 209)
        Me.net.Name = "net"
        Me.net.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.net.Size = New System.Drawing.Size(123, 26)
        Me.net.TabIndex = 3
        Me.net.Text = "0"
        Me.net.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.LightGray
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(382, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 26)
        Me.Label7.TabIndex = 185
        Me.Label7.Text = "مدفوع شبكة"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'resale
        '
        Me.resale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resale.BackColor = System.Drawing.SystemColors.Control
        Me.resale.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.resale.Location = New System.Drawing.Point(259, 209)
        Me.resale.Name = "resale"
        Me.resale.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.resale.Size = New System.Drawing.Size(123, 26)
        Me.resale.TabIndex = 4
        Me.resale.Text = "0"
        Me.resale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.Location = New System.Drawing.Point(259, 179)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 29)
        Me.Button1.TabIndex = 187
        Me.Button1.Text = "F2  فاتورة مرتجع"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.Color.LightGray
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(136, 306)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 45)
        Me.Label8.TabIndex = 191
        Me.Label8.Text = "مرتجع العميل"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'back
        '
        Me.back.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.back.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.back.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.back.ForeColor = System.Drawing.Color.White
        Me.back.Location = New System.Drawing.Point(13, 306)
        Me.back.Multiline = True
        Me.back.Name = "back"
        Me.back.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.back.Size = New System.Drawing.Size(123, 45)
        Me.back.TabIndex = 12
        Me.back.TabStop = False
        Me.back.Text = "0"
        Me.back.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.LightGray
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(136, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 45)
        Me.Label9.TabIndex = 189
        Me.Label9.Text = "كاش العميل"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pcash
        '
        Me.pcash.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcash.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.pcash.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.pcash.Location = New System.Drawing.Point(13, 250)
        Me.pcash.Multiline = True
        Me.pcash.Name = "pcash"
        Me.pcash.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pcash.Size = New System.Drawing.Size(123, 45)
        Me.pcash.TabIndex = 0
        Me.pcash.Text = "0"
        Me.pcash.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_madfo
        '
        Me.fs_madfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_madfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.fs_madfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!)
        Me.fs_madfo.Location = New System.Drawing.Point(136, 209)
        Me.fs_madfo.Name = "fs_madfo"
        Me.fs_madfo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_madfo.Size = New System.Drawing.Size(123, 26)
        Me.fs_madfo.TabIndex = 9
        Me.fs_madfo.TabStop = False
        Me.fs_madfo.Text = "0"
        Me.fs_madfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.LightGray
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(136, 180)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 26)
        Me.Label10.TabIndex = 197
        Me.Label10.Text = "إجمالي المدفوع"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cprint
        '
        Me.cprint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cprint.EditValue = True
        Me.cprint.Location = New System.Drawing.Point(444, 272)
        Me.cprint.Name = "cprint"
        Me.cprint.Properties.Appearance.Font = New System.Drawing.Font("justagain DIN", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cprint.Properties.Appearance.ForeColor = System.Drawing.Color.Teal
        Me.cprint.Properties.Appearance.Options.UseFont = True
        Me.cprint.Properties.Appearance.Options.UseForeColor = True
        Me.cprint.Properties.Caption = "طباعة عند الحفظ الفاتورة"
        Me.cprint.Size = New System.Drawing.Size(185, 28)
        Me.cprint.TabIndex = 13
        '
        'Ltax
        '
        Me.Ltax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Ltax.BackColor = System.Drawing.Color.LightGray
        Me.Ltax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ltax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Ltax.ForeColor = System.Drawing.Color.Black
        Me.Ltax.Location = New System.Drawing.Point(13, 59)
        Me.Ltax.Name = "Ltax"
        Me.Ltax.Size = New System.Drawing.Size(123, 26)
        Me.Ltax.TabIndex = 199
        Me.Ltax.Text = "الضريبة المحتسبة"
        Me.Ltax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tax
        '
        Me.tax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tax.BackColor = System.Drawing.SystemColors.Control
        Me.tax.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!)
        Me.tax.Location = New System.Drawing.Point(13, 88)
        Me.tax.Name = "tax"
        Me.tax.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.tax.Size = New System.Drawing.Size(123, 27)
        Me.tax.TabIndex = 4
        Me.tax.TabStop = False
        Me.tax.Text = "0"
        Me.tax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'fs_safi_a
        '
        Me.fs_safi_a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fs_safi_a.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(114, Byte), Integer))
        Me.fs_safi_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.fs_safi_a.Location = New System.Drawing.Point(13, 124)
        Me.fs_safi_a.Multiline = True
        Me.fs_safi_a.Name = "fs_safi_a"
        Me.fs_safi_a.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fs_safi_a.Size = New System.Drawing.Size(123, 45)
        Me.fs_safi_a.TabIndex = 5
        Me.fs_safi_a.TabStop = False
        Me.fs_safi_a.Text = "0"
        Me.fs_safi_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.Color.LightGray
        Me.Label11.Font = New System.Drawing.Font("justagain DIN", 18.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(136, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 45)
        Me.Label11.TabIndex = 201
        Me.Label11.Text = "صافي المطلوب"
        '
        'box_name
        '
        Me.box_name.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.box_name.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.box_name.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.box_name.FormattingEnabled = True
        Me.box_name.Location = New System.Drawing.Point(505, 241)
        Me.box_name.Name = "box_name"
        Me.box_name.Size = New System.Drawing.Size(124, 24)
        Me.box_name.TabIndex = 203
        Me.box_name.TabStop = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.LightGray
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("justagain DIN", 15.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(277, 250)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 45)
        Me.Label12.TabIndex = 204
        Me.Label12.Text = "= المطلوب"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f_sumery
        '
        Me.AcceptButton = Me.Button9
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Button10
        Me.ClientSize = New System.Drawing.Size(639, 366)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.box_name)
        Me.Controls.Add(Me.fs_safi_a)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Ltax)
        Me.Controls.Add(Me.tax)
        Me.Controls.Add(Me.cprint)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.fs_madfo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.back)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.pcash)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.resale)
        Me.Controls.Add(Me.net)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.f)
        Me.Controls.Add(Me.cash)
        Me.Controls.Add(Me.fs_khasm_p)
        Me.Controls.Add(Me.fs_khasm_c)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.fs_baki)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.fs_safi)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Lbl1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.fs_total)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "f_sumery"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ملخص الفاتورة"
        Me.TopMost = True
        CType(Me.fs_total.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cprint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents fs_safi As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fs_baki As System.Windows.Forms.TextBox
    Friend WithEvents fs_total As DevExpress.XtraEditors.TextEdit
    Friend WithEvents fs_khasm_c As System.Windows.Forms.TextBox
    Friend WithEvents fs_khasm_p As System.Windows.Forms.TextBox
    Friend WithEvents cash As System.Windows.Forms.TextBox
    Friend WithEvents f As System.Windows.Forms.TextBox
    Friend WithEvents net As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents resale As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents back As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pcash As System.Windows.Forms.TextBox
    Friend WithEvents fs_madfo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cprint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Ltax As System.Windows.Forms.Label
    Friend WithEvents tax As System.Windows.Forms.TextBox
    Friend WithEvents fs_safi_a As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents box_name As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
