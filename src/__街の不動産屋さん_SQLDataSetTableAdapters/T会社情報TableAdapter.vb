Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''T会社情報 のためのテーブル アダプター
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class T会社情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. It holds the INSERT, UPDATE and DELETE
        ''' commands for T会社情報, and Fill gives it its SELECT command each time it runs.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection that every command of this adapter uses. It is built on first read of
        ''' the Connection property, and the Connection setter points every command at a
        ''' replacement.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' The transaction that the Transaction setter copies onto every command. It stays Nothing
        ''' until a caller sets it, and it only takes effect if it belongs to the same connection
        ''' the commands use.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' The query commands, built on first use by InitCommandCollection. The array has a single
        ''' slot, index 0, which holds the whole-table SELECT that Fill runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. Fill reads it to decide whether to empty the target
        ''' table before loading.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' Runs the Component constructor before any of this class's own setup.
            MyBase.New
            ' Defaults to clearing, so a plain Fill replaces the table's contents rather than
            ' merging new rows into rows that are already there.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation: the first read builds the adapter, and with it the DELETE, INSERT
                ' and UPDATE commands; every later read returns that same instance. Reading this
                ' property can therefore also create the connection, because InitAdapter reads
                ' Connection.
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
                ' The connection is created on first read from the application settings and is not
                ' opened here. The adapter's Fill and Update open a closed connection for the call
                ' and close it again afterwards.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter is touched, and that order matters. If the
                ' adapter does not exist yet, reading Adapter on the next line runs InitAdapter,
                ' which reads Connection and so picks up the new value instead of building a
                ' connection from the settings.
                Me._connection = value
                ' The three data-change commands each keep their own Connection reference, so each
                ' one is repointed separately. Otherwise Update would keep running against the old
                ' connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The query commands also need the new connection. Reading CommandCollection
                ' builds the array first if needed, so every slot gets the value; Fill later hands
                ' slot 0 to the adapter as its SELECT command.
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
                ' The value is stored first and then pushed onto every command. Passing Nothing
                ' takes all commands out of the transaction again. SqlClient refuses to run a
                ' command whose transaction belongs to a different connection, so Connection
                ' should be set before this.
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    ' No null check is needed here, because InitCommandCollection fills every slot
                    ' of the array it creates.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter creates the adapter if it does not exist yet, so setting a
                ' transaction before any Fill or Update still reaches the DELETE, INSERT and
                ' UPDATE commands.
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
                ' The query array is built on first use and reused afterwards. This lets the
                ' Connection and Transaction setters loop over it before Fill has ever run.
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
                ' Read by Fill on every call, so changing the value affects only the next Fill.
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter in three steps: a table mapping, then a DELETE and an INSERT
            ' command, then an UPDATE command. All three commands share the connection from the
            ' Connection property, and each parameter gets its value from the row column named in
            ' its SourceColumn.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives the first result set of a query, so this
            ' mapping sends the SELECT results into the T会社情報 DataTable.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "T会社情報"
            ' All 35 column mappings pair each source column with a DataTable column of the same
            ' name, so no column is renamed. A column that the SELECT returns but that is missing
            ' from this list is not covered by the mapping, so keep this list in step with the
            ' SELECT lists below.
            tableMapping.ColumnMappings.Add("会社名", "会社名")
            tableMapping.ColumnMappings.Add("郵便番号", "郵便番号")
            tableMapping.ColumnMappings.Add("住所１", "住所１")
            tableMapping.ColumnMappings.Add("住所２", "住所２")
            tableMapping.ColumnMappings.Add("代表者氏名", "代表者氏名")
            tableMapping.ColumnMappings.Add("電話番号", "電話番号")
            tableMapping.ColumnMappings.Add("ＦＡＸ", "ＦＡＸ")
            tableMapping.ColumnMappings.Add("Ｅ－Ｍａｉｌ", "Ｅ－Ｍａｉｌ")
            tableMapping.ColumnMappings.Add("都道府県", "都道府県")
            tableMapping.ColumnMappings.Add("管轄", "管轄")
            tableMapping.ColumnMappings.Add("登録番号", "登録番号")
            tableMapping.ColumnMappings.Add("更新回数", "更新回数")
            tableMapping.ColumnMappings.Add("登録年月日", "登録年月日")
            tableMapping.ColumnMappings.Add("有効期限年月日", "有効期限年月日")
            tableMapping.ColumnMappings.Add("主たる事務所の所在地", "主たる事務所の所在地")
            tableMapping.ColumnMappings.Add("銀行名", "銀行名")
            tableMapping.ColumnMappings.Add("銀行支店名", "銀行支店名")
            tableMapping.ColumnMappings.Add("口座種別", "口座種別")
            tableMapping.ColumnMappings.Add("口座番号", "口座番号")
            tableMapping.ColumnMappings.Add("口座名義", "口座名義")
            tableMapping.ColumnMappings.Add("口座名義フリガナ", "口座名義フリガナ")
            tableMapping.ColumnMappings.Add("メール署名", "メール署名")
            tableMapping.ColumnMappings.Add("画像フォルダパス", "画像フォルダパス")
            tableMapping.ColumnMappings.Add("画像フォルダパス２", "画像フォルダパス２")
            tableMapping.ColumnMappings.Add("画像フォルダパス３", "画像フォルダパス３")
            tableMapping.ColumnMappings.Add("画像フォルダパス４", "画像フォルダパス４")
            tableMapping.ColumnMappings.Add("ＰＤＦフォルダパス", "ＰＤＦフォルダパス")
            tableMapping.ColumnMappings.Add("宅地建物取引業保証協会の名称及び所在地", "宅地建物取引業保証協会の名称及び所在地")
            tableMapping.ColumnMappings.Add("所属地方本部の名前及び所在地", "所属地方本部の名前及び所在地")
            tableMapping.ColumnMappings.Add("弁済業務保証金の供託所及び所在地", "弁済業務保証金の供託所及び所在地")
            tableMapping.ColumnMappings.Add("ブラウザコード", "ブラウザコード")
            tableMapping.ColumnMappings.Add("接続文字列", "接続文字列")
            tableMapping.ColumnMappings.Add("全面表示", "全面表示")
            tableMapping.ColumnMappings.Add("プロダクトキー", "プロダクトキー")
            tableMapping.ColumnMappings.Add("SSMSパス", "SSMSパス")
            ' Registering the mapping is what links the adapter's default source table to T会社情報
            ' for both Fill and Update.
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Connection here creates the connection from the settings if neither the
            ' getter nor the setter has run yet.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Deleted rows are matched on 会社名 alone. No other column is compared, so a row is
            ' deleted even if other columns changed in the database after it was loaded. If no row
            ' matches, zero rows are affected, which the adapter reports as a concurrency error.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[T会社情報] WHERE ([会社名] = @Original_会社名)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Takes the row's Original version of 会社名, meaning the value loaded from the database,
            ' because a deleted row's current values can no longer be read. A size of 0 lets
            ' SqlClient work out the length from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' After the INSERT, the trailing SELECT reads the stored row back by @会社名. The adapter
            ' copies that result into the DataRow, so values the database itself assigns, such as
            ' column defaults, show up in the DataTable without a new Fill.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[T会社情報] ([会社名], [郵便番号], [住所１], [住所２], [代表者氏名], [電話番号], [ＦＡＸ], [Ｅ－Ｍａｉｌ], "& _ 
                "[都道府県], [管轄], [登録番号], [更新回数], [登録年月日], [有効期限年月日], [主たる事務所の所在地], [銀行名], [銀行支店名], [口座種別], [口"& _ 
                "座番号], [口座名義], [口座名義フリガナ], [メール署名], [画像フォルダパス], [画像フォルダパス２], [画像フォルダパス３], [画像フォルダパス４], [ＰＤＦ"& _ 
                "フォルダパス], [宅地建物取引業保証協会の名称及び所在地], [所属地方本部の名前及び所在地], [弁済業務保証金の供託所及び所在地], [ブラウザコード], [接続文字列], "& _ 
                "[全面表示], [プロダクトキー], [SSMSパス]) VALUES (@会社名, @郵便番号, @住所１, @住所２, @代表者氏名, @電話番号, @ＦＡＸ, @Ｅ_Ｍａｉｌ"& _ 
                ", @都道府県, @管轄, @登録番号, @更新回数, @登録年月日, @有効期限年月日, @主たる事務所の所在地, @銀行名, @銀行支店名, @口座種別, @口座番号, @口座"& _ 
                "名義, @口座名義フリガナ, @メール署名, @画像フォルダパス, @画像フォルダパス２, @画像フォルダパス３, @画像フォルダパス４, @ＰＤＦフォルダパス, @宅地建物取引業"& _ 
                "保証協会の名称及び所在地, @所属地方本部の名前及び所在地, @弁済業務保証金の供託所及び所在地, @ブラウザコード, @接続文字列, @全面表示, @プロダクトキー, @SSMS"& _ 
                "パス);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 会社名, 郵便番号, 住所１, 住所２, 代表者氏名, 電話番号, ＦＡＸ, [Ｅ－Ｍａｉｌ], 都道府県, 管轄, 登録番号, 更新回数, 登録年月日, 有効期限年"& _ 
                "月日, 主たる事務所の所在地, 銀行名, 銀行支店名, 口座種別, 口座番号, 口座名義, 口座名義フリガナ, メール署名, 画像フォルダパス, 画像フォルダパス２, 画像フォルダ"& _ 
                "パス３, 画像フォルダパス４, ＰＤＦフォルダパス, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, ブラウザコード,"& _ 
                " 接続文字列, 全面表示, プロダクトキー, SSMSパス FROM T会社情報 WHERE (会社名 = @会社名)"
            ' Marks the text as a batch of SQL statements rather than the name of a stored
            ' procedure.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Every INSERT parameter follows this pattern: input direction, size inferred from the
            ' value, and the row's Current version of the column named in SourceColumn. That is
            ' the value the user has edited, not the one originally loaded. A DBNull in the row is
            ' sent as SQL NULL.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表者氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表者氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ＦＡＸ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ＦＡＸ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The parameter name uses an underscore while the column name keeps the full-width
            ' dash. The adapter matches values by SourceColumn, not by parameter name, so the two
            ' names do not need to agree. Only the name in the SQL text has to match the parameter
            ' name.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ｅ_Ｍａｉｌ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ｅ－Ｍａｉｌ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@都道府県", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管轄", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管轄", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@登録番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "登録番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Sent as NVarChar rather than as a number, so whatever the row holds for this column
            ' is passed as text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@更新回数", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "更新回数", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Both date columns are sent as SqlDbType.DateTime. A value outside the SQL datetime
            ' range, such as DateTime.MinValue, makes the command fail when it runs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@登録年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "登録年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@有効期限年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "有効期限年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@主たる事務所の所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "主たる事務所の所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行支店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座種別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座種別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@メール署名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "メール署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ＰＤＦフォルダパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ＰＤＦフォルダパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@宅地建物取引業保証協会の名称及び所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "宅地建物取引業保証協会の名称及び所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@所属地方本部の名前及び所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "所属地方本部の名前及び所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@弁済業務保証金の供託所及び所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "弁済業務保証金の供託所及び所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ブラウザコード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ブラウザコード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@接続文字列", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "接続文字列", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Sent as Bit: a Boolean column in the row becomes 0 or 1.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@全面表示", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "全面表示", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@プロダクトキー", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "プロダクトキー", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSMSパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMSパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Like the other commands, this one shares the single connection, so the Connection
            ' and Transaction setters can keep all of them in step.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' 会社名 appears both in SET, with the new value, and in WHERE, with the original value
            ' through @Original_会社名. A row can therefore be renamed. The trailing SELECT then
            ' searches by the new @会社名, which is how it finds the renamed row and copies the
            ' stored values back into the DataRow.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[T会社情報] SET [会社名] = @会社名, [郵便番号] = @郵便番号, [住所１] = @住所１, [住所２] = @住所２, [代表者氏名]"& _ 
                " = @代表者氏名, [電話番号] = @電話番号, [ＦＡＸ] = @ＦＡＸ, [Ｅ－Ｍａｉｌ] = @Ｅ_Ｍａｉｌ, [都道府県] = @都道府県, [管轄] = @管轄, ["& _ 
                "登録番号] = @登録番号, [更新回数] = @更新回数, [登録年月日] = @登録年月日, [有効期限年月日] = @有効期限年月日, [主たる事務所の所在地] = @主たる"& _ 
                "事務所の所在地, [銀行名] = @銀行名, [銀行支店名] = @銀行支店名, [口座種別] = @口座種別, [口座番号] = @口座番号, [口座名義] = @口座名義, ["& _ 
                "口座名義フリガナ] = @口座名義フリガナ, [メール署名] = @メール署名, [画像フォルダパス] = @画像フォルダパス, [画像フォルダパス２] = @画像フォルダパス２,"& _ 
                " [画像フォルダパス３] = @画像フォルダパス３, [画像フォルダパス４] = @画像フォルダパス４, [ＰＤＦフォルダパス] = @ＰＤＦフォルダパス, [宅地建物取引業保証協"& _ 
                "会の名称及び所在地] = @宅地建物取引業保証協会の名称及び所在地, [所属地方本部の名前及び所在地] = @所属地方本部の名前及び所在地, [弁済業務保証金の供託所及び所在地] "& _ 
                "= @弁済業務保証金の供託所及び所在地, [ブラウザコード] = @ブラウザコード, [接続文字列] = @接続文字列, [全面表示] = @全面表示, [プロダクトキー] = @"& _ 
                "プロダクトキー, [SSMSパス] = @SSMSパス WHERE ([会社名] = @Original_会社名);"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT 会社名, 郵便番号, 住所１, 住所２, 代表者氏名, 電話番号, ＦＡＸ, [Ｅ－Ｍａｉｌ], 都道府県, 管轄, 登録番号, 更新回数, 登録年月日, 有効期限年"& _ 
                "月日, 主たる事務所の所在地, 銀行名, 銀行支店名, 口座種別, 口座番号, 口座名義, 口座名義フリガナ, メール署名, 画像フォルダパス, 画像フォルダパス２, 画像フォルダ"& _ 
                "パス３, 画像フォルダパス４, ＰＤＦフォルダパス, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, ブラウザコード,"& _ 
                " 接続文字列, 全面表示, プロダクトキー, SSMSパス FROM T会社情報 WHERE (会社名 = @会社名)"
            ' A batch of SQL text like the INSERT: the UPDATE and its refresh SELECT run in one
            ' round trip.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The UPDATE binds the same 35 Current-version parameters as the INSERT, plus one
            ' extra parameter at the end. Keep both lists and both SQL texts in step when a column
            ' is added or removed.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵便番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所１", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "住所２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代表者氏名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "代表者氏名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ＦＡＸ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ＦＡＸ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ｅ_Ｍａｉｌ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ｅ－Ｍａｉｌ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@都道府県", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@管轄", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "管轄", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@登録番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "登録番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@更新回数", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "更新回数", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@登録年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "登録年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@有効期限年月日", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "有効期限年月日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@主たる事務所の所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "主たる事務所の所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@銀行支店名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "銀行支店名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座種別", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座種別", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座番号", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@口座名義フリガナ", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "口座名義フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@メール署名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "メール署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス２", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス３", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス３", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@画像フォルダパス４", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "画像フォルダパス４", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ＰＤＦフォルダパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ＰＤＦフォルダパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@宅地建物取引業保証協会の名称及び所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "宅地建物取引業保証協会の名称及び所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@所属地方本部の名前及び所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "所属地方本部の名前及び所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@弁済業務保証金の供託所及び所在地", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "弁済業務保証金の供託所及び所在地", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ブラウザコード", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ブラウザコード", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@接続文字列", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "接続文字列", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@全面表示", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "全面表示", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@プロダクトキー", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "プロダクトキー", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SSMSパス", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SSMSパス", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Binds the Original version of 会社名 for the WHERE clause, so the row is found even
            ' when the edit changed the company name. The parameter is added last, but SqlClient
            ' binds by name, so its position does not matter.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_会社名", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "会社名", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' Creates the connection without opening it. Only the connection string from the
            ' application settings is applied here.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array with upper bound 0 holds exactly one command.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads every row of the table with no filter. Its column list is the same as the
            ' refresh SELECTs after INSERT and UPDATE, so loading rows and refreshing rows fill
            ' the same 35 columns.
            Me._commandCollection(0).CommandText = "SELECT 会社名, 郵便番号, 住所１, 住所２, 代表者氏名, 電話番号, ＦＡＸ, [Ｅ－Ｍａｉｌ], 都道府県, 管轄, 登録番号, 更新回数, 登録年月日, 有効期限年"& _ 
                "月日, 主たる事務所の所在地, 銀行名, 銀行支店名, 口座種別, 口座番号, 口座名義, 口座名義フリガナ, メール署名, 画像フォルダパス, 画像フォルダパス２, 画像フォルダ"& _ 
                "パス３, 画像フォルダパス４, ＰＤＦフォルダパス, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, ブラウザコード,"& _ 
                " 接続文字列, 全面表示, プロダクトキー, SSMSパス FROM dbo.T会社情報"
            ' Plain SQL text, not a stored procedure name.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T会社情報DataTable) As Integer
            ' The select command is handed to the adapter again on each call, so Fill always runs
            ' slot 0 of the query array, with whatever connection and transaction were last set on
            ' it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is True, the table is emptied first, so its rows match the
            ' database afterwards. When it is False, loaded rows are added to the existing ones;
            ' rows are refreshed instead of duplicated only if the DataTable has a primary key
            ' that matches.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards. The
            ' return value is the number of rows added or refreshed: 0 for an empty table, 3 when
            ' the table holds three companies.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T会社情報DataTable) As Integer
            ' Sends the table's pending changes row by row. Added rows go through the INSERT,
            ' Modified rows through the UPDATE and Deleted rows through the DELETE; unchanged rows
            ' are skipped. Each row that succeeds is accepted, and the return value counts the
            ' affected rows. If an UPDATE or DELETE affects no row, the adapter raises a
            ' concurrency exception and stops.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Same per-row handling as the table overload, but only for the rows passed in. Those
            ' rows must come from a table that matches the T会社情報 mapping. Passing an empty array
            ' sends nothing and returns 0.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
