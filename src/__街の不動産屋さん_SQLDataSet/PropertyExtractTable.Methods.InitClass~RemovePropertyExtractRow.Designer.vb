Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyExtractRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コード)
            Me.column物件名称 = New Global.System.Data.DataColumn("物件名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件名称)
            Me.column賃料 = New Global.System.Data.DataColumn("賃料", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃料)
            Me.column共益費の金額 = New Global.System.Data.DataColumn("共益費の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共益費の金額)
            Me.column礼金の金額 = New Global.System.Data.DataColumn("礼金の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の金額)
            Me.column敷金の金額 = New Global.System.Data.DataColumn("敷金の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の金額)
            Me.column更新料の金額 = New Global.System.Data.DataColumn("更新料の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の金額)
            Me.column駐車場の金額 = New Global.System.Data.DataColumn("駐車場の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場の金額)
            Me.column火災保険の金額 = New Global.System.Data.DataColumn("火災保険の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column火災保険の金額)
            Me.columnその他項目 = New Global.System.Data.DataColumn("その他項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他項目)
            Me.columnその他の金額 = New Global.System.Data.DataColumn("その他の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の金額)
            Me.column保全措置を講ずるかどうか = New Global.System.Data.DataColumn("保全措置を講ずるかどうか", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保全措置を講ずるかどうか)
            Me.column保全措置を行う機関 = New Global.System.Data.DataColumn("保全措置を行う機関", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保全措置を行う機関)
            Me.column内容 = New Global.System.Data.DataColumn("内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内容)
            Me.column金銭貸借のあっせんの有無 = New Global.System.Data.DataColumn("金銭貸借のあっせんの有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金銭貸借のあっせんの有無)
            Me.column金銭の貸借が成立しないときの措置 = New Global.System.Data.DataColumn("金銭の貸借が成立しないときの措置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金銭の貸借が成立しないときの措置)
            Me.column当該建物の存する区域 = New Global.System.Data.DataColumn("当該建物の存する区域", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column当該建物の存する区域)
            Me.columnアスベスト石綿使用調査の記録の有無 = New Global.System.Data.DataColumn("アスベスト石綿使用調査の記録の有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnアスベスト石綿使用調査の記録の有無)
            Me.columnアスベスト石綿使用調査の内容等 = New Global.System.Data.DataColumn("アスベスト石綿使用調査の内容等", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnアスベスト石綿使用調査の内容等)
            Me.column耐震診断の有無 = New Global.System.Data.DataColumn("耐震診断の有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐震診断の有無)
            Me.column耐震診断の内容等 = New Global.System.Data.DataColumn("耐震診断の内容等", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column耐震診断の内容等)
            Me.column用途制限 = New Global.System.Data.DataColumn("用途制限", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途制限)
            Me.columnペットの飼育 = New Global.System.Data.DataColumn("ペットの飼育", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnペットの飼育)
            Me.columnピアノ楽器等の演奏 = New Global.System.Data.DataColumn("ピアノ楽器等の演奏", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnピアノ楽器等の演奏)
            Me.column制限その他テキスト = New Global.System.Data.DataColumn("制限その他テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制限その他テキスト)
            Me.column制限その他 = New Global.System.Data.DataColumn("制限その他", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制限その他)
            Me.column利用制限 = New Global.System.Data.DataColumn("利用制限", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column利用制限)
            Me.column用途制限２ = New Global.System.Data.DataColumn("用途制限２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column用途制限２)
            Me.columnペットの飼育２ = New Global.System.Data.DataColumn("ペットの飼育２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnペットの飼育２)
            Me.columnピアノ楽器等の演奏２ = New Global.System.Data.DataColumn("ピアノ楽器等の演奏２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnピアノ楽器等の演奏２)
            Me.column制限その他２テキスト = New Global.System.Data.DataColumn("制限その他２テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制限その他２テキスト)
            Me.column制限その他２ = New Global.System.Data.DataColumn("制限その他２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制限その他２)
            Me.column利用制限２ = New Global.System.Data.DataColumn("利用制限２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column利用制限２)
            Me.column電気３ = New Global.System.Data.DataColumn("電気３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気３)
            Me.columnアンペア = New Global.System.Data.DataColumn("アンペア", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnアンペア)
            Me.column電気メーター = New Global.System.Data.DataColumn("電気メーター", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気メーター)
            Me.column動力 = New Global.System.Data.DataColumn("動力", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column動力)
            Me.columnガス３ = New Global.System.Data.DataColumn("ガス３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガス３)
            Me.columnガスメーター = New Global.System.Data.DataColumn("ガスメーター", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガスメーター)
            Me.columnコンロ３ = New Global.System.Data.DataColumn("コンロ３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコンロ３)
            Me.columnガスチェック = New Global.System.Data.DataColumn("ガスチェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガスチェック)
            Me.column電気チェック = New Global.System.Data.DataColumn("電気チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気チェック)
            Me.column台所３ = New Global.System.Data.DataColumn("台所３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column台所３)
            Me.column流しチェック = New Global.System.Data.DataColumn("流しチェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column流しチェック)
            Me.column調理台チェック = New Global.System.Data.DataColumn("調理台チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column調理台チェック)
            Me.columnオープンチェック = New Global.System.Data.DataColumn("オープンチェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnオープンチェック)
            Me.column食器棚チェック = New Global.System.Data.DataColumn("食器棚チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column食器棚チェック)
            Me.column換気扇チェック = New Global.System.Data.DataColumn("換気扇チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column換気扇チェック)
            Me.columnレンジフードチェック = New Global.System.Data.DataColumn("レンジフードチェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnレンジフードチェック)
            Me.columnトイレ３ = New Global.System.Data.DataColumn("トイレ３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnトイレ３)
            Me.columnトイレ３の２ = New Global.System.Data.DataColumn("トイレ３の２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnトイレ３の２)
            Me.columnトイレ３の３ = New Global.System.Data.DataColumn("トイレ３の３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnトイレ３の３)
            Me.columnトイレ３の４ = New Global.System.Data.DataColumn("トイレ３の４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnトイレ３の４)
            Me.column浴室３ = New Global.System.Data.DataColumn("浴室３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column浴室３)
            Me.columnシャワー = New Global.System.Data.DataColumn("シャワー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnシャワー)
            Me.column洗面所３ = New Global.System.Data.DataColumn("洗面所３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column洗面所３)
            Me.column洗面器チェック = New Global.System.Data.DataColumn("洗面器チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column洗面器チェック)
            Me.column鏡チェック = New Global.System.Data.DataColumn("鏡チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鏡チェック)
            Me.column給湯３ = New Global.System.Data.DataColumn("給湯３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給湯３)
            Me.column厨房チェック = New Global.System.Data.DataColumn("厨房チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column厨房チェック)
            Me.column浴室チェック = New Global.System.Data.DataColumn("浴室チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column浴室チェック)
            Me.column洗面チェック = New Global.System.Data.DataColumn("洗面チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column洗面チェック)
            Me.column洗濯チェック = New Global.System.Data.DataColumn("洗濯チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column洗濯チェック)
            Me.columnその他給湯テキスト = New Global.System.Data.DataColumn("その他給湯テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他給湯テキスト)
            Me.columnその他給湯チェック = New Global.System.Data.DataColumn("その他給湯チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他給湯チェック)
            Me.column電気チェック２ = New Global.System.Data.DataColumn("電気チェック２", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気チェック２)
            Me.columnガスチェック２ = New Global.System.Data.DataColumn("ガスチェック２", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガスチェック２)
            Me.column冷暖房３ = New Global.System.Data.DataColumn("冷暖房３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冷暖房３)
            Me.column配管スリーブ = New Global.System.Data.DataColumn("配管スリーブ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配管スリーブ)
            Me.columnエアコン = New Global.System.Data.DataColumn("エアコン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエアコン)
            Me.columnセントラルヒーティング = New Global.System.Data.DataColumn("セントラルヒーティング", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnセントラルヒーティング)
            Me.column照明３ = New Global.System.Data.DataColumn("照明３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column照明３)
            Me.column備付家具３ = New Global.System.Data.DataColumn("備付家具３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備付家具３)
            Me.column下駄箱チェック = New Global.System.Data.DataColumn("下駄箱チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column下駄箱チェック)
            Me.columnクローゼットチェック = New Global.System.Data.DataColumn("クローゼットチェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnクローゼットチェック)
            Me.columnその他備付家具テキスト = New Global.System.Data.DataColumn("その他備付家具テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他備付家具テキスト)
            Me.columnその他備付家具チェック = New Global.System.Data.DataColumn("その他備付家具チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他備付家具チェック)
            Me.column冷蔵庫チェック = New Global.System.Data.DataColumn("冷蔵庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冷蔵庫チェック)
            Me.columnエレベータ３ = New Global.System.Data.DataColumn("エレベータ３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエレベータ３)
            Me.column人乗り = New Global.System.Data.DataColumn("人乗り", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column人乗り)
            Me.column基 = New Global.System.Data.DataColumn("基", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基)
            Me.column電話設置３ = New Global.System.Data.DataColumn("電話設置３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話設置３)
            Me.column共聴設備３ = New Global.System.Data.DataColumn("共聴設備３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共聴設備３)
            Me.column駐車場３ = New Global.System.Data.DataColumn("駐車場３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場３)
            Me.column駐車場利用 = New Global.System.Data.DataColumn("駐車場利用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場利用)
            Me.column駐車場月額 = New Global.System.Data.DataColumn("駐車場月額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場月額)
            Me.column駐輪場３ = New Global.System.Data.DataColumn("駐輪場３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐輪場３)
            Me.column駐輪場利用 = New Global.System.Data.DataColumn("駐輪場利用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐輪場利用)
            Me.column駐輪場月額 = New Global.System.Data.DataColumn("駐輪場月額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐輪場月額)
            Me.column設備その他１テキスト = New Global.System.Data.DataColumn("設備その他１テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他１テキスト)
            Me.column設備その他２テキスト = New Global.System.Data.DataColumn("設備その他２テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他２テキスト)
            Me.column設備その他３テキスト = New Global.System.Data.DataColumn("設備その他３テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他３テキスト)
            Me.column担当者知事大臣 = New Global.System.Data.DataColumn("担当者知事大臣", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者知事大臣)
            Me.column設備その他１備考 = New Global.System.Data.DataColumn("設備その他１備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他１備考)
            Me.column設備その他２備考 = New Global.System.Data.DataColumn("設備その他２備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他２備考)
            Me.column設備その他３備考 = New Global.System.Data.DataColumn("設備その他３備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他３備考)
            Me.column契約内容 = New Global.System.Data.DataColumn("契約内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column契約内容)
            Me.column自元号 = New Global.System.Data.DataColumn("自元号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自元号)
            Me.column至元号 = New Global.System.Data.DataColumn("至元号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column至元号)
            Me.column期間 = New Global.System.Data.DataColumn("期間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column期間)
            Me.column種類 = New Global.System.Data.DataColumn("種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種類)
            Me.column入居有無 = New Global.System.Data.DataColumn("入居有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居有無)
            Me.column電気備考 = New Global.System.Data.DataColumn("電気備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気備考)
            Me.columnガス備考 = New Global.System.Data.DataColumn("ガス備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガス備考)
            Me.columnコンロ備考 = New Global.System.Data.DataColumn("コンロ備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnコンロ備考)
            Me.column台所備考 = New Global.System.Data.DataColumn("台所備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column台所備考)
            Me.columnトイレ備考 = New Global.System.Data.DataColumn("トイレ備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnトイレ備考)
            Me.column浴室備考 = New Global.System.Data.DataColumn("浴室備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column浴室備考)
            Me.column洗面所備考 = New Global.System.Data.DataColumn("洗面所備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column洗面所備考)
            Me.column給湯備考 = New Global.System.Data.DataColumn("給湯備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給湯備考)
            Me.column冷暖房備考 = New Global.System.Data.DataColumn("冷暖房備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冷暖房備考)
            Me.column照明備考 = New Global.System.Data.DataColumn("照明備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column照明備考)
            Me.column備付家具備考 = New Global.System.Data.DataColumn("備付家具備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column備付家具備考)
            Me.columnエレベータ備考 = New Global.System.Data.DataColumn("エレベータ備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnエレベータ備考)
            Me.column電話設置備考 = New Global.System.Data.DataColumn("電話設置備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話設置備考)
            Me.column共聴設備備考 = New Global.System.Data.DataColumn("共聴設備備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共聴設備備考)
            Me.column駐車場備考 = New Global.System.Data.DataColumn("駐車場備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場備考)
            Me.column駐輪場備考 = New Global.System.Data.DataColumn("駐輪場備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐輪場備考)
            Me.column物件コード.MaxLength = 5
            Me.column物件名称.MaxLength = 255
            Me.columnその他項目.MaxLength = 50
            Me.column保全措置を講ずるかどうか.MaxLength = 16
            Me.column保全措置を行う機関.MaxLength = 255
            Me.column内容.MaxLength = 255
            Me.column金銭貸借のあっせんの有無.MaxLength = 16
            Me.column金銭の貸借が成立しないときの措置.MaxLength = 255
            Me.column当該建物の存する区域.MaxLength = 255
            Me.columnアスベスト石綿使用調査の記録の有無.MaxLength = 16
            Me.columnアスベスト石綿使用調査の内容等.MaxLength = 1073741823
            Me.column耐震診断の有無.MaxLength = 16
            Me.column耐震診断の内容等.MaxLength = 1073741823
            Me.column用途制限.MaxLength = 255
            Me.columnペットの飼育.MaxLength = 16
            Me.columnピアノ楽器等の演奏.MaxLength = 16
            Me.column制限その他テキスト.MaxLength = 32
            Me.column制限その他.MaxLength = 16
            Me.column利用制限.MaxLength = 255
            Me.column用途制限２.MaxLength = 255
            Me.columnペットの飼育２.MaxLength = 16
            Me.columnピアノ楽器等の演奏２.MaxLength = 16
            Me.column制限その他２テキスト.MaxLength = 32
            Me.column制限その他２.MaxLength = 16
            Me.column利用制限２.MaxLength = 255
            Me.column電気３.MaxLength = 16
            Me.columnアンペア.MaxLength = 16
            Me.column電気メーター.MaxLength = 16
            Me.column動力.MaxLength = 16
            Me.columnガス３.MaxLength = 16
            Me.columnガスメーター.MaxLength = 16
            Me.columnコンロ３.MaxLength = 16
            Me.column台所３.MaxLength = 16
            Me.columnトイレ３.MaxLength = 16
            Me.columnトイレ３の２.MaxLength = 16
            Me.columnトイレ３の３.MaxLength = 16
            Me.columnトイレ３の４.MaxLength = 16
            Me.column浴室３.MaxLength = 16
            Me.columnシャワー.MaxLength = 16
            Me.column洗面所３.MaxLength = 16
            Me.column給湯３.MaxLength = 16
            Me.columnその他給湯テキスト.MaxLength = 32
            Me.column冷暖房３.MaxLength = 16
            Me.column配管スリーブ.MaxLength = 16
            Me.columnエアコン.MaxLength = 2
            Me.columnセントラルヒーティング.MaxLength = 16
            Me.column照明３.MaxLength = 16
            Me.column備付家具３.MaxLength = 16
            Me.columnその他備付家具テキスト.MaxLength = 50
            Me.columnエレベータ３.MaxLength = 16
            Me.column人乗り.MaxLength = 2
            Me.column基.MaxLength = 2
            Me.column電話設置３.MaxLength = 16
            Me.column共聴設備３.MaxLength = 16
            Me.column駐車場３.MaxLength = 16
            Me.column駐車場利用.MaxLength = 16
            Me.column駐輪場３.MaxLength = 16
            Me.column駐輪場利用.MaxLength = 16
            Me.column設備その他１テキスト.MaxLength = 16
            Me.column設備その他２テキスト.MaxLength = 16
            Me.column設備その他３テキスト.MaxLength = 16
            Me.column担当者知事大臣.MaxLength = 10
            Me.column設備その他１備考.MaxLength = 255
            Me.column設備その他２備考.MaxLength = 255
            Me.column設備その他３備考.MaxLength = 255
            Me.column契約内容.MaxLength = 50
            Me.column自元号.ReadOnly = true
            Me.column自元号.MaxLength = 50
            Me.column至元号.ReadOnly = true
            Me.column至元号.MaxLength = 50
            Me.column期間.ReadOnly = true
            Me.column種類.MaxLength = 5
            Me.column入居有無.MaxLength = 2
            Me.column電気備考.MaxLength = 255
            Me.columnガス備考.MaxLength = 255
            Me.columnコンロ備考.MaxLength = 255
            Me.column台所備考.MaxLength = 255
            Me.columnトイレ備考.MaxLength = 255
            Me.column浴室備考.MaxLength = 255
            Me.column洗面所備考.MaxLength = 255
            Me.column給湯備考.MaxLength = 255
            Me.column冷暖房備考.MaxLength = 255
            Me.column照明備考.MaxLength = 255
            Me.column備付家具備考.MaxLength = 255
            Me.columnエレベータ備考.MaxLength = 255
            Me.column電話設置備考.MaxLength = 255
            Me.column共聴設備備考.MaxLength = 255
            Me.column駐車場備考.MaxLength = 255
            Me.column駐輪場備考.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPropertyExtractRow() As PropertyExtractRow2
            Return CType(Me.NewRow,PropertyExtractRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PropertyExtractRow2(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PropertyExtractRow2)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q物件２の２抽出RowChanged(Me, New PropertyExtractRowChangeEvent(CType(e.Row,PropertyExtractRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q物件２の２抽出RowChanging(Me, New PropertyExtractRowChangeEvent(CType(e.Row,PropertyExtractRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q物件２の２抽出RowDeleted(Me, New PropertyExtractRowChangeEvent(CType(e.Row,PropertyExtractRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q物件２の２抽出RowDeleting(Me, New PropertyExtractRowChangeEvent(CType(e.Row,PropertyExtractRow2), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePropertyExtractRow(ByVal row As PropertyExtractRow2)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
