' Lists received-goods records from the add_receive table between two picked dates and prints them
' as a paged report. receive() fills a data set from MySQL and binds it to datagrid_receive, and
' printing draws the rows held in that grid, so the grid should be loaded before printing.
' BeginPrint resets printRow, then each PrintPage call draws the header and as many grid rows as
' fit, advancing printRow so the next page continues.
Imports MySql.Data.MySqlClient

Public Class frm_reportreceive
    ''' <summary>
    ''' Index of the next grid row to print; it is kept between PrintPage calls so a multi-page
    ''' print resumes where the last page stopped.
    ''' </summary>
    Private printRow As Integer = 0


    Private Sub frm_reportreceive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        

    End Sub
    ''' <summary>
    ''' The two pickers are inclusive BETWEEN bounds, so a start date later than the end date
    ''' returns no rows.
    ''' </summary>
    Sub receive()
        connect_open()
        mysql = "select * from add_receive where date_receive BETWEEN @date1 and @date2"
        DA = New MySqlDataAdapter(mysql, cn)
        ' The year goes in as a literal from each picker's Year, which is Gregorian like the stored
        ' dates also under a Thai Buddhist calendar: 5 March 2023 is sent as " 2023-03-05".
        DA.SelectCommand.Parameters.AddWithValue("@date1", Format(DateTimePicker1.Value, " '" & DateTimePicker1.Value.Year & "'-MM-dd"))
        DA.SelectCommand.Parameters.AddWithValue("@date2", Format(DateTimePicker2.Value, " '" & DateTimePicker2.Value.Year & "'-MM-dd"))
        DS = New DataSet
        DA.Fill(DS, "table")
        ' From here on any error is ignored without a message.
        On Error Resume Next
        datagrid_receive.DataSource = DS.Tables("table")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        receive()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        reportrecive.Show()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Unlike receive(), both bounds here take the current year rather than each picker's year:
        ' picking 5 March 2023 while printing in 2024 queries 2024-03-05.
        Dim year As String = CStr(DateTime.Now.Year)
        mysql = "select * from add_receive where date_receive BETWEEN @date1 and @date2"
        DA = New MySqlDataAdapter(mysql, cn)
        DA.SelectCommand.Parameters.AddWithValue("@date1", Format(DateTimePicker1.Value, " '" & year & "'-MM-dd"))
        DA.SelectCommand.Parameters.AddWithValue("@date2", Format(DateTimePicker2.Value, " '" & year & "'-MM-dd"))
        DS = New DataSet
        DA.Fill(DS, "table")

        For i As Integer = 0 To datagrid_receive.RowCount - 1

        Next
        ' Column X positions in page units; index 0 is unused and index 6 is not drawn, so the
        ' last column sits at index 7 (700).
        Dim intX As Integer() = New Integer(8) {}
        intX(1) = 50
        intX(2) = 120
        intX(3) = 250
        intX(4) = 350
        intX(5) = 580
        intX(6) = 620
        intX(7) = 700

        Dim CordiaNew18 As Font = New Font("cordia new", 18)
        ' Vertical position of the header row; each data row moves it down 30, so the first row
        ' sits at 250.
        Dim intZ As Integer = 220
        Dim TitleFont As Font = New Font("cordia new", 24, FontStyle.Bold)
        Dim ShopFont As Font = New Font("cordia new", 18, FontStyle.Bold)
        e.Graphics.DrawString("รายงานการรับสินค้าเข้า", TitleFont, Brushes.Red, 300, 40)
        e.Graphics.DrawString("......................................................................................................................................................", CordiaNew18, Brushes.Black, 20, 49)
        e.Graphics.DrawLine(Pens.Black, 20, 80, 780, 80)
        e.Graphics.DrawString("ร้านตัวอย่าง จำกัด", ShopFont, Brushes.Black, 330, 90)
        e.Graphics.DrawString("เลขที่ 1/1 ม. 1 ต.ตัวอย่าง อ.ตัวอย่าง", ShopFont, Brushes.Black, 280, 120)
        e.Graphics.DrawString("จ.ตัวอย่าง  10000 เบอร์โทร 000-000000", ShopFont, Brushes.Black, 275, 150)
        e.Graphics.DrawLine(Pens.Black, 30, 250, 785, 250)
        e.Graphics.DrawString("จากวันที่  " & Format(DateTimePicker1.Value, "dd/MM/yyyy") & "  " & "ถึงวันที่  " & Format(DateTimePicker2.Value, "dd/MM/yyyy"), CordiaNew18, Brushes.Black, 50, 180)
        e.Graphics.DrawString("วันที่" + CStr(System.DateTime.Today), CordiaNew18, Brushes.Black, 650, 30)

        e.Graphics.DrawString("ลำดับที่", CordiaNew18, Brushes.Black, intX(1), intZ)
        e.Graphics.DrawString("เลขที่ใบสั่งผลิต", CordiaNew18, Brushes.Black, intX(2), intZ)
        e.Graphics.DrawString("รหัสสินค้า", CordiaNew18, Brushes.Black, intX(3), intZ)
        e.Graphics.DrawString("รายการ", CordiaNew18, Brushes.Black, intX(4), intZ)
        e.Graphics.DrawString("จำนวนที่รับเข้า", CordiaNew18, Brushes.Black, intX(5), intZ)
        e.Graphics.DrawString("วันที่รับเข้า", CordiaNew18, Brushes.Black, intX(7), intZ)

        Using BoxPen As Pen = New Pen(System.Drawing.Color.Black)
            ' The frame spans y 210 to 1160, the bottom limit the rows must fit within.
            e.Graphics.DrawRectangle(BoxPen, 30, 210, 760, 950)
        End Using

        For R As Integer = printRow To datagrid_receive.RowCount - 1
            ' Stops before a row whose text would cross 1160; with a font height of 40, rows print
            ' at 250 through 1120, 30 per page.
            If intZ + 30 + CordiaNew18.GetHeight(e.Graphics) > 210 + 950 Then Exit For
            intZ = intZ + 30
            'แปลงเป็นค่า String แล้วเก็บลงตัวแปร
            Dim strRow As String() = New String(7) {}
            ' Grid cells 0 to 5 fill slots 1 to 6 to line up with the column positions; the cell
            ' values are converted implicitly to String.
            strRow(1) = datagrid_receive.Rows(R).Cells(0).Value
            strRow(2) = datagrid_receive.Rows(R).Cells(1).Value
            strRow(3) = datagrid_receive.Rows(R).Cells(2).Value
            strRow(4) = datagrid_receive.Rows(R).Cells(3).Value
            strRow(5) = datagrid_receive.Rows(R).Cells(4).Value
            strRow(6) = datagrid_receive.Rows(R).Cells(5).Value

            'พิมพ์รายการสินค้า
            e.Graphics.DrawString(strRow(1), CordiaNew18, Brushes.Black, intX(1), intZ)
            e.Graphics.DrawString(strRow(2), CordiaNew18, Brushes.Black, intX(2), intZ)
            e.Graphics.DrawString(strRow(3), CordiaNew18, Brushes.Black, intX(3), intZ)
            e.Graphics.DrawString(strRow(4), CordiaNew18, Brushes.Black, intX(4), intZ)
            e.Graphics.DrawString(strRow(5), CordiaNew18, Brushes.Black, intX(5), intZ)
            e.Graphics.DrawString(strRow(6), CordiaNew18, Brushes.Black, intX(7), intZ)
            ' Set per row so a page that stops early resumes at exactly the first unprinted row.
            printRow = R + 1

        Next

        ' HasMorePages asks for another page while grid rows remain to be printed. Each page
        ' carries on from the row after the last one printed.
        If printRow < datagrid_receive.RowCount Then
            e.HasMorePages = True
        End If

        ' The fonts are created on every page, so each PrintPage call releases its own.
        CordiaNew18.Dispose()
        TitleFont.Dispose()
        ShopFont.Dispose()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Each print or preview run starts from the first row; without this, a second preview
        ' would begin after the rows the first one printed.
        printRow = 0
    End Sub

    Private Sub datagrid_receive_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_receive.CellContentClick

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Showing the preview raises BeginPrint and then PrintPage for each page.
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub
End Class
