''' <summary>
''' On load, fills the material table of ds_report_material, then refreshes ReportViewer1 so it
''' shows that data.
''' </summary>
Public Class reportmaterial

    Private Sub reportmaterial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        materialTableAdapter.Fill(Me.ds_report_material.material)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
