''' <summary>
''' On load, fills ds_report.customer through its TableAdapter, then refreshes ReportViewer1 to show
''' it.
''' </summary>
Public Class review_customer

    Private Sub review_customer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        customerTableAdapter.Fillcustomer(Me.ds_report.customer)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
