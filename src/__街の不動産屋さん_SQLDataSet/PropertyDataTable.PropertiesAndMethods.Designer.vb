Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他４備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他４備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他５備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他５備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertyRow
            Get
                Return CType(Me.Rows(index),PropertyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件１の３Row(ByVal row As PropertyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件１の３Row( _
                    物件コード As String,  _
                    種類 As String,  _
                    物件名称 As String,  _
                    賃料 As Integer,  _
                    共益費の金額 As Integer,  _
                    礼金の金額 As String,  _
                    敷金の金額 As String,  _
                    更新料の月数 As String,  _
                    更新料の金額 As String,  _
                    火災保険の金額 As String,  _
                    駐車場の金額 As Integer,  _
                    その他項目 As String,  _
                    その他の金額 As String,  _
                    入居可能年月日 As String,  _
                    入居可能年月日元号 As String,  _
                    貸主名 As String,  _
                    貸主フリガナ As String,  _
                    貸主郵便番号 As String,  _
                    貸主住所１ As String,  _
                    貸主住所２ As String,  _
                    貸主電話番号１ As String,  _
                    貸主住所１および２ As String,  _
                    借主名 As String,  _
                    指定場所 As String,  _
                    支払日 As String,  _
                    支払銀行名 As String,  _
                    支払銀行支店名 As String,  _
                    支払口座種別 As String,  _
                    支払口座番号 As String,  _
                    支払口座名義 As String,  _
                    支払口座名義フリガナ As String,  _
                    駐車場床状態 As String,  _
                    駐車場屋根の有無 As String,  _
                    車種 As String,  _
                    車両ナンバー As String,  _
                    持参振込別 As String,  _
                    持参先 As String,  _
                    前当翌 As String,  _
                    住居表示上の所在地 As String,  _
                    自 As String,  _
                    自元号 As String,  _
                    至 As String,  _
                    至元号 As String,  _
                    年間 As Integer,  _
                    管理の委託先 As String,  _
                    管理の委託先郵便番号 As String,  _
                    管理の委託先住所１ As String,  _
                    管理の委託先住所２ As String,  _
                    管理の委託先住所１および２ As String,  _
                    管理の委託先電話番号 As String,  _
                    管理の委託先担当者氏名 As String,  _
                    賃貸住宅管理業者登録番号 As String,  _
                    賃貸不動産管理士賃貸不動産経営管理士 As String,  _
                    全国賃貸不動産管理業協会会員番号 As String,  _
                    登記簿上の所有者氏名 As String,  _
                    登記簿上の所有者住所 As String,  _
                    貸主との関係 As String,  _
                    摘要 As String,  _
                    特約事項 As String,  _
                    担当者名 As String,  _
                    保全措置を講ずるかどうか As String,  _
                    保全措置を行う機関 As String,  _
                    金銭貸借のあっせんの有無 As String,  _
                    内容 As String,  _
                    金銭の貸借が成立しないときの措置 As String,  _
                    当該建物の存する区域 As String,  _
                    アスベスト石綿使用調査の記録の有無 As String,  _
                    アスベスト石綿使用調査の内容等 As String,  _
                    耐震診断の有無 As String,  _
                    耐震診断の内容等 As String,  _
                    用途制限 As String,  _
                    ペットの飼育 As String,  _
                    ピアノ楽器等の演奏 As String,  _
                    制限その他テキスト As String,  _
                    制限その他 As String,  _
                    利用制限 As String,  _
                    用途制限２ As String,  _
                    ペットの飼育２ As String,  _
                    ピアノ楽器等の演奏２ As String,  _
                    制限その他２テキスト As String,  _
                    制限その他２ As String,  _
                    利用制限２ As String,  _
                    電気３ As String,  _
                    アンペア As String,  _
                    電気メーター As String,  _
                    動力 As String,  _
                    ガス３ As String,  _
                    ガスメーター As String,  _
                    コンロ３ As String,  _
                    ガスチェック As Boolean,  _
                    電気チェック As Boolean,  _
                    台所３ As String,  _
                    流しチェック As Boolean,  _
                    調理台チェック As Boolean,  _
                    オープンチェック As Boolean,  _
                    食器棚チェック As Boolean,  _
                    換気扇チェック As Boolean,  _
                    レンジフードチェック As Boolean,  _
                    トイレ３ As String,  _
                    トイレ３の２ As String,  _
                    トイレ３の３ As String,  _
                    トイレ３の４ As String,  _
                    浴室３ As String,  _
                    シャワー As String,  _
                    洗面所３ As String,  _
                    洗面器チェック As Boolean,  _
                    鏡チェック As Boolean,  _
                    給湯３ As String,  _
                    厨房チェック As Boolean,  _
                    浴室チェック As Boolean,  _
                    洗面チェック As Boolean,  _
                    洗濯チェック As Boolean,  _
                    その他給湯テキスト As String,  _
                    その他給湯チェック As Boolean,  _
                    電気チェック２ As Boolean,  _
                    ガスチェック２ As Boolean,  _
                    冷暖房３ As String,  _
                    配管スリーブ As String,  _
                    エアコン As String,  _
                    セントラルヒーティング As String,  _
                    照明３ As String,  _
                    備付家具３ As String,  _
                    下駄箱チェック As Boolean,  _
                    クローゼットチェック As Boolean,  _
                    冷蔵庫チェック As Boolean,  _
                    その他備付家具テキスト As String,  _
                    その他備付家具チェック As Boolean,  _
                    エレベータ３ As String,  _
                    人乗り As String,  _
                    基 As String,  _
                    電話設置３ As String,  _
                    共聴設備３ As String,  _
                    駐車場３ As String,  _
                    駐車場利用 As String,  _
                    駐車場月額 As String,  _
                    駐輪場３ As String,  _
                    駐輪場利用 As String,  _
                    駐輪場月額 As String,  _
                    設備その他３テキスト As String,  _
                    設備その他４テキスト As String,  _
                    設備その他５テキスト As String,  _
                    電気備考 As String,  _
                    ガス備考 As String,  _
                    コンロ備考 As String,  _
                    台所備考 As String,  _
                    トイレ備考 As String,  _
                    浴室備考 As String,  _
                    洗面所備考 As String,  _
                    給湯備考 As String,  _
                    冷暖房備考 As String,  _
                    照明備考 As String,  _
                    備付家具備考 As String,  _
                    エレベータ備考 As String,  _
                    電話設置備考 As String,  _
                    共聴設備備考 As String,  _
                    駐車場備考 As String,  _
                    駐輪場備考 As String,  _
                    設備その他３備考 As String,  _
                    設備その他４備考 As String,  _
                    設備その他５備考 As String) As PropertyRow
            Dim rowQ物件１の３Row As PropertyRow = CType(Me.NewRow,PropertyRow)
            Dim columnValuesArray() As Object = New Object() {物件コード, 種類, 物件名称, 賃料, 共益費の金額, 礼金の金額, 敷金の金額, 更新料の月数, 更新料の金額, 火災保険の金額, 駐車場の金額, その他項目, その他の金額, 入居可能年月日, 入居可能年月日元号, 貸主名, 貸主フリガナ, 貸主郵便番号, 貸主住所１, 貸主住所２, 貸主電話番号１, 貸主住所１および２, 借主名, 指定場所, 支払日, 支払銀行名, 支払銀行支店名, 支払口座種別, 支払口座番号, 支払口座名義, 支払口座名義フリガナ, 駐車場床状態, 駐車場屋根の有無, 車種, 車両ナンバー, 持参振込別, 持参先, 前当翌, 住居表示上の所在地, 自, 自元号, 至, 至元号, 年間, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先住所１および２, 管理の委託先電話番号, 管理の委託先担当者氏名, 賃貸住宅管理業者登録番号, 賃貸不動産管理士賃貸不動産経営管理士, 全国賃貸不動産管理業協会会員番号, 登記簿上の所有者氏名, 登記簿上の所有者住所, 貸主との関係, 摘要, 特約事項, 担当者名, 保全措置を講ずるかどうか, 保全措置を行う機関, 金銭貸借のあっせんの有無, 内容, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等, 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限その他２テキスト, 制限その他２, 利用制限２, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, 冷蔵庫チェック, その他備付家具テキスト, その他備付家具チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設備その他３テキスト, 設備その他４テキスト, 設備その他５テキスト, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考, 設備その他３備考, 設備その他４備考, 設備その他５備考}
            rowQ物件１の３Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ物件１の３Row)
            Return rowQ物件１の３Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyDataTable = CType(MyBase.Clone,PropertyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column種類 = MyBase.Columns("種類")
            Me.column物件名称 = MyBase.Columns("物件名称")
            Me.column賃料 = MyBase.Columns("賃料")
            Me.column共益費の金額 = MyBase.Columns("共益費の金額")
            Me.column礼金の金額 = MyBase.Columns("礼金の金額")
            Me.column敷金の金額 = MyBase.Columns("敷金の金額")
            Me.column更新料の月数 = MyBase.Columns("更新料の月数")
            Me.column更新料の金額 = MyBase.Columns("更新料の金額")
            Me.column火災保険の金額 = MyBase.Columns("火災保険の金額")
            Me.column駐車場の金額 = MyBase.Columns("駐車場の金額")
            Me.columnその他項目 = MyBase.Columns("その他項目")
            Me.columnその他の金額 = MyBase.Columns("その他の金額")
            Me.column入居可能年月日 = MyBase.Columns("入居可能年月日")
            Me.column入居可能年月日元号 = MyBase.Columns("入居可能年月日元号")
            Me.column貸主名 = MyBase.Columns("貸主名")
            Me.column貸主フリガナ = MyBase.Columns("貸主フリガナ")
            Me.column貸主郵便番号 = MyBase.Columns("貸主郵便番号")
            Me.column貸主住所１ = MyBase.Columns("貸主住所１")
            Me.column貸主住所２ = MyBase.Columns("貸主住所２")
            Me.column貸主電話番号１ = MyBase.Columns("貸主電話番号１")
            Me.column貸主住所１および２ = MyBase.Columns("貸主住所１および２")
            Me.column借主名 = MyBase.Columns("借主名")
            Me.column指定場所 = MyBase.Columns("指定場所")
            Me.column支払日 = MyBase.Columns("支払日")
            Me.column支払銀行名 = MyBase.Columns("支払銀行名")
            Me.column支払銀行支店名 = MyBase.Columns("支払銀行支店名")
            Me.column支払口座種別 = MyBase.Columns("支払口座種別")
            Me.column支払口座番号 = MyBase.Columns("支払口座番号")
            Me.column支払口座名義 = MyBase.Columns("支払口座名義")
            Me.column支払口座名義フリガナ = MyBase.Columns("支払口座名義フリガナ")
            Me.column駐車場床状態 = MyBase.Columns("駐車場床状態")
            Me.column駐車場屋根の有無 = MyBase.Columns("駐車場屋根の有無")
            Me.column車種 = MyBase.Columns("車種")
            Me.column車両ナンバー = MyBase.Columns("車両ナンバー")
            Me.column持参振込別 = MyBase.Columns("持参振込別")
            Me.column持参先 = MyBase.Columns("持参先")
            Me.column前当翌 = MyBase.Columns("前当翌")
            Me.column住居表示上の所在地 = MyBase.Columns("住居表示上の所在地")
            Me.column自 = MyBase.Columns("自")
            Me.column自元号 = MyBase.Columns("自元号")
            Me.column至 = MyBase.Columns("至")
            Me.column至元号 = MyBase.Columns("至元号")
            Me.column年間 = MyBase.Columns("年間")
            Me.column管理の委託先 = MyBase.Columns("管理の委託先")
            Me.column管理の委託先郵便番号 = MyBase.Columns("管理の委託先郵便番号")
            Me.column管理の委託先住所１ = MyBase.Columns("管理の委託先住所１")
            Me.column管理の委託先住所２ = MyBase.Columns("管理の委託先住所２")
            Me.column管理の委託先住所１および２ = MyBase.Columns("管理の委託先住所１および２")
            Me.column管理の委託先電話番号 = MyBase.Columns("管理の委託先電話番号")
            Me.column管理の委託先担当者氏名 = MyBase.Columns("管理の委託先担当者氏名")
            Me.column賃貸住宅管理業者登録番号 = MyBase.Columns("賃貸住宅管理業者登録番号")
            Me.column賃貸不動産管理士賃貸不動産経営管理士 = MyBase.Columns("賃貸不動産管理士賃貸不動産経営管理士")
            Me.column全国賃貸不動産管理業協会会員番号 = MyBase.Columns("全国賃貸不動産管理業協会会員番号")
            Me.column登記簿上の所有者氏名 = MyBase.Columns("登記簿上の所有者氏名")
            Me.column登記簿上の所有者住所 = MyBase.Columns("登記簿上の所有者住所")
            Me.column貸主との関係 = MyBase.Columns("貸主との関係")
            Me.column摘要 = MyBase.Columns("摘要")
            Me.column特約事項 = MyBase.Columns("特約事項")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column保全措置を講ずるかどうか = MyBase.Columns("保全措置を講ずるかどうか")
            Me.column保全措置を行う機関 = MyBase.Columns("保全措置を行う機関")
            Me.column金銭貸借のあっせんの有無 = MyBase.Columns("金銭貸借のあっせんの有無")
            Me.column内容 = MyBase.Columns("内容")
            Me.column金銭の貸借が成立しないときの措置 = MyBase.Columns("金銭の貸借が成立しないときの措置")
            Me.column当該建物の存する区域 = MyBase.Columns("当該建物の存する区域")
            Me.columnアスベスト石綿使用調査の記録の有無 = MyBase.Columns("アスベスト石綿使用調査の記録の有無")
            Me.columnアスベスト石綿使用調査の内容等 = MyBase.Columns("アスベスト石綿使用調査の内容等")
            Me.column耐震診断の有無 = MyBase.Columns("耐震診断の有無")
            Me.column耐震診断の内容等 = MyBase.Columns("耐震診断の内容等")
            Me.column用途制限 = MyBase.Columns("用途制限")
            Me.columnペットの飼育 = MyBase.Columns("ペットの飼育")
            Me.columnピアノ楽器等の演奏 = MyBase.Columns("ピアノ楽器等の演奏")
            Me.column制限その他テキスト = MyBase.Columns("制限その他テキスト")
            Me.column制限その他 = MyBase.Columns("制限その他")
            Me.column利用制限 = MyBase.Columns("利用制限")
            Me.column用途制限２ = MyBase.Columns("用途制限２")
            Me.columnペットの飼育２ = MyBase.Columns("ペットの飼育２")
            Me.columnピアノ楽器等の演奏２ = MyBase.Columns("ピアノ楽器等の演奏２")
            Me.column制限その他２テキスト = MyBase.Columns("制限その他２テキスト")
            Me.column制限その他２ = MyBase.Columns("制限その他２")
            Me.column利用制限２ = MyBase.Columns("利用制限２")
            Me.column電気３ = MyBase.Columns("電気３")
            Me.columnアンペア = MyBase.Columns("アンペア")
            Me.column電気メーター = MyBase.Columns("電気メーター")
            Me.column動力 = MyBase.Columns("動力")
            Me.columnガス３ = MyBase.Columns("ガス３")
            Me.columnガスメーター = MyBase.Columns("ガスメーター")
            Me.columnコンロ３ = MyBase.Columns("コンロ３")
            Me.columnガスチェック = MyBase.Columns("ガスチェック")
            Me.column電気チェック = MyBase.Columns("電気チェック")
            Me.column台所３ = MyBase.Columns("台所３")
            Me.column流しチェック = MyBase.Columns("流しチェック")
            Me.column調理台チェック = MyBase.Columns("調理台チェック")
            Me.columnオープンチェック = MyBase.Columns("オープンチェック")
            Me.column食器棚チェック = MyBase.Columns("食器棚チェック")
            Me.column換気扇チェック = MyBase.Columns("換気扇チェック")
            Me.columnレンジフードチェック = MyBase.Columns("レンジフードチェック")
            Me.columnトイレ３ = MyBase.Columns("トイレ３")
            Me.columnトイレ３の２ = MyBase.Columns("トイレ３の２")
            Me.columnトイレ３の３ = MyBase.Columns("トイレ３の３")
            Me.columnトイレ３の４ = MyBase.Columns("トイレ３の４")
            Me.column浴室３ = MyBase.Columns("浴室３")
            Me.columnシャワー = MyBase.Columns("シャワー")
            Me.column洗面所３ = MyBase.Columns("洗面所３")
            Me.column洗面器チェック = MyBase.Columns("洗面器チェック")
            Me.column鏡チェック = MyBase.Columns("鏡チェック")
            Me.column給湯３ = MyBase.Columns("給湯３")
            Me.column厨房チェック = MyBase.Columns("厨房チェック")
            Me.column浴室チェック = MyBase.Columns("浴室チェック")
            Me.column洗面チェック = MyBase.Columns("洗面チェック")
            Me.column洗濯チェック = MyBase.Columns("洗濯チェック")
            Me.columnその他給湯テキスト = MyBase.Columns("その他給湯テキスト")
            Me.columnその他給湯チェック = MyBase.Columns("その他給湯チェック")
            Me.column電気チェック２ = MyBase.Columns("電気チェック２")
            Me.columnガスチェック２ = MyBase.Columns("ガスチェック２")
            Me.column冷暖房３ = MyBase.Columns("冷暖房３")
            Me.column配管スリーブ = MyBase.Columns("配管スリーブ")
            Me.columnエアコン = MyBase.Columns("エアコン")
            Me.columnセントラルヒーティング = MyBase.Columns("セントラルヒーティング")
            Me.column照明３ = MyBase.Columns("照明３")
            Me.column備付家具３ = MyBase.Columns("備付家具３")
            Me.column下駄箱チェック = MyBase.Columns("下駄箱チェック")
            Me.columnクローゼットチェック = MyBase.Columns("クローゼットチェック")
            Me.column冷蔵庫チェック = MyBase.Columns("冷蔵庫チェック")
            Me.columnその他備付家具テキスト = MyBase.Columns("その他備付家具テキスト")
            Me.columnその他備付家具チェック = MyBase.Columns("その他備付家具チェック")
            Me.columnエレベータ３ = MyBase.Columns("エレベータ３")
            Me.column人乗り = MyBase.Columns("人乗り")
            Me.column基 = MyBase.Columns("基")
            Me.column電話設置３ = MyBase.Columns("電話設置３")
            Me.column共聴設備３ = MyBase.Columns("共聴設備３")
            Me.column駐車場３ = MyBase.Columns("駐車場３")
            Me.column駐車場利用 = MyBase.Columns("駐車場利用")
            Me.column駐車場月額 = MyBase.Columns("駐車場月額")
            Me.column駐輪場３ = MyBase.Columns("駐輪場３")
            Me.column駐輪場利用 = MyBase.Columns("駐輪場利用")
            Me.column駐輪場月額 = MyBase.Columns("駐輪場月額")
            Me.column設備その他３テキスト = MyBase.Columns("設備その他３テキスト")
            Me.column設備その他４テキスト = MyBase.Columns("設備その他４テキスト")
            Me.column設備その他５テキスト = MyBase.Columns("設備その他５テキスト")
            Me.column電気備考 = MyBase.Columns("電気備考")
            Me.columnガス備考 = MyBase.Columns("ガス備考")
            Me.columnコンロ備考 = MyBase.Columns("コンロ備考")
            Me.column台所備考 = MyBase.Columns("台所備考")
            Me.columnトイレ備考 = MyBase.Columns("トイレ備考")
            Me.column浴室備考 = MyBase.Columns("浴室備考")
            Me.column洗面所備考 = MyBase.Columns("洗面所備考")
            Me.column給湯備考 = MyBase.Columns("給湯備考")
            Me.column冷暖房備考 = MyBase.Columns("冷暖房備考")
            Me.column照明備考 = MyBase.Columns("照明備考")
            Me.column備付家具備考 = MyBase.Columns("備付家具備考")
            Me.columnエレベータ備考 = MyBase.Columns("エレベータ備考")
            Me.column電話設置備考 = MyBase.Columns("電話設置備考")
            Me.column共聴設備備考 = MyBase.Columns("共聴設備備考")
            Me.column駐車場備考 = MyBase.Columns("駐車場備考")
            Me.column駐輪場備考 = MyBase.Columns("駐輪場備考")
            Me.column設備その他３備考 = MyBase.Columns("設備その他３備考")
            Me.column設備その他４備考 = MyBase.Columns("設備その他４備考")
            Me.column設備その他５備考 = MyBase.Columns("設備その他５備考")
        End Sub
        
    End Class
    
End Class
