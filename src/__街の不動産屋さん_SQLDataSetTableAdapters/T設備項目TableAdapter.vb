Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''T設備項目 のためのテーブル アダプター
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T設備項目TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Adapter field, created on the first read of Adapter. InitAdapter gives it delete, insert
        ''' and update commands for T設備項目, while its SelectCommand stays unset until Fill copies in
        ''' CommandCollection(0). WithEvents exposes the adapter's row-update events to handlers in
        ''' this class.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Single SqlConnection used by every command of this adapter. If a caller assigns
        ''' Connection before anything reads it, the default built from application settings is
        ''' never created.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Transaction applied to all commands through the Transaction setter; Nothing leaves
        ''' commands outside any explicit transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Query commands used for loading; InitCommandCollection creates exactly one, which Fill
        ''' reads at index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Controls whether Fill empties the target T設備項目 table before loading; the constructor
        ''' sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With this default, a second Fill replaces the rows from the first. Set
            ' ClearBeforeFill to False to keep earlier rows.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Protected Friend, so code in the same project and subclasses can reach the adapter and
        ''' its commands. Any change made to them lasts for the life of this instance, because the
        ''' adapter is built only once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' First access runs InitAdapter, which reads Connection, so touching Adapter also
                ' creates the default connection when none has been set.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Its getter supplies the default connection, and its setter moves every existing command
        ''' onto the given connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Creates the settings-based connection on first read. Both InitAdapter and
                ' InitCommandCollection reach here when they build commands.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Assigning the field first matters. The Me.Adapter reads below may run
                ' InitAdapter, which reads Connection, and storing value beforehand makes the new
                ' commands use it rather than build a default connection.
                Me._connection = value
                ' Only the write commands are set here. The adapter's SelectCommand is reassigned
                ' from CommandCollection on every Fill, so the loop below is what keeps reads on
                ' the new connection.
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
                ' Reading CommandCollection may build the array now. In that case its command
                ' already received value through Connection, and this assignment repeats it.
                Do While (i < Me.CommandCollection.Length)
                    ' The check skips empty slots, although InitCommandCollection leaves none.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored transaction as is. Only the setter distributes it to the
        ''' commands, so a transaction placed directly on one command is not reflected here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The transaction is copied onto every command. SqlClient rejects a command whose
                ' Transaction belongs to a different connection, so callers set Connection to the
                ' transaction's connection before assigning it here.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' Assigns without a null check, since every slot of the array holds a command.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the delete, insert and update commands if they do not
                ' exist yet. They are therefore enlisted even when the transaction is set before
                ' the first Update.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once on first read and then reused, so a connection or transaction placed
                ' on the command stays there for later Fill calls.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Plain flag read only by Fill; changing it affects the next Fill call and nothing else.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' Creates the adapter, its mapping for 30 columns and three write commands. The table
            ' is keyed on 設備１ alone, and every command below uses that column to find a record.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name SqlDataAdapter gives the first result set, so this mapping sends
            ' query results into the T設備項目 DataTable.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T設備項目"
            ' Thirty mappings, 設備１ through 設備３０, each to the same name. The numerals are
            ' full-width characters, so any code or SQL naming these columns must use exactly the
            ' same characters.
            tableMapping.ColumnMappings.Add("設備１", "設備１")
            tableMapping.ColumnMappings.Add("設備２", "設備２")
            tableMapping.ColumnMappings.Add("設備３", "設備３")
            tableMapping.ColumnMappings.Add("設備４", "設備４")
            tableMapping.ColumnMappings.Add("設備５", "設備５")
            tableMapping.ColumnMappings.Add("設備６", "設備６")
            tableMapping.ColumnMappings.Add("設備７", "設備７")
            tableMapping.ColumnMappings.Add("設備８", "設備８")
            tableMapping.ColumnMappings.Add("設備９", "設備９")
            ' From 設備１０ onward the names carry two full-width digits, so sorting them as text does
            ' not follow numeric order: 設備１０ sorts before 設備２.
            tableMapping.ColumnMappings.Add("設備１０", "設備１０")
            tableMapping.ColumnMappings.Add("設備１１", "設備１１")
            tableMapping.ColumnMappings.Add("設備１２", "設備１２")
            tableMapping.ColumnMappings.Add("設備１３", "設備１３")
            tableMapping.ColumnMappings.Add("設備１４", "設備１４")
            tableMapping.ColumnMappings.Add("設備１５", "設備１５")
            tableMapping.ColumnMappings.Add("設備１６", "設備１６")
            tableMapping.ColumnMappings.Add("設備１７", "設備１７")
            tableMapping.ColumnMappings.Add("設備１８", "設備１８")
            tableMapping.ColumnMappings.Add("設備１９", "設備１９")
            ' Adding or removing a column means changing this list, the INSERT and UPDATE texts,
            ' their parameter lists and the SELECT texts together. A DataTable column that no
            ' query returns stays empty after Fill.
            tableMapping.ColumnMappings.Add("設備２０", "設備２０")
            tableMapping.ColumnMappings.Add("設備２１", "設備２１")
            tableMapping.ColumnMappings.Add("設備２２", "設備２２")
            tableMapping.ColumnMappings.Add("設備２３", "設備２３")
            tableMapping.ColumnMappings.Add("設備２４", "設備２４")
            tableMapping.ColumnMappings.Add("設備２５", "設備２５")
            tableMapping.ColumnMappings.Add("設備２６", "設備２６")
            tableMapping.ColumnMappings.Add("設備２７", "設備２７")
            tableMapping.ColumnMappings.Add("設備２８", "設備２８")
            tableMapping.ColumnMappings.Add("設備２９", "設備２９")
            tableMapping.ColumnMappings.Add("設備３０", "設備３０")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command is created on the shared connection; any transaction is attached
            ' later by the Transaction setter.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletes by the original 設備１ value, so a row whose 設備１ was edited in memory still
            ' removes the stored record. Every stored record with that value is removed. If none
            ' matches, Update raises a concurrency error for the row.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T設備項目] WHERE ([設備１] = @Original_設備１)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The Original version reads the value as loaded from the database. The parameter is
            ' NVarChar with size 0, so its size follows the value sent.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_設備１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert command needs no original values, because an added row has nothing stored
            ' in the database yet.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' All 30 columns, key included, are inserted from the row, so 設備１ must be set before
            ' Update. The SELECT after the batch reads the record back by that same 設備１ value, and
            ' the adapter copies it into the DataRow.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T設備項目] ([設備１], [設備２], [設備３], [設備４], [設備５], [設備６], [設備７], [設備８], [設備９], "& _ 
                "[設備１０], [設備１１], [設備１２], [設備１３], [設備１４], [設備１５], [設備１６], [設備１７], [設備１８], [設備１９], [設備２０], [設"& _ 
                "備２１], [設備２２], [設備２３], [設備２４], [設備２５], [設備２６], [設備２７], [設備２８], [設備２９], [設備３０]) VALUES (@設備１"& _ 
                ", @設備２, @設備３, @設備４, @設備５, @設備６, @設備７, @設備８, @設備９, @設備１０, @設備１１, @設備１２, @設備１３, @設備１４, @設備１５"& _ 
                ", @設備１６, @設備１７, @設備１８, @設備１９, @設備２０, @設備２１, @設備２２, @設備２３, @設備２４, @設備２５, @設備２６, @設備２７, @設備２"& _ 
                "８, @設備２９, @設備３０);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備"& _ 
                "１６, 設備１７, 設備１８, 設備１９, 設備２０, 設備２１, 設備２２, 設備２３, 設備２４, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０ FRO"& _ 
                "M T設備項目 WHERE (設備１ = @設備１)"
            ' Text command type sends the INSERT and the SELECT after the CR LF pair as one batch.
            ' The semicolon ends the INSERT, and the batch's result row is what refreshes the
            ' DataRow.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter is bound by name and reads the column's current value; a DBNull value
            ' is sent as SQL NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The two-digit columns follow the same pattern: @設備１０ takes column 設備１０, and so on up
            ' to 設備３０.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The order of these Add calls does not affect the SQL. SqlClient matches each @ name
            ' in the text to the parameter of that name, so only the names must agree.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Every one of the 30 parameters is NVarChar, so every value travels as Unicode text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備３０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備３０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' Rewrites all 30 columns, 設備１ included, from current values and finds the record by
            ' @Original_設備１, while the trailing SELECT uses the current @設備１. Example: a row
            ' loaded with 設備１ "A" and edited to "B" runs UPDATE ... WHERE 設備１ = 'A', which sets it
            ' to 'B', then SELECT ... WHERE 設備１ = 'B' to refresh the row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T設備項目] SET [設備１] = @設備１, [設備２] = @設備２, [設備３] = @設備３, [設備４] = @設備４, [設備５] = @"& _ 
                "設備５, [設備６] = @設備６, [設備７] = @設備７, [設備８] = @設備８, [設備９] = @設備９, [設備１０] = @設備１０, [設備１１] = @設備１"& _ 
                "１, [設備１２] = @設備１２, [設備１３] = @設備１３, [設備１４] = @設備１４, [設備１５] = @設備１５, [設備１６] = @設備１６, [設備１７] "& _ 
                "= @設備１７, [設備１８] = @設備１８, [設備１９] = @設備１９, [設備２０] = @設備２０, [設備２１] = @設備２１, [設備２２] = @設備２２, ["& _ 
                "設備２３] = @設備２３, [設備２４] = @設備２４, [設備２５] = @設備２５, [設備２６] = @設備２６, [設備２７] = @設備２７, [設備２８] = @設"& _ 
                "備２８, [設備２９] = @設備２９, [設備３０] = @設備３０ WHERE ([設備１] = @Original_設備１);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備"& _ 
                "１６, 設備１７, 設備１８, 設備１９, 設備２０, 設備２１, 設備２２, 設備２３, 設備２４, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０ FRO"& _ 
                "M T設備項目 WHERE (設備１ = @設備１)"
            ' Same single-batch form as the insert: the UPDATE runs first, then the SELECT returns
            ' the stored values for the refreshed row.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The SET values and the refresh SELECT both read these Current-version parameters,
            ' which is why @設備１ appears in both parts of the command.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備１９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Parameters for 設備２０ to 設備３０ complete the SET list. A name used in the SQL but absent
            ' from this list would make the command fail with an undeclared-variable error.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２５", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２５", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２６", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２６", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２７", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２７", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２８", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２８", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備２９", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備２９", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@設備３０", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備３０", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The only Original-version parameter, and it feeds the WHERE clause. An Update whose
            ' original 設備１ no longer exists in the table affects zero records and is reported as a
            ' concurrency failure.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_設備１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "設備１", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string is read from the application settings value named here.
            ' Nothing opens the connection at this point; the adapter opens a closed connection
            ' for Fill or Update and closes it when done.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the one query Fill needs; reading Connection inside it may create the default
        ''' connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 0 gives an array of length one.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads all 30 columns of every record with no WHERE clause, so each Fill loads the
            ' complete table.
            Me._commandCollection(0).CommandText = "SELECT 設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備"& _ 
                "１６, 設備１７, 設備１８, 設備１９, 設備２０, 設備２１, 設備２２, 設備２３, 設備２４, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０ FRO"& _ 
                "M dbo.T設備項目"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T設備項目DataTable) As Integer
            ' Reassigned on each call, so the adapter always runs CommandCollection(0) with
            ' whatever connection and transaction were last set on it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Example: with ClearBeforeFill True, a DataTable holding 4 rows loaded from 2 records
            ' ends with 2 rows. With False it keeps the 4 and adds the 2, unless a primary key on
            ' the DataTable makes matching rows refresh instead.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows added or refreshed, 2 in the example above.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T設備項目DataTable) As Integer
            ' Walks the table's rows and runs the command for each row's state: InsertCommand for
            ' added rows, UpdateCommand for modified rows and DeleteCommand for deleted rows.
            ' Unchanged rows are skipped, and the result is the count of rows written.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Saves only the given rows with the same per-state commands. Callers can order saves,
            ' such as deleted rows before added ones, by calling it once per group.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
