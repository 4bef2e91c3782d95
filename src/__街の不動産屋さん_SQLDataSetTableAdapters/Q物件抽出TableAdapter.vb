Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''Q物件抽出 のためのテーブル アダプター
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q物件抽出TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter by InitAdapter and holds the single table mapping. Fill
        ''' attaches the select command to it on every call. Declared WithEvents so a handler in
        ''' this class can subscribe to its events through a Handles clause.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Backing store for Connection. It stays Nothing until the Connection getter builds one
        ''' from the application settings or a caller assigns one. Each command this class builds is
        ''' bound to whatever connection the property returns at that moment.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the transaction last assigned through Transaction; Nothing means commands run
        ''' outside any explicit transaction. Unlike the adapter, connection and command array, it
        ''' is never filled in on first read.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Array of commands, built on first read of CommandCollection. Fill depends on index 0
        ''' holding the unfiltered select of dbo.Q物件抽出.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading rows. The constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Set through the property, so every new instance starts with clearing before each
            ' fill turned on. A caller who wants Fill to add to the rows already in the table must
            ' set ClearBeforeFill to False after construction.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Protected Friend, so subclasses and code in the same assembly can reach the adapter, for
        ''' example to assign insert, update or delete commands. The Connection and Transaction
        ''' setters then keep those commands in step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter and its table mapping are built on the first read, so constructing
                ' the component does no data work until it is needed. Any code that reads Adapter
                ' triggers this, including the Connection and Transaction setters.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend access lets code in the same assembly swap the connection, for instance to share
        ''' one connection across several adapters. The setter rebinds each existing command to the
        ''' new connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' If no connection was assigned, one is created from the stored connection string
                ' the first time any code asks for it. That includes InitCommandCollection when it
                ' builds the select command.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is written before the commands are touched, and the order matters.
                ' Reading CommandCollection below may run InitCommandCollection, which reads
                ' Me.Connection. Because the field already holds the new value, a command built at
                ' that moment is bound to it rather than to a default connection created from the
                ' settings.
                Me._connection = value
                ' Reading Adapter here creates the adapter if needed. InitAdapter sets no insert,
                ' delete or update command, so these three branches change something only when
                ' such a command was assigned to the adapter through the Adapter property.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Rebinds every command in the collection, so the next Fill runs on the connection
                ' just assigned, and Nothing slots are skipped. With the one-element collection
                ' built by InitCommandCollection, the loop body runs once, for i = 0.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the transaction to the same assembly. Several adapters can then work in one
        ''' transaction when each receives the same connection and the same transaction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Stores the transaction and then pushes it to each command. For SqlClient the
                ' transaction must belong to the connection the commands use, or the command fails
                ' when it executes. A caller should therefore assign Connection first and
                ' Transaction second.
                Me._transaction = value
                Dim i As Integer = 0
                ' Reading CommandCollection builds the array if needed, and InitCommandCollection
                ' fills its only slot. Each element reached here is therefore a real command.
                ' Assigning Nothing clears the transaction from that command.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The adapter's own delete, insert and update commands receive the same
                ' transaction when they exist. Everything this component runs then shares one
                ' transaction, and assigning Nothing clears it from each of them the same way.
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
        
        ''' <summary>
        ''' Protected, so a subclass can read the commands. Both property setters and Fill go
        ''' through this getter, which guarantees the select command exists before any of them uses
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' The array is built on first read. It is then reused for the life of the
                ' instance, so the select text is set up only once per adapter.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Public switch for Fill's clearing behavior. It can be changed between calls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                ' Fill reads this on every call, so a change takes effect at the next Fill without
                ' rebuilding the adapter or its commands.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter and its single table mapping. Being private, it is called only from
        ''' the Adapter getter, and only while the field is still Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' A new adapter with no commands of its own. The select command is attached by Fill on
            ' each call, not here.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' One mapping connects the adapter's result set to the typed table. SourceTable
            ' "Table" is the name a data adapter gives by default to the first result set of a
            ' query. Rows from the select are therefore routed to the data-set table named Q物件抽出.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q物件抽出"
            ' Each database column is mapped to a data-set column of the same name, so values pass
            ' through under unchanged names. Renaming a column on either side needs a matching
            ' edit here, in the select text built in InitCommandCollection, and in the typed
            ' table. This list and the select list follow the same sequence of column names.
            tableMapping.ColumnMappings.Add("物件コード", "物件コード")
            tableMapping.ColumnMappings.Add("種類", "種類")
            tableMapping.ColumnMappings.Add("物件名称", "物件名称")
            tableMapping.ColumnMappings.Add("物件名称フリガナ", "物件名称フリガナ")
            tableMapping.ColumnMappings.Add("貸主コード", "貸主コード")
            tableMapping.ColumnMappings.Add("借主コード", "借主コード")
            tableMapping.ColumnMappings.Add("担当者コード", "担当者コード")
            tableMapping.ColumnMappings.Add("郵便番号", "郵便番号")
            tableMapping.ColumnMappings.Add("都道府県コード", "都道府県コード")
            tableMapping.ColumnMappings.Add("市区町村コード", "市区町村コード")
            tableMapping.ColumnMappings.Add("丁目", "丁目")
            tableMapping.ColumnMappings.Add("番地", "番地")
            tableMapping.ColumnMappings.Add("間取りコード", "間取りコード")
            tableMapping.ColumnMappings.Add("構造コード", "構造コード")
            tableMapping.ColumnMappings.Add("占有面積", "占有面積")
            tableMapping.ColumnMappings.Add("方角", "方角")
            tableMapping.ColumnMappings.Add("建築年", "建築年")
            tableMapping.ColumnMappings.Add("階建て", "階建て")
            tableMapping.ColumnMappings.Add("階", "階")
            tableMapping.ColumnMappings.Add("住居種類", "住居種類")
            tableMapping.ColumnMappings.Add("集合種類", "集合種類")
            tableMapping.ColumnMappings.Add("摘要", "摘要")
            tableMapping.ColumnMappings.Add("未定既定", "未定既定")
            tableMapping.ColumnMappings.Add("鉄道コード", "鉄道コード")
            tableMapping.ColumnMappings.Add("駅コード", "駅コード")
            tableMapping.ColumnMappings.Add("バス所要時間", "バス所要時間")
            tableMapping.ColumnMappings.Add("徒歩所要時間", "徒歩所要時間")
            tableMapping.ColumnMappings.Add("賃料", "賃料")
            tableMapping.ColumnMappings.Add("共益費の有無", "共益費の有無")
            tableMapping.ColumnMappings.Add("共益費の金額", "共益費の金額")
            tableMapping.ColumnMappings.Add("礼金の有無", "礼金の有無")
            tableMapping.ColumnMappings.Add("礼金の月数", "礼金の月数")
            tableMapping.ColumnMappings.Add("礼金の金額", "礼金の金額")
            tableMapping.ColumnMappings.Add("敷金の有無", "敷金の有無")
            tableMapping.ColumnMappings.Add("敷金の月数", "敷金の月数")
            tableMapping.ColumnMappings.Add("敷金の金額", "敷金の金額")
            tableMapping.ColumnMappings.Add("更新料の有無", "更新料の有無")
            tableMapping.ColumnMappings.Add("更新料の月数", "更新料の月数")
            tableMapping.ColumnMappings.Add("更新料の金額", "更新料の金額")
            tableMapping.ColumnMappings.Add("その他の有無", "その他の有無")
            tableMapping.ColumnMappings.Add("その他の金額", "その他の金額")
            tableMapping.ColumnMappings.Add("その他項目", "その他項目")
            tableMapping.ColumnMappings.Add("駐車場の有無", "駐車場の有無")
            tableMapping.ColumnMappings.Add("駐車場の金額", "駐車場の金額")
            tableMapping.ColumnMappings.Add("入居有無", "入居有無")
            tableMapping.ColumnMappings.Add("即時入居", "即時入居")
            tableMapping.ColumnMappings.Add("入居可能年月日", "入居可能年月日")
            tableMapping.ColumnMappings.Add("法人個人", "法人個人")
            tableMapping.ColumnMappings.Add("業者管理の有無", "業者管理の有無")
            tableMapping.ColumnMappings.Add("入居者コード", "入居者コード")
            tableMapping.ColumnMappings.Add("保証人コード", "保証人コード")
            ' Thirty numbered check columns, 設備１チェック through 設備３０チェック. The full-width digits are
            ' part of each name, so a half-width spelling would name a different column.
            tableMapping.ColumnMappings.Add("設備１チェック", "設備１チェック")
            tableMapping.ColumnMappings.Add("設備２チェック", "設備２チェック")
            tableMapping.ColumnMappings.Add("設備３チェック", "設備３チェック")
            tableMapping.ColumnMappings.Add("設備４チェック", "設備４チェック")
            tableMapping.ColumnMappings.Add("設備５チェック", "設備５チェック")
            tableMapping.ColumnMappings.Add("設備６チェック", "設備６チェック")
            tableMapping.ColumnMappings.Add("設備７チェック", "設備７チェック")
            tableMapping.ColumnMappings.Add("設備８チェック", "設備８チェック")
            tableMapping.ColumnMappings.Add("設備９チェック", "設備９チェック")
            tableMapping.ColumnMappings.Add("設備１０チェック", "設備１０チェック")
            tableMapping.ColumnMappings.Add("設備１１チェック", "設備１１チェック")
            tableMapping.ColumnMappings.Add("設備１２チェック", "設備１２チェック")
            tableMapping.ColumnMappings.Add("設備１３チェック", "設備１３チェック")
            tableMapping.ColumnMappings.Add("設備１４チェック", "設備１４チェック")
            tableMapping.ColumnMappings.Add("設備１５チェック", "設備１５チェック")
            tableMapping.ColumnMappings.Add("設備１６チェック", "設備１６チェック")
            tableMapping.ColumnMappings.Add("設備１７チェック", "設備１７チェック")
            tableMapping.ColumnMappings.Add("設備１８チェック", "設備１８チェック")
            tableMapping.ColumnMappings.Add("設備１９チェック", "設備１９チェック")
            tableMapping.ColumnMappings.Add("設備２０チェック", "設備２０チェック")
            tableMapping.ColumnMappings.Add("設備２１チェック", "設備２１チェック")
            tableMapping.ColumnMappings.Add("設備２２チェック", "設備２２チェック")
            tableMapping.ColumnMappings.Add("設備２３チェック", "設備２３チェック")
            tableMapping.ColumnMappings.Add("設備２４チェック", "設備２４チェック")
            tableMapping.ColumnMappings.Add("設備２５チェック", "設備２５チェック")
            tableMapping.ColumnMappings.Add("設備２６チェック", "設備２６チェック")
            tableMapping.ColumnMappings.Add("設備２７チェック", "設備２７チェック")
            tableMapping.ColumnMappings.Add("設備２８チェック", "設備２８チェック")
            tableMapping.ColumnMappings.Add("設備２９チェック", "設備２９チェック")
            tableMapping.ColumnMappings.Add("設備３０チェック", "設備３０チェック")
            tableMapping.ColumnMappings.Add("入居年月日", "入居年月日")
            tableMapping.ColumnMappings.Add("更新年月日", "更新年月日")
            tableMapping.ColumnMappings.Add("退去年月日", "退去年月日")
            tableMapping.ColumnMappings.Add("契約内容", "契約内容")
            tableMapping.ColumnMappings.Add("特約事項", "特約事項")
            ' The columns 入居時費用１ to ４ each have a matching 金額 column listed right after the group.
            ' The same pairing repeats for 退去時費用１ to ４ below.
            tableMapping.ColumnMappings.Add("入居時費用１", "入居時費用１")
            tableMapping.ColumnMappings.Add("入居時費用２", "入居時費用２")
            tableMapping.ColumnMappings.Add("入居時費用３", "入居時費用３")
            tableMapping.ColumnMappings.Add("入居時費用４", "入居時費用４")
            tableMapping.ColumnMappings.Add("入居時費用１金額", "入居時費用１金額")
            tableMapping.ColumnMappings.Add("入居時費用２金額", "入居時費用２金額")
            tableMapping.ColumnMappings.Add("入居時費用３金額", "入居時費用３金額")
            tableMapping.ColumnMappings.Add("入居時費用４金額", "入居時費用４金額")
            tableMapping.ColumnMappings.Add("退去時費用１", "退去時費用１")
            tableMapping.ColumnMappings.Add("退去時費用２", "退去時費用２")
            tableMapping.ColumnMappings.Add("退去時費用３", "退去時費用３")
            tableMapping.ColumnMappings.Add("退去時費用４", "退去時費用４")
            tableMapping.ColumnMappings.Add("退去時費用１金額", "退去時費用１金額")
            tableMapping.ColumnMappings.Add("退去時費用２金額", "退去時費用２金額")
            tableMapping.ColumnMappings.Add("退去時費用３金額", "退去時費用３金額")
            tableMapping.ColumnMappings.Add("退去時費用４金額", "退去時費用４金額")
            tableMapping.ColumnMappings.Add("支払日", "支払日")
            tableMapping.ColumnMappings.Add("支払銀行名", "支払銀行名")
            tableMapping.ColumnMappings.Add("支払銀行支店名", "支払銀行支店名")
            tableMapping.ColumnMappings.Add("支払口座種別", "支払口座種別")
            tableMapping.ColumnMappings.Add("支払口座番号", "支払口座番号")
            tableMapping.ColumnMappings.Add("支払口座名義", "支払口座名義")
            tableMapping.ColumnMappings.Add("支払口座名義フリガナ", "支払口座名義フリガナ")
            tableMapping.ColumnMappings.Add("通常の入金者", "通常の入金者")
            tableMapping.ColumnMappings.Add("火災保険の金額", "火災保険の金額")
            tableMapping.ColumnMappings.Add("保険者", "保険者")
            tableMapping.ColumnMappings.Add("画像パス１", "画像パス１")
            tableMapping.ColumnMappings.Add("画像パス２", "画像パス２")
            tableMapping.ColumnMappings.Add("画像パス３", "画像パス３")
            tableMapping.ColumnMappings.Add("画像パス４", "画像パス４")
            tableMapping.ColumnMappings.Add("画像パス５", "画像パス５")
            tableMapping.ColumnMappings.Add("画像パス６", "画像パス６")
            tableMapping.ColumnMappings.Add("画像パス７", "画像パス７")
            tableMapping.ColumnMappings.Add("画像パス８", "画像パス８")
            tableMapping.ColumnMappings.Add("画像パス９", "画像パス９")
            tableMapping.ColumnMappings.Add("画像パス１０", "画像パス１０")
            tableMapping.ColumnMappings.Add("画像パス１１", "画像パス１１")
            tableMapping.ColumnMappings.Add("画像パス１２", "画像パス１２")
            tableMapping.ColumnMappings.Add("共同仲介者県", "共同仲介者県")
            tableMapping.ColumnMappings.Add("共同仲介者知事大臣", "共同仲介者知事大臣")
            tableMapping.ColumnMappings.Add("共同仲介者免許回数", "共同仲介者免許回数")
            tableMapping.ColumnMappings.Add("共同仲介者免許番号", "共同仲介者免許番号")
            tableMapping.ColumnMappings.Add("共同仲介者免許年月日", "共同仲介者免許年月日")
            tableMapping.ColumnMappings.Add("共同仲介者主たる事務所所在地", "共同仲介者主たる事務所所在地")
            tableMapping.ColumnMappings.Add("共同仲介者商号", "共同仲介者商号")
            tableMapping.ColumnMappings.Add("共同仲介者代表者氏名", "共同仲介者代表者氏名")
            tableMapping.ColumnMappings.Add("共同仲介者宅建主任", "共同仲介者宅建主任")
            tableMapping.ColumnMappings.Add("共同仲介者宅建主任県省庁", "共同仲介者宅建主任県省庁")
            tableMapping.ColumnMappings.Add("共同仲介者宅建主任知事大臣", "共同仲介者宅建主任知事大臣")
            tableMapping.ColumnMappings.Add("共同仲介者電話番号", "共同仲介者電話番号")
            tableMapping.ColumnMappings.Add("共同仲介者宅地建物取引業保証協会の名称及び所在地", "共同仲介者宅地建物取引業保証協会の名称及び所在地")
            tableMapping.ColumnMappings.Add("共同仲介者宅建主任登録番号", "共同仲介者宅建主任登録番号")
            tableMapping.ColumnMappings.Add("共同仲介者所属地方本部の名前及び所在地", "共同仲介者所属地方本部の名前及び所在地")
            tableMapping.ColumnMappings.Add("共同仲介者弁済業務保証金の供託所及び所在地", "共同仲介者弁済業務保証金の供託所及び所在地")
            ' txtImageNote is the only column with a Latin-letter name. It is mapped and selected
            ' under that exact spelling.
            tableMapping.ColumnMappings.Add("txtImageNote", "txtImageNote")
            tableMapping.ColumnMappings.Add("駐車場床状態", "駐車場床状態")
            tableMapping.ColumnMappings.Add("駐車場屋根の有無", "駐車場屋根の有無")
            tableMapping.ColumnMappings.Add("車種", "車種")
            tableMapping.ColumnMappings.Add("車両ナンバー", "車両ナンバー")
            tableMapping.ColumnMappings.Add("指定場所", "指定場所")
            tableMapping.ColumnMappings.Add("持参振込別", "持参振込別")
            tableMapping.ColumnMappings.Add("持参先", "持参先")
            tableMapping.ColumnMappings.Add("前当翌", "前当翌")
            tableMapping.ColumnMappings.Add("住居表示上の所在地", "住居表示上の所在地")
            tableMapping.ColumnMappings.Add("号室", "号室")
            tableMapping.ColumnMappings.Add("登記簿上の所在地", "登記簿上の所在地")
            tableMapping.ColumnMappings.Add("登記簿上の所有者氏名", "登記簿上の所有者氏名")
            tableMapping.ColumnMappings.Add("貸主との関係", "貸主との関係")
            tableMapping.ColumnMappings.Add("登記簿上の所有者住所", "登記簿上の所有者住所")
            tableMapping.ColumnMappings.Add("宅地建物取引業保証協会の名称及び所在地", "宅地建物取引業保証協会の名称及び所在地")
            tableMapping.ColumnMappings.Add("所属地方本部の名前及び所在地", "所属地方本部の名前及び所在地")
            tableMapping.ColumnMappings.Add("弁済業務保証金の供託所及び所在地", "弁済業務保証金の供託所及び所在地")
            tableMapping.ColumnMappings.Add("自", "自")
            tableMapping.ColumnMappings.Add("至", "至")
            tableMapping.ColumnMappings.Add("管理の委託先", "管理の委託先")
            tableMapping.ColumnMappings.Add("管理の委託先郵便番号", "管理の委託先郵便番号")
            tableMapping.ColumnMappings.Add("管理の委託先住所１", "管理の委託先住所１")
            tableMapping.ColumnMappings.Add("管理の委託先住所２", "管理の委託先住所２")
            tableMapping.ColumnMappings.Add("管理の委託先電話番号", "管理の委託先電話番号")
            tableMapping.ColumnMappings.Add("管理の委託先担当者氏名", "管理の委託先担当者氏名")
            tableMapping.ColumnMappings.Add("賃貸住宅管理業者登録番号", "賃貸住宅管理業者登録番号")
            tableMapping.ColumnMappings.Add("賃貸不動産管理士賃貸不動産経営管理士", "賃貸不動産管理士賃貸不動産経営管理士")
            tableMapping.ColumnMappings.Add("全国賃貸不動産管理業協会会員番号", "全国賃貸不動産管理業協会会員番号")
            tableMapping.ColumnMappings.Add("所有権にかかる権利に関する事項甲区", "所有権にかかる権利に関する事項甲区")
            tableMapping.ColumnMappings.Add("仮登記", "仮登記")
            tableMapping.ColumnMappings.Add("仮差押", "仮差押")
            tableMapping.ColumnMappings.Add("差押", "差押")
            tableMapping.ColumnMappings.Add("所有権以外の権利乙区", "所有権以外の権利乙区")
            tableMapping.ColumnMappings.Add("抵当権", "抵当権")
            tableMapping.ColumnMappings.Add("根抵当権", "根抵当権")
            tableMapping.ColumnMappings.Add("新住宅市街地開発法", "新住宅市街地開発法")
            tableMapping.ColumnMappings.Add("新都市基盤整備法", "新都市基盤整備法")
            tableMapping.ColumnMappings.Add("流通業務市街地整備法", "流通業務市街地整備法")
            tableMapping.ColumnMappings.Add("農地法", "農地法")
            tableMapping.ColumnMappings.Add("制限の概要", "制限の概要")
            tableMapping.ColumnMappings.Add("飲用水", "飲用水")
            tableMapping.ColumnMappings.Add("電力会社", "電力会社")
            tableMapping.ColumnMappings.Add("ガス", "ガス")
            tableMapping.ColumnMappings.Add("排水", "排水")
            tableMapping.ColumnMappings.Add("浄化槽", "浄化槽")
            tableMapping.ColumnMappings.Add("飲用水整備予定", "飲用水整備予定")
            tableMapping.ColumnMappings.Add("電気整備予定", "電気整備予定")
            tableMapping.ColumnMappings.Add("ガス整備予定", "ガス整備予定")
            tableMapping.ColumnMappings.Add("排水整備予定", "排水整備予定")
            tableMapping.ColumnMappings.Add("飲用水整備予定備考", "飲用水整備予定備考")
            tableMapping.ColumnMappings.Add("飲用水２", "飲用水２")
            tableMapping.ColumnMappings.Add("電気整備予定備考", "電気整備予定備考")
            tableMapping.ColumnMappings.Add("ガス整備予定備考", "ガス整備予定備考")
            tableMapping.ColumnMappings.Add("排水整備予定備考", "排水整備予定備考")
            tableMapping.ColumnMappings.Add("建物の形状および構造", "建物の形状および構造")
            tableMapping.ColumnMappings.Add("主要構造部内外装の仕上げ", "主要構造部内外装の仕上げ")
            tableMapping.ColumnMappings.Add("設備の設置および構造", "設備の設置および構造")
            tableMapping.ColumnMappings.Add("設備備考", "設備備考")
            tableMapping.ColumnMappings.Add("保全措置を講ずるかどうか", "保全措置を講ずるかどうか")
            tableMapping.ColumnMappings.Add("保全措置を行う機関", "保全措置を行う機関")
            tableMapping.ColumnMappings.Add("金銭貸借のあっせんの有無", "金銭貸借のあっせんの有無")
            tableMapping.ColumnMappings.Add("内容", "内容")
            tableMapping.ColumnMappings.Add("金銭の貸借が成立しないときの措置", "金銭の貸借が成立しないときの措置")
            tableMapping.ColumnMappings.Add("当該建物の存する区域", "当該建物の存する区域")
            tableMapping.ColumnMappings.Add("アスベスト石綿使用調査の記録の有無", "アスベスト石綿使用調査の記録の有無")
            tableMapping.ColumnMappings.Add("アスベスト石綿使用調査の内容等", "アスベスト石綿使用調査の内容等")
            tableMapping.ColumnMappings.Add("耐震診断の有無", "耐震診断の有無")
            tableMapping.ColumnMappings.Add("耐震診断の内容等", "耐震診断の内容等")
            tableMapping.ColumnMappings.Add("用途制限", "用途制限")
            tableMapping.ColumnMappings.Add("ペットの飼育", "ペットの飼育")
            tableMapping.ColumnMappings.Add("ピアノ楽器等の演奏", "ピアノ楽器等の演奏")
            tableMapping.ColumnMappings.Add("制限その他テキスト", "制限その他テキスト")
            tableMapping.ColumnMappings.Add("制限その他", "制限その他")
            tableMapping.ColumnMappings.Add("利用制限", "利用制限")
            tableMapping.ColumnMappings.Add("用途制限２", "用途制限２")
            tableMapping.ColumnMappings.Add("ペットの飼育２", "ペットの飼育２")
            tableMapping.ColumnMappings.Add("ピアノ楽器等の演奏２", "ピアノ楽器等の演奏２")
            tableMapping.ColumnMappings.Add("制限その他２テキスト", "制限その他２テキスト")
            tableMapping.ColumnMappings.Add("制限その他２", "制限その他２")
            tableMapping.ColumnMappings.Add("利用制限２", "利用制限２")
            tableMapping.ColumnMappings.Add("電気３", "電気３")
            tableMapping.ColumnMappings.Add("アンペア", "アンペア")
            tableMapping.ColumnMappings.Add("電気メーター", "電気メーター")
            tableMapping.ColumnMappings.Add("動力", "動力")
            tableMapping.ColumnMappings.Add("ガス３", "ガス３")
            tableMapping.ColumnMappings.Add("ガスメーター", "ガスメーター")
            tableMapping.ColumnMappings.Add("コンロ３", "コンロ３")
            tableMapping.ColumnMappings.Add("ガスチェック", "ガスチェック")
            tableMapping.ColumnMappings.Add("電気チェック", "電気チェック")
            tableMapping.ColumnMappings.Add("台所３", "台所３")
            tableMapping.ColumnMappings.Add("流しチェック", "流しチェック")
            tableMapping.ColumnMappings.Add("調理台チェック", "調理台チェック")
            tableMapping.ColumnMappings.Add("オープンチェック", "オープンチェック")
            tableMapping.ColumnMappings.Add("食器棚チェック", "食器棚チェック")
            tableMapping.ColumnMappings.Add("換気扇チェック", "換気扇チェック")
            tableMapping.ColumnMappings.Add("レンジフードチェック", "レンジフードチェック")
            tableMapping.ColumnMappings.Add("トイレ３", "トイレ３")
            tableMapping.ColumnMappings.Add("トイレ３の２", "トイレ３の２")
            tableMapping.ColumnMappings.Add("トイレ３の３", "トイレ３の３")
            tableMapping.ColumnMappings.Add("トイレ３の４", "トイレ３の４")
            tableMapping.ColumnMappings.Add("浴室３", "浴室３")
            tableMapping.ColumnMappings.Add("シャワー", "シャワー")
            tableMapping.ColumnMappings.Add("洗面所３", "洗面所３")
            tableMapping.ColumnMappings.Add("洗面器チェック", "洗面器チェック")
            tableMapping.ColumnMappings.Add("鏡チェック", "鏡チェック")
            tableMapping.ColumnMappings.Add("給湯３", "給湯３")
            tableMapping.ColumnMappings.Add("厨房チェック", "厨房チェック")
            tableMapping.ColumnMappings.Add("浴室チェック", "浴室チェック")
            tableMapping.ColumnMappings.Add("洗面チェック", "洗面チェック")
            tableMapping.ColumnMappings.Add("洗濯チェック", "洗濯チェック")
            tableMapping.ColumnMappings.Add("その他給湯テキスト", "その他給湯テキスト")
            tableMapping.ColumnMappings.Add("その他給湯チェック", "その他給湯チェック")
            tableMapping.ColumnMappings.Add("電気チェック２", "電気チェック２")
            tableMapping.ColumnMappings.Add("ガスチェック２", "ガスチェック２")
            tableMapping.ColumnMappings.Add("冷暖房３", "冷暖房３")
            tableMapping.ColumnMappings.Add("配管スリーブ", "配管スリーブ")
            tableMapping.ColumnMappings.Add("エアコン", "エアコン")
            tableMapping.ColumnMappings.Add("セントラルヒーティング", "セントラルヒーティング")
            tableMapping.ColumnMappings.Add("照明３", "照明３")
            tableMapping.ColumnMappings.Add("備付家具３", "備付家具３")
            tableMapping.ColumnMappings.Add("下駄箱チェック", "下駄箱チェック")
            tableMapping.ColumnMappings.Add("クローゼットチェック", "クローゼットチェック")
            tableMapping.ColumnMappings.Add("冷蔵庫チェック", "冷蔵庫チェック")
            tableMapping.ColumnMappings.Add("その他備付家具テキスト", "その他備付家具テキスト")
            tableMapping.ColumnMappings.Add("その他備付家具チェック", "その他備付家具チェック")
            tableMapping.ColumnMappings.Add("エレベータ３", "エレベータ３")
            tableMapping.ColumnMappings.Add("人乗り", "人乗り")
            tableMapping.ColumnMappings.Add("基", "基")
            tableMapping.ColumnMappings.Add("電話設置３", "電話設置３")
            tableMapping.ColumnMappings.Add("共聴設備３", "共聴設備３")
            tableMapping.ColumnMappings.Add("駐車場３", "駐車場３")
            tableMapping.ColumnMappings.Add("駐車場利用", "駐車場利用")
            tableMapping.ColumnMappings.Add("駐車場月額", "駐車場月額")
            tableMapping.ColumnMappings.Add("駐輪場３", "駐輪場３")
            tableMapping.ColumnMappings.Add("駐輪場利用", "駐輪場利用")
            tableMapping.ColumnMappings.Add("駐輪場月額", "駐輪場月額")
            tableMapping.ColumnMappings.Add("設備その他３テキスト", "設備その他３テキスト")
            tableMapping.ColumnMappings.Add("設備その他４テキスト", "設備その他４テキスト")
            tableMapping.ColumnMappings.Add("設備その他５テキスト", "設備その他５テキスト")
            tableMapping.ColumnMappings.Add("電気備考", "電気備考")
            tableMapping.ColumnMappings.Add("ガス備考", "ガス備考")
            tableMapping.ColumnMappings.Add("コンロ備考", "コンロ備考")
            tableMapping.ColumnMappings.Add("台所備考", "台所備考")
            tableMapping.ColumnMappings.Add("トイレ備考", "トイレ備考")
            tableMapping.ColumnMappings.Add("浴室備考", "浴室備考")
            tableMapping.ColumnMappings.Add("洗面所備考", "洗面所備考")
            tableMapping.ColumnMappings.Add("給湯備考", "給湯備考")
            tableMapping.ColumnMappings.Add("冷暖房備考", "冷暖房備考")
            tableMapping.ColumnMappings.Add("照明備考", "照明備考")
            tableMapping.ColumnMappings.Add("備付家具備考", "備付家具備考")
            tableMapping.ColumnMappings.Add("エレベータ備考", "エレベータ備考")
            tableMapping.ColumnMappings.Add("電話設置備考", "電話設置備考")
            tableMapping.ColumnMappings.Add("共聴設備備考", "共聴設備備考")
            tableMapping.ColumnMappings.Add("駐車場備考", "駐車場備考")
            tableMapping.ColumnMappings.Add("駐輪場備考", "駐輪場備考")
            tableMapping.ColumnMappings.Add("設備その他３備考", "設備その他３備考")
            tableMapping.ColumnMappings.Add("設備その他４備考", "設備その他４備考")
            tableMapping.ColumnMappings.Add("設備その他５備考", "設備その他５備考")
            tableMapping.ColumnMappings.Add("添付資料１", "添付資料１")
            tableMapping.ColumnMappings.Add("添付資料２", "添付資料２")
            tableMapping.ColumnMappings.Add("添付資料３", "添付資料３")
            tableMapping.ColumnMappings.Add("添付資料４", "添付資料４")
            tableMapping.ColumnMappings.Add("添付資料５", "添付資料５")
            tableMapping.ColumnMappings.Add("添付資料６", "添付資料６")
            tableMapping.ColumnMappings.Add("添付資料７", "添付資料７")
            tableMapping.ColumnMappings.Add("添付資料８", "添付資料８")
            tableMapping.ColumnMappings.Add("添付資料９", "添付資料９")
            tableMapping.ColumnMappings.Add("添付資料１０", "添付資料１０")
            tableMapping.ColumnMappings.Add("添付資料備考", "添付資料備考")
            tableMapping.ColumnMappings.Add("貸与品", "貸与品")
            tableMapping.ColumnMappings.Add("入力日", "入力日")
            ' The mapping is registered once per adapter. Because InitAdapter runs only while
            ' _adapter is Nothing, the collection never receives a second entry for the same
            ' source table.
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        ''' <summary>
        ''' Creates the default connection. Being private, it is called only from the Connection
        ''' getter, and only when no connection is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' Built but not opened here. The adapter opens and closes it around each Fill when it
            ' is closed beforehand.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read from the application settings once, when this instance
            ' first needs a connection. A later change to the setting does not reach an instance
            ' that already holds a connection.
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the command array and is called only from the CommandCollection getter. It reads
        ''' Connection, so it may in turn create the default connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic the number in an array bound is the upper index. The (0) therefore
            ' creates an array of exactly one element, at index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Reads the Connection property rather than the field. It either reuses an assigned
            ' connection or creates the default one at this point.
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects every column of dbo.Q物件抽出 with no WHERE clause and no parameters, so each
            ' Fill loads every row the source returns. The concatenated literals sometimes join in
            ' the middle of a name, for example 間取 and りコード. Edits must keep each column name
            ' whole across those joins and keep the commas between names.
            Me._commandCollection(0).CommandText = "SELECT 物件コード, 種類, 物件名称, 物件名称フリガナ, 貸主コード, 借主コード, 担当者コード, 郵便番号, 都道府県コード, 市区町村コード, 丁目, 番地, 間取"& _ 
                "りコード, 構造コード, 占有面積, 方角, 建築年, 階建て, 階, 住居種類, 集合種類, 摘要, 未定既定, 鉄道コード, 駅コード, バス所要時間, 徒歩所要時間, 賃料,"& _ 
                " 共益費の有無, 共益費の金額, 礼金の有無, 礼金の月数, 礼金の金額, 敷金の有無, 敷金の月数, 敷金の金額, 更新料の有無, 更新料の月数, 更新料の金額, その他の有無,"& _ 
                " その他の金額, その他項目, 駐車場の有無, 駐車場の金額, 入居有無, 即時入居, 入居可能年月日, 法人個人, 業者管理の有無, 入居者コード, 保証人コード, 設備１チェッ"& _ 
                "ク, 設備２チェック, 設備３チェック, 設備４チェック, 設備５チェック, 設備６チェック, 設備７チェック, 設備８チェック, 設備９チェック, 設備１０チェック, 設備１１チ"& _ 
                "ェック, 設備１２チェック, 設備１３チェック, 設備１４チェック, 設備１５チェック, 設備１６チェック, 設備１７チェック, 設備１８チェック, 設備１９チェック, 設備２０チ"& _ 
                "ェック, 設備２１チェック, 設備２２チェック, 設備２３チェック, 設備２４チェック, 設備２５チェック, 設備２６チェック, 設備２７チェック, 設備２８チェック, 設備２９チ"& _ 
                "ェック, 設備３０チェック, 入居年月日, 更新年月日, 退去年月日, 契約内容, 特約事項, 入居時費用１, 入居時費用２, 入居時費用３, 入居時費用４, 入居時費用１金額, "& _ 
                "入居時費用２金額, 入居時費用３金額, 入居時費用４金額, 退去時費用１, 退去時費用２, 退去時費用３, 退去時費用４, 退去時費用１金額, 退去時費用２金額, 退去時費用３金額"& _ 
                ", 退去時費用４金額, 支払日, 支払銀行名, 支払銀行支店名, 支払口座種別, 支払口座番号, 支払口座名義, 支払口座名義フリガナ, 通常の入金者, 火災保険の金額, 保険者,"& _ 
                " 画像パス１, 画像パス２, 画像パス３, 画像パス４, 画像パス５, 画像パス６, 画像パス７, 画像パス８, 画像パス９, 画像パス１０, 画像パス１１, 画像パス１２, 共同"& _ 
                "仲介者県, 共同仲介者知事大臣, 共同仲介者免許回数, 共同仲介者免許番号, 共同仲介者免許年月日, 共同仲介者主たる事務所所在地, 共同仲介者商号, 共同仲介者代表者氏名, 共同"& _ 
                "仲介者宅建主任, 共同仲介者宅建主任県省庁, 共同仲介者宅建主任知事大臣, 共同仲介者電話番号, 共同仲介者宅地建物取引業保証協会の名称及び所在地, 共同仲介者宅建主任登録番号, "& _ 
                "共同仲介者所属地方本部の名前及び所在地, 共同仲介者弁済業務保証金の供託所及び所在地, txtImageNote, 駐車場床状態, 駐車場屋根の有無, 車種, 車両ナンバー, 指定"& _ 
                "場所, 持参振込別, 持参先, 前当翌, 住居表示上の所在地, 号室, 登記簿上の所在地, 登記簿上の所有者氏名, 貸主との関係, 登記簿上の所有者住所, 宅地建物取引業保証協会の"& _ 
                "名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, 自, 至, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２,"& _ 
                " 管理の委託先電話番号, 管理の委託先担当者氏名, 賃貸住宅管理業者登録番号, 賃貸不動産管理士賃貸不動産経営管理士, 全国賃貸不動産管理業協会会員番号, 所有権にかかる権利に関す"& _ 
                "る事項甲区, 仮登記, 仮差押, 差押, 所有権以外の権利乙区, 抵当権, 根抵当権, 新住宅市街地開発法, 新都市基盤整備法, 流通業務市街地整備法, 農地法, 制限の概要, 飲"& _ 
                "用水, 電力会社, ガス, 排水, 浄化槽, 飲用水整備予定, 電気整備予定, ガス整備予定, 排水整備予定, 飲用水整備予定備考, 飲用水２, 電気整備予定備考, ガス整備予定備"& _ 
                "考, 排水整備予定備考, 建物の形状および構造, 主要構造部内外装の仕上げ, 設備の設置および構造, 設備備考, 保全措置を講ずるかどうか, 保全措置を行う機関, 金銭貸借のあっせ"& _ 
                "んの有無, 内容, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の"& _ 
                "内容等, 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限その他２テキ"& _ 
                "スト, 制限その他２, 利用制限２, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, "& _ 
                "調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, "& _ 
                "洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, "& _ 
                "ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, 冷蔵庫チェック, その他備付家"& _ 
                "具テキスト, その他備付家具チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, "& _ 
                "設備その他３テキスト, 設備その他４テキスト, 設備その他５テキスト, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房"& _ 
                "備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考, 設備その他３備考, 設備その他４備考, 設備その他５備考, 添付資"& _ 
                "料１, 添付資料２, 添付資料３, 添付資料４, 添付資料５, 添付資料６, 添付資料７, 添付資料８, 添付資料９, 添付資料１０, 添付資料備考, 貸与品, 入力日 FROM "& _ 
                "dbo.Q物件抽出"
            ' Marks the text as a plain SQL statement rather than a stored procedure name.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads the typed table through the select at index 0 and returns the number of rows
        ''' loaded. DataObjectMethodAttribute marks it as the default fill method for data-binding
        ''' tools. Being Overridable, a subclass can replace how loading works.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.Q物件抽出DataTable) As Integer
            ' The select command is attached on every call rather than once in InitAdapter. Fill
            ' therefore always runs whatever command sits in slot 0, with the connection and
            ' transaction it currently holds.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing first turns each Fill into a full reload. With ClearBeforeFill False, the
            ' adapter merges instead. If the table defines a primary key, incoming rows refresh
            ' the matching rows; otherwise they are appended, so two fills of the same data double
            ' the row count.
            If (Me.ClearBeforeFill = true) Then
                ' A Nothing dataTable fails here. With clearing off, it fails inside Adapter.Fill
                ' instead, so either way the call does not succeed without a table.
                dataTable.Clear
            End If
            ' SqlDataAdapter.Fill opens the connection if it is closed and closes it again
            ' afterward; an already open connection is left open. It returns the number of rows
            ' added or refreshed. For example, if the source holds 250 rows and the table starts
            ' empty, the result is 250. A second call with clearing on again leaves 250 rows and
            ' returns 250. With clearing off and no primary key, the table grows to 500 rows while
            ' the call still returns 250.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
