''' <summary>
''' Serves as the maximized MDI container from which the program's other screens are opened through
''' its toolbar buttons and menu items. Most handlers set the target form's MdiParent to this window
''' before showing it, so that screen appears inside the main window. A few reports are shown
''' without a parent and open as separate windows. Logging out closes this window and returns to the
''' login form with its password box emptied. The user-management screen is refused when the
''' username label holds one particular literal.
''' </summary>
Public Class frm_main

    Private Sub frm_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The window is maximized on load so that child screens opened inside it get the full
        ' desktop area.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Only a No answer from code.confirm cancels the logout; any other return value goes on to
        ' close this window.
        If code.confirm(" คุณต้องการออกจากระบบหรือไม่ ?", "ยืนยัน") = vbNo Then
            Exit Sub
        Else
            Me.Close()
            frm_login.Show()
            With frm_login
                ' The password box is cleared after the login form is shown so the next login must
                ' type it again, while any username entered earlier is left as it was.
                .txt_password.Text = ""
            End With
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Each screen is made a child of this MDI window before it is shown; shown first, it loses
        ' the keyboard of its focused box under Mono when its window is re-created as a child.
        frm_customer.MdiParent = Me
        frm_customer.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        sale_report.MdiParent = Me
        ' The same form reference is used on every click, so choosing this item again while the
        ' report is still open shows that existing form rather than a second copy.
        sale_report.Show()
    End Sub

    Private Sub ProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductToolStripMenuItem.Click
        frm_manage_product.MdiParent = Me
        frm_manage_product.Show()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frm_sale.MdiParent = Me
        frm_sale.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        frm_stock.MdiParent = Me
        frm_stock.Show()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        ' Access depends only on comparing the label text with this literal, so any other text,
        ' including an empty label, is let through.
        If lbl_username.Text = "พนักงาน" Then
            code.msg_error("ไม่สามารถใช้งานได้กรุณาติดต่อ ผู้ดูแลระบบ", "ผิดพลาด")
            Exit Sub
        End If
        frm_user.MdiParent = Me
        frm_user.Show()
    End Sub

    Private Sub report_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles report_cancel.Click
        reportcancel.MdiParent = Me
        reportcancel.Show()
    End Sub

    Private Sub report_customer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles report_customer.Click
        ' This report gets no MdiParent, so it opens as a separate top-level window rather than
        ' inside the main window.
        review_customer.Show()
    End Sub

    Private Sub report_user_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles report_user.Click
        ' This report is also shown without a parent and opens outside the main window.
        frm_report_user.Show()
    End Sub

    Private Sub cancel_product_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_product.Click
        frm_cancel.MdiParent = Me
        frm_cancel.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Like the customer and user reports, this one is shown without a parent.
        frm_reportproduct.Show()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        reportmaterial.MdiParent = Me
        reportmaterial.Show()
    End Sub

    Private Sub รายงานการสงผลตสนคาToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles รายงานการสงผลตสนคาToolStripMenuItem.Click
        frm_reportstock.MdiParent = Me
        frm_reportstock.Show()
    End Sub

    Private Sub รายงานการรบสนคาเขาToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles รายงานการรบสนคาเขาToolStripMenuItem.Click
        frm_reportreceive.MdiParent = Me
        frm_reportreceive.Show()
    End Sub
End Class
