<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_user
    Inherits System.Windows.Forms.Form

    'Form แทนที่ dispose เพื่อทำความสะอาดรายการคอมโพเน็นท์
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
        Me.datagrid_search_user = New System.Windows.Forms.DataGridView()
        Me.txt_add_fname = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_add_tel = New System.Windows.Forms.TextBox()
        Me.txt_add_add = New System.Windows.Forms.TextBox()
        Me.txt_add_member = New System.Windows.Forms.TextBox()
        Me.btm_delete = New System.Windows.Forms.Button()
        Me.btm_edit = New System.Windows.Forms.Button()
        Me.txt_show_tel_user = New System.Windows.Forms.TextBox()
        Me.txt_add_name = New System.Windows.Forms.TextBox()
        Me.txt_show_user_fname = New System.Windows.Forms.ComboBox()
        Me.txt_add_id = New System.Windows.Forms.TextBox()
        Me.txt_show_add_user = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_show_user_member = New System.Windows.Forms.TextBox()
        Me.txt_show_name = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_show_user_id = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btm_add_save = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btm_add_clear = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_search_user = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.txt_show_password = New System.Windows.Forms.TextBox()
        Me.txt_show_username = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_status_user = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txt_password = New System.Windows.Forms.TextBox()
        Me.txt_username = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_add_status = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.datagrid_search_user, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'datagrid_search_user
        '
        Me.datagrid_search_user.AllowUserToAddRows = False
        Me.datagrid_search_user.AllowUserToDeleteRows = False
        Me.datagrid_search_user.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.datagrid_search_user.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.datagrid_search_user.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_search_user.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datagrid_search_user.Location = New System.Drawing.Point(0, 47)
        Me.datagrid_search_user.Name = "datagrid_search_user"
        Me.datagrid_search_user.ReadOnly = True
        Me.datagrid_search_user.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_search_user.Size = New System.Drawing.Size(355, 404)
        Me.datagrid_search_user.TabIndex = 0
        '
        'txt_add_fname
        '
        Me.txt_add_fname.FormattingEnabled = True
        Me.txt_add_fname.Items.AddRange(New Object() {"นาย", "นาง", "นางสาว", "คุณ"})
        Me.txt_add_fname.Location = New System.Drawing.Point(121, 106)
        Me.txt_add_fname.Name = "txt_add_fname"
        Me.txt_add_fname.Size = New System.Drawing.Size(86, 21)
        Me.txt_add_fname.TabIndex = 23
        Me.txt_add_fname.Text = "คุณ"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(296, 281)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(73, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "ยกเลิก"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt_add_tel
        '
        Me.txt_add_tel.Location = New System.Drawing.Point(121, 206)
        Me.txt_add_tel.MaxLength = 10
        Me.txt_add_tel.Name = "txt_add_tel"
        Me.txt_add_tel.Size = New System.Drawing.Size(102, 20)
        Me.txt_add_tel.TabIndex = 22
        '
        'txt_add_add
        '
        Me.txt_add_add.Location = New System.Drawing.Point(121, 161)
        Me.txt_add_add.Multiline = True
        Me.txt_add_add.Name = "txt_add_add"
        Me.txt_add_add.Size = New System.Drawing.Size(196, 39)
        Me.txt_add_add.TabIndex = 21
        '
        'txt_add_member
        '
        Me.txt_add_member.Location = New System.Drawing.Point(121, 80)
        Me.txt_add_member.MaxLength = 13
        Me.txt_add_member.Name = "txt_add_member"
        Me.txt_add_member.Size = New System.Drawing.Size(119, 20)
        Me.txt_add_member.TabIndex = 20
        '
        'btm_delete
        '
        Me.btm_delete.Location = New System.Drawing.Point(193, 281)
        Me.btm_delete.Name = "btm_delete"
        Me.btm_delete.Size = New System.Drawing.Size(75, 23)
        Me.btm_delete.TabIndex = 13
        Me.btm_delete.Text = "ลบข้อมูล"
        Me.btm_delete.UseVisualStyleBackColor = True
        '
        'btm_edit
        '
        Me.btm_edit.Location = New System.Drawing.Point(93, 281)
        Me.btm_edit.Name = "btm_edit"
        Me.btm_edit.Size = New System.Drawing.Size(75, 23)
        Me.btm_edit.TabIndex = 14
        Me.btm_edit.Text = "แก้ไข"
        Me.btm_edit.UseVisualStyleBackColor = True
        '
        'txt_show_tel_user
        '
        Me.txt_show_tel_user.Location = New System.Drawing.Point(123, 205)
        Me.txt_show_tel_user.MaxLength = 10
        Me.txt_show_tel_user.Name = "txt_show_tel_user"
        Me.txt_show_tel_user.Size = New System.Drawing.Size(95, 20)
        Me.txt_show_tel_user.TabIndex = 10
        '
        'txt_add_name
        '
        Me.txt_add_name.Location = New System.Drawing.Point(121, 133)
        Me.txt_add_name.Name = "txt_add_name"
        Me.txt_add_name.Size = New System.Drawing.Size(176, 20)
        Me.txt_add_name.TabIndex = 19
        '
        'txt_show_user_fname
        '
        Me.txt_show_user_fname.FormattingEnabled = True
        Me.txt_show_user_fname.Items.AddRange(New Object() {"นาย", "นาง", "นางสาว", "คุณ"})
        Me.txt_show_user_fname.Location = New System.Drawing.Point(123, 105)
        Me.txt_show_user_fname.Name = "txt_show_user_fname"
        Me.txt_show_user_fname.Size = New System.Drawing.Size(86, 21)
        Me.txt_show_user_fname.TabIndex = 11
        '
        'txt_add_id
        '
        Me.txt_add_id.Enabled = False
        Me.txt_add_id.Location = New System.Drawing.Point(121, 54)
        Me.txt_add_id.Name = "txt_add_id"
        Me.txt_add_id.ReadOnly = True
        Me.txt_add_id.Size = New System.Drawing.Size(86, 20)
        Me.txt_add_id.TabIndex = 18
        '
        'txt_show_add_user
        '
        Me.txt_show_add_user.Location = New System.Drawing.Point(123, 160)
        Me.txt_show_add_user.Multiline = True
        Me.txt_show_add_user.Name = "txt_show_add_user"
        Me.txt_show_add_user.Size = New System.Drawing.Size(196, 39)
        Me.txt_show_add_user.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(58, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "คำนำหน้า"
        '
        'txt_show_user_member
        '
        Me.txt_show_user_member.Location = New System.Drawing.Point(123, 79)
        Me.txt_show_user_member.MaxLength = 13
        Me.txt_show_user_member.Name = "txt_show_user_member"
        Me.txt_show_user_member.Size = New System.Drawing.Size(123, 20)
        Me.txt_show_user_member.TabIndex = 8
        '
        'txt_show_name
        '
        Me.txt_show_name.Location = New System.Drawing.Point(118, 132)
        Me.txt_show_name.Name = "txt_show_name"
        Me.txt_show_name.Size = New System.Drawing.Size(163, 20)
        Me.txt_show_name.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "เลขบัตรประชาชน"
        '
        'txt_show_user_id
        '
        Me.txt_show_user_id.Enabled = False
        Me.txt_show_user_id.Location = New System.Drawing.Point(123, 53)
        Me.txt_show_user_id.Name = "txt_show_user_id"
        Me.txt_show_user_id.ReadOnly = True
        Me.txt_show_user_id.Size = New System.Drawing.Size(86, 20)
        Me.txt_show_user_id.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(40, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "เบอร์โทรศัพท์"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(62, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "ชื่อ - สกุล"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(85, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "ที่อยู่"
        '
        'btm_add_save
        '
        Me.btm_add_save.Location = New System.Drawing.Point(152, 272)
        Me.btm_add_save.Name = "btm_add_save"
        Me.btm_add_save.Size = New System.Drawing.Size(75, 23)
        Me.btm_add_save.TabIndex = 24
        Me.btm_add_save.Text = "บันทึกข้อมูล"
        Me.btm_add_save.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(38, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "เบอร์โทรศัพท์"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(83, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(27, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "ที่อยู่"
        '
        'btm_add_clear
        '
        Me.btm_add_clear.Location = New System.Drawing.Point(248, 272)
        Me.btm_add_clear.Name = "btm_add_clear"
        Me.btm_add_clear.Size = New System.Drawing.Size(75, 23)
        Me.btm_add_clear.TabIndex = 25
        Me.btm_add_clear.Text = "ยกเลิก"
        Me.btm_add_clear.UseVisualStyleBackColor = True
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
        'txt_search_user
        '
        Me.txt_search_user.Location = New System.Drawing.Point(110, 12)
        Me.txt_search_user.Name = "txt_search_user"
        Me.txt_search_user.Size = New System.Drawing.Size(165, 20)
        Me.txt_search_user.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txt_search_user)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(355, 47)
        Me.Panel2.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(355, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 451)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.txt_status_user)
        Me.TabPage1.Controls.Add(Me.btm_edit)
        Me.TabPage1.Controls.Add(Me.btm_delete)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.txt_show_user_fname)
        Me.TabPage1.Controls.Add(Me.txt_show_tel_user)
        Me.TabPage1.Controls.Add(Me.txt_show_add_user)
        Me.TabPage1.Controls.Add(Me.txt_show_user_member)
        Me.TabPage1.Controls.Add(Me.txt_show_name)
        Me.TabPage1.Controls.Add(Me.txt_show_user_id)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(512, 425)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "แสดงข้อมูลพนักงาน"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.txt_show_password)
        Me.GroupBox2.Controls.Add(Me.txt_show_username)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Location = New System.Drawing.Point(269, 25)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(235, 96)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(78, 71)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox2.TabIndex = 34
        Me.CheckBox2.Text = "แสดงpassword"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'txt_show_password
        '
        Me.txt_show_password.Location = New System.Drawing.Point(78, 45)
        Me.txt_show_password.Name = "txt_show_password"
        Me.txt_show_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_show_password.Size = New System.Drawing.Size(125, 20)
        Me.txt_show_password.TabIndex = 32
        '
        'txt_show_username
        '
        Me.txt_show_username.Location = New System.Drawing.Point(78, 19)
        Me.txt_show_username.Name = "txt_show_username"
        Me.txt_show_username.Size = New System.Drawing.Size(125, 20)
        Me.txt_show_username.TabIndex = 31
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "password:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 13)
        Me.Label19.TabIndex = 29
        Me.Label19.Text = "username:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(67, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "สถานะ"
        '
        'txt_status_user
        '
        Me.txt_status_user.FormattingEnabled = True
        Me.txt_status_user.Items.AddRange(New Object() {"พนักงาน", "ผู้บริหาร", "admin"})
        Me.txt_status_user.Location = New System.Drawing.Point(124, 235)
        Me.txt_status_user.Name = "txt_status_user"
        Me.txt_status_user.Size = New System.Drawing.Size(94, 21)
        Me.txt_status_user.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(64, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "ชื่อ - สกุล"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(60, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "คำนำหน้า"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "เลขบัตรประชาชน"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(45, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "รหัสพนักงาน"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.txt_add_status)
        Me.TabPage2.Controls.Add(Me.btm_add_clear)
        Me.TabPage2.Controls.Add(Me.btm_add_save)
        Me.TabPage2.Controls.Add(Me.txt_add_fname)
        Me.TabPage2.Controls.Add(Me.txt_add_tel)
        Me.TabPage2.Controls.Add(Me.txt_add_add)
        Me.TabPage2.Controls.Add(Me.txt_add_member)
        Me.TabPage2.Controls.Add(Me.txt_add_name)
        Me.TabPage2.Controls.Add(Me.txt_add_id)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(512, 425)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "เพิ่มข้อมูล"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.txt_password)
        Me.GroupBox1.Controls.Add(Me.txt_username)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Location = New System.Drawing.Point(269, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(235, 97)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(78, 71)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox1.TabIndex = 33
        Me.CheckBox1.Text = "แสดงpassword"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txt_password
        '
        Me.txt_password.Location = New System.Drawing.Point(78, 45)
        Me.txt_password.Name = "txt_password"
        Me.txt_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_password.Size = New System.Drawing.Size(125, 20)
        Me.txt_password.TabIndex = 32
        '
        'txt_username
        '
        Me.txt_username.Location = New System.Drawing.Point(78, 19)
        Me.txt_username.Name = "txt_username"
        Me.txt_username.Size = New System.Drawing.Size(125, 20)
        Me.txt_username.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(17, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 30
        Me.Label17.Text = "password:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 13)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "username:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(43, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "รหัสพนักงาน"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(64, 235)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "สถานะ"
        '
        'txt_add_status
        '
        Me.txt_add_status.FormattingEnabled = True
        Me.txt_add_status.Items.AddRange(New Object() {"พนักงาน", "ผู้บริหาร", "admin"})
        Me.txt_add_status.Location = New System.Drawing.Point(121, 232)
        Me.txt_add_status.Name = "txt_add_status"
        Me.txt_add_status.Size = New System.Drawing.Size(94, 21)
        Me.txt_add_status.TabIndex = 26
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.datagrid_search_user)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(355, 451)
        Me.Panel1.TabIndex = 2
        '
        'frm_user
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(875, 451)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_user"
        Me.Text = "จัดการพนักงาน"
        CType(Me.datagrid_search_user, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents datagrid_search_user As System.Windows.Forms.DataGridView
    Friend WithEvents txt_add_fname As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txt_add_tel As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_add As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_member As System.Windows.Forms.TextBox
    Friend WithEvents btm_delete As System.Windows.Forms.Button
    Friend WithEvents btm_edit As System.Windows.Forms.Button
    Friend WithEvents txt_show_tel_user As System.Windows.Forms.TextBox
    Friend WithEvents txt_add_name As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_user_fname As System.Windows.Forms.ComboBox
    Friend WithEvents txt_add_id As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_add_user As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_show_user_member As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_name As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_show_user_id As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btm_add_save As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btm_add_clear As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_search_user As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_status_user As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_add_status As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_password As System.Windows.Forms.TextBox
    Friend WithEvents txt_username As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_show_password As System.Windows.Forms.TextBox
    Friend WithEvents txt_show_username As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
End Class
