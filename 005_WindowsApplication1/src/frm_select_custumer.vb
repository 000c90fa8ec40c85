''' <summary>
''' Lets the user find a customer and pass that customer's details to frm_sale. Loading and
''' searching both query the customer table into a new DataSet through the shared DA, DS, mysql and
''' cn, bind it to the grid, then rename the headers with chang_datagrid. Every change to txt_search
''' reruns the filtered query. Button1 or a cell double-click copies the current row into frm_sale's
''' labels and closes the form.
''' </summary>
Public Class frm_select_custumer
    Sub chang_datagrid()
        Dim header() As String = {"รหัสลูกค้า", "คำนำหน้า", "ชื่อ-สกุล", "ที่อยู่", "เบอร์โทร"}
        Dim i As Integer
        ' Headers are set by position, so column i gets header(i), and a grid with no columns is
        ' left unchanged.
        For i = 0 To datagrid_search.ColumnCount - 1
            datagrid_search.Columns(i).HeaderText = header(i)
        Next

    End Sub
    Sub load_customer()
        connect_open()
        ' The columns are listed in the same order as the five titles.
        mysql = "SELECT customer_id,customer_sname,customer_name,customer_add,customer_tel FROM customer "
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        DS = New DataSet
        DA.Fill(DS, "table")
        datagrid_search.DataSource = DS.Tables("table")
        ' Binding replaces the columns with ones named after the query fields, so the headers must
        ' be set again after each bind.
        chang_datagrid()
    End Sub
    Sub search_customer()
        connect_open()
        mysql = "SELECT customer_id,customer_sname,customer_name,customer_add,customer_tel FROM customer where customer_id like @search" & _
                       " or customer_member like @search" & _
                       " or customer_name like @search" & _
                       " or customer_add like @search" & _
                       " or customer_tel like @search"
        DA = New MySql.Data.MySqlClient.MySqlDataAdapter(mysql, cn)
        ' One parameter serves all five LIKE tests, and the % on each side lets the text match
        ' anywhere. For example, "08" finds any phone number containing 08, and an empty box gives
        ' "%%", which matches every non-null value.
        DA.SelectCommand.Parameters.AddWithValue("@search", "%" & txt_search.Text & "%")
        DS = New DataSet
        DA.Fill(DS, "table")
        datagrid_search.DataSource = DS.Tables("table")
        chang_datagrid()
    End Sub

    Private Sub frm_select_custumer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        chang_datagrid()
        load_customer()

    End Sub

    Private Sub txt_search_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_search.TextChanged
        search_customer()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        customer_select()
    End Sub
    Sub customer_select()
        ' With no current row, as when the result is empty, nothing is copied and the form stays
        ' open.
        If datagrid_search.CurrentRow Is Nothing Then Exit Sub
        Dim x As Integer = datagrid_search.CurrentRow.Index
        Dim customer_id As String = datagrid_search.Item(0, x).Value
        ' Column 1, the title, is skipped, and the name comes from column 2.
        Dim customer_sname As String = datagrid_search.Item(2, x).Value
        Dim customer_add As String = datagrid_search.Item(3, x).Value
        Dim customer_tel As String = datagrid_search.Item(4, x).Value
        With frm_sale
            .lbl_cudtomer_id.Text = customer_id
            .lbl_customer_name.Text = customer_sname
            .lbl_customer_add.Text = customer_add
            .lbl_customer_tel.Text = customer_tel
        End With
        Me.Close()
    End Sub

    Private Sub datagrid_search_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_search.CellContentClick

    End Sub

    Private Sub datagrid_search_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles datagrid_search.CellDoubleClick
        customer_select()
    End Sub
End Class
