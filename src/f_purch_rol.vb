' Declares an empty public class, with the DevExpress XtraReports UI namespace imported.
Imports DevExpress.XtraReports.UI

Public Class f_purch_rol

End Class
