Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyDataTable2
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow2)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コード)
            Me.column物件名称 = New Global.System.Data.DataColumn("物件名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件名称)
            Me.column物件名称フリガナ = New Global.System.Data.DataColumn("物件名称フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件名称フリガナ)
            Me.column指定場所 = New Global.System.Data.DataColumn("指定場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column指定場所)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            Me.column市区町村名 = New Global.System.Data.DataColumn("市区町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市区町村名)
            Me.column丁目 = New Global.System.Data.DataColumn("丁目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column丁目)
            Me.column番地 = New Global.System.Data.DataColumn("番地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column番地)
            Me.column物件住所１ = New Global.System.Data.DataColumn("物件住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件住所１)
            Me.column物件住所２ = New Global.System.Data.DataColumn("物件住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件住所２)
            Me.column間取り名 = New Global.System.Data.DataColumn("間取り名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column間取り名)
            Me.column構造名 = New Global.System.Data.DataColumn("構造名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column構造名)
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
            Me.column未定既定 = New Global.System.Data.DataColumn("未定既定", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column未定既定)
            Me.column鉄道名 = New Global.System.Data.DataColumn("鉄道名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鉄道名)
            Me.column駅名 = New Global.System.Data.DataColumn("駅名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駅名)
            Me.columnバス所要時間 = New Global.System.Data.DataColumn("バス所要時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnバス所要時間)
            Me.column徒歩所要時間 = New Global.System.Data.DataColumn("徒歩所要時間", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column徒歩所要時間)
            Me.column賃料 = New Global.System.Data.DataColumn("賃料", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賃料)
            Me.column共益費の有無 = New Global.System.Data.DataColumn("共益費の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共益費の有無)
            Me.column共益費の金額 = New Global.System.Data.DataColumn("共益費の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共益費の金額)
            Me.column礼金の有無 = New Global.System.Data.DataColumn("礼金の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の有無)
            Me.column礼金の月数 = New Global.System.Data.DataColumn("礼金の月数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の月数)
            Me.column礼金の金額 = New Global.System.Data.DataColumn("礼金の金額", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column礼金の金額)
            Me.column敷金の有無 = New Global.System.Data.DataColumn("敷金の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の有無)
            Me.column敷金の月数 = New Global.System.Data.DataColumn("敷金の月数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の月数)
            Me.column敷金の金額 = New Global.System.Data.DataColumn("敷金の金額", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column敷金の金額)
            Me.column更新料の有無 = New Global.System.Data.DataColumn("更新料の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の有無)
            Me.column更新料の月数 = New Global.System.Data.DataColumn("更新料の月数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の月数)
            Me.column更新料の金額 = New Global.System.Data.DataColumn("更新料の金額", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新料の金額)
            Me.columnその他の有無 = New Global.System.Data.DataColumn("その他の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の有無)
            Me.columnその他項目 = New Global.System.Data.DataColumn("その他項目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他項目)
            Me.columnその他の金額 = New Global.System.Data.DataColumn("その他の金額", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnその他の金額)
            Me.column駐車場の有無 = New Global.System.Data.DataColumn("駐車場の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場の有無)
            Me.column駐車場の金額 = New Global.System.Data.DataColumn("駐車場の金額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column駐車場の金額)
            Me.column業者管理の有無 = New Global.System.Data.DataColumn("業者管理の有無", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column業者管理の有無)
            Me.column即時入居 = New Global.System.Data.DataColumn("即時入居", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column即時入居)
            Me.column入居可能年月日 = New Global.System.Data.DataColumn("入居可能年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居可能年月日)
            Me.column入居可能年月日元号 = New Global.System.Data.DataColumn("入居可能年月日元号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居可能年月日元号)
            Me.column法人個人 = New Global.System.Data.DataColumn("法人個人", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法人個人)
            Me.column摘要 = New Global.System.Data.DataColumn("摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column摘要)
            Me.column設備１ = New Global.System.Data.DataColumn("設備１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１)
            Me.column設備１チェック = New Global.System.Data.DataColumn("設備１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１チェック)
            Me.column設備２ = New Global.System.Data.DataColumn("設備２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２)
            Me.column設備２チェック = New Global.System.Data.DataColumn("設備２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２チェック)
            Me.column設備３ = New Global.System.Data.DataColumn("設備３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３)
            Me.column設備３チェック = New Global.System.Data.DataColumn("設備３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３チェック)
            Me.column設備４ = New Global.System.Data.DataColumn("設備４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備４)
            Me.column設備４チェック = New Global.System.Data.DataColumn("設備４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備４チェック)
            Me.column設備５ = New Global.System.Data.DataColumn("設備５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備５)
            Me.column設備５チェック = New Global.System.Data.DataColumn("設備５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備５チェック)
            Me.column設備６ = New Global.System.Data.DataColumn("設備６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備６)
            Me.column設備６チェック = New Global.System.Data.DataColumn("設備６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備６チェック)
            Me.column設備７ = New Global.System.Data.DataColumn("設備７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備７)
            Me.column設備７チェック = New Global.System.Data.DataColumn("設備７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備７チェック)
            Me.column設備８ = New Global.System.Data.DataColumn("設備８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備８)
            Me.column設備８チェック = New Global.System.Data.DataColumn("設備８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備８チェック)
            Me.column設備９ = New Global.System.Data.DataColumn("設備９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備９)
            Me.column設備９チェック = New Global.System.Data.DataColumn("設備９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備９チェック)
            Me.column設備１０ = New Global.System.Data.DataColumn("設備１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１０)
            Me.column設備１０チェック = New Global.System.Data.DataColumn("設備１０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１０チェック)
            Me.column設備１１ = New Global.System.Data.DataColumn("設備１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１１)
            Me.column設備１１チェック = New Global.System.Data.DataColumn("設備１１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１１チェック)
            Me.column設備１２ = New Global.System.Data.DataColumn("設備１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１２)
            Me.column設備１２チェック = New Global.System.Data.DataColumn("設備１２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１２チェック)
            Me.column設備１３ = New Global.System.Data.DataColumn("設備１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１３)
            Me.column設備１３チェック = New Global.System.Data.DataColumn("設備１３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１３チェック)
            Me.column設備１４ = New Global.System.Data.DataColumn("設備１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１４)
            Me.column設備１４チェック = New Global.System.Data.DataColumn("設備１４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１４チェック)
            Me.column設備１５ = New Global.System.Data.DataColumn("設備１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１５)
            Me.column設備１５チェック = New Global.System.Data.DataColumn("設備１５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１５チェック)
            Me.column設備１６ = New Global.System.Data.DataColumn("設備１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１６)
            Me.column設備１６チェック = New Global.System.Data.DataColumn("設備１６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１６チェック)
            Me.column設備１７ = New Global.System.Data.DataColumn("設備１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１７)
            Me.column設備１７チェック = New Global.System.Data.DataColumn("設備１７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１７チェック)
            Me.column設備１８ = New Global.System.Data.DataColumn("設備１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１８)
            Me.column設備１８チェック = New Global.System.Data.DataColumn("設備１８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１８チェック)
            Me.column設備１９ = New Global.System.Data.DataColumn("設備１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１９)
            Me.column設備１９チェック = New Global.System.Data.DataColumn("設備１９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１９チェック)
            Me.column設備２０ = New Global.System.Data.DataColumn("設備２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２０)
            Me.column設備２０チェック = New Global.System.Data.DataColumn("設備２０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２０チェック)
            Me.column設備２１ = New Global.System.Data.DataColumn("設備２１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２１)
            Me.column設備２１チェック = New Global.System.Data.DataColumn("設備２１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２１チェック)
            Me.column設備２２ = New Global.System.Data.DataColumn("設備２２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２２)
            Me.column設備２２チェック = New Global.System.Data.DataColumn("設備２２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２２チェック)
            Me.column設備２３ = New Global.System.Data.DataColumn("設備２３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２３)
            Me.column設備２３チェック = New Global.System.Data.DataColumn("設備２３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２３チェック)
            Me.column設備２４ = New Global.System.Data.DataColumn("設備２４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２４)
            Me.column設備２４チェック = New Global.System.Data.DataColumn("設備２４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２４チェック)
            Me.column設備２５ = New Global.System.Data.DataColumn("設備２５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２５)
            Me.column設備２５チェック = New Global.System.Data.DataColumn("設備２５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２５チェック)
            Me.column設備２６ = New Global.System.Data.DataColumn("設備２６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２６)
            Me.column設備２６チェック = New Global.System.Data.DataColumn("設備２６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２６チェック)
            Me.column設備２７ = New Global.System.Data.DataColumn("設備２７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２７)
            Me.column設備２７チェック = New Global.System.Data.DataColumn("設備２７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２７チェック)
            Me.column設備２８ = New Global.System.Data.DataColumn("設備２８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２８)
            Me.column設備２８チェック = New Global.System.Data.DataColumn("設備２８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２８チェック)
            Me.column設備２９ = New Global.System.Data.DataColumn("設備２９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２９)
            Me.column設備２９チェック = New Global.System.Data.DataColumn("設備２９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２９チェック)
            Me.column設備３０ = New Global.System.Data.DataColumn("設備３０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３０)
            Me.column設備３０チェック = New Global.System.Data.DataColumn("設備３０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３０チェック)
            Me.column設備表示１ = New Global.System.Data.DataColumn("設備表示１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１)
            Me.column設備表示２ = New Global.System.Data.DataColumn("設備表示２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２)
            Me.column設備表示３ = New Global.System.Data.DataColumn("設備表示３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示３)
            Me.column設備表示４ = New Global.System.Data.DataColumn("設備表示４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示４)
            Me.column設備表示５ = New Global.System.Data.DataColumn("設備表示５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示５)
            Me.column設備表示６ = New Global.System.Data.DataColumn("設備表示６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示６)
            Me.column設備表示７ = New Global.System.Data.DataColumn("設備表示７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示７)
            Me.column設備表示８ = New Global.System.Data.DataColumn("設備表示８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示８)
            Me.column設備表示９ = New Global.System.Data.DataColumn("設備表示９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示９)
            Me.column設備表示１０ = New Global.System.Data.DataColumn("設備表示１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１０)
            Me.column設備表示１１ = New Global.System.Data.DataColumn("設備表示１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１１)
            Me.column設備表示１２ = New Global.System.Data.DataColumn("設備表示１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１２)
            Me.column設備表示１３ = New Global.System.Data.DataColumn("設備表示１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１３)
            Me.column設備表示１４ = New Global.System.Data.DataColumn("設備表示１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１４)
            Me.column設備表示１５ = New Global.System.Data.DataColumn("設備表示１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１５)
            Me.column設備表示１６ = New Global.System.Data.DataColumn("設備表示１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１６)
            Me.column設備表示１７ = New Global.System.Data.DataColumn("設備表示１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１７)
            Me.column設備表示１８ = New Global.System.Data.DataColumn("設備表示１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１８)
            Me.column設備表示１９ = New Global.System.Data.DataColumn("設備表示１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示１９)
            Me.column設備表示２０ = New Global.System.Data.DataColumn("設備表示２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２０)
            Me.column設備表示２１ = New Global.System.Data.DataColumn("設備表示２１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２１)
            Me.column設備表示２２ = New Global.System.Data.DataColumn("設備表示２２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２２)
            Me.column設備表示２３ = New Global.System.Data.DataColumn("設備表示２３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２３)
            Me.column設備表示２４ = New Global.System.Data.DataColumn("設備表示２４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２４)
            Me.column設備表示２５ = New Global.System.Data.DataColumn("設備表示２５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２５)
            Me.column設備表示２６ = New Global.System.Data.DataColumn("設備表示２６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２６)
            Me.column設備表示２７ = New Global.System.Data.DataColumn("設備表示２７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２７)
            Me.column貸主名 = New Global.System.Data.DataColumn("貸主名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主名)
            Me.column借主名 = New Global.System.Data.DataColumn("借主名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主名)
            Me.column貸主フリガナ = New Global.System.Data.DataColumn("貸主フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主フリガナ)
            Me.column入居者名 = New Global.System.Data.DataColumn("入居者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者名)
            Me.column保証人名 = New Global.System.Data.DataColumn("保証人名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人名)
            Me.column宅建主任者登録番号 = New Global.System.Data.DataColumn("宅建主任者登録番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column宅建主任者登録番号)
            Me.column県 = New Global.System.Data.DataColumn("県", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column県)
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
            Me.column期間 = New Global.System.Data.DataColumn("期間", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column期間)
            Me.column入居年月日 = New Global.System.Data.DataColumn("入居年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居年月日)
            Me.column更新年月日 = New Global.System.Data.DataColumn("更新年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新年月日)
            Me.column退去年月日 = New Global.System.Data.DataColumn("退去年月日", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退去年月日)
            Me.column特約事項 = New Global.System.Data.DataColumn("特約事項", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column特約事項)
            Me.column貸主郵便番号 = New Global.System.Data.DataColumn("貸主郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主郵便番号)
            Me.column貸主住所１ = New Global.System.Data.DataColumn("貸主住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主住所１)
            Me.column貸主住所２ = New Global.System.Data.DataColumn("貸主住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主住所２)
            Me.column貸主電話番号１ = New Global.System.Data.DataColumn("貸主電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主電話番号１)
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
            Me.column火災保険の金額 = New Global.System.Data.DataColumn("火災保険の金額", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column火災保険の金額)
            Me.column保険者 = New Global.System.Data.DataColumn("保険者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者)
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
            Me.column住居種類 = New Global.System.Data.DataColumn("住居種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住居種類)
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
            Me.column飲用水２ = New Global.System.Data.DataColumn("飲用水２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column飲用水２)
            Me.column電気整備予定 = New Global.System.Data.DataColumn("電気整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電気整備予定)
            Me.columnガス整備予定 = New Global.System.Data.DataColumn("ガス整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnガス整備予定)
            Me.column排水整備予定 = New Global.System.Data.DataColumn("排水整備予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column排水整備予定)
            Me.column飲用水整備予定備考 = New Global.System.Data.DataColumn("飲用水整備予定備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column飲用水整備予定備考)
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
            Me.column貸主コード = New Global.System.Data.DataColumn("貸主コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主コード)
            Me.column持参先 = New Global.System.Data.DataColumn("持参先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column持参先)
            Me.column種類 = New Global.System.Data.DataColumn("種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column種類)
            Me.column入居有無 = New Global.System.Data.DataColumn("入居有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居有無)
            Me.column物件コード.AllowDBNull = false
            Me.column物件コード.MaxLength = 5
            Me.column物件名称.MaxLength = 255
            Me.column物件名称フリガナ.MaxLength = 255
            Me.column指定場所.MaxLength = 50
            Me.column担当者名.MaxLength = 50
            Me.column郵便番号.MaxLength = 8
            Me.column都道府県名.MaxLength = 50
            Me.column市区町村名.MaxLength = 255
            Me.column丁目.MaxLength = 50
            Me.column番地.MaxLength = 50
            Me.column物件住所１.ReadOnly = true
            Me.column物件住所１.MaxLength = 405
            Me.column物件住所２.MaxLength = 255
            Me.column間取り名.MaxLength = 50
            Me.column構造名.MaxLength = 50
            Me.column方角.MaxLength = 50
            Me.column建築年.MaxLength = 50
            Me.column階.MaxLength = 50
            Me.column鉄道名.MaxLength = 50
            Me.column駅名.MaxLength = 255
            Me.columnバス所要時間.MaxLength = 50
            Me.column徒歩所要時間.MaxLength = 50
            Me.column礼金の月数.MaxLength = 2
            Me.column礼金の金額.MaxLength = 50
            Me.column敷金の月数.MaxLength = 2
            Me.column敷金の金額.MaxLength = 50
            Me.column更新料の月数.MaxLength = 2
            Me.column更新料の金額.MaxLength = 50
            Me.columnその他項目.MaxLength = 50
            Me.columnその他の金額.MaxLength = 50
            Me.column入居可能年月日.MaxLength = 10
            Me.column入居可能年月日元号.ReadOnly = true
            Me.column入居可能年月日元号.MaxLength = 50
            Me.column法人個人.MaxLength = 50
            Me.column摘要.MaxLength = 1073741823
            Me.column設備１.MaxLength = 50
            Me.column設備２.MaxLength = 50
            Me.column設備３.MaxLength = 50
            Me.column設備４.MaxLength = 50
            Me.column設備５.MaxLength = 50
            Me.column設備６.MaxLength = 50
            Me.column設備７.MaxLength = 50
            Me.column設備８.MaxLength = 50
            Me.column設備９.MaxLength = 50
            Me.column設備１０.MaxLength = 50
            Me.column設備１１.MaxLength = 50
            Me.column設備１２.MaxLength = 50
            Me.column設備１３.MaxLength = 50
            Me.column設備１４.MaxLength = 50
            Me.column設備１５.MaxLength = 50
            Me.column設備１６.MaxLength = 50
            Me.column設備１７.MaxLength = 50
            Me.column設備１８.MaxLength = 50
            Me.column設備１９.MaxLength = 50
            Me.column設備２０.MaxLength = 50
            Me.column設備２１.MaxLength = 50
            Me.column設備２２.MaxLength = 50
            Me.column設備２３.MaxLength = 50
            Me.column設備２４.MaxLength = 50
            Me.column設備２５.MaxLength = 50
            Me.column設備２６.MaxLength = 50
            Me.column設備２７.MaxLength = 50
            Me.column設備２８.MaxLength = 50
            Me.column設備２９.MaxLength = 50
            Me.column設備３０.MaxLength = 50
            Me.column設備表示１.ReadOnly = true
            Me.column設備表示１.MaxLength = 50
            Me.column設備表示２.ReadOnly = true
            Me.column設備表示２.MaxLength = 50
            Me.column設備表示３.ReadOnly = true
            Me.column設備表示３.MaxLength = 50
            Me.column設備表示４.ReadOnly = true
            Me.column設備表示４.MaxLength = 50
            Me.column設備表示５.ReadOnly = true
            Me.column設備表示５.MaxLength = 50
            Me.column設備表示６.ReadOnly = true
            Me.column設備表示６.MaxLength = 50
            Me.column設備表示７.ReadOnly = true
            Me.column設備表示７.MaxLength = 50
            Me.column設備表示８.ReadOnly = true
            Me.column設備表示８.MaxLength = 50
            Me.column設備表示９.ReadOnly = true
            Me.column設備表示９.MaxLength = 50
            Me.column設備表示１０.ReadOnly = true
            Me.column設備表示１０.MaxLength = 50
            Me.column設備表示１１.ReadOnly = true
            Me.column設備表示１１.MaxLength = 50
            Me.column設備表示１２.ReadOnly = true
            Me.column設備表示１２.MaxLength = 50
            Me.column設備表示１３.ReadOnly = true
            Me.column設備表示１３.MaxLength = 50
            Me.column設備表示１４.ReadOnly = true
            Me.column設備表示１４.MaxLength = 50
            Me.column設備表示１５.ReadOnly = true
            Me.column設備表示１５.MaxLength = 50
            Me.column設備表示１６.ReadOnly = true
            Me.column設備表示１６.MaxLength = 50
            Me.column設備表示１７.ReadOnly = true
            Me.column設備表示１７.MaxLength = 50
            Me.column設備表示１８.ReadOnly = true
            Me.column設備表示１８.MaxLength = 50
            Me.column設備表示１９.ReadOnly = true
            Me.column設備表示１９.MaxLength = 50
            Me.column設備表示２０.ReadOnly = true
            Me.column設備表示２０.MaxLength = 50
            Me.column設備表示２１.ReadOnly = true
            Me.column設備表示２１.MaxLength = 50
            Me.column設備表示２２.ReadOnly = true
            Me.column設備表示２２.MaxLength = 50
            Me.column設備表示２３.ReadOnly = true
            Me.column設備表示２３.MaxLength = 50
            Me.column設備表示２４.ReadOnly = true
            Me.column設備表示２４.MaxLength = 50
            Me.column設備表示２５.ReadOnly = true
            Me.column設備表示２５.MaxLength = 50
            Me.column設備表示２６.ReadOnly = true
            Me.column設備表示２６.MaxLength = 50
            Me.column設備表示２７.ReadOnly = true
            Me.column設備表示２７.MaxLength = 50
            Me.column貸主名.MaxLength = 50
            Me.column借主名.MaxLength = 50
            Me.column貸主フリガナ.MaxLength = 50
            Me.column入居者名.MaxLength = 50
            Me.column保証人名.MaxLength = 50
            Me.column宅建主任者登録番号.MaxLength = 255
            Me.column県.MaxLength = 255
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
            Me.column期間.ReadOnly = true
            Me.column入居年月日.MaxLength = 10
            Me.column更新年月日.MaxLength = 10
            Me.column退去年月日.MaxLength = 10
            Me.column特約事項.MaxLength = 1073741823
            Me.column貸主郵便番号.MaxLength = 8
            Me.column貸主住所１.MaxLength = 50
            Me.column貸主住所２.MaxLength = 50
            Me.column貸主電話番号１.MaxLength = 12
            Me.column支払日.MaxLength = 2
            Me.column支払銀行名.MaxLength = 50
            Me.column支払銀行支店名.MaxLength = 50
            Me.column支払口座種別.MaxLength = 4
            Me.column支払口座番号.MaxLength = 10
            Me.column支払口座名義.MaxLength = 50
            Me.column支払口座名義フリガナ.MaxLength = 50
            Me.column通常の入金者.MaxLength = 50
            Me.column火災保険の金額.MaxLength = 50
            Me.column保険者.MaxLength = 255
            Me.column管理の委託先.MaxLength = 50
            Me.column管理の委託先郵便番号.MaxLength = 8
            Me.column管理の委託先住所１.MaxLength = 50
            Me.column管理の委託先住所２.MaxLength = 50
            Me.column管理の委託先電話番号.MaxLength = 12
            Me.column管理の委託先担当者氏名.MaxLength = 50
            Me.column住居種類.MaxLength = 50
            Me.column所有権にかかる権利に関する事項甲区.MaxLength = 16
            Me.column所有権以外の権利乙区.MaxLength = 16
            Me.column制限の概要.MaxLength = 1073741823
            Me.column飲用水.MaxLength = 16
            Me.column電力会社.MaxLength = 16
            Me.columnガス.MaxLength = 32
            Me.column排水.MaxLength = 16
            Me.column浄化槽.MaxLength = 16
            Me.column飲用水整備予定.MaxLength = 10
            Me.column飲用水２.MaxLength = 16
            Me.column電気整備予定.MaxLength = 10
            Me.columnガス整備予定.MaxLength = 10
            Me.column排水整備予定.MaxLength = 10
            Me.column飲用水整備予定備考.MaxLength = 255
            Me.column電気整備予定備考.MaxLength = 255
            Me.columnガス整備予定備考.MaxLength = 255
            Me.column排水整備予定備考.MaxLength = 255
            Me.column建物の形状および構造.MaxLength = 255
            Me.column主要構造部内外装の仕上げ.MaxLength = 255
            Me.column設備の設置および構造.MaxLength = 255
            Me.column設備備考.MaxLength = 255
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
            Me.column貸主コード.MaxLength = 5
            Me.column持参先.MaxLength = 50
            Me.column種類.MaxLength = 5
            Me.column入居有無.MaxLength = 2
        End Sub
        
    End Class
    
End Class
