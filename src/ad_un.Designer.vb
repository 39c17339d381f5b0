<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ad_un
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ad_un))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.units_list = New System.Windows.Forms.ListView()
        Me.oto1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_code1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_unit_nom = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_unit_name = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_unit_shad = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.k_unit_barcode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Extras-1-(38).png")
        Me.ImageList1.Images.SetKeyName(1, "add2.png")
        Me.ImageList1.Images.SetKeyName(2, "check2.png")
        Me.ImageList1.Images.SetKeyName(3, "disk.png")
        Me.ImageList1.Images.SetKeyName(4, "edit_add.png")
        '
        'units_list
        '
        Me.units_list.BackColor = System.Drawing.SystemColors.Window
        Me.units_list.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.oto1, Me.k_code1, Me.k_unit_nom, Me.k_unit_name, Me.k_unit_shad, Me.k_unit_barcode})
        Me.units_list.Dock = System.Windows.Forms.DockStyle.Fill
        Me.units_list.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.units_list.ForeColor = System.Drawing.SystemColors.WindowFrame
        Me.units_list.FullRowSelect = True
        Me.units_list.GridLines = True
        Me.units_list.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.units_list.Location = New System.Drawing.Point(0, 0)
        Me.units_list.MultiSelect = False
        Me.units_list.Name = "units_list"
        Me.units_list.RightToLeftLayout = True
        Me.units_list.Size = New System.Drawing.Size(539, 134)
        Me.units_list.TabIndex = 14
        Me.units_list.UseCompatibleStateImageBehavior = False
        Me.units_list.View = System.Windows.Forms.View.Details
        '
        'oto1
        '
        Me.oto1.Width = 0
        '
        'k_code1
        '
        Me.k_code1.Width = 0
        '
        'k_unit_nom
        '
        Me.k_unit_nom.Text = "م الوحدة"
        '
        'k_unit_name
        '
        Me.k_unit_name.Text = "الوحدة"
        Me.k_unit_name.Width = 90
        '
        'k_unit_shad
        '
        Me.k_unit_shad.Text = "العدد من الأساسية"
        Me.k_unit_shad.Width = 120
        '
        'k_unit_barcode
        '
        Me.k_unit_barcode.Text = "رقم الباركود"
        Me.k_unit_barcode.Width = 110
        '
        'ad_un
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(539, 134)
        Me.Controls.Add(Me.units_list)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ad_un"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اختر الوحدة"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents units_list As System.Windows.Forms.ListView
    Friend WithEvents oto1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_code1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_unit_nom As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_unit_name As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_unit_shad As System.Windows.Forms.ColumnHeader
    Friend WithEvents k_unit_barcode As System.Windows.Forms.ColumnHeader
End Class
