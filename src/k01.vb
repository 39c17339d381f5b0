' Declares public class k01, which defines no members or behavior here.
Imports DevExpress.XtraReports.UI
Public Class k01

End Class
