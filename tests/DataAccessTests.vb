Imports WindowsApplication1

''' <summary>The typed DataSets and their TableAdapters against the test database.</summary>
Public Class DataAccessTests
    ''' <summary>
    ''' Walks one add_stock row through insert, reread, edit and delete; each Update must report
    ''' exactly one affected row, and each step is checked with plain SQL.
    ''' </summary>
    <Fact>
    Public Sub TypedAdd_stockRowsAreInsertedUpdatedAndDeletedThroughTheirTableAdapter()
        Run(Sub()
                Dim ds As New ds_report
                Dim adapter As New ds_reportTableAdapters.add_stockTableAdapter
                ' Values follow the column order id, product id, name, price, balance, order and
                ' date.
                ds.add_stock.Addadd_stockRow("00001", "10001", "belt", "150", "3", "4", Date.Today)
                Assert.Equal(1, adapter.Update(ds.add_stock))
                Assert.Equal("belt", Scalar("select add_stock_name from add_stock where add_stock_id = '00001'"))

                adapter.Filladd_stock(ds.add_stock)
                ' Single fails unless the table holds just the row inserted above; the date must
                ' come back as Date.Today.
                Dim row = ds.add_stock.Single()
                Assert.Equal(Date.Today, row.add_stock_date)
                row.add_stock_order = "9"
                Assert.Equal(1, adapter.Update(ds.add_stock))
                Assert.Equal("9", Scalar("select add_stock_order from add_stock"))

                row.Delete()
                Assert.Equal(1, adapter.Update(ds.add_stock))
                ' 0L because MySQL returns count(*) as a 64-bit integer, and a boxed Integer would
                ' not equal it.
                Assert.Equal(0L, Scalar("select count(*) from add_stock"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Seeds one row in each of sale, product, customer, add_receive and cancel, then fills all six
    ''' report tables; user needs no insert because its only row is the seeded admin.
    ''' </summary>
    <Fact>
    Public Sub EveryDs_reportTableAdapterFillsItsTableFromTheDatabase()
        Run(Sub()
                AddProduct("10001", "belt", 100, 10)
                Exec("insert into customer values('1003', 'นาย', 'Somchai', 'Bangkok', '0811111111')")
                ' The vat of 14 is 7% of the product_total of 200, the rate frm_sale applies.
                Exec("insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) values('00001', '10001', 'belt', '2', 200, '0001', 'Somchai', curdate(), 14)")
                Exec("insert into add_receive(stock_id, product_id, product_name, receive_order, date_receive) values('00001', '10001', 'belt', '4', curdate())")
                Exec("insert into cancel(cancel_full_id, cancel_sale_full_id, cancel_product_id, cancel_product_name, cancel_balance, cancel_unit, cancel_full_price, cancel_customername, cancel_user_name, cancel_note, cancel_date) values('00001', '00002', '10001', 'belt', '1', 'ชิ้น', '100', 'Somchai', '0001', 'damaged', curdate())")
                Dim ds As New ds_report
                ' Call New lets a fresh adapter be built and used in one statement.
                Call New ds_reportTableAdapters.saleTableAdapter().Fillsale(ds.sale)
                Call New ds_reportTableAdapters.productTableAdapter().Fillproduct(ds.product)
                Call New ds_reportTableAdapters.userTableAdapter().Filluser(ds.user)
                Call New ds_reportTableAdapters.customerTableAdapter().Fillcustomer(ds.customer)
                Call New ds_reportTableAdapters.add_receiveTableAdapter().Fillreceive(ds.add_receive)
                Call New ds_reportTableAdapters.cancelTableAdapter().Fillcancel(ds.cancel)
                ' vat reads back as Single, hence 14.0F; FindBycustomer_id exists because
                ' customer_id is the typed table's primary key.
                Assert.Equal(14.0F, ds.sale.Single().vat)
                Assert.Equal(10, ds.product.Single().product_balance)
                Assert.Equal("admin", ds.user.Single().user_username)
                Assert.Equal("Bangkok", ds.customer.FindBycustomer_id("1003").customer_add)
                Assert.Equal("4", ds.add_receive.Single().receive_order)
                Assert.Equal("damaged", ds.cancel.Single().cancel_note)
            End Sub)
    End Sub

    ''' <summary>
    ''' Insert on each generated adapter returns the affected-row count, 1 here, and Fill then reads
    ''' the row back through its own DataSet.
    ''' </summary>
    <Fact>
    Public Sub TheMaterialAndProjectleatherDataSetsReadAndWriteTheirTables()
        Run(Sub()
                Dim material As New ds_report_material
                Dim materialAdapter As New ds_report_materialTableAdapters.materialTableAdapter
                Assert.Equal(1, materialAdapter.Insert("00001", "cow leather", "3", "900", Date.Today))
                materialAdapter.Fill(material.material)
                Assert.Equal("cow leather", material.material.Single().material_name)

                Dim sales As New projectleatherDataSet
                Dim saleAdapter As New projectleatherDataSetTableAdapters.saleTableAdapter
                Assert.Equal(1, saleAdapter.Insert("00001", "10001", "belt", "2", 200, "0001", "Somchai", Date.Today, 14))
                saleAdapter.Fill(sales.sale)
                Assert.Equal("Somchai", sales.sale.Single().customer_name)
            End Sub)
    End Sub
End Class
