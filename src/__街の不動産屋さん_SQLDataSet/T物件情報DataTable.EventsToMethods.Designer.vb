Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T物件情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of T物件情報Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T物件情報RowChanged As T物件情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T物件情報RowDeleting As T物件情報RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T物件情報RowDeleted As T物件情報RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT物件情報Row(ByVal row As T物件情報Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT物件情報Row( _
                    ByVal 物件コード As String,  _
                    ByVal 種類 As String,  _
                    ByVal 物件名称 As String,  _
                    ByVal 物件名称フリガナ As String,  _
                    ByVal 指定場所 As String,  _
                    ByVal グループコード As String,  _
                    ByVal グループ名 As String,  _
                    ByVal 貸主コード As String,  _
                    ByVal 借主コード As String,  _
                    ByVal 担当者コード As String,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 都道府県コード As String,  _
                    ByVal 市区町村コード As String,  _
                    ByVal 丁目 As String,  _
                    ByVal 番地 As String,  _
                    ByVal parentT間取りRowByFK_T物件情報_T間取り As T間取りRow,  _
                    ByVal parentT構造RowByFK_T物件情報_T構造 As T構造Row,  _
                    ByVal 占有面積 As Double,  _
                    ByVal 方角 As String,  _
                    ByVal 建築年 As Date,  _
                    ByVal 階建て As Short,  _
                    ByVal 階 As String,  _
                    ByVal 住居種類 As String,  _
                    ByVal 集合種類 As String,  _
                    ByVal 摘要 As String,  _
                    ByVal 未定既定 As Boolean,  _
                    ByVal 鉄道コード As String,  _
                    ByVal 駅コード As String,  _
                    ByVal バス所要時間 As String,  _
                    ByVal 徒歩所要時間 As String,  _
                    ByVal 賃料 As Integer,  _
                    ByVal 共益費の有無 As Boolean,  _
                    ByVal 共益費の金額 As Integer,  _
                    ByVal 礼金の有無 As Boolean,  _
                    ByVal 礼金の月数 As Integer,  _
                    ByVal 礼金の金額 As Integer,  _
                    ByVal 敷金の有無 As Boolean,  _
                    ByVal 敷金の月数 As Integer,  _
                    ByVal 敷金の金額 As Integer,  _
                    ByVal 更新料の有無 As Boolean,  _
                    ByVal 更新料の月数 As Integer,  _
                    ByVal 更新料の金額 As Integer,  _
                    ByVal その他の有無 As Boolean,  _
                    ByVal その他の金額 As Integer,  _
                    ByVal その他項目 As String,  _
                    ByVal 駐車場の有無 As Boolean,  _
                    ByVal 駐車場の金額 As Integer,  _
                    ByVal 入居有無 As String,  _
                    ByVal 即時入居 As Boolean,  _
                    ByVal 入居可能年月日 As Date,  _
                    ByVal 法人個人 As String,  _
                    ByVal 業者管理の有無 As Boolean,  _
                    ByVal 駐車場床状態 As String,  _
                    ByVal 駐車場屋根の有無 As String,  _
                    ByVal 車種 As String,  _
                    ByVal 車両ナンバー As String,  _
                    ByVal 入居者コード As String,  _
                    ByVal 保証人コード As String,  _
                    ByVal 設備１チェック As Boolean,  _
                    ByVal 設備２チェック As Boolean,  _
                    ByVal 設備３チェック As Boolean,  _
                    ByVal 設備４チェック As Boolean,  _
                    ByVal 設備５チェック As Boolean,  _
                    ByVal 設備６チェック As Boolean,  _
                    ByVal 設備７チェック As Boolean,  _
                    ByVal 設備８チェック As Boolean,  _
                    ByVal 設備９チェック As Boolean,  _
                    ByVal 設備１０チェック As Boolean,  _
                    ByVal 設備１１チェック As Boolean,  _
                    ByVal 設備１２チェック As Boolean,  _
                    ByVal 設備１３チェック As Boolean,  _
                    ByVal 設備１４チェック As Boolean,  _
                    ByVal 設備１５チェック As Boolean,  _
                    ByVal 設備１６チェック As Boolean,  _
                    ByVal 設備１７チェック As Boolean,  _
                    ByVal 設備１８チェック As Boolean,  _
                    ByVal 設備１９チェック As Boolean,  _
                    ByVal 設備２０チェック As Boolean,  _
                    ByVal 設備２１チェック As Boolean,  _
                    ByVal 設備２２チェック As Boolean,  _
                    ByVal 設備２３チェック As Boolean,  _
                    ByVal 設備２４チェック As Boolean,  _
                    ByVal 設備２５チェック As Boolean,  _
                    ByVal 設備２６チェック As Boolean,  _
                    ByVal 設備２７チェック As Boolean,  _
                    ByVal 設備２８チェック As Boolean,  _
                    ByVal 設備２９チェック As Boolean,  _
                    ByVal 設備３０チェック As Boolean,  _
                    ByVal 画像パス１ As String,  _
                    ByVal 画像パス２ As String,  _
                    ByVal 画像パス３ As String,  _
                    ByVal 画像パス４ As String,  _
                    ByVal 画像パス５ As String,  _
                    ByVal 画像パス６ As String,  _
                    ByVal 画像パス７ As String,  _
                    ByVal 画像パス８ As String,  _
                    ByVal 画像パス９ As String,  _
                    ByVal 画像パス１０ As String,  _
                    ByVal 画像パス１１ As String,  _
                    ByVal 画像パス１２ As String,  _
                    ByVal 住居表示上の所在地 As String,  _
                    ByVal 号室 As String,  _
                    ByVal 登記簿上の所在地 As String,  _
                    ByVal 登記簿上の所有者氏名 As String,  _
                    ByVal 貸主との関係 As String,  _
                    ByVal 登記簿上の所有者住所 As String,  _
                    ByVal 宅地建物取引業保証協会の名称及び所在地 As String,  _
                    ByVal 所属地方本部の名前及び所在地 As String,  _
                    ByVal 弁済業務保証金の供託所及び所在地 As String,  _
                    ByVal 自 As Date,  _
                    ByVal 至 As Date,  _
                    ByVal 入居年月日 As Date,  _
                    ByVal 更新年月日 As Date,  _
                    ByVal 退去年月日 As Date,  _
                    ByVal 契約内容 As String,  _
                    ByVal 特約事項 As String,  _
                    ByVal 入居時費用１ As String,  _
                    ByVal 入居時費用２ As String,  _
                    ByVal 入居時費用３ As String,  _
                    ByVal 入居時費用４ As String,  _
                    ByVal 入居時費用１金額 As Integer,  _
                    ByVal 入居時費用２金額 As Integer,  _
                    ByVal 入居時費用３金額 As Integer,  _
                    ByVal 入居時費用４金額 As Integer,  _
                    ByVal 退去時費用１ As String,  _
                    ByVal 退去時費用２ As String,  _
                    ByVal 退去時費用３ As String,  _
                    ByVal 退去時費用４ As String,  _
                    ByVal 退去時費用１金額 As Integer,  _
                    ByVal 退去時費用２金額 As Integer,  _
                    ByVal 退去時費用３金額 As Integer,  _
                    ByVal 退去時費用４金額 As Integer,  _
                    ByVal 持参振込別 As String,  _
                    ByVal 支払日 As String,  _
                    ByVal 前当翌 As String,  _
                    ByVal 支払銀行名 As String,  _
                    ByVal 支払銀行支店名 As String,  _
                    ByVal 支払口座名義 As String,  _
                    ByVal 支払口座名義フリガナ As String,  _
                    ByVal 支払口座種別 As String,  _
                    ByVal 支払口座番号 As String,  _
                    ByVal 通常の入金者 As String,  _
                    ByVal 持参先 As String,  _
                    ByVal 保険者 As String,  _
                    ByVal 火災保険の金額 As Integer,  _
                    ByVal 管理の委託先 As String,  _
                    ByVal 管理の委託先郵便番号 As String,  _
                    ByVal 管理の委託先住所１ As String,  _
                    ByVal 管理の委託先住所２ As String,  _
                    ByVal 管理の委託先電話番号 As String,  _
                    ByVal 全国賃貸不動産管理業協会会員番号 As String,  _
                    ByVal 管理の委託先担当者氏名 As String,  _
                    ByVal 賃貸住宅管理業者登録番号 As String,  _
                    ByVal 賃貸不動産管理士賃貸不動産経営管理士 As String,  _
                    ByVal 所有権にかかる権利に関する事項甲区 As String,  _
                    ByVal 仮登記 As Boolean,  _
                    ByVal 仮差押 As Boolean,  _
                    ByVal 差押 As Boolean,  _
                    ByVal 所有権以外の権利乙区 As String,  _
                    ByVal 抵当権 As Boolean,  _
                    ByVal 根抵当権 As Boolean,  _
                    ByVal 新住宅市街地開発法 As Boolean,  _
                    ByVal 新都市基盤整備法 As Boolean,  _
                    ByVal 流通業務市街地整備法 As Boolean,  _
                    ByVal 農地法 As Boolean,  _
                    ByVal 制限の概要 As String,  _
                    ByVal 飲用水 As String,  _
                    ByVal 電力会社 As String,  _
                    ByVal ガス As String,  _
                    ByVal 排水 As String,  _
                    ByVal 浄化槽 As String,  _
                    ByVal 飲用水整備予定 As Date,  _
                    ByVal 電気整備予定 As Date,  _
                    ByVal ガス整備予定 As Date,  _
                    ByVal 排水整備予定 As Date,  _
                    ByVal 飲用水整備予定備考 As String,  _
                    ByVal 飲用水２ As String,  _
                    ByVal 電気整備予定備考 As String,  _
                    ByVal ガス整備予定備考 As String,  _
                    ByVal 排水整備予定備考 As String,  _
                    ByVal 建物の形状および構造 As String,  _
                    ByVal 主要構造部内外装の仕上げ As String,  _
                    ByVal 設備の設置および構造 As String,  _
                    ByVal 設備備考 As String,  _
                    ByVal 保全措置を講ずるかどうか As String,  _
                    ByVal 保全措置を行う機関 As String,  _
                    ByVal 金銭貸借のあっせんの有無 As String,  _
                    ByVal 内容 As String,  _
                    ByVal 金銭の貸借が成立しないときの措置 As String,  _
                    ByVal 当該建物の存する区域 As String,  _
                    ByVal アスベスト石綿使用調査の記録の有無 As String,  _
                    ByVal アスベスト石綿使用調査の内容等 As String,  _
                    ByVal 耐震診断の有無 As String,  _
                    ByVal 耐震診断の内容等 As String,  _
                    ByVal 用途制限 As String,  _
                    ByVal ペットの飼育 As String,  _
                    ByVal ピアノ楽器等の演奏 As String,  _
                    ByVal 制限その他テキスト As String,  _
                    ByVal 制限その他 As String,  _
                    ByVal 利用制限 As String,  _
                    ByVal 用途制限２ As String,  _
                    ByVal ペットの飼育２ As String,  _
                    ByVal ピアノ楽器等の演奏２ As String,  _
                    ByVal 制限その他２テキスト As String,  _
                    ByVal 制限その他２ As String,  _
                    ByVal 利用制限２ As String,  _
                    ByVal txtImageNote As String,  _
                    ByVal 電気３ As String,  _
                    ByVal アンペア As String,  _
                    ByVal 電気メーター As String,  _
                    ByVal 動力 As String,  _
                    ByVal ガス３ As String,  _
                    ByVal ガスメーター As String,  _
                    ByVal コンロ３ As String,  _
                    ByVal ガスチェック As Boolean,  _
                    ByVal 電気チェック As Boolean,  _
                    ByVal 台所３ As String,  _
                    ByVal 流しチェック As Boolean,  _
                    ByVal 調理台チェック As Boolean,  _
                    ByVal オープンチェック As Boolean,  _
                    ByVal 食器棚チェック As Boolean,  _
                    ByVal 換気扇チェック As Boolean,  _
                    ByVal レンジフードチェック As Boolean,  _
                    ByVal トイレ３ As String,  _
                    ByVal トイレ３の２ As String,  _
                    ByVal トイレ３の３ As String,  _
                    ByVal トイレ３の４ As String,  _
                    ByVal 浴室３ As String,  _
                    ByVal シャワー As String,  _
                    ByVal 洗面所３ As String,  _
                    ByVal 洗面器チェック As Boolean,  _
                    ByVal 鏡チェック As Boolean,  _
                    ByVal 給湯３ As String,  _
                    ByVal 厨房チェック As Boolean,  _
                    ByVal 浴室チェック As Boolean,  _
                    ByVal 洗面チェック As Boolean,  _
                    ByVal 洗濯チェック As Boolean,  _
                    ByVal その他給湯テキスト As String,  _
                    ByVal その他給湯チェック As Boolean,  _
                    ByVal 電気チェック２ As Boolean,  _
                    ByVal ガスチェック２ As Boolean,  _
                    ByVal 冷暖房３ As String,  _
                    ByVal 配管スリーブ As String,  _
                    ByVal エアコン As String,  _
                    ByVal セントラルヒーティング As String,  _
                    ByVal 照明３ As String,  _
                    ByVal 備付家具３ As String,  _
                    ByVal 下駄箱チェック As Boolean,  _
                    ByVal クローゼットチェック As Boolean,  _
                    ByVal 冷蔵庫チェック As Boolean,  _
                    ByVal その他備付家具テキスト As String,  _
                    ByVal その他備付家具チェック As Boolean,  _
                    ByVal エレベータ３ As String,  _
                    ByVal 人乗り As String,  _
                    ByVal 基 As String,  _
                    ByVal 電話設置３ As String,  _
                    ByVal 共聴設備３ As String,  _
                    ByVal 駐車場３ As String,  _
                    ByVal 駐車場利用 As String,  _
                    ByVal 駐車場月額 As Integer,  _
                    ByVal 駐輪場３ As String,  _
                    ByVal 駐輪場利用 As String,  _
                    ByVal 駐輪場月額 As Integer,  _
                    ByVal 設備その他１テキスト As String,  _
                    ByVal 設備その他２テキスト As String,  _
                    ByVal 設備その他３テキスト As String,  _
                    ByVal 電気備考 As String,  _
                    ByVal ガス備考 As String,  _
                    ByVal コンロ備考 As String,  _
                    ByVal 台所備考 As String,  _
                    ByVal トイレ備考 As String,  _
                    ByVal 浴室備考 As String,  _
                    ByVal 洗面所備考 As String,  _
                    ByVal 給湯備考 As String,  _
                    ByVal 冷暖房備考 As String,  _
                    ByVal 照明備考 As String,  _
                    ByVal 備付家具備考 As String,  _
                    ByVal エレベータ備考 As String,  _
                    ByVal 電話設置備考 As String,  _
                    ByVal 共聴設備備考 As String,  _
                    ByVal 駐車場備考 As String,  _
                    ByVal 駐輪場備考 As String,  _
                    ByVal 設備その他１備考 As String,  _
                    ByVal 設備その他２備考 As String,  _
                    ByVal 設備その他３備考 As String,  _
                    ByVal 添付資料１ As String,  _
                    ByVal 添付資料２ As String,  _
                    ByVal 添付資料３ As String,  _
                    ByVal 添付資料４ As String,  _
                    ByVal 添付資料５ As String,  _
                    ByVal 添付資料６ As String,  _
                    ByVal 添付資料７ As String,  _
                    ByVal 添付資料８ As String,  _
                    ByVal 添付資料９ As String,  _
                    ByVal 添付資料１０ As String,  _
                    ByVal 添付資料備考 As String,  _
                    ByVal 貸与品 As String,  _
                    ByVal 共同仲介者県 As String,  _
                    ByVal 共同仲介者知事大臣 As String,  _
                    ByVal 共同仲介者免許回数 As String,  _
                    ByVal 共同仲介者免許番号 As String,  _
                    ByVal 共同仲介者免許年月日 As Date,  _
                    ByVal 共同仲介者主たる事務所所在地 As String,  _
                    ByVal 共同仲介者商号 As String,  _
                    ByVal 共同仲介者代表者氏名 As String,  _
                    ByVal 共同仲介者宅建主任 As String,  _
                    ByVal 共同仲介者宅建主任県省庁 As String,  _
                    ByVal 共同仲介者宅建主任知事大臣 As String,  _
                    ByVal 共同仲介者電話番号 As String,  _
                    ByVal 共同仲介者宅地建物取引業保証協会の名称及び所在地 As String,  _
                    ByVal 共同仲介者宅建主任登録番号 As String,  _
                    ByVal 共同仲介者所属地方本部の名前及び所在地 As String,  _
                    ByVal 共同仲介者弁済業務保証金の供託所及び所在地 As String,  _
                    ByVal 入力日 As Date) As T物件情報Row
            Dim rowT物件情報Row As T物件情報Row = CType(Me.NewRow,T物件情報Row)
            Dim columnValuesArray() As Object = New Object() {物件コード, 種類, 物件名称, 物件名称フリガナ, 指定場所, グループコード, グループ名, 貸主コード, 借主コード, 担当者コード, 郵便番号, 都道府県コード, 市区町村コード, 丁目, 番地, Nothing, Nothing, 占有面積, 方角, 建築年, 階建て, 階, 住居種類, 集合種類, 摘要, 未定既定, 鉄道コード, 駅コード, バス所要時間, 徒歩所要時間, 賃料, 共益費の有無, 共益費の金額, 礼金の有無, 礼金の月数, 礼金の金額, 敷金の有無, 敷金の月数, 敷金の金額, 更新料の有無, 更新料の月数, 更新料の金額, その他の有無, その他の金額, その他項目, 駐車場の有無, 駐車場の金額, 入居有無, 即時入居, 入居可能年月日, 法人個人, 業者管理の有無, 駐車場床状態, 駐車場屋根の有無, 車種, 車両ナンバー, 入居者コード, 保証人コード, 設備１チェック, 設備２チェック, 設備３チェック, 設備４チェック, 設備５チェック, 設備６チェック, 設備７チェック, 設備８チェック, 設備９チェック, 設備１０チェック, 設備１１チェック, 設備１２チェック, 設備１３チェック, 設備１４チェック, 設備１５チェック, 設備１６チェック, 設備１７チェック, 設備１８チェック, 設備１９チェック, 設備２０チェック, 設備２１チェック, 設備２２チェック, 設備２３チェック, 設備２４チェック, 設備２５チェック, 設備２６チェック, 設備２７チェック, 設備２８チェック, 設備２９チェック, 設備３０チェック, 画像パス１, 画像パス２, 画像パス３, 画像パス４, 画像パス５, 画像パス６, 画像パス７, 画像パス８, 画像パス９, 画像パス１０, 画像パス１１, 画像パス１２, 住居表示上の所在地, 号室, 登記簿上の所在地, 登記簿上の所有者氏名, 貸主との関係, 登記簿上の所有者住所, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, 自, 至, 入居年月日, 更新年月日, 退去年月日, 契約内容, 特約事項, 入居時費用１, 入居時費用２, 入居時費用３, 入居時費用４, 入居時費用１金額, 入居時費用２金額, 入居時費用３金額, 入居時費用４金額, 退去時費用１, 退去時費用２, 退去時費用３, 退去時費用４, 退去時費用１金額, 退去時費用２金額, 退去時費用３金額, 退去時費用４金額, 持参振込別, 支払日, 前当翌, 支払銀行名, 支払銀行支店名, 支払口座名義, 支払口座名義フリガナ, 支払口座種別, 支払口座番号, 通常の入金者, 持参先, 保険者, 火災保険の金額, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先電話番号, 全国賃貸不動産管理業協会会員番号, 管理の委託先担当者氏名, 賃貸住宅管理業者登録番号, 賃貸不動産管理士賃貸不動産経営管理士, 所有権にかかる権利に関する事項甲区, 仮登記, 仮差押, 差押, 所有権以外の権利乙区, 抵当権, 根抵当権, 新住宅市街地開発法, 新都市基盤整備法, 流通業務市街地整備法, 農地法, 制限の概要, 飲用水, 電力会社, ガス, 排水, 浄化槽, 飲用水整備予定, 電気整備予定, ガス整備予定, 排水整備予定, 飲用水整備予定備考, 飲用水２, 電気整備予定備考, ガス整備予定備考, 排水整備予定備考, 建物の形状および構造, 主要構造部内外装の仕上げ, 設備の設置および構造, 設備備考, 保全措置を講ずるかどうか, 保全措置を行う機関, 金銭貸借のあっせんの有無, 内容, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等, 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限その他２テキスト, 制限その他２, 利用制限２, txtImageNote, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, 冷蔵庫チェック, その他備付家具テキスト, その他備付家具チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設備その他１テキスト, 設備その他２テキスト, 設備その他３テキスト, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考, 設備その他１備考, 設備その他２備考, 設備その他３備考, 添付資料１, 添付資料２, 添付資料３, 添付資料４, 添付資料５, 添付資料６, 添付資料７, 添付資料８, 添付資料９, 添付資料１０, 添付資料備考, 貸与品, 共同仲介者県, 共同仲介者知事大臣, 共同仲介者免許回数, 共同仲介者免許番号, 共同仲介者免許年月日, 共同仲介者主たる事務所所在地, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者宅建主任, 共同仲介者宅建主任県省庁, 共同仲介者宅建主任知事大臣, 共同仲介者電話番号, 共同仲介者宅地建物取引業保証協会の名称及び所在地, 共同仲介者宅建主任登録番号, 共同仲介者所属地方本部の名前及び所在地, 共同仲介者弁済業務保証金の供託所及び所在地, 入力日}
            If (Not (parentT間取りRowByFK_T物件情報_T間取り) Is Nothing) Then
                columnValuesArray(15) = parentT間取りRowByFK_T物件情報_T間取り(0)
            End If
            If (Not (parentT構造RowByFK_T物件情報_T構造) Is Nothing) Then
                columnValuesArray(16) = parentT構造RowByFK_T物件情報_T構造(0)
            End If
            rowT物件情報Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT物件情報Row)
            Return rowT物件情報Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy物件コード(ByVal 物件コード As String) As T物件情報Row
            Return CType(Me.Rows.Find(New Object() {物件コード}),T物件情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T物件情報DataTable = CType(MyBase.Clone,T物件情報DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T物件情報DataTable()
        End Function
        
    End Class
    
End Class
