Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''T保証人 のためのテーブル アダプター
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T保証人TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Adapter that holds the table mapping and the DELETE, INSERT and UPDATE commands; it
        ''' stays Nothing until the Adapter property first runs InitAdapter, and Fill later assigns
        ''' its SelectCommand. WithEvents lets handlers in this class subscribe to its events.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' One connection shared by every command this class builds; InitConnection creates it on
        ''' first read of Connection. Nothing here opens it: SqlDataAdapter opens a closed
        ''' connection for the length of Fill or Update and closes it again, and leaves an already
        ''' open one open.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Nothing unless a caller sets Transaction; the setter is the only place that copies this
        ''' value onto the commands.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Built by InitCommandCollection as a one-element array whose slot 0 holds the SELECT that
        ''' Fill uses as the adapter's SelectCommand.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Decides whether Fill empties the target table before loading; the constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With the default of True, each Fill replaces the table's rows with a fresh copy
            ' rather than adding to the rows already there.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation: the first read builds the mapping and all three write commands,
                ' and through InitAdapter's reads of Me.Connection it also creates the connection
                ' if none exists yet.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' A connection given through the setter is kept as is; only when none has been set
                ' does InitConnection build one from the stored connection string.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter or CommandCollection is touched. Those reads
                ' may run InitAdapter or InitCommandCollection, which read Me.Connection, so this
                ' order lets newly built commands pick up the new connection rather than create a
                ' default one.
                Me._connection = value
                ' Commands that already exist carry their own Connection reference, so each one is
                ' pointed at the new value explicitly.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The loop also covers the SELECT in slot 0, the same object Fill assigns as
                ' SelectCommand, so reads and writes end up on one connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Reading CommandCollection and Adapter here builds any command that does not
                ' exist yet, so all of them receive the value. Setting Nothing detaches every
                ' command from the transaction. SqlClient rejects running a command on a
                ' connection with a pending local transaction unless the command's Transaction is
                ' that transaction, so this setter keeps them matched.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The adapter's write commands get the same transaction, so a later Update call
                ' runs its INSERT, UPDATE and DELETE statements inside it.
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
                ' Created once and then reused, so settings applied to these commands through
                ' Connection or Transaction persist across calls.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Tables loaded by Fill are named "Table" by SqlDataAdapter by default; mapping that
            ' name to "T保証人" lets Fill and Update resolve the typed table. Each column is mapped
            ' to the same name on both sides.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T保証人"
            tableMapping.ColumnMappings.Add("保証人コード", "保証人コード")
            tableMapping.ColumnMappings.Add("保証人名", "保証人名")
            tableMapping.ColumnMappings.Add("保証人フリガナ", "保証人フリガナ")
            tableMapping.ColumnMappings.Add("保証人敬称", "保証人敬称")
            tableMapping.ColumnMappings.Add("保証人郵便番号", "保証人郵便番号")
            tableMapping.ColumnMappings.Add("保証人住所１", "保証人住所１")
            tableMapping.ColumnMappings.Add("保証人住所２", "保証人住所２")
            tableMapping.ColumnMappings.Add("保証人電話番号１", "保証人電話番号１")
            tableMapping.ColumnMappings.Add("保証人電話番号２", "保証人電話番号２")
            tableMapping.ColumnMappings.Add("保証人勤務先名", "保証人勤務先名")
            tableMapping.ColumnMappings.Add("保証人勤務先郵便番号", "保証人勤務先郵便番号")
            tableMapping.ColumnMappings.Add("保証人勤務先住所１", "保証人勤務先住所１")
            tableMapping.ColumnMappings.Add("保証人勤務先住所２", "保証人勤務先住所２")
            tableMapping.ColumnMappings.Add("保証人勤務先電話番号", "保証人勤務先電話番号")
            tableMapping.ColumnMappings.Add("保証人摘要", "保証人摘要")
            tableMapping.ColumnMappings.Add("入力日", "入力日")
            ' The mapping is registered on the adapter before any command is built; Fill and
            ' Update look it up on every call.
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deletion matches on the key column alone, so the values in the other columns do not
            ' affect which row is removed.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T保証人] WHERE ([保証人コード] = @Original_保証人コード)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' DataRowVersion.Original binds the key value as it was when the row was loaded. A row
            ' whose 保証人コード was edited and then deleted still removes the row stored under its old
            ' key. Size 0 lets SqlClient take the size from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_保証人コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Two statements sent as one batch, separated by CR LF: the INSERT, then a SELECT of
            ' the row it just wrote, looked up by the new key. With the adapter's default
            ' UpdatedRowSource, the returned row is written back into the DataRow, so values the
            ' server changes or supplies appear in the table after Update.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T保証人] ([保証人コード], [保証人名], [保証人フリガナ], [保証人敬称], [保証人郵便番号], [保証人住所１], [保証人住"& _ 
                "所２], [保証人電話番号１], [保証人電話番号２], [保証人勤務先名], [保証人勤務先郵便番号], [保証人勤務先住所１], [保証人勤務先住所２], [保証人勤務先電話番"& _ 
                "号], [保証人摘要], [入力日]) VALUES (@保証人コード, @保証人名, @保証人フリガナ, @保証人敬称, @保証人郵便番号, @保証人住所１, @保証人住所２, "& _ 
                "@保証人電話番号１, @保証人電話番号２, @保証人勤務先名, @保証人勤務先郵便番号, @保証人勤務先住所１, @保証人勤務先住所２, @保証人勤務先電話番号, @保証人摘要, "& _ 
                "@入力日);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 保証人コード, 保証人名, 保証人フリガナ, 保証人敬称, 保証人郵便番号, 保証人住所１, 保証人住所２, 保証人電話番号１, 保証人電話番号２, 保証人勤務先名,"& _ 
                " 保証人勤務先郵便番号, 保証人勤務先住所１, 保証人勤務先住所２, 保証人勤務先電話番号, 保証人摘要, 入力日 FROM T保証人 WHERE (保証人コード = @保証人コー"& _ 
                "ド)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters bind the Current version of each column by source column name;
            ' they are bound by name, not by position in the statement.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人敬称", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人敬称", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人電話番号１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人電話番号１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人電話番号２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人電話番号２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人摘要", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人摘要", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' 入力日 is the only DateTime parameter; every other column is sent as NVarChar.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入力日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET includes the key itself while WHERE uses the original key, so the key can
            ' change. Example: a row loaded with 保証人コード "A" and edited to "B" gets
            ' @Original_保証人コード = "A", which finds the stored row, and @保証人コード = "B", which is
            ' written and then used by the trailing SELECT to re-read the row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T保証人] SET [保証人コード] = @保証人コード, [保証人名] = @保証人名, [保証人フリガナ] = @保証人フリガナ, [保証人敬称] "& _ 
                "= @保証人敬称, [保証人郵便番号] = @保証人郵便番号, [保証人住所１] = @保証人住所１, [保証人住所２] = @保証人住所２, [保証人電話番号１] = @保証人電"& _ 
                "話番号１, [保証人電話番号２] = @保証人電話番号２, [保証人勤務先名] = @保証人勤務先名, [保証人勤務先郵便番号] = @保証人勤務先郵便番号, [保証人勤務先住所１"& _ 
                "] = @保証人勤務先住所１, [保証人勤務先住所２] = @保証人勤務先住所２, [保証人勤務先電話番号] = @保証人勤務先電話番号, [保証人摘要] = @保証人摘要, [入"& _ 
                "力日] = @入力日 WHERE ([保証人コード] = @Original_保証人コード);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 保証人コード, 保証人名, 保証人フリガナ, 保証人敬称, 保証人郵便番号, 保証人住所１, 保証人住所２, 保証人電話番号１, 保証人電話番号２, 保証人勤務先名,"& _ 
                " 保証人勤務先郵便番号, 保証人勤務先住所１, 保証人勤務先住所２, 保証人勤務先電話番号, 保証人摘要, 入力日 FROM T保証人 WHERE (保証人コード = @保証人コー"& _ 
                "ド)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人コード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人敬称", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人敬称", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人電話番号１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人電話番号１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人電話番号２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人電話番号２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人勤務先電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人勤務先電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保証人摘要", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人摘要", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入力日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入力日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Added after the Current-version parameters; its position does not matter because
            ' SqlClient matches parameters to the statement by name.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_保証人コード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保証人コード", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only constructed and given its connection string here; opening it
            ' is left to the adapter.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the 0 is the upper bound, so this array has exactly one element,
            ' index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' No WHERE clause, so Fill loads every row of the table. The column list matches the
            ' table mapping, so each result column lands in the typed column of the same name.
            Me._commandCollection(0).CommandText = "SELECT 保証人コード, 保証人名, 保証人フリガナ, 保証人敬称, 保証人郵便番号, 保証人住所１, 保証人住所２, 保証人電話番号１, 保証人電話番号２, 保証人勤務先名,"& _ 
                " 保証人勤務先郵便番号, 保証人勤務先住所１, 保証人勤務先住所２, 保証人勤務先電話番号, 保証人摘要, 入力日 FROM dbo.T保証人"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T保証人DataTable) As Integer
            ' Assigned again on every call, so the adapter always reads with the shared command in
            ' slot 0, which carries whatever connection and transaction were last set.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False, existing rows are kept; if the table has a primary
            ' key, incoming rows with a matching key overwrite those rows instead of being added
            ' again.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The result is the number of rows added or refreshed by the adapter, so an empty
            ' table in the database gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T保証人DataTable) As Integer
            ' Each changed row is sent with the command that matches its state: Added uses the
            ' INSERT, Modified the UPDATE and Deleted the DELETE, and Unchanged rows are skipped.
            ' The result counts rows successfully written. By default, a statement that affects
            ' zero rows, for example a DELETE whose key is already gone, stops the call with a
            ' DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Uses the same command routing as the table overload but only for the rows passed in,
            ' so a caller can write a selection of changes; an empty array returns 0 without
            ' touching the database.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
