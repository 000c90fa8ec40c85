''' <summary>
''' Keeps a MySQL user table through a form with a result grid, a detail panel for editing and a
''' panel for adding. On load the grid is filled and the next ID is proposed. Typing in the search
''' box refilters the grid. Clicking a row copies the full record into the detail boxes, where the
''' edit and delete buttons act on it. Every query goes through shared members of code (mysql, DA,
''' DS, cmd), so each routine overwrites them and sets code.mysql before calling code's helpers.
''' After any successful add, edit or delete, the grid reloads and a new ID is generated.
''' </summary>
Public Class frm_user
    Public Sub chang_datagrid()
        ' The headers match the four columns of the SELECTs in load_user and search_user, in
        ' order. A grid with more than four columns would index past this array.
        Dim text() As String = {"รหัสลูกค้า", "คำนำหน้า", "ชื่อ-สกุล", "สถานะ"}
        For i As Integer = 0 To datagrid_search_user.ColumnCount - 1
            datagrid_search_user.Columns(i).HeaderText = text(i)
        Next
    End Sub


    ''' <summary>
    ''' Fills the grid with every user, showing only the ID, title, name and status columns. The
    ''' full record is fetched later, on a row click.
    ''' </summary>
    Sub load_user()
        '============================ โหลด datagrid ===================
        code.connect_open()
        code.mysql = "SELECT user_id,user_fname,user_name,user_status FROM user "
        code.DA = New MySql.Data.MySqlClient.MySqlDataAdapter(code.mysql, code.cn)
        code.DS = New DataSet
        code.DA.Fill(code.DS, "table")
        ' Binding to a fresh table replaces any earlier search result, which is why the headers
        ' are renamed again on the next line.
        datagrid_search_user.DataSource = code.DS.Tables("table")
        chang_datagrid()
 

    End Sub

    Private Sub frm_user_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '============================ ฟอร์มโหลด ===================
        load_user()
        generrate_user()
    End Sub

    ''' <summary>
    ''' Reads the ID from column 0 of the current row, then fetches that user's whole row by ID into
    ''' the detail boxes that btm_edit_Click and Button1_Click work on.
    ''' </summary>
    Private Sub datagrid_search_user_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles datagrid_search_user.CellClick
        Dim dt As DataTable
        Dim row_index As Integer = datagrid_search_user.CurrentRow.Index
        Dim row_value As String = datagrid_search_user.Item(0, row_index).Value

        code.connect_open()
        code.mysql = "select * from user where user_id = @user_id"
        code.DA = New MySql.Data.MySqlClient.MySqlDataAdapter(code.mysql, code.cn)
        code.DA.SelectCommand.Parameters.AddWithValue("@user_id", row_value)
        code.DS = New DataSet
        code.DA.Fill(code.DS, "table")
        dt = code.DS.Tables("table")
        ' Rows(0) expects the ID to match exactly one row, because the query is by user_id.
        txt_show_user_id.Text = dt.Rows(0).Item("user_id")
        txt_show_user_member.Text = dt.Rows(0).Item("user_member")
        txt_show_user_fname.Text = dt.Rows(0).Item("user_fname")
        txt_show_name.Text = dt.Rows(0).Item("user_name")
        txt_show_add_user.Text = dt.Rows(0).Item("user_add")
        txt_show_tel_user.Text = dt.Rows(0).Item("user_tel")
        txt_status_user.Text = dt.Rows(0).Item("user_status")
        txt_show_username.Text = dt.Rows(0).Item("user_username")
        ' Only the password's hash is kept; a blank box keeps it as it is.
        txt_show_password.Text = ""
    End Sub

    Public Sub search_user()
        '=================== ค้นหา ======================
        code.connect_open()
        code.mysql = "SELECT user_id,user_fname,user_name,user_status FROM user where user_id like @search or user_member like @search or user_fname like @search or user_name like @search or user_status like @search or user_tel like @search"
        code.DA = New MySql.Data.MySqlClient.MySqlDataAdapter(code.mysql, code.cn)
        code.DA.SelectCommand.Parameters.AddWithValue("@search", "%" & txt_search_user.Text & "%")
        code.DS = New DataSet
        code.DA.Fill(code.DS, "table")
        datagrid_search_user.DataSource = code.DS.Tables("table")
        chang_datagrid()
    End Sub

    ''' <summary>
    ''' Proposes max(user_id) + 1, left-padded with zeros to four characters. A highest ID of 41
    ''' gives 0042. An ID of 10000 or more stays unpadded, since PadLeft only adds characters.
    ''' </summary>
    Public Sub generrate_user()
        '================== generrate ไอดี ===================
        Try
            code.mysql = "select max(user_id) from user"
            Dim genid As Integer = (code.cmd_excuteScalra() + 1)
            txt_add_id.Text = genid.ToString.PadLeft(4, "0")
        Catch ex As Exception
            txt_add_id.Text = "0001"
        End Try

    End Sub


    Private Sub datagrid_search_user_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles datagrid_search_user.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs a full database query on every change to the box, so each keystroke refreshes the grid.
    ''' </summary>
    Private Sub txt_search_user_TextChanged(sender As Object, e As EventArgs) Handles txt_search_user.TextChanged
        '==================== ค้นหา =============
        search_user()
    End Sub

    Private Sub btm_add_save_Click(sender As Object, e As EventArgs) Handles btm_add_save.Click
        '============================ save ข้อมูล ==================
        If txt_add_id.Text = "" Or txt_add_member.Text = "" Or txt_add_fname.Text = "" Or txt_add_name.Text = "" Or txt_add_add.Text = "" Or txt_add_tel.Text = "" Or txt_add_status.Text = "" Or txt_username.Text = "" Or txt_password.Text = "" Then
            code.msg_error("กรุณากรอกข้อมูลให้ครบ", "ผิดพลาด")
        ElseIf txt_password.Text.Length < 8 Then
            code.msg_error("กรุณากรอก password อย่างน้อย 8 ตัว", "ผิดพลาด")
        Else
            ' Every user row is loaded so the username and national-ID duplicate checks can be run
            ' in memory. They run in this order: username, then member number, then length.
            code.mysql = "SELECT * FROM user "
            Dim dt As DataTable = code.cmd_excuteDataTable()
            '============================ เช็ค username ซ้ำ ==================
            If dt.AsEnumerable().Any(Function(row) row("user_username").ToString() = txt_username.Text) Then
                code.msg_error("ชื่อ username ซ้ำ", "ผิดพลาด")
            ElseIf dt.AsEnumerable().Any(Function(row) row("user_member").ToString() = txt_add_member.Text) Then
                code.msg_error("รหัสบัตรประชาชนซ้ำ", "ผิดพลาด")
            ElseIf txt_add_member.Text.Length < 13 Then
                code.msg_error("กรุณากรอกข้อมูลบัตรประชาชนให้ครบ 13 หลัก", "ผิดพลาด")
            Else
                '=============== เช็คบัตรประชาชน =============================
                Dim Total, WeightDigit As Integer
                Total = 0
                For WeightDigit = 1 To 12
                    ' Weights run from 13 down to 2 over the first twelve digits. For
                    ' 1111111111111 the total is 13+12+…+2 = 90. Val returns 0 for a non-digit
                    ' character such as the dot that the key filter lets through.
                    Total = Total + Val(Mid(txt_add_member.Text, WeightDigit, 1)) * (14 - WeightDigit)
                Next
                ' The check digit is the last character of 11 − (Total Mod 11). For a total of 90,
                ' 90 Mod 11 = 2, giving 9, so 1111111111119 passes and 1111111111111 fails. A
                ' remainder of 0 gives 11 and a remainder of 1 gives 10, so only their last
                ' digits, 1 and 0, are compared.
                If Strings.Right(txt_add_member.Text, 1) <> Strings.Right(Str(11 - (Total Mod 11)), 1) Then
                    MessageBox.Show("หมายเลขบัตรประชาชน " & txt_add_member.Text & " ไม่ถูกต้อง.", "รายงานการตรวจสอบ", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    ' Declining the prompt leaves the table unchanged and keeps the typed values
                    ' in the boxes.
                    If code.confirm("คุณต้องการบันทึกข้อมูลหรือไม่ ? ", "ยืนยัน") = vbNo Then
                        Exit Sub
                    End If
                    code.connect_open()
                    Dim id, member As String
                    Dim name, fname As String
                    Dim tel As String
                    Dim status, username, password As String
                    Dim add As String


                    id = txt_add_id.Text
                    member = txt_add_member.Text
                    fname = txt_add_fname.Text
                    name = txt_add_name.Text
                    add = txt_add_add.Text
                    tel = txt_add_tel.Text
                    status = txt_add_status.Text
                    username = txt_username.Text
                    password = txt_password.Text


                    code.mysql = " insert into user(user_id, user_member, user_fname, user_name, user_add, user_tel, user_username, user_password, user_status) " &
                            "values(@user_id, @user_member, @user_fname, @user_name, @user_add, @user_tel, @user_username, @user_password, @user_status)"
                    code.cmd = New MySql.Data.MySqlClient.MySqlCommand(code.mysql, code.cn)
                    code.cmd.Parameters.Clear()
                    code.cmd.Parameters.AddWithValue("user_id", id)
                    code.cmd.Parameters.AddWithValue("user_member", member)
                    code.cmd.Parameters.AddWithValue("user_fname", fname)
                    code.cmd.Parameters.AddWithValue("user_name", name)
                    code.cmd.Parameters.AddWithValue("user_add", add)
                    code.cmd.Parameters.AddWithValue("user_tel", tel)
                    code.cmd.Parameters.AddWithValue("user_username", username)
                    ' Only the value returned by code.hash_password is written, never the typed
                    ' text.
                    code.cmd.Parameters.AddWithValue("user_password", code.hash_password(password))
                    code.cmd.Parameters.AddWithValue("user_status", status)


                    ' A result of one or more affected rows counts as success. The add boxes are
                    ' then cleared (except the ID), and the grid and proposed ID are refreshed, so
                    ' the next ID follows the row just inserted.
                    If code.cmd.ExecuteNonQuery() >= 1 Then
                        code.msg_ok("เพิ่มข้อมูลสำเร็จ", "สำเร็จ")
                        txt_add_member.Text = ""
                        txt_add_fname.Text = ""
                        txt_add_name.Text = ""
                        txt_add_add.Text = ""
                        txt_add_tel.Text = ""
                        txt_add_status.Text = ""
                        txt_username.Text = ""
                        txt_password.Text = ""
                        load_user()
                        generrate_user()

                    Else
                        code.msg_error("เพิ่มข้อมูลไม่สำเร็จ", "ผิดพลาด")
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets through digits 48–57 plus backspace (8), enter (13) and dot (46). Every other key is
    ''' swallowed by setting Handled and triggers a message.
    ''' </summary>
    Private Sub txt_add_member_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_add_member.KeyPress
        '============================ ให้รับเฉพาะตัวเลขเท่านั้น ==================
        Select Case Asc(e.KeyChar)
            Case 48 To 57
                e.Handled = False
            Case 8, 13, 46
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
        End Select
    End Sub

    ''' <summary>
    ''' Codes 1–47 and 58–240 are allowed, so the keys refused are digits 48–57, code 0 and anything
    ''' Asc maps above 240.
    ''' </summary>
    Private Sub txt_add_name_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_add_name.KeyPress
        '============================ ให้รับเฉพาะภาษาอังกฤษ และไทยเท่านั้น ==================
        Select Case Asc(e.KeyChar)
            Case 1 To 47
                e.Handled = False
            Case 58 To 240
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ภาษาอังกฤษ และ ภาษาไทยเท่านั้น")
        End Select
    End Sub

    ''' <summary>
    ''' Uses the same digit filter as the member-number box: digits, backspace, enter and dot.
    ''' </summary>
    Private Sub txt_add_tel_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_add_tel.KeyPress
        '============================ ให้รับเฉพาะตัวเลข ==================
        Select Case Asc(e.KeyChar)
            Case 48 To 57
                e.Handled = False
            Case 8, 13, 46
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
        End Select
    End Sub

    ''' <summary>
    ''' Deletes by the ID in column 0 of the grid's current row, not by the ID shown in the detail
    ''' panel. With no current row, nothing happens.
    ''' </summary>
    Private Sub btm_delete_Click(sender As Object, e As EventArgs) Handles btm_delete.Click
        '============================ ลบข้อมูล ==================
        If datagrid_search_user.CurrentRow Is Nothing Then Exit Sub
        If code.confirm("คุณต้องการลบข้อมูลหรือไม่ ? ", "ยืนยัน") = vbNo Then Exit Sub

        Dim row_index As Integer = datagrid_search_user.CurrentRow.Index
        Dim row_value As String = datagrid_search_user.Item(0, row_index).Value

        code.connect_open()
        code.mysql = "delete from user where user_id = @user_id"
        code.cmd = New MySql.Data.MySqlClient.MySqlCommand(code.mysql, code.cn)
        code.cmd.Parameters.AddWithValue("@user_id", row_value)
        ' On success the detail boxes are emptied, so they no longer show a removed user. The grid
        ' and proposed ID are then reloaded.
        If code.cmd.ExecuteNonQuery() >= 1 Then
            code.msg_ok(" ลบข้อมูลสำเร็จ ", "สำเร็จ")
            txt_show_user_id.Text = ""
            txt_show_user_member.Text = ""
            txt_show_user_fname.Text = ""
            txt_show_name.Text = ""
            txt_show_add_user.Text = ""
            txt_show_tel_user.Text = ""
            txt_status_user.Text = ""
            txt_show_username.Text = ""
            txt_show_password.Text = ""
            load_user()
            generrate_user()
        Else
            code.msg_error("ลบข้อมูลไม่สำเร็จ", "ผิดพลาด")
        End If

    End Sub

    ''' <summary>
    ''' Empties only the detail panel and does not touch the database.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        txt_show_user_id.Text = ""
        txt_show_user_member.Text = ""
        txt_show_user_fname.Text = ""
        txt_show_name.Text = ""
        txt_show_add_user.Text = ""
        txt_show_tel_user.Text = ""
        txt_status_user.Text = ""
        txt_show_username.Text = ""
        txt_show_password.Text = ""
    End Sub

    ''' <summary>
    ''' Also empties txt_add_id. A save then fails the empty-field check until generrate_user runs
    ''' again after a load, save, edit or delete.
    ''' </summary>
    Private Sub btm_add_clear_Click(sender As Object, e As EventArgs) Handles btm_add_clear.Click
        '============================ cleaar ฟอร์ม ==================
        txt_add_id.Text = ""
        txt_add_member.Text = ""
        txt_add_fname.Text = ""
        txt_add_name.Text = ""
        txt_add_add.Text = ""
        txt_add_tel.Text = ""
        txt_add_status.Text = ""
        txt_username.Text = ""
        txt_password.Text = ""
    End Sub

    Private Sub btm_edit_Click(sender As Object, e As EventArgs) Handles btm_edit.Click
        '============================ แก้ไขข้อมูล ==================
        If txt_show_user_id.Text = "" Or txt_show_user_member.Text = "" Or txt_show_user_fname.Text = "" Or txt_show_name.Text = "" Or txt_show_add_user.Text = "" Or txt_show_tel_user.Text = "" Or txt_status_user.Text = "" Or txt_show_username.Text = "" Then
            code.msg_error("กรุณากรอกข้อมูลให้ครบ", "ผิดพลาด")
        ElseIf txt_show_password.Text <> "" And txt_show_password.Text.Length < 8 Then
            code.msg_error("กรุณากรอก password อย่างน้อย 8 ตัว", "ผิดพลาด")
        Else
            If code.confirm("คุณต้องการแก้ไขข้อมูลหรือไม่ ? ", "ยืนยัน") = vbNo Then Exit Sub

            ' The update targets the ID in the detail box, which is the one loaded by the last row
            ' click unless it was typed over.
            Dim row_value As String = txt_show_user_id.Text

            code.connect_open()
            code.mysql = "update user set user_member = @user_member, user_fname = @user_fname, user_name = @user_name, user_add = @user_add, user_tel = @user_tel, user_username = @user_username, user_password = coalesce(@user_password, user_password), user_status = @user_status where user_id = @user_id"
            code.cmd = New MySql.Data.MySqlClient.MySqlCommand(code.mysql, code.cn)
            code.cmd.Parameters.AddWithValue("@user_member", txt_show_user_member.Text)
            code.cmd.Parameters.AddWithValue("@user_fname", txt_show_user_fname.Text)
            code.cmd.Parameters.AddWithValue("@user_name", txt_show_name.Text)
            code.cmd.Parameters.AddWithValue("@user_add", txt_show_add_user.Text)
            code.cmd.Parameters.AddWithValue("@user_tel", txt_show_tel_user.Text)
            code.cmd.Parameters.AddWithValue("@user_username", txt_show_username.Text)
            ' A blank box sends DBNull, and coalesce in the SQL then keeps the stored
            ' user_password. Otherwise the new text is hashed first. CObj gives both branches of
            ' If one type.
            code.cmd.Parameters.AddWithValue("@user_password", If(txt_show_password.Text = "", CObj(DBNull.Value), code.hash_password(txt_show_password.Text)))
            code.cmd.Parameters.AddWithValue("@user_status", txt_status_user.Text)
            code.cmd.Parameters.AddWithValue("@user_id", row_value)
            ' As with add and delete, one or more affected rows counts as success. The detail
            ' panel is then cleared and the grid reloaded.
            If code.cmd.ExecuteNonQuery() >= 1 Then
                code.msg_ok(" แก้ไขข้อมูลสำเร็จ ", "สำเร็จ")
                txt_show_user_id.Text = ""
                txt_show_user_member.Text = ""
                txt_show_user_fname.Text = ""
                txt_show_name.Text = ""
                txt_show_add_user.Text = ""
                txt_show_tel_user.Text = ""
                txt_status_user.Text = ""
                txt_show_username.Text = ""
                txt_show_password.Text = ""
                load_user()
                generrate_user()
            Else
                code.msg_error("แก้ไขข้อมูลไม่สำเร็จ", "ผิดพลาด")
            End If
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            ' Setting the character to Nothing gives the default character, which shows the typed
            ' text plainly. The unchecked branch masks it again with *.
            txt_password.PasswordChar = Nothing
        Else
            txt_password.PasswordChar = "*"
        End If
    End Sub

    ''' <summary>
    ''' Does the same show or hide toggle for the detail-panel password box.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            txt_show_password.PasswordChar = Nothing
        Else
            txt_show_password.PasswordChar = "*"
        End If
    End Sub

    Private Sub txt_password_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_password.KeyPress
        '============================ ให้รับเฉพาะตัวเลข และเลข ==================
        Select Case Asc(e.KeyChar)
            ' The range 48–122 covers digits, upper- and lower-case ASCII letters and the symbols
            ' that fall between them in ASCII. Backspace, enter and dot are also let through.
            Case 48 To 122
                e.Handled = False
            Case 8, 13, 46
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข และภาษาอังกฤษ เท่านั้น")
        End Select
    End Sub

    Private Sub txt_password_TextChanged(sender As Object, e As EventArgs) Handles txt_password.TextChanged

    End Sub

    ''' <summary>
    ''' Uses the same key filter as txt_password, so edited passwords take the same characters as
    ''' new ones.
    ''' </summary>
    Private Sub txt_show_password_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_show_password.KeyPress
        '============================ ให้รับเฉพาะตัวเลข และภาษาอังกฤษ ==================
        Select Case Asc(e.KeyChar)
            Case 48 To 122
                e.Handled = False
            Case 8, 13, 46
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข และภาษาอังกฤษ เท่านั้น")
        End Select
    End Sub

    Private Sub txt_show_password_TextChanged(sender As Object, e As EventArgs) Handles txt_show_password.TextChanged

    End Sub
End Class
