''' <summary>
''' Checks a typed username and password against the user table and, on a match, copies that user's
''' row into frm_main's labels, shows frm_main and hides itself.
''' </summary>
Public Class frm_login

    Private Sub btm_login_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_login.Click
        If txt_username.Text = "" Or txt_password.Text = "" Then
            msg_error("กรุณากรอก username และ password", "ผิดพลาด")
            Exit Sub
        End If
        connect_open()
        ' Only the username filters the query, as a parameter; the password is checked afterwards
        ' against the stored user_password.
        mysql = "select * from user where user_username = @user_username"
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        DA.SelectCommand.Parameters.AddWithValue("@user_username", txt_username.Text)
        DS = New DataSet
        DA.Fill(DS, "table")
        Dim dt As DataTable = DS.Tables("table")
        ' OrElse keeps Rows(0) unread when no user matched, and an unknown name and a wrong
        ' password get the same message.
        If dt.Rows.Count = 0 OrElse Not check_password(txt_password.Text, dt.Rows(0)("user_password").ToString) Then
            msg_error("username หรือ password ไม่ถูกต้อง", "ผิดพลาด")
            Exit Sub
        End If
        With frm_main
            .lbl_user_id.Text = dt.Rows(0)("user_id")
            .lbl_fullname.Text = dt.Rows(0)("user_fname") & " " & dt.Rows(0)("user_name")
            .lbl_tel.Text = dt.Rows(0)("user_tel").ToString
            .lbl_timelogin.Text = Date.Now.ToString("dd/MM/yyyy HH:mm:ss")
            .lbl_username.Text = dt.Rows(0)("user_status")
            .Show()
        End With
        Me.Hide()
    End Sub

    Private Sub btm_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm_exit.Click
        Me.Close()
    End Sub
End Class
