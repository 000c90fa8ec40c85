''' <summary>
''' Records received stock for the product shown on the form and removes the matching pending order
''' from the stock form's grid. Clicking the first button validates the typed quantity, then inserts
''' a receive record and adds the quantity to the product balance in one transaction. After that
''' commit, it deletes the selected pending order and refreshes the stock form. The quantity box
''' accepts only digits, decimal point, backspace and Enter.
''' </summary>
Public Class frm_add_order

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        connect_open()
        Dim n_stock_id, n_product_id, n_product_name, n_receive_order, n_balance, n_full_order,
            n_add_stock_full_id As String
        Dim index As Integer
        n_stock_id = Me.lbl_order_id.Text
        n_product_id = Me.lbl_product.Text
        n_product_name = Me.lbl_name.Text
        n_receive_order = Me.txt_full_order.Text
        Dim n_qty As Decimal
        ' AllowDecimalPoint with invariant culture accepts "12.5" but rejects "-3", "1,000" or
        ' surrounding spaces. This also catches pasted text, which bypasses the KeyPress filter.
        ' The raw text, not n_qty, is what gets bound below.
        If Not Decimal.TryParse(n_receive_order, Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.InvariantCulture, n_qty) Then
            Call msg_error("กรุณากรอกจำนวนให้ถูกต้อง", "ผิดพลาด")
            Exit Sub
        End If
        ' Month and day are not zero-padded, so single-digit parts yield one digit each.
        Dim date1 As String = Date.Now.Year & "/" & Date.Now.Month & "/" & Date.Now.Day
        Dim tr As MySql.Data.MySqlClient.MySqlTransaction = cn.BeginTransaction()
        mysql = " insert into add_receive(stock_id, product_id, product_name, receive_order, date_receive) " & _
                "values(@stock_id, @product_id, @product_name, @receive_order, @date_receive)"
        cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
        With cmd
            .Parameters.Clear()
            .Transaction = tr
            .Parameters.AddWithValue("stock_id", n_stock_id)
            .Parameters.AddWithValue("product_id", n_product_id)
            .Parameters.AddWithValue("product_name", n_product_name)
            .Parameters.AddWithValue("receive_order", n_receive_order)
            .Parameters.AddWithValue("date_receive", date1)
        End With
        ' The insert and the balance update are committed together; the delete runs only after both succeed.
        If cmd.ExecuteNonQuery < 1 Then
            Call msg_error("เพิ่มข้อมูลไม่สำเร็จ", "ผิดพลาด")
            tr.Rollback()
            Exit Sub
        End If

        mysql = "update product set product_balance=product_balance+@receive_order where product_id=@product_id"
        cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
        With cmd
            .Parameters.Clear()
            .Transaction = tr
            .Parameters.AddWithValue("receive_order", txt_full_order.Text)
            .Parameters.AddWithValue("product_id", lbl_product.Text)
        End With
        ' If no product row matches the id, the rollback also undoes the receive insert, so
        ' neither change is kept.
        If cmd.ExecuteNonQuery >= 1 Then
            tr.Commit()
            Call msg_ok("เพิ่มข้อมูลสำเร็จ", "สำเร็จ")
        Else
            Call msg_error("แก้ไขข้อมูลไม่สำเร็จ", "ผิดพลาด")
            tr.Rollback()
            Exit Sub
        End If

        ' The order to delete is taken from column 0 of the stock grid's current row. This assumes
        ' that row is still the one this form was opened for.
        index = frm_stock.datagrid_view_order.CurrentRow.Index
        n_add_stock_full_id = frm_stock.datagrid_view_order.Item(0, index).Value
        Call connect_open()
        ' Runs outside the committed transaction, so a failed delete leaves the stock change in
        ' place and only shows an error.
        mysql = "delete from add_stock " & _
                "where add_stock_full_id  = @add_stock_full_id"
        cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
        cmd.Parameters.AddWithValue("add_stock_full_id", n_add_stock_full_id)
        If cmd.ExecuteNonQuery >= 1 Then
            Call frm_stock.search_order()
        Else
            Call msg_error("ลบข้อมูลไม่สำเร็จ", "ผิดพลาด")
        End If
        Call Me.Close()
        Call frm_stock.re_product()
        Call frm_stock.alert()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Call Me.Close()
    End Sub

    Private Sub txt_full_order_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_full_order.KeyPress
        Dim chr As Integer = Asc(e.KeyChar)
        ' Digits (48–57) pass straight through. Backspace, Enter and '.' are also let through. Any
        ' other key is swallowed with a message.
        If chr < 48 OrElse chr > 57 Then

            If chr = 8 OrElse chr = 13 OrElse chr = 46 Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("สามารถกดได้แค่ตัวเลข")
            End If
            Exit Sub
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub txt_full_order_TextChanged(sender As System.Object, e As System.EventArgs) Handles txt_full_order.TextChanged

    End Sub
End Class
