' Stand-in for Microsoft.Reporting.WinForms (ReportViewer), a renderer that is not to be had
' here. Only the members the report windows call: RefreshReport shows the rows of the first
' data source in a read-only grid instead of rendering the .rdlc.
Imports System.Collections.ObjectModel

Namespace Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ServerReport
        Public Property ReportServerUrl As Uri
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Public ReadOnly Property ServerReport As New ServerReport
        Public ReadOnly Property Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Sub RefreshReport()
            Grid.DataSource = If(LocalReport.DataSources.Count > 0, LocalReport.DataSources(0).Value, Nothing)
        End Sub
    End Class

End Namespace
