''' <summary>
''' Help popup of the voucher screens (the "؟؟" label beside the voucher state): the function keys
''' that those screens' KeyDown handlers answer.
''' </summary>
Public Class memo_s

    Private Sub memo_s_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        help_t.Text = "F2  : البحث عن صنف" & vbCrLf &
                      "F3  : معلومات الصنف" & vbCrLf &
                      "F5  : تعديل الكمية - السعر - الخصم" & vbCrLf &
                      "F7  : خيارات الصنف" & vbCrLf &
                      "F8  : حذف الصنف" & vbCrLf &
                      "F9  : حفظ" & vbCrLf &
                      "F10 : جديد" & vbCrLf &
                      "F11 : طباعة" & vbCrLf &
                      "F12 : حفظ | طباعة | جديد" & vbCrLf &
                      "Esc : إغلاق قائمة الأصناف"
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
