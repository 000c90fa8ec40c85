<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_sale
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.datagrid_product = New System.Windows.Forms.DataGridView()
        Me.listview_sale = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_cudtomer_id = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_customer_name = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_customer_add = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_customer_tel = New System.Windows.Forms.Label()
        Me.btm_customer = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_total_price = New System.Windows.Forms.TextBox()
        Me.btm_save = New System.Windows.Forms.Button()
        CType(Me.datagrid_product, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.datagrid_product)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Size = New System.Drawing.Size(420, 420)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "สินค้า (ดับเบิลคลิกเพื่อเลือก)"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'datagrid_product
        '
        Me.datagrid_product.AllowUserToAddRows = False
        Me.datagrid_product.AllowUserToDeleteRows = False
        Me.datagrid_product.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_product.Location = New System.Drawing.Point(6, 19)
        Me.datagrid_product.ReadOnly = True
        Me.datagrid_product.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_product.Size = New System.Drawing.Size(408, 395)
        Me.datagrid_product.TabIndex = 0
        Me.datagrid_product.Name = "datagrid_product"
        '
        'listview_sale
        '
        Me.listview_sale.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.listview_sale.FullRowSelect = True
        Me.listview_sale.GridLines = True
        Me.listview_sale.Location = New System.Drawing.Point(438, 18)
        Me.listview_sale.Size = New System.Drawing.Size(500, 250)
        Me.listview_sale.TabIndex = 1
        Me.listview_sale.UseCompatibleStateImageBehavior = False
        Me.listview_sale.View = System.Windows.Forms.View.Details
        Me.listview_sale.Name = "listview_sale"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ลำดับ"
        Me.ColumnHeader1.Width = 45
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "รหัสสินค้า"
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "รายการ"
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "จำนวน"
        Me.ColumnHeader4.Width = 55
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "หน่วย"
        Me.ColumnHeader5.Width = 50
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ราคา"
        Me.ColumnHeader6.Width = 60
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "รวม"
        Me.ColumnHeader7.Width = 70
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btm_customer)
        Me.GroupBox2.Controls.Add(Me.lbl_customer_tel)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.lbl_customer_add)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lbl_customer_name)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lbl_cudtomer_id)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(438, 274)
        Me.GroupBox2.Size = New System.Drawing.Size(500, 110)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ลูกค้า"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "รหัสลูกค้า"
        Me.Label1.Name = "Label1"
        '
        'lbl_cudtomer_id
        '
        Me.lbl_cudtomer_id.AutoSize = True
        Me.lbl_cudtomer_id.Location = New System.Drawing.Point(90, 22)
        Me.lbl_cudtomer_id.Size = New System.Drawing.Size(60, 13)
        Me.lbl_cudtomer_id.TabIndex = 1
        Me.lbl_cudtomer_id.Text = ""
        Me.lbl_cudtomer_id.Name = "lbl_cudtomer_id"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 44)
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ชื่อ-สกุล"
        Me.Label2.Name = "Label2"
        '
        'lbl_customer_name
        '
        Me.lbl_customer_name.AutoSize = True
        Me.lbl_customer_name.Location = New System.Drawing.Point(90, 44)
        Me.lbl_customer_name.Size = New System.Drawing.Size(60, 13)
        Me.lbl_customer_name.TabIndex = 3
        Me.lbl_customer_name.Text = ""
        Me.lbl_customer_name.Name = "lbl_customer_name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 66)
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "ที่อยู่"
        Me.Label3.Name = "Label3"
        '
        'lbl_customer_add
        '
        Me.lbl_customer_add.AutoSize = True
        Me.lbl_customer_add.Location = New System.Drawing.Point(90, 66)
        Me.lbl_customer_add.Size = New System.Drawing.Size(60, 13)
        Me.lbl_customer_add.TabIndex = 5
        Me.lbl_customer_add.Text = ""
        Me.lbl_customer_add.Name = "lbl_customer_add"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 88)
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "เบอร์โทร"
        Me.Label4.Name = "Label4"
        '
        'lbl_customer_tel
        '
        Me.lbl_customer_tel.AutoSize = True
        Me.lbl_customer_tel.Location = New System.Drawing.Point(90, 88)
        Me.lbl_customer_tel.Size = New System.Drawing.Size(60, 13)
        Me.lbl_customer_tel.TabIndex = 7
        Me.lbl_customer_tel.Text = ""
        Me.lbl_customer_tel.Name = "lbl_customer_tel"
        '
        'btm_customer
        '
        Me.btm_customer.Location = New System.Drawing.Point(390, 18)
        Me.btm_customer.Size = New System.Drawing.Size(100, 30)
        Me.btm_customer.TabIndex = 8
        Me.btm_customer.Text = "เลือกลูกค้า"
        Me.btm_customer.UseVisualStyleBackColor = True
        Me.btm_customer.Name = "btm_customer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(438, 400)
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ราคารวม"
        Me.Label5.Name = "Label5"
        '
        'txt_total_price
        '
        Me.txt_total_price.Location = New System.Drawing.Point(510, 397)
        Me.txt_total_price.ReadOnly = True
        Me.txt_total_price.Size = New System.Drawing.Size(150, 20)
        Me.txt_total_price.TabIndex = 4
        Me.txt_total_price.Text = "0.00"
        Me.txt_total_price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt_total_price.Name = "txt_total_price"
        '
        'btm_save
        '
        Me.btm_save.Location = New System.Drawing.Point(838, 392)
        Me.btm_save.Size = New System.Drawing.Size(100, 30)
        Me.btm_save.TabIndex = 5
        Me.btm_save.Text = "บันทึกการขาย"
        Me.btm_save.UseVisualStyleBackColor = True
        Me.btm_save.Name = "btm_save"
        '
        'frm_sale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 444)
        Me.Controls.Add(Me.btm_save)
        Me.Controls.Add(Me.txt_total_price)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.listview_sale)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frm_sale"
        Me.Text = "ขายสินค้า"
        CType(Me.datagrid_product, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents datagrid_product As System.Windows.Forms.DataGridView
    Friend WithEvents listview_sale As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_cudtomer_id As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_customer_name As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_customer_add As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_customer_tel As System.Windows.Forms.Label
    Friend WithEvents btm_customer As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_total_price As System.Windows.Forms.TextBox
    Friend WithEvents btm_save As System.Windows.Forms.Button
End Class
