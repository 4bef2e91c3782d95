Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyDataTable2
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow2)
        
        Private column物件コード As Global.System.Data.DataColumn
        
        Private column物件名称 As Global.System.Data.DataColumn
        
        Private column物件名称フリガナ As Global.System.Data.DataColumn
        
        Private column指定場所 As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column都道府県名 As Global.System.Data.DataColumn
        
        Private column市区町村名 As Global.System.Data.DataColumn
        
        Private column丁目 As Global.System.Data.DataColumn
        
        Private column番地 As Global.System.Data.DataColumn
        
        Private column物件住所１ As Global.System.Data.DataColumn
        
        Private column物件住所２ As Global.System.Data.DataColumn
        
        Private column間取り名 As Global.System.Data.DataColumn
        
        Private column構造名 As Global.System.Data.DataColumn
        
        Private column占有面積 As Global.System.Data.DataColumn
        
        Private column方角 As Global.System.Data.DataColumn
        
        Private column建築年 As Global.System.Data.DataColumn
        
        Private column階建て As Global.System.Data.DataColumn
        
        Private column階 As Global.System.Data.DataColumn
        
        Private column未定既定 As Global.System.Data.DataColumn
        
        Private column鉄道名 As Global.System.Data.DataColumn
        
        Private column駅名 As Global.System.Data.DataColumn
        
        Private columnバス所要時間 As Global.System.Data.DataColumn
        
        Private column徒歩所要時間 As Global.System.Data.DataColumn
        
        Private column賃料 As Global.System.Data.DataColumn
        
        Private column共益費の有無 As Global.System.Data.DataColumn
        
        Private column共益費の金額 As Global.System.Data.DataColumn
        
        Private column礼金の有無 As Global.System.Data.DataColumn
        
        Private column礼金の月数 As Global.System.Data.DataColumn
        
        Private column礼金の金額 As Global.System.Data.DataColumn
        
        Private column敷金の有無 As Global.System.Data.DataColumn
        
        Private column敷金の月数 As Global.System.Data.DataColumn
        
        Private column敷金の金額 As Global.System.Data.DataColumn
        
        Private column更新料の有無 As Global.System.Data.DataColumn
        
        Private column更新料の月数 As Global.System.Data.DataColumn
        
        Private column更新料の金額 As Global.System.Data.DataColumn
        
        Private columnその他の有無 As Global.System.Data.DataColumn
        
        Private columnその他項目 As Global.System.Data.DataColumn
        
        Private columnその他の金額 As Global.System.Data.DataColumn
        
        Private column駐車場の有無 As Global.System.Data.DataColumn
        
        Private column駐車場の金額 As Global.System.Data.DataColumn
        
        Private column業者管理の有無 As Global.System.Data.DataColumn
        
        Private column即時入居 As Global.System.Data.DataColumn
        
        Private column入居可能年月日 As Global.System.Data.DataColumn
        
        Private column入居可能年月日元号 As Global.System.Data.DataColumn
        
        Private column法人個人 As Global.System.Data.DataColumn
        
        Private column摘要 As Global.System.Data.DataColumn
        
        Private column設備１ As Global.System.Data.DataColumn
        
        Private column設備１チェック As Global.System.Data.DataColumn
        
        Private column設備２ As Global.System.Data.DataColumn
        
        Private column設備２チェック As Global.System.Data.DataColumn
        
        Private column設備３ As Global.System.Data.DataColumn
        
        Private column設備３チェック As Global.System.Data.DataColumn
        
        Private column設備４ As Global.System.Data.DataColumn
        
        Private column設備４チェック As Global.System.Data.DataColumn
        
        Private column設備５ As Global.System.Data.DataColumn
        
        Private column設備５チェック As Global.System.Data.DataColumn
        
        Private column設備６ As Global.System.Data.DataColumn
        
        Private column設備６チェック As Global.System.Data.DataColumn
        
        Private column設備７ As Global.System.Data.DataColumn
        
        Private column設備７チェック As Global.System.Data.DataColumn
        
        Private column設備８ As Global.System.Data.DataColumn
        
        Private column設備８チェック As Global.System.Data.DataColumn
        
        Private column設備９ As Global.System.Data.DataColumn
        
        Private column設備９チェック As Global.System.Data.DataColumn
        
        Private column設備１０ As Global.System.Data.DataColumn
        
        Private column設備１０チェック As Global.System.Data.DataColumn
        
        Private column設備１１ As Global.System.Data.DataColumn
        
        Private column設備１１チェック As Global.System.Data.DataColumn
        
        Private column設備１２ As Global.System.Data.DataColumn
        
        Private column設備１２チェック As Global.System.Data.DataColumn
        
        Private column設備１３ As Global.System.Data.DataColumn
        
        Private column設備１３チェック As Global.System.Data.DataColumn
        
        Private column設備１４ As Global.System.Data.DataColumn
        
        Private column設備１４チェック As Global.System.Data.DataColumn
        
        Private column設備１５ As Global.System.Data.DataColumn
        
        Private column設備１５チェック As Global.System.Data.DataColumn
        
        Private column設備１６ As Global.System.Data.DataColumn
        
        Private column設備１６チェック As Global.System.Data.DataColumn
        
        Private column設備１７ As Global.System.Data.DataColumn
        
        Private column設備１７チェック As Global.System.Data.DataColumn
        
        Private column設備１８ As Global.System.Data.DataColumn
        
        Private column設備１８チェック As Global.System.Data.DataColumn
        
        Private column設備１９ As Global.System.Data.DataColumn
        
        Private column設備１９チェック As Global.System.Data.DataColumn
        
        Private column設備２０ As Global.System.Data.DataColumn
        
        Private column設備２０チェック As Global.System.Data.DataColumn
        
        Private column設備２１ As Global.System.Data.DataColumn
        
        Private column設備２１チェック As Global.System.Data.DataColumn
        
        Private column設備２２ As Global.System.Data.DataColumn
        
        Private column設備２２チェック As Global.System.Data.DataColumn
        
        Private column設備２３ As Global.System.Data.DataColumn
        
        Private column設備２３チェック As Global.System.Data.DataColumn
        
        Private column設備２４ As Global.System.Data.DataColumn
        
        Private column設備２４チェック As Global.System.Data.DataColumn
        
        Private column設備２５ As Global.System.Data.DataColumn
        
        Private column設備２５チェック As Global.System.Data.DataColumn
        
        Private column設備２６ As Global.System.Data.DataColumn
        
        Private column設備２６チェック As Global.System.Data.DataColumn
        
        Private column設備２７ As Global.System.Data.DataColumn
        
        Private column設備２７チェック As Global.System.Data.DataColumn
        
        Private column設備２８ As Global.System.Data.DataColumn
        
        Private column設備２８チェック As Global.System.Data.DataColumn
        
        Private column設備２９ As Global.System.Data.DataColumn
        
        Private column設備２９チェック As Global.System.Data.DataColumn
        
        Private column設備３０ As Global.System.Data.DataColumn
        
        Private column設備３０チェック As Global.System.Data.DataColumn
        
        Private column設備表示１ As Global.System.Data.DataColumn
        
        Private column設備表示２ As Global.System.Data.DataColumn
        
        Private column設備表示３ As Global.System.Data.DataColumn
        
        Private column設備表示４ As Global.System.Data.DataColumn
        
        Private column設備表示５ As Global.System.Data.DataColumn
        
        Private column設備表示６ As Global.System.Data.DataColumn
        
        Private column設備表示７ As Global.System.Data.DataColumn
        
        Private column設備表示８ As Global.System.Data.DataColumn
        
        Private column設備表示９ As Global.System.Data.DataColumn
        
        Private column設備表示１０ As Global.System.Data.DataColumn
        
        Private column設備表示１１ As Global.System.Data.DataColumn
        
        Private column設備表示１２ As Global.System.Data.DataColumn
        
        Private column設備表示１３ As Global.System.Data.DataColumn
        
        Private column設備表示１４ As Global.System.Data.DataColumn
        
        Private column設備表示１５ As Global.System.Data.DataColumn
        
        Private column設備表示１６ As Global.System.Data.DataColumn
        
        Private column設備表示１７ As Global.System.Data.DataColumn
        
        Private column設備表示１８ As Global.System.Data.DataColumn
        
        Private column設備表示１９ As Global.System.Data.DataColumn
        
        Private column設備表示２０ As Global.System.Data.DataColumn
        
        Private column設備表示２１ As Global.System.Data.DataColumn
        
        Private column設備表示２２ As Global.System.Data.DataColumn
        
        Private column設備表示２３ As Global.System.Data.DataColumn
        
        Private column設備表示２４ As Global.System.Data.DataColumn
        
        Private column設備表示２５ As Global.System.Data.DataColumn
        
        Private column設備表示２６ As Global.System.Data.DataColumn
        
        Private column設備表示２７ As Global.System.Data.DataColumn
        
        Private column貸主名 As Global.System.Data.DataColumn
        
        Private column借主名 As Global.System.Data.DataColumn
        
        Private column貸主フリガナ As Global.System.Data.DataColumn
        
        Private column入居者名 As Global.System.Data.DataColumn
        
        Private column保証人名 As Global.System.Data.DataColumn
        
        Private column宅建主任者登録番号 As Global.System.Data.DataColumn
        
        Private column県 As Global.System.Data.DataColumn
        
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
        
        Private column期間 As Global.System.Data.DataColumn
        
        Private column入居年月日 As Global.System.Data.DataColumn
        
        Private column更新年月日 As Global.System.Data.DataColumn
        
        Private column退去年月日 As Global.System.Data.DataColumn
        
        Private column特約事項 As Global.System.Data.DataColumn
        
        Private column貸主郵便番号 As Global.System.Data.DataColumn
        
        Private column貸主住所１ As Global.System.Data.DataColumn
        
        Private column貸主住所２ As Global.System.Data.DataColumn
        
        Private column貸主電話番号１ As Global.System.Data.DataColumn
        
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
        
        Private column飲用水２ As Global.System.Data.DataColumn
        
        Private column電気整備予定 As Global.System.Data.DataColumn
        
        Private columnガス整備予定 As Global.System.Data.DataColumn
        
        Private column排水整備予定 As Global.System.Data.DataColumn
        
        Private column飲用水整備予定備考 As Global.System.Data.DataColumn
        
        Private column電気整備予定備考 As Global.System.Data.DataColumn
        
        Private columnガス整備予定備考 As Global.System.Data.DataColumn
        
        Private column排水整備予定備考 As Global.System.Data.DataColumn
        
        Private column建物の形状および構造 As Global.System.Data.DataColumn
        
        Private column主要構造部内外装の仕上げ As Global.System.Data.DataColumn
        
        Private column設備の設置および構造 As Global.System.Data.DataColumn
        
        Private column設備備考 As Global.System.Data.DataColumn
        
        Private column添付資料１ As Global.System.Data.DataColumn
        
        Private column添付資料２ As Global.System.Data.DataColumn
        
        Private column添付資料３ As Global.System.Data.DataColumn
        
        Private column添付資料４ As Global.System.Data.DataColumn
        
        Private column添付資料５ As Global.System.Data.DataColumn
        
        Private column添付資料６ As Global.System.Data.DataColumn
        
        Private column添付資料７ As Global.System.Data.DataColumn
        
        Private column添付資料８ As Global.System.Data.DataColumn
        
        Private column添付資料９ As Global.System.Data.DataColumn
        
        Private column添付資料１０ As Global.System.Data.DataColumn
        
        Private column添付資料備考 As Global.System.Data.DataColumn
        
        Private column貸与品 As Global.System.Data.DataColumn
        
        Private column共同仲介者県 As Global.System.Data.DataColumn
        
        Private column共同仲介者知事大臣 As Global.System.Data.DataColumn
        
        Private column共同仲介者免許回数 As Global.System.Data.DataColumn
        
        Private column共同仲介者免許番号 As Global.System.Data.DataColumn
        
        Private column共同仲介者免許年月日 As Global.System.Data.DataColumn
        
        Private column共同仲介者主たる事務所所在地 As Global.System.Data.DataColumn
        
        Private column共同仲介者商号 As Global.System.Data.DataColumn
        
        Private column共同仲介者代表者氏名 As Global.System.Data.DataColumn
        
        Private column共同仲介者宅建主任 As Global.System.Data.DataColumn
        
        Private column共同仲介者宅建主任県省庁 As Global.System.Data.DataColumn
        
        Private column共同仲介者宅建主任知事大臣 As Global.System.Data.DataColumn
        
        Private column共同仲介者電話番号 As Global.System.Data.DataColumn
        
        Private column共同仲介者宅地建物取引業保証協会の名称及び所在地 As Global.System.Data.DataColumn
        
        Private column共同仲介者宅建主任登録番号 As Global.System.Data.DataColumn
        
        Private column共同仲介者所属地方本部の名前及び所在地 As Global.System.Data.DataColumn
        
        Private column共同仲介者弁済業務保証金の供託所及び所在地 As Global.System.Data.DataColumn
        
        Private column画像パス１ As Global.System.Data.DataColumn
        
        Private column画像パス２ As Global.System.Data.DataColumn
        
        Private column画像パス３ As Global.System.Data.DataColumn
        
        Private column画像パス４ As Global.System.Data.DataColumn
        
        Private column画像パス５ As Global.System.Data.DataColumn
        
        Private column画像パス６ As Global.System.Data.DataColumn
        
        Private column画像パス７ As Global.System.Data.DataColumn
        
        Private column画像パス８ As Global.System.Data.DataColumn
        
        Private column画像パス９ As Global.System.Data.DataColumn
        
        Private column画像パス１０ As Global.System.Data.DataColumn
        
        Private column画像パス１１ As Global.System.Data.DataColumn
        
        Private column貸主コード As Global.System.Data.DataColumn
        
        Private column持参先 As Global.System.Data.DataColumn
        
        Private column種類 As Global.System.Data.DataColumn
        
        Private column入居有無 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column物件名称 = MyBase.Columns("物件名称")
            Me.column物件名称フリガナ = MyBase.Columns("物件名称フリガナ")
            Me.column指定場所 = MyBase.Columns("指定場所")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column郵便番号 = MyBase.Columns("郵便番号")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
            Me.column市区町村名 = MyBase.Columns("市区町村名")
            Me.column丁目 = MyBase.Columns("丁目")
            Me.column番地 = MyBase.Columns("番地")
            Me.column物件住所１ = MyBase.Columns("物件住所１")
            Me.column物件住所２ = MyBase.Columns("物件住所２")
            Me.column間取り名 = MyBase.Columns("間取り名")
            Me.column構造名 = MyBase.Columns("構造名")
            Me.column占有面積 = MyBase.Columns("占有面積")
            Me.column方角 = MyBase.Columns("方角")
            Me.column建築年 = MyBase.Columns("建築年")
            Me.column階建て = MyBase.Columns("階建て")
            Me.column階 = MyBase.Columns("階")
            Me.column未定既定 = MyBase.Columns("未定既定")
            Me.column鉄道名 = MyBase.Columns("鉄道名")
            Me.column駅名 = MyBase.Columns("駅名")
            Me.columnバス所要時間 = MyBase.Columns("バス所要時間")
            Me.column徒歩所要時間 = MyBase.Columns("徒歩所要時間")
            Me.column賃料 = MyBase.Columns("賃料")
            Me.column共益費の有無 = MyBase.Columns("共益費の有無")
            Me.column共益費の金額 = MyBase.Columns("共益費の金額")
            Me.column礼金の有無 = MyBase.Columns("礼金の有無")
            Me.column礼金の月数 = MyBase.Columns("礼金の月数")
            Me.column礼金の金額 = MyBase.Columns("礼金の金額")
            Me.column敷金の有無 = MyBase.Columns("敷金の有無")
            Me.column敷金の月数 = MyBase.Columns("敷金の月数")
            Me.column敷金の金額 = MyBase.Columns("敷金の金額")
            Me.column更新料の有無 = MyBase.Columns("更新料の有無")
            Me.column更新料の月数 = MyBase.Columns("更新料の月数")
            Me.column更新料の金額 = MyBase.Columns("更新料の金額")
            Me.columnその他の有無 = MyBase.Columns("その他の有無")
            Me.columnその他項目 = MyBase.Columns("その他項目")
            Me.columnその他の金額 = MyBase.Columns("その他の金額")
            Me.column駐車場の有無 = MyBase.Columns("駐車場の有無")
            Me.column駐車場の金額 = MyBase.Columns("駐車場の金額")
            Me.column業者管理の有無 = MyBase.Columns("業者管理の有無")
            Me.column即時入居 = MyBase.Columns("即時入居")
            Me.column入居可能年月日 = MyBase.Columns("入居可能年月日")
            Me.column入居可能年月日元号 = MyBase.Columns("入居可能年月日元号")
            Me.column法人個人 = MyBase.Columns("法人個人")
            Me.column摘要 = MyBase.Columns("摘要")
            Me.column設備１ = MyBase.Columns("設備１")
            Me.column設備１チェック = MyBase.Columns("設備１チェック")
            Me.column設備２ = MyBase.Columns("設備２")
            Me.column設備２チェック = MyBase.Columns("設備２チェック")
            Me.column設備３ = MyBase.Columns("設備３")
            Me.column設備３チェック = MyBase.Columns("設備３チェック")
            Me.column設備４ = MyBase.Columns("設備４")
            Me.column設備４チェック = MyBase.Columns("設備４チェック")
            Me.column設備５ = MyBase.Columns("設備５")
            Me.column設備５チェック = MyBase.Columns("設備５チェック")
            Me.column設備６ = MyBase.Columns("設備６")
            Me.column設備６チェック = MyBase.Columns("設備６チェック")
            Me.column設備７ = MyBase.Columns("設備７")
            Me.column設備７チェック = MyBase.Columns("設備７チェック")
            Me.column設備８ = MyBase.Columns("設備８")
            Me.column設備８チェック = MyBase.Columns("設備８チェック")
            Me.column設備９ = MyBase.Columns("設備９")
            Me.column設備９チェック = MyBase.Columns("設備９チェック")
            Me.column設備１０ = MyBase.Columns("設備１０")
            Me.column設備１０チェック = MyBase.Columns("設備１０チェック")
            Me.column設備１１ = MyBase.Columns("設備１１")
            Me.column設備１１チェック = MyBase.Columns("設備１１チェック")
            Me.column設備１２ = MyBase.Columns("設備１２")
            Me.column設備１２チェック = MyBase.Columns("設備１２チェック")
            Me.column設備１３ = MyBase.Columns("設備１３")
            Me.column設備１３チェック = MyBase.Columns("設備１３チェック")
            Me.column設備１４ = MyBase.Columns("設備１４")
            Me.column設備１４チェック = MyBase.Columns("設備１４チェック")
            Me.column設備１５ = MyBase.Columns("設備１５")
            Me.column設備１５チェック = MyBase.Columns("設備１５チェック")
            Me.column設備１６ = MyBase.Columns("設備１６")
            Me.column設備１６チェック = MyBase.Columns("設備１６チェック")
            Me.column設備１７ = MyBase.Columns("設備１７")
            Me.column設備１７チェック = MyBase.Columns("設備１７チェック")
            Me.column設備１８ = MyBase.Columns("設備１８")
            Me.column設備１８チェック = MyBase.Columns("設備１８チェック")
            Me.column設備１９ = MyBase.Columns("設備１９")
            Me.column設備１９チェック = MyBase.Columns("設備１９チェック")
            Me.column設備２０ = MyBase.Columns("設備２０")
            Me.column設備２０チェック = MyBase.Columns("設備２０チェック")
            Me.column設備２１ = MyBase.Columns("設備２１")
            Me.column設備２１チェック = MyBase.Columns("設備２１チェック")
            Me.column設備２２ = MyBase.Columns("設備２２")
            Me.column設備２２チェック = MyBase.Columns("設備２２チェック")
            Me.column設備２３ = MyBase.Columns("設備２３")
            Me.column設備２３チェック = MyBase.Columns("設備２３チェック")
            Me.column設備２４ = MyBase.Columns("設備２４")
            Me.column設備２４チェック = MyBase.Columns("設備２４チェック")
            Me.column設備２５ = MyBase.Columns("設備２５")
            Me.column設備２５チェック = MyBase.Columns("設備２５チェック")
            Me.column設備２６ = MyBase.Columns("設備２６")
            Me.column設備２６チェック = MyBase.Columns("設備２６チェック")
            Me.column設備２７ = MyBase.Columns("設備２７")
            Me.column設備２７チェック = MyBase.Columns("設備２７チェック")
            Me.column設備２８ = MyBase.Columns("設備２８")
            Me.column設備２８チェック = MyBase.Columns("設備２８チェック")
            Me.column設備２９ = MyBase.Columns("設備２９")
            Me.column設備２９チェック = MyBase.Columns("設備２９チェック")
            Me.column設備３０ = MyBase.Columns("設備３０")
            Me.column設備３０チェック = MyBase.Columns("設備３０チェック")
            Me.column設備表示１ = MyBase.Columns("設備表示１")
            Me.column設備表示２ = MyBase.Columns("設備表示２")
            Me.column設備表示３ = MyBase.Columns("設備表示３")
            Me.column設備表示４ = MyBase.Columns("設備表示４")
            Me.column設備表示５ = MyBase.Columns("設備表示５")
            Me.column設備表示６ = MyBase.Columns("設備表示６")
            Me.column設備表示７ = MyBase.Columns("設備表示７")
            Me.column設備表示８ = MyBase.Columns("設備表示８")
            Me.column設備表示９ = MyBase.Columns("設備表示９")
            Me.column設備表示１０ = MyBase.Columns("設備表示１０")
            Me.column設備表示１１ = MyBase.Columns("設備表示１１")
            Me.column設備表示１２ = MyBase.Columns("設備表示１２")
            Me.column設備表示１３ = MyBase.Columns("設備表示１３")
            Me.column設備表示１４ = MyBase.Columns("設備表示１４")
            Me.column設備表示１５ = MyBase.Columns("設備表示１５")
            Me.column設備表示１６ = MyBase.Columns("設備表示１６")
            Me.column設備表示１７ = MyBase.Columns("設備表示１７")
            Me.column設備表示１８ = MyBase.Columns("設備表示１８")
            Me.column設備表示１９ = MyBase.Columns("設備表示１９")
            Me.column設備表示２０ = MyBase.Columns("設備表示２０")
            Me.column設備表示２１ = MyBase.Columns("設備表示２１")
            Me.column設備表示２２ = MyBase.Columns("設備表示２２")
            Me.column設備表示２３ = MyBase.Columns("設備表示２３")
            Me.column設備表示２４ = MyBase.Columns("設備表示２４")
            Me.column設備表示２５ = MyBase.Columns("設備表示２５")
            Me.column設備表示２６ = MyBase.Columns("設備表示２６")
            Me.column設備表示２７ = MyBase.Columns("設備表示２７")
            Me.column貸主名 = MyBase.Columns("貸主名")
            Me.column借主名 = MyBase.Columns("借主名")
            Me.column貸主フリガナ = MyBase.Columns("貸主フリガナ")
            Me.column入居者名 = MyBase.Columns("入居者名")
            Me.column保証人名 = MyBase.Columns("保証人名")
            Me.column宅建主任者登録番号 = MyBase.Columns("宅建主任者登録番号")
            Me.column県 = MyBase.Columns("県")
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
            Me.column期間 = MyBase.Columns("期間")
            Me.column入居年月日 = MyBase.Columns("入居年月日")
            Me.column更新年月日 = MyBase.Columns("更新年月日")
            Me.column退去年月日 = MyBase.Columns("退去年月日")
            Me.column特約事項 = MyBase.Columns("特約事項")
            Me.column貸主郵便番号 = MyBase.Columns("貸主郵便番号")
            Me.column貸主住所１ = MyBase.Columns("貸主住所１")
            Me.column貸主住所２ = MyBase.Columns("貸主住所２")
            Me.column貸主電話番号１ = MyBase.Columns("貸主電話番号１")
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
            Me.column飲用水２ = MyBase.Columns("飲用水２")
            Me.column電気整備予定 = MyBase.Columns("電気整備予定")
            Me.columnガス整備予定 = MyBase.Columns("ガス整備予定")
            Me.column排水整備予定 = MyBase.Columns("排水整備予定")
            Me.column飲用水整備予定備考 = MyBase.Columns("飲用水整備予定備考")
            Me.column電気整備予定備考 = MyBase.Columns("電気整備予定備考")
            Me.columnガス整備予定備考 = MyBase.Columns("ガス整備予定備考")
            Me.column排水整備予定備考 = MyBase.Columns("排水整備予定備考")
            Me.column建物の形状および構造 = MyBase.Columns("建物の形状および構造")
            Me.column主要構造部内外装の仕上げ = MyBase.Columns("主要構造部内外装の仕上げ")
            Me.column設備の設置および構造 = MyBase.Columns("設備の設置および構造")
            Me.column設備備考 = MyBase.Columns("設備備考")
            Me.column添付資料１ = MyBase.Columns("添付資料１")
            Me.column添付資料２ = MyBase.Columns("添付資料２")
            Me.column添付資料３ = MyBase.Columns("添付資料３")
            Me.column添付資料４ = MyBase.Columns("添付資料４")
            Me.column添付資料５ = MyBase.Columns("添付資料５")
            Me.column添付資料６ = MyBase.Columns("添付資料６")
            Me.column添付資料７ = MyBase.Columns("添付資料７")
            Me.column添付資料８ = MyBase.Columns("添付資料８")
            Me.column添付資料９ = MyBase.Columns("添付資料９")
            Me.column添付資料１０ = MyBase.Columns("添付資料１０")
            Me.column添付資料備考 = MyBase.Columns("添付資料備考")
            Me.column貸与品 = MyBase.Columns("貸与品")
            Me.column共同仲介者県 = MyBase.Columns("共同仲介者県")
            Me.column共同仲介者知事大臣 = MyBase.Columns("共同仲介者知事大臣")
            Me.column共同仲介者免許回数 = MyBase.Columns("共同仲介者免許回数")
            Me.column共同仲介者免許番号 = MyBase.Columns("共同仲介者免許番号")
            Me.column共同仲介者免許年月日 = MyBase.Columns("共同仲介者免許年月日")
            Me.column共同仲介者主たる事務所所在地 = MyBase.Columns("共同仲介者主たる事務所所在地")
            Me.column共同仲介者商号 = MyBase.Columns("共同仲介者商号")
            Me.column共同仲介者代表者氏名 = MyBase.Columns("共同仲介者代表者氏名")
            Me.column共同仲介者宅建主任 = MyBase.Columns("共同仲介者宅建主任")
            Me.column共同仲介者宅建主任県省庁 = MyBase.Columns("共同仲介者宅建主任県省庁")
            Me.column共同仲介者宅建主任知事大臣 = MyBase.Columns("共同仲介者宅建主任知事大臣")
            Me.column共同仲介者電話番号 = MyBase.Columns("共同仲介者電話番号")
            Me.column共同仲介者宅地建物取引業保証協会の名称及び所在地 = MyBase.Columns("共同仲介者宅地建物取引業保証協会の名称及び所在地")
            Me.column共同仲介者宅建主任登録番号 = MyBase.Columns("共同仲介者宅建主任登録番号")
            Me.column共同仲介者所属地方本部の名前及び所在地 = MyBase.Columns("共同仲介者所属地方本部の名前及び所在地")
            Me.column共同仲介者弁済業務保証金の供託所及び所在地 = MyBase.Columns("共同仲介者弁済業務保証金の供託所及び所在地")
            Me.column画像パス１ = MyBase.Columns("画像パス１")
            Me.column画像パス２ = MyBase.Columns("画像パス２")
            Me.column画像パス３ = MyBase.Columns("画像パス３")
            Me.column画像パス４ = MyBase.Columns("画像パス４")
            Me.column画像パス５ = MyBase.Columns("画像パス５")
            Me.column画像パス６ = MyBase.Columns("画像パス６")
            Me.column画像パス７ = MyBase.Columns("画像パス７")
            Me.column画像パス８ = MyBase.Columns("画像パス８")
            Me.column画像パス９ = MyBase.Columns("画像パス９")
            Me.column画像パス１０ = MyBase.Columns("画像パス１０")
            Me.column画像パス１１ = MyBase.Columns("画像パス１１")
            Me.column貸主コード = MyBase.Columns("貸主コード")
            Me.column持参先 = MyBase.Columns("持参先")
            Me.column種類 = MyBase.Columns("種類")
            Me.column入居有無 = MyBase.Columns("入居有無")
        End Sub
        
    End Class
    
End Class
