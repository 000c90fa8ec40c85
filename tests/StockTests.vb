Imports WindowsApplication1

Public Class StockTests
    <Fact>
    Public Sub AnOrderIsWrittenThenReceivingItRaisesTheBalanceAndRemovesTheOrder()
        Run(Sub()
                AddProduct("10001", "belt", 100, 10)
                ' Only the wallet, at balance 0, appears in the alert list; the belt at 10 does
                ' not.
                AddProduct("10002", "wallet", 250, 0)
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripMenuItem2.PerformClick()
                Dim stock = Forms.frm_stock
                Assert.Equal(1, stock.list_alert.Items.Count)
                Assert.Contains("wallet", stock.list_alert.Items(0).ToString())

                SelectRow(stock.datagrid_product, 0)
                stock.txt_order.Text = "4"
                ' Ordering 4 of the selected belt writes one add_stock row.
                stock.btm_order.PerformClick()
                Dim order = Rows("select * from add_stock")
                Assert.Equal(1, order.Rows.Count)
                ' The order copies the product's price and its current balance of 10, and it gets
                ' number 00001.
                Assert.Equal({"00001", "10001", "belt", "100", "10", "4"},
                             {"add_stock_id", "add_stock_product_id", "add_stock_name", "add_stock_price", "add_stock_balance", "add_stock_order"}.Select(Function(c) order.Rows(0)(c).ToString()))
                Assert.Equal(Date.Today, order.Rows(0)("add_stock_date"))
                Assert.Equal(1, stock.datagrid_view_order.Rows.Count)
                ' The order grid's first column holds add_stock_full_id, not the five-digit
                ' add_stock_id.
                Assert.Equal(order.Rows(0)("add_stock_full_id"), stock.datagrid_view_order.Item(0, 0).Value)

                SelectRow(stock.datagrid_view_order, 0)
                stock.btm_receive.PerformClick()
                Dim receive = Forms.frm_add_order
                ' The receive form shows the selected order's fields, with lbl_order holding the 4
                ' ordered.
                Assert.Equal({"1", "00001", "10001", "belt", "4"}, {receive.lblid.Text, receive.lbl_order_id.Text, receive.lbl_product.Text, receive.lbl_name.Text, receive.lbl_order.Text})
                receive.txt_full_order.Text = "4"
                ' Receiving 4 raises the belt to 10 + 4 = 14. It also moves the order into
                ' add_receive under number 00001 and empties the order grid.
                receive.Button1.PerformClick()
                Assert.Equal(14, Scalar("select product_balance from product where product_id = '10001'"))
                Assert.Equal(0L, Scalar("select count(*) from add_stock"))
                Assert.Equal("00001", Scalar("select stock_id from add_receive where product_id = '10001' and receive_order = '4'"))
                Assert.Equal(0, stock.datagrid_view_order.Rows.Count)

                ' The next order takes the next number although the first has left add_stock.
                stock.txt_order.Text = "1"
                stock.btm_order.PerformClick()
                ' add_stock is empty again, so a number taken from its row count would repeat
                ' 00001; the 00002 shows it is not.
                Assert.Equal("00002", Scalar("select add_stock_id from add_stock"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AQuantityThatIsNotANumberIsRefused()
        Run(Sub()
                AddProduct("10001", "belt", 100, 10)
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripMenuItem2.PerformClick()
                SelectRow(Forms.frm_stock.datagrid_product, 0)
                ' A quantity that is not a number gives one error message and no add_stock row.
                Forms.frm_stock.txt_order.Text = "four"
                Forms.frm_stock.btm_order.PerformClick()
                Assert.Single(Messages)
                Assert.StartsWith("ผิดพลาด", Messages(0))
                Assert.Equal(0L, Scalar("select count(*) from add_stock"))
            End Sub)
    End Sub

    <Fact>
    Public Sub AReceiptIsRefusedWholeWithAnEmptyQuantityOrWhenItsProductIsGone()
        Run(Sub()
                AddProduct("10001", "belt", 100, 10)
                ' The order is inserted directly so the test can start at the receive step.
                Exec("insert into add_stock(add_stock_id, add_stock_product_id, add_stock_name, add_stock_price, add_stock_balance, add_stock_order, add_stock_date) values('00001', '10001', 'belt', '100', '10', '4', curdate())")
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripMenuItem2.PerformClick()
                SelectRow(Forms.frm_stock.datagrid_view_order, 0)
                Forms.frm_stock.btm_receive.PerformClick()
                ' The first receive attempt has an empty quantity box. The second has 4, but the
                ' product row is deleted just before it.
                Forms.frm_add_order.Button1.PerformClick()
                Exec("delete from product")
                Forms.frm_add_order.txt_full_order.Text = "4"
                Forms.frm_add_order.Button1.PerformClick()
                ' Both attempts fail with one message each and write nothing: there is no
                ' add_receive row, and the order stays in add_stock.
                Assert.Equal(2, Messages.Count)
                Assert.Equal(0L, Scalar("select count(*) from add_receive"))
                Assert.Equal(1L, Scalar("select count(*) from add_stock"))
            End Sub)
    End Sub
End Class
