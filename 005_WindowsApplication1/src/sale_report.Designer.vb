<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sale_report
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sale_report))
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.datagrid_sale = New System.Windows.Forms.DataGridView
        Me.SaleidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalefullidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProductbalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ProducttotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UseridDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatesaleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.saleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ds_report = New WindowsApplication1.ds_report
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt = New System.Windows.Forms.TextBox
        Me.saleTableAdapter = New WindowsApplication1.ds_reportTableAdapters.saleTableAdapter
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.datagrid_sale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(913, 117)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(474, 58)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ค้นหา"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(154, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "ถึง"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(179, 19)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(102, 20)
        Me.DateTimePicker2.TabIndex = 2
        Me.DateTimePicker2.Value = New Date(2016, 6, 13, 0, 0, 0, 0)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(369, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 34)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(299, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "ค้นหา"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(46, 19)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(102, 20)
        Me.DateTimePicker1.TabIndex = 0
        Me.DateTimePicker1.Value = New Date(2016, 6, 13, 0, 0, 0, 0)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(737, 87)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "รายงานการขายทั้งหมด"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(913, 46)
        Me.Panel2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label1.Location = New System.Drawing.Point(336, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(260, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "รายงานการขายสินค้า"
        '
        'datagrid_sale
        '
        Me.datagrid_sale.AllowUserToDeleteRows = False
        Me.datagrid_sale.AutoGenerateColumns = False
        Me.datagrid_sale.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_sale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SaleidDataGridViewTextBoxColumn, Me.SalefullidDataGridViewTextBoxColumn, Me.ProductidDataGridViewTextBoxColumn, Me.ProductnameDataGridViewTextBoxColumn, Me.ProductbalanceDataGridViewTextBoxColumn, Me.ProducttotalDataGridViewTextBoxColumn, Me.UseridDataGridViewTextBoxColumn, Me.CustomernameDataGridViewTextBoxColumn, Me.DatesaleDataGridViewTextBoxColumn, Me.VatDataGridViewTextBoxColumn})
        Me.datagrid_sale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.datagrid_sale.DataSource = Me.saleBindingSource
        Me.datagrid_sale.Location = New System.Drawing.Point(35, 117)
        Me.datagrid_sale.Name = "datagrid_sale"
        Me.datagrid_sale.ReadOnly = True
        Me.datagrid_sale.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_sale.Size = New System.Drawing.Size(847, 272)
        Me.datagrid_sale.TabIndex = 2
        '
        'SaleidDataGridViewTextBoxColumn
        '
        Me.SaleidDataGridViewTextBoxColumn.DataPropertyName = "sale_id"
        Me.SaleidDataGridViewTextBoxColumn.FillWeight = 45.34005!
        Me.SaleidDataGridViewTextBoxColumn.HeaderText = "*"
        Me.SaleidDataGridViewTextBoxColumn.Name = "SaleidDataGridViewTextBoxColumn"
        Me.SaleidDataGridViewTextBoxColumn.ReadOnly = True
        Me.SaleidDataGridViewTextBoxColumn.Width = 36
        '
        'SalefullidDataGridViewTextBoxColumn
        '
        Me.SalefullidDataGridViewTextBoxColumn.DataPropertyName = "sale_full_id"
        Me.SalefullidDataGridViewTextBoxColumn.FillWeight = 123.6877!
        Me.SalefullidDataGridViewTextBoxColumn.HeaderText = "เลขที่ใบเสร็จ"
        Me.SalefullidDataGridViewTextBoxColumn.Name = "SalefullidDataGridViewTextBoxColumn"
        Me.SalefullidDataGridViewTextBoxColumn.ReadOnly = True
        Me.SalefullidDataGridViewTextBoxColumn.Width = 92
        '
        'ProductidDataGridViewTextBoxColumn
        '
        Me.ProductidDataGridViewTextBoxColumn.DataPropertyName = "product_id"
        Me.ProductidDataGridViewTextBoxColumn.FillWeight = 102.4672!
        Me.ProductidDataGridViewTextBoxColumn.HeaderText = "รหัสสินค้า"
        Me.ProductidDataGridViewTextBoxColumn.Name = "ProductidDataGridViewTextBoxColumn"
        Me.ProductidDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductidDataGridViewTextBoxColumn.Width = 77
        '
        'ProductnameDataGridViewTextBoxColumn
        '
        Me.ProductnameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProductnameDataGridViewTextBoxColumn.DataPropertyName = "product_name"
        Me.ProductnameDataGridViewTextBoxColumn.FillWeight = 126.3153!
        Me.ProductnameDataGridViewTextBoxColumn.HeaderText = "รายการสินค้า"
        Me.ProductnameDataGridViewTextBoxColumn.Name = "ProductnameDataGridViewTextBoxColumn"
        Me.ProductnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProductbalanceDataGridViewTextBoxColumn
        '
        Me.ProductbalanceDataGridViewTextBoxColumn.DataPropertyName = "product_balance"
        Me.ProductbalanceDataGridViewTextBoxColumn.FillWeight = 120.7371!
        Me.ProductbalanceDataGridViewTextBoxColumn.HeaderText = "จำนวนสินค้า"
        Me.ProductbalanceDataGridViewTextBoxColumn.Name = "ProductbalanceDataGridViewTextBoxColumn"
        Me.ProductbalanceDataGridViewTextBoxColumn.ReadOnly = True
        Me.ProductbalanceDataGridViewTextBoxColumn.Width = 91
        '
        'ProducttotalDataGridViewTextBoxColumn
        '
        Me.ProducttotalDataGridViewTextBoxColumn.DataPropertyName = "product_total"
        Me.ProducttotalDataGridViewTextBoxColumn.FillWeight = 131.6809!
        Me.ProducttotalDataGridViewTextBoxColumn.HeaderText = "ราคารวมสินค้า"
        Me.ProducttotalDataGridViewTextBoxColumn.Name = "ProducttotalDataGridViewTextBoxColumn"
        Me.ProducttotalDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UseridDataGridViewTextBoxColumn
        '
        Me.UseridDataGridViewTextBoxColumn.DataPropertyName = "user_id"
        Me.UseridDataGridViewTextBoxColumn.FillWeight = 90.5137!
        Me.UseridDataGridViewTextBoxColumn.HeaderText = "ชื่อผู้ขาย"
        Me.UseridDataGridViewTextBoxColumn.Name = "UseridDataGridViewTextBoxColumn"
        Me.UseridDataGridViewTextBoxColumn.ReadOnly = True
        Me.UseridDataGridViewTextBoxColumn.Width = 70
        '
        'CustomernameDataGridViewTextBoxColumn
        '
        Me.CustomernameDataGridViewTextBoxColumn.DataPropertyName = "customer_name"
        Me.CustomernameDataGridViewTextBoxColumn.FillWeight = 92.48015!
        Me.CustomernameDataGridViewTextBoxColumn.HeaderText = "ชื่อลูกค้า"
        Me.CustomernameDataGridViewTextBoxColumn.Name = "CustomernameDataGridViewTextBoxColumn"
        Me.CustomernameDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomernameDataGridViewTextBoxColumn.Width = 70
        '
        'DatesaleDataGridViewTextBoxColumn
        '
        Me.DatesaleDataGridViewTextBoxColumn.DataPropertyName = "date_sale"
        Me.DatesaleDataGridViewTextBoxColumn.FillWeight = 95.61997!
        Me.DatesaleDataGridViewTextBoxColumn.HeaderText = "วันที่ขาย"
        Me.DatesaleDataGridViewTextBoxColumn.Name = "DatesaleDataGridViewTextBoxColumn"
        Me.DatesaleDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatesaleDataGridViewTextBoxColumn.Width = 71
        '
        'VatDataGridViewTextBoxColumn
        '
        Me.VatDataGridViewTextBoxColumn.DataPropertyName = "vat"
        Me.VatDataGridViewTextBoxColumn.FillWeight = 71.15791!
        Me.VatDataGridViewTextBoxColumn.HeaderText = "ภาษี"
        Me.VatDataGridViewTextBoxColumn.Name = "VatDataGridViewTextBoxColumn"
        Me.VatDataGridViewTextBoxColumn.ReadOnly = True
        Me.VatDataGridViewTextBoxColumn.Width = 52
        '
        'saleBindingSource
        '
        Me.saleBindingSource.DataMember = "sale"
        Me.saleBindingSource.DataSource = Me.ds_report
        '
        'ds_report
        '
        Me.ds_report.DataSetName = "ds_report"
        Me.ds_report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.txt)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 387)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(913, 59)
        Me.Panel3.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(807, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "บาท"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(575, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ราคารวมทั้งหมด"
        '
        'txt
        '
        Me.txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt.Location = New System.Drawing.Point(701, 13)
        Me.txt.Name = "txt"
        Me.txt.Size = New System.Drawing.Size(100, 26)
        Me.txt.TabIndex = 0
        '
        'saleTableAdapter
        '
        Me.saleTableAdapter.ClearBeforeFill = True
        '
        'sale_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 446)
        Me.Controls.Add(Me.datagrid_sale)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "sale_report"
        Me.Text = "รายงานการขายสินค้า"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.datagrid_sale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.saleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents datagrid_sale As System.Windows.Forms.DataGridView
    Friend WithEvents saleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ds_report As WindowsApplication1.ds_report
    Friend WithEvents saleTableAdapter As WindowsApplication1.ds_reportTableAdapters.saleTableAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SaleidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalefullidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProductbalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProducttotalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UseridDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomernameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatesaleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
