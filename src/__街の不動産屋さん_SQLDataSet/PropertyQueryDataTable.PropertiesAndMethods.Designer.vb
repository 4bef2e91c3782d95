Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyQueryDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyQueryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ガス備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnガス備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property コンロ備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnコンロ備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 台所備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台所備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property トイレ備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnトイレ備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 浴室備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column浴室備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 洗面所備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column洗面所備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 給湯備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給湯備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 冷暖房備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column冷暖房備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 照明備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column照明備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 備付家具備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備付家具備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property エレベータ備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnエレベータ備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話設置備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話設置備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共聴設備備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共聴設備備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐輪場備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他１備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他１備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他２備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他２備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他３備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他３備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件コード抽出Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件コード抽出
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertyQueryRow
            Get
                Return CType(Me.Rows(index),PropertyQueryRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件１の３抽出Row(ByVal row As PropertyQueryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件１の３抽出Row( _
                    ByVal 物件コード As String,  _
                    ByVal 種類 As String,  _
                    ByVal 物件名称 As String,  _
                    ByVal 賃料 As Integer,  _
                    ByVal 共益費の金額 As Integer,  _
                    ByVal 礼金の金額 As Integer,  _
                    ByVal 敷金の金額 As Integer,  _
                    ByVal 更新料の月数 As Integer,  _
                    ByVal 更新料の金額 As Integer,  _
                    ByVal 火災保険の金額 As Integer,  _
                    ByVal 駐車場の金額 As Integer,  _
                    ByVal その他項目 As String,  _
                    ByVal その他の金額 As Integer,  _
                    ByVal 入居可能年月日 As Date,  _
                    ByVal 入居可能年月日元号 As String,  _
                    ByVal 貸主名 As String,  _
                    ByVal 貸主フリガナ As String,  _
                    ByVal 貸主郵便番号 As String,  _
                    ByVal 貸主住所１ As String,  _
                    ByVal 貸主住所２ As String,  _
                    ByVal 貸主電話番号１ As String,  _
                    ByVal 貸主住所１および２ As String,  _
                    ByVal 借主名 As String,  _
                    ByVal 指定場所 As String,  _
                    ByVal 支払日 As String,  _
                    ByVal 支払銀行名 As String,  _
                    ByVal 支払銀行支店名 As String,  _
                    ByVal 支払口座種別 As String,  _
                    ByVal 支払口座番号 As String,  _
                    ByVal 支払口座名義 As String,  _
                    ByVal 支払口座名義フリガナ As String,  _
                    ByVal 駐車場床状態 As String,  _
                    ByVal 駐車場屋根の有無 As String,  _
                    ByVal 車種 As String,  _
                    ByVal 車両ナンバー As String,  _
                    ByVal 持参振込別 As String,  _
                    ByVal 持参先 As String,  _
                    ByVal 前当翌 As String,  _
                    ByVal 住居表示上の所在地 As String,  _
                    ByVal 自 As Date,  _
                    ByVal 自元号 As String,  _
                    ByVal 至 As Date,  _
                    ByVal 至元号 As String,  _
                    ByVal 年間 As Integer,  _
                    ByVal 管理の委託先 As String,  _
                    ByVal 管理の委託先郵便番号 As String,  _
                    ByVal 管理の委託先住所１ As String,  _
                    ByVal 管理の委託先住所２ As String,  _
                    ByVal 管理の委託先住所１および２ As String,  _
                    ByVal 管理の委託先電話番号 As String,  _
                    ByVal 管理の委託先担当者氏名 As String,  _
                    ByVal 賃貸住宅管理業者登録番号 As String,  _
                    ByVal 賃貸不動産管理士賃貸不動産経営管理士 As String,  _
                    ByVal 全国賃貸不動産管理業協会会員番号 As String,  _
                    ByVal 登記簿上の所有者氏名 As String,  _
                    ByVal 登記簿上の所有者住所 As String,  _
                    ByVal 貸主との関係 As String,  _
                    ByVal 摘要 As String,  _
                    ByVal 特約事項 As String,  _
                    ByVal 担当者名 As String,  _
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
                    ByVal 物件コード抽出 As String) As PropertyQueryRow
            Dim rowPropertyQueryRow As PropertyQueryRow = CType(Me.NewRow,PropertyQueryRow)
            Dim columnValuesArray() As Object = New Object() {物件コード, 種類, 物件名称, 賃料, 共益費の金額, 礼金の金額, 敷金の金額, 更新料の月数, 更新料の金額, 火災保険の金額, 駐車場の金額, その他項目, その他の金額, 入居可能年月日, 入居可能年月日元号, 貸主名, 貸主フリガナ, 貸主郵便番号, 貸主住所１, 貸主住所２, 貸主電話番号１, 貸主住所１および２, 借主名, 指定場所, 支払日, 支払銀行名, 支払銀行支店名, 支払口座種別, 支払口座番号, 支払口座名義, 支払口座名義フリガナ, 駐車場床状態, 駐車場屋根の有無, 車種, 車両ナンバー, 持参振込別, 持参先, 前当翌, 住居表示上の所在地, 自, 自元号, 至, 至元号, 年間, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先住所１および２, 管理の委託先電話番号, 管理の委託先担当者氏名, 賃貸住宅管理業者登録番号, 賃貸不動産管理士賃貸不動産経営管理士, 全国賃貸不動産管理業協会会員番号, 登記簿上の所有者氏名, 登記簿上の所有者住所, 貸主との関係, 摘要, 特約事項, 担当者名, 保全措置を講ずるかどうか, 保全措置を行う機関, 金銭貸借のあっせんの有無, 内容, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等, 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限その他２テキスト, 制限その他２, 利用制限２, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, 冷蔵庫チェック, その他備付家具テキスト, その他備付家具チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設備その他１テキスト, 設備その他２テキスト, 設備その他３テキスト, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考, 設備その他１備考, 設備その他２備考, 設備その他３備考, 物件コード抽出}
            rowPropertyQueryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropertyQueryRow)
            Return rowPropertyQueryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyQueryDataTable = CType(MyBase.Clone,PropertyQueryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyQueryDataTable()
        End Function
        
    End Class
    
End Class
