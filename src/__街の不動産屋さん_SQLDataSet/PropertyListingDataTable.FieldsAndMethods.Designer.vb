Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow3)
        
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
        
        Private usageRestriction2 As Global.System.Data.DataColumn
        
        Private petKeeping2 As Global.System.Data.DataColumn
        
        Private pianoPlaying2 As Global.System.Data.DataColumn
        
        Private restrictionOther2Text As Global.System.Data.DataColumn
        
        Private restrictionOther2 As Global.System.Data.DataColumn
        
        Private useRestriction2 As Global.System.Data.DataColumn
        
        Private electricity3 As Global.System.Data.DataColumn
        
        Private columnアンペア As Global.System.Data.DataColumn
        
        Private column電気メーター As Global.System.Data.DataColumn
        
        Private column動力 As Global.System.Data.DataColumn
        
        Private gas3 As Global.System.Data.DataColumn
        
        Private columnガスメーター As Global.System.Data.DataColumn
        
        Private stove3 As Global.System.Data.DataColumn
        
        Private columnガスチェック As Global.System.Data.DataColumn
        
        Private column電気チェック As Global.System.Data.DataColumn
        
        Private kitchen3 As Global.System.Data.DataColumn
        
        Private column流しチェック As Global.System.Data.DataColumn
        
        Private column調理台チェック As Global.System.Data.DataColumn
        
        Private columnオープンチェック As Global.System.Data.DataColumn
        
        Private column食器棚チェック As Global.System.Data.DataColumn
        
        Private column換気扇チェック As Global.System.Data.DataColumn
        
        Private columnレンジフードチェック As Global.System.Data.DataColumn
        
        Private toilet3 As Global.System.Data.DataColumn
        
        Private toilet3Second As Global.System.Data.DataColumn
        
        Private toilet3Third As Global.System.Data.DataColumn
        
        Private toilet3Fourth As Global.System.Data.DataColumn
        
        Private bathroom3 As Global.System.Data.DataColumn
        
        Private columnシャワー As Global.System.Data.DataColumn
        
        Private washroom3 As Global.System.Data.DataColumn
        
        Private column洗面器チェック As Global.System.Data.DataColumn
        
        Private column鏡チェック As Global.System.Data.DataColumn
        
        Private hotWater3 As Global.System.Data.DataColumn
        
        Private column厨房チェック As Global.System.Data.DataColumn
        
        Private column浴室チェック As Global.System.Data.DataColumn
        
        Private column洗面チェック As Global.System.Data.DataColumn
        
        Private column洗濯チェック As Global.System.Data.DataColumn
        
        Private columnその他給湯テキスト As Global.System.Data.DataColumn
        
        Private columnその他給湯チェック As Global.System.Data.DataColumn
        
        Private electricityCheck2 As Global.System.Data.DataColumn
        
        Private gasCheck2 As Global.System.Data.DataColumn
        
        Private heating3 As Global.System.Data.DataColumn
        
        Private column配管スリーブ As Global.System.Data.DataColumn
        
        Private columnエアコン As Global.System.Data.DataColumn
        
        Private columnセントラルヒーティング As Global.System.Data.DataColumn
        
        Private lighting3 As Global.System.Data.DataColumn
        
        Private builtInFurniture3 As Global.System.Data.DataColumn
        
        Private column下駄箱チェック As Global.System.Data.DataColumn
        
        Private columnクローゼットチェック As Global.System.Data.DataColumn
        
        Private columnその他備付家具テキスト As Global.System.Data.DataColumn
        
        Private columnその他備付家具チェック As Global.System.Data.DataColumn
        
        Private column冷蔵庫チェック As Global.System.Data.DataColumn
        
        Private elevator3 As Global.System.Data.DataColumn
        
        Private column人乗り As Global.System.Data.DataColumn
        
        Private column基 As Global.System.Data.DataColumn
        
        Private telephone3 As Global.System.Data.DataColumn
        
        Private antennaSystem3 As Global.System.Data.DataColumn
        
        Private parking3 As Global.System.Data.DataColumn
        
        Private column駐車場利用 As Global.System.Data.DataColumn
        
        Private column駐車場月額 As Global.System.Data.DataColumn
        
        Private bicycleParking3 As Global.System.Data.DataColumn
        
        Private column駐輪場利用 As Global.System.Data.DataColumn
        
        Private column駐輪場月額 As Global.System.Data.DataColumn
        
        Private facilityOther3Text As Global.System.Data.DataColumn
        
        Private facilityOther4Text As Global.System.Data.DataColumn
        
        Private facilityOther5Text As Global.System.Data.DataColumn
        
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
        
        Private facilityOther3Remarks As Global.System.Data.DataColumn
        
        Private facilityOther4Remarks As Global.System.Data.DataColumn
        
        Private facilityOther5Remarks As Global.System.Data.DataColumn
        
        Private column契約内容 As Global.System.Data.DataColumn
        
        Private column自元号 As Global.System.Data.DataColumn
        
        Private column至元号 As Global.System.Data.DataColumn
        
        Private column期間 As Global.System.Data.DataColumn
        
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
            Me.usageRestriction2 = MyBase.Columns("用途制限２")
            Me.petKeeping2 = MyBase.Columns("ペットの飼育２")
            Me.pianoPlaying2 = MyBase.Columns("ピアノ楽器等の演奏２")
            Me.restrictionOther2Text = MyBase.Columns("制限その他２テキスト")
            Me.restrictionOther2 = MyBase.Columns("制限その他２")
            Me.useRestriction2 = MyBase.Columns("利用制限２")
            Me.electricity3 = MyBase.Columns("電気３")
            Me.columnアンペア = MyBase.Columns("アンペア")
            Me.column電気メーター = MyBase.Columns("電気メーター")
            Me.column動力 = MyBase.Columns("動力")
            Me.gas3 = MyBase.Columns("ガス３")
            Me.columnガスメーター = MyBase.Columns("ガスメーター")
            Me.stove3 = MyBase.Columns("コンロ３")
            Me.columnガスチェック = MyBase.Columns("ガスチェック")
            Me.column電気チェック = MyBase.Columns("電気チェック")
            Me.kitchen3 = MyBase.Columns("台所３")
            Me.column流しチェック = MyBase.Columns("流しチェック")
            Me.column調理台チェック = MyBase.Columns("調理台チェック")
            Me.columnオープンチェック = MyBase.Columns("オープンチェック")
            Me.column食器棚チェック = MyBase.Columns("食器棚チェック")
            Me.column換気扇チェック = MyBase.Columns("換気扇チェック")
            Me.columnレンジフードチェック = MyBase.Columns("レンジフードチェック")
            Me.toilet3 = MyBase.Columns("トイレ３")
            Me.toilet3Second = MyBase.Columns("トイレ３の２")
            Me.toilet3Third = MyBase.Columns("トイレ３の３")
            Me.toilet3Fourth = MyBase.Columns("トイレ３の４")
            Me.bathroom3 = MyBase.Columns("浴室３")
            Me.columnシャワー = MyBase.Columns("シャワー")
            Me.washroom3 = MyBase.Columns("洗面所３")
            Me.column洗面器チェック = MyBase.Columns("洗面器チェック")
            Me.column鏡チェック = MyBase.Columns("鏡チェック")
            Me.hotWater3 = MyBase.Columns("給湯３")
            Me.column厨房チェック = MyBase.Columns("厨房チェック")
            Me.column浴室チェック = MyBase.Columns("浴室チェック")
            Me.column洗面チェック = MyBase.Columns("洗面チェック")
            Me.column洗濯チェック = MyBase.Columns("洗濯チェック")
            Me.columnその他給湯テキスト = MyBase.Columns("その他給湯テキスト")
            Me.columnその他給湯チェック = MyBase.Columns("その他給湯チェック")
            Me.electricityCheck2 = MyBase.Columns("電気チェック２")
            Me.gasCheck2 = MyBase.Columns("ガスチェック２")
            Me.heating3 = MyBase.Columns("冷暖房３")
            Me.column配管スリーブ = MyBase.Columns("配管スリーブ")
            Me.columnエアコン = MyBase.Columns("エアコン")
            Me.columnセントラルヒーティング = MyBase.Columns("セントラルヒーティング")
            Me.lighting3 = MyBase.Columns("照明３")
            Me.builtInFurniture3 = MyBase.Columns("備付家具３")
            Me.column下駄箱チェック = MyBase.Columns("下駄箱チェック")
            Me.columnクローゼットチェック = MyBase.Columns("クローゼットチェック")
            Me.columnその他備付家具テキスト = MyBase.Columns("その他備付家具テキスト")
            Me.columnその他備付家具チェック = MyBase.Columns("その他備付家具チェック")
            Me.column冷蔵庫チェック = MyBase.Columns("冷蔵庫チェック")
            Me.elevator3 = MyBase.Columns("エレベータ３")
            Me.column人乗り = MyBase.Columns("人乗り")
            Me.column基 = MyBase.Columns("基")
            Me.telephone3 = MyBase.Columns("電話設置３")
            Me.antennaSystem3 = MyBase.Columns("共聴設備３")
            Me.parking3 = MyBase.Columns("駐車場３")
            Me.column駐車場利用 = MyBase.Columns("駐車場利用")
            Me.column駐車場月額 = MyBase.Columns("駐車場月額")
            Me.bicycleParking3 = MyBase.Columns("駐輪場３")
            Me.column駐輪場利用 = MyBase.Columns("駐輪場利用")
            Me.column駐輪場月額 = MyBase.Columns("駐輪場月額")
            Me.facilityOther3Text = MyBase.Columns("設備その他３テキスト")
            Me.facilityOther4Text = MyBase.Columns("設備その他４テキスト")
            Me.facilityOther5Text = MyBase.Columns("設備その他５テキスト")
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
            Me.facilityOther3Remarks = MyBase.Columns("設備その他３備考")
            Me.facilityOther4Remarks = MyBase.Columns("設備その他４備考")
            Me.facilityOther5Remarks = MyBase.Columns("設備その他５備考")
            Me.column契約内容 = MyBase.Columns("契約内容")
            Me.column自元号 = MyBase.Columns("自元号")
            Me.column至元号 = MyBase.Columns("至元号")
            Me.column期間 = MyBase.Columns("期間")
        End Sub
        
    End Class
    
End Class
