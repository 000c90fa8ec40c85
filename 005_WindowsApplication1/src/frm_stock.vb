Imports MySql.Data.MySqlClient
Public Class frm_stock

    ''' <summary>
    ''' Fills the product grid, the pending orders and the list of products that have run out, in
    ''' that order.
    ''' </summary>
    Private Sub frm_stock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        re_product()
        search_order()
        alert()
    End Sub
    Sub re_product()
        show_products(datagrid_product)
    End Sub
    ''' <summary>
    ''' The pending production orders; column 0 is add_stock_full_id, which frm_add_order
    ''' deletes once the order is received.
    ''' </summary>
    Sub search_order()
        ' The six header texts are applied by position to the six selected columns, so adding a
        ' column to this select needs a matching header.
        mysql = "SELECT add_stock_full_id,add_stock_id,add_stock_product_id,add_stock_name,add_stock_order,add_stock_date FROM add_stock "
        datagrid_view_order.DataSource = cmd_excuteDataTable()
        Dim header() As String = {"ลำดับ", "เลขที่ใบสั่งผลิต", "รหัสสินค้า", "ชื่อสินค้า", "จำนวนที่สั่ง", "วันที่สั่งผลิต"}
        For i As Integer = 0 To datagrid_view_order.ColumnCount - 1
            datagrid_view_order.Columns(i).HeaderText = header(i)
        Next
    End Sub
    Sub alert()
        ' Products at zero or below; each becomes one line of id, name, a label and the balance.
        mysql = "SELECT product_id,product_name,product_balance FROM product where product_balance <= 0"
        Dim dt As DataTable = cmd_excuteDataTable()
        list_alert.Items.Clear()
        For Each row As DataRow In dt.Rows
            list_alert.Items.Add(row("product_id") & " " & row("product_name") & " คงเหลือ " & row("product_balance"))
        Next
    End Sub

    Private Sub btm_order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_order.Click
        ' Ordering needs a selected product row before the quantity is checked.
        If datagrid_product.CurrentRow Is Nothing Then
            msg_error("กรุณาเลือกสินค้า", "ผิดพลาด")
            Exit Sub
        End If
        ' IsNumeric refuses blanks and text such as 12a before the quantity is stored.
        If txt_order.Text = "" Or Not IsNumeric(txt_order.Text) Then
            msg_error("กรุณากรอกจำนวนสินค้าให้เป็นตัวเลข", "ผิดพลาด")
            Exit Sub
        End If
        Dim add_stock_id As String
        Try
            ' Received orders leave add_stock, so their numbers are looked up in add_receive too.
            mysql = "select max(id) from (select add_stock_id as id from add_stock union all select stock_id from add_receive) t"
            ' Highest id over both tables plus one, padded to five digits: with 00003 pending and
            ' 00007 received the new order is 00008; any exception falls back to 00001.
            Dim d As Integer = cmd_excuteScalra() + 1
            add_stock_id = d.ToString.PadLeft(5, "0")
        Catch ex As Exception
            add_stock_id = "00001"
        End Try
        ' Columns 0 to 3 of the selected product row supply id, name, price and balance for the
        ' order row.
        Dim x As Integer = datagrid_product.CurrentRow.Index
        Dim date1 As String = Date.Now.Year & "/" & Date.Now.Month & "/" & Date.Now.Day
        mysql = "insert into add_stock(add_stock_id, add_stock_product_id, add_stock_name, add_stock_price, add_stock_balance, add_stock_order, add_stock_date) " &
                "values(@add_stock_id, @add_stock_product_id, @add_stock_name, @add_stock_price, @add_stock_balance, @add_stock_order, @add_stock_date)"
        cmd = New MySqlCommand(mysql, cn)
        cmd.Parameters.AddWithValue("@add_stock_id", add_stock_id)
        cmd.Parameters.AddWithValue("@add_stock_product_id", datagrid_product.Item(0, x).Value)
        cmd.Parameters.AddWithValue("@add_stock_name", datagrid_product.Item(1, x).Value)
        cmd.Parameters.AddWithValue("@add_stock_price", datagrid_product.Item(2, x).Value)
        cmd.Parameters.AddWithValue("@add_stock_balance", datagrid_product.Item(3, x).Value)
        cmd.Parameters.AddWithValue("@add_stock_order", txt_order.Text)
        cmd.Parameters.AddWithValue("@add_stock_date", date1)
        ' Success means at least one row written; the quantity box is then cleared and the pending
        ' grid reread so the new order appears.
        If cmd.ExecuteNonQuery >= 1 Then
            msg_ok("สั่งผลิตสินค้าเลขที่ " & add_stock_id & " สำเร็จ", "สำเร็จ")
            txt_order.Text = ""
            search_order()
        Else
            msg_error("สั่งผลิตสินค้าไม่สำเร็จ", "ผิดพลาด")
        End If
    End Sub

    Private Sub btm_receive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_receive.Click
        If datagrid_view_order.CurrentRow Is Nothing Then
            msg_error("กรุณาเลือกรายการสั่งผลิต", "ผิดพลาด")
            Exit Sub
        End If
        ' Nothing is written here; frm_add_order is only filled and shown.
        Dim x As Integer = datagrid_view_order.CurrentRow.Index
        With frm_add_order
            ' lblid gets the row's one-based position in the grid, while columns 1 to 4 give order
            ' number, product id, name and ordered quantity.
            .lblid.Text = x + 1
            .lbl_order_id.Text = datagrid_view_order.Item(1, x).Value
            .lbl_product.Text = datagrid_view_order.Item(2, x).Value
            .lbl_name.Text = datagrid_view_order.Item(3, x).Value
            .lbl_order.Text = datagrid_view_order.Item(4, x).Value
            .Show()
        End With
    End Sub
End Class
