''' <summary>
''' Sorts the report's detail rows ascending by the fs_code field just before each print starts.
''' </summary>
Public Class report_01

    Private Sub report_01_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("fs_code", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
    End Sub
End Class
