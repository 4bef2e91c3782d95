Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    Partial Public Class T物件情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT 物件コード, 種類, 物件名称, 物件名称フリガナ, 指定場所, グループコード, グ"& _ 
                "ループ名, 貸主コード, 借主コード, 担当者コード, 郵便番号, 都道府県コード, 市区町村コード, 丁目, 番地, 間取りコード,"& _ 
                " 構造コード, 占有面積, 方角, 建築年, 階建て, 階, 住居種類, 集合種類, 摘要, 未定既定, 鉄道コード, 駅コード, バス所要時間, 徒歩所"& _ 
                "要時間, 賃料, 共益費の有無, 共益費の金額, 礼金の有無, 礼金の月数, 礼金の金額, 敷金の有無, 敷金の月数, 敷金の金額, 更新料の"& _ 
                "有無, 更新料の月数, 更新料の金額, その他の有無, その他の金額, その他項目, 駐車場の有無, 駐車場の金額, 入居有無, 即時入居, "& _ 
                "入居可能年月日, 法人個人, 業者管理の有無, 駐車場床状態, 駐車場屋根の有無, 車種, 車両ナンバー, 入居者コード, 保証人コード, "& _ 
                "設備１チェック, 設備２チェック, 設備３チェック, 設備４チェック, 設備５チェック, 設備６チェック, 設備７チェック, 設備８チェ" & _ 
                "ック, 設備９チェック, 設備１０チェック, 設備１１チェック, 設備１２チェック, 設備１３チェック, 設備１４チェック, 設備１５"& _ 
                "チェック, 設備１６チェック, 設備１７チェック, 設備１８チェック, 設備１９チェック, 設備２０チェック, 設備２１チェック, 設備"& _ 
                "２２チェック, 設備２３チェック, 設備２４チェック, 設備２５チェック, 設備２６チェック, 設備２７チェック, 設備２８チェック, "& _ 
                "設備２９チェック, 設備３０チェック, 画像パス１, 画像パス２, 画像パス３, 画像パス４, 画像パス５, 画像パス６, 画像パス７, 画" & _ 
                "像パス８, 画像パス９, 画像パス１０, 画像パス１１, 画像パス１２, 住居表示上の所在地, 号室, 登記簿上の所在地, 登記簿上の所"& _ 
                "有者氏名, 貸主との関係, 登記簿上の所有者住所, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁"& _ 
                "済業務保証金の供託所及び所在地, 自, 至, 入居年月日, 更新年月日, 退去年月日, 契約内容, 特約事項, 入居時費用１, 入居時費用"& _ 
                "２, 入居時費用３, 入居時費用４, 入居時費用１金額, 入居時費用２金額, 入居時費用３金額, 入居時費用４金額, 退去時費用１, 退"& _ 
                "去時費用２, 退去時費用３, 退去時費用４, 退去時費用１金額, 退去時費用２金額, 退去時費用３金額, 退去時費用４金額, 持参振込"& _ 
                "別, 支払日, 前当翌, 支払銀行名, 支払銀行支店名, 支払口座名義, 支払口座名義フリガナ, 支払口座種別, 支払口座番号, 通常の入"& _ 
                "金者, 持参先, 保険者, 火災保険の金額, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２, 管理の"& _ 
                "委託先電話番号, 全国賃貸不動産管理業協会会員番号, 管理の委託先担当者氏名, 賃貸住宅管理業者登録番号, 賃貸不動産管理士賃貸"& _ 
                "不動産経営管理士, 所有権にかかる権利に関する事項甲区, 仮登記, 仮差押, 差押, 所有権以外の権利乙区, 抵当権, 根抵当権, 新住"& _ 
                "宅市街地開発法, 新都市基盤整備法, 流通業務市街地整備法, 農地法, 制限の概要, 飲用水, 電力会社, ガス, 排水, 浄化槽, 飲用水"& _ 
                "整備予定, 電気整備予定, ガス整備予定, 排水整備予定, 飲用水整備予定備考, 飲用水２, 電気整備予定備考, ガス整備予定備考, "& _ 
                "排水整備予定備考, 建物の形状および構造, 主要構造部内外装の仕上げ, 設備の設置および構造, 設備備考, 保全措置を講ずるかどう"& _ 
                "か, 保全措置を行う機関, 金銭貸借のあっせんの有無, 内容, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベ"& _ 
                "スト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等, 用途制限, ペットの飼育, "& _ 
                "ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限そ"& _ 
                "の他２テキスト, 制限その他２, 利用制限２, txtImageNote, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コ"& _ 
                "ンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック"& _ 
                ", レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡"& _ 
                "チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェ"& _ 
                "ック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クロ"& _ 
                "ーゼットチェック, 冷蔵庫チェック, その他備付家具テキスト, その他備付家具チェック, エレベータ３, 人乗り, 基, 電話設置３, "& _ 
                "共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設備その他１テキスト, 設備その他２テキス"& _ 
                "ト, 設備その他３テキスト, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房備"& _ 
                "考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考, 設備その他１備考, 設備"& _ 
                "その他２備考, 設備その他３備考, 添付資料１, 添付資料２, 添付資料３, 添付資料４, 添付資料５, 添付資料６, 添付資料７, 添付"& _ 
                "資料８, 添付資料９, 添付資料１０, 添付資料備考, 貸与品, 共同仲介者県, 共同仲介者知事大臣, 共同仲介者免許回数, 共同仲介"& _ 
                "者免許番号, 共同仲介者免許年月日, 共同仲介者主たる事務所所在地, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者宅建主任, "& _ 
                "共同仲介者宅建主任県省庁, 共同仲介者宅建主任知事大臣, 共同仲介者電話番号, 共同仲介者宅地建物取引業保証協会の名称及び所在"& _ 
                "地, 共同仲介者宅建主任登録番号, 共同仲介者所属地方本部の名前及び所在地, 共同仲介者弁済業務保証金の供託所及び所在地, 入力"& _ 
                "日 FROM dbo.T物件情報"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T物件情報DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As __街の不動産屋さん_SQLDataSet.T物件情報DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As __街の不動産屋さん_SQLDataSet.T物件情報DataTable = New __街の不動産屋さん_SQLDataSet.T物件情報DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As __街の不動産屋さん_SQLDataSet.T物件情報DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As __街の不動産屋さん_SQLDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "T物件情報")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
