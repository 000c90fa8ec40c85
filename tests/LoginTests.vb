Imports WindowsApplication1

''' <summary>
''' Drives frm_login and frm_main through the login helpers and inspects the forms and the recorded
''' messages.
''' </summary>
Public Class LoginTests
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

    <Fact>
    Public Sub WrongOrEmptyInputIsRefused()
        Run(Sub()
                ' A wrong password and an empty one each add one message starting with the error
                ' caption, and frm_main is never opened.
                LogIn("admin", "wrong-password")
                LogIn("admin", "")
                Assert.Equal(2, Messages.Count)
                Assert.All(Messages, Sub(m) Assert.StartsWith("ผิดพลาด", m))
                Assert.True(Forms.frm_login.Visible)
                Assert.False(Application.OpenForms.OfType(Of frm_main).Any())
            End Sub)
    End Sub

    <Fact>
    Public Sub LogOutReturnsToTheLoginWithThePasswordClearedAndLogsInAgain()
        ' ToolStripButton3 asks first: No leaves frm_main open, while Yes closes it and shows the
        ' login with the password box emptied, after which logging in works again.
        Run(Sub()
                LogIn("admin", "admin1234")
                Answer = DialogResult.No
                Forms.frm_main.ToolStripButton3.PerformClick()
                Assert.True(Forms.frm_main.Visible)
                Answer = DialogResult.Yes
                Forms.frm_main.ToolStripButton3.PerformClick()
                Assert.True(Forms.frm_login.Visible)
                Assert.Equal("", Forms.frm_login.txt_password.Text)
                Assert.False(Application.OpenForms.OfType(Of frm_main).Any())
                LogIn("admin", "admin1234")
                Assert.True(Forms.frm_main.Visible)
                Assert.Equal("admin", Forms.frm_main.lbl_username.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StaffAreRefusedTheEmployeeScreenWhileAnAdminOpensIt()
        Run(Sub()
                AddUser("0002", "staff", "staff1234", "พนักงาน")
                LogIn("staff", "staff1234")
                Forms.frm_main.ToolStripButton4.PerformClick()
                Assert.Single(Messages)
                Assert.False(Application.OpenForms.OfType(Of frm_user).Any())
                Forms.frm_main.Close()
                LogIn("admin", "admin1234")
                Forms.frm_main.ToolStripButton4.PerformClick()
                Assert.Single(Messages)
                Assert.True(Forms.frm_user.Visible)
                Assert.Same(Forms.frm_main, Forms.frm_user.MdiParent)
            End Sub)
    End Sub
End Class
