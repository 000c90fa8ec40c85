Imports WindowsApplication1

''' <summary>The screens that keep products, customers and employees.</summary>
Public Class RecordTests
    ''' <summary>
    ''' One product goes through frm_manage_product's add, search, edit and delete tabs, each step
    ''' checked in the product table.
    ''' </summary>
    <Fact>
    Public Sub AProductIsAddedWithItsPictureFoundEditedAndDeleted()
        Run(Sub()
                LogIn("admin", "admin1234")
                Forms.frm_main.ProductToolStripMenuItem.PerformClick()
                Dim product = Forms.frm_manage_product
                ' The add tab offers 10003 on opening and 10004 once that id is used.
                Assert.Equal("10003", product.txt_add_id.Text)
                product.txt_add_name.Text = "belt"
                product.txt_add_price.Text = "120"
                product.txt_add_balance.Text = "7"
                ' A 4 by 4 bitmap makes product_pic hold a non-empty byte array.
                product.pic_add.Image = New System.Drawing.Bitmap(4, 4)
                Click(product.Button2)
                Assert.Equal(7, Scalar("select product_balance from product where product_id = '10003' and product_name = 'belt'"))
                Assert.NotEmpty(CType(Scalar("select product_pic from product"), Byte()))
                Assert.Equal("10004", product.txt_add_id.Text)

                ' Setting the search text filters the grid at once: bel matches only belt.
                product.txt_search.Text = "bel"
                Assert.Equal(1, product.datagrid_price.Rows.Count)
                ' SelectRow followed by raising OnCellClick stands for a user's click, which loads
                ' the edit boxes.
                SelectRow(product.datagrid_price, 0)
                Raise(product.datagrid_price, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal("belt", product.txt_edit_name.Text)
                product.txt_edit_name.Text = "black belt"
                product.txt_edit_price.Text = "150"
                Click(product.Button4)
                Assert.Equal("black belt", Scalar("select product_name from product where product_id = '10003'"))
                ' product_price reads back as Single, hence 150.0F.
                Assert.Equal(150.0F, Scalar("select product_price from product where product_id = '10003'"))

                SelectRow(product.datagrid_price, 0)
                Click(product.Button6)
                ' A count of 0L shows the deleted product was the table's only row.
                Assert.Equal(0L, Scalar("select count(*) from product"))
            End Sub)
    End Sub

    ''' <summary>
    ''' With customer 1005 present the next id offered is 1006, and 1007 after saving; the rest
    ''' checks that edit and delete act on the right customer.
    ''' </summary>
    <Fact>
    Public Sub ACustomerIsAddedUnderTheNextIdFoundEditedAndDeleted()
        Run(Sub()
                Exec("insert into customer values('1005', 'นาย', 'Somchai', 'Bangkok', '0811111111')")
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripButton2.PerformClick()
                Dim customer = Forms.frm_customer
                Assert.Equal("1006", customer.txt_add_id.Text)
                customer.txt_add_sname.Text = "นาง"
                customer.txt_add_name.Text = "Malee"
                customer.txt_add_add.Text = "Chiang Mai"
                customer.txt_add_tel.Text = "0822222222"
                Click(customer.btm_add_save)
                Assert.Equal("Malee", Scalar("select customer_name from customer where customer_id = '1006'"))
                Assert.Equal("1007", customer.txt_add_id.Text)

                customer.txt_search.Text = "Chiang"
                Assert.Equal(1, customer.datagrid_search.Rows.Count)
                SelectRow(customer.datagrid_search, 0)
                Raise(customer.datagrid_search, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal("1006", customer.txt_show_id.Text)
                customer.txt_show_tel.Text = "0833333333"
                ' The grid reloads with 1005 as its current row; the edit still goes to the shown 1006.
                customer.txt_search.Text = ""
                ' A header set again shows the grid has reloaded before the edit is clicked.
                Assert.Equal("รหัสลูกค้า", customer.datagrid_search.Columns(0).HeaderText)
                Click(customer.btm_edit)
                Assert.Equal("0833333333", Scalar("select customer_tel from customer where customer_id = '1006'"))
                ' 1005 keeping its number shows the update went to the shown id and not to the
                ' grid's current row.
                Assert.Equal("0811111111", Scalar("select customer_tel from customer where customer_id = '1005'"))

                customer.txt_search.Text = "nobody"
                ' Delete with an empty grid; the final count of 1 proves it removed nothing.
                Click(customer.btm_delete)

                customer.txt_search.Text = "Chiang Mai"
                SelectRow(customer.datagrid_search, 0)
                ' Only 1006 matches Chiang Mai, so it is the row deleted.
                Click(customer.btm_delete)
                Assert.Equal(0L, Scalar("select count(*) from customer where customer_id = '1006'"))
                Assert.Equal(1L, Scalar("select count(*) from customer"))
            End Sub)
    End Sub

    ''' <summary>Fills frm_user's add tab; the ID card 3101001234565 has a right check digit.</summary>
    Private Shared Sub FillEmployee(member As String, username As String, password As String)
        ' Only member, username and password vary; the other fields hold the same valid values on
        ' every call.
        With Forms.frm_user
            .txt_add_member.Text = member
            .txt_add_fname.Text = "นาย"
            .txt_add_name.Text = "Somsak"
            .txt_add_add.Text = "Bangkok"
            .txt_add_tel.Text = "0844444444"
            .txt_add_status.Text = "พนักงาน"
            .txt_username.Text = username
            .txt_password.Text = password
            Click(Forms.frm_user.btm_add_save)
        End With
    End Sub

    ''' <summary>
    ''' Five tries each differ from the accepted call below in one field, and none may add a row;
    ''' the sixth succeeds and is then edited and deleted.
    ''' </summary>
    <Fact>
    Public Sub AnEmployeeIsAddedOnlyWhenEveryCheckPasses()
        Run(Sub()
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripButton4.PerformClick()
                Assert.Equal("0002", Forms.frm_user.txt_add_id.Text)
                ' In order: a short password, the username admin, the card the user report shows
                ' for the seeded admin, twelve digits, and a last digit one off the valid card.
                FillEmployee("3101001234565", "somsak", "short")
                FillEmployee("3101001234565", "admin", "password1")
                FillEmployee("1101700230708", "somsak", "password1")
                FillEmployee("310100123456", "somsak", "password1")
                FillEmployee("3101001234566", "somsak", "password1")
                ' Each refusal adds one message, the fifth naming the rejected card, and the user
                ' table still holds only the admin.
                Assert.Equal(5, Messages.Count)
                Assert.Contains("3101001234566", Messages(4))
                Assert.Equal(1L, Scalar("select count(*) from user"))

                Messages.Clear()
                FillEmployee("3101001234565", "somsak", "password1")
                Assert.Equal("พนักงาน", Scalar("select user_status from user where user_id = '0002' and user_username = 'somsak'"))
                ' The stored user_password is kept for later comparison and must not contain the
                ' plain password text.
                Dim stored As String = Scalar("select user_password from user where user_id = '0002'")
                Assert.DoesNotContain("password1", stored)
                Assert.Equal("0003", Forms.frm_user.txt_add_id.Text)

                Forms.frm_user.txt_search_user.Text = "Somsak"
                Assert.Equal(1, Forms.frm_user.datagrid_search_user.Rows.Count)
                SelectRow(Forms.frm_user.datagrid_search_user, 0)
                Raise(Forms.frm_user.datagrid_search_user, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                ' Selecting a user leaves the password box blank rather than showing the stored
                ' value.
                Assert.Equal("", Forms.frm_user.txt_show_password.Text)
                Forms.frm_user.txt_show_tel_user.Text = "0855555555"
                ' The grid reloads with admin as its current row; the edit still goes to the shown 0002.
                Forms.frm_user.txt_search_user.Text = ""
                Assert.Equal("สถานะ", Forms.frm_user.datagrid_search_user.Columns(3).HeaderText)
                Click(Forms.frm_user.btm_edit)
                Assert.Equal("0855555555", Scalar("select user_tel from user where user_id = '0002'"))
                ' admin keeping its username shows the edit went to 0002 and not to the grid's
                ' current row.
                Assert.Equal("admin", Scalar("select user_username from user where user_id = '0001'"))
                ' A blank password box keeps the password; a new one is stored hashed.
                Assert.Equal(stored, Scalar("select user_password from user where user_id = '0002'"))
                Forms.frm_user.txt_search_user.Text = "Somsak"
                SelectRow(Forms.frm_user.datagrid_search_user, 0)
                Raise(Forms.frm_user.datagrid_search_user, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                ' A typed password on edit replaces the stored one, and check_password must accept
                ' the new text against it.
                Forms.frm_user.txt_show_password.Text = "password2"
                Click(Forms.frm_user.btm_edit)
                Assert.True(check_password("password2", Scalar("select user_password from user where user_id = '0002'")))

                Forms.frm_user.txt_search_user.Text = "Soms"
                SelectRow(Forms.frm_user.datagrid_search_user, 0)
                ' Soms matches only Somsak, so the delete leaves the admin alone in the table.
                Click(Forms.frm_user.btm_delete)
                Assert.Equal(1L, Scalar("select count(*) from user"))
            End Sub)
    End Sub
End Class
