' Manages customer records in a MySQL customer table through one form. A grid lists id, title and
' name. Clicking a row loads the full record into the show fields for editing or deletion, and a
' separate set of add fields inserts new rows. Every query calls connect_open and then reuses the
' same shared mysql, DA, DS, cmd and cn variables, so each handler overwrites the previous
' handler's adapter and command. After any insert, update or delete the grid is reloaded with
' load_customer, and writing to txt_add_id triggers a lookup that fills it with one more than the
' highest stored id.
Imports MySql.Data.MySqlClient
Public Class frm_customer
    ''' <summary>
    ''' Replaces the grid's column captions with the three entries in header, matched by position.
    ''' The bound table must have at most three columns, since a fourth would index past the end of
    ''' header; load_customer and search_customer each select exactly three.
    ''' </summary>
    Sub chang_datagrid()
        Dim header() As String = {"รหัสลูกค้า", "คำนำหน้า", "ชื่อ-สกุล"}
        For i As Integer = 0 To datagrid_search.ColumnCount - 1
            datagrid_search.Columns(i).HeaderText = header(i)
        Next

    End Sub
    Private Sub datagrid_search_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_search.CellClick
        ' Any failing line is skipped and the next one runs. If the query returns no row, Rows(0)
        ' fails and the show boxes keep their earlier values instead of the handler stopping.
        On Error Resume Next
        Dim select_index As Integer = datagrid_search.CurrentRow.Index
        ' Column 0 holds customer_id in both grid queries, so the id is read by position. The full
        ' record is then fetched again, because the grid carries only three fields.
        Dim show_id As String = datagrid_search.Item(0, select_index).Value
        connect_open()
        mysql = "select * from customer where customer_id = @customer_id"
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        DA.SelectCommand.Parameters.AddWithValue("@customer_id", show_id)
        DS = New DataSet
        DA.Fill(DS, "table")
        Dim datatable As DataTable = DS.Tables("table")
        txt_show_id.Text = datatable.Rows(0).Item("customer_id")
        txt_show_sname.Text = datatable.Rows(0).Item("customer_sname")
        txt_show_name.Text = datatable.Rows(0).Item("customer_name")
        txt_show_add.Text = datatable.Rows(0).Item("customer_add")
        txt_show_tel.Text = datatable.Rows(0).Item("customer_tel")
    End Sub

    Private Sub frm_customer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        load_customer()
        ' Writing any text to txt_add_id raises its TextChanged handler, which overwrites this
        ' placeholder with the next id; the placeholder itself is never stored.
        txt_add_id.Text = "max"
    End Sub
    Sub load_customer()
        connect_open()
        mysql = "SELECT customer_id,customer_sname,customer_name FROM customer "
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        DS = New DataSet
        DA.Fill(DS, "table")
        ' Binding a new DataTable replaces the previous grid contents, including any search
        ' results, so the column captions must be renamed again afterwards.
        datagrid_search.DataSource = DS.Tables("table")
        chang_datagrid()
    End Sub
    Sub search_customer()
        connect_open()
        ' Every LIKE compares against the same pattern, so a row matches when any of five columns
        ' contains the typed text; customer_member is searched although the grid does not show it.
        mysql = "SELECT customer_id,customer_sname,customer_name FROM customer where customer_id like @search or customer_member like @search or customer_name like @search or customer_add like @search or customer_tel like @search"
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        ' Example: typing 08 gives the pattern %08%, which matches 0812345678 in customer_tel or
        ' 1008 in customer_id. An empty box gives %%, which lists every row whose searched columns
        ' are not all null.
        DA.SelectCommand.Parameters.AddWithValue("@search", "%" & txt_search.Text & "%")
        DS = New DataSet
        DA.Fill(DS, "table")
        datagrid_search.DataSource = DS.Tables("table")
        chang_datagrid()
    End Sub

    ''' <summary>
    ''' Runs a fresh query on every change of the text, including deletions.
    ''' </summary>
    Private Sub txt_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_search.TextChanged
        search_customer()
    End Sub

    Private Sub btm_add_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_add_save.Click
        If txt_add_id.Text = "" Or txt_add_sname.Text = "" Or txt_add_name.Text = "" Or txt_add_add.Text = "" Or txt_add_tel.Text = "" Then
            msg_error("กรุณากรอกข้อมูลให้ครบ", "ผิดพลาด")
        Else
            If confirm("คุณต้องการบันทึกข้อมูลหรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            connect_open()
            Dim add_id As String = txt_add_id.Text
            Dim add_sname As String = txt_add_sname.Text
            Dim add_name As String = txt_add_name.Text
            Dim add_add As String = txt_add_add.Text
            Dim add_tel As String = txt_add_tel.Text
            mysql = " insert into customer(customer_id, customer_sname, customer_name, customer_add, customer_tel) values(@customer_id, @customer_sname, @customer_name, @customer_add, @customer_tel)"
            cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("customer_id", add_id)
            cmd.Parameters.AddWithValue("customer_sname", add_sname)
            cmd.Parameters.AddWithValue("customer_name", add_name)
            cmd.Parameters.AddWithValue("customer_add", add_add)
            cmd.Parameters.AddWithValue("customer_tel", add_tel)
            ' ExecuteNonQuery returns the number of rows inserted, so anything below one is
            ' reported as failure.
            If (cmd.ExecuteNonQuery >= 1) Then
                msg_ok("เพิ่มข้อมูลสำเร็จ", "สำเร็จ")
                load_customer()
                ' Clearing txt_add_id fires its TextChanged handler, which refills it with one
                ' more than the new highest id, ready for the next insert.
                txt_add_id.Text = ""
                txt_add_sname.Text = ""
                txt_add_name.Text = ""
                txt_add_add.Text = ""
                txt_add_tel.Text = ""
            Else
                msg_error("เพิ่มข้อมูลไม่สำเร็จ", "ผิดพลาด")
            End If
        End If
    End Sub

    Private Sub btm_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_delete.Click
        ' Without a current row there is no id to delete, so the handler returns before asking for
        ' confirmation.
        If datagrid_search.CurrentRow Is Nothing Then Exit Sub
        If confirm("คุณต้องการลบข้อมูลหรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        Dim select_index As Integer = datagrid_search.CurrentRow.Index
        Dim delete_id As String = datagrid_search.Item(0, select_index).Value
        connect_open()
        mysql = "delete from customer where customer_id = @customer_id"
        cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
        cmd.Parameters.AddWithValue("@customer_id", delete_id)
        If (cmd.ExecuteNonQuery >= 1) Then
            msg_ok(" ลบข้อมูลสำเร็จ ", "สำเร็จ")
            load_customer()
            txt_show_id.Text = ""
            txt_show_sname.Text = ""
            txt_show_name.Text = ""
            txt_show_add.Text = ""
            txt_show_tel.Text = ""
            ' Setting the placeholder forces the next-id lookup again, because the deleted row may
            ' have held the highest id.
            txt_add_id.Text = "max"
        Else
            msg_error("ลบข้อมูลไม่สำเร็จ", "ผิดพลาด")
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only clears the show boxes; the grid selection and the stored record are untouched.
        txt_show_id.Text = ""
        txt_show_sname.Text = ""
        txt_show_name.Text = ""
        txt_show_add.Text = ""
        txt_show_tel.Text = ""
    End Sub

    Private Sub btm_add_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_add_clear.Click
        txt_add_id.Text = ""
        txt_add_sname.Text = ""
        txt_add_name.Text = ""
        txt_add_add.Text = ""
        txt_add_tel.Text = ""
    End Sub

    Private Sub txt_add_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_add_id.TextChanged
        Try
            connect_open()
            mysql = " select max(customer_id) as max from customer"
            cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
            ' ExecuteScalar returns the largest id. On an empty table that is a database null
            ' whose text is empty, Val turns it into 0, and the else branch starts numbering at
            ' 1003. Example: a highest id of 1005 yields 1006.
            Dim add_id As Integer = Val(cmd.ExecuteScalar.ToString)
            If add_id > 0 Then
                ' Assigning here raises this handler once more, and that second lookup computes
                ' the same value.
                txt_add_id.Text = add_id + 1
            Else
                txt_add_id.Text = "1003"
            End If
        Catch ex As Exception
            ' Any failure, including a failed connection, shows an error box with an empty message
            ' and leaves txt_add_id unchanged.
            msg_error("", "ผิดพลาด")
        End Try
    End Sub

    Private Sub txt_show_sname_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_show_sname.SelectedIndexChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_edit.Click
        ' txt_show_id is not checked here. If it is empty, the update matches no row,
        ' ExecuteNonQuery returns 0 and the failure message is shown.
        If txt_show_sname.Text = "" Or txt_show_name.Text = "" Or txt_show_add.Text = "" Or txt_show_tel.Text = "" Then
            msg_error("กรุณากรอกข้อมูลให้ครบ", "ผิดพลาด")
        Else
            If confirm("คุณต้องการแก้ไขข้อมูลหรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
            ' The row to update is the one shown in txt_show_id, whatever the grid's current row.
            Dim show_id As String = txt_show_id.Text
            connect_open()
            mysql = "update customer set customer_sname = @customer_sname, customer_name = @customer_name, customer_add = @customer_add, customer_tel = @customer_tel where customer_id = @customer_id"
            cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
            cmd.Parameters.AddWithValue("@customer_sname", txt_show_sname.Text)
            cmd.Parameters.AddWithValue("@customer_name", txt_show_name.Text)
            cmd.Parameters.AddWithValue("@customer_add", txt_show_add.Text)
            cmd.Parameters.AddWithValue("@customer_tel", txt_show_tel.Text)
            cmd.Parameters.AddWithValue("@customer_id", show_id)
            If (cmd.ExecuteNonQuery >= 1) Then
                msg_ok(" แก้ไขข้อมูลสำเร็จ ", "สำเร็จ")
                load_customer()
                ' The show boxes are emptied, so the next edit needs a fresh grid click to load a
                ' record.
                txt_show_id.Text = ""
                txt_show_sname.Text = ""
                txt_show_name.Text = ""
                txt_show_add.Text = ""
                txt_show_tel.Text = ""
            Else
                msg_error("แก้ไขข้อมูลไม่สำเร็จ", "ผิดพลาด")
            End If
        End If
    End Sub

    Private Sub txt_add_member_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Allows digits (codes 48 to 57) plus backspace 8, enter 13 and period 46. Every other key
        ' is swallowed by setting Handled, and a warning box is shown.
        Dim lang As Integer = Asc(e.KeyChar)
        If (lang >= 48 And lang <= 57) Then
            e.Handled = False
        Else
            If (lang = 8 OrElse lang = 13 OrElse lang = 46) Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
            End If
        End If
    End Sub

    Private Sub txt_show_member_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Same digit filter as txt_add_member_KeyPress, applied to the member box of the show
        ' group.
        Dim lang As Integer = Asc(e.KeyChar)
        If (lang >= 48 And lang <= 57) Then
            e.Handled = False
        Else
            If (lang = 8 OrElse lang = 13 OrElse lang = 46) Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
            End If
        End If
    End Sub

    Private Sub txt_add_name_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_add_name.KeyPress
        ' Accepts codes 1 to 47 and 58 to 240, so the keys rejected are code 0, the digits 48 to
        ' 57 and codes above 240.
        Dim lang As Integer = Asc(e.KeyChar)
        If (lang >= 1 And lang <= 47) Then
            e.Handled = False
        Else
            If (lang >= 58 And lang <= 240) Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ภาษาอังกฤษ และ ภาษาไทยเท่านั้น")
            End If
        End If
    End Sub

    Private Sub txt_show_name_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_show_name.KeyPress
        ' Same rule as txt_add_name_KeyPress, keeping digits out of the edited name.
        Dim lang As Integer = Asc(e.KeyChar)
        If (lang >= 1 And lang <= 47) Then
            e.Handled = False
        Else
            If (lang >= 58 And lang <= 240) Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ภาษาอังกฤษ และ ภาษาไทยเท่านั้น")
            End If
        End If
    End Sub

    Private Sub datagrid_search_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_search.CellContentClick

    End Sub

    Private Sub datagrid_search_CellContextMenuStripChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_search.CellContextMenuStripChanged

    End Sub

    Private Sub txt_show_member_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
