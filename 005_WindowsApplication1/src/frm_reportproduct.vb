''' <summary>
''' On load, fills ds_report.product through its TableAdapter, then refreshes ReportViewer1 so it
''' shows those rows.
''' </summary>
Public Class frm_reportproduct

    Private Sub frm_reportproduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        productTableAdapter.Fillproduct(Me.ds_report.product)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
