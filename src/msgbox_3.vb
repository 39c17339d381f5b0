''' <summary>
''' The Yes / No / Cancel question that msgbox_30 shows on this form's default instance. Each
''' button closes the form with its DialogResult, which the callers read afterwards.
''' </summary>
Public Class msgbox_3
End Class
