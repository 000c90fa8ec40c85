''' <summary>
''' When the form loads, fills ds_report's sale table first, then refreshes ReportViewer1 so the
''' report renders those rows.
''' </summary>
Public Class report_view_sale

    Private Sub report_view_sale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        saleTableAdapter.Fillsale(Me.ds_report.sale)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
