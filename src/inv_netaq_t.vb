' Imports the DevExpress XtraReports UI namespace for the empty public class declared below.
Imports DevExpress.XtraReports.UI

Public Class inv_netaq_t

End Class
