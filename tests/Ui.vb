Imports System.Collections.Concurrent
Imports System.Threading
Imports MySql.Data.MySqlClient

' All test bodies run on one thread: My.Forms keeps a default instance of each form per thread.
' Dialogs (message boxes, print previews) are recorded and answered from a timer that ticks inside
' their modal loop.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartThread()
    ''' <summary>The texts of the message boxes shown, "title: text".</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The button pressed on the next message boxes.</summary>
    Public Answer As DialogResult = DialogResult.Yes

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, AddressOf AnswerMessageBoxes
                                timer.Start()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso x.Modal).ToList()
            Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim preview = TryCast(f, PrintPreviewDialog)
            preview?.PrintPreviewControl.Refresh()
            Messages.Add(f.Text & ": " & If(text Is Nothing, f.GetType().Name, CStr(text.GetValue(f))))
            f.DialogResult = If(preview Is Nothing, Answer, DialogResult.Cancel)
        Next
    End Sub

    ''' <summary>Runs body on the UI thread against a fresh test database, then closes every form.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     Try
                         Messages.Clear()
                         Answer = DialogResult.Yes
                         Db.Reset()
                         body()
                     Catch ex As Exception
                         failure = ex
                     Finally
                         For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                             f.Dispose()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI thread hung")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The program's default form instances (frm_main, frm_login, ...) of this thread.</summary>
    Friend ReadOnly Property Forms As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    Public Sub LogIn(username As String, password As String)
        Forms.frm_login.Show()
        Forms.frm_login.txt_username.Text = username
        Forms.frm_login.txt_password.Text = password
        Forms.frm_login.btm_login.PerformClick()
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as a user's action does.</summary>
    Public Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>A form's control or component by its name (WithEvents members are Friend).</summary>
    Public Function Member(owner As Object, name As String) As Object
        Return owner.GetType().GetProperty(name, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(owner)
    End Function

    ''' <summary>Clicks a button, first bringing up the tab page that holds it.</summary>
    Public Sub Click(button As Button)
        Dim page = button.Parent
        While page IsNot Nothing AndAlso TypeOf page IsNot TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = page
        button.PerformClick()
    End Sub

    ''' <summary>Makes row i of a grid its current row, as a click on it does.</summary>
    Public Sub SelectRow(grid As DataGridView, i As Integer)
        grid.CurrentCell = grid.Rows(i).Cells(0)
    End Sub
End Module

''' <summary>The program's code, pointed at database projectleather_test, loaded from the shipped schema.</summary>
Public Module Db
    Private ReadOnly schema As String = IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "005_WindowsApplication1", "db", "projectleather.sql")
    Private ReadOnly appConnection As String = WindowsApplication1.code.cn.ConnectionString.Replace("projectleather", "projectleather_test")
    Private ReadOnly settingsConnection As String = WindowsApplication1.My.MySettings.Default.projectleatherConnectionString.Replace("projectleather", "projectleather_test")

    Public Sub Reset()
        WindowsApplication1.code.cn.Close()
        WindowsApplication1.code.cn = New MySqlConnection(appConnection)
        WindowsApplication1.My.MySettings.Default("projectleatherConnectionString") = settingsConnection
        Using c As New MySqlConnection(New MySqlConnectionStringBuilder(appConnection) With {.Database = ""}.ConnectionString)
            c.Open()
            Call New MySqlCommand("DROP DATABASE IF EXISTS projectleather_test", c).ExecuteNonQuery()
            Call New MySqlScript(c, IO.File.ReadAllText(schema).Replace("projectleather", "projectleather_test")).Execute()
        End Using
    End Sub

    Public Function Scalar(sql As String) As Object
        Using c As New MySqlConnection(appConnection)
            c.Open()
            Return New MySqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    Public Function Rows(sql As String) As DataTable
        Dim t As New DataTable
        Using c As New MySqlConnection(appConnection)
            Call New MySqlDataAdapter(sql, c).Fill(t)
        End Using
        Return t
    End Function

    Public Sub Exec(sql As String, ParamArray values() As Object)
        Using c As New MySqlConnection(appConnection)
            c.Open()
            Dim cmd As New MySqlCommand(sql, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>A product with a picture, as frm_manage_product stores it.</summary>
    Public Sub AddProduct(id As String, name As String, price As Double, balance As Integer)
        Exec("insert into product values(@0, @1, @2, @3, @4)", id, name, price, balance, New Byte() {1})
    End Sub

    Public Sub AddUser(id As String, username As String, password As String, status As String)
        Exec("insert into user values(@0, '1234567890121', 'f', 'n', 'a', '0800000000', @1, @2, @3)", id, username, WindowsApplication1.code.hash_password(password), status)
    End Sub
End Module
