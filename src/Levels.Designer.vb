<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class levels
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(levels))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Button2 = New System.Windows.Forms.Button
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.total = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.level5 = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.level4 = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.level3 = New DevExpress.XtraEditors.SpinEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.level2 = New DevExpress.XtraEditors.SpinEdit
        Me.l_oto = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.level1 = New DevExpress.XtraEditors.SpinEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.ofd = New System.Windows.Forms.OpenFileDialog
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.total.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.l_oto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.level1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.Appearance.Options.UseTextOptions = True
        Me.GroupControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.Button2)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.total)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.level5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.level4)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.level3)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.level2)
        Me.GroupControl1.Controls.Add(Me.l_oto)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.level1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(419, 165)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "مستويات الحسابات"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList2
        Me.Button2.Location = New System.Drawing.Point(26, 99)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 44)
        Me.Button2.TabIndex = 227
        Me.Button2.Text = "حفظ"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList2.Images.SetKeyName(1, "check2.png")
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl10.Appearance.Options.UseBackColor = True
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Appearance.Options.UseTextOptions = True
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Location = New System.Drawing.Point(68, 31)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl10.TabIndex = 26
        Me.LabelControl10.Text = "الإجمالي"
        '
        'total
        '
        Me.total.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.total.EnterMoveNextControl = True
        Me.total.Location = New System.Drawing.Point(68, 51)
        Me.total.Name = "total"
        Me.total.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.total.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.total.Properties.Appearance.Options.UseBackColor = True
        Me.total.Properties.Appearance.Options.UseFont = True
        Me.total.Properties.AutoHeight = False
        Me.total.Properties.MaxLength = 200
        Me.total.Properties.ReadOnly = True
        Me.total.Size = New System.Drawing.Size(71, 21)
        Me.total.TabIndex = 25
        Me.total.Tag = ""
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl5.Appearance.Options.UseBackColor = True
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseTextOptions = True
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Location = New System.Drawing.Point(146, 31)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl5.TabIndex = 16
        Me.LabelControl5.Text = "الخامس"
        '
        'level5
        '
        Me.level5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.level5.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.level5.Location = New System.Drawing.Point(146, 51)
        Me.level5.Name = "level5"
        Me.level5.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.level5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.level5.Properties.Appearance.Options.UseBackColor = True
        Me.level5.Properties.Appearance.Options.UseFont = True
        Me.level5.Properties.Appearance.Options.UseTextOptions = True
        Me.level5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.level5.Properties.AutoHeight = False
        Me.level5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.level5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.level5.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.level5.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.level5.Properties.MaxLength = 200
        Me.level5.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.level5.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.level5.Size = New System.Drawing.Size(47, 21)
        Me.level5.TabIndex = 15
        Me.level5.Tag = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.Location = New System.Drawing.Point(199, 31)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl4.TabIndex = 14
        Me.LabelControl4.Text = "الرابع"
        '
        'level4
        '
        Me.level4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.level4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.level4.Location = New System.Drawing.Point(199, 51)
        Me.level4.Name = "level4"
        Me.level4.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.level4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.level4.Properties.Appearance.Options.UseBackColor = True
        Me.level4.Properties.Appearance.Options.UseFont = True
        Me.level4.Properties.Appearance.Options.UseTextOptions = True
        Me.level4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.level4.Properties.AutoHeight = False
        Me.level4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.level4.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.level4.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.level4.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.level4.Properties.MaxLength = 200
        Me.level4.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.level4.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.level4.Size = New System.Drawing.Size(47, 21)
        Me.level4.TabIndex = 13
        Me.level4.Tag = ""
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl2.Location = New System.Drawing.Point(252, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "الثالث"
        '
        'level3
        '
        Me.level3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.level3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.level3.Location = New System.Drawing.Point(252, 51)
        Me.level3.Name = "level3"
        Me.level3.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.level3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.level3.Properties.Appearance.Options.UseBackColor = True
        Me.level3.Properties.Appearance.Options.UseFont = True
        Me.level3.Properties.Appearance.Options.UseTextOptions = True
        Me.level3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.level3.Properties.AutoHeight = False
        Me.level3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.level3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.level3.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.level3.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.level3.Properties.MaxLength = 200
        Me.level3.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.level3.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.level3.Size = New System.Drawing.Size(47, 21)
        Me.level3.TabIndex = 11
        Me.level3.Tag = ""
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Location = New System.Drawing.Point(305, 31)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "الثاني"
        '
        'level2
        '
        Me.level2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.level2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.level2.Location = New System.Drawing.Point(305, 51)
        Me.level2.Name = "level2"
        Me.level2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.level2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.level2.Properties.Appearance.Options.UseBackColor = True
        Me.level2.Properties.Appearance.Options.UseFont = True
        Me.level2.Properties.Appearance.Options.UseTextOptions = True
        Me.level2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.level2.Properties.AutoHeight = False
        Me.level2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.level2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.level2.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.level2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.level2.Properties.MaxLength = 200
        Me.level2.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.level2.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.level2.Size = New System.Drawing.Size(47, 21)
        Me.level2.TabIndex = 9
        Me.level2.Tag = ""
        '
        'l_oto
        '
        Me.l_oto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_oto.EnterMoveNextControl = True
        Me.l_oto.Location = New System.Drawing.Point(11, 51)
        Me.l_oto.Name = "l_oto"
        Me.l_oto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.l_oto.Properties.Appearance.Options.UseFont = True
        Me.l_oto.Properties.AutoHeight = False
        Me.l_oto.Properties.MaxLength = 200
        Me.l_oto.Properties.ReadOnly = True
        Me.l_oto.Size = New System.Drawing.Size(51, 21)
        Me.l_oto.TabIndex = 8
        Me.l_oto.Tag = ""
        Me.l_oto.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Location = New System.Drawing.Point(358, 31)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "الأول"
        '
        'level1
        '
        Me.level1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.level1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.level1.Location = New System.Drawing.Point(358, 51)
        Me.level1.Name = "level1"
        Me.level1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.level1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.level1.Properties.Appearance.Options.UseBackColor = True
        Me.level1.Properties.Appearance.Options.UseFont = True
        Me.level1.Properties.Appearance.Options.UseTextOptions = True
        Me.level1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.level1.Properties.AutoHeight = False
        Me.level1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.level1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.level1.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.level1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.level1.Properties.MaxLength = 200
        Me.level1.Properties.MaxValue = New Decimal(New Integer() {15, 0, 0, 0})
        Me.level1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.level1.Size = New System.Drawing.Size(47, 21)
        Me.level1.TabIndex = 0
        Me.level1.Tag = ""
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(423, 169)
        Me.PanelControl1.TabIndex = 11
        '
        'levels
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 169)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "levels"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مستويات دليل الحسابات"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.total.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.l_oto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.level1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents l_oto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents level1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents level5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents level4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents level3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents level2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents total As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
End Class
