<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_stock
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_order = New System.Windows.Forms.TextBox()
        Me.btm_order = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.datagrid_view_order = New System.Windows.Forms.DataGridView()
        Me.btm_receive = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.list_alert = New System.Windows.Forms.ListBox()
        CType(Me.datagrid_product, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datagrid_view_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btm_order)
        Me.GroupBox1.Controls.Add(Me.txt_order)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.datagrid_product)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Size = New System.Drawing.Size(440, 420)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "สินค้า"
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
        Me.datagrid_product.Size = New System.Drawing.Size(428, 330)
        Me.datagrid_product.TabIndex = 0
        Me.datagrid_product.Name = "datagrid_product"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 364)
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "จำนวนที่สั่งผลิต"
        Me.Label1.Name = "Label1"
        '
        'txt_order
        '
        Me.txt_order.Location = New System.Drawing.Point(100, 361)
        Me.txt_order.Size = New System.Drawing.Size(100, 20)
        Me.txt_order.TabIndex = 2
        Me.txt_order.Name = "txt_order"
        '
        'btm_order
        '
        Me.btm_order.Location = New System.Drawing.Point(210, 355)
        Me.btm_order.Size = New System.Drawing.Size(120, 30)
        Me.btm_order.TabIndex = 3
        Me.btm_order.Text = "สั่งผลิตสินค้า"
        Me.btm_order.UseVisualStyleBackColor = True
        Me.btm_order.Name = "btm_order"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btm_receive)
        Me.GroupBox2.Controls.Add(Me.datagrid_view_order)
        Me.GroupBox2.Location = New System.Drawing.Point(458, 12)
        Me.GroupBox2.Size = New System.Drawing.Size(480, 300)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "รายการสั่งผลิตที่รอรับ"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'datagrid_view_order
        '
        Me.datagrid_view_order.AllowUserToAddRows = False
        Me.datagrid_view_order.AllowUserToDeleteRows = False
        Me.datagrid_view_order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_view_order.Location = New System.Drawing.Point(6, 19)
        Me.datagrid_view_order.ReadOnly = True
        Me.datagrid_view_order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_view_order.Size = New System.Drawing.Size(468, 240)
        Me.datagrid_view_order.TabIndex = 0
        Me.datagrid_view_order.Name = "datagrid_view_order"
        '
        'btm_receive
        '
        Me.btm_receive.Location = New System.Drawing.Point(354, 264)
        Me.btm_receive.Size = New System.Drawing.Size(120, 30)
        Me.btm_receive.TabIndex = 1
        Me.btm_receive.Text = "รับสินค้าเข้า"
        Me.btm_receive.UseVisualStyleBackColor = True
        Me.btm_receive.Name = "btm_receive"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.list_alert)
        Me.GroupBox3.Location = New System.Drawing.Point(458, 318)
        Me.GroupBox3.Size = New System.Drawing.Size(480, 114)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "สินค้าหมด"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'list_alert
        '
        Me.list_alert.ForeColor = System.Drawing.Color.Red
        Me.list_alert.FormattingEnabled = True
        Me.list_alert.Location = New System.Drawing.Point(6, 19)
        Me.list_alert.Size = New System.Drawing.Size(468, 82)
        Me.list_alert.TabIndex = 0
        Me.list_alert.Name = "list_alert"
        '
        'frm_stock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(950, 444)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frm_stock"
        Me.Text = "จัดการสต๊อกสินค้า"
        CType(Me.datagrid_product, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datagrid_view_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents datagrid_product As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_order As System.Windows.Forms.TextBox
    Friend WithEvents btm_order As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents datagrid_view_order As System.Windows.Forms.DataGridView
    Friend WithEvents btm_receive As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents list_alert As System.Windows.Forms.ListBox
End Class
