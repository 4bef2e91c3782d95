Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件抽出Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コード)
            Me.column種類 = New Global.System.Data.DataColumn("種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種類)
            Me.column物件名称 = New Global.System.Data.DataColumn("物件名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件名称)
            Me.column物件名称フリガナ = New Global.System.Data.DataColumn("物件名称フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件名称フリガナ)
            Me.column貸主コード = New Global.System.Data.DataColumn("貸主コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主コード)
            Me.column借主コード = New Global.System.Data.DataColumn("借主コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主コード)
            Me.column担当者コード = New Global.System.Data.DataColumn("担当者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者コード)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column都道府県コード = New Global.System.Data.DataColumn("都道府県コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県コード)
            Me.column市区町村コード = New Global.System.Data.DataColumn("市区町村コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市区町村コード)
            Me.column丁目 = New Global.System.Data.DataColumn("丁目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column丁目)
            Me.column番地 = New Global.System.Data.DataColumn("番地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column番地)
            Me.column間取りコード = New Global.System.Data.DataColumn("間取りコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column間取りコード)
            Me.column構造コード = New Global.System.Data.DataColumn("構造コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column構造コード)
            Me.column占有面積 = New Global.System.Data.DataColumn("占有面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column占有面積)
            Me.column方角 = New Global.System.Data.DataColumn("方角", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column方角)
            Me.column建築年 = New Global.System.Data.DataColumn("建築年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建築年)
            Me.column階建て = New Global.System.Data.DataColumn("階建て", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階建て)
            Me.column階 = New Global.System.Data.DataColumn("階", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column階)
            Me.column住居種類 = New Global.System.Data.DataColumn("住居種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住居種類)
            Me.column集合種類 = New Global.System.Data.DataColumn("集合種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column集合種類)
            Me.column摘要 = New Global.System.Data.DataColumn("摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要)
            Me.column未定既定 = New Global.System.Data.DataColumn("未定既定", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未定既定)
            Me.column鉄道コード = New Global.System.Data.DataColumn("鉄道コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鉄道コード)
            Me.column駅コード = New Global.System.Data.DataColumn("駅コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駅コード)
            Me.columnバス所要時間 = New Global.System.Data.DataColumn("バス所要時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnバス所要時間)
            Me.column徒歩所要時間 = New Global.System.Data.DataColumn("徒歩所要時間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column徒歩所要時間)
            Me.column賃料 = New Global.System.Data.DataColumn("賃料", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃料)
            Me.column共益費の有無 = New Global.System.Data.DataColumn("共益費の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共益費の有無)
            Me.column共益費の金額 = New Global.System.Data.DataColumn("共益費の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共益費の金額)
            Me.column礼金の有無 = New Global.System.Data.DataColumn("礼金の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の有無)
            Me.column礼金の月数 = New Global.System.Data.DataColumn("礼金の月数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の月数)
            Me.column礼金の金額 = New Global.System.Data.DataColumn("礼金の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の金額)
            Me.column敷金の有無 = New Global.System.Data.DataColumn("敷金の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の有無)
            Me.column敷金の月数 = New Global.System.Data.DataColumn("敷金の月数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の月数)
            Me.column敷金の金額 = New Global.System.Data.DataColumn("敷金の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の金額)
            Me.column更新料の有無 = New Global.System.Data.DataColumn("更新料の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の有無)
            Me.column更新料の月数 = New Global.System.Data.DataColumn("更新料の月数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の月数)
            Me.column更新料の金額 = New Global.System.Data.DataColumn("更新料の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の金額)
            Me.columnその他の有無 = New Global.System.Data.DataColumn("その他の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の有無)
            Me.columnその他の金額 = New Global.System.Data.DataColumn("その他の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の金額)
            Me.columnその他項目 = New Global.System.Data.DataColumn("その他項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他項目)
            Me.column駐車場の有無 = New Global.System.Data.DataColumn("駐車場の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場の有無)
            Me.column駐車場の金額 = New Global.System.Data.DataColumn("駐車場の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場の金額)
            Me.column入居有無 = New Global.System.Data.DataColumn("入居有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居有無)
            Me.column即時入居 = New Global.System.Data.DataColumn("即時入居", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column即時入居)
            Me.column入居可能年月日 = New Global.System.Data.DataColumn("入居可能年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居可能年月日)
            Me.column法人個人 = New Global.System.Data.DataColumn("法人個人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法人個人)
            Me.column業者管理の有無 = New Global.System.Data.DataColumn("業者管理の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業者管理の有無)
            Me.column入居者コード = New Global.System.Data.DataColumn("入居者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者コード)
            Me.column保証人コード = New Global.System.Data.DataColumn("保証人コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人コード)
            Me.column設備１チェック = New Global.System.Data.DataColumn("設備１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１チェック)
            Me.column設備２チェック = New Global.System.Data.DataColumn("設備２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２チェック)
            Me.column設備３チェック = New Global.System.Data.DataColumn("設備３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３チェック)
            Me.column設備４チェック = New Global.System.Data.DataColumn("設備４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備４チェック)
            Me.column設備５チェック = New Global.System.Data.DataColumn("設備５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備５チェック)
            Me.column設備６チェック = New Global.System.Data.DataColumn("設備６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備６チェック)
            Me.column設備７チェック = New Global.System.Data.DataColumn("設備７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備７チェック)
            Me.column設備８チェック = New Global.System.Data.DataColumn("設備８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備８チェック)
            Me.column設備９チェック = New Global.System.Data.DataColumn("設備９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備９チェック)
            Me.column設備１０チェック = New Global.System.Data.DataColumn("設備１０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１０チェック)
            Me.column設備１１チェック = New Global.System.Data.DataColumn("設備１１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１１チェック)
            Me.column設備１２チェック = New Global.System.Data.DataColumn("設備１２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１２チェック)
            Me.column設備１３チェック = New Global.System.Data.DataColumn("設備１３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１３チェック)
            Me.column設備１４チェック = New Global.System.Data.DataColumn("設備１４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１４チェック)
            Me.column設備１５チェック = New Global.System.Data.DataColumn("設備１５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１５チェック)
            Me.column設備１６チェック = New Global.System.Data.DataColumn("設備１６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１６チェック)
            Me.column設備１７チェック = New Global.System.Data.DataColumn("設備１７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１７チェック)
            Me.column設備１８チェック = New Global.System.Data.DataColumn("設備１８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１８チェック)
            Me.column設備１９チェック = New Global.System.Data.DataColumn("設備１９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１９チェック)
            Me.column設備２０チェック = New Global.System.Data.DataColumn("設備２０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２０チェック)
            Me.column設備２１チェック = New Global.System.Data.DataColumn("設備２１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２１チェック)
            Me.column設備２２チェック = New Global.System.Data.DataColumn("設備２２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２２チェック)
            Me.column設備２３チェック = New Global.System.Data.DataColumn("設備２３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２３チェック)
            Me.column設備２４チェック = New Global.System.Data.DataColumn("設備２４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２４チェック)
            Me.column設備２５チェック = New Global.System.Data.DataColumn("設備２５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２５チェック)
            Me.column設備２６チェック = New Global.System.Data.DataColumn("設備２６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２６チェック)
            Me.column設備２７チェック = New Global.System.Data.DataColumn("設備２７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２７チェック)
            Me.column設備２８チェック = New Global.System.Data.DataColumn("設備２８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２８チェック)
            Me.column設備２９チェック = New Global.System.Data.DataColumn("設備２９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２９チェック)
            Me.column設備３０チェック = New Global.System.Data.DataColumn("設備３０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３０チェック)
            Me.column入居年月日 = New Global.System.Data.DataColumn("入居年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居年月日)
            Me.column更新年月日 = New Global.System.Data.DataColumn("更新年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新年月日)
            Me.column退去年月日 = New Global.System.Data.DataColumn("退去年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去年月日)
            Me.column契約内容 = New Global.System.Data.DataColumn("契約内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column契約内容)
            Me.column特約事項 = New Global.System.Data.DataColumn("特約事項", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特約事項)
            Me.column入居時費用１ = New Global.System.Data.DataColumn("入居時費用１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用１)
            Me.column入居時費用２ = New Global.System.Data.DataColumn("入居時費用２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用２)
            Me.column入居時費用３ = New Global.System.Data.DataColumn("入居時費用３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用３)
            Me.column入居時費用４ = New Global.System.Data.DataColumn("入居時費用４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用４)
            Me.column入居時費用１金額 = New Global.System.Data.DataColumn("入居時費用１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用１金額)
            Me.column入居時費用２金額 = New Global.System.Data.DataColumn("入居時費用２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用２金額)
            Me.column入居時費用３金額 = New Global.System.Data.DataColumn("入居時費用３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用３金額)
            Me.column入居時費用４金額 = New Global.System.Data.DataColumn("入居時費用４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居時費用４金額)
            Me.column退去時費用１ = New Global.System.Data.DataColumn("退去時費用１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用１)
            Me.column退去時費用２ = New Global.System.Data.DataColumn("退去時費用２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用２)
            Me.column退去時費用３ = New Global.System.Data.DataColumn("退去時費用３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用３)
            Me.column退去時費用４ = New Global.System.Data.DataColumn("退去時費用４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用４)
            Me.column退去時費用１金額 = New Global.System.Data.DataColumn("退去時費用１金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用１金額)
            Me.column退去時費用２金額 = New Global.System.Data.DataColumn("退去時費用２金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用２金額)
            Me.column退去時費用３金額 = New Global.System.Data.DataColumn("退去時費用３金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用３金額)
            Me.column退去時費用４金額 = New Global.System.Data.DataColumn("退去時費用４金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去時費用４金額)
            Me.column支払日 = New Global.System.Data.DataColumn("支払日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払日)
            Me.column支払銀行名 = New Global.System.Data.DataColumn("支払銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払銀行名)
            Me.column支払銀行支店名 = New Global.System.Data.DataColumn("支払銀行支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払銀行支店名)
            Me.column支払口座種別 = New Global.System.Data.DataColumn("支払口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払口座種別)
            Me.column支払口座番号 = New Global.System.Data.DataColumn("支払口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払口座番号)
            Me.column支払口座名義 = New Global.System.Data.DataColumn("支払口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払口座名義)
            Me.column支払口座名義フリガナ = New Global.System.Data.DataColumn("支払口座名義フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払口座名義フリガナ)
            Me.column通常の入金者 = New Global.System.Data.DataColumn("通常の入金者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column通常の入金者)
            Me.column火災保険の金額 = New Global.System.Data.DataColumn("火災保険の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column火災保険の金額)
            Me.column保険者 = New Global.System.Data.DataColumn("保険者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者)
            Me.column画像パス１ = New Global.System.Data.DataColumn("画像パス１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス１)
            Me.column画像パス２ = New Global.System.Data.DataColumn("画像パス２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス２)
            Me.column画像パス３ = New Global.System.Data.DataColumn("画像パス３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス３)
            Me.column画像パス４ = New Global.System.Data.DataColumn("画像パス４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス４)
            Me.column画像パス５ = New Global.System.Data.DataColumn("画像パス５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス５)
            Me.column画像パス６ = New Global.System.Data.DataColumn("画像パス６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス６)
            Me.column画像パス７ = New Global.System.Data.DataColumn("画像パス７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス７)
            Me.column画像パス８ = New Global.System.Data.DataColumn("画像パス８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス８)
            Me.column画像パス９ = New Global.System.Data.DataColumn("画像パス９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス９)
            Me.column画像パス１０ = New Global.System.Data.DataColumn("画像パス１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス１０)
            Me.column画像パス１１ = New Global.System.Data.DataColumn("画像パス１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス１１)
            Me.column画像パス１２ = New Global.System.Data.DataColumn("画像パス１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス１２)
            Me.column共同仲介者県 = New Global.System.Data.DataColumn("共同仲介者県", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者県)
            Me.column共同仲介者知事大臣 = New Global.System.Data.DataColumn("共同仲介者知事大臣", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者知事大臣)
            Me.column共同仲介者免許回数 = New Global.System.Data.DataColumn("共同仲介者免許回数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者免許回数)
            Me.column共同仲介者免許番号 = New Global.System.Data.DataColumn("共同仲介者免許番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者免許番号)
            Me.column共同仲介者免許年月日 = New Global.System.Data.DataColumn("共同仲介者免許年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者免許年月日)
            Me.column共同仲介者主たる事務所所在地 = New Global.System.Data.DataColumn("共同仲介者主たる事務所所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者主たる事務所所在地)
            Me.column共同仲介者商号 = New Global.System.Data.DataColumn("共同仲介者商号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者商号)
            Me.column共同仲介者代表者氏名 = New Global.System.Data.DataColumn("共同仲介者代表者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者代表者氏名)
            Me.column共同仲介者宅建主任 = New Global.System.Data.DataColumn("共同仲介者宅建主任", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者宅建主任)
            Me.column共同仲介者宅建主任県省庁 = New Global.System.Data.DataColumn("共同仲介者宅建主任県省庁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者宅建主任県省庁)
            Me.column共同仲介者宅建主任知事大臣 = New Global.System.Data.DataColumn("共同仲介者宅建主任知事大臣", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者宅建主任知事大臣)
            Me.column共同仲介者電話番号 = New Global.System.Data.DataColumn("共同仲介者電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者電話番号)
            Me.column共同仲介者宅地建物取引業保証協会の名称及び所在地 = New Global.System.Data.DataColumn("共同仲介者宅地建物取引業保証協会の名称及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者宅地建物取引業保証協会の名称及び所在地)
            Me.column共同仲介者宅建主任登録番号 = New Global.System.Data.DataColumn("共同仲介者宅建主任登録番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者宅建主任登録番号)
            Me.column共同仲介者所属地方本部の名前及び所在地 = New Global.System.Data.DataColumn("共同仲介者所属地方本部の名前及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者所属地方本部の名前及び所在地)
            Me.column共同仲介者弁済業務保証金の供託所及び所在地 = New Global.System.Data.DataColumn("共同仲介者弁済業務保証金の供託所及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者弁済業務保証金の供託所及び所在地)
            Me.columntxtImageNote = New Global.System.Data.DataColumn("txtImageNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxtImageNote)
            Me.column駐車場床状態 = New Global.System.Data.DataColumn("駐車場床状態", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場床状態)
            Me.column駐車場屋根の有無 = New Global.System.Data.DataColumn("駐車場屋根の有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場屋根の有無)
            Me.column車種 = New Global.System.Data.DataColumn("車種", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column車種)
            Me.column車両ナンバー = New Global.System.Data.DataColumn("車両ナンバー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column車両ナンバー)
            Me.column指定場所 = New Global.System.Data.DataColumn("指定場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column指定場所)
            Me.column持参振込別 = New Global.System.Data.DataColumn("持参振込別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column持参振込別)
            Me.column持参先 = New Global.System.Data.DataColumn("持参先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column持参先)
            Me.column前当翌 = New Global.System.Data.DataColumn("前当翌", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column前当翌)
            Me.column住居表示上の所在地 = New Global.System.Data.DataColumn("住居表示上の所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住居表示上の所在地)
            Me.column号室 = New Global.System.Data.DataColumn("号室", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column号室)
            Me.column登記簿上の所在地 = New Global.System.Data.DataColumn("登記簿上の所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登記簿上の所在地)
            Me.column登記簿上の所有者氏名 = New Global.System.Data.DataColumn("登記簿上の所有者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登記簿上の所有者氏名)
            Me.column貸主との関係 = New Global.System.Data.DataColumn("貸主との関係", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主との関係)
            Me.column登記簿上の所有者住所 = New Global.System.Data.DataColumn("登記簿上の所有者住所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登記簿上の所有者住所)
            Me.column宅地建物取引業保証協会の名称及び所在地 = New Global.System.Data.DataColumn("宅地建物取引業保証協会の名称及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column宅地建物取引業保証協会の名称及び所在地)
            Me.column所属地方本部の名前及び所在地 = New Global.System.Data.DataColumn("所属地方本部の名前及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属地方本部の名前及び所在地)
            Me.column弁済業務保証金の供託所及び所在地 = New Global.System.Data.DataColumn("弁済業務保証金の供託所及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弁済業務保証金の供託所及び所在地)
            Me.column自 = New Global.System.Data.DataColumn("自", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自)
            Me.column至 = New Global.System.Data.DataColumn("至", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column至)
            Me.column管理の委託先 = New Global.System.Data.DataColumn("管理の委託先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先)
            Me.column管理の委託先郵便番号 = New Global.System.Data.DataColumn("管理の委託先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先郵便番号)
            Me.column管理の委託先住所１ = New Global.System.Data.DataColumn("管理の委託先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先住所１)
            Me.column管理の委託先住所２ = New Global.System.Data.DataColumn("管理の委託先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先住所２)
            Me.column管理の委託先電話番号 = New Global.System.Data.DataColumn("管理の委託先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先電話番号)
            Me.column管理の委託先担当者氏名 = New Global.System.Data.DataColumn("管理の委託先担当者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先担当者氏名)
            Me.column賃貸住宅管理業者登録番号 = New Global.System.Data.DataColumn("賃貸住宅管理業者登録番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃貸住宅管理業者登録番号)
            Me.column賃貸不動産管理士賃貸不動産経営管理士 = New Global.System.Data.DataColumn("賃貸不動産管理士賃貸不動産経営管理士", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃貸不動産管理士賃貸不動産経営管理士)
            Me.column全国賃貸不動産管理業協会会員番号 = New Global.System.Data.DataColumn("全国賃貸不動産管理業協会会員番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column全国賃貸不動産管理業協会会員番号)
            Me.column所有権にかかる権利に関する事項甲区 = New Global.System.Data.DataColumn("所有権にかかる権利に関する事項甲区", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所有権にかかる権利に関する事項甲区)
            Me.column仮登記 = New Global.System.Data.DataColumn("仮登記", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仮登記)
            Me.column仮差押 = New Global.System.Data.DataColumn("仮差押", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column仮差押)
            Me.column差押 = New Global.System.Data.DataColumn("差押", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column差押)
            Me.column所有権以外の権利乙区 = New Global.System.Data.DataColumn("所有権以外の権利乙区", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所有権以外の権利乙区)
            Me.column抵当権 = New Global.System.Data.DataColumn("抵当権", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column抵当権)
            Me.column根抵当権 = New Global.System.Data.DataColumn("根抵当権", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column根抵当権)
            Me.column新住宅市街地開発法 = New Global.System.Data.DataColumn("新住宅市街地開発法", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column新住宅市街地開発法)
            Me.column新都市基盤整備法 = New Global.System.Data.DataColumn("新都市基盤整備法", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column新都市基盤整備法)
            Me.column流通業務市街地整備法 = New Global.System.Data.DataColumn("流通業務市街地整備法", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column流通業務市街地整備法)
            Me.column農地法 = New Global.System.Data.DataColumn("農地法", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column農地法)
            Me.column制限の概要 = New Global.System.Data.DataColumn("制限の概要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column制限の概要)
            Me.column飲用水 = New Global.System.Data.DataColumn("飲用水", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column飲用水)
            Me.column電力会社 = New Global.System.Data.DataColumn("電力会社", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電力会社)
            Me.columnガス = New Global.System.Data.DataColumn("ガス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガス)
            Me.column排水 = New Global.System.Data.DataColumn("排水", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排水)
            Me.column浄化槽 = New Global.System.Data.DataColumn("浄化槽", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column浄化槽)
            Me.column飲用水整備予定 = New Global.System.Data.DataColumn("飲用水整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column飲用水整備予定)
            Me.column電気整備予定 = New Global.System.Data.DataColumn("電気整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気整備予定)
            Me.columnガス整備予定 = New Global.System.Data.DataColumn("ガス整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガス整備予定)
            Me.column排水整備予定 = New Global.System.Data.DataColumn("排水整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排水整備予定)
            Me.column飲用水整備予定備考 = New Global.System.Data.DataColumn("飲用水整備予定備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column飲用水整備予定備考)
            Me.column飲用水２ = New Global.System.Data.DataColumn("飲用水２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column飲用水２)
            Me.column電気整備予定備考 = New Global.System.Data.DataColumn("電気整備予定備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気整備予定備考)
            Me.columnガス整備予定備考 = New Global.System.Data.DataColumn("ガス整備予定備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガス整備予定備考)
            Me.column排水整備予定備考 = New Global.System.Data.DataColumn("排水整備予定備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排水整備予定備考)
            Me.column建物の形状および構造 = New Global.System.Data.DataColumn("建物の形状および構造", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column建物の形状および構造)
            Me.column主要構造部内外装の仕上げ = New Global.System.Data.DataColumn("主要構造部内外装の仕上げ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主要構造部内外装の仕上げ)
            Me.column設備の設置および構造 = New Global.System.Data.DataColumn("設備の設置および構造", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備の設置および構造)
            Me.column設備備考 = New Global.System.Data.DataColumn("設備備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備備考)
            Me.column保全措置を講ずるかどうか = New Global.System.Data.DataColumn("保全措置を講ずるかどうか", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保全措置を講ずるかどうか)
            Me.column保全措置を行う機関 = New Global.System.Data.DataColumn("保全措置を行う機関", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保全措置を行う機関)
            Me.column金銭貸借のあっせんの有無 = New Global.System.Data.DataColumn("金銭貸借のあっせんの有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column金銭貸借のあっせんの有無)
            Me.column内容 = New Global.System.Data.DataColumn("内容", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column内容)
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
            Me.column冷蔵庫チェック = New Global.System.Data.DataColumn("冷蔵庫チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column冷蔵庫チェック)
            Me.columnその他備付家具テキスト = New Global.System.Data.DataColumn("その他備付家具テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他備付家具テキスト)
            Me.columnその他備付家具チェック = New Global.System.Data.DataColumn("その他備付家具チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他備付家具チェック)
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
            Me.column設備その他３テキスト = New Global.System.Data.DataColumn("設備その他３テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他３テキスト)
            Me.column設備その他４テキスト = New Global.System.Data.DataColumn("設備その他４テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他４テキスト)
            Me.column設備その他５テキスト = New Global.System.Data.DataColumn("設備その他５テキスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他５テキスト)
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
            Me.column設備その他３備考 = New Global.System.Data.DataColumn("設備その他３備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他３備考)
            Me.column設備その他４備考 = New Global.System.Data.DataColumn("設備その他４備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他４備考)
            Me.column設備その他５備考 = New Global.System.Data.DataColumn("設備その他５備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備その他５備考)
            Me.column添付資料１ = New Global.System.Data.DataColumn("添付資料１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料１)
            Me.column添付資料２ = New Global.System.Data.DataColumn("添付資料２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料２)
            Me.column添付資料３ = New Global.System.Data.DataColumn("添付資料３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料３)
            Me.column添付資料４ = New Global.System.Data.DataColumn("添付資料４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料４)
            Me.column添付資料５ = New Global.System.Data.DataColumn("添付資料５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料５)
            Me.column添付資料６ = New Global.System.Data.DataColumn("添付資料６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料６)
            Me.column添付資料７ = New Global.System.Data.DataColumn("添付資料７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料７)
            Me.column添付資料８ = New Global.System.Data.DataColumn("添付資料８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料８)
            Me.column添付資料９ = New Global.System.Data.DataColumn("添付資料９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料９)
            Me.column添付資料１０ = New Global.System.Data.DataColumn("添付資料１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料１０)
            Me.column添付資料備考 = New Global.System.Data.DataColumn("添付資料備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column添付資料備考)
            Me.column貸与品 = New Global.System.Data.DataColumn("貸与品", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸与品)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column物件コード}, true))
            Me.column物件コード.AllowDBNull = false
            Me.column物件コード.Unique = true
            Me.column物件コード.MaxLength = 5
            Me.column種類.MaxLength = 5
            Me.column物件名称.MaxLength = 255
            Me.column物件名称フリガナ.MaxLength = 255
            Me.column貸主コード.MaxLength = 5
            Me.column借主コード.MaxLength = 5
            Me.column担当者コード.MaxLength = 4
            Me.column郵便番号.MaxLength = 8
            Me.column都道府県コード.MaxLength = 2
            Me.column市区町村コード.MaxLength = 6
            Me.column丁目.MaxLength = 50
            Me.column番地.MaxLength = 50
            Me.column間取りコード.MaxLength = 2
            Me.column構造コード.MaxLength = 2
            Me.column方角.MaxLength = 50
            Me.column建築年.MaxLength = 50
            Me.column階.MaxLength = 50
            Me.column住居種類.MaxLength = 50
            Me.column集合種類.MaxLength = 50
            Me.column摘要.MaxLength = 1073741823
            Me.column鉄道コード.MaxLength = 4
            Me.column駅コード.MaxLength = 4
            Me.columnその他項目.MaxLength = 50
            Me.column入居有無.MaxLength = 50
            Me.column入居可能年月日.MaxLength = 10
            Me.column法人個人.MaxLength = 50
            Me.column入居者コード.MaxLength = 5
            Me.column保証人コード.MaxLength = 5
            Me.column入居年月日.MaxLength = 10
            Me.column更新年月日.MaxLength = 10
            Me.column退去年月日.MaxLength = 10
            Me.column契約内容.MaxLength = 50
            Me.column特約事項.MaxLength = 1073741823
            Me.column入居時費用１.MaxLength = 50
            Me.column入居時費用２.MaxLength = 50
            Me.column入居時費用３.MaxLength = 50
            Me.column入居時費用４.MaxLength = 50
            Me.column退去時費用１.MaxLength = 50
            Me.column退去時費用２.MaxLength = 50
            Me.column退去時費用３.MaxLength = 50
            Me.column退去時費用４.MaxLength = 50
            Me.column支払日.MaxLength = 2
            Me.column支払銀行名.MaxLength = 50
            Me.column支払銀行支店名.MaxLength = 50
            Me.column支払口座種別.MaxLength = 4
            Me.column支払口座番号.MaxLength = 10
            Me.column支払口座名義.MaxLength = 50
            Me.column支払口座名義フリガナ.MaxLength = 50
            Me.column通常の入金者.MaxLength = 50
            Me.column保険者.MaxLength = 255
            Me.column画像パス１.MaxLength = 255
            Me.column画像パス２.MaxLength = 255
            Me.column画像パス３.MaxLength = 255
            Me.column画像パス４.MaxLength = 255
            Me.column画像パス５.MaxLength = 255
            Me.column画像パス６.MaxLength = 255
            Me.column画像パス７.MaxLength = 255
            Me.column画像パス８.MaxLength = 255
            Me.column画像パス９.MaxLength = 255
            Me.column画像パス１０.MaxLength = 255
            Me.column画像パス１１.MaxLength = 255
            Me.column画像パス１２.MaxLength = 255
            Me.column共同仲介者県.MaxLength = 50
            Me.column共同仲介者知事大臣.MaxLength = 50
            Me.column共同仲介者免許回数.MaxLength = 10
            Me.column共同仲介者免許番号.MaxLength = 50
            Me.column共同仲介者免許年月日.MaxLength = 10
            Me.column共同仲介者主たる事務所所在地.MaxLength = 255
            Me.column共同仲介者商号.MaxLength = 255
            Me.column共同仲介者代表者氏名.MaxLength = 255
            Me.column共同仲介者宅建主任.MaxLength = 255
            Me.column共同仲介者宅建主任県省庁.MaxLength = 255
            Me.column共同仲介者宅建主任知事大臣.MaxLength = 255
            Me.column共同仲介者電話番号.MaxLength = 255
            Me.column共同仲介者宅地建物取引業保証協会の名称及び所在地.MaxLength = 255
            Me.column共同仲介者宅建主任登録番号.MaxLength = 255
            Me.column共同仲介者所属地方本部の名前及び所在地.MaxLength = 255
            Me.column共同仲介者弁済業務保証金の供託所及び所在地.MaxLength = 255
            Me.columntxtImageNote.MaxLength = 255
            Me.column駐車場床状態.MaxLength = 255
            Me.column駐車場屋根の有無.MaxLength = 255
            Me.column車種.MaxLength = 50
            Me.column車両ナンバー.MaxLength = 50
            Me.column指定場所.MaxLength = 50
            Me.column持参振込別.MaxLength = 50
            Me.column持参先.MaxLength = 50
            Me.column前当翌.MaxLength = 50
            Me.column住居表示上の所在地.MaxLength = 255
            Me.column号室.MaxLength = 50
            Me.column登記簿上の所在地.MaxLength = 255
            Me.column登記簿上の所有者氏名.MaxLength = 50
            Me.column貸主との関係.MaxLength = 50
            Me.column登記簿上の所有者住所.MaxLength = 255
            Me.column宅地建物取引業保証協会の名称及び所在地.MaxLength = 255
            Me.column所属地方本部の名前及び所在地.MaxLength = 255
            Me.column弁済業務保証金の供託所及び所在地.MaxLength = 255
            Me.column自.MaxLength = 10
            Me.column至.MaxLength = 10
            Me.column管理の委託先.MaxLength = 50
            Me.column管理の委託先郵便番号.MaxLength = 8
            Me.column管理の委託先住所１.MaxLength = 50
            Me.column管理の委託先住所２.MaxLength = 50
            Me.column管理の委託先電話番号.MaxLength = 12
            Me.column管理の委託先担当者氏名.MaxLength = 50
            Me.column賃貸住宅管理業者登録番号.MaxLength = 255
            Me.column賃貸不動産管理士賃貸不動産経営管理士.MaxLength = 255
            Me.column全国賃貸不動産管理業協会会員番号.MaxLength = 50
            Me.column所有権にかかる権利に関する事項甲区.MaxLength = 16
            Me.column所有権以外の権利乙区.MaxLength = 16
            Me.column制限の概要.MaxLength = 1073741823
            Me.column飲用水.MaxLength = 16
            Me.column電力会社.MaxLength = 16
            Me.columnガス.MaxLength = 32
            Me.column排水.MaxLength = 16
            Me.column浄化槽.MaxLength = 16
            Me.column飲用水整備予定.MaxLength = 10
            Me.column電気整備予定.MaxLength = 10
            Me.columnガス整備予定.MaxLength = 10
            Me.column排水整備予定.MaxLength = 10
            Me.column飲用水整備予定備考.MaxLength = 255
            Me.column飲用水２.MaxLength = 16
            Me.column電気整備予定備考.MaxLength = 255
            Me.columnガス整備予定備考.MaxLength = 255
            Me.column排水整備予定備考.MaxLength = 255
            Me.column建物の形状および構造.MaxLength = 255
            Me.column主要構造部内外装の仕上げ.MaxLength = 255
            Me.column設備の設置および構造.MaxLength = 255
            Me.column設備備考.MaxLength = 255
            Me.column保全措置を講ずるかどうか.MaxLength = 16
            Me.column保全措置を行う機関.MaxLength = 255
            Me.column金銭貸借のあっせんの有無.MaxLength = 16
            Me.column内容.MaxLength = 255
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
            Me.column設備その他３テキスト.MaxLength = 16
            Me.column設備その他４テキスト.MaxLength = 16
            Me.column設備その他５テキスト.MaxLength = 16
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
            Me.column設備その他３備考.MaxLength = 255
            Me.column設備その他４備考.MaxLength = 255
            Me.column設備その他５備考.MaxLength = 255
            Me.column添付資料１.MaxLength = 50
            Me.column添付資料２.MaxLength = 50
            Me.column添付資料３.MaxLength = 50
            Me.column添付資料４.MaxLength = 50
            Me.column添付資料５.MaxLength = 50
            Me.column添付資料６.MaxLength = 50
            Me.column添付資料７.MaxLength = 50
            Me.column添付資料８.MaxLength = 50
            Me.column添付資料９.MaxLength = 50
            Me.column添付資料１０.MaxLength = 50
            Me.column添付資料備考.MaxLength = 1073741823
            Me.column貸与品.MaxLength = 255
        End Sub
        
    End Class
    
End Class
