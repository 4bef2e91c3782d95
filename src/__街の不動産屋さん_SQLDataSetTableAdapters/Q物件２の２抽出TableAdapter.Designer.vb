Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q物件２の２抽出TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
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
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q物件２の２抽出"
            tableMapping.ColumnMappings.Add("物件コード", "物件コード")
            tableMapping.ColumnMappings.Add("物件名称", "物件名称")
            tableMapping.ColumnMappings.Add("賃料", "賃料")
            tableMapping.ColumnMappings.Add("共益費の金額", "共益費の金額")
            tableMapping.ColumnMappings.Add("礼金の金額", "礼金の金額")
            tableMapping.ColumnMappings.Add("敷金の金額", "敷金の金額")
            tableMapping.ColumnMappings.Add("更新料の金額", "更新料の金額")
            tableMapping.ColumnMappings.Add("駐車場の金額", "駐車場の金額")
            tableMapping.ColumnMappings.Add("火災保険の金額", "火災保険の金額")
            tableMapping.ColumnMappings.Add("その他項目", "その他項目")
            tableMapping.ColumnMappings.Add("その他の金額", "その他の金額")
            tableMapping.ColumnMappings.Add("保全措置を講ずるかどうか", "保全措置を講ずるかどうか")
            tableMapping.ColumnMappings.Add("保全措置を行う機関", "保全措置を行う機関")
            tableMapping.ColumnMappings.Add("内容", "内容")
            tableMapping.ColumnMappings.Add("金銭貸借のあっせんの有無", "金銭貸借のあっせんの有無")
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
            tableMapping.ColumnMappings.Add("その他備付家具テキスト", "その他備付家具テキスト")
            tableMapping.ColumnMappings.Add("その他備付家具チェック", "その他備付家具チェック")
            tableMapping.ColumnMappings.Add("冷蔵庫チェック", "冷蔵庫チェック")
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
            tableMapping.ColumnMappings.Add("設備その他１テキスト", "設備その他１テキスト")
            tableMapping.ColumnMappings.Add("設備その他２テキスト", "設備その他２テキスト")
            tableMapping.ColumnMappings.Add("設備その他３テキスト", "設備その他３テキスト")
            tableMapping.ColumnMappings.Add("担当者知事大臣", "担当者知事大臣")
            tableMapping.ColumnMappings.Add("設備その他１備考", "設備その他１備考")
            tableMapping.ColumnMappings.Add("設備その他２備考", "設備その他２備考")
            tableMapping.ColumnMappings.Add("設備その他３備考", "設備その他３備考")
            tableMapping.ColumnMappings.Add("契約内容", "契約内容")
            tableMapping.ColumnMappings.Add("自元号", "自元号")
            tableMapping.ColumnMappings.Add("至元号", "至元号")
            tableMapping.ColumnMappings.Add("期間", "期間")
            tableMapping.ColumnMappings.Add("種類", "種類")
            tableMapping.ColumnMappings.Add("入居有無", "入居有無")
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
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.RealEstateAgent.My.MySettings.Default._街の不動産屋さん_SQLConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT 物件コード, 物件名称, 賃料, 共益費の金額, 礼金の金額, 敷金の金額, 更新料の金額, 駐車場の金額, 火災保険の金額, そ"& _ 
                "の他項目, その他の金額, 保全措置を講ずるかどうか, 保全措置を行う機関, 内容, 金銭貸借のあっせんの有無, 金銭の貸借が成立しない"& _ 
                "ときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等"& _ 
                ", 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏"& _ 
                "２, 制限その他２テキスト, 制限その他２, 利用制限２, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電"& _ 
                "気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, "& _ 
                "トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗"& _ 
                "面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セ"& _ 
                "ントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, その他備付家具テキスト, その他備付家具チェック, 冷蔵"& _ 
                "庫チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設"& _ 
                "備その他１テキスト, 設備その他２テキスト, 設備その他３テキスト, 担当者知事大臣, 設備その他１備考, 設備その他２備考, 設備その他３"& _ 
                "備考, 契約内容, 自元号, 至元号, 期間, 種類, 入居有無, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給"& _ 
                "湯備考, 冷暖房備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考 FROM dbo.Q物件２の２抽"& _ 
                "出"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.PropertyExtractTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.PropertyExtractTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.PropertyExtractTable = New __街の不動産屋さん_SQLDataSet.PropertyExtractTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
    End Class
    
End Namespace
