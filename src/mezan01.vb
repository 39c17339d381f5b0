' Declares the empty class mezan01, importing DevExpress reporting, data-access and printing
' namespaces.
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI

Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess
Imports System.Drawing.Printing

Public Class mezan01

End Class
