Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''Tその他コンボ のためのテーブル アダプター
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Tその他コンボTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first use by the Adapter property. It is declared WithEvents, so its
        ''' RowUpdating and RowUpdated events can be handled in this class through Handles clauses.
        ''' It carries the insert, update and delete commands, while the select command is attached
        ''' only when Fill runs.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Every command this class builds shares this connection. InitConnection creates it lazily
        ''' from the application settings, or the Connection setter replaces it and pushes the new
        ''' object onto each existing command.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' The value is only stored here. The Transaction setter copies it onto every command so
        ''' that Fill and both Update overloads run inside it. Nothing in this class begins, commits
        ''' or rolls it back.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the select commands that Fill uses. InitCommandCollection creates it with exactly
        ''' one entry, so index 0 is the only valid slot.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Fill reads this to decide whether the target table is emptied before new rows are
        ''' loaded.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so each Fill call replaces the table's contents instead of merging
            ' into them, unless a caller turns this off.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read of Adapter builds the mappings and the three change commands.
                ' InitAdapter itself reads Connection, so a connection assigned beforehand is the
                ' one those commands receive.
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
                ' On first read, a connection is created from the settings and returned unopened.
                ' The data adapter opens and closes it around Fill and Update whenever it finds it
                ' closed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before the Adapter property is touched. If that touch is what
                ' first builds the adapter, InitAdapter reads Connection and already hands the new
                ' value to the commands it creates, and the assignments below then repeat it.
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
                ' The select commands are updated too. Reading CommandCollection here builds it
                ' first if needed, so after this setter the select used by Fill and the three
                ' commands used by Update all share one connection.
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
                ' A SqlCommand runs only when its Transaction belongs to its own Connection. A
                ' caller should therefore set Connection to the transaction's connection before
                ' setting this property, because this setter changes transactions only, never
                ' connections. Assigning Nothing detaches every command from any transaction.
                Me._transaction = value
                Dim i As Integer = 0
                ' Entries need no null check, because InitCommandCollection fills the single slot
                ' when it builds the array.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds it on demand, so the delete, insert and update commands
                ' exist by this point and each one that is present receives the same transaction
                ' as the select command.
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
                ' Built lazily on first read, which comes from Fill, from the Connection setter or
                ' from the Transaction setter, whichever runs first.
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
                ' When this is False, Fill adds to the rows the table already holds. If the table
                ' defines a primary key, an incoming row whose key matches an existing row
                ' refreshes that row; otherwise incoming rows are appended as new rows.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter with its column mappings and its delete, insert and update
            ' commands. No select command is assigned here, which is why Fill assigns
            ' CommandCollection(0) to SelectCommand before each load.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the adapter's default name for the first result set of a query, and this
            ' mapping links that result set to the data table Tその他コンボ.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Tその他コンボ"
            ' Each column maps to a column of the same name, so the mappings rename nothing. They
            ' list the 22 columns the data table expects: 連番 first, then the 21 columns that the
            ' insert and update commands write.
            tableMapping.ColumnMappings.Add("連番", "連番")
            tableMapping.ColumnMappings.Add("持参振込別", "持参振込別")
            tableMapping.ColumnMappings.Add("入金科目", "入金科目")
            tableMapping.ColumnMappings.Add("顛末", "顛末")
            tableMapping.ColumnMappings.Add("銀行名", "銀行名")
            tableMapping.ColumnMappings.Add("支店名", "支店名")
            tableMapping.ColumnMappings.Add("口座名義", "口座名義")
            tableMapping.ColumnMappings.Add("フリガナ", "フリガナ")
            tableMapping.ColumnMappings.Add("口座種別", "口座種別")
            tableMapping.ColumnMappings.Add("口座番号", "口座番号")
            tableMapping.ColumnMappings.Add("保険者", "保険者")
            tableMapping.ColumnMappings.Add("修理業者名", "修理業者名")
            tableMapping.ColumnMappings.Add("管理の委託先", "管理の委託先")
            tableMapping.ColumnMappings.Add("管理の委託先郵便番号", "管理の委託先郵便番号")
            tableMapping.ColumnMappings.Add("管理の委託先住所１", "管理の委託先住所１")
            tableMapping.ColumnMappings.Add("管理の委託先住所２", "管理の委託先住所２")
            tableMapping.ColumnMappings.Add("管理の委託先電話番号", "管理の委託先電話番号")
            tableMapping.ColumnMappings.Add("共同仲介者商号", "共同仲介者商号")
            tableMapping.ColumnMappings.Add("共同仲介者代表者氏名", "共同仲介者代表者氏名")
            tableMapping.ColumnMappings.Add("共同仲介者電話番号", "共同仲介者電話番号")
            tableMapping.ColumnMappings.Add("入退去時費用", "入退去時費用")
            tableMapping.ColumnMappings.Add("支払費目", "支払費目")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete matches on 連番 alone, so a row is removed whatever its other columns now
            ' hold in the database. If no row matches, the adapter reports a concurrency violation
            ' for that row because zero rows were affected.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Tその他コンボ] WHERE ([連番] = @Original_連番)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' DataRowVersion.Original makes the parameter read 連番 as it was when the row was
            ' loaded, and that is the only version a deleted DataRow still carries.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_連番", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "連番", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert sends the 21 NVarChar columns and leaves 連番 out of the column list, so
            ' the value for the new row comes from the database and is read back by the statement
            ' that follows.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' One command carries two statements: the INSERT, then a SELECT filtered on
            ' SCOPE_IDENTITY(), which returns the identity value produced by that INSERT in the
            ' same scope. Because a SqlCommand's UpdatedRowSource defaults to Both, the adapter
            ' copies the returned row back into the DataRow, so an added row holds its
            ' database-assigned 連番 after Update.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Tその他コンボ] ([持参振込別], [入金科目], [顛末], [銀行名], [支店名], [口座名義], [フリガナ], [口座種別], "& _ 
                "[口座番号], [保険者], [修理業者名], [管理の委託先], [管理の委託先郵便番号], [管理の委託先住所１], [管理の委託先住所２], [管理の委託先電話番号], [共"& _ 
                "同仲介者商号], [共同仲介者代表者氏名], [共同仲介者電話番号], [入退去時費用], [支払費目]) VALUES (@持参振込別, @入金科目, @顛末, @銀行名, @支"& _ 
                "店名, @口座名義, @フリガナ, @口座種別, @口座番号, @保険者, @修理業者名, @管理の委託先, @管理の委託先郵便番号, @管理の委託先住所１, @管理の委託先住所２"& _ 
                ", @管理の委託先電話番号, @共同仲介者商号, @共同仲介者代表者氏名, @共同仲介者電話番号, @入退去時費用, @支払費目);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 連番, 持参振込別, 入金科目, 顛末, 銀行名, 支店名, 口座名義, フリガナ, 口座種別, 口座番号, 保険者, 修理業者名, 管理の委託先, 管理の委託先郵便"& _ 
                "番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先電話番号, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者電話番号, 入退去時費用, 支払費目 FROM Tそ"& _ 
                "の他コンボ WHERE (連番 = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter reads the Current version of its same-named source column. A size of
            ' 0 lets SqlClient size the NVarChar value from its actual length, and a DBNull cell
            ' is sent as NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@持参振込別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "持参振込別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入金科目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入金科目", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@顛末", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "顛末", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座種別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座種別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保険者", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保険者", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@修理業者名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "修理業者名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@共同仲介者商号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "共同仲介者商号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@共同仲介者代表者氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "共同仲介者代表者氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@共同仲介者電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "共同仲介者電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入退去時費用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入退去時費用", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支払費目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支払費目", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update writes all 21 editable columns whether or not each one changed, and it
            ' locates the row only by its original 連番.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' As with the insert, a SELECT follows the UPDATE in the same command and returns the
            ' saved row. The adapter copies that row back into the DataRow, so the local row
            ' matches what the table now holds.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Tその他コンボ] SET [持参振込別] = @持参振込別, [入金科目] = @入金科目, [顛末] = @顛末, [銀行名] = @銀行名, [支店"& _ 
                "名] = @支店名, [口座名義] = @口座名義, [フリガナ] = @フリガナ, [口座種別] = @口座種別, [口座番号] = @口座番号, [保険者] = @保険者, ["& _ 
                "修理業者名] = @修理業者名, [管理の委託先] = @管理の委託先, [管理の委託先郵便番号] = @管理の委託先郵便番号, [管理の委託先住所１] = @管理の委託先住所１,"& _ 
                " [管理の委託先住所２] = @管理の委託先住所２, [管理の委託先電話番号] = @管理の委託先電話番号, [共同仲介者商号] = @共同仲介者商号, [共同仲介者代表者氏名] "& _ 
                "= @共同仲介者代表者氏名, [共同仲介者電話番号] = @共同仲介者電話番号, [入退去時費用] = @入退去時費用, [支払費目] = @支払費目 WHERE ([連番] = "& _ 
                "@Original_連番);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 連番, 持参振込別, 入金科目, 顛末, 銀行名, 支店名, 口座名義, フリガナ, 口座種別, 口座番号, 保険者, 修理業者名, 管理の委託先, 管理の委託先郵便"& _ 
                "番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先電話番号, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者電話番号, 入退去時費用, 支払費目 FROM Tそ"& _ 
                "の他コンボ WHERE (連番 = @連番)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@持参振込別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "持参振込別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入金科目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入金科目", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@顛末", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "顛末", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座種別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座種別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@保険者", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "保険者", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@修理業者名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "修理業者名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管理の委託先電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管理の委託先電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@共同仲介者商号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "共同仲介者商号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@共同仲介者代表者氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "共同仲介者代表者氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@共同仲介者電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "共同仲介者電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@入退去時費用", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "入退去時費用", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支払費目", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "支払費目", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Original_連番 reads the Original version, so the WHERE finds the row by the key it
            ' had when loaded. A modified row keeps both versions until its changes are accepted.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_連番", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "連番", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @連番 reads the Current version and feeds only the trailing SELECT. The SET list never
            ' writes 連番, so both parameters normally carry the same number: a row loaded with 連番 =
            ' 7 is updated WHERE 連番 = 7 and re-read WHERE 連番 = 7.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@連番", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "連番", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' Builds an unopened connection. The string is read from the application settings only
            ' at this moment, so a setting changed afterwards does not reach the connection
            ' already created.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' VB array bounds are upper bounds, so (0) creates a one-element array whose only
            ' slot, index 0, holds the select that Fill uses.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects all 22 mapped columns with no WHERE clause, so Fill always loads every row
            ' of the database table.
            Me._commandCollection(0).CommandText = "SELECT 連番, 持参振込別, 入金科目, 顛末, 銀行名, 支店名, 口座名義, フリガナ, 口座種別, 口座番号, 保険者, 修理業者名, 管理の委託先, 管理の委託先郵便"& _ 
                "番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先電話番号, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者電話番号, 入退去時費用, 支払費目 FROM db"& _ 
                "o.Tその他コンボ"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Tその他コンボDataTable) As Integer
            ' The select command is attached on every call because InitAdapter never sets
            ' SelectCommand. This also restores CommandCollection(0) if something else had
            ' replaced the adapter's select command in between.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With the default True, rows already in the table are discarded first, including any
            ' unsaved edits, so pending changes must be sent with Update before refilling. A
            ' Nothing table fails at this call.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards,
            ' leaving an already open connection open. The result is the number of rows added or
            ' refreshed in the table, for example 0 when the database table is empty.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Tその他コンボDataTable) As Integer
            ' Sends each Added row through InsertCommand, each Modified row through UpdateCommand
            ' and each Deleted row through DeleteCommand, and skips unchanged rows. Rows that
            ' succeed have their changes accepted, and the return value counts them. A row that
            ' affects zero rows raises a concurrency exception and stops the remaining rows. Rows
            ' already sent stay written unless they ran inside a transaction set through
            ' Transaction that the caller rolls back.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Does the same work for a chosen set of rows, for example only the rows a user
            ' edited. The rows must carry the columns named in the command parameters. An empty
            ' array returns 0 without touching the database.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
