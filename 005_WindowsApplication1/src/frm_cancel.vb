''' <summary>
''' Cancels a sale receipt and records why. Pressing Enter in the search box loads the matching sale
''' rows into the grid, fills the customer and user boxes, totals the price column as a number and
''' in Thai words, and proposes the next cancel id. Saving needs a note. It then writes every grid
''' row into `cancel` with one parameterized multi-row insert, deletes the sale rows by receipt
''' number, and clears the grid. Each query reuses the shared `mysql`, `cn` and `cmd` variables, so
''' each step assigns `mysql` just before it runs.
''' </summary>
Public Class frm_cancel

    Private Sub frm_cancel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'เรียกฟั่งชั้น
        new_cancel_id()
        ' Focus goes to the search box so the user can type a receipt number straight away.
        txt_search_cancel.Select()
        ' At load, the catch leaves the words box empty when the total box does not hold a number.
        show_total_words()
        chang_datagrid()
    End Sub
    'ค้นหาใบเสร็จที่ยกเลิกและสวตช์คืน
    Sub search_canael()
        connect_open()
        ' The six selected columns, with the literal unit text as the fifth, match the six header
        ' names in `chang_datagrid`. The `%` wrapping matches the text anywhere in `sale_id` or
        ' `sale_full_id`.
        mysql = "select sale_full_id, product_id, product_name, product_balance, 'ชิ้น', product_total from sale where sale_id like @search or sale_full_id like @search"
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        DA.SelectCommand.Parameters.AddWithValue("@search", "%" & txt_search_cancel.Text & "%")
        DS = New DataSet
        DA.Fill(DS, "table")
        datagrid_cancel.DataSource = DS.Tables("table")

        'ฝั่งนี้คือเช็คการยกเลิก
        Dim dt As DataTable
        ' This second query only fetches the first matching row's customer and user, so it is
        ' built from escaped text and read through the data-table helper.
        Dim search_text As String = Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(txt_search_cancel.Text)
        mysql = "select * from sale where sale_id like '%" & search_text & "%' or sale_full_id like '%" & search_text & "%' "
        dt = cmd_excuteDataTable()

        Try
            ' When no row matches, `Rows(0)` throws and the catch shows the same not-found
            ' message.
            If Not dt.Rows(0)("sale_full_id") >= txt_search_cancel.Text Then
                msg_error("ไม่พบข้อมูลที่ป้อนมา", "ผิดพลาด")
            Else
                ' Only the first matching row supplies the customer name and user.
                txt_cancel_customername.Text = dt.Rows(0)("customer_name")
                txt_cancel_user.Text = dt.Rows(0)("user_id")

            End If

        Catch ex As Exception
            msg_error("ไม่พบข้อมูลที่ป้อนมา", "ผิดพลาด")
        End Try
    End Sub


    Sub chang_datagrid()
        'ชื่อ Column
        Dim m() As String = {"เลขที่ใบเสร็จ", "รหัสสินค้า", "รายการ", "จำนวน", "หน่วย", "ราคา"}
        ' The grid must have at most six columns, or `m(n)` runs past the six header names.
        For n = 0 To datagrid_cancel.ColumnCount - 1
            datagrid_cancel.Columns(n).HeaderText = m(n)
        Next
    End Sub
    Private Sub CalculateNet()
        Dim i As Integer
        Dim net As Double = 0
        For i = 0 To datagrid_cancel.Rows.Count - 1
            ' CDbl keeps the fractional part of each price, so 12.75 counts as 12.75.
            net += CDbl(datagrid_cancel.Rows(i).Cells(5).Value)
        Next
        ' A net of 1234.5 is shown as "1,234.50".
        txt_total_cancel.Text = net.ToString("#,##0.00")
    End Sub
    'ตัวอักษรบาท
    Sub show_total_words()
        Dim rd As New MoneyExt
        Try
            ' Reads the formatted total from `CalculateNet`. An empty or non-numeric total falls
            ' to the catch.
            txt_test.Text = rd.NumberToThaiWord(CDbl(txt_total_cancel.Text))
        Catch ex As Exception
            txt_test.Text = ""
        End Try
    End Sub
    'กดปุ่ม
    Private Sub txt_search_cancel_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_search_cancel.KeyDown
        If e.KeyData = Keys.Enter Then
            search_canael()

            ' Headers are renamed after the grid gets its new data source. The total is computed
            ' before the words because the words read the total box.
            chang_datagrid()
            CalculateNet()
            show_total_words()
            new_cancel_id()
        End If
    End Sub


    Sub new_cancel_id()
        Try
            mysql = "select max(cancel_full_id) from cancel"
            Dim d As Integer
            ' A current maximum of 41 gives 42, shown as "00042". If the scalar cannot become a
            ' number, the catch starts at "00001".
            d = cmd_excuteScalra() + 1
            txt_cancel_id.Text = d.ToString.PadLeft(5, "0")
        Catch ex As Exception
            txt_cancel_id.Text = "00001"
        End Try
    End Sub

    Private Sub btm_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_save.Click
        ' A reason is mandatory, and nothing is written or deleted without it.
        If txt_cancel_note.Text = "" Then
            msg_error("กรุณากรอกเหตุผลการยกเลิกใบเสร็จ", "ผิดพลาด")
        Else

            Dim quantity As String
            Dim receipt As String
            Dim product_id As String
            Dim product_name As String
            Dim unit As String
            Dim price As String
            Dim date_bill As String
            Dim values() As String

            mysql = "insert into cancel(cancel_full_id,cancel_sale_full_id,cancel_product_id,cancel_product_name,cancel_balance,cancel_unit,cancel_full_price,cancel_customername,cancel_user_name,cancel_note,cancel_date) values"
            cmd = New MySql.Data.MySqlClient.MySqlCommand("", cn)

            For i = 0 To datagrid_cancel.RowCount - 1
                receipt = datagrid_cancel.Rows(i).Cells(0).Value
                product_id = datagrid_cancel.Rows(i).Cells(1).Value
                product_name = datagrid_cancel.Rows(i).Cells(2).Value
                quantity = datagrid_cancel.Rows(i).Cells(3).Value
                unit = datagrid_cancel.Rows(i).Cells(4).Value
                price = datagrid_cancel.Rows(i).Cells(5).Value


                ' The year, month and day are joined with "/" and are not zero-padded.
                date_bill = Date.Now.Year & "/" & Date.Now.Month & "/" & Date.Now.Day
                If cmd.Parameters.Count = 0 Then
                    ' All rows go into one multi-row insert. Row 2, column 10 is bound as @v2_10.
                    ' Every row after the first is preceded by a comma.
                    mysql &= String.Format("(@v{0}_0,@v{0}_1,@v{0}_2,@v{0}_3,@v{0}_4,@v{0}_5,@v{0}_6,@v{0}_7,@v{0}_8,@v{0}_9,@v{0}_10)", i)
                Else
                    mysql &= String.Format(" ,(@v{0}_0,@v{0}_1,@v{0}_2,@v{0}_3,@v{0}_4,@v{0}_5,@v{0}_6,@v{0}_7,@v{0}_8,@v{0}_9,@v{0}_10)", i)

                End If
                ' The eleven values follow the column order of the insert list. The same cancel id
                ' is stored for every row, so one cancellation groups all its items.
                values = New String() {txt_cancel_id.Text, receipt, product_id, product_name, quantity, unit, price, txt_cancel_customername.Text, txt_cancel_user.Text, txt_cancel_note.Text, date_bill}
                For j = 0 To values.Length - 1
                    ' Null cells, such as those of an editing placeholder row, are stored as empty
                    ' strings.
                    cmd.Parameters.AddWithValue("@v" & i & "_" & j, If(values(j), ""))
                Next
            Next

            cmd.CommandText = mysql
            ' With an empty grid no parameters exist, so the insert is never run and an error is
            ' shown.
            If cmd.Parameters.Count = 0 OrElse cmd.ExecuteNonQuery = 0 Then
                msg_error("ไม่สามารถบันทึกได้", "ผิดพลาด")
            Else
                msg_ok("บันทึกสำเร็จ", "สำเร็จ")
                ' The next id is fetched only after a successful insert, so it reflects the rows
                ' just saved.
                new_cancel_id()
                txt_cancel_customername.Text = ""
                txt_cancel_user.Text = ""
                txt_cancel_note.Text = ""

            End If
            'คืนค่าสต๊อกเมื่อยกเลิกบิล

            Dim sale_full_id As Object = Nothing
            ' The delete runs for each row in the grid, with that row's receipt number.
            ' Every sale row carrying that number is removed.
            For i = 0 To datagrid_cancel.RowCount - 1
                ' Skips the grid's blank placeholder row, whose receipt cell holds no value.
                If Not datagrid_cancel.Rows(i).IsNewRow Then

                    mysql = "delete from sale where sale_full_id = @sale_full_id"
                    sale_full_id = datagrid_cancel.Rows(i).Cells(0).Value
                    cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
                    cmd.Parameters.AddWithValue("@sale_full_id", sale_full_id)
                    cmd.ExecuteNonQuery()
                End If
            Next
            datagrid_cancel.DataSource = Nothing
        End If
    End Sub

    Private Sub txt_cancel_id_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_cancel_id.TextChanged
        ' Any edit to the id box is replaced by the next id computed from the database.
        new_cancel_id()
    End Sub

End Class
