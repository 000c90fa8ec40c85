''' <summary>
''' Adds a chosen product to the sale list on frm_sale. It validates the entered quantity, merges it
''' with any lines already listed for the same product, and deducts only the new quantity from stock
''' through the shared connection cn. It then replaces those lines with one merged row and asks
''' frm_sale to recompute its total. If the stock update affects no row, the list is left unchanged.
''' </summary>
Public Class frm_select_price

    Private Sub btm_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_select.Click

        If txt_balance.Text = "" Or Not IsNumeric(txt_balance.Text) Then
            msg_error("กรุณากรอกจำนวนสินค้าให้เป็นตัวเลข", "ผิดพลาด")
            Exit Sub
        End If

        Try

            Dim ary(7) As String

            With frm_sale

                Dim i As Integer = 0
                Dim product_id As String = ""
                Dim balance As Double = txt_balance.Text

                ' Earlier lines for this product are added into balance here; they are dropped once
                ' the stock update succeeds, leaving one merged line.
                For i = frm_sale.listview_sale.Items.Count - 1 To 0 Step -1

                    product_id = frm_sale.listview_sale.Items(i).SubItems(1).Text

                    If lbl_product_id.Text = product_id Then
                        ' Column 3 holds each line's quantity, so an existing 2 plus a newly
                        ' entered 3 gives a merged quantity of 5.
                        balance = balance + frm_sale.listview_sale.Items(i).SubItems(3).Text
                    End If

                Next

                ary(1) = lbl_product_id.Text
                ary(2) = lbl_product_name.Text
                ary(3) = balance
                ary(4) = "ชิ้น"
                ary(5) = lbl_price.Text
                ary(6) = ary(3) * ary(5)

            End With

            mysql = "update product set product_balance=product_balance-@balance where product_id=@product_id"
            cmd = New MySql.Data.MySqlClient.MySqlCommand(mysql, cn)
            ' Only the newly entered quantity is deducted, because quantities already in the list
            ' were deducted when they were first added.
            cmd.Parameters.AddWithValue("@balance", CDbl(txt_balance.Text))
            cmd.Parameters.AddWithValue("@product_id", lbl_product_id.Text)

            If cmd.ExecuteNonQuery < 1 Then
                msg_error("แก้ไขข้อมูลไม่สำเร็จ", "ผิดพลาด")
                Exit Sub
            End If

            ' Walk backwards so removing a row does not shift the rows still to visit.
            For j As Integer = frm_sale.listview_sale.Items.Count - 1 To 0 Step -1
                If frm_sale.listview_sale.Items(j).SubItems(1).Text = lbl_product_id.Text Then
                    frm_sale.listview_sale.Items(j).Remove()
                End If
            Next
            ' Slot 0 is set only after the removal, so the new row's number follows the rows that
            ' remain.
            ary(0) = frm_sale.listview_sale.Items.Count + 1

            Dim adds As New ListViewItem(ary)
            frm_sale.listview_sale.Items.Add(adds)
            Me.Hide()

            frm_sale.total_price()

        Catch ex As Exception
            msg_error(ex.Message, "ผิดพลาด")
        End Try

    End Sub


End Class
