' Declares the empty class f_rep01, with the DevExpress XtraReports UI namespace imported.
Imports DevExpress.XtraReports.UI

Public Class f_rep01

End Class
