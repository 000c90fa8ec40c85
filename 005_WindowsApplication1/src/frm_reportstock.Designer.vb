<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_reportstock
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_reportstock))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt = New System.Windows.Forms.TextBox()
        Me.datagrid_stock = New System.Windows.Forms.DataGridView()
        Me.AddstockidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddstockproductidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddstocknameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddstockpriceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddstockorderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddstockdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddstockBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_report = New WindowsApplication1.ds_report()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Add_stockTableAdapter = New WindowsApplication1.ds_reportTableAdapters.add_stockTableAdapter()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.datagrid_stock, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddstockBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(854, 138)
        Me.Panel1.TabIndex = 0
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(669, 111)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 24)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "รายงานทั้งหมด"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker2)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Location = New System.Drawing.Point(71, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(475, 69)
        Me.GroupBox1.TabIndex = 8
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
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(854, 53)
        Me.Panel3.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label2.Location = New System.Drawing.Point(308, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 33)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "รายงานการสั่งผลิตสินค้า"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 412)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(854, 48)
        Me.Panel2.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label3.Location = New System.Drawing.Point(735, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "บาท"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label4.Location = New System.Drawing.Point(503, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ราคารวมทั้งหมด"
        '
        'txt
        '
        Me.txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt.Location = New System.Drawing.Point(629, 10)
        Me.txt.Name = "txt"
        Me.txt.Size = New System.Drawing.Size(100, 26)
        Me.txt.TabIndex = 9
        '
        'datagrid_stock
        '
        Me.datagrid_stock.AllowUserToDeleteRows = False
        Me.datagrid_stock.AutoGenerateColumns = False
        Me.datagrid_stock.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.datagrid_stock.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddstockidDataGridViewTextBoxColumn, Me.AddstockproductidDataGridViewTextBoxColumn, Me.AddstocknameDataGridViewTextBoxColumn, Me.AddstockpriceDataGridViewTextBoxColumn, Me.AddstockorderDataGridViewTextBoxColumn, Me.AddstockdateDataGridViewTextBoxColumn})
        Me.datagrid_stock.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.datagrid_stock.DataSource = Me.AddstockBindingSource
        Me.datagrid_stock.Location = New System.Drawing.Point(71, 144)
        Me.datagrid_stock.Name = "datagrid_stock"
        Me.datagrid_stock.ReadOnly = True
        Me.datagrid_stock.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_stock.Size = New System.Drawing.Size(698, 262)
        Me.datagrid_stock.TabIndex = 2
        '
        'AddstockidDataGridViewTextBoxColumn
        '
        Me.AddstockidDataGridViewTextBoxColumn.DataPropertyName = "add_stock_id"
        Me.AddstockidDataGridViewTextBoxColumn.HeaderText = "เลขที่ใบสั่งผลิตสินค้า"
        Me.AddstockidDataGridViewTextBoxColumn.Name = "AddstockidDataGridViewTextBoxColumn"
        Me.AddstockidDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddstockidDataGridViewTextBoxColumn.Width = 126
        '
        'AddstockproductidDataGridViewTextBoxColumn
        '
        Me.AddstockproductidDataGridViewTextBoxColumn.DataPropertyName = "add_stock_product_id"
        Me.AddstockproductidDataGridViewTextBoxColumn.HeaderText = "รหัสสินค้า"
        Me.AddstockproductidDataGridViewTextBoxColumn.Name = "AddstockproductidDataGridViewTextBoxColumn"
        Me.AddstockproductidDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddstockproductidDataGridViewTextBoxColumn.Width = 77
        '
        'AddstocknameDataGridViewTextBoxColumn
        '
        Me.AddstocknameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AddstocknameDataGridViewTextBoxColumn.DataPropertyName = "add_stock_name"
        Me.AddstocknameDataGridViewTextBoxColumn.HeaderText = "รายการการสั่งผลิต"
        Me.AddstocknameDataGridViewTextBoxColumn.Name = "AddstocknameDataGridViewTextBoxColumn"
        Me.AddstocknameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AddstockpriceDataGridViewTextBoxColumn
        '
        Me.AddstockpriceDataGridViewTextBoxColumn.DataPropertyName = "add_stock_price"
        Me.AddstockpriceDataGridViewTextBoxColumn.HeaderText = "ราคา/หน่วย"
        Me.AddstockpriceDataGridViewTextBoxColumn.Name = "AddstockpriceDataGridViewTextBoxColumn"
        Me.AddstockpriceDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddstockpriceDataGridViewTextBoxColumn.Width = 88
        '
        'AddstockorderDataGridViewTextBoxColumn
        '
        Me.AddstockorderDataGridViewTextBoxColumn.DataPropertyName = "add_stock_order"
        Me.AddstockorderDataGridViewTextBoxColumn.HeaderText = "จำนวนที่สั่งผลิต"
        Me.AddstockorderDataGridViewTextBoxColumn.Name = "AddstockorderDataGridViewTextBoxColumn"
        Me.AddstockorderDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddstockorderDataGridViewTextBoxColumn.Width = 103
        '
        'AddstockdateDataGridViewTextBoxColumn
        '
        Me.AddstockdateDataGridViewTextBoxColumn.DataPropertyName = "add_stock_date"
        Me.AddstockdateDataGridViewTextBoxColumn.HeaderText = "วันที่สั่งผลิต"
        Me.AddstockdateDataGridViewTextBoxColumn.Name = "AddstockdateDataGridViewTextBoxColumn"
        Me.AddstockdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.AddstockdateDataGridViewTextBoxColumn.Width = 84
        '
        'AddstockBindingSource
        '
        Me.AddstockBindingSource.DataMember = "add_stock"
        Me.AddstockBindingSource.DataSource = Me.Ds_report
        '
        'Ds_report
        '
        Me.Ds_report.DataSetName = "ds_report"
        Me.Ds_report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Add_stockTableAdapter
        '
        Me.Add_stockTableAdapter.ClearBeforeFill = True
        '
        'frm_reportstock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 460)
        Me.Controls.Add(Me.datagrid_stock)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_reportstock"
        Me.Text = "รายงานการสั่งผลิตสินค้า"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.datagrid_stock, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddstockBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt As System.Windows.Forms.TextBox
    Friend WithEvents datagrid_stock As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Ds_report As WindowsApplication1.ds_report
    Friend WithEvents AddstockBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Add_stockTableAdapter As WindowsApplication1.ds_reportTableAdapters.add_stockTableAdapter
    Friend WithEvents AddstockidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddstockproductidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddstocknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddstockpriceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddstockorderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddstockdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
