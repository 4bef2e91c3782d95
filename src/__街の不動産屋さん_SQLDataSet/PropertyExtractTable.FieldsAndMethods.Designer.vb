Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyExtractRow2)
        
        Private column物件コード As Global.System.Data.DataColumn
        
        Private column物件名称 As Global.System.Data.DataColumn
        
        Private column賃料 As Global.System.Data.DataColumn
        
        Private column共益費の金額 As Global.System.Data.DataColumn
        
        Private column礼金の金額 As Global.System.Data.DataColumn
        
        Private column敷金の金額 As Global.System.Data.DataColumn
        
        Private column更新料の金額 As Global.System.Data.DataColumn
        
        Private column駐車場の金額 As Global.System.Data.DataColumn
        
        Private column火災保険の金額 As Global.System.Data.DataColumn
        
        Private columnその他項目 As Global.System.Data.DataColumn
        
        Private columnその他の金額 As Global.System.Data.DataColumn
        
        Private column保全措置を講ずるかどうか As Global.System.Data.DataColumn
        
        Private column保全措置を行う機関 As Global.System.Data.DataColumn
        
        Private column内容 As Global.System.Data.DataColumn
        
        Private column金銭貸借のあっせんの有無 As Global.System.Data.DataColumn
        
        Private column金銭の貸借が成立しないときの措置 As Global.System.Data.DataColumn
        
        Private column当該建物の存する区域 As Global.System.Data.DataColumn
        
        Private columnアスベスト石綿使用調査の記録の有無 As Global.System.Data.DataColumn
        
        Private columnアスベスト石綿使用調査の内容等 As Global.System.Data.DataColumn
        
        Private column耐震診断の有無 As Global.System.Data.DataColumn
        
        Private column耐震診断の内容等 As Global.System.Data.DataColumn
        
        Private column用途制限 As Global.System.Data.DataColumn
        
        Private columnペットの飼育 As Global.System.Data.DataColumn
        
        Private columnピアノ楽器等の演奏 As Global.System.Data.DataColumn
        
        Private column制限その他テキスト As Global.System.Data.DataColumn
        
        Private column制限その他 As Global.System.Data.DataColumn
        
        Private column利用制限 As Global.System.Data.DataColumn
        
        Private column用途制限２ As Global.System.Data.DataColumn
        
        Private columnペットの飼育２ As Global.System.Data.DataColumn
        
        Private columnピアノ楽器等の演奏２ As Global.System.Data.DataColumn
        
        Private column制限その他２テキスト As Global.System.Data.DataColumn
        
        Private column制限その他２ As Global.System.Data.DataColumn
        
        Private column利用制限２ As Global.System.Data.DataColumn
        
        Private column電気３ As Global.System.Data.DataColumn
        
        Private columnアンペア As Global.System.Data.DataColumn
        
        Private column電気メーター As Global.System.Data.DataColumn
        
        Private column動力 As Global.System.Data.DataColumn
        
        Private columnガス３ As Global.System.Data.DataColumn
        
        Private columnガスメーター As Global.System.Data.DataColumn
        
        Private columnコンロ３ As Global.System.Data.DataColumn
        
        Private columnガスチェック As Global.System.Data.DataColumn
        
        Private column電気チェック As Global.System.Data.DataColumn
        
        Private column台所３ As Global.System.Data.DataColumn
        
        Private column流しチェック As Global.System.Data.DataColumn
        
        Private column調理台チェック As Global.System.Data.DataColumn
        
        Private columnオープンチェック As Global.System.Data.DataColumn
        
        Private column食器棚チェック As Global.System.Data.DataColumn
        
        Private column換気扇チェック As Global.System.Data.DataColumn
        
        Private columnレンジフードチェック As Global.System.Data.DataColumn
        
        Private columnトイレ３ As Global.System.Data.DataColumn
        
        Private columnトイレ３の２ As Global.System.Data.DataColumn
        
        Private columnトイレ３の３ As Global.System.Data.DataColumn
        
        Private columnトイレ３の４ As Global.System.Data.DataColumn
        
        Private column浴室３ As Global.System.Data.DataColumn
        
        Private columnシャワー As Global.System.Data.DataColumn
        
        Private column洗面所３ As Global.System.Data.DataColumn
        
        Private column洗面器チェック As Global.System.Data.DataColumn
        
        Private column鏡チェック As Global.System.Data.DataColumn
        
        Private column給湯３ As Global.System.Data.DataColumn
        
        Private column厨房チェック As Global.System.Data.DataColumn
        
        Private column浴室チェック As Global.System.Data.DataColumn
        
        Private column洗面チェック As Global.System.Data.DataColumn
        
        Private column洗濯チェック As Global.System.Data.DataColumn
        
        Private columnその他給湯テキスト As Global.System.Data.DataColumn
        
        Private columnその他給湯チェック As Global.System.Data.DataColumn
        
        Private column電気チェック２ As Global.System.Data.DataColumn
        
        Private columnガスチェック２ As Global.System.Data.DataColumn
        
        Private column冷暖房３ As Global.System.Data.DataColumn
        
        Private column配管スリーブ As Global.System.Data.DataColumn
        
        Private columnエアコン As Global.System.Data.DataColumn
        
        Private columnセントラルヒーティング As Global.System.Data.DataColumn
        
        Private column照明３ As Global.System.Data.DataColumn
        
        Private column備付家具３ As Global.System.Data.DataColumn
        
        Private column下駄箱チェック As Global.System.Data.DataColumn
        
        Private columnクローゼットチェック As Global.System.Data.DataColumn
        
        Private columnその他備付家具テキスト As Global.System.Data.DataColumn
        
        Private columnその他備付家具チェック As Global.System.Data.DataColumn
        
        Private column冷蔵庫チェック As Global.System.Data.DataColumn
        
        Private columnエレベータ３ As Global.System.Data.DataColumn
        
        Private column人乗り As Global.System.Data.DataColumn
        
        Private column基 As Global.System.Data.DataColumn
        
        Private column電話設置３ As Global.System.Data.DataColumn
        
        Private column共聴設備３ As Global.System.Data.DataColumn
        
        Private column駐車場３ As Global.System.Data.DataColumn
        
        Private column駐車場利用 As Global.System.Data.DataColumn
        
        Private column駐車場月額 As Global.System.Data.DataColumn
        
        Private column駐輪場３ As Global.System.Data.DataColumn
        
        Private column駐輪場利用 As Global.System.Data.DataColumn
        
        Private column駐輪場月額 As Global.System.Data.DataColumn
        
        Private column設備その他１テキスト As Global.System.Data.DataColumn
        
        Private column設備その他２テキスト As Global.System.Data.DataColumn
        
        Private column設備その他３テキスト As Global.System.Data.DataColumn
        
        Private column担当者知事大臣 As Global.System.Data.DataColumn
        
        Private column設備その他１備考 As Global.System.Data.DataColumn
        
        Private column設備その他２備考 As Global.System.Data.DataColumn
        
        Private column設備その他３備考 As Global.System.Data.DataColumn
        
        Private column契約内容 As Global.System.Data.DataColumn
        
        Private column自元号 As Global.System.Data.DataColumn
        
        Private column至元号 As Global.System.Data.DataColumn
        
        Private column期間 As Global.System.Data.DataColumn
        
        Private column種類 As Global.System.Data.DataColumn
        
        Private column入居有無 As Global.System.Data.DataColumn
        
        Private column電気備考 As Global.System.Data.DataColumn
        
        Private columnガス備考 As Global.System.Data.DataColumn
        
        Private columnコンロ備考 As Global.System.Data.DataColumn
        
        Private column台所備考 As Global.System.Data.DataColumn
        
        Private columnトイレ備考 As Global.System.Data.DataColumn
        
        Private column浴室備考 As Global.System.Data.DataColumn
        
        Private column洗面所備考 As Global.System.Data.DataColumn
        
        Private column給湯備考 As Global.System.Data.DataColumn
        
        Private column冷暖房備考 As Global.System.Data.DataColumn
        
        Private column照明備考 As Global.System.Data.DataColumn
        
        Private column備付家具備考 As Global.System.Data.DataColumn
        
        Private columnエレベータ備考 As Global.System.Data.DataColumn
        
        Private column電話設置備考 As Global.System.Data.DataColumn
        
        Private column共聴設備備考 As Global.System.Data.DataColumn
        
        Private column駐車場備考 As Global.System.Data.DataColumn
        
        Private column駐輪場備考 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件２の２抽出Row(ByVal 物件コード As String, ByVal 物件名称 As String, ByVal 賃料 As Integer, ByVal 共益費の金額 As Integer, ByVal 礼金の金額 As Integer, ByVal 敷金の金額 As Integer, ByVal 更新料の金額 As Integer, ByVal 駐車場の金額 As Integer, ByVal 火災保険の金額 As Integer, ByVal その他項目 As String, ByVal その他の金額 As Integer, ByVal 保全措置を講ずるかどうか As String, ByVal 保全措置を行う機関 As String, ByVal 内容 As String, ByVal 金銭貸借のあっせんの有無 As String, ByVal 金銭の貸借が成立しないときの措置 As String, ByVal 当該建物の存する区域 As String, ByVal アスベスト石綿使用調査の記録の有無 As String, ByVal アスベスト石綿使用調査の内容等 As String, ByVal 耐震診断の有無 As String, ByVal 耐震診断の内容等 As String, ByVal 用途制限 As String, ByVal ペットの飼育 As String, ByVal ピアノ楽器等の演奏 As String, ByVal 制限その他テキスト As String, ByVal 制限その他 As String, ByVal 利用制限 As String, ByVal 用途制限２ As String, ByVal ペットの飼育２ As String, ByVal ピアノ楽器等の演奏２ As String, ByVal 制限その他２テキスト As String, ByVal 制限その他２ As String, ByVal 利用制限２ As String, ByVal 電気３ As String, ByVal アンペア As String, ByVal 電気メーター As String, ByVal 動力 As String, ByVal ガス３ As String, ByVal ガスメーター As String, ByVal コンロ３ As String, ByVal ガスチェック As Boolean, ByVal 電気チェック As Boolean, ByVal 台所３ As String, ByVal 流しチェック As Boolean, ByVal 調理台チェック As Boolean, ByVal オープンチェック As Boolean, ByVal 食器棚チェック As Boolean, ByVal 換気扇チェック As Boolean, ByVal レンジフードチェック As Boolean, ByVal トイレ３ As String, ByVal トイレ３の２ As String, ByVal トイレ３の３ As String, ByVal トイレ３の４ As String, ByVal 浴室３ As String, ByVal シャワー As String, ByVal 洗面所３ As String, ByVal 洗面器チェック As Boolean, ByVal 鏡チェック As Boolean, ByVal 給湯３ As String, ByVal 厨房チェック As Boolean, ByVal 浴室チェック As Boolean, ByVal 洗面チェック As Boolean, ByVal 洗濯チェック As Boolean, ByVal その他給湯テキスト As String, ByVal その他給湯チェック As Boolean, ByVal 電気チェック２ As Boolean, ByVal ガスチェック２ As Boolean, ByVal 冷暖房３ As String, ByVal 配管スリーブ As String, ByVal エアコン As String, ByVal セントラルヒーティング As String, ByVal 照明３ As String, ByVal 備付家具３ As String, ByVal 下駄箱チェック As Boolean, ByVal クローゼットチェック As Boolean, ByVal その他備付家具テキスト As String, ByVal その他備付家具チェック As Boolean, ByVal 冷蔵庫チェック As Boolean, ByVal エレベータ３ As String, ByVal 人乗り As String, ByVal 基 As String, ByVal 電話設置３ As String, ByVal 共聴設備３ As String, ByVal 駐車場３ As String, ByVal 駐車場利用 As String, ByVal 駐車場月額 As Integer, ByVal 駐輪場３ As String, ByVal 駐輪場利用 As String, ByVal 駐輪場月額 As Integer, ByVal 設備その他１テキスト As String, ByVal 設備その他２テキスト As String, ByVal 設備その他３テキスト As String, ByVal 担当者知事大臣 As String, ByVal 設備その他１備考 As String, ByVal 設備その他２備考 As String, ByVal 設備その他３備考 As String, ByVal 契約内容 As String, ByVal 自元号 As String, ByVal 至元号 As String, ByVal 期間 As Integer, ByVal 種類 As String, ByVal 入居有無 As String, ByVal 電気備考 As String, ByVal ガス備考 As String, ByVal コンロ備考 As String, ByVal 台所備考 As String, ByVal トイレ備考 As String, ByVal 浴室備考 As String, ByVal 洗面所備考 As String, ByVal 給湯備考 As String, ByVal 冷暖房備考 As String, ByVal 照明備考 As String, ByVal 備付家具備考 As String, ByVal エレベータ備考 As String, ByVal 電話設置備考 As String, ByVal 共聴設備備考 As String, ByVal 駐車場備考 As String, ByVal 駐輪場備考 As String) As PropertyExtractRow2
            Dim rowQ物件２の２抽出Row As PropertyExtractRow2 = CType(Me.NewRow,PropertyExtractRow2)
            Dim columnValuesArray() As Object = New Object() {物件コード, 物件名称, 賃料, 共益費の金額, 礼金の金額, 敷金の金額, 更新料の金額, 駐車場の金額, 火災保険の金額, その他項目, その他の金額, 保全措置を講ずるかどうか, 保全措置を行う機関, 内容, 金銭貸借のあっせんの有無, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等, 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限その他２テキスト, 制限その他２, 利用制限２, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, その他備付家具テキスト, その他備付家具チェック, 冷蔵庫チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設備その他１テキスト, 設備その他２テキスト, 設備その他３テキスト, 担当者知事大臣, 設備その他１備考, 設備その他２備考, 設備その他３備考, 契約内容, 自元号, 至元号, 期間, 種類, 入居有無, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考}
            rowQ物件２の２抽出Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ物件２の２抽出Row)
            Return rowQ物件２の２抽出Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyExtractTable = CType(MyBase.Clone,PropertyExtractTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyExtractTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column物件名称 = MyBase.Columns("物件名称")
            Me.column賃料 = MyBase.Columns("賃料")
            Me.column共益費の金額 = MyBase.Columns("共益費の金額")
            Me.column礼金の金額 = MyBase.Columns("礼金の金額")
            Me.column敷金の金額 = MyBase.Columns("敷金の金額")
            Me.column更新料の金額 = MyBase.Columns("更新料の金額")
            Me.column駐車場の金額 = MyBase.Columns("駐車場の金額")
            Me.column火災保険の金額 = MyBase.Columns("火災保険の金額")
            Me.columnその他項目 = MyBase.Columns("その他項目")
            Me.columnその他の金額 = MyBase.Columns("その他の金額")
            Me.column保全措置を講ずるかどうか = MyBase.Columns("保全措置を講ずるかどうか")
            Me.column保全措置を行う機関 = MyBase.Columns("保全措置を行う機関")
            Me.column内容 = MyBase.Columns("内容")
            Me.column金銭貸借のあっせんの有無 = MyBase.Columns("金銭貸借のあっせんの有無")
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
            Me.columnその他備付家具テキスト = MyBase.Columns("その他備付家具テキスト")
            Me.columnその他備付家具チェック = MyBase.Columns("その他備付家具チェック")
            Me.column冷蔵庫チェック = MyBase.Columns("冷蔵庫チェック")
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
            Me.column設備その他１テキスト = MyBase.Columns("設備その他１テキスト")
            Me.column設備その他２テキスト = MyBase.Columns("設備その他２テキスト")
            Me.column設備その他３テキスト = MyBase.Columns("設備その他３テキスト")
            Me.column担当者知事大臣 = MyBase.Columns("担当者知事大臣")
            Me.column設備その他１備考 = MyBase.Columns("設備その他１備考")
            Me.column設備その他２備考 = MyBase.Columns("設備その他２備考")
            Me.column設備その他３備考 = MyBase.Columns("設備その他３備考")
            Me.column契約内容 = MyBase.Columns("契約内容")
            Me.column自元号 = MyBase.Columns("自元号")
            Me.column至元号 = MyBase.Columns("至元号")
            Me.column期間 = MyBase.Columns("期間")
            Me.column種類 = MyBase.Columns("種類")
            Me.column入居有無 = MyBase.Columns("入居有無")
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
        End Sub
        
    End Class
    
End Class
