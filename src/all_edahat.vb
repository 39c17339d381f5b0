' Declares a dataset field and a SQL text field for this partial class.
Imports DevExpress.XtraEditors

Partial Public Class all_edahat

    Dim DSet1 As DataSet
    Dim SQLstr_edahat As String

End Class
