Imports WindowsApplication1

Public Class SaleTests
    ''' <summary>Double-clicks product row i on frm_sale and enters a quantity on frm_select_price.</summary>
    Private Shared Sub Pick(row As Integer, quantity As String)
        ' Setting CurrentCell first lets the double-click handler read the chosen row. The event
        ' is then raised on column 0 of that row.
        SelectRow(Forms.frm_sale.datagrid_product, row)
        Raise(Forms.frm_sale.datagrid_product, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row))
        ' The quantity box must start blank on every pick, including the repeat pick of row 0.
        Assert.Equal("", Forms.frm_select_price.txt_balance.Text)
        Forms.frm_select_price.txt_balance.Text = quantity
        Forms.frm_select_price.btm_select.PerformClick()
    End Sub

    <Fact>
    Public Sub ASaleOfTwoProductsMergesARepeatedOneWritesTheBillAndDeductsTheStock()
        Run(Sub()
                AddProduct("10001", "belt", 100, 10)
                AddProduct("10002", "wallet", 250, 5)
                Exec("insert into customer values('1003', 'นาย', 'Somchai', 'Bangkok', '0811111111')")
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripButton1.PerformClick()
                Pick(0, "2")
                Pick(1, "1")
                ' Picking the belt again adds to its line, giving 2 + 3 = 5 belts and 1 wallet.
                ' That makes 5 × 100 + 1 × 250 = 750.00 in two list items.
                Pick(0, "3")
                Assert.Equal(2, Forms.frm_sale.listview_sale.Items.Count)
                Assert.Equal("750.00", Forms.frm_sale.txt_total_price.Text)
                Forms.frm_sale.btm_customer.PerformClick()
                SelectRow(Forms.frm_select_custumer.datagrid_search, 0)
                ' Button1 on the customer picker copies the selected customer's id back to the
                ' sale form.
                Forms.frm_select_custumer.Button1.PerformClick()
                Assert.Equal("1003", Forms.frm_sale.lbl_cudtomer_id.Text)
                Forms.frm_sale.btm_save.PerformClick()

                Dim sale = Rows("select * from sale order by product_id")
                Assert.Equal(2, sale.Rows.Count)
                ' Both lines share bill 00001. The belt line's vat of 35 is 7% of its 500, and the
                ' user id comes from the admin login.
                Assert.Equal({"00001", "10001", "belt", "5", "500", "0001", "Somchai", "35"},
                             {"sale_full_id", "product_id", "product_name", "product_balance", "product_total", "user_id", "customer_name", "vat"}.Select(Function(c) sale.Rows(0)(c).ToString()))
                Assert.Equal({"00001", "wallet", "1", "250"}, {"sale_full_id", "product_name", "product_balance", "product_total"}.Select(Function(c) sale.Rows(1)(c).ToString()))
                Assert.Equal(Date.Today, sale.Rows(0)("date_sale"))
                ' Stock drops by the quantities sold: 10 − 5 = 5 belts and 5 − 1 = 4 wallets.
                Assert.Equal(5, Scalar("select product_balance from product where product_id = '10001'"))
                Assert.Equal(4, Scalar("select product_balance from product where product_id = '10002'"))
                ' A saved bill clears both the item list and the chosen customer.
                Assert.Empty(Forms.frm_sale.listview_sale.Items)
                Assert.Equal("", Forms.frm_sale.lbl_cudtomer_id.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyBillOrOneWithNoCustomerIsRefused()
        Run(Sub()
                AddProduct("10001", "belt", 100, 10)
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripButton1.PerformClick()
                ' The first save has no items, and the second has an item but no customer. Each
                ' gets its own error message, and neither writes a sale row.
                Forms.frm_sale.btm_save.PerformClick()
                Pick(0, "1")
                Forms.frm_sale.btm_save.PerformClick()
                Assert.Equal(2, Messages.Count)
                Assert.All(Messages, Sub(m) Assert.StartsWith("ผิดพลาด", m))
                Assert.Equal(0L, Scalar("select count(*) from sale"))
            End Sub)
    End Sub
End Class
