' Manages the product table from one form with two panels: an add panel that inserts a new row,
' and an edit panel that updates or deletes the row picked in the grid. All database work goes
' through the shared connection cn and the shared mysql, cmd, DA and DS variables, with
' connect_open called before use. After a successful insert, update or delete, re_product reloads
' the grid and frm_sale.refresh_product refreshes the sale screen, so both views show the change.
' Pictures are stored as BMP-encoded bytes in product_pic and are read back into an Image when a
' grid row is clicked.
Imports MySql.Data.MySqlClient
Public Class frm_manage_product

    ''' <summary>
    ''' Adds a product only when all four fields are filled and a picture is chosen; price and
    ''' balance are sent as the boxes' text, and the database converts them.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        connect_open()
        If txt_add_id.Text = "" Or txt_add_name.Text = "" Or txt_add_balance.Text = "" Or txt_add_price.Text = "" Then
            msg_error("กรุณากรอกขช้อมูลให้ครบ", "ผิดพลาด")
        ElseIf pic_add.Image Is Nothing Then
            msg_error("กรุณาใส่รูปภาพ", "ผิดพลาด")
        Else
            If pic_add.Image Is Nothing Then
                mysql = "insert into product(product_id, product_name, product_price, product_balance) values(@product_id, @product_name, @product_price, @product_balance)"
            Else
                mysql = "insert into product(product_id, product_name, product_price, product_balance, product_pic) values(@product_id, @product_name, @product_price, @product_balance, @product_pic)"
            End If
            cmd = New MySqlCommand(mysql, cn)
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("product_id", txt_add_id.Text)
            cmd.Parameters.AddWithValue("product_name", txt_add_name.Text)
            cmd.Parameters.AddWithValue("product_price", txt_add_price.Text)
            cmd.Parameters.AddWithValue("product_balance", txt_add_balance.Text)
            If pic_add.Image IsNot Nothing Then
                Dim ms As New System.IO.MemoryStream
                ' The picture is re-encoded as BMP whatever format the file had, so stored blobs
                ' are uncompressed bitmaps, usually larger than a JPEG or PNG source.
                pic_add.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
                Dim ar As Byte() = ms.ToArray
                cmd.Parameters.AddWithValue("product_pic", ar)
            End If
            ' Zero affected rows is reported as failure. On success, clearing txt_add_id fires its
            ' TextChanged handler, which refills the box with the next id.
            If cmd.ExecuteNonQuery = 0 Then
                msg_error("เพิ่มสินค้าไม่สำเร็จ", "ผิดพลาด")
            Else
                msg_ok("เพิ่มข้อมูลสำเร็จ", "สำเร็จ")
                txt_add_id.Text = ""
                txt_add_name.Text = ""
                txt_add_price.Text = ""
                txt_add_balance.Text = ""
                pic_add.Image = Nothing
                re_product()
                frm_sale.refresh_product()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the id box filled with one more than the highest product_id, and any change, including
    ''' the user's own typing or clearing, is replaced. Example: a max of 10005 gives 10006. On an
    ''' empty table the scalar is DBNull, its text is empty, Val returns 0, and the box gets 10003.
    ''' </summary>
    Private Sub txt_add_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_add_id.TextChanged
        Try
            connect_open()
            mysql = " select max(product_id) as max from product"
            cmd = New MySqlCommand(mysql, cn)
            Dim id As Integer = Val(cmd.ExecuteScalar.ToString)
            If id > 0 Then
                txt_add_id.Text = id + 1
            Else
                txt_add_id.Text = "10003"
            End If
        Catch ex As Exception
            msg_error("", "ผิดพลาด")
        End Try
    End Sub
    Private Sub btm_add_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_add_pic.Click
        If openfile_product.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim newimage As Image
            ' Image.FromFile keeps the chosen file open while the image is in use.
            newimage = Image.FromFile(openfile_product.FileName)
            pic_add.Image = newimage
        End If
    End Sub

    ''' <summary>
    ''' Lets through only digits, backspace, Enter and the decimal point; any other key is swallowed
    ''' and a message is shown.
    ''' </summary>
    Private Sub txt_add_price_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_add_price.KeyPress
        Select Case Asc(e.KeyChar)
            Case Asc("0") To Asc("9")
                e.Handled = False
            Case Asc(vbBack), Asc(vbCr), Asc(".")
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
        End Select
    End Sub

    Private Sub txt_add_price_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_add_price.TextChanged

    End Sub

    ''' <summary>
    ''' Uses the same filter as the price box, so the balance also accepts a decimal point.
    ''' </summary>
    Private Sub txt_add_balance_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_add_balance.KeyPress
        Select Case Asc(e.KeyChar)
            Case Asc("0") To Asc("9")
                e.Handled = False
            Case Asc(vbBack), Asc(vbCr), Asc(".")
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
        End Select
    End Sub

    Private Sub txt_add_balance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_add_balance.TextChanged

    End Sub

    ''' <summary>
    ''' Clears the add panel. Emptying txt_add_id triggers its TextChanged handler, so the box ends
    ''' up showing the next id rather than staying blank.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        txt_add_id.Text = ""
        txt_add_name.Text = ""
        txt_add_price.Text = ""
        txt_add_balance.Text = ""
        pic_add.Image = Nothing
    End Sub

    '###################################### Edit / delete ##################################################
    Sub re_product()
        ' Reloads the grid with the id, name and balance of every product, then relabels the three
        ' columns. It runs on load and after each successful change.
        connect_open()
        mysql = ("SELECT product_id,product_name,product_balance FROM product ")
        DA = New MySqlDataAdapter(mysql, cn)
        DS = New DataSet
        DA.Fill(DS, "table")
        datagrid_price.DataSource = DS.Tables("table")
        chang_datagrid()
    End Sub

    Private Sub frm_manage_product_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        re_product()
        ' Any text change triggers txt_add_id_TextChanged, so this placeholder is at once replaced
        ' by the next free id.
        txt_add_id.Text = "max"
    End Sub
    ''' <summary>
    ''' Sets headers by position from a three-entry array, so it works only while the grid has at
    ''' most three columns, as re_product's query returns.
    ''' </summary>
    Sub chang_datagrid()
        Dim name() As String = New String(2) {"รหัสสินค้า", "ชื่อสินค้า", "จำนวนสินค้า"}
        For i = 0 To datagrid_price.ColumnCount - 1
            datagrid_price.Columns(i).HeaderText = name(i)
        Next
    End Sub
    Sub search_product()
        connect_open()
        ' One pattern is compared against every column, including product_pic, which is not
        ' returned. Example: typing 10 gives %10%, matching id 10010 or a price of 100. An empty
        ' box gives %%, which matches any non-null value. Headers stay as raw column names because
        ' chang_datagrid is not called here.
        mysql = "SELECT product_id,product_name,product_price,product_balance FROM product where product_id like @search or product_name like @search or product_price like @search or product_balance like @search or product_pic like @search"
        Dim search_cmd As New MySqlCommand(mysql, cn)
        search_cmd.Parameters.AddWithValue("@search", "%" & txt_search.Text & "%")
        DA = New MySqlDataAdapter(search_cmd)
        DS = New DataSet
        DA.Fill(DS, "table")
        datagrid_price.DataSource = DS.Tables("table")
    End Sub
    Private Sub txt_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_search.TextChanged
        search_product()
    End Sub

    Private Sub datagrid_price_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_price.CellClick
        ' Fills the edit panel from the clicked row's product. With On Error Resume Next a failing
        ' step is skipped, so a product with no stored picture leaves pic_edit showing the
        ' previous image.
        On Error Resume Next
        Dim index As Integer = datagrid_price.CurrentRow.Index
        Dim id As String = datagrid_price.Item(0, index).Value
        mysql = "select * from product where product_id='" & id & "'"
        ' The query is handed over through the shared mysql variable set just above.
        Dim dt As DataTable = cmd_excuteDataTable()
        txt_edit_id.Text = dt.Rows(0)("product_id")
        txt_edit_name.Text = dt.Rows(0)("product_name")
        txt_edit_price.Text = dt.Rows(0)("product_price")
        txt_edit_balance.Text = dt.Rows(0)("product_balance")
        Dim img As Byte() = dt.Rows(0)("product_pic")
        pic_edit.Image = Image.FromStream(New System.IO.MemoryStream(img))
    End Sub

    Private Sub btm_edit_pic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_edit_pic.Click
        If openfile_product.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim newimage As Image
            newimage = Image.FromFile(openfile_product.FileName)
            pic_edit.Image = newimage
        End If
    End Sub

    ''' <summary>
    ''' Updates the name, the price and, when one is shown, the picture of the product whose id is
    ''' in txt_edit_id. product_balance is in neither statement, so a changed balance is not saved.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If confirm("คุณต้องการแก้ไขข้อมูลสินค้าหรือไม่ ?", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        If txt_edit_id.Text = "" Or txt_edit_name.Text = "" Or txt_edit_price.Text = "" Or txt_edit_balance.Text = "" Then
            msg_error("กรุณากรอกข้อมูลให้ครบ", "ผิดพลาด")
            Exit Sub
        End If
        ' The row to update is the one loaded into txt_edit_id, whatever the grid's current row.
        Dim id As String = txt_edit_id.Text
        If pic_edit.Image Is Nothing Then
            connect_open()
            mysql = "update product set product_name=@name, product_price=@price where product_id = @id"
        Else
            mysql = "update product set product_name=@name, product_price=@price, product_pic=@pic where product_id = @id"
        End If
        cmd = New MySqlCommand(mysql, cn)
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("name", txt_edit_name.Text)
        cmd.Parameters.AddWithValue("price", txt_edit_price.Text)
        cmd.Parameters.AddWithValue("id", id)
        If pic_edit.Image IsNot Nothing Then
            Dim ms As New System.IO.MemoryStream
            pic_edit.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim ar As Byte() = ms.ToArray
            cmd.Parameters.AddWithValue("pic", ar)
        End If

        On Error Resume Next
        ' Zero affected rows, as when the id is no longer in the table, is reported as failure.
        If cmd.ExecuteNonQuery = 0 Then
            msg_error("ไม่สำเร็จ", "ผิดพลาด")
        Else
            msg_ok("สำเร็จ", "สำเร็จ")
            re_product()
            frm_sale.refresh_product()
        End If
        On Error Resume Next
    End Sub

    ''' <summary>
    ''' Only the edit panel's price box is filtered; txt_edit_balance has no KeyPress handler in
    ''' this form.
    ''' </summary>
    Private Sub txt_edit_price_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_edit_price.KeyPress
        Select Case Asc(e.KeyChar)
            Case Asc("0") To Asc("9")
                e.Handled = False
            Case Asc(vbBack), Asc(vbCr), Asc(".")
                e.Handled = False
            Case Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
        End Select
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Nothing happens when no grid row is selected, and no confirmation is asked.
        If datagrid_price.CurrentRow Is Nothing Then Exit Sub
        If confirm("คุณต้องการลบข้อมูลหรือไม่ ? ", "ยืนยัน") = MsgBoxResult.No Then Exit Sub
        ' Deletion targets the grid's current row, not the loaded form fields.
        Dim index As Integer = datagrid_price.CurrentRow.Index
        Dim id As String = datagrid_price.Item(0, index).Value
        connect_open()
        mysql = "delete from product where product_id = @id"
        cmd = New MySqlCommand(mysql, cn)
        cmd.Parameters.AddWithValue("id", id)
        ' After a delete, the edit panel is cleared so it no longer shows the removed product.
        If cmd.ExecuteNonQuery >= 1 Then
            msg_ok(" ลบข้อมูลสำเร็จ ", "สำเร็จ")
            re_product()
            txt_edit_id.Text = ""
            txt_edit_name.Text = ""
            txt_edit_price.Text = ""
            txt_edit_balance.Text = ""
            pic_edit.Image = Nothing
            frm_sale.refresh_product()
        Else
            msg_error("ลบข้อมูลไม่สำเร็จ", "ผิดพลาด")
        End If
    End Sub

    ''' <summary>
    ''' Clears the edit panel only; the grid selection and the database are untouched.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txt_edit_id.Text = ""
        txt_edit_name.Text = ""
        txt_edit_price.Text = ""
        txt_edit_balance.Text = ""
        pic_edit.Image = Nothing
    End Sub


    Private Sub datagrid_price_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_price.CellContentClick

    End Sub
End Class
