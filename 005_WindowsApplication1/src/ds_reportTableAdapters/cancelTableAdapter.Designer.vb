Namespace ds_reportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class cancelTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "cancel"
            tableMapping.ColumnMappings.Add("cancel_id", "cancel_id")
            tableMapping.ColumnMappings.Add("cancel_full_id", "cancel_full_id")
            tableMapping.ColumnMappings.Add("cancel_sale_full_id", "cancel_sale_full_id")
            tableMapping.ColumnMappings.Add("cancel_product_id", "cancel_product_id")
            tableMapping.ColumnMappings.Add("cancel_product_name", "cancel_product_name")
            tableMapping.ColumnMappings.Add("cancel_balance", "cancel_balance")
            tableMapping.ColumnMappings.Add("cancel_unit", "cancel_unit")
            tableMapping.ColumnMappings.Add("cancel_full_price", "cancel_full_price")
            tableMapping.ColumnMappings.Add("cancel_customername", "cancel_customername")
            tableMapping.ColumnMappings.Add("cancel_user_name", "cancel_user_name")
            tableMapping.ColumnMappings.Add("cancel_note", "cancel_note")
            tableMapping.ColumnMappings.Add("cancel_date", "cancel_date")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `cancel` WHERE ((`cancel_id` = @Original_cancel_id) AND (`cancel_ful"& _ 
                "l_id` = @Original_cancel_full_id) AND (`cancel_sale_full_id` = @Original_cancel_"& _ 
                "sale_full_id) AND (`cancel_product_id` = @Original_cancel_product_id) AND (`can"& _ 
                "cel_product_name` = @Original_cancel_product_name) AND (`cancel_balance` = @Orig"& _ 
                "inal_cancel_balance) AND (`cancel_unit` = @Original_cancel_unit) AND (`cancel_fu"& _ 
                "ll_price` = @Original_cancel_full_price) AND (`cancel_customername` = @Original_"& _ 
                "cancel_customername) AND (`cancel_user_name` = @Original_cancel_user_name) AND ("& _ 
                "`cancel_note` = @Original_cancel_note) AND (`cancel_date` = @Original_cancel_dat"& _ 
                "e))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "cancel_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_sale_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_sale_full_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_product_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_product_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_name"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_balance"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_balance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_unit"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_full_price"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_price"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_customername"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_customername"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_user_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_user_name"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_note"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_note"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_date"
            param.DbType = System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "cancel_date"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `cancel` (`cancel_full_id`, `cancel_sale_full_id`, `cancel_product_i"& _ 
                "d`, `cancel_product_name`, `cancel_balance`, `cancel_unit`, `cancel_full_price`,"& _ 
                " `cancel_customername`, `cancel_user_name`, `cancel_note`, `cancel_date`) VALUES"& _ 
                " (@cancel_full_id, @cancel_sale_full_id, @cancel_product_id, @cancel_product_nam"& _ 
                "e, @cancel_balance, @cancel_unit, @cancel_full_price, @cancel_customername, @can"& _ 
                "cel_user_name, @cancel_note, @cancel_date)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_sale_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_sale_full_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_product_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_product_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_balance"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_balance"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_unit"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_unit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_full_price"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_price"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_customername"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_customername"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_user_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_user_name"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_note"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_note"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_date"
            param.DbType = System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "cancel_date"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `cancel` SET `cancel_full_id` = @cancel_full_id, `cancel_sale_full_id` = @"& _ 
                "cancel_sale_full_id, `cancel_product_id` = @cancel_product_id, `cancel_product_n"& _ 
                "ame` = @cancel_product_name, `cancel_balance` = @cancel_balance, `cancel_unit` = "& _ 
                "@cancel_unit, `cancel_full_price` = @cancel_full_price, `cancel_customername` = "& _ 
                "@cancel_customername, `cancel_user_name` = @cancel_user_name, `cancel_note` = @c"& _ 
                "ancel_note, `cancel_date` = @cancel_date WHERE ((`cancel_id` = @Original_cancel_"& _ 
                "id) AND (`cancel_full_id` = @Original_cancel_full_id) AND (`cancel_sale_full_id`"& _ 
                " = @Original_cancel_sale_full_id) AND (`cancel_product_id` = @Original_cancel_pr"& _ 
                "oduct_id) AND (`cancel_product_name` = @Original_cancel_product_name) AND (`canc"& _ 
                "el_balance` = @Original_cancel_balance) AND (`cancel_unit` = @Original_cancel_un"& _ 
                "it) AND (`cancel_full_price` = @Original_cancel_full_price) AND (`cancel_custome"& _ 
                "rname` = @Original_cancel_customername) AND (`cancel_user_name` = @Original_cance"& _ 
                "l_user_name) AND (`cancel_note` = @Original_cancel_note) AND (`cancel_date` = @O"& _ 
                "riginal_cancel_date))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_sale_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_sale_full_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_product_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_product_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_balance"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_balance"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_unit"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_unit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_full_price"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_price"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_customername"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_customername"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_user_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_user_name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_note"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_note"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@cancel_date"
            param.DbType = System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "cancel_date"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "cancel_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_sale_full_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_sale_full_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_product_id"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_product_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_product_name"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_balance"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_balance"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_unit"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_unit"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_full_price"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_full_price"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_customername"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_customername"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_user_name"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_user_name"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_note"
            param.DbType = System.Data.DbType.String
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.IsNullable = true
            param.SourceColumn = "cancel_note"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter
            param.ParameterName = "@Original_cancel_date"
            param.DbType = System.Data.DbType.Date
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
            param.IsNullable = true
            param.SourceColumn = "cancel_date"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New MySql.Data.MySqlClient.MySqlConnection
            Me._connection.ConnectionString = Global.WindowsApplication1.My.MySettings.Default.projectleatherConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New MySql.Data.MySqlClient.MySqlCommand(0) {}
            Me._commandCollection(0) = New MySql.Data.MySqlClient.MySqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        cancel.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            cancel"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fillcancel(ByVal dataTable As ds_report.cancelDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDatacanael() As ds_report.cancelDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ds_report.cancelDataTable = New ds_report.cancelDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ds_report.cancelDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ds_report) As Integer
            Return Me.Adapter.Update(dataSet, "cancel")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_cancel_id As Integer, ByVal Original_cancel_full_id As String, ByVal Original_cancel_sale_full_id As String, ByVal Original_cancel_product_id As String, ByVal Original_cancel_product_name As String, ByVal Original_cancel_balance As String, ByVal Original_cancel_unit As String, ByVal Original_cancel_full_price As String, ByVal Original_cancel_customername As String, ByVal Original_cancel_user_name As String, ByVal Original_cancel_note As String, ByVal Original_cancel_date As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_cancel_id,Integer)
            If (Original_cancel_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_full_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_cancel_full_id,String)
            End If
            If (Original_cancel_sale_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_sale_full_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_cancel_sale_full_id,String)
            End If
            If (Original_cancel_product_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_product_id")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_cancel_product_id,String)
            End If
            If (Original_cancel_product_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_product_name")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_cancel_product_name,String)
            End If
            If (Original_cancel_balance Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_balance")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_cancel_balance,String)
            End If
            If (Original_cancel_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_unit")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_cancel_unit,String)
            End If
            If (Original_cancel_full_price Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_full_price")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_cancel_full_price,String)
            End If
            If (Original_cancel_customername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_customername")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_cancel_customername,String)
            End If
            If (Original_cancel_user_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_user_name")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_cancel_user_name,String)
            End If
            If (Original_cancel_note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_note")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_cancel_note,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_cancel_date,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal cancel_full_id As String, ByVal cancel_sale_full_id As String, ByVal cancel_product_id As String, ByVal cancel_product_name As String, ByVal cancel_balance As String, ByVal cancel_unit As String, ByVal cancel_full_price As String, ByVal cancel_customername As String, ByVal cancel_user_name As String, ByVal cancel_note As String, ByVal cancel_date As Date) As Integer
            If (cancel_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_full_id")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(cancel_full_id,String)
            End If
            If (cancel_sale_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_sale_full_id")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(cancel_sale_full_id,String)
            End If
            If (cancel_product_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_product_id")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(cancel_product_id,String)
            End If
            If (cancel_product_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_product_name")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(cancel_product_name,String)
            End If
            If (cancel_balance Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_balance")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(cancel_balance,String)
            End If
            If (cancel_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_unit")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(cancel_unit,String)
            End If
            If (cancel_full_price Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_full_price")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(cancel_full_price,String)
            End If
            If (cancel_customername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_customername")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(cancel_customername,String)
            End If
            If (cancel_user_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_user_name")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(cancel_user_name,String)
            End If
            If (cancel_note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_note")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(cancel_note,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(cancel_date,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal cancel_full_id As String, ByVal cancel_sale_full_id As String, ByVal cancel_product_id As String, ByVal cancel_product_name As String, ByVal cancel_balance As String, ByVal cancel_unit As String, ByVal cancel_full_price As String, ByVal cancel_customername As String, ByVal cancel_user_name As String, ByVal cancel_note As String, ByVal cancel_date As Date, ByVal Original_cancel_id As Integer, ByVal Original_cancel_full_id As String, ByVal Original_cancel_sale_full_id As String, ByVal Original_cancel_product_id As String, ByVal Original_cancel_product_name As String, ByVal Original_cancel_balance As String, ByVal Original_cancel_unit As String, ByVal Original_cancel_full_price As String, ByVal Original_cancel_customername As String, ByVal Original_cancel_user_name As String, ByVal Original_cancel_note As String, ByVal Original_cancel_date As Date) As Integer
            If (cancel_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_full_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(cancel_full_id,String)
            End If
            If (cancel_sale_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_sale_full_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(cancel_sale_full_id,String)
            End If
            If (cancel_product_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_product_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(cancel_product_id,String)
            End If
            If (cancel_product_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_product_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(cancel_product_name,String)
            End If
            If (cancel_balance Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_balance")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(cancel_balance,String)
            End If
            If (cancel_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_unit")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(cancel_unit,String)
            End If
            If (cancel_full_price Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_full_price")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(cancel_full_price,String)
            End If
            If (cancel_customername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_customername")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(cancel_customername,String)
            End If
            If (cancel_user_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_user_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(cancel_user_name,String)
            End If
            If (cancel_note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("cancel_note")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(cancel_note,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(cancel_date,Date)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_cancel_id,Integer)
            If (Original_cancel_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_full_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_cancel_full_id,String)
            End If
            If (Original_cancel_sale_full_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_sale_full_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_cancel_sale_full_id,String)
            End If
            If (Original_cancel_product_id Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_product_id")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_cancel_product_id,String)
            End If
            If (Original_cancel_product_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_product_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_cancel_product_name,String)
            End If
            If (Original_cancel_balance Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_balance")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_cancel_balance,String)
            End If
            If (Original_cancel_unit Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_unit")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_cancel_unit,String)
            End If
            If (Original_cancel_full_price Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_full_price")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_cancel_full_price,String)
            End If
            If (Original_cancel_customername Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_customername")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_cancel_customername,String)
            End If
            If (Original_cancel_user_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_user_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_cancel_user_name,String)
            End If
            If (Original_cancel_note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_cancel_note")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_cancel_note,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_cancel_date,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
