' Keeps one shared MySQL connection, command, adapter and DataSet for the whole program. The query
' helpers run whatever SQL is in the shared mysql string, so callers set mysql first and then call
' cmd_excuteScalra or cmd_excuteDataTable. Passwords are stored salted and stretched with PBKDF2,
' and are checked by re-deriving the hash from the stored salt. The message helpers wrap MsgBox.
Imports System.Security.Cryptography
Imports MySql.Data.MySqlClient

Module code
    Friend cn As New MySqlConnection("Data Source=localhost;Database=projectleather;Uid=root;Pwd=YOUR_PASSWORD;")
    Friend cmd As New MySqlCommand
    Friend DA As New MySqlDataAdapter
    Friend DS As DataSet
    Friend mysql As String
    Friend Sub connect_open()
        ' The connection is opened only when it is Closed, and no helper closes it, so later
        ' queries reuse the same open connection.
        If cn.State = ConnectionState.Closed Then cn.Open()
    End Sub
    Friend Function cmd_excuteScalra()
        connect_open()
        cmd = New MySqlCommand(mysql, cn)
        ' ExecuteScalar gives the first column of the first row, or Nothing when the query returns
        ' no rows.
        Return cmd.ExecuteScalar()

    End Function
    Friend Function cmd_excuteDataTable()
        connect_open()
        DA = New MySqlDataAdapter(mysql, cn)
        ' Each call replaces DS, so a table returned earlier belongs to the previous DataSet.
        DS = New DataSet
        DA.Fill(DS, "table")
        Return DS.Tables("table")
    End Function
    ''' <summary>
    ''' The product list of the sale and stock screens, with Thai column titles.
    ''' </summary>
    Friend Sub show_products(grid As DataGridView)
        mysql = "SELECT product_id,product_name,product_price,product_balance FROM product "
        grid.DataSource = cmd_excuteDataTable()
        Dim header() As String = {"รหัสสินค้า", "ชื่อสินค้า", "ราคา", "จำนวนคงเหลือ"}
        ' The titles are matched to the four selected columns by position.
        For i As Integer = 0 To grid.ColumnCount - 1
            grid.Columns(i).HeaderText = header(i)
        Next
    End Sub
    ''' <summary>
    ''' A password as user.user_password keeps it: a random salt and the password's PBKDF2 (SHA-256)
    ''' hash, both Base64, joined by ":".
    ''' </summary>
    Friend Function hash_password(password As String) As String
        Dim salt(15) As Byte
        Using rng As New RNGCryptoServiceProvider
            rng.GetBytes(salt)
        End Using
        Return Convert.ToBase64String(salt) & ":" & Convert.ToBase64String(derive_password(password, salt))
    End Function
    ''' <summary>
    ''' True when password gives the hash that hash_password made for stored.
    ''' </summary>
    Friend Function check_password(password As String, stored As String) As Boolean
        Dim parts() As String = stored.Split(":"c)
        ' A stored value without exactly one ":" gives False instead of an error.
        If parts.Length <> 2 Then Return False
        Dim expected() As Byte = Convert.FromBase64String(parts(1))
        Dim actual() As Byte = derive_password(password, Convert.FromBase64String(parts(0)))
        ' Differing lengths make diff nonzero, and the loop ORs every byte difference without
        ' stopping early.
        Dim diff As Integer = expected.Length Xor actual.Length
        For i As Integer = 0 To Math.Min(expected.Length, actual.Length) - 1
            diff = diff Or (expected(i) Xor actual(i))
        Next
        Return diff = 0
    End Function
    Private Function derive_password(password As String, salt() As Byte) As Byte()
        ' Stored hashes only verify while the 100000 iterations, SHA-256 and the 32-byte length
        ' stay unchanged.
        Using kdf As New Rfc2898DeriveBytes(password, salt, 100000, HashAlgorithmName.SHA256)
            Return kdf.GetBytes(32)
        End Using
    End Function
    'message'
    Friend Sub msg_error(text As String, Optional title As String = "ผิดพลาด")
        MsgBox(text, MsgBoxStyle.Critical, title)
    End Sub
    Friend Sub msg_ok(text As String, Optional title As String = "สำเร็จ")
        MsgBox(text, MsgBoxStyle.Information, title)
    End Sub
    Friend Function confirm(text As String, Optional title As String = "ยืนยัน")
        ' Returns MsgBoxResult.Yes or MsgBoxResult.No.
        Return MsgBox(text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, title)
    End Function


End Module
