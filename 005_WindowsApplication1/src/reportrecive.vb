''' <summary>
''' On load, fills ds_report's add_receive table via Fillreceive, then refreshes ReportViewer1 to
''' show those rows.
''' </summary>
Public Class reportrecive

    Private Sub reportrecive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        add_receiveTableAdapter.Fillreceive(Me.ds_report.add_receive)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
