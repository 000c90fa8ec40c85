' Builds a sales report form. The search button loads sale rows between two picked dates into
' datagrid_sale and writes the total of column 5 into txt. The print button opens a preview, and
' each PrintPage call draws a shop header, column titles, the total from txt and as many grid rows
' as fit on the page. printRow carries the next grid row from one page to the next and is reset at
' BeginPrint, so output depends on searching before printing.
Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Public Class sale_report
    ''' <summary>
    ''' Index of the next grid row to draw; it is shared by successive PrintPage calls within one
    ''' print run.
    ''' </summary>
    Private printRow As Integer = 0
    Sub re_product()
    End Sub
    ''' <summary>
    ''' Adds column 5 of every grid row through CDbl and shows the sum with thousand separators and
    ''' two decimals, e.g. 1200 and 350.5 give "1,550.50"; an empty grid gives "0.00", and a
    ''' non-numeric cell makes CDbl throw.
    ''' </summary>
    Private Sub CalculateNet()

        Dim i As Integer = 0
        Dim sum As Double


        sum = 0
        For i = 0 To datagrid_sale.Rows.Count - 1

            sum += CDbl(datagrid_sale.Rows(i).Cells(5).Value)

        Next
        txt.Text = sum.ToString("#,##0.00")

    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        Dim year As String = Date.Now.Year
        ' The current year is quoted inside the format string so Format copies it literally in
        ' place of each picker's own year, followed by the picked month and day.
        code.mysql = "select * from sale where date_sale BETWEEN'" & Format(DateTimePicker1.Value, " '" & year & "'-MM-dd") & "' and '" & Format(DateTimePicker2.Value, " '" & year & "'-MM-dd") & "'"
        code.DA = New MySqlDataAdapter(code.mysql, code.cn)
        code.DS = New DataSet
        code.DA.Fill(code.DS, "table")
        Dim i As Integer
        For i = 0 To datagrid_sale.RowCount - 1
        Next
        Dim datatable As DataTable
        datatable = code.cmd_excuteDataTable()


        Dim myfont20B As New Font("cordia new", 20, FontStyle.Bold)
        Dim myfont As New Font("cordia new", 18)
        Dim myfont18B As New Font("cordia new", 18, FontStyle.Bold)

        ' Horizontal positions for columns 1 to 7, matching the header labels and DataS(1) to
        ' DataS(7); entries 0 and 8 are not read.
        Dim X As Integer() = {0, 35, 160, 250, 480, 550, 620, 700, 0}
        ' Starts at the header line's y; each data row first adds 30, so the first row is drawn at
        ' 250.
        Dim Row As Integer = 220
        e.Graphics.DrawString("รายงานการขาย", myfont20B, Brushes.Red, 350, 40)
        e.Graphics.DrawString("......................................................................................................................................................", myfont, Brushes.Black, 20, 49)
        e.Graphics.DrawLine(Pens.Black, 20, 80, 780, 80)

        e.Graphics.DrawString("ร้านตัวอย่าง", myfont18B, Brushes.Black, 330, 90)
        e.Graphics.DrawString("เลขที่ 1/1 ม. 1 ต.ตัวอย่าง อ.ตัวอย่าง", myfont18B, Brushes.Black, 280, 120)
        e.Graphics.DrawString("จ.ตัวอย่าง  00000 เบอร์โทร 000-000000", myfont18B, Brushes.Black, 275, 150)

        e.Graphics.DrawLine(Pens.Black, 30, 250, 785, 250)
        e.Graphics.DrawString("จากวันที่  " & Format(DateTimePicker1.Value, "dd/MM/yyyy") & "  ถึงวันที่  " & Format(DateTimePicker2.Value, "dd/MM/yyyy"), myfont, Brushes.Black, 50, 180)
        e.Graphics.DrawString("วันที่" & Date.Today, myfont, Brushes.Black, 650, 30)

        e.Graphics.DrawString("เลขที่ใบเสร็จ", myfont, Brushes.Black, X(1), Row)
        e.Graphics.DrawString("รหัสสินค้า", myfont, Brushes.Black, X(2), Row)
        e.Graphics.DrawString("รายการ", myfont, Brushes.Black, X(3), Row)
        e.Graphics.DrawString("จำนวน", myfont, Brushes.Black, X(4), Row)
        e.Graphics.DrawString("ราคา", myfont, Brushes.Black, X(5), Row)
        e.Graphics.DrawString("vat", myfont, Brushes.Black, X(6), Row)
        e.Graphics.DrawString("วันที่ขาย", myfont, Brushes.Black, X(7), Row)

        ' The total comes from txt, so it shows the last CalculateNet result and is repeated at y
        ' 1050 on every page.
        e.Graphics.DrawString("ราคาขายรวมทั้งหมด:  " & txt.Text & "  บาท", myfont20B, Brushes.Black, 400, 1050)
        e.Graphics.DrawRectangle(Pens.Black, 30, 210, 760, 950)


        '=================================

        Dim MaxRow As Integer = datagrid_sale.RowCount - 1


        ' Grid rows continue from where the previous page stopped, down to the total line.
        For j As Integer = printRow To MaxRow

            ' Rows are drawn only while Row + 60 stays within 1050, keeping them above the total
            ' line; stepping by 30 from 220 this allows rows at 250 through 1000, i.e. 26 per
            ' page.
            If Row + 60 > 1050 Then Exit For
            Row = Row + 30
            Dim DataS(8) As String

            DataS(1) = datagrid_sale.Rows(j).Cells(1).Value
            DataS(2) = datagrid_sale.Rows(j).Cells(2).Value
            DataS(3) = datagrid_sale.Rows(j).Cells(3).Value
            DataS(4) = datagrid_sale.Rows(j).Cells(4).Value
            DataS(5) = datagrid_sale.Rows(j).Cells(5).Value
            ' Grid cells 9 and 8 feed the vat and sale-date columns, in that order.
            DataS(6) = datagrid_sale.Rows(j).Cells(9).Value
            DataS(7) = datagrid_sale.Rows(j).Cells(8).Value


            e.Graphics.DrawString(DataS(1), myfont, Brushes.Black, X(1), Row)
            e.Graphics.DrawString(DataS(2), myfont, Brushes.Black, X(2), Row)
            e.Graphics.DrawString(DataS(3), myfont, Brushes.Black, X(3), Row)
            e.Graphics.DrawString(DataS(4), myfont, Brushes.Black, X(4), Row)
            e.Graphics.DrawString(DataS(5) & "-", myfont, Brushes.Black, X(5), Row)
            e.Graphics.DrawString(DataS(6), myfont, Brushes.Black, X(6), Row)
            e.Graphics.DrawString(DataS(7), myfont, Brushes.Black, X(7), Row)
            ' Advanced after every drawn row so a following page resumes right after the last row
            ' drawn here.
            printRow = j + 1

        Next


        ' Another page follows while grid rows remain.
        If printRow <= MaxRow Then
            ' Setting HasMorePages makes PrintDocument raise PrintPage again, which continues from
            ' printRow.
            e.HasMorePages = True
        End If
        myfont20B.Dispose()
        myfont.Dispose()
        myfont18B.Dispose()
    End Sub


    ' =================================================================


    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Preview and each later print reuse this field; without the reset a second run would
        ' start past the last row and draw only headers.
        printRow = 0
    End Sub

    Private Sub sale_report_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Public Sub search_sale()
        connect_open()

        ' The dates go in as parameters holding the formatted strings rather than being joined
        ' into the SQL text.
        code.mysql = "select * from sale where date_sale BETWEEN @date_from and @date_to"
        code.DA = New MySqlDataAdapter(code.mysql, code.cn)
        ' Each picker's own Year goes in as a literal: it is Gregorian like the stored dates, also
        ' where Windows formats dates in the Thai Buddhist calendar.
        code.DA.SelectCommand.Parameters.AddWithValue("@date_from", Format(DateTimePicker1.Value, " '" & DateTimePicker1.Value.Year & "'-MM-dd"))
        code.DA.SelectCommand.Parameters.AddWithValue("@date_to", Format(DateTimePicker2.Value, " '" & DateTimePicker2.Value.Year & "'-MM-dd"))
        code.DS = New DataSet
        code.DA.Fill(code.DS, "table")
        ' Rebinding replaces earlier results; CalculateNet and the printout both read this grid.
        datagrid_sale.DataSource = code.DS.Tables("table")
        ' On Error Resume Next
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        search_sale()
        ' Must follow search_sale, since the total is read from the grid it just filled.
        CalculateNet()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Show opens the form and Activate brings it to the front even when it is already open.
        report_view_sale.Show()
        report_view_sale.Activate()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Showing the preview runs the BeginPrint and PrintPage cycle on PrintDocument1.
        PrintPreviewDialog1.Document = Me.PrintDocument1
        PrintPreviewDialog1.ShowDialog()

    End Sub

    Private Sub txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt.TextChanged
        ' Any edit to txt is replaced by the grid total.
        CalculateNet()
    End Sub
End Class
