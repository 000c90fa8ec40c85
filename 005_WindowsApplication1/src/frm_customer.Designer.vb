<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_customer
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.datagrid_search = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_search = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btm_edit = New System.Windows.Forms.Button()
        Me.btm_delete = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_show_sname = New System.Windows.Forms.ComboBox()
        Me.txt_show_tel = New System.Windows.Forms.TextBox()
        Me.txt_show_add = New System.Windows.Forms.TextBox()
        Me.txt_show_name = New System.Windows.Forms.TextBox()
        Me.txt_show_id = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btm_add_clear = New System.Windows.Forms.Button()
        Me.btm_add_save = New System.Windows.Forms.Button()
        Me.txt_add_sname = New System.Windows.Forms.ComboBox()
        Me.txt_add_tel = New System.Windows.Forms.TextBox()
        Me.txt_add_add = New System.Windows.Forms.TextBox()
        Me.txt_add_name = New System.Windows.Forms.TextBox()
        Me.txt_add_id = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.datagrid_search, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.datagrid_search)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 477)
        Me.Panel1.TabIndex = 0
        '
        'datagrid_search
        '
        Me.datagrid_search.AllowUserToAddRows = False
        Me.datagrid_search.AllowUserToDeleteRows = False
        Me.datagrid_search.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_search.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datagrid_search.Location = New System.Drawing.Point(0, 47)
        Me.datagrid_search.Name = "datagrid_search"
        Me.datagrid_search.ReadOnly = True
        Me.datagrid_search.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_search.Size = New System.Drawing.Size(355, 430)
        Me.datagrid_search.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txt_search)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(355, 47)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(65, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "ค้นหา"
        '
        'txt_search
        '
        Me.txt_search.Location = New System.Drawing.Point(110, 12)
        Me.txt_search.Name = "txt_search"
        Me.txt_search.Size = New System.Drawing.Size(165, 20)
        Me.txt_search.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(355, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(571, 477)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btm_edit)
        Me.TabPage1.Controls.Add(Me.btm_delete)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.txt_show_sname)
        Me.TabPage1.Controls.Add(Me.txt_show_tel)
        Me.TabPage1.Controls.Add(Me.txt_show_add)
        Me.TabPage1.Controls.Add(Me.txt_show_name)
        Me.TabPage1.Controls.Add(Me.txt_show_id)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(563, 451)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "แสดงข้อมูลลูกค้า"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btm_edit
        '
        Me.btm_edit.Location = New System.Drawing.Point(117, 287)
        Me.btm_edit.Name = "btm_edit"
        Me.btm_edit.Size = New System.Drawing.Size(75, 23)
        Me.btm_edit.TabIndex = 14
        Me.btm_edit.Text = "แก้ไข"
        Me.btm_edit.UseVisualStyleBackColor = True
        '
        'btm_delete
        '
        Me.btm_delete.Location = New System.Drawing.Point(217, 287)
        Me.btm_delete.Name = "btm_delete"
        Me.btm_delete.Size = New System.Drawing.Size(75, 23)
        Me.btm_delete.TabIndex = 13
        Me.btm_delete.Text = "ลบข้อมูล"
        Me.btm_delete.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(320, 287)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "ยกเลิก"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt_show_sname
        '
        Me.txt_show_sname.FormattingEnabled = True
        Me.txt_show_sname.Items.AddRange(New Object() {"นาย", "นาง", "นางสาว", "คุณ"})
        Me.txt_show_sname.Location = New System.Drawing.Point(178, 115)
        Me.txt_show_sname.Name = "txt_show_sname"
        Me.txt_show_sname.Size = New System.Drawing.Size(86, 21)
        Me.txt_show_sname.TabIndex = 11
        '
        'txt_show_tel
        '
        Me.txt_show_tel.Location = New System.Drawing.Point(178, 215)
        Me.txt_show_tel.MaxLength = 10
        Me.txt_show_tel.Name = "txt_show_tel"
        Me.txt_show_tel.Size = New System.Drawing.Size(95, 20)
        Me.txt_show_tel.TabIndex = 10
        '
        'txt_show_add
        '
        Me.txt_show_add.Location = New System.Drawing.Point(178, 170)
        Me.txt_show_add.Multiline = True
        Me.txt_show_add.Name = "txt_show_add"
        Me.txt_show_add.Size = New System.Drawing.Size(196, 39)
        Me.txt_show_add.TabIndex = 9
        '
        'txt_show_name
        '
        Me.txt_show_name.Location = New System.Drawing.Point(178, 142)
        Me.txt_show_name.Name = "txt_show_name"
        Me.txt_show_name.Size = New System.Drawing.Size(176, 20)
        Me.txt_show_name.TabIndex = 7
        '
        'txt_show_id
        '
        Me.txt_show_id.Enabled = False
        Me.txt_show_id.Location = New System.Drawing.Point(177, 84)
        Me.txt_show_id.Name = "txt_show_id"
        Me.txt_show_id.ReadOnly = True
        Me.txt_show_id.Size = New System.Drawing.Size(86, 20)
        Me.txt_show_id.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(95, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "เบอร์โทรศัพท์"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(140, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "ที่อยู่"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(119, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ชื่อ - สกุล"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(115, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "คำนำหน้า"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(115, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "รหัสลูกค้า"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btm_add_clear)
        Me.TabPage2.Controls.Add(Me.btm_add_save)
        Me.TabPage2.Controls.Add(Me.txt_add_sname)
        Me.TabPage2.Controls.Add(Me.txt_add_tel)
        Me.TabPage2.Controls.Add(Me.txt_add_add)
        Me.TabPage2.Controls.Add(Me.txt_add_name)
        Me.TabPage2.Controls.Add(Me.txt_add_id)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(563, 451)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "เพิ่มข้อมูล"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btm_add_clear
        '
        Me.btm_add_clear.Location = New System.Drawing.Point(251, 271)
        Me.btm_add_clear.Name = "btm_add_clear"
        Me.btm_add_clear.Size = New System.Drawing.Size(75, 23)
        Me.btm_add_clear.TabIndex = 25
        Me.btm_add_clear.Text = "ยกเลิก"
        Me.btm_add_clear.UseVisualStyleBackColor = True
        '
        'btm_add_save
        '
        Me.btm_add_save.Location = New System.Drawing.Point(155, 271)
        Me.btm_add_save.Name = "btm_add_save"
        Me.btm_add_save.Size = New System.Drawing.Size(75, 23)
        Me.btm_add_save.TabIndex = 24
        Me.btm_add_save.Text = "บันทึกข้อมูล"
        Me.btm_add_save.UseVisualStyleBackColor = True
        '
        'txt_add_sname
        '
        Me.txt_add_sname.FormattingEnabled = True
        Me.txt_add_sname.Items.AddRange(New Object() {"นาย", "นาง", "นางสาว", "คุณ"})
        Me.txt_add_sname.Location = New System.Drawing.Point(178, 109)
        Me.txt_add_sname.Name = "txt_add_sname"
        Me.txt_add_sname.Size = New System.Drawing.Size(86, 21)
        Me.txt_add_sname.TabIndex = 23
        Me.txt_add_sname.Text = "คุณ"
        '
        'txt_add_tel
        '
        Me.txt_add_tel.Location = New System.Drawing.Point(178, 209)
        Me.txt_add_tel.MaxLength = 10
        Me.txt_add_tel.Name = "txt_add_tel"
        Me.txt_add_tel.Size = New System.Drawing.Size(102, 20)
        Me.txt_add_tel.TabIndex = 22
        '
        'txt_add_add
        '
        Me.txt_add_add.Location = New System.Drawing.Point(178, 164)
        Me.txt_add_add.Multiline = True
        Me.txt_add_add.Name = "txt_add_add"
        Me.txt_add_add.Size = New System.Drawing.Size(196, 39)
        Me.txt_add_add.TabIndex = 21
        '
        'txt_add_name
        '
        Me.txt_add_name.Location = New System.Drawing.Point(178, 136)
        Me.txt_add_name.Name = "txt_add_name"
        Me.txt_add_name.Size = New System.Drawing.Size(176, 20)
        Me.txt_add_name.TabIndex = 19
        '
        'txt_add_id
        '
        Me.txt_add_id.Enabled = False
        Me.txt_add_id.Location = New System.Drawing.Point(178, 83)
        Me.txt_add_id.Name = "txt_add_id"
        Me.txt_add_id.ReadOnly = True
        Me.txt_add_id.Size = New System.Drawing.Size(86, 20)
        Me.txt_add_id.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(95, 212)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "เบอร์โทรศัพท์"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(140, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "ที่อยู่"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(119, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "ชื่อ - สกุล"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(115, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "คำนำหน้า"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(116, 86)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(51, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "รหัสลูกค้า"
        '
        'frm_customer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 477)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_customer"
        Me.Text = "จัดการลูกค้า"
        Me.Panel1.ResumeLayout(False)
        CType(Me.datagrid_search, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents datagrid_search As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_search As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents btm_edit As System.Windows.Forms.Button
    Friend WithEvents btm_delete As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt_show_sname As System.Windows.Forms.ComboBox
    Friend WithEvents txt_show_tel As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_add As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_id As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btm_add_clear As System.Windows.Forms.Button
    Friend WithEvents btm_add_save As System.Windows.Forms.Button
    Friend WithEvents txt_add_sname As System.Windows.Forms.ComboBox
    Friend WithEvents txt_add_tel As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_add As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_id As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
