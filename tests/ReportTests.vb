Imports WindowsApplication1

''' <summary>
''' Drives the report menus and date-search screens of frm_main and reads what their grids and
''' report windows show.
''' </summary>
Public Class ReportTests
    ''' <summary>
    ''' Today's rows sit beside rows two months old so a search for today has something to exclude:
    ''' sale 00001 has lines of 500 and 250, today's production orders are 4 at 150 and 10 at 80,
    ''' and only receipt 00009 is dated today.
    ''' </summary>
    Private Shared Sub SeedEveryTable()
        Exec("insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) values
              ('00001', '10001', 'belt', '5', 500, '0001', 'Somchai', curdate(), 35), ('00001', '10002', 'wallet', '1', 250, '0001', 'Somchai', curdate(), 17.5),
              ('00002', '10001', 'old belt', '1', 100, '0001', 'Malee', curdate() - interval 2 month, 7)")
        Exec("insert into add_stock(add_stock_id, add_stock_product_id, add_stock_name, add_stock_price, add_stock_balance, add_stock_order, add_stock_date) values
              ('00001', '10001', 'belt', '150', '3', '4', curdate()), ('00002', '10002', 'wallet', '80', '0', '10', curdate()),
              ('00003', '10002', 'old wallet', '80', '0', '1', curdate() - interval 2 month)")
        Exec("insert into add_receive(stock_id, product_id, product_name, receive_order, date_receive) values
              ('00009', '10001', 'belt', '4', curdate()), ('00008', '10002', 'old wallet', '2', curdate() - interval 2 month)")
        Exec("insert into cancel(cancel_full_id, cancel_sale_full_id, cancel_product_id, cancel_product_name, cancel_balance, cancel_unit, cancel_full_price, cancel_customername, cancel_user_name, cancel_note, cancel_date)
              values('00001', '00005', '10001', 'returned belt', '1', 'ชิ้น', '100', 'Somchai', '0001', 'damaged', curdate())")
        Exec("insert into material(material_full_id, material_name, material_order, material_price, material_date) values('00001', 'cow leather', '3', '900', curdate())")
        Exec("insert into customer values('1003', 'นาย', 'Somchai', 'Bangkok', '0811111111')")
        AddProduct("10001", "belt", 100, 10)
    End Sub

    ''' <summary>
    ''' Finds the open window by name, takes its ReportViewer1 and turns each grid row into its
    ''' formatted cell values joined by a bar, so a test can look for one whole cell.
    ''' </summary>
    Private Shared Function ReportRows(window As String) As List(Of String)
        Dim viewer As Microsoft.Reporting.WinForms.ReportViewer = Member(Application.OpenForms(window), "ReportViewer1")
        Return viewer.Grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue))).ToList()
    End Function

    ''' <summary>
    ''' For each menu item, the window it opens must show the expected value as a whole cell in some
    ''' row; 1101700230708 belongs to the seeded admin, the only user.
    ''' </summary>
    <Theory>
    <InlineData("report_cancel", "reportcancel", "returned belt")>
    <InlineData("ToolStripMenuItem5", "reportmaterial", "cow leather")>
    <InlineData("ToolStripMenuItem4", "frm_reportproduct", "belt")>
    <InlineData("report_user", "frm_report_user", "1101700230708")>
    <InlineData("report_customer", "review_customer", "Somchai")>
    Public Sub EachMenuReportWindowShowsTheRowsOfItsTable(menu As String, window As String, shown As String)
        Run(Sub()
                SeedEveryTable()
                LogIn("admin", "admin1234")
                CType(Member(Forms.frm_main, menu), ToolStripMenuItem).PerformClick()
                Assert.Contains(ReportRows(window), Function(r) r.Split("|"c).Contains(shown))
            End Sub)
    End Sub

    ''' <summary>Searches today on a date-search screen, previews its print and opens its report window.</summary>
    Private Shared Function SearchPreviewAndOpen(menu As ToolStripMenuItem, screen As String, grid As String, report As String, ByRef total As String) As DataGridView
        ' Seeds, then searches from today to today, so only today's rows reach the grid.
        SeedEveryTable()
        Dim form = Search(menu, screen, Date.Today, Date.Today)
        Dim pages As Integer = 0
        ' Counting PrintPage events shows the preview actually rendered pages.
        AddHandler CType(Member(form, "PrintDocument1"), Drawing.Printing.PrintDocument).PrintPage, Sub() pages += 1
        CType(Member(form, "Button2"), Button).PerformClick()
        ' The preview must leave exactly one message, whose last word is PrintPreviewDialog.
        Assert.Equal({"PrintPreviewDialog"}, Messages.Select(Function(m) m.Split(" "c).Last()))
        Assert.True(pages > 0)
        CType(Member(form, "Button3"), Button).PerformClick()
        Assert.NotEmpty(ReportRows(report))
        ' The receipt screen has no total box, so total keeps the value passed in.
        If screen <> "frm_reportreceive" Then total = Member(form, "txt").Text
        Return Member(form, grid)
    End Function

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        ' Skips the new-row placeholder and matches the column by data property or by name.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells.Cast(Of DataGridViewCell).First(Function(c) c.OwningColumn.DataPropertyName = name OrElse c.OwningColumn.Name = name).FormattedValue)).ToArray()
    End Function

    ''' <summary>Opens a date-search screen and searches from one date to another.</summary>
    Private Shared Function Search(menu As ToolStripMenuItem, screen As String, from As Date, until As Date) As Form
        ' Each search logs in again and opens the screen through the given menu item before
        ' setting both pickers and clicking Button1.
        LogIn("admin", "admin1234")
        menu.PerformClick()
        Dim form = Application.OpenForms(screen)
        Member(form, "DateTimePicker1").Value = from
        Member(form, "DateTimePicker2").Value = until
        CType(Member(form, "Button1"), Button).PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' th-TH uses the Buddhist calendar, so 2024 is shown as 2567; a search over March 2024 must
    ''' still return just the 2024-03-05 row.
    ''' </summary>
    <Theory>
    <InlineData("ToolStripMenuItem1", "sale_report", "datagrid_sale", "product_name")>
    <InlineData("รายงานการสงผลตสนคาToolStripMenuItem", "frm_reportstock", "datagrid_stock", "add_stock_name")>
    <InlineData("รายงานการรบสนคาเขาToolStripMenuItem", "frm_reportreceive", "datagrid_receive", "product_name")>
    Public Sub ADateSearchFindsAnEarlierYearAlsoUnderTheThaiCalendar(menu As String, screen As String, grid As String, name As String)
        Run(Sub()
                Exec("insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) values('00003', '10001', 'belt', '1', 100, '0001', 'Somchai', '2024-03-05', 7)")
                Exec("insert into add_stock(add_stock_id, add_stock_product_id, add_stock_name, add_stock_price, add_stock_balance, add_stock_order, add_stock_date) values('00004', '10001', 'belt', '100', '0', '2', '2024-03-05')")
                Exec("insert into add_receive(stock_id, product_id, product_name, receive_order, date_receive) values('00004', '10001', 'belt', '2', '2024-03-05')")
                Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("th-TH")
                Try
                    Dim form = Search(Member(Forms.frm_main, menu), screen, New Date(2024, 3, 1), New Date(2024, 3, 31))
                    Assert.Equal({"belt"}, Column(Member(form, grid), name))
                Finally
                    Threading.Thread.CurrentThread.CurrentCulture = culture
                End Try
            End Sub)
    End Sub

    <Theory>
    <InlineData("ToolStripMenuItem1", "sale_report")>
    <InlineData("รายงานการสงผลตสนคาToolStripMenuItem", "frm_reportstock")>
    <InlineData("รายงานการรบสนคาเขาToolStripMenuItem", "frm_reportreceive")>
    Public Sub FortyRowsPrintOnTwoPagesEachTime(menu As String, screen As String)
        Run(Sub()
                For i = 1 To 40
                    ' The loop counter is passed as the @0 value, giving each row its own number.
                    Exec("insert into sale(sale_full_id, product_id, product_name, product_balance, product_total, user_id, customer_name, date_sale, vat) values(@0, '10001', 'belt', '1', 100, '0001', 'Somchai', curdate(), 7)", i)
                    Exec("insert into add_stock(add_stock_id, add_stock_product_id, add_stock_name, add_stock_price, add_stock_balance, add_stock_order, add_stock_date) values(@0, '10001', 'belt', '100', '0', '2', curdate())", i)
                    Exec("insert into add_receive(stock_id, product_id, product_name, receive_order, date_receive) values(@0, '10001', 'belt', '2', curdate())", i)
                Next
                Dim form = Search(Member(Forms.frm_main, menu), screen, Date.Today, Date.Today)
                Dim pages As Integer = 0
                AddHandler CType(Member(form, "PrintDocument1"), Drawing.Printing.PrintDocument).PrintPage, Sub() pages += 1
                CType(Member(form, "Button2"), Button).PerformClick()
                ' The second click uses the same PrintDocument, so the count only reaches 4 if its
                ' page position is reset between prints.
                CType(Member(form, "Button2"), Button).PerformClick()
                Assert.Equal(4, pages)
            End Sub)
    End Sub

    ''' <summary>
    ''' Sale 00001's two lines give belt and wallet and a total of 500 + 250 = 750.00; the report
    ''' window lists all three sale rows, the two-month-old one included.
    ''' </summary>
    <Fact>
    Public Sub TheSalesReportFindsTheDaysSalesAndTheirTotal()
        Run(Sub()
                Dim total As String = Nothing
                Dim grid = SearchPreviewAndOpen(Forms.frm_main.ToolStripMenuItem1, "sale_report", "datagrid_sale", "report_view_sale", total)
                Assert.Equal({"belt", "wallet"}, Column(grid, "product_name"))
                Assert.Equal("750.00", total)
                Assert.Equal(3, ReportRows("report_view_sale").Count)
            End Sub)
    End Sub

    ''' <summary>
    ''' Today's orders give 150×4 + 80×10 = 1,400.00; the report window lists all three add_stock
    ''' rows.
    ''' </summary>
    <Fact>
    Public Sub TheProductionReportFindsTheDaysOrdersAndTheirValue()
        Run(Sub()
                Dim total As String = Nothing
                Dim grid = SearchPreviewAndOpen(Forms.frm_main.รายงานการสงผลตสนคาToolStripMenuItem, "frm_reportstock", "datagrid_stock", "frmreportstock", total)
                Assert.Equal({"belt", "wallet"}, Column(grid, "add_stock_name"))
                Assert.Equal("1,400.00", total)
                Assert.Equal(3, ReportRows("frmreportstock").Count)
            End Sub)
    End Sub

    ''' <summary>
    ''' Only receipt 00009 is dated today; the report window lists both add_receive rows.
    ''' </summary>
    <Fact>
    Public Sub TheReceiptReportFindsTheDaysReceipts()
        Run(Sub()
                Dim grid = SearchPreviewAndOpen(Forms.frm_main.รายงานการรบสนคาเขาToolStripMenuItem, "frm_reportreceive", "datagrid_receive", "reportrecive", Nothing)
                Assert.Equal({"00009"}, Column(grid, "stock_id"))
                Assert.Equal(2, ReportRows("reportrecive").Count)
            End Sub)
    End Sub
End Class
