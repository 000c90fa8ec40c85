''' <summary>
''' On load, fills ds_report.user through its TableAdapter, then refreshes ReportViewer1 to show it.
''' </summary>
Public Class frm_report_user

    Private Sub frm_report_user_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        userTableAdapter.Filluser(Me.ds_report.user)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
