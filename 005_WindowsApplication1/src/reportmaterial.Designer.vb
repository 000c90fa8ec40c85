<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reportmaterial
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
        Me.materialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds_report_material = New WindowsApplication1.ds_report_material()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.materialTableAdapter = New WindowsApplication1.ds_report_materialTableAdapters.materialTableAdapter()
        CType(Me.materialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_report_material, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'materialBindingSource
        '
        Me.materialBindingSource.DataMember = "material"
        Me.materialBindingSource.DataSource = Me.ds_report_material
        '
        'ds_report_material
        '
        Me.ds_report_material.DataSetName = "ds_report_material"
        Me.ds_report_material.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.materialBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.reportmaterial.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(846, 439)
        Me.ReportViewer1.TabIndex = 0
        '
        'materialTableAdapter
        '
        Me.materialTableAdapter.ClearBeforeFill = True
        '
        'reportmaterial
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(846, 439)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "reportmaterial"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "รายงานการสั่งซื้อวัตถุดิบทั้งหมด"
        CType(Me.materialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_report_material, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents materialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ds_report_material As WindowsApplication1.ds_report_material
    Friend WithEvents materialTableAdapter As WindowsApplication1.ds_report_materialTableAdapters.materialTableAdapter
End Class
