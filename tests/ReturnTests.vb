Imports WindowsApplication1

Public Class ReturnTests
    <Theory>
    <InlineData(0, "ศูนย์บาทถ้วน")>
    <InlineData(1, "หนึ่งบาทถ้วน")>
    <InlineData(11, "สิบเอ็ดบาทถ้วน")>
    <InlineData(21, "ยี่สิบเอ็ดบาทถ้วน")>
    <InlineData(101, "หนึ่งร้อยเอ็ดบาทถ้วน")>
    <InlineData(1000001, "หนึ่งล้านเอ็ดบาทถ้วน")>
    <InlineData(21000000, "ยี่สิบเอ็ดล้านบาทถ้วน")>
    <InlineData(1234.567, "หนึ่งพันสองร้อยสามสิบสี่บาทห้าสิบเจ็ดสตางค์")>
    <InlineData(0.5, "ห้าสิบสตางค์")>
    Public Sub NumberToThaiWordFollowsTheThaiRules(amount As Double, words As String)
        ' Each case feeds one Double through a fresh MoneyExt. A one after a higher digit is read
        ' as เอ็ด, as in 11, 101 and 1000001. The fraction becomes satang, so 1234.567 ends in
        ' fifty-seven satang and 0.5 has no baht part at all.
        Assert.Equal(words, New MoneyExt().NumberToThaiWord(amount))
    End Sub

    <Fact>
    Public Sub AReceiptIsReturnedWithItsTotalInWordsOnlyWithAReason()
        Run(Sub()
                ' Two lines of receipt 00007 cost 500 + 250, so the search below must total 750.00
                ' and spell it as seven hundred fifty baht.
                For Each line In {({"10001", "belt", "5", 500.0}), ({"10002", "wallet", "1", 250.0})}
                    ' Exec binds the array's items to @0..@3 in order, so the quantity goes in as
                    ' text.
                    Exec("insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) values('00007', @0, @1, @2, @3, '0001', 'Somchai', curdate(), 0)", line)
                Next
                LogIn("admin", "admin1234")
                Forms.frm_main.cancel_product.PerformClick()
                Dim cancel = Forms.frm_cancel
                cancel.txt_search_cancel.Text = "00007"
                ' Raise calls the protected OnKeyDown, so the form's Enter handler runs the search
                ' just as a key press would.
                Raise(cancel.txt_search_cancel, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal(2, cancel.datagrid_cancel.Rows.Count)
                Assert.Equal("750.00", cancel.txt_total_cancel.Text)
                Assert.Equal("เจ็ดร้อยห้าสิบบาทถ้วน", cancel.txt_test.Text)
                Assert.Equal("Somchai", cancel.txt_cancel_customername.Text)

                ' Without a note the save is refused with one message, and the cancel table stays
                ' empty.
                cancel.btm_save.PerformClick()
                Assert.Single(Messages)
                Assert.Equal(0L, Scalar("select count(*) from cancel"))

                cancel.txt_cancel_note.Text = "damaged"
                cancel.btm_save.PerformClick()
                Dim returned = Rows("select * from cancel order by cancel_product_id")
                Assert.Equal(2, returned.Rows.Count)
                ' By product id, the first returned line is the belt. The return is numbered 00001
                ' and keeps the receipt number, customer, seller and note.
                Assert.Equal({"00001", "00007", "10001", "belt", "5", "ชิ้น", "500", "Somchai", "0001", "damaged"},
                             {"cancel_full_id", "cancel_sale_full_id", "cancel_product_id", "cancel_product_name", "cancel_balance", "cancel_unit", "cancel_full_price", "cancel_customername", "cancel_user_name", "cancel_note"}.Select(Function(c) returned.Rows(0)(c).ToString()))
                ' Returning the receipt also removes its sale rows.
                Assert.Equal(0L, Scalar("select count(*) from sale"))

                ' One search finds two receipts: both are returned, and prices keep their satang.
                For Each line In {({"00011", 12.75}), ({"00012", 250.0})}
                    Exec("insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) values(@0, '10001', 'belt', '1', @1, '0001', 'Malee', curdate(), 0)", line)
                Next
                ' The search text matches both 00011 and 00012, so the total is 12.75 + 250 =
                ' 262.75.
                cancel.txt_search_cancel.Text = "0001"
                Raise(cancel.txt_search_cancel, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("262.75", cancel.txt_total_cancel.Text)
                cancel.txt_cancel_note.Text = "late"
                cancel.btm_save.PerformClick()
                Assert.Equal(0L, Scalar("select count(*) from sale"))

                ' Saving again finds an empty grid.
                Messages.Clear()
                cancel.txt_cancel_note.Text = "late"
                cancel.btm_save.PerformClick()
                Assert.Equal({"ผิดพลาด: ไม่สามารถบันทึกได้"}, Messages)
                ' The first two returned lines plus these two make 4, and the refused save adds
                ' none.
                Assert.Equal(4L, Scalar("select count(*) from cancel"))
            End Sub)
    End Sub
End Class
