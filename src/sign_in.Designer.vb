<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sign_in
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.u_name = New System.Windows.Forms.TextBox()
        Me.u_pass = New System.Windows.Forms.TextBox()
        Me.yr = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(210, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.Text = "اسم المستخدم"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(210, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 22)
        Me.Label2.Text = "كلمة المرور"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(210, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.Text = "السنة المالية"
        '
        'u_name
        '
        Me.u_name.Location = New System.Drawing.Point(20, 20)
        Me.u_name.Name = "u_name"
        Me.u_name.Size = New System.Drawing.Size(180, 22)
        Me.u_name.TabIndex = 0
        '
        'u_pass
        '
        Me.u_pass.Location = New System.Drawing.Point(20, 55)
        Me.u_pass.Name = "u_pass"
        Me.u_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.u_pass.Size = New System.Drawing.Size(180, 22)
        Me.u_pass.TabIndex = 1
        '
        'yr
        '
        Me.yr.Location = New System.Drawing.Point(20, 90)
        Me.yr.Name = "yr"
        Me.yr.Size = New System.Drawing.Size(180, 22)
        Me.yr.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(110, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 30)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "دخول"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(20, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 30)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "خروج"
        '
        'sign_in
        '
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(320, 180)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.u_name)
        Me.Controls.Add(Me.u_pass)
        Me.Controls.Add(Me.yr)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "sign_in"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تسجيل الدخول"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents u_name As System.Windows.Forms.TextBox
    Friend WithEvents u_pass As System.Windows.Forms.TextBox
    Friend WithEvents yr As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
