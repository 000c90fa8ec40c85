Imports MySql.Data.MySqlClient
Public Class frm_sale

    Private Sub frm_sale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        refresh_product()
    End Sub
    ''' <summary>
    ''' Rereads datagrid_product; it is called on load and again after a sale is saved.
    ''' </summary>
    Sub refresh_product()
        show_products(datagrid_product)
    End Sub

    Private Sub datagrid_product_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_product.CellDoubleClick
        If datagrid_product.CurrentRow Is Nothing Then Exit Sub
        ' Columns 0 to 3 of the chosen product row go to frm_select_price as id, name, price and
        ' balance; the quantity box is cleared so an earlier entry does not carry over.
        Dim x As Integer = datagrid_product.CurrentRow.Index
        With frm_select_price
            .lbl_product_id.Text = datagrid_product.Item(0, x).Value
            .lbl_product_name.Text = datagrid_product.Item(1, x).Value
            .lbl_price.Text = datagrid_product.Item(2, x).Value
            .lbl_balance.Text = datagrid_product.Item(3, x).Value
            .txt_balance.Text = ""
            .Show()
        End With
    End Sub

    Private Sub btm_customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_customer.Click
        frm_select_custumer.Show()
    End Sub
    ''' <summary>
    ''' Column 6 of each line is its total: quantity times price.
    ''' </summary>
    Sub total_price()
        ' An empty list gives 0.00, and lines of 200 and 50.5 give 250.50; a non-numeric cell
        ' makes CDbl throw.
        Dim sum As Double = 0
        For i As Integer = 0 To listview_sale.Items.Count - 1
            sum += CDbl(listview_sale.Items(i).SubItems(6).Text)
        Next
        txt_total_price.Text = sum.ToString("#,##0.00")
    End Sub

    Private Sub btm_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_save.Click
        ' A sale needs at least one line and a chosen customer.
        If listview_sale.Items.Count = 0 Or lbl_cudtomer_id.Text = "" Then
            msg_error("กรุณาเลือกสินค้าและลูกค้า", "ผิดพลาด")
            Exit Sub
        End If
        Dim sale_full_id As String
        Try
            mysql = "select max(sale_full_id) from sale"
            ' The next sale number is the highest sale_full_id plus one, padded to five digits, so
            ' 00041 becomes 00042; any exception in the lookup or conversion starts the numbering
            ' at 00001.
            Dim d As Integer = cmd_excuteScalra() + 1
            sale_full_id = d.ToString.PadLeft(5, "0")
        Catch ex As Exception
            sale_full_id = "00001"
        End Try
        ' Year/month/day without padding, for example 2024/3/5; DateTime.Year is Gregorian
        ' whatever the thread culture.
        Dim date_sale As String = Date.Now.Year & "/" & Date.Now.Month & "/" & Date.Now.Day
        mysql = "insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) " &
                "values(@sale_full_id, @product_id, @product_name, @product_balance, @product_total, @user_id, @customer_name, @date_sale, @vat)"
        ' One row per list line, all under the same sale_full_id, with product_balance taken from
        ' column 3 and the line total from column 6.
        For Each item As ListViewItem In listview_sale.Items
            cmd = New MySqlCommand(mysql, cn)
            cmd.Parameters.AddWithValue("@sale_full_id", sale_full_id)
            cmd.Parameters.AddWithValue("@product_id", item.SubItems(1).Text)
            cmd.Parameters.AddWithValue("@product_name", item.SubItems(2).Text)
            cmd.Parameters.AddWithValue("@product_balance", item.SubItems(3).Text)
            cmd.Parameters.AddWithValue("@product_total", CDbl(item.SubItems(6).Text))
            cmd.Parameters.AddWithValue("@user_id", frm_main.lbl_user_id.Text)
            cmd.Parameters.AddWithValue("@customer_name", lbl_customer_name.Text)
            cmd.Parameters.AddWithValue("@date_sale", date_sale)
            ' VAT at 7% of the line total.
            cmd.Parameters.AddWithValue("@vat", CDbl(item.SubItems(6).Text) * 0.07)
            cmd.ExecuteNonQuery()
        Next
        msg_ok("บันทึกการขายเลขที่ " & sale_full_id & " สำเร็จ", "สำเร็จ")
        ' Once every line is written, the list and customer labels are cleared, the total drops to
        ' 0.00 and the product grid is reread.
        listview_sale.Items.Clear()
        lbl_cudtomer_id.Text = ""
        lbl_customer_name.Text = ""
        lbl_customer_add.Text = ""
        lbl_customer_tel.Text = ""
        total_price()
        refresh_product()
    End Sub
End Class
