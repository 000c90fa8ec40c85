Imports WindowsApplication1

Public Class LoginTests
    Private Shared Sub LogIn(username As String, password As String)
        Forms.frm_login.Show()
        Forms.frm_login.txt_username.Text = username
        Forms.frm_login.txt_password.Text = password
        Forms.frm_login.btm_login.PerformClick()
    End Sub

    <Fact>
    Public Sub SeededAdminLogsInAndFillsTheStatusBar()
        Run(Sub()
                LogIn("admin", "admin1234")
                Assert.True(Forms.frm_main.Visible)
                Assert.False(Forms.frm_login.Visible)
                Assert.Equal("0001", Forms.frm_main.lbl_user_id.Text)
                Assert.Equal("admin", Forms.frm_main.lbl_username.Text)
                Assert.Equal("ผู้ดูแล ระบบ", Forms.frm_main.lbl_fullname.Text)
                Assert.Equal("0000000000", Forms.frm_main.lbl_tel.Text)
                Assert.Empty(Messages)
            End Sub)
    End Sub
End Class
