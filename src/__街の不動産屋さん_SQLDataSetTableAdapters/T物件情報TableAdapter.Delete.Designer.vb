Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    Partial Public Class T物件情報TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_物件コード As String,  _
                    ByVal Original_種類 As String,  _
                    ByVal Original_物件名称 As String,  _
                    ByVal Original_物件名称フリガナ As String,  _
                    ByVal Original_指定場所 As String,  _
                    ByVal Original_グループコード As String,  _
                    ByVal Original_グループ名 As String,  _
                    ByVal Original_貸主コード As String,  _
                    ByVal Original_借主コード As String,  _
                    ByVal Original_担当者コード As String,  _
                    ByVal Original_郵便番号 As String,  _
                    ByVal Original_都道府県コード As String,  _
                    ByVal Original_市区町村コード As String,  _
                    ByVal Original_丁目 As String,  _
                    ByVal Original_番地 As String,  _
                    ByVal Original_間取りコード As String,  _
                    ByVal Original_構造コード As String,  _
                    ByVal Original_占有面積 As Global.System.Nullable(Of Double),  _
                    ByVal Original_方角 As String,  _
                    ByVal Original_建築年 As Global.System.Nullable(Of Date),  _
                    ByVal Original_階建て As Global.System.Nullable(Of Short),  _
                    ByVal Original_階 As String,  _
                    ByVal Original_住居種類 As String,  _
                    ByVal Original_集合種類 As String,  _
                    ByVal Original_未定既定 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_鉄道コード As String,  _
                    ByVal Original_駅コード As String,  _
                    ByVal Original_バス所要時間 As String,  _
                    ByVal Original_徒歩所要時間 As String,  _
                    ByVal Original_賃料 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_共益費の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_共益費の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_礼金の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_礼金の月数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_礼金の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_敷金の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_敷金の月数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_敷金の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_更新料の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_更新料の月数 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_更新料の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_その他の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_その他の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_その他項目 As String,  _
                    ByVal Original_駐車場の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_駐車場の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_入居有無 As String,  _
                    ByVal Original_即時入居 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_入居可能年月日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_法人個人 As String,  _
                    ByVal Original_業者管理の有無 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_駐車場床状態 As String,  _
                    ByVal Original_駐車場屋根の有無 As String,  _
                    ByVal Original_車種 As String,  _
                    ByVal Original_車両ナンバー As String,  _
                    ByVal Original_入居者コード As String,  _
                    ByVal Original_保証人コード As String,  _
                    ByVal Original_設備１チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備３チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備４チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備５チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備６チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備７チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備８チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備９チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１０チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１１チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１２チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１３チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１４チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１５チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１６チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１７チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１８チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備１９チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２０チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２１チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２２チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２３チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２４チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２５チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２６チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２７チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２８チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備２９チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_設備３０チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_画像パス１ As String,  _
                    ByVal Original_画像パス２ As String,  _
                    ByVal Original_画像パス３ As String,  _
                    ByVal Original_画像パス４ As String,  _
                    ByVal Original_画像パス５ As String,  _
                    ByVal Original_画像パス６ As String,  _
                    ByVal Original_画像パス７ As String,  _
                    ByVal Original_画像パス８ As String,  _
                    ByVal Original_画像パス９ As String,  _
                    ByVal Original_画像パス１０ As String,  _
                    ByVal Original_画像パス１１ As String,  _
                    ByVal Original_画像パス１２ As String,  _
                    ByVal Original_住居表示上の所在地 As String,  _
                    ByVal Original_号室 As String,  _
                    ByVal Original_登記簿上の所在地 As String,  _
                    ByVal Original_登記簿上の所有者氏名 As String,  _
                    ByVal Original_貸主との関係 As String,  _
                    ByVal Original_登記簿上の所有者住所 As String,  _
                    ByVal Original_宅地建物取引業保証協会の名称及び所在地 As String,  _
                    ByVal Original_所属地方本部の名前及び所在地 As String,  _
                    ByVal Original_弁済業務保証金の供託所及び所在地 As String,  _
                    ByVal Original_自 As Global.System.Nullable(Of Date),  _
                    ByVal Original_至 As Global.System.Nullable(Of Date),  _
                    ByVal Original_入居年月日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_更新年月日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_退去年月日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_契約内容 As String,  _
                    ByVal Original_入居時費用１ As String,  _
                    ByVal Original_入居時費用２ As String,  _
                    ByVal Original_入居時費用３ As String,  _
                    ByVal Original_入居時費用４ As String,  _
                    ByVal Original_入居時費用１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_入居時費用２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_入居時費用３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_入居時費用４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_退去時費用１ As String,  _
                    ByVal Original_退去時費用２ As String,  _
                    ByVal Original_退去時費用３ As String,  _
                    ByVal Original_退去時費用４ As String,  _
                    ByVal Original_退去時費用１金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_退去時費用２金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_退去時費用３金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_退去時費用４金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_持参振込別 As String,  _
                    ByVal Original_支払日 As String,  _
                    ByVal Original_前当翌 As String,  _
                    ByVal Original_支払銀行名 As String,  _
                    ByVal Original_支払銀行支店名 As String,  _
                    ByVal Original_支払口座名義 As String,  _
                    ByVal Original_支払口座名義フリガナ As String,  _
                    ByVal Original_支払口座種別 As String,  _
                    ByVal Original_支払口座番号 As String,  _
                    ByVal Original_通常の入金者 As String,  _
                    ByVal Original_持参先 As String,  _
                    ByVal Original_保険者 As String,  _
                    ByVal Original_火災保険の金額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_管理の委託先 As String,  _
                    ByVal Original_管理の委託先郵便番号 As String,  _
                    ByVal Original_管理の委託先住所１ As String,  _
                    ByVal Original_管理の委託先住所２ As String,  _
                    ByVal Original_管理の委託先電話番号 As String,  _
                    ByVal Original_全国賃貸不動産管理業協会会員番号 As String,  _
                    ByVal Original_管理の委託先担当者氏名 As String,  _
                    ByVal Original_賃貸住宅管理業者登録番号 As String,  _
                    ByVal Original_賃貸不動産管理士賃貸不動産経営管理士 As String,  _
                    ByVal Original_所有権にかかる権利に関する事項甲区 As String,  _
                    ByVal Original_仮登記 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_仮差押 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_差押 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_所有権以外の権利乙区 As String,  _
                    ByVal Original_抵当権 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_根抵当権 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_新住宅市街地開発法 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_新都市基盤整備法 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_流通業務市街地整備法 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_農地法 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_飲用水 As String,  _
                    ByVal Original_電力会社 As String,  _
                    ByVal Original_ガス As String,  _
                    ByVal Original_排水 As String,  _
                    ByVal Original_浄化槽 As String,  _
                    ByVal Original_飲用水整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal Original_電気整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal Original_ガス整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal Original_排水整備予定 As Global.System.Nullable(Of Date),  _
                    ByVal Original_飲用水整備予定備考 As String,  _
                    ByVal Original_飲用水２ As String,  _
                    ByVal Original_電気整備予定備考 As String,  _
                    ByVal Original_ガス整備予定備考 As String,  _
                    ByVal Original_排水整備予定備考 As String,  _
                    ByVal Original_建物の形状および構造 As String,  _
                    ByVal Original_主要構造部内外装の仕上げ As String,  _
                    ByVal Original_設備の設置および構造 As String,  _
                    ByVal Original_設備備考 As String,  _
                    ByVal Original_保全措置を講ずるかどうか As String,  _
                    ByVal Original_保全措置を行う機関 As String,  _
                    ByVal Original_金銭貸借のあっせんの有無 As String,  _
                    ByVal Original_内容 As String,  _
                    ByVal Original_金銭の貸借が成立しないときの措置 As String,  _
                    ByVal Original_当該建物の存する区域 As String,  _
                    ByVal Original_アスベスト石綿使用調査の記録の有無 As String,  _
                    ByVal Original_耐震診断の有無 As String,  _
                    ByVal Original_用途制限 As String,  _
                    ByVal Original_ペットの飼育 As String,  _
                    ByVal Original_ピアノ楽器等の演奏 As String,  _
                    ByVal Original_制限その他テキスト As String,  _
                    ByVal Original_制限その他 As String,  _
                    ByVal Original_利用制限 As String,  _
                    ByVal Original_用途制限２ As String,  _
                    ByVal Original_ペットの飼育２ As String,  _
                    ByVal Original_ピアノ楽器等の演奏２ As String,  _
                    ByVal Original_制限その他２テキスト As String,  _
                    ByVal Original_制限その他２ As String,  _
                    ByVal Original_利用制限２ As String,  _
                    ByVal Original_txtImageNote As String,  _
                    ByVal Original_電気３ As String,  _
                    ByVal Original_アンペア As String,  _
                    ByVal Original_電気メーター As String,  _
                    ByVal Original_動力 As String,  _
                    ByVal Original_ガス３ As String,  _
                    ByVal Original_ガスメーター As String,  _
                    ByVal Original_コンロ３ As String,  _
                    ByVal Original_ガスチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_電気チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_台所３ As String,  _
                    ByVal Original_流しチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_調理台チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_オープンチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_食器棚チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_換気扇チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_レンジフードチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_トイレ３ As String,  _
                    ByVal Original_トイレ３の２ As String,  _
                    ByVal Original_トイレ３の３ As String,  _
                    ByVal Original_トイレ３の４ As String,  _
                    ByVal Original_浴室３ As String,  _
                    ByVal Original_シャワー As String,  _
                    ByVal Original_洗面所３ As String,  _
                    ByVal Original_洗面器チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_鏡チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_給湯３ As String,  _
                    ByVal Original_厨房チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_浴室チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_洗面チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_洗濯チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_その他給湯テキスト As String,  _
                    ByVal Original_その他給湯チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_電気チェック２ As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ガスチェック２ As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_冷暖房３ As String,  _
                    ByVal Original_配管スリーブ As String,  _
                    ByVal Original_エアコン As String,  _
                    ByVal Original_セントラルヒーティング As String,  _
                    ByVal Original_照明３ As String,  _
                    ByVal Original_備付家具３ As String,  _
                    ByVal Original_下駄箱チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_クローゼットチェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_冷蔵庫チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_その他備付家具テキスト As String,  _
                    ByVal Original_その他備付家具チェック As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_エレベータ３ As String,  _
                    ByVal Original_人乗り As String,  _
                    ByVal Original_基 As String,  _
                    ByVal Original_電話設置３ As String,  _
                    ByVal Original_共聴設備３ As String,  _
                    ByVal Original_駐車場３ As String,  _
                    ByVal Original_駐車場利用 As String,  _
                    ByVal Original_駐車場月額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_駐輪場３ As String,  _
                    ByVal Original_駐輪場利用 As String,  _
                    ByVal Original_駐輪場月額 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_設備その他１テキスト As String,  _
                    ByVal Original_設備その他２テキスト As String,  _
                    ByVal Original_設備その他３テキスト As String,  _
                    ByVal Original_電気備考 As String,  _
                    ByVal Original_ガス備考 As String,  _
                    ByVal Original_コンロ備考 As String,  _
                    ByVal Original_台所備考 As String,  _
                    ByVal Original_トイレ備考 As String,  _
                    ByVal Original_浴室備考 As String,  _
                    ByVal Original_洗面所備考 As String,  _
                    ByVal Original_給湯備考 As String,  _
                    ByVal Original_冷暖房備考 As String,  _
                    ByVal Original_照明備考 As String,  _
                    ByVal Original_備付家具備考 As String,  _
                    ByVal Original_エレベータ備考 As String,  _
                    ByVal Original_電話設置備考 As String,  _
                    ByVal Original_共聴設備備考 As String,  _
                    ByVal Original_駐車場備考 As String,  _
                    ByVal Original_駐輪場備考 As String,  _
                    ByVal Original_設備その他１備考 As String,  _
                    ByVal Original_設備その他２備考 As String,  _
                    ByVal Original_設備その他３備考 As String,  _
                    ByVal Original_添付資料１ As String,  _
                    ByVal Original_添付資料２ As String,  _
                    ByVal Original_添付資料３ As String,  _
                    ByVal Original_添付資料４ As String,  _
                    ByVal Original_添付資料５ As String,  _
                    ByVal Original_添付資料６ As String,  _
                    ByVal Original_添付資料７ As String,  _
                    ByVal Original_添付資料８ As String,  _
                    ByVal Original_添付資料９ As String,  _
                    ByVal Original_添付資料１０ As String,  _
                    ByVal Original_貸与品 As String,  _
                    ByVal Original_共同仲介者県 As String,  _
                    ByVal Original_共同仲介者知事大臣 As String,  _
                    ByVal Original_共同仲介者免許回数 As String,  _
                    ByVal Original_共同仲介者免許番号 As String,  _
                    ByVal Original_共同仲介者免許年月日 As Global.System.Nullable(Of Date),  _
                    ByVal Original_共同仲介者主たる事務所所在地 As String,  _
                    ByVal Original_共同仲介者商号 As String,  _
                    ByVal Original_共同仲介者代表者氏名 As String,  _
                    ByVal Original_共同仲介者宅建主任 As String,  _
                    ByVal Original_共同仲介者宅建主任県省庁 As String,  _
                    ByVal Original_共同仲介者宅建主任知事大臣 As String,  _
                    ByVal Original_共同仲介者電話番号 As String,  _
                    ByVal Original_共同仲介者宅地建物取引業保証協会の名称及び所在地 As String,  _
                    ByVal Original_共同仲介者宅建主任登録番号 As String,  _
                    ByVal Original_共同仲介者所属地方本部の名前及び所在地 As String,  _
                    ByVal Original_共同仲介者弁済業務保証金の供託所及び所在地 As String,  _
                    ByVal Original_入力日 As Global.System.Nullable(Of Date)) As Integer
            If (Original_物件コード Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_物件コード")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_物件コード,String)
            End If
            If (Original_種類 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_種類,String)
            End If
            If (Original_物件名称 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_物件名称,String)
            End If
            If (Original_物件名称フリガナ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_物件名称フリガナ,String)
            End If
            If (Original_指定場所 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_指定場所,String)
            End If
            If (Original_グループコード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_グループコード,String)
            End If
            If (Original_グループ名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_グループ名,String)
            End If
            If (Original_貸主コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_貸主コード,String)
            End If
            If (Original_借主コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_借主コード,String)
            End If
            If (Original_担当者コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_担当者コード,String)
            End If
            If (Original_郵便番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_郵便番号,String)
            End If
            If (Original_都道府県コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_都道府県コード,String)
            End If
            If (Original_市区町村コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_市区町村コード,String)
            End If
            If (Original_丁目 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_丁目,String)
            End If
            If (Original_番地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_番地,String)
            End If
            If (Original_間取りコード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_間取りコード,String)
            End If
            If (Original_構造コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_構造コード,String)
            End If
            If (Original_占有面積.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_占有面積.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_方角 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_方角,String)
            End If
            If (Original_建築年.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_建築年.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_階建て.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_階建て.Value,Short)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_階 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_階,String)
            End If
            If (Original_住居種類 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_住居種類,String)
            End If
            If (Original_集合種類 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_集合種類,String)
            End If
            If (Original_未定既定.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_未定既定.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_鉄道コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_鉄道コード,String)
            End If
            If (Original_駅コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_駅コード,String)
            End If
            If (Original_バス所要時間 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_バス所要時間,String)
            End If
            If (Original_徒歩所要時間 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_徒歩所要時間,String)
            End If
            If (Original_賃料.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_賃料.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_共益費の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_共益費の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_共益費の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_共益費の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_礼金の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_礼金の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_礼金の月数.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_礼金の月数.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_礼金の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_礼金の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_敷金の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_敷金の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_敷金の月数.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_敷金の月数.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_敷金の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_敷金の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_更新料の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_更新料の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_更新料の月数.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_更新料の月数.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_更新料の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_更新料の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_その他の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_その他の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_その他の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_その他の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Original_その他項目 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_その他項目,String)
            End If
            If (Original_駐車場の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_駐車場の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Original_駐車場の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_駐車場の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Original_入居有無 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_入居有無,String)
            End If
            If (Original_即時入居.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_即時入居.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Original_入居可能年月日.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_入居可能年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (Original_法人個人 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_法人個人,String)
            End If
            If (Original_業者管理の有無.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_業者管理の有無.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (Original_駐車場床状態 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_駐車場床状態,String)
            End If
            If (Original_駐車場屋根の有無 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_駐車場屋根の有無,String)
            End If
            If (Original_車種 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_車種,String)
            End If
            If (Original_車両ナンバー Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_車両ナンバー,String)
            End If
            If (Original_入居者コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_入居者コード,String)
            End If
            If (Original_保証人コード Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_保証人コード,String)
            End If
            If (Original_設備１チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_設備１チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_設備２チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_設備３チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_設備３チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(118).Value = Global.System.DBNull.Value
            End If
            If (Original_設備４チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_設備４チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(120).Value = Global.System.DBNull.Value
            End If
            If (Original_設備５チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_設備５チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(122).Value = Global.System.DBNull.Value
            End If
            If (Original_設備６チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_設備６チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(124).Value = Global.System.DBNull.Value
            End If
            If (Original_設備７チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_設備７チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (Original_設備８チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_設備８チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (Original_設備９チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_設備９チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１０チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_設備１０チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１１チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_設備１１チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１２チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_設備１２チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１３チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_設備１３チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１４チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_設備１４チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１５チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_設備１５チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１６チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_設備１６チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１７チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_設備１７チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１８チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_設備１８チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (Original_設備１９チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_設備１９チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２０チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_設備２０チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２１チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_設備２１チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２２チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_設備２２チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２３チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_設備２３チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２４チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_設備２４チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２５チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_設備２５チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２６チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_設備２６チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２７チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_設備２７チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２８チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_設備２８チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (Original_設備２９チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_設備２９チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (Original_設備３０チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_設備３０チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (Original_画像パス１ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_画像パス１,String)
            End If
            If (Original_画像パス２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_画像パス２,String)
            End If
            If (Original_画像パス３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(178).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_画像パス３,String)
            End If
            If (Original_画像パス４ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(180).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_画像パス４,String)
            End If
            If (Original_画像パス５ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(182).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_画像パス５,String)
            End If
            If (Original_画像パス６ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(184).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_画像パス６,String)
            End If
            If (Original_画像パス７ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(186).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_画像パス７,String)
            End If
            If (Original_画像パス８ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(188).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_画像パス８,String)
            End If
            If (Original_画像パス９ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(190).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_画像パス９,String)
            End If
            If (Original_画像パス１０ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(192).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_画像パス１０,String)
            End If
            If (Original_画像パス１１ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(194).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_画像パス１１,String)
            End If
            If (Original_画像パス１２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(196).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_画像パス１２,String)
            End If
            If (Original_住居表示上の所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(198).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_住居表示上の所在地,String)
            End If
            If (Original_号室 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(200).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_号室,String)
            End If
            If (Original_登記簿上の所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(202).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Original_登記簿上の所在地,String)
            End If
            If (Original_登記簿上の所有者氏名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(204).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Original_登記簿上の所有者氏名,String)
            End If
            If (Original_貸主との関係 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(206).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(Original_貸主との関係,String)
            End If
            If (Original_登記簿上の所有者住所 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(208).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(Original_登記簿上の所有者住所,String)
            End If
            If (Original_宅地建物取引業保証協会の名称及び所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(210).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(Original_宅地建物取引業保証協会の名称及び所在地,String)
            End If
            If (Original_所属地方本部の名前及び所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(212).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(Original_所属地方本部の名前及び所在地,String)
            End If
            If (Original_弁済業務保証金の供託所及び所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(214).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(Original_弁済業務保証金の供託所及び所在地,String)
            End If
            If (Original_自.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(Original_自.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (Original_至.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(Original_至.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (Original_入居年月日.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(Original_入居年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (Original_更新年月日.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(Original_更新年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (Original_退去年月日.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Original_退去年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (Original_契約内容 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Original_契約内容,String)
            End If
            If (Original_入居時費用１ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Original_入居時費用１,String)
            End If
            If (Original_入居時費用２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Original_入居時費用２,String)
            End If
            If (Original_入居時費用３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Original_入居時費用３,String)
            End If
            If (Original_入居時費用４ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = CType(Original_入居時費用４,String)
            End If
            If (Original_入居時費用１金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = CType(Original_入居時費用１金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (Original_入居時費用２金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = CType(Original_入居時費用２金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (Original_入居時費用３金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = CType(Original_入居時費用３金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (Original_入居時費用４金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = CType(Original_入居時費用４金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (Original_退去時費用１ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = CType(Original_退去時費用１,String)
            End If
            If (Original_退去時費用２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = CType(Original_退去時費用２,String)
            End If
            If (Original_退去時費用３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = CType(Original_退去時費用３,String)
            End If
            If (Original_退去時費用４ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = CType(Original_退去時費用４,String)
            End If
            If (Original_退去時費用１金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = CType(Original_退去時費用１金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_退去時費用２金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = CType(Original_退去時費用２金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_退去時費用３金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = CType(Original_退去時費用３金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_退去時費用４金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = CType(Original_退去時費用４金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_持参振込別 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = CType(Original_持参振込別,String)
            End If
            If (Original_支払日 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(262).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(262).Value = CType(Original_支払日,String)
            End If
            If (Original_前当翌 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(264).Value = CType(Original_前当翌,String)
            End If
            If (Original_支払銀行名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(266).Value = CType(Original_支払銀行名,String)
            End If
            If (Original_支払銀行支店名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(268).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(268).Value = CType(Original_支払銀行支店名,String)
            End If
            If (Original_支払口座名義 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(270).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(270).Value = CType(Original_支払口座名義,String)
            End If
            If (Original_支払口座名義フリガナ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(272).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(272).Value = CType(Original_支払口座名義フリガナ,String)
            End If
            If (Original_支払口座種別 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(274).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(274).Value = CType(Original_支払口座種別,String)
            End If
            If (Original_支払口座番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(276).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(276).Value = CType(Original_支払口座番号,String)
            End If
            If (Original_通常の入金者 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(278).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(278).Value = CType(Original_通常の入金者,String)
            End If
            If (Original_持参先 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(280).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(280).Value = CType(Original_持参先,String)
            End If
            If (Original_保険者 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(282).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(282).Value = CType(Original_保険者,String)
            End If
            If (Original_火災保険の金額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(284).Value = CType(Original_火災保険の金額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_管理の委託先 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(286).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(286).Value = CType(Original_管理の委託先,String)
            End If
            If (Original_管理の委託先郵便番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(288).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(288).Value = CType(Original_管理の委託先郵便番号,String)
            End If
            If (Original_管理の委託先住所１ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(290).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(290).Value = CType(Original_管理の委託先住所１,String)
            End If
            If (Original_管理の委託先住所２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(292).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(292).Value = CType(Original_管理の委託先住所２,String)
            End If
            If (Original_管理の委託先電話番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(294).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(294).Value = CType(Original_管理の委託先電話番号,String)
            End If
            If (Original_全国賃貸不動産管理業協会会員番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(296).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(296).Value = CType(Original_全国賃貸不動産管理業協会会員番号,String)
            End If
            If (Original_管理の委託先担当者氏名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(298).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(298).Value = CType(Original_管理の委託先担当者氏名,String)
            End If
            If (Original_賃貸住宅管理業者登録番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(300).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(300).Value = CType(Original_賃貸住宅管理業者登録番号,String)
            End If
            If (Original_賃貸不動産管理士賃貸不動産経営管理士 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(302).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(302).Value = CType(Original_賃貸不動産管理士賃貸不動産経営管理士,String)
            End If
            If (Original_所有権にかかる権利に関する事項甲区 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(304).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(304).Value = CType(Original_所有権にかかる権利に関する事項甲区,String)
            End If
            If (Original_仮登記.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(306).Value = CType(Original_仮登記.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_仮差押.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(308).Value = CType(Original_仮差押.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_差押.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(310).Value = CType(Original_差押.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_所有権以外の権利乙区 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(312).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(312).Value = CType(Original_所有権以外の権利乙区,String)
            End If
            If (Original_抵当権.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(314).Value = CType(Original_抵当権.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_根抵当権.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(316).Value = CType(Original_根抵当権.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_新住宅市街地開発法.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(318).Value = CType(Original_新住宅市街地開発法.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_新都市基盤整備法.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(320).Value = CType(Original_新都市基盤整備法.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_流通業務市街地整備法.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(322).Value = CType(Original_流通業務市街地整備法.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_農地法.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(324).Value = CType(Original_農地法.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_飲用水 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(326).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(326).Value = CType(Original_飲用水,String)
            End If
            If (Original_電力会社 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(328).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(328).Value = CType(Original_電力会社,String)
            End If
            If (Original_ガス Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(330).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(330).Value = CType(Original_ガス,String)
            End If
            If (Original_排水 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(332).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(332).Value = CType(Original_排水,String)
            End If
            If (Original_浄化槽 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(334).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(334).Value = CType(Original_浄化槽,String)
            End If
            If (Original_飲用水整備予定.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(336).Value = CType(Original_飲用水整備予定.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_電気整備予定.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(338).Value = CType(Original_電気整備予定.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_ガス整備予定.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(340).Value = CType(Original_ガス整備予定.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_排水整備予定.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(342).Value = CType(Original_排水整備予定.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_飲用水整備予定備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(344).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(344).Value = CType(Original_飲用水整備予定備考,String)
            End If
            If (Original_飲用水２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(346).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(346).Value = CType(Original_飲用水２,String)
            End If
            If (Original_電気整備予定備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(348).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(348).Value = CType(Original_電気整備予定備考,String)
            End If
            If (Original_ガス整備予定備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(350).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(350).Value = CType(Original_ガス整備予定備考,String)
            End If
            If (Original_排水整備予定備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(352).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(352).Value = CType(Original_排水整備予定備考,String)
            End If
            If (Original_建物の形状および構造 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(354).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(354).Value = CType(Original_建物の形状および構造,String)
            End If
            If (Original_主要構造部内外装の仕上げ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(356).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(356).Value = CType(Original_主要構造部内外装の仕上げ,String)
            End If
            If (Original_設備の設置および構造 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(358).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(358).Value = CType(Original_設備の設置および構造,String)
            End If
            If (Original_設備備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(360).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(360).Value = CType(Original_設備備考,String)
            End If
            If (Original_保全措置を講ずるかどうか Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(362).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(362).Value = CType(Original_保全措置を講ずるかどうか,String)
            End If
            If (Original_保全措置を行う機関 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(364).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(364).Value = CType(Original_保全措置を行う機関,String)
            End If
            If (Original_金銭貸借のあっせんの有無 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(366).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(366).Value = CType(Original_金銭貸借のあっせんの有無,String)
            End If
            If (Original_内容 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(368).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(368).Value = CType(Original_内容,String)
            End If
            If (Original_金銭の貸借が成立しないときの措置 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(370).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(370).Value = CType(Original_金銭の貸借が成立しないときの措置,String)
            End If
            If (Original_当該建物の存する区域 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(372).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(372).Value = CType(Original_当該建物の存する区域,String)
            End If
            If (Original_アスベスト石綿使用調査の記録の有無 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(374).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(374).Value = CType(Original_アスベスト石綿使用調査の記録の有無,String)
            End If
            If (Original_耐震診断の有無 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(376).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(376).Value = CType(Original_耐震診断の有無,String)
            End If
            If (Original_用途制限 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(378).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(378).Value = CType(Original_用途制限,String)
            End If
            If (Original_ペットの飼育 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(380).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(380).Value = CType(Original_ペットの飼育,String)
            End If
            If (Original_ピアノ楽器等の演奏 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(382).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(382).Value = CType(Original_ピアノ楽器等の演奏,String)
            End If
            If (Original_制限その他テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(384).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(384).Value = CType(Original_制限その他テキスト,String)
            End If
            If (Original_制限その他 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(386).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(386).Value = CType(Original_制限その他,String)
            End If
            If (Original_利用制限 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(388).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(388).Value = CType(Original_利用制限,String)
            End If
            If (Original_用途制限２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(390).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(390).Value = CType(Original_用途制限２,String)
            End If
            If (Original_ペットの飼育２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(392).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(392).Value = CType(Original_ペットの飼育２,String)
            End If
            If (Original_ピアノ楽器等の演奏２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(394).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(394).Value = CType(Original_ピアノ楽器等の演奏２,String)
            End If
            If (Original_制限その他２テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(395).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(396).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(395).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(396).Value = CType(Original_制限その他２テキスト,String)
            End If
            If (Original_制限その他２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(398).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(398).Value = CType(Original_制限その他２,String)
            End If
            If (Original_利用制限２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(399).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(400).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(399).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(400).Value = CType(Original_利用制限２,String)
            End If
            If (Original_txtImageNote Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(402).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(402).Value = CType(Original_txtImageNote,String)
            End If
            If (Original_電気３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(403).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(404).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(403).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(404).Value = CType(Original_電気３,String)
            End If
            If (Original_アンペア Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(405).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(406).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(405).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(406).Value = CType(Original_アンペア,String)
            End If
            If (Original_電気メーター Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(407).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(408).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(407).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(408).Value = CType(Original_電気メーター,String)
            End If
            If (Original_動力 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(409).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(410).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(409).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(410).Value = CType(Original_動力,String)
            End If
            If (Original_ガス３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(411).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(412).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(411).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(412).Value = CType(Original_ガス３,String)
            End If
            If (Original_ガスメーター Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(413).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(414).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(413).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(414).Value = CType(Original_ガスメーター,String)
            End If
            If (Original_コンロ３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(415).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(416).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(415).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(416).Value = CType(Original_コンロ３,String)
            End If
            If (Original_ガスチェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(417).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(418).Value = CType(Original_ガスチェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(417).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(418).Value = Global.System.DBNull.Value
            End If
            If (Original_電気チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(419).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(420).Value = CType(Original_電気チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(419).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(420).Value = Global.System.DBNull.Value
            End If
            If (Original_台所３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(421).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(422).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(421).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(422).Value = CType(Original_台所３,String)
            End If
            If (Original_流しチェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(423).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(424).Value = CType(Original_流しチェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(423).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(424).Value = Global.System.DBNull.Value
            End If
            If (Original_調理台チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(425).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(426).Value = CType(Original_調理台チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(425).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(426).Value = Global.System.DBNull.Value
            End If
            If (Original_オープンチェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(427).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(428).Value = CType(Original_オープンチェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(427).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(428).Value = Global.System.DBNull.Value
            End If
            If (Original_食器棚チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(429).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(430).Value = CType(Original_食器棚チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(429).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(430).Value = Global.System.DBNull.Value
            End If
            If (Original_換気扇チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(431).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(432).Value = CType(Original_換気扇チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(431).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(432).Value = Global.System.DBNull.Value
            End If
            If (Original_レンジフードチェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(433).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(434).Value = CType(Original_レンジフードチェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(433).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(434).Value = Global.System.DBNull.Value
            End If
            If (Original_トイレ３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(435).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(436).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(435).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(436).Value = CType(Original_トイレ３,String)
            End If
            If (Original_トイレ３の２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(437).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(438).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(437).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(438).Value = CType(Original_トイレ３の２,String)
            End If
            If (Original_トイレ３の３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(439).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(440).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(439).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(440).Value = CType(Original_トイレ３の３,String)
            End If
            If (Original_トイレ３の４ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(441).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(442).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(441).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(442).Value = CType(Original_トイレ３の４,String)
            End If
            If (Original_浴室３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(443).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(444).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(443).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(444).Value = CType(Original_浴室３,String)
            End If
            If (Original_シャワー Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(445).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(446).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(445).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(446).Value = CType(Original_シャワー,String)
            End If
            If (Original_洗面所３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(447).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(448).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(447).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(448).Value = CType(Original_洗面所３,String)
            End If
            If (Original_洗面器チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(449).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(450).Value = CType(Original_洗面器チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(449).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(450).Value = Global.System.DBNull.Value
            End If
            If (Original_鏡チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(451).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(452).Value = CType(Original_鏡チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(451).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(452).Value = Global.System.DBNull.Value
            End If
            If (Original_給湯３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(453).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(454).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(453).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(454).Value = CType(Original_給湯３,String)
            End If
            If (Original_厨房チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(455).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(456).Value = CType(Original_厨房チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(455).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(456).Value = Global.System.DBNull.Value
            End If
            If (Original_浴室チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(457).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(458).Value = CType(Original_浴室チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(457).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(458).Value = Global.System.DBNull.Value
            End If
            If (Original_洗面チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(459).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(460).Value = CType(Original_洗面チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(459).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(460).Value = Global.System.DBNull.Value
            End If
            If (Original_洗濯チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(461).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(462).Value = CType(Original_洗濯チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(461).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(462).Value = Global.System.DBNull.Value
            End If
            If (Original_その他給湯テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(463).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(464).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(463).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(464).Value = CType(Original_その他給湯テキスト,String)
            End If
            If (Original_その他給湯チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(465).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(466).Value = CType(Original_その他給湯チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(465).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(466).Value = Global.System.DBNull.Value
            End If
            If (Original_電気チェック２.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(467).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(468).Value = CType(Original_電気チェック２.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(467).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(468).Value = Global.System.DBNull.Value
            End If
            If (Original_ガスチェック２.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(469).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(470).Value = CType(Original_ガスチェック２.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(469).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(470).Value = Global.System.DBNull.Value
            End If
            If (Original_冷暖房３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(471).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(472).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(471).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(472).Value = CType(Original_冷暖房３,String)
            End If
            If (Original_配管スリーブ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(473).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(474).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(473).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(474).Value = CType(Original_配管スリーブ,String)
            End If
            If (Original_エアコン Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(475).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(476).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(475).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(476).Value = CType(Original_エアコン,String)
            End If
            If (Original_セントラルヒーティング Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(477).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(478).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(477).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(478).Value = CType(Original_セントラルヒーティング,String)
            End If
            If (Original_照明３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(479).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(480).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(479).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(480).Value = CType(Original_照明３,String)
            End If
            If (Original_備付家具３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(481).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(482).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(481).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(482).Value = CType(Original_備付家具３,String)
            End If
            If (Original_下駄箱チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(483).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(484).Value = CType(Original_下駄箱チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(483).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(484).Value = Global.System.DBNull.Value
            End If
            If (Original_クローゼットチェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(485).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(486).Value = CType(Original_クローゼットチェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(485).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(486).Value = Global.System.DBNull.Value
            End If
            If (Original_冷蔵庫チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(487).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(488).Value = CType(Original_冷蔵庫チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(487).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(488).Value = Global.System.DBNull.Value
            End If
            If (Original_その他備付家具テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(489).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(490).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(489).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(490).Value = CType(Original_その他備付家具テキスト,String)
            End If
            If (Original_その他備付家具チェック.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(491).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(492).Value = CType(Original_その他備付家具チェック.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(491).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(492).Value = Global.System.DBNull.Value
            End If
            If (Original_エレベータ３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(493).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(494).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(493).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(494).Value = CType(Original_エレベータ３,String)
            End If
            If (Original_人乗り Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(495).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(496).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(495).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(496).Value = CType(Original_人乗り,String)
            End If
            If (Original_基 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(497).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(498).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(497).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(498).Value = CType(Original_基,String)
            End If
            If (Original_電話設置３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(499).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(500).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(499).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(500).Value = CType(Original_電話設置３,String)
            End If
            If (Original_共聴設備３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(501).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(502).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(501).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(502).Value = CType(Original_共聴設備３,String)
            End If
            If (Original_駐車場３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(503).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(504).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(503).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(504).Value = CType(Original_駐車場３,String)
            End If
            If (Original_駐車場利用 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(505).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(506).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(505).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(506).Value = CType(Original_駐車場利用,String)
            End If
            If (Original_駐車場月額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(507).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(508).Value = CType(Original_駐車場月額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(507).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(508).Value = Global.System.DBNull.Value
            End If
            If (Original_駐輪場３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(509).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(510).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(509).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(510).Value = CType(Original_駐輪場３,String)
            End If
            If (Original_駐輪場利用 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(511).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(512).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(511).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(512).Value = CType(Original_駐輪場利用,String)
            End If
            If (Original_駐輪場月額.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(513).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(514).Value = CType(Original_駐輪場月額.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(513).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(514).Value = Global.System.DBNull.Value
            End If
            If (Original_設備その他１テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(515).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(516).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(515).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(516).Value = CType(Original_設備その他１テキスト,String)
            End If
            If (Original_設備その他２テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(517).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(518).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(517).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(518).Value = CType(Original_設備その他２テキスト,String)
            End If
            If (Original_設備その他３テキスト Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(519).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(520).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(519).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(520).Value = CType(Original_設備その他３テキスト,String)
            End If
            If (Original_電気備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(521).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(522).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(521).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(522).Value = CType(Original_電気備考,String)
            End If
            If (Original_ガス備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(523).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(524).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(523).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(524).Value = CType(Original_ガス備考,String)
            End If
            If (Original_コンロ備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(525).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(526).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(525).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(526).Value = CType(Original_コンロ備考,String)
            End If
            If (Original_台所備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(527).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(528).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(527).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(528).Value = CType(Original_台所備考,String)
            End If
            If (Original_トイレ備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(529).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(530).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(529).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(530).Value = CType(Original_トイレ備考,String)
            End If
            If (Original_浴室備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(531).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(532).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(531).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(532).Value = CType(Original_浴室備考,String)
            End If
            If (Original_洗面所備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(533).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(534).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(533).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(534).Value = CType(Original_洗面所備考,String)
            End If
            If (Original_給湯備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(535).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(536).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(535).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(536).Value = CType(Original_給湯備考,String)
            End If
            If (Original_冷暖房備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(537).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(538).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(537).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(538).Value = CType(Original_冷暖房備考,String)
            End If
            If (Original_照明備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(539).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(540).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(539).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(540).Value = CType(Original_照明備考,String)
            End If
            If (Original_備付家具備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(541).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(542).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(541).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(542).Value = CType(Original_備付家具備考,String)
            End If
            If (Original_エレベータ備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(543).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(544).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(543).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(544).Value = CType(Original_エレベータ備考,String)
            End If
            If (Original_電話設置備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(545).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(546).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(545).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(546).Value = CType(Original_電話設置備考,String)
            End If
            If (Original_共聴設備備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(547).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(548).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(547).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(548).Value = CType(Original_共聴設備備考,String)
            End If
            If (Original_駐車場備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(549).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(550).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(549).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(550).Value = CType(Original_駐車場備考,String)
            End If
            If (Original_駐輪場備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(551).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(552).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(551).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(552).Value = CType(Original_駐輪場備考,String)
            End If
            If (Original_設備その他１備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(553).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(554).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(553).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(554).Value = CType(Original_設備その他１備考,String)
            End If
            If (Original_設備その他２備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(555).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(556).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(555).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(556).Value = CType(Original_設備その他２備考,String)
            End If
            If (Original_設備その他３備考 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(557).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(558).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(557).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(558).Value = CType(Original_設備その他３備考,String)
            End If
            If (Original_添付資料１ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(559).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(560).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(559).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(560).Value = CType(Original_添付資料１,String)
            End If
            If (Original_添付資料２ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(561).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(562).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(561).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(562).Value = CType(Original_添付資料２,String)
            End If
            If (Original_添付資料３ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(563).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(564).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(563).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(564).Value = CType(Original_添付資料３,String)
            End If
            If (Original_添付資料４ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(565).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(566).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(565).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(566).Value = CType(Original_添付資料４,String)
            End If
            If (Original_添付資料５ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(567).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(568).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(567).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(568).Value = CType(Original_添付資料５,String)
            End If
            If (Original_添付資料６ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(569).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(570).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(569).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(570).Value = CType(Original_添付資料６,String)
            End If
            If (Original_添付資料７ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(571).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(572).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(571).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(572).Value = CType(Original_添付資料７,String)
            End If
            If (Original_添付資料８ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(573).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(574).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(573).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(574).Value = CType(Original_添付資料８,String)
            End If
            If (Original_添付資料９ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(575).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(576).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(575).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(576).Value = CType(Original_添付資料９,String)
            End If
            If (Original_添付資料１０ Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(577).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(578).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(577).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(578).Value = CType(Original_添付資料１０,String)
            End If
            If (Original_貸与品 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(579).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(580).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(579).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(580).Value = CType(Original_貸与品,String)
            End If
            If (Original_共同仲介者県 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(581).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(582).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(581).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(582).Value = CType(Original_共同仲介者県,String)
            End If
            If (Original_共同仲介者知事大臣 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(583).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(584).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(583).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(584).Value = CType(Original_共同仲介者知事大臣,String)
            End If
            If (Original_共同仲介者免許回数 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(585).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(586).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(585).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(586).Value = CType(Original_共同仲介者免許回数,String)
            End If
            If (Original_共同仲介者免許番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(587).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(588).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(587).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(588).Value = CType(Original_共同仲介者免許番号,String)
            End If
            If (Original_共同仲介者免許年月日.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(589).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(590).Value = CType(Original_共同仲介者免許年月日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(589).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(590).Value = Global.System.DBNull.Value
            End If
            If (Original_共同仲介者主たる事務所所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(591).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(592).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(591).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(592).Value = CType(Original_共同仲介者主たる事務所所在地,String)
            End If
            If (Original_共同仲介者商号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(593).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(594).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(593).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(594).Value = CType(Original_共同仲介者商号,String)
            End If
            If (Original_共同仲介者代表者氏名 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(595).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(596).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(595).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(596).Value = CType(Original_共同仲介者代表者氏名,String)
            End If
            If (Original_共同仲介者宅建主任 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(597).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(598).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(597).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(598).Value = CType(Original_共同仲介者宅建主任,String)
            End If
            If (Original_共同仲介者宅建主任県省庁 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(599).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(600).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(599).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(600).Value = CType(Original_共同仲介者宅建主任県省庁,String)
            End If
            If (Original_共同仲介者宅建主任知事大臣 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(601).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(602).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(601).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(602).Value = CType(Original_共同仲介者宅建主任知事大臣,String)
            End If
            If (Original_共同仲介者電話番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(603).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(604).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(603).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(604).Value = CType(Original_共同仲介者電話番号,String)
            End If
            If (Original_共同仲介者宅地建物取引業保証協会の名称及び所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(605).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(606).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(605).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(606).Value = CType(Original_共同仲介者宅地建物取引業保証協会の名称及び所在地,String)
            End If
            If (Original_共同仲介者宅建主任登録番号 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(607).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(608).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(607).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(608).Value = CType(Original_共同仲介者宅建主任登録番号,String)
            End If
            If (Original_共同仲介者所属地方本部の名前及び所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(609).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(610).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(609).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(610).Value = CType(Original_共同仲介者所属地方本部の名前及び所在地,String)
            End If
            If (Original_共同仲介者弁済業務保証金の供託所及び所在地 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(611).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(612).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(611).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(612).Value = CType(Original_共同仲介者弁済業務保証金の供託所及び所在地,String)
            End If
            If (Original_入力日.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(613).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(614).Value = CType(Original_入力日.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(613).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(614).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
