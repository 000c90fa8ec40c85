<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_report_user
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.userBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds_report = New WindowsApplication1.ds_report()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.userTableAdapter = New WindowsApplication1.ds_reportTableAdapters.userTableAdapter()
        CType(Me.userBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'userBindingSource
        '
        Me.userBindingSource.DataMember = "user"
        Me.userBindingSource.DataSource = Me.ds_report
        '
        'ds_report
        '
        Me.ds_report.DataSetName = "ds_report"
        Me.ds_report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.userBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.reportviewuser.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(888, 416)
        Me.ReportViewer1.TabIndex = 0
        '
        'userTableAdapter
        '
        Me.userTableAdapter.ClearBeforeFill = True
        '
        'frm_report_user
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 416)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frm_report_user"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายงานพนักงานทั้งหมด"
        CType(Me.userBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents userBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ds_report As WindowsApplication1.ds_report
    Friend WithEvents userTableAdapter As WindowsApplication1.ds_reportTableAdapters.userTableAdapter
End Class
