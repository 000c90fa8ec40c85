''' <summary>
''' On load, fills ds_report's cancel table through its adapter before refreshing ReportViewer1 to
''' display it.
''' </summary>
Public Class reportcancel

    Private Sub reportcancel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cancelTableAdapter.Fillcancel(Me.ds_report.cancel)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
