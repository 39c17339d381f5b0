''' <summary>
''' Sorts the report's detail rows by the fs_code field in ascending order, just before the report
''' prints.
''' </summary>
Public Class report_01_oh
    Private Sub report_01_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        Me.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
    End Sub
End Class
