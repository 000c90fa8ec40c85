' Lists add_stock rows dated between the two pickers in datagrid_stock, totals price times
' quantity into txt, and prints the grid as a paged report through a print preview. Button1 runs
' stock and then CalculateNet, so the grid is filled before it is summed. Button2 opens the
' preview of PrintDocument1, where BeginPrint resets printRow. Each PrintPage call then draws the
' page header and as many grid rows as fit, starting at printRow. The report reads both the grid
' and txt, so its rows and total match the last Button1 run.
Imports MySql.Data.MySqlClient
Public Class frm_reportstock
    Public Sub stock()
        Call connect_open()

        ' The year goes in as a literal from each picker's Year, which is Gregorian like the stored
        ' dates also where Windows formats dates in the Thai Buddhist calendar; each value starts
        ' with a space.

        'เลือกทั้งเเสดง datagridview
        mysql = "select add_stock_id,add_stock_product_id,add_stock_name,add_stock_price,add_stock_order,add_stock_date from add_stock where add_stock_date BETWEEN @startday and @endday"
        DA = New MySqlDataAdapter(mysql, cn)
        ' Quoting the year makes Format copy it verbatim, e.g. a picker on 5 March 2024 yields "
        ' 2024-03-05"; both BETWEEN bounds are inclusive.
        DA.SelectCommand.Parameters.AddWithValue("@startday", Format(DateTimePicker1.Value, " '" & DateTimePicker1.Value.Year & "'-MM-dd"))
        DA.SelectCommand.Parameters.AddWithValue("@endday", Format(DateTimePicker2.Value, " '" & DateTimePicker2.Value.Year & "'-MM-dd"))
        DS = New DataSet()
        ' A new DataSet on every call means each search replaces, rather than appends to, the
        ' grid's table.
        DA.Fill(DS, "table")

        On Error Resume Next
        ' Grid cells 0 to 5 follow the SELECT column order, which CalculateNet and PrintPage index
        ' into directly.
        datagrid_stock.DataSource = DS.Tables("table")
    End Sub
    ''' <summary>
    ''' Sums cell 3 times cell 4 over every grid row, e.g. 150×2 plus 80.5×4 gives 622, shown as
    ''' "622.00"; an empty grid shows "0.00".
    ''' </summary>
    Private Sub CalculateNet()
        Dim i As Integer
        Dim sum As Double = 0
        For i = 0 To datagrid_stock.Rows.Count - 1
            Dim net As Double = datagrid_stock.Rows(i).Cells(3).Value
            Dim Quantity As Double = datagrid_stock.Rows(i).Cells(4).Value
            sum += (net * Quantity)
        Next
        txt.Text = sum.ToString("#,##0.00")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        stock()


        CalculateNet()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        frmreportstock.Show()
    End Sub

    ''' <summary>
    ''' Runs once per printed page, drawing the header and total on each page and grid rows from
    ''' printRow onward.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        Dim yearfrom As String = DateTime.Now.Year
        mysql = "select * from material where material_date BETWEEN @startday and @endday"
        DA = New MySqlDataAdapter(mysql, cn)
        DA.SelectCommand.Parameters.AddWithValue("@startday", Format(DateTimePicker1.Value, " '" & yearfrom & "'-MM-dd"))
        DA.SelectCommand.Parameters.AddWithValue("@endday", Format(DateTimePicker2.Value, " '" & yearfrom & "'-MM-dd"))
        DS = New DataSet()
        DA.Fill(DS, "table")
        ' Positions are indexed from 1, and the sixth grid column is drawn at X(7).
        Dim X(8) As Integer
        X(1) = 60
        X(2) = 210
        X(3) = 300
        X(4) = 500
        X(5) = 600
        X(6) = 500
        X(7) = 700

        Dim font As Font
        Dim font1 As Font = New Font("cordia new", 20, FontStyle.Bold)
        font = New Font("cordia new", 18)
        Dim fontTitle As Font = New Font("cordia new", 24, FontStyle.Bold)
        Dim fontBold As Font = New Font("cordia new", 18, FontStyle.Bold)

        ' This is the header row's y; each data row goes 30 lower.
        Dim lineheight As Integer = 220
        '####popup หัวตาราง####*******

        e.Graphics.DrawString("รายงานการสั่งผลิตสินค้า", fontTitle, Brushes.Red, 300, 40)
        e.Graphics.DrawString("......................................................................................................................................................", font, Brushes.Black, 20, 49)
        e.Graphics.DrawLine(Pens.Black, 20, 80, 780, 80)
        e.Graphics.DrawString("ร้านobdetixเครื่องหนัง", fontBold, Brushes.Black, 330, 90)
        e.Graphics.DrawString("เลขที่ 12/3 ม. 1 ต.ตัวอย่าง อ.ตัวอย่าง", fontBold, Brushes.Black, 280, 120)
        e.Graphics.DrawString("จ.ตัวอย่าง  10000 เบอร์โทร 000-000000", fontBold, Brushes.Black, 275, 150)
        e.Graphics.DrawLine(Pens.Black, 50, 250, 790, 250)


        e.Graphics.DrawString("จากวันที่  " & Format(DateTimePicker1.Value, "dd/MM/yyyy") & "  ถึงวันที่  " & Format(DateTimePicker2.Value, "dd/MM/yyyy"), font, Brushes.Black, 50, 180)
        e.Graphics.DrawString("วันที่" & Date.Today, font, Brushes.Black, 650, 20)

        e.Graphics.DrawString("เลขที่สั่งผลิตสินค้า", fontBold, Brushes.Black, X(1), lineheight)
        e.Graphics.DrawString("รหัสสินค้า", fontBold, Brushes.Black, X(2), lineheight)
        e.Graphics.DrawString("รายการสินค้า", fontBold, Brushes.Black, X(3), lineheight)

        e.Graphics.DrawString("ราคา/หน่วย", fontBold, Brushes.Black, X(4), lineheight)
        e.Graphics.DrawString("จำนวนที่สั่ง", fontBold, Brushes.Black, X(5), lineheight)
        e.Graphics.DrawString("วันที่สั่งผลิต", fontBold, Brushes.Black, X(7), lineheight)

        ' The total comes from txt, so it shows the last CalculateNet result on every page.
        e.Graphics.DrawString("ราคารวมทั้งหมด:  " & txt.Text & "  บาท", font1, Brushes.Black, 450, 1100)
        e.Graphics.DrawRectangle(Pens.Black, 50, 210, 750, 950)
        e.Graphics.DrawLine(Pens.Black, 50, 1095, 790, 1095)

        Dim lastRow As Integer = datagrid_stock.RowCount - 1
        Dim a As Integer
        For a = printRow To lastRow
            ' From 220, rows land at 250, 280 … 1060, so a page holds 28 rows before the next
            ' would pass 1065.
            If lineheight + 30 > 1065 Then Exit For
            lineheight += 30
            Dim S(7) As String

            S(1) = datagrid_stock.Rows(a).Cells(0).Value
            S(2) = datagrid_stock.Rows(a).Cells(1).Value
            S(3) = datagrid_stock.Rows(a).Cells(2).Value
            S(4) = datagrid_stock.Rows(a).Cells(3).Value
            S(5) = datagrid_stock.Rows(a).Cells(4).Value
            S(6) = datagrid_stock.Rows(a).Cells(5).Value

            e.Graphics.DrawString(S(1), font, Brushes.Black, X(1), lineheight)
            e.Graphics.DrawString(S(2), font, Brushes.Black, X(2), lineheight)
            e.Graphics.DrawString(S(3), font, Brushes.Black, X(3), lineheight)
            e.Graphics.DrawString(S(4), font, Brushes.Black, X(4), lineheight)
            e.Graphics.DrawString(S(5), font, Brushes.Black, X(5), lineheight)
            e.Graphics.DrawString(S(6), font, Brushes.Black, X(7), lineheight)

        Next
        ' After an early exit, a is the first row not yet drawn; after a full loop it is lastRow +
        ' 1. For example, with 40 rows, page one draws 0–27 and page two draws 28–39.
        printRow = a
        ' เพิ่มหน้า
        ' Another page follows while grid rows remain.
        If printRow <= lastRow Then
            e.HasMorePages = True
        End If
        ' The fonts are created on every page, so they are released here.
        font.Dispose()
        font1.Dispose()
        fontTitle.Dispose()
        fontBold.Dispose()
    End Sub

    ''' <summary>
    ''' Keeps the next row to print between PrintPage calls.
    ''' </summary>
    Private printRow As Integer = 0

    Private Sub PrintDocument1_BeginPrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Printing from the preview renders the document again, so each run must start back at row
        ' 0.
        printRow = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub frm_reportstock_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
