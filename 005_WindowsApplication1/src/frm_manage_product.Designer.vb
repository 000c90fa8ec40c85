<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_manage_product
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
        Me.datagrid_price = New System.Windows.Forms.DataGridView()
        Me.txt_search = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btm_add_pic = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_add_balance = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_add_price = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_add_name = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_add_id = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btm_edit_pic = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_edit_balance = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_edit_price = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_edit_name = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_edit_id = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pic_edit = New System.Windows.Forms.PictureBox()
        Me.openfile_product = New System.Windows.Forms.OpenFileDialog()
        Me.pic_add = New System.Windows.Forms.PictureBox()
        CType(Me.datagrid_price, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.pic_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_add, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'datagrid_price
        '
        Me.datagrid_price.AllowUserToAddRows = False
        Me.datagrid_price.AllowUserToDeleteRows = False
        Me.datagrid_price.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.datagrid_price.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_price.Location = New System.Drawing.Point(12, 47)
        Me.datagrid_price.Name = "datagrid_price"
        Me.datagrid_price.ReadOnly = True
        Me.datagrid_price.RowHeadersVisible = False
        Me.datagrid_price.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_price.Size = New System.Drawing.Size(330, 398)
        Me.datagrid_price.TabIndex = 0
        '
        'txt_search
        '
        Me.txt_search.Location = New System.Drawing.Point(52, 18)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.Size = New System.Drawing.Size(203, 20)
        Me.txt_search.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ค้นหา"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(360, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(379, 424)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.btm_add_pic)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.pic_add)
        Me.TabPage1.Controls.Add(Me.txt_add_balance)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txt_add_price)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txt_add_name)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txt_add_id)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(371, 398)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "เพิ่มสินค้าใหม่"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(71, 308)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(201, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "*กรุณากำหนดไฟล์ให้มีขนาดไม่เกิน 20 kb"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(187, 338)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 24)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "ยกเลิก"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(87, 338)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(76, 24)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "บันทึก"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btm_add_pic
        '
        Me.btm_add_pic.Location = New System.Drawing.Point(273, 220)
        Me.btm_add_pic.Name = "btm_add_pic"
        Me.btm_add_pic.Size = New System.Drawing.Size(76, 27)
        Me.btm_add_pic.TabIndex = 10
        Me.btm_add_pic.Text = "เลือกรูปภาพ"
        Me.btm_add_pic.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "รูปสินค้า"
        '
        'txt_add_balance
        '
        Me.txt_add_balance.Location = New System.Drawing.Point(101, 126)
        Me.txt_add_balance.Name = "txt_add_balance"
        Me.txt_add_balance.Size = New System.Drawing.Size(129, 20)
        Me.txt_add_balance.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "จำนวนคงเหลือ"
        '
        'txt_add_price
        '
        Me.txt_add_price.Location = New System.Drawing.Point(101, 100)
        Me.txt_add_price.Name = "txt_add_price"
        Me.txt_add_price.Size = New System.Drawing.Size(129, 20)
        Me.txt_add_price.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "ราคาสินค้า"
        '
        'txt_add_name
        '
        Me.txt_add_name.Location = New System.Drawing.Point(101, 74)
        Me.txt_add_name.Name = "txt_add_name"
        Me.txt_add_name.Size = New System.Drawing.Size(171, 20)
        Me.txt_add_name.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(49, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ชื่อสินค้า"
        '
        'txt_add_id
        '
        Me.txt_add_id.Location = New System.Drawing.Point(101, 49)
        Me.txt_add_id.Name = "txt_add_id"
        Me.txt_add_id.ReadOnly = True
        Me.txt_add_id.Size = New System.Drawing.Size(87, 20)
        Me.txt_add_id.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "รหัสสินค้า"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Button1)
        Me.TabPage2.Controls.Add(Me.Button4)
        Me.TabPage2.Controls.Add(Me.btm_edit_pic)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.txt_edit_balance)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.txt_edit_price)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txt_edit_name)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txt_edit_id)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.pic_edit)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(371, 398)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "แก้ไข / ลบสินค้า"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(129, 332)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(89, 23)
        Me.Button6.TabIndex = 28
        Me.Button6.Text = "ลบ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(72, 302)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(201, 13)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "*กรุณากำหนดไฟล์ให้มีขนาดไม่เกิน 20 kb"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(248, 332)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 24)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "ยกเลิก"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(23, 332)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(76, 24)
        Me.Button4.TabIndex = 25
        Me.Button4.Text = "แก้ไข"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btm_edit_pic
        '
        Me.btm_edit_pic.Location = New System.Drawing.Point(274, 214)
        Me.btm_edit_pic.Name = "btm_edit_pic"
        Me.btm_edit_pic.Size = New System.Drawing.Size(76, 27)
        Me.btm_edit_pic.TabIndex = 24
        Me.btm_edit_pic.Text = "เลือกรูปภาพ"
        Me.btm_edit_pic.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(36, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "รูปสินค้า"
        '
        'txt_edit_balance
        '
        Me.txt_edit_balance.Location = New System.Drawing.Point(102, 120)
        Me.txt_edit_balance.Name = "txt_edit_balance"
        Me.txt_edit_balance.ReadOnly = True
        Me.txt_edit_balance.Size = New System.Drawing.Size(63, 20)
        Me.txt_edit_balance.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "จำนวนคงเหลือ"
        '
        'txt_edit_price
        '
        Me.txt_edit_price.Location = New System.Drawing.Point(102, 94)
        Me.txt_edit_price.Name = "txt_edit_price"
        Me.txt_edit_price.Size = New System.Drawing.Size(129, 20)
        Me.txt_edit_price.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(36, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "ราคาสินค้า"
        '
        'txt_edit_name
        '
        Me.txt_edit_name.Location = New System.Drawing.Point(102, 68)
        Me.txt_edit_name.Name = "txt_edit_name"
        Me.txt_edit_name.Size = New System.Drawing.Size(171, 20)
        Me.txt_edit_name.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(50, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "ชื่อสินค้า"
        '
        'txt_edit_id
        '
        Me.txt_edit_id.Location = New System.Drawing.Point(102, 43)
        Me.txt_edit_id.Name = "txt_edit_id"
        Me.txt_edit_id.ReadOnly = True
        Me.txt_edit_id.Size = New System.Drawing.Size(91, 20)
        Me.txt_edit_id.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(44, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "รหัสสินค้า"
        '
        'pic_edit
        '
        Me.pic_edit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_edit.Location = New System.Drawing.Point(88, 162)
        Me.pic_edit.Name = "pic_edit"
        Me.pic_edit.Size = New System.Drawing.Size(166, 137)
        Me.pic_edit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_edit.TabIndex = 22
        Me.pic_edit.TabStop = False
        '
        'openfile_product
        '
        Me.openfile_product.Filter = "JPEG|*.jpg"
        '
        'pic_add
        '
        Me.pic_add.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pic_add.Image = My.Resources.Resources.defor_product
        Me.pic_add.Location = New System.Drawing.Point(87, 168)
        Me.pic_add.Name = "pic_add"
        Me.pic_add.Size = New System.Drawing.Size(166, 137)
        Me.pic_add.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_add.TabIndex = 8
        Me.pic_add.TabStop = False
        '
        'frm_manage_product
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 477)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_search)
        Me.Controls.Add(Me.datagrid_price)
        Me.Name = "frm_manage_product"
        Me.Text = "จัดการสินค้า"
        CType(Me.datagrid_price, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.pic_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_add, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents datagrid_price As System.Windows.Forms.DataGridView
    Friend WithEvents txt_search As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txt_add_price As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_add_name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_add_id As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_add_balance As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents openfile_product As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btm_add_pic As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btm_edit_pic As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pic_edit As System.Windows.Forms.PictureBox
    Friend WithEvents txt_edit_balance As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_edit_price As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_edit_name As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_edit_id As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pic_add As System.Windows.Forms.PictureBox
End Class
