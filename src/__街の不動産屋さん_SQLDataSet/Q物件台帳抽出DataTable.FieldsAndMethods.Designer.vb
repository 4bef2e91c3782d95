Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件台帳抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件台帳抽出Row)
        
        Private column連番 As Global.System.Data.DataColumn
        
        Private column物件コード As Global.System.Data.DataColumn
        
        Private column物件名称 As Global.System.Data.DataColumn
        
        Private column物件名称フリガナ As Global.System.Data.DataColumn
        
        Private column指定場所 As Global.System.Data.DataColumn
        
        Private columnグループコード As Global.System.Data.DataColumn
        
        Private column貸主コード As Global.System.Data.DataColumn
        
        Private column借主コード As Global.System.Data.DataColumn
        
        Private column担当者コード As Global.System.Data.DataColumn
        
        Private column間取りコード As Global.System.Data.DataColumn
        
        Private column構造コード As Global.System.Data.DataColumn
        
        Private column占有面積 As Global.System.Data.DataColumn
        
        Private column方角 As Global.System.Data.DataColumn
        
        Private column建築年 As Global.System.Data.DataColumn
        
        Private column階建て As Global.System.Data.DataColumn
        
        Private column階 As Global.System.Data.DataColumn
        
        Private column賃料 As Global.System.Data.DataColumn
        
        Private column共益費の有無 As Global.System.Data.DataColumn
        
        Private column共益費の金額 As Global.System.Data.DataColumn
        
        Private column礼金の有無 As Global.System.Data.DataColumn
        
        Private column礼金の金額 As Global.System.Data.DataColumn
        
        Private column敷金の有無 As Global.System.Data.DataColumn
        
        Private column敷金の金額 As Global.System.Data.DataColumn
        
        Private column更新料の有無 As Global.System.Data.DataColumn
        
        Private column更新料の金額 As Global.System.Data.DataColumn
        
        Private columnその他の有無 As Global.System.Data.DataColumn
        
        Private columnその他の金額 As Global.System.Data.DataColumn
        
        Private columnその他項目 As Global.System.Data.DataColumn
        
        Private column駐車場の有無 As Global.System.Data.DataColumn
        
        Private column駐車場の金額 As Global.System.Data.DataColumn
        
        Private column業者管理の有無 As Global.System.Data.DataColumn
        
        Private column即時入居 As Global.System.Data.DataColumn
        
        Private column入居可能年月日 As Global.System.Data.DataColumn
        
        Private column法人個人 As Global.System.Data.DataColumn
        
        Private column摘要 As Global.System.Data.DataColumn
        
        Private column設備１チェック As Global.System.Data.DataColumn
        
        Private column設備２チェック As Global.System.Data.DataColumn
        
        Private column設備３チェック As Global.System.Data.DataColumn
        
        Private column設備４チェック As Global.System.Data.DataColumn
        
        Private column設備５チェック As Global.System.Data.DataColumn
        
        Private column設備６チェック As Global.System.Data.DataColumn
        
        Private column設備７チェック As Global.System.Data.DataColumn
        
        Private column設備８チェック As Global.System.Data.DataColumn
        
        Private column設備９チェック As Global.System.Data.DataColumn
        
        Private column設備１０チェック As Global.System.Data.DataColumn
        
        Private column設備１１チェック As Global.System.Data.DataColumn
        
        Private column設備１２チェック As Global.System.Data.DataColumn
        
        Private column設備１３チェック As Global.System.Data.DataColumn
        
        Private column設備１４チェック As Global.System.Data.DataColumn
        
        Private column設備１５チェック As Global.System.Data.DataColumn
        
        Private column設備１６チェック As Global.System.Data.DataColumn
        
        Private column設備１７チェック As Global.System.Data.DataColumn
        
        Private column設備１８チェック As Global.System.Data.DataColumn
        
        Private column設備１９チェック As Global.System.Data.DataColumn
        
        Private column設備２０チェック As Global.System.Data.DataColumn
        
        Private column設備２１チェック As Global.System.Data.DataColumn
        
        Private column設備２２チェック As Global.System.Data.DataColumn
        
        Private column設備２３チェック As Global.System.Data.DataColumn
        
        Private column設備２４チェック As Global.System.Data.DataColumn
        
        Private column設備２５チェック As Global.System.Data.DataColumn
        
        Private column設備２６チェック As Global.System.Data.DataColumn
        
        Private column設備２７チェック As Global.System.Data.DataColumn
        
        Private column設備２８チェック As Global.System.Data.DataColumn
        
        Private column設備２９チェック As Global.System.Data.DataColumn
        
        Private column設備３０チェック As Global.System.Data.DataColumn
        
        Private column入居者コード As Global.System.Data.DataColumn
        
        Private column保証人コード As Global.System.Data.DataColumn
        
        Private column礼金の月数 As Global.System.Data.DataColumn
        
        Private column敷金の月数 As Global.System.Data.DataColumn
        
        Private column更新料の月数 As Global.System.Data.DataColumn
        
        Private column住居表示上の所在地 As Global.System.Data.DataColumn
        
        Private column号室 As Global.System.Data.DataColumn
        
        Private column登記簿上の所在地 As Global.System.Data.DataColumn
        
        Private column登記簿上の所有者氏名 As Global.System.Data.DataColumn
        
        Private column貸主との関係 As Global.System.Data.DataColumn
        
        Private column登記簿上の所有者住所 As Global.System.Data.DataColumn
        
        Private column宅地建物取引業保証協会の名称及び所在地 As Global.System.Data.DataColumn
        
        Private column所属地方本部の名前及び所在地 As Global.System.Data.DataColumn
        
        Private column弁済業務保証金の供託所及び所在地 As Global.System.Data.DataColumn
        
        Private column自 As Global.System.Data.DataColumn
        
        Private column至 As Global.System.Data.DataColumn
        
        Private column入居年月日 As Global.System.Data.DataColumn
        
        Private column更新年月日 As Global.System.Data.DataColumn
        
        Private column退去年月日 As Global.System.Data.DataColumn
        
        Private column支払日 As Global.System.Data.DataColumn
        
        Private column支払銀行名 As Global.System.Data.DataColumn
        
        Private column支払銀行支店名 As Global.System.Data.DataColumn
        
        Private column支払口座種別 As Global.System.Data.DataColumn
        
        Private column支払口座番号 As Global.System.Data.DataColumn
        
        Private column支払口座名義 As Global.System.Data.DataColumn
        
        Private column支払口座名義フリガナ As Global.System.Data.DataColumn
        
        Private column通常の入金者 As Global.System.Data.DataColumn
        
        Private column火災保険の金額 As Global.System.Data.DataColumn
        
        Private column保険者 As Global.System.Data.DataColumn
        
        Private column管理の委託先 As Global.System.Data.DataColumn
        
        Private column管理の委託先郵便番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先住所１ As Global.System.Data.DataColumn
        
        Private column管理の委託先住所２ As Global.System.Data.DataColumn
        
        Private column管理の委託先電話番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先担当者氏名 As Global.System.Data.DataColumn
        
        Private column住居種類 As Global.System.Data.DataColumn
        
        Private column所有権にかかる権利に関する事項甲区 As Global.System.Data.DataColumn
        
        Private column仮登記 As Global.System.Data.DataColumn
        
        Private column仮差押 As Global.System.Data.DataColumn
        
        Private column差押 As Global.System.Data.DataColumn
        
        Private column所有権以外の権利乙区 As Global.System.Data.DataColumn
        
        Private column抵当権 As Global.System.Data.DataColumn
        
        Private column根抵当権 As Global.System.Data.DataColumn
        
        Private column新住宅市街地開発法 As Global.System.Data.DataColumn
        
        Private column新都市基盤整備法 As Global.System.Data.DataColumn
        
        Private column流通業務市街地整備法 As Global.System.Data.DataColumn
        
        Private column農地法 As Global.System.Data.DataColumn
        
        Private column制限の概要 As Global.System.Data.DataColumn
        
        Private column飲用水 As Global.System.Data.DataColumn
        
        Private column電力会社 As Global.System.Data.DataColumn
        
        Private columnガス As Global.System.Data.DataColumn
        
        Private column排水 As Global.System.Data.DataColumn
        
        Private column浄化槽 As Global.System.Data.DataColumn
        
        Private column飲用水整備予定 As Global.System.Data.DataColumn
        
        Private column電気整備予定 As Global.System.Data.DataColumn
        
        Private columnガス整備予定 As Global.System.Data.DataColumn
        
        Private column排水整備予定 As Global.System.Data.DataColumn
        
        Private column建物の形状および構造 As Global.System.Data.DataColumn
        
        Private column主要構造部内外装の仕上げ As Global.System.Data.DataColumn
        
        Private column設備の設置および構造 As Global.System.Data.DataColumn
        
        Private column設備備考 As Global.System.Data.DataColumn
        
        Private column保全措置を講ずるかどうか As Global.System.Data.DataColumn
        
        Private column保全措置を行う機関 As Global.System.Data.DataColumn
        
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
        
        Private columnその他備付家具テキスト As Global.System.Data.DataColumn
        
        Private columnその他備付家具チェック As Global.System.Data.DataColumn
        
        Private column下駄箱チェック As Global.System.Data.DataColumn
        
        Private columnクローゼットチェック As Global.System.Data.DataColumn
        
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
        
        Private column設備その他１備考 As Global.System.Data.DataColumn
        
        Private column設備その他２備考 As Global.System.Data.DataColumn
        
        Private column設備その他３備考 As Global.System.Data.DataColumn
        
        Private column入居時費用１ As Global.System.Data.DataColumn
        
        Private column入居時費用２ As Global.System.Data.DataColumn
        
        Private column入居時費用３ As Global.System.Data.DataColumn
        
        Private column入居時費用４ As Global.System.Data.DataColumn
        
        Private column入居時費用１金額 As Global.System.Data.DataColumn
        
        Private column入居時費用２金額 As Global.System.Data.DataColumn
        
        Private column入居時費用３金額 As Global.System.Data.DataColumn
        
        Private column入居時費用４金額 As Global.System.Data.DataColumn
        
        Private column退去時費用１ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column連番 = MyBase.Columns("連番")
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column物件名称 = MyBase.Columns("物件名称")
            Me.column物件名称フリガナ = MyBase.Columns("物件名称フリガナ")
            Me.column指定場所 = MyBase.Columns("指定場所")
            Me.columnグループコード = MyBase.Columns("グループコード")
            Me.column貸主コード = MyBase.Columns("貸主コード")
            Me.column借主コード = MyBase.Columns("借主コード")
            Me.column担当者コード = MyBase.Columns("担当者コード")
            Me.column間取りコード = MyBase.Columns("間取りコード")
            Me.column構造コード = MyBase.Columns("構造コード")
            Me.column占有面積 = MyBase.Columns("占有面積")
            Me.column方角 = MyBase.Columns("方角")
            Me.column建築年 = MyBase.Columns("建築年")
            Me.column階建て = MyBase.Columns("階建て")
            Me.column階 = MyBase.Columns("階")
            Me.column賃料 = MyBase.Columns("賃料")
            Me.column共益費の有無 = MyBase.Columns("共益費の有無")
            Me.column共益費の金額 = MyBase.Columns("共益費の金額")
            Me.column礼金の有無 = MyBase.Columns("礼金の有無")
            Me.column礼金の金額 = MyBase.Columns("礼金の金額")
            Me.column敷金の有無 = MyBase.Columns("敷金の有無")
            Me.column敷金の金額 = MyBase.Columns("敷金の金額")
            Me.column更新料の有無 = MyBase.Columns("更新料の有無")
            Me.column更新料の金額 = MyBase.Columns("更新料の金額")
            Me.columnその他の有無 = MyBase.Columns("その他の有無")
            Me.columnその他の金額 = MyBase.Columns("その他の金額")
            Me.columnその他項目 = MyBase.Columns("その他項目")
            Me.column駐車場の有無 = MyBase.Columns("駐車場の有無")
            Me.column駐車場の金額 = MyBase.Columns("駐車場の金額")
            Me.column業者管理の有無 = MyBase.Columns("業者管理の有無")
            Me.column即時入居 = MyBase.Columns("即時入居")
            Me.column入居可能年月日 = MyBase.Columns("入居可能年月日")
            Me.column法人個人 = MyBase.Columns("法人個人")
            Me.column摘要 = MyBase.Columns("摘要")
            Me.column設備１チェック = MyBase.Columns("設備１チェック")
            Me.column設備２チェック = MyBase.Columns("設備２チェック")
            Me.column設備３チェック = MyBase.Columns("設備３チェック")
            Me.column設備４チェック = MyBase.Columns("設備４チェック")
            Me.column設備５チェック = MyBase.Columns("設備５チェック")
            Me.column設備６チェック = MyBase.Columns("設備６チェック")
            Me.column設備７チェック = MyBase.Columns("設備７チェック")
            Me.column設備８チェック = MyBase.Columns("設備８チェック")
            Me.column設備９チェック = MyBase.Columns("設備９チェック")
            Me.column設備１０チェック = MyBase.Columns("設備１０チェック")
            Me.column設備１１チェック = MyBase.Columns("設備１１チェック")
            Me.column設備１２チェック = MyBase.Columns("設備１２チェック")
            Me.column設備１３チェック = MyBase.Columns("設備１３チェック")
            Me.column設備１４チェック = MyBase.Columns("設備１４チェック")
            Me.column設備１５チェック = MyBase.Columns("設備１５チェック")
            Me.column設備１６チェック = MyBase.Columns("設備１６チェック")
            Me.column設備１７チェック = MyBase.Columns("設備１７チェック")
            Me.column設備１８チェック = MyBase.Columns("設備１８チェック")
            Me.column設備１９チェック = MyBase.Columns("設備１９チェック")
            Me.column設備２０チェック = MyBase.Columns("設備２０チェック")
            Me.column設備２１チェック = MyBase.Columns("設備２１チェック")
            Me.column設備２２チェック = MyBase.Columns("設備２２チェック")
            Me.column設備２３チェック = MyBase.Columns("設備２３チェック")
            Me.column設備２４チェック = MyBase.Columns("設備２４チェック")
            Me.column設備２５チェック = MyBase.Columns("設備２５チェック")
            Me.column設備２６チェック = MyBase.Columns("設備２６チェック")
            Me.column設備２７チェック = MyBase.Columns("設備２７チェック")
            Me.column設備２８チェック = MyBase.Columns("設備２８チェック")
            Me.column設備２９チェック = MyBase.Columns("設備２９チェック")
            Me.column設備３０チェック = MyBase.Columns("設備３０チェック")
            Me.column入居者コード = MyBase.Columns("入居者コード")
            Me.column保証人コード = MyBase.Columns("保証人コード")
            Me.column礼金の月数 = MyBase.Columns("礼金の月数")
            Me.column敷金の月数 = MyBase.Columns("敷金の月数")
            Me.column更新料の月数 = MyBase.Columns("更新料の月数")
            Me.column住居表示上の所在地 = MyBase.Columns("住居表示上の所在地")
            Me.column号室 = MyBase.Columns("号室")
            Me.column登記簿上の所在地 = MyBase.Columns("登記簿上の所在地")
            Me.column登記簿上の所有者氏名 = MyBase.Columns("登記簿上の所有者氏名")
            Me.column貸主との関係 = MyBase.Columns("貸主との関係")
            Me.column登記簿上の所有者住所 = MyBase.Columns("登記簿上の所有者住所")
            Me.column宅地建物取引業保証協会の名称及び所在地 = MyBase.Columns("宅地建物取引業保証協会の名称及び所在地")
            Me.column所属地方本部の名前及び所在地 = MyBase.Columns("所属地方本部の名前及び所在地")
            Me.column弁済業務保証金の供託所及び所在地 = MyBase.Columns("弁済業務保証金の供託所及び所在地")
            Me.column自 = MyBase.Columns("自")
            Me.column至 = MyBase.Columns("至")
            Me.column入居年月日 = MyBase.Columns("入居年月日")
            Me.column更新年月日 = MyBase.Columns("更新年月日")
            Me.column退去年月日 = MyBase.Columns("退去年月日")
            Me.column支払日 = MyBase.Columns("支払日")
            Me.column支払銀行名 = MyBase.Columns("支払銀行名")
            Me.column支払銀行支店名 = MyBase.Columns("支払銀行支店名")
            Me.column支払口座種別 = MyBase.Columns("支払口座種別")
            Me.column支払口座番号 = MyBase.Columns("支払口座番号")
            Me.column支払口座名義 = MyBase.Columns("支払口座名義")
            Me.column支払口座名義フリガナ = MyBase.Columns("支払口座名義フリガナ")
            Me.column通常の入金者 = MyBase.Columns("通常の入金者")
            Me.column火災保険の金額 = MyBase.Columns("火災保険の金額")
            Me.column保険者 = MyBase.Columns("保険者")
            Me.column管理の委託先 = MyBase.Columns("管理の委託先")
            Me.column管理の委託先郵便番号 = MyBase.Columns("管理の委託先郵便番号")
            Me.column管理の委託先住所１ = MyBase.Columns("管理の委託先住所１")
            Me.column管理の委託先住所２ = MyBase.Columns("管理の委託先住所２")
            Me.column管理の委託先電話番号 = MyBase.Columns("管理の委託先電話番号")
            Me.column管理の委託先担当者氏名 = MyBase.Columns("管理の委託先担当者氏名")
            Me.column住居種類 = MyBase.Columns("住居種類")
            Me.column所有権にかかる権利に関する事項甲区 = MyBase.Columns("所有権にかかる権利に関する事項甲区")
            Me.column仮登記 = MyBase.Columns("仮登記")
            Me.column仮差押 = MyBase.Columns("仮差押")
            Me.column差押 = MyBase.Columns("差押")
            Me.column所有権以外の権利乙区 = MyBase.Columns("所有権以外の権利乙区")
            Me.column抵当権 = MyBase.Columns("抵当権")
            Me.column根抵当権 = MyBase.Columns("根抵当権")
            Me.column新住宅市街地開発法 = MyBase.Columns("新住宅市街地開発法")
            Me.column新都市基盤整備法 = MyBase.Columns("新都市基盤整備法")
            Me.column流通業務市街地整備法 = MyBase.Columns("流通業務市街地整備法")
            Me.column農地法 = MyBase.Columns("農地法")
            Me.column制限の概要 = MyBase.Columns("制限の概要")
            Me.column飲用水 = MyBase.Columns("飲用水")
            Me.column電力会社 = MyBase.Columns("電力会社")
            Me.columnガス = MyBase.Columns("ガス")
            Me.column排水 = MyBase.Columns("排水")
            Me.column浄化槽 = MyBase.Columns("浄化槽")
            Me.column飲用水整備予定 = MyBase.Columns("飲用水整備予定")
            Me.column電気整備予定 = MyBase.Columns("電気整備予定")
            Me.columnガス整備予定 = MyBase.Columns("ガス整備予定")
            Me.column排水整備予定 = MyBase.Columns("排水整備予定")
            Me.column建物の形状および構造 = MyBase.Columns("建物の形状および構造")
            Me.column主要構造部内外装の仕上げ = MyBase.Columns("主要構造部内外装の仕上げ")
            Me.column設備の設置および構造 = MyBase.Columns("設備の設置および構造")
            Me.column設備備考 = MyBase.Columns("設備備考")
            Me.column保全措置を講ずるかどうか = MyBase.Columns("保全措置を講ずるかどうか")
            Me.column保全措置を行う機関 = MyBase.Columns("保全措置を行う機関")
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
            Me.columnその他備付家具テキスト = MyBase.Columns("その他備付家具テキスト")
            Me.columnその他備付家具チェック = MyBase.Columns("その他備付家具チェック")
            Me.column下駄箱チェック = MyBase.Columns("下駄箱チェック")
            Me.columnクローゼットチェック = MyBase.Columns("クローゼットチェック")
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
            Me.column設備その他１備考 = MyBase.Columns("設備その他１備考")
            Me.column設備その他２備考 = MyBase.Columns("設備その他２備考")
            Me.column設備その他３備考 = MyBase.Columns("設備その他３備考")
            Me.column入居時費用１ = MyBase.Columns("入居時費用１")
            Me.column入居時費用２ = MyBase.Columns("入居時費用２")
            Me.column入居時費用３ = MyBase.Columns("入居時費用３")
            Me.column入居時費用４ = MyBase.Columns("入居時費用４")
            Me.column入居時費用１金額 = MyBase.Columns("入居時費用１金額")
            Me.column入居時費用２金額 = MyBase.Columns("入居時費用２金額")
            Me.column入居時費用３金額 = MyBase.Columns("入居時費用３金額")
            Me.column入居時費用４金額 = MyBase.Columns("入居時費用４金額")
            Me.column退去時費用１ = MyBase.Columns("退去時費用１")
            Me.column退去時費用２ = MyBase.Columns("退去時費用２")
            Me.column退去時費用３ = MyBase.Columns("退去時費用３")
            Me.column退去時費用４ = MyBase.Columns("退去時費用４")
            Me.column退去時費用１金額 = MyBase.Columns("退去時費用１金額")
            Me.column退去時費用２金額 = MyBase.Columns("退去時費用２金額")
            Me.column退去時費用３金額 = MyBase.Columns("退去時費用３金額")
            Me.column退去時費用４金額 = MyBase.Columns("退去時費用４金額")
            Me.column契約内容 = MyBase.Columns("契約内容")
            Me.column特約事項 = MyBase.Columns("特約事項")
            Me.column入力日 = MyBase.Columns("入力日")
        End Sub
        
    End Class
    
End Class
