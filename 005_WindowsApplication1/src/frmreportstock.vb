''' <summary>
''' On load, fills ds_report.add_stock through its TableAdapter, then refreshes ReportViewer1 so it
''' shows those rows.
''' </summary>
Public Class frmreportstock

    Private Sub frmreportstock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        add_stockTableAdapter.Filladd_stock(Me.ds_report.add_stock)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
