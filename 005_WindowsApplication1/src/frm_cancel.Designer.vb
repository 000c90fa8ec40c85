<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_cancel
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_search_cancel = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_search = New System.Windows.Forms.TextBox()
        Me.datagrid_cancel = New System.Windows.Forms.DataGridView()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_cancel_note = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_cancel_customername = New System.Windows.Forms.TextBox()
        Me.txt_cancel_user = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_cancel_date = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_cancel_id = New System.Windows.Forms.TextBox()
        Me.btm_cancel = New System.Windows.Forms.Button()
        Me.btm_save = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_test = New System.Windows.Forms.TextBox()
        Me.txt_total_cancel = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.datagrid_cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Controls.Add(Me.datagrid_cancel)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txt_cancel_note)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txt_cancel_customername)
        Me.Panel2.Controls.Add(Me.txt_cancel_user)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.btm_cancel)
        Me.Panel2.Controls.Add(Me.btm_save)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(870, 373)
        Me.Panel2.TabIndex = 21
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_search_cancel)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txt_search)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(409, 52)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ค้นหา"
        '
        'txt_search_cancel
        '
        Me.txt_search_cancel.Location = New System.Drawing.Point(156, 19)
        Me.txt_search_cancel.Name = "txt_search_cancel"
        Me.txt_search_cancel.Size = New System.Drawing.Size(100, 20)
        Me.txt_search_cancel.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(46, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "เลขที่ใบเสร็จ"
        '
        'txt_search
        '
        Me.txt_search.Location = New System.Drawing.Point(120, 19)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.ReadOnly = True
        Me.txt_search.Size = New System.Drawing.Size(30, 20)
        Me.txt_search.TabIndex = 5
        Me.txt_search.Text = "IV-"
        '
        'datagrid_cancel
        '
        Me.datagrid_cancel.AllowUserToAddRows = False
        Me.datagrid_cancel.AllowUserToDeleteRows = False
        Me.datagrid_cancel.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.datagrid_cancel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_cancel.Location = New System.Drawing.Point(450, 6)
        Me.datagrid_cancel.Name = "datagrid_cancel"
        Me.datagrid_cancel.ReadOnly = True
        Me.datagrid_cancel.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_cancel.Size = New System.Drawing.Size(408, 335)
        Me.datagrid_cancel.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(42, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "หมายเหตุ"
        '
        'txt_cancel_note
        '
        Me.txt_cancel_note.Location = New System.Drawing.Point(101, 198)
        Me.txt_cancel_note.Name = "txt_cancel_note"
        Me.txt_cancel_note.Size = New System.Drawing.Size(275, 20)
        Me.txt_cancel_note.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "พนักงานขาย"
        '
        'txt_cancel_customername
        '
        Me.txt_cancel_customername.Location = New System.Drawing.Point(98, 143)
        Me.txt_cancel_customername.Name = "txt_cancel_customername"
        Me.txt_cancel_customername.ReadOnly = True
        Me.txt_cancel_customername.Size = New System.Drawing.Size(131, 20)
        Me.txt_cancel_customername.TabIndex = 9
        '
        'txt_cancel_user
        '
        Me.txt_cancel_user.Location = New System.Drawing.Point(101, 169)
        Me.txt_cancel_user.Name = "txt_cancel_user"
        Me.txt_cancel_user.ReadOnly = True
        Me.txt_cancel_user.Size = New System.Drawing.Size(167, 20)
        Me.txt_cancel_user.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(47, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ชื่อลูกค้า"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt_cancel_date)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txt_cancel_id)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 77)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 60)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "คืนสินค้า"
        '
        'txt_cancel_date
        '
        Me.txt_cancel_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txt_cancel_date.Location = New System.Drawing.Point(265, 26)
        Me.txt_cancel_date.Name = "txt_cancel_date"
        Me.txt_cancel_date.Size = New System.Drawing.Size(105, 20)
        Me.txt_cancel_date.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(214, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "วันที่คืน"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "เลขที่ใบคืน"
        '
        'txt_cancel_id
        '
        Me.txt_cancel_id.Location = New System.Drawing.Point(92, 26)
        Me.txt_cancel_id.Name = "txt_cancel_id"
        Me.txt_cancel_id.ReadOnly = True
        Me.txt_cancel_id.Size = New System.Drawing.Size(88, 20)
        Me.txt_cancel_id.TabIndex = 0
        '
        'btm_cancel
        '
        Me.btm_cancel.Location = New System.Drawing.Point(223, 237)
        Me.btm_cancel.Name = "btm_cancel"
        Me.btm_cancel.Size = New System.Drawing.Size(76, 36)
        Me.btm_cancel.TabIndex = 2
        Me.btm_cancel.Text = "ยกเลิก"
        Me.btm_cancel.UseVisualStyleBackColor = True
        '
        'btm_save
        '
        Me.btm_save.Location = New System.Drawing.Point(132, 237)
        Me.btm_save.Name = "btm_save"
        Me.btm_save.Size = New System.Drawing.Size(76, 36)
        Me.btm_save.TabIndex = 1
        Me.btm_save.Text = "บันทึก"
        Me.btm_save.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txt_test)
        Me.Panel1.Controls.Add(Me.txt_total_cancel)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(870, 91)
        Me.Panel1.TabIndex = 20
        '
        'txt_test
        '
        Me.txt_test.BackColor = System.Drawing.SystemColors.MenuText
        Me.txt_test.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_test.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_test.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_test.ForeColor = System.Drawing.Color.White
        Me.txt_test.Location = New System.Drawing.Point(254, 62)
        Me.txt_test.Name = "txt_test"
        Me.txt_test.Size = New System.Drawing.Size(616, 29)
        Me.txt_test.TabIndex = 2
        Me.txt_test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_total_cancel
        '
        Me.txt_total_cancel.BackColor = System.Drawing.SystemColors.MenuText
        Me.txt_total_cancel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_total_cancel.Dock = System.Windows.Forms.DockStyle.Top
        Me.txt_total_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.txt_total_cancel.ForeColor = System.Drawing.Color.Red
        Me.txt_total_cancel.Location = New System.Drawing.Point(254, 0)
        Me.txt_total_cancel.Name = "txt_total_cancel"
        Me.txt_total_cancel.Size = New System.Drawing.Size(616, 62)
        Me.txt_total_cancel.TabIndex = 1
        Me.txt_total_cancel.Text = "0.00"
        Me.txt_total_cancel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(254, 91)
        Me.Panel3.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 31)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "จำนวนเงินที่คืน"
        '
        'frm_cancel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 464)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_cancel"
        Me.Text = "ยกเลิกใบเสร็จและคืนสินค้า"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.datagrid_cancel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_cancel_note As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_cancel_customername As System.Windows.Forms.TextBox
    Friend WithEvents txt_cancel_user As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_cancel_id As System.Windows.Forms.TextBox
    Friend WithEvents btm_cancel As System.Windows.Forms.Button
    Friend WithEvents btm_save As System.Windows.Forms.Button
    Friend WithEvents txt_cancel_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents datagrid_cancel As System.Windows.Forms.DataGridView
    Friend WithEvents txt_test As System.Windows.Forms.TextBox
    Friend WithEvents txt_total_cancel As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_search_cancel As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_search As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
