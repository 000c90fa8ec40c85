<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_reportreceive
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_reportreceive))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.datagrid_receive = New System.Windows.Forms.DataGridView()
        Me.ReceiveidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProductnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReceiveorderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatereceiveDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddreceiveBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsreportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_report = New WindowsApplication1.ds_report()
        Me.AddreceiveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Add_receiveTableAdapter = New WindowsApplication1.ds_reportTableAdapters.add_receiveTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.datagrid_receive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddreceiveBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsreportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_report, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddreceiveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(848, 147)
        Me.Panel1.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(638, 121)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 23)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "รายงานการรับเข้าทั้งหมด"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Location = New System.Drawing.Point(69, 62)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(475, 69)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ค้นหา"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(390, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 34)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(321, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(63, 34)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "ค้นหา"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(164, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ถึง"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(189, 26)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(108, 20)
        Me.DateTimePicker2.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(52, 26)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(106, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(848, 56)
        Me.Panel2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(287, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(286, 33)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "รายงานการรับสินค้าเข้า"
        '
        'datagrid_receive
        '
        Me.datagrid_receive.AllowUserToDeleteRows = False
        Me.datagrid_receive.AutoGenerateColumns = False
        Me.datagrid_receive.BackgroundColor = System.Drawing.SystemColors.ActiveBorder
        Me.datagrid_receive.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.datagrid_receive.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReceiveidDataGridViewTextBoxColumn, Me.StockidDataGridViewTextBoxColumn, Me.ProductidDataGridViewTextBoxColumn, Me.ProductnameDataGridViewTextBoxColumn, Me.ReceiveorderDataGridViewTextBoxColumn, Me.DatereceiveDataGridViewTextBoxColumn})
        Me.datagrid_receive.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.datagrid_receive.DataSource = Me.AddreceiveBindingSource1
        Me.datagrid_receive.Location = New System.Drawing.Point(69, 145)
        Me.datagrid_receive.Name = "datagrid_receive"
        Me.datagrid_receive.ReadOnly = True
        Me.datagrid_receive.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_receive.Size = New System.Drawing.Size(705, 332)
        Me.datagrid_receive.TabIndex = 1
        '
        'ReceiveidDataGridViewTextBoxColumn
        '
        Me.ReceiveidDataGridViewTextBoxColumn.DataPropertyName = "receive_id"
        Me.ReceiveidDataGridViewTextBoxColumn.HeaderText = "ลำดับที่"
        Me.ReceiveidDataGridViewTextBoxColumn.Name = "ReceiveidDataGridViewTextBoxColumn"
        Me.ReceiveidDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReceiveidDataGridViewTextBoxColumn.Width = 64
        '
        'StockidDataGridViewTextBoxColumn
        '
        Me.StockidDataGridViewTextBoxColumn.DataPropertyName = "stock_id"
        Me.StockidDataGridViewTextBoxColumn.HeaderText = "เลขที่ใบสั่งผลิตสินค้า"
        Me.StockidDataGridViewTextBoxColumn.Name = "StockidDataGridViewTextBoxColumn"
        Me.StockidDataGridViewTextBoxColumn.ReadOnly = True
        Me.StockidDataGridViewTextBoxColumn.Width = 126
        '
        'ProductidDataGridViewTextBoxColumn
        '
        Me.ProductidDataGridViewTextBoxColumn.DataPropertyName = "product_id"
        Me.ProductidDataGridViewTextBoxColumn.HeaderText = "รหัสสินค้า"
        Me.ProductidDataGridViewTextBoxColumn.Name = "ProductidDataGridViewTextBoxColumn"
        Me.ProductidDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductidDataGridViewTextBoxColumn.Width = 77
        '
        'ProductnameDataGridViewTextBoxColumn
        '
        Me.ProductnameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductnameDataGridViewTextBoxColumn.DataPropertyName = "product_name"
        Me.ProductnameDataGridViewTextBoxColumn.HeaderText = "รายการสินค้าที่สั่งผลิต"
        Me.ProductnameDataGridViewTextBoxColumn.Name = "ProductnameDataGridViewTextBoxColumn"
        Me.ProductnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ReceiveorderDataGridViewTextBoxColumn
        '
        Me.ReceiveorderDataGridViewTextBoxColumn.DataPropertyName = "receive_order"
        Me.ReceiveorderDataGridViewTextBoxColumn.HeaderText = "จำนวนสินค้ารับเข้า"
        Me.ReceiveorderDataGridViewTextBoxColumn.Name = "ReceiveorderDataGridViewTextBoxColumn"
        Me.ReceiveorderDataGridViewTextBoxColumn.ReadOnly = True
        Me.ReceiveorderDataGridViewTextBoxColumn.Width = 120
        '
        'DatereceiveDataGridViewTextBoxColumn
        '
        Me.DatereceiveDataGridViewTextBoxColumn.DataPropertyName = "date_receive"
        Me.DatereceiveDataGridViewTextBoxColumn.HeaderText = "วันที่รับสินค้าเข้า"
        Me.DatereceiveDataGridViewTextBoxColumn.Name = "DatereceiveDataGridViewTextBoxColumn"
        Me.DatereceiveDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatereceiveDataGridViewTextBoxColumn.Width = 108
        '
        'AddreceiveBindingSource1
        '
        Me.AddreceiveBindingSource1.DataMember = "add_receive"
        Me.AddreceiveBindingSource1.DataSource = Me.DsreportBindingSource
        '
        'DsreportBindingSource
        '
        Me.DsreportBindingSource.DataSource = Me.Ds_report
        Me.DsreportBindingSource.Position = 0
        '
        'Ds_report
        '
        Me.Ds_report.DataSetName = "ds_report"
        Me.Ds_report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AddreceiveBindingSource
        '
        Me.AddreceiveBindingSource.DataMember = "add_receive"
        Me.AddreceiveBindingSource.DataSource = Me.DsreportBindingSource
        '
        'Add_receiveTableAdapter
        '
        Me.Add_receiveTableAdapter.ClearBeforeFill = True
        '
        'PrintDocument1
        '
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'frm_reportreceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(848, 489)
        Me.Controls.Add(Me.datagrid_receive)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_reportreceive"
        Me.Text = "รายงานการรับสินค้าเข้า"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.datagrid_receive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddreceiveBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsreportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_report, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddreceiveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents datagrid_receive As System.Windows.Forms.DataGridView
    Friend WithEvents DsreportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_report As WindowsApplication1.ds_report
    Friend WithEvents AddreceiveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddreceiveBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Add_receiveTableAdapter As WindowsApplication1.ds_reportTableAdapters.add_receiveTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ReceiveidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReceiveorderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatereceiveDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
