Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    Partial Public Class T物件情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal 間取りコード As String,  _
                    ByVal 構造コード As String,  _
                    ByVal 占有面積 As Global.System.Nullable(Of Double),  _
                    ByVal 方角 As String,  _
                    ByVal 建築年 As Global.System.Nullable(Of Date),  _
                    ByVal 階建て As Global.System.Nullable(Of Short),  _
                    ByVal 階 As String,  _
                    ByVal 住居種類 As String,  _
                    ByVal 集合種類 As String,  _
                    ByVal 摘要 As String,  _
                    ByVal 未定既定 As Global.System.Nullable(Of Boolean),  _
                    ByVal 鉄道コード As String,  _
                    ByVal 駅コード As String,  _
                    ByVal バス所要時間 As String,  _
                    ByVal 徒歩所要時間 As String,  _
                    ByVal 賃料 As Global.System.Nullable(Of Integer),  _
                    ByVal 共益費の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal 共益費の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 礼金の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal 礼金の月数 As Global.System.Nullable(Of Integer),  _
                    ByVal 礼金の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 敷金の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal 敷金の月数 As Global.System.Nullable(Of Integer),  _
                    ByVal 敷金の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 更新料の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal 更新料の月数 As Global.System.Nullable(Of Integer),  _
                    ByVal 更新料の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal その他の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal その他の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal その他項目 As String,  _
                    ByVal 駐車場の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal 駐車場の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 入居有無 As String,  _
                    ByVal 即時入居 As Global.System.Nullable(Of Boolean),  _
                    ByVal 入居可能年月日 As Global.System.Nullable(Of Date),  _
                    ByVal 法人個人 As String,  _
                    ByVal 業者管理の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal 駐車場床状態 As String,  _
                    ByVal 駐車場屋根の有無 As String,  _
                    ByVal 車種 As String,  _
                    ByVal 車両ナンバー As String,  _
                    ByVal 入居者コード As String,  _
                    ByVal 保証人コード As String,  _
                    ByVal 設備１チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備３チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備４チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備５チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備６チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備７チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備８チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備９チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１０チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１１チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１２チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１３チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１４チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１５チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１６チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１７チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１８チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備１９チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２０チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２１チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２２チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２３チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２４チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２５チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２６チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２７チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２８チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備２９チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 設備３０チェック As Global.System.Nullable(Of Boolean),  _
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
                    ByVal 自 As Global.System.Nullable(Of Date),  _
                    ByVal 至 As Global.System.Nullable(Of Date),  _
                    ByVal 入居年月日 As Global.System.Nullable(Of Date),  _
                    ByVal 更新年月日 As Global.System.Nullable(Of Date),  _
                    ByVal 退去年月日 As Global.System.Nullable(Of Date),  _
                    ByVal 契約内容 As String,  _
                    ByVal 特約事項 As String,  _
                    ByVal 入居時費用１ As String,  _
                    ByVal 入居時費用２ As String,  _
                    ByVal 入居時費用３ As String,  _
                    ByVal 入居時費用４ As String,  _
                    ByVal 入居時費用１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 入居時費用２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 入居時費用３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 入居時費用４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 退去時費用１ As String,  _
                    ByVal 退去時費用２ As String,  _
                    ByVal 退去時費用３ As String,  _
                    ByVal 退去時費用４ As String,  _
                    ByVal 退去時費用１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 退去時費用２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 退去時費用３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal 退去時費用４金額 As Global.System.Nullable(Of Integer),  _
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
                    ByVal 火災保険の金額 As Global.System.Nullable(Of Integer),  _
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
                    ByVal 仮登記 As Global.System.Nullable(Of Boolean),  _
                    ByVal 仮差押 As Global.System.Nullable(Of Boolean),  _
                    ByVal 差押 As Global.System.Nullable(Of Boolean),  _
                    ByVal 所有権以外の権利乙区 As String,  _
                    ByVal 抵当権 As Global.System.Nullable(Of Boolean),  _
                    ByVal 根抵当権 As Global.System.Nullable(Of Boolean),  _
                    ByVal 新住宅市街地開発法 As Global.System.Nullable(Of Boolean),  _
                    ByVal 新都市基盤整備法 As Global.System.Nullable(Of Boolean),  _
                    ByVal 流通業務市街地整備法 As Global.System.Nullable(Of Boolean),  _
                    ByVal 農地法 As Global.System.Nullable(Of Boolean),  _
                    ByVal 制限の概要 As String,  _
                    ByVal 飲用水 As String,  _
                    ByVal 電力会社 As String,  _
                    ByVal ガス As String,  _
                    ByVal 排水 As String,  _
                    ByVal 浄化槽 As String,  _
                    ByVal 飲用水整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal 電気整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal ガス整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal 排水整備予定 As Global.System.Nullable(Of Date),  _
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
                    ByVal ガスチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 電気チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 台所３ As String,  _
                    ByVal 流しチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 調理台チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal オープンチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 食器棚チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 換気扇チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal レンジフードチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal トイレ３ As String,  _
                    ByVal トイレ３の２ As String,  _
                    ByVal トイレ３の３ As String,  _
                    ByVal トイレ３の４ As String,  _
                    ByVal 浴室３ As String,  _
                    ByVal シャワー As String,  _
                    ByVal 洗面所３ As String,  _
                    ByVal 洗面器チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 鏡チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 給湯３ As String,  _
                    ByVal 厨房チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 浴室チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 洗面チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 洗濯チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal その他給湯テキスト As String,  _
                    ByVal その他給湯チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 電気チェック２ As Global.System.Nullable(Of Boolean),  _
                    ByVal ガスチェック２ As Global.System.Nullable(Of Boolean),  _
                    ByVal 冷暖房３ As String,  _
                    ByVal 配管スリーブ As String,  _
                    ByVal エアコン As String,  _
                    ByVal セントラルヒーティング As String,  _
                    ByVal 照明３ As String,  _
                    ByVal 備付家具３ As String,  _
                    ByVal 下駄箱チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal クローゼットチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal 冷蔵庫チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal その他備付家具テキスト As String,  _
                    ByVal その他備付家具チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal エレベータ３ As String,  _
                    ByVal 人乗り As String,  _
                    ByVal 基 As String,  _
                    ByVal 電話設置３ As String,  _
                    ByVal 共聴設備３ As String,  _
                    ByVal 駐車場３ As String,  _
                    ByVal 駐車場利用 As String,  _
                    ByVal 駐車場月額 As Global.System.Nullable(Of Integer),  _
                    ByVal 駐輪場３ As String,  _
                    ByVal 駐輪場利用 As String,  _
                    ByVal 駐輪場月額 As Global.System.Nullable(Of Integer),  _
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
                    ByVal 共同仲介者免許年月日 As Global.System.Nullable(Of Date),  _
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
                    ByVal 入力日 As Global.System.Nullable(Of Date)) As Integer
            If (物件コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("物件コード")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(物件コード,String)
            End If
            If (種類 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(種類,String)
            End If
            If (物件名称 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(物件名称,String)
            End If
            If (物件名称フリガナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(物件名称フリガナ,String)
            End If
            If (指定場所 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(指定場所,String)
            End If
            If (グループコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(グループコード,String)
            End If
            If (グループ名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(グループ名,String)
            End If
            If (貸主コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(貸主コード,String)
            End If
            If (借主コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(借主コード,String)
            End If
            If (担当者コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(担当者コード,String)
            End If
            If (郵便番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(郵便番号,String)
            End If
            If (都道府県コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(都道府県コード,String)
            End If
            If (市区町村コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(市区町村コード,String)
            End If
            If (丁目 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(丁目,String)
            End If
            If (番地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(番地,String)
            End If
            If (間取りコード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(間取りコード,String)
            End If
            If (構造コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(構造コード,String)
            End If
            If (占有面積.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(占有面積.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (方角 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(方角,String)
            End If
            If (建築年.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(建築年.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (階建て.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(階建て.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (階 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(階,String)
            End If
            If (住居種類 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(住居種類,String)
            End If
            If (集合種類 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(集合種類,String)
            End If
            If (摘要 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(摘要,String)
            End If
            If (未定既定.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(未定既定.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (鉄道コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(鉄道コード,String)
            End If
            If (駅コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(駅コード,String)
            End If
            If (バス所要時間 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(バス所要時間,String)
            End If
            If (徒歩所要時間 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(徒歩所要時間,String)
            End If
            If (賃料.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(賃料.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (共益費の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(共益費の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (共益費の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(共益費の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (礼金の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(礼金の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (礼金の月数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(礼金の月数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (礼金の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(礼金の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (敷金の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(敷金の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (敷金の月数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(敷金の月数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (敷金の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(敷金の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (更新料の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(更新料の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (更新料の月数.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(更新料の月数.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (更新料の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(更新料の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (その他の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(その他の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (その他の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(その他の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (その他項目 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(その他項目,String)
            End If
            If (駐車場の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(駐車場の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (駐車場の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(駐車場の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (入居有無 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(入居有無,String)
            End If
            If (即時入居.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(即時入居.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (入居可能年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(入居可能年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (法人個人 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(法人個人,String)
            End If
            If (業者管理の有無.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(業者管理の有無.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (駐車場床状態 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(駐車場床状態,String)
            End If
            If (駐車場屋根の有無 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(駐車場屋根の有無,String)
            End If
            If (車種 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(車種,String)
            End If
            If (車両ナンバー Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(車両ナンバー,String)
            End If
            If (入居者コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(入居者コード,String)
            End If
            If (保証人コード Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(保証人コード,String)
            End If
            If (設備１チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(設備１チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (設備２チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(設備２チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (設備３チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(設備３チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (設備４チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(設備４チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (設備５チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(設備５チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (設備６チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(設備６チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (設備７チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(設備７チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (設備８チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(設備８チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (設備９チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(設備９チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (設備１０チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(設備１０チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (設備１１チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(設備１１チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (設備１２チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(設備１２チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (設備１３チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(設備１３チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (設備１４チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(設備１４チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (設備１５チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(設備１５チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (設備１６チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(設備１６チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (設備１７チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(設備１７チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (設備１８チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(設備１８チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (設備１９チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(設備１９チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (設備２０チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(設備２０チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (設備２１チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(設備２１チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (設備２２チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(設備２２チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (設備２３チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(設備２３チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (設備２４チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(設備２４チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (設備２５チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(設備２５チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (設備２６チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(設備２６チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (設備２７チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(設備２７チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (設備２８チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(設備２８チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (設備２９チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(設備２９チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (設備３０チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(設備３０チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (画像パス１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(画像パス１,String)
            End If
            If (画像パス２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(画像パス２,String)
            End If
            If (画像パス３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(画像パス３,String)
            End If
            If (画像パス４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(画像パス４,String)
            End If
            If (画像パス５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(画像パス５,String)
            End If
            If (画像パス６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(画像パス６,String)
            End If
            If (画像パス７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(画像パス７,String)
            End If
            If (画像パス８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(画像パス８,String)
            End If
            If (画像パス９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(画像パス９,String)
            End If
            If (画像パス１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(画像パス１０,String)
            End If
            If (画像パス１１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(画像パス１１,String)
            End If
            If (画像パス１２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(画像パス１２,String)
            End If
            If (住居表示上の所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(住居表示上の所在地,String)
            End If
            If (号室 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(号室,String)
            End If
            If (登記簿上の所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(登記簿上の所在地,String)
            End If
            If (登記簿上の所有者氏名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(登記簿上の所有者氏名,String)
            End If
            If (貸主との関係 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(貸主との関係,String)
            End If
            If (登記簿上の所有者住所 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(登記簿上の所有者住所,String)
            End If
            If (宅地建物取引業保証協会の名称及び所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(宅地建物取引業保証協会の名称及び所在地,String)
            End If
            If (所属地方本部の名前及び所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(所属地方本部の名前及び所在地,String)
            End If
            If (弁済業務保証金の供託所及び所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(弁済業務保証金の供託所及び所在地,String)
            End If
            If (自.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(自.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (至.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(至.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (入居年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(入居年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (更新年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(更新年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (退去年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(退去年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (契約内容 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(契約内容,String)
            End If
            If (特約事項 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(特約事項,String)
            End If
            If (入居時費用１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(入居時費用１,String)
            End If
            If (入居時費用２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(117).Value = CType(入居時費用２,String)
            End If
            If (入居時費用３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(118).Value = CType(入居時費用３,String)
            End If
            If (入居時費用４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(119).Value = CType(入居時費用４,String)
            End If
            If (入居時費用１金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(120).Value = CType(入居時費用１金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (入居時費用２金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(121).Value = CType(入居時費用２金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (入居時費用３金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(122).Value = CType(入居時費用３金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (入居時費用４金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(123).Value = CType(入居時費用４金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (退去時費用１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(124).Value = CType(退去時費用１,String)
            End If
            If (退去時費用２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(退去時費用２,String)
            End If
            If (退去時費用３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(退去時費用３,String)
            End If
            If (退去時費用４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(退去時費用４,String)
            End If
            If (退去時費用１金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(退去時費用１金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (退去時費用２金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(退去時費用２金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (退去時費用３金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(退去時費用３金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (退去時費用４金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(退去時費用４金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (持参振込別 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(持参振込別,String)
            End If
            If (支払日 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(支払日,String)
            End If
            If (前当翌 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(134).Value = CType(前当翌,String)
            End If
            If (支払銀行名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(135).Value = CType(支払銀行名,String)
            End If
            If (支払銀行支店名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(136).Value = CType(支払銀行支店名,String)
            End If
            If (支払口座名義 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(137).Value = CType(支払口座名義,String)
            End If
            If (支払口座名義フリガナ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(138).Value = CType(支払口座名義フリガナ,String)
            End If
            If (支払口座種別 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(139).Value = CType(支払口座種別,String)
            End If
            If (支払口座番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(140).Value = CType(支払口座番号,String)
            End If
            If (通常の入金者 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(141).Value = CType(通常の入金者,String)
            End If
            If (持参先 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(142).Value = CType(持参先,String)
            End If
            If (保険者 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(143).Value = CType(保険者,String)
            End If
            If (火災保険の金額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(144).Value = CType(火災保険の金額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (管理の委託先 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(145).Value = CType(管理の委託先,String)
            End If
            If (管理の委託先郵便番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(管理の委託先郵便番号,String)
            End If
            If (管理の委託先住所１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(147).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(147).Value = CType(管理の委託先住所１,String)
            End If
            If (管理の委託先住所２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(148).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(148).Value = CType(管理の委託先住所２,String)
            End If
            If (管理の委託先電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(149).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(149).Value = CType(管理の委託先電話番号,String)
            End If
            If (全国賃貸不動産管理業協会会員番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(150).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(150).Value = CType(全国賃貸不動産管理業協会会員番号,String)
            End If
            If (管理の委託先担当者氏名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(151).Value = CType(管理の委託先担当者氏名,String)
            End If
            If (賃貸住宅管理業者登録番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(152).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(賃貸住宅管理業者登録番号,String)
            End If
            If (賃貸不動産管理士賃貸不動産経営管理士 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(153).Value = CType(賃貸不動産管理士賃貸不動産経営管理士,String)
            End If
            If (所有権にかかる権利に関する事項甲区 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(154).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(所有権にかかる権利に関する事項甲区,String)
            End If
            If (仮登記.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(仮登記.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (仮差押.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(156).Value = CType(仮差押.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (差押.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(157).Value = CType(差押.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (所有権以外の権利乙区 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(158).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(所有権以外の権利乙区,String)
            End If
            If (抵当権.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(159).Value = CType(抵当権.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (根抵当権.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(160).Value = CType(根抵当権.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (新住宅市街地開発法.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(新住宅市街地開発法.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (新都市基盤整備法.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(新都市基盤整備法.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (流通業務市街地整備法.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(流通業務市街地整備法.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (農地法.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(164).Value = CType(農地法.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (制限の概要 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(165).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(制限の概要,String)
            End If
            If (飲用水 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(166).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(166).Value = CType(飲用水,String)
            End If
            If (電力会社 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(電力会社,String)
            End If
            If (ガス Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(168).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(ガス,String)
            End If
            If (排水 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(排水,String)
            End If
            If (浄化槽 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(170).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(浄化槽,String)
            End If
            If (飲用水整備予定.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(飲用水整備予定.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (電気整備予定.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(電気整備予定.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (ガス整備予定.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(173).Value = CType(ガス整備予定.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (排水整備予定.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(排水整備予定.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (飲用水整備予定備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(175).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(飲用水整備予定備考,String)
            End If
            If (飲用水２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(飲用水２,String)
            End If
            If (電気整備予定備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(177).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(電気整備予定備考,String)
            End If
            If (ガス整備予定備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(178).Value = CType(ガス整備予定備考,String)
            End If
            If (排水整備予定備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(179).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(179).Value = CType(排水整備予定備考,String)
            End If
            If (建物の形状および構造 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(180).Value = CType(建物の形状および構造,String)
            End If
            If (主要構造部内外装の仕上げ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(181).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(181).Value = CType(主要構造部内外装の仕上げ,String)
            End If
            If (設備の設置および構造 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(182).Value = CType(設備の設置および構造,String)
            End If
            If (設備備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(183).Value = CType(設備備考,String)
            End If
            If (保全措置を講ずるかどうか Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(184).Value = CType(保全措置を講ずるかどうか,String)
            End If
            If (保全措置を行う機関 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(185).Value = CType(保全措置を行う機関,String)
            End If
            If (金銭貸借のあっせんの有無 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(186).Value = CType(金銭貸借のあっせんの有無,String)
            End If
            If (内容 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(187).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(187).Value = CType(内容,String)
            End If
            If (金銭の貸借が成立しないときの措置 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(188).Value = CType(金銭の貸借が成立しないときの措置,String)
            End If
            If (当該建物の存する区域 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(189).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(189).Value = CType(当該建物の存する区域,String)
            End If
            If (アスベスト石綿使用調査の記録の有無 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(190).Value = CType(アスベスト石綿使用調査の記録の有無,String)
            End If
            If (アスベスト石綿使用調査の内容等 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(191).Value = CType(アスベスト石綿使用調査の内容等,String)
            End If
            If (耐震診断の有無 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(192).Value = CType(耐震診断の有無,String)
            End If
            If (耐震診断の内容等 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(193).Value = CType(耐震診断の内容等,String)
            End If
            If (用途制限 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(194).Value = CType(用途制限,String)
            End If
            If (ペットの飼育 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(195).Value = CType(ペットの飼育,String)
            End If
            If (ピアノ楽器等の演奏 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(196).Value = CType(ピアノ楽器等の演奏,String)
            End If
            If (制限その他テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(197).Value = CType(制限その他テキスト,String)
            End If
            If (制限その他 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(198).Value = CType(制限その他,String)
            End If
            If (利用制限 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(199).Value = CType(利用制限,String)
            End If
            If (用途制限２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(200).Value = CType(用途制限２,String)
            End If
            If (ペットの飼育２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(201).Value = CType(ペットの飼育２,String)
            End If
            If (ピアノ楽器等の演奏２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(202).Value = CType(ピアノ楽器等の演奏２,String)
            End If
            If (制限その他２テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(203).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(203).Value = CType(制限その他２テキスト,String)
            End If
            If (制限その他２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(204).Value = CType(制限その他２,String)
            End If
            If (利用制限２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(205).Value = CType(利用制限２,String)
            End If
            If (txtImageNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(206).Value = CType(txtImageNote,String)
            End If
            If (電気３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(207).Value = CType(電気３,String)
            End If
            If (アンペア Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(208).Value = CType(アンペア,String)
            End If
            If (電気メーター Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(209).Value = CType(電気メーター,String)
            End If
            If (動力 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(210).Value = CType(動力,String)
            End If
            If (ガス３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(211).Value = CType(ガス３,String)
            End If
            If (ガスメーター Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(212).Value = CType(ガスメーター,String)
            End If
            If (コンロ３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(213).Value = CType(コンロ３,String)
            End If
            If (ガスチェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(214).Value = CType(ガスチェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (電気チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(215).Value = CType(電気チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (台所３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(216).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(216).Value = CType(台所３,String)
            End If
            If (流しチェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(217).Value = CType(流しチェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (調理台チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(218).Value = CType(調理台チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (オープンチェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(219).Value = CType(オープンチェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (食器棚チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(220).Value = CType(食器棚チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (換気扇チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(221).Value = CType(換気扇チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (レンジフードチェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(222).Value = CType(レンジフードチェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (トイレ３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(223).Value = CType(トイレ３,String)
            End If
            If (トイレ３の２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(224).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(224).Value = CType(トイレ３の２,String)
            End If
            If (トイレ３の３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(225).Value = CType(トイレ３の３,String)
            End If
            If (トイレ３の４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(226).Value = CType(トイレ３の４,String)
            End If
            If (浴室３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(227).Value = CType(浴室３,String)
            End If
            If (シャワー Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(228).Value = CType(シャワー,String)
            End If
            If (洗面所３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(229).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(229).Value = CType(洗面所３,String)
            End If
            If (洗面器チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(230).Value = CType(洗面器チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (鏡チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(231).Value = CType(鏡チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (給湯３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(232).Value = CType(給湯３,String)
            End If
            If (厨房チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(233).Value = CType(厨房チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (浴室チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(234).Value = CType(浴室チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (洗面チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(235).Value = CType(洗面チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (洗濯チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(236).Value = CType(洗濯チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (その他給湯テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(237).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(237).Value = CType(その他給湯テキスト,String)
            End If
            If (その他給湯チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(238).Value = CType(その他給湯チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (電気チェック２.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(239).Value = CType(電気チェック２.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (ガスチェック２.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(240).Value = CType(ガスチェック２.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (冷暖房３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(241).Value = CType(冷暖房３,String)
            End If
            If (配管スリーブ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(242).Value = CType(配管スリーブ,String)
            End If
            If (エアコン Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(243).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(243).Value = CType(エアコン,String)
            End If
            If (セントラルヒーティング Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(244).Value = CType(セントラルヒーティング,String)
            End If
            If (照明３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(245).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(245).Value = CType(照明３,String)
            End If
            If (備付家具３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(246).Value = CType(備付家具３,String)
            End If
            If (下駄箱チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(247).Value = CType(下駄箱チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (クローゼットチェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(248).Value = CType(クローゼットチェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(248).Value = Global.System.DBNull.Value
            End If
            If (冷蔵庫チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(249).Value = CType(冷蔵庫チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (その他備付家具テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(250).Value = CType(その他備付家具テキスト,String)
            End If
            If (その他備付家具チェック.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(251).Value = CType(その他備付家具チェック.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (エレベータ３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(252).Value = CType(エレベータ３,String)
            End If
            If (人乗り Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(253).Value = CType(人乗り,String)
            End If
            If (基 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(254).Value = CType(基,String)
            End If
            If (電話設置３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(255).Value = CType(電話設置３,String)
            End If
            If (共聴設備３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(256).Value = CType(共聴設備３,String)
            End If
            If (駐車場３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(257).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(257).Value = CType(駐車場３,String)
            End If
            If (駐車場利用 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(258).Value = CType(駐車場利用,String)
            End If
            If (駐車場月額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(259).Value = CType(駐車場月額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (駐輪場３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(260).Value = CType(駐輪場３,String)
            End If
            If (駐輪場利用 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(261).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(261).Value = CType(駐輪場利用,String)
            End If
            If (駐輪場月額.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(262).Value = CType(駐輪場月額.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (設備その他１テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(263).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(263).Value = CType(設備その他１テキスト,String)
            End If
            If (設備その他２テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(264).Value = CType(設備その他２テキスト,String)
            End If
            If (設備その他３テキスト Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(265).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(265).Value = CType(設備その他３テキスト,String)
            End If
            If (電気備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(266).Value = CType(電気備考,String)
            End If
            If (ガス備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(267).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(267).Value = CType(ガス備考,String)
            End If
            If (コンロ備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(268).Value = CType(コンロ備考,String)
            End If
            If (台所備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(269).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(269).Value = CType(台所備考,String)
            End If
            If (トイレ備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(270).Value = CType(トイレ備考,String)
            End If
            If (浴室備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(271).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(271).Value = CType(浴室備考,String)
            End If
            If (洗面所備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(272).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(272).Value = CType(洗面所備考,String)
            End If
            If (給湯備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(273).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(273).Value = CType(給湯備考,String)
            End If
            If (冷暖房備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(274).Value = CType(冷暖房備考,String)
            End If
            If (照明備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(275).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(275).Value = CType(照明備考,String)
            End If
            If (備付家具備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(276).Value = CType(備付家具備考,String)
            End If
            If (エレベータ備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(277).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(277).Value = CType(エレベータ備考,String)
            End If
            If (電話設置備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(278).Value = CType(電話設置備考,String)
            End If
            If (共聴設備備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(279).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(279).Value = CType(共聴設備備考,String)
            End If
            If (駐車場備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(280).Value = CType(駐車場備考,String)
            End If
            If (駐輪場備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(281).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(281).Value = CType(駐輪場備考,String)
            End If
            If (設備その他１備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(282).Value = CType(設備その他１備考,String)
            End If
            If (設備その他２備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(283).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(283).Value = CType(設備その他２備考,String)
            End If
            If (設備その他３備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(284).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(284).Value = CType(設備その他３備考,String)
            End If
            If (添付資料１ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(285).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(285).Value = CType(添付資料１,String)
            End If
            If (添付資料２ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(286).Value = CType(添付資料２,String)
            End If
            If (添付資料３ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(287).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(287).Value = CType(添付資料３,String)
            End If
            If (添付資料４ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(288).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(288).Value = CType(添付資料４,String)
            End If
            If (添付資料５ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(289).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(289).Value = CType(添付資料５,String)
            End If
            If (添付資料６ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(290).Value = CType(添付資料６,String)
            End If
            If (添付資料７ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(291).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(291).Value = CType(添付資料７,String)
            End If
            If (添付資料８ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(292).Value = CType(添付資料８,String)
            End If
            If (添付資料９ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(293).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(293).Value = CType(添付資料９,String)
            End If
            If (添付資料１０ Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(294).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(294).Value = CType(添付資料１０,String)
            End If
            If (添付資料備考 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(295).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(295).Value = CType(添付資料備考,String)
            End If
            If (貸与品 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(296).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(296).Value = CType(貸与品,String)
            End If
            If (共同仲介者県 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(297).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(297).Value = CType(共同仲介者県,String)
            End If
            If (共同仲介者知事大臣 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(298).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(298).Value = CType(共同仲介者知事大臣,String)
            End If
            If (共同仲介者免許回数 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(299).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(299).Value = CType(共同仲介者免許回数,String)
            End If
            If (共同仲介者免許番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(300).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(300).Value = CType(共同仲介者免許番号,String)
            End If
            If (共同仲介者免許年月日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(301).Value = CType(共同仲介者免許年月日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(301).Value = Global.System.DBNull.Value
            End If
            If (共同仲介者主たる事務所所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(302).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(302).Value = CType(共同仲介者主たる事務所所在地,String)
            End If
            If (共同仲介者商号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(303).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(303).Value = CType(共同仲介者商号,String)
            End If
            If (共同仲介者代表者氏名 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(304).Value = CType(共同仲介者代表者氏名,String)
            End If
            If (共同仲介者宅建主任 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(305).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(305).Value = CType(共同仲介者宅建主任,String)
            End If
            If (共同仲介者宅建主任県省庁 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(306).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(306).Value = CType(共同仲介者宅建主任県省庁,String)
            End If
            If (共同仲介者宅建主任知事大臣 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(307).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(307).Value = CType(共同仲介者宅建主任知事大臣,String)
            End If
            If (共同仲介者電話番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(308).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(308).Value = CType(共同仲介者電話番号,String)
            End If
            If (共同仲介者宅地建物取引業保証協会の名称及び所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(309).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(309).Value = CType(共同仲介者宅地建物取引業保証協会の名称及び所在地,String)
            End If
            If (共同仲介者宅建主任登録番号 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(310).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(310).Value = CType(共同仲介者宅建主任登録番号,String)
            End If
            If (共同仲介者所属地方本部の名前及び所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(311).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(311).Value = CType(共同仲介者所属地方本部の名前及び所在地,String)
            End If
            If (共同仲介者弁済業務保証金の供託所及び所在地 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(312).Value = CType(共同仲介者弁済業務保証金の供託所及び所在地,String)
            End If
            If (入力日.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(313).Value = CType(入力日.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(313).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
