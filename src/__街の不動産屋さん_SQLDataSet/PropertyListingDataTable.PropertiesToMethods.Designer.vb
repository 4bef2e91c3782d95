Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow3)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property クローゼットチェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnクローゼットチェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他備付家具テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他備付家具テキスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他備付家具チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他備付家具チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 冷蔵庫チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column冷蔵庫チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property エレベータ３Column() As Global.System.Data.DataColumn
            Get
                Return Me.elevator3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 人乗りColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column人乗り
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 基Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話設置３Column() As Global.System.Data.DataColumn
            Get
                Return Me.telephone3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共聴設備３Column() As Global.System.Data.DataColumn
            Get
                Return Me.antennaSystem3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場３Column() As Global.System.Data.DataColumn
            Get
                Return Me.parking3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場利用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場利用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場月額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場月額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場３Column() As Global.System.Data.DataColumn
            Get
                Return Me.bicycleParking3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場利用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐輪場利用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場月額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐輪場月額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他３テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.facilityOther3Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他４テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.facilityOther4Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他５テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.facilityOther5Text
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電気備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電気備考
            End Get
        End Property
        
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
        Public ReadOnly Property 設備その他３備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.facilityOther3Remarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他４備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.facilityOther4Remarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他５備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.facilityOther5Remarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 契約内容Column() As Global.System.Data.DataColumn
            Get
                Return Me.column契約内容
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自元号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自元号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 至元号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column至元号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 期間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column期間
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertyRow3
            Get
                Return CType(Me.Rows(index),PropertyRow3)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の２RowChanging As Q物件２の２RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の２RowChanged As Q物件２の２RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の２RowDeleting As Q物件２の２RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の２RowDeleted As Q物件２の２RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件２の２Row(ByVal row As PropertyRow3)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件２の２Row( _
                    ByVal 物件コード As String,  _
                    ByVal 物件名称 As String,  _
                    ByVal 賃料 As Integer,  _
                    ByVal 共益費の金額 As Integer,  _
                    ByVal 礼金の金額 As String,  _
                    ByVal 敷金の金額 As String,  _
                    ByVal 更新料の金額 As String,  _
                    ByVal 駐車場の金額 As Integer,  _
                    ByVal 火災保険の金額 As String,  _
                    ByVal その他項目 As String,  _
                    ByVal その他の金額 As String,  _
                    ByVal 保全措置を講ずるかどうか As String,  _
                    ByVal 保全措置を行う機関 As String,  _
                    ByVal 内容 As String,  _
                    ByVal 金銭貸借のあっせんの有無 As String,  _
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
                    ByVal その他備付家具テキスト As String,  _
                    ByVal その他備付家具チェック As Boolean,  _
                    ByVal 冷蔵庫チェック As Boolean,  _
                    ByVal エレベータ３ As String,  _
                    ByVal 人乗り As String,  _
                    ByVal 基 As String,  _
                    ByVal 電話設置３ As String,  _
                    ByVal 共聴設備３ As String,  _
                    ByVal 駐車場３ As String,  _
                    ByVal 駐車場利用 As String,  _
                    ByVal 駐車場月額 As String,  _
                    ByVal 駐輪場３ As String,  _
                    ByVal 駐輪場利用 As String,  _
                    ByVal 駐輪場月額 As String,  _
                    ByVal 設備その他３テキスト As String,  _
                    ByVal 設備その他４テキスト As String,  _
                    ByVal 設備その他５テキスト As String,  _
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
                    ByVal 設備その他３備考 As String,  _
                    ByVal 設備その他４備考 As String,  _
                    ByVal 設備その他５備考 As String,  _
                    ByVal 契約内容 As String,  _
                    ByVal 自元号 As String,  _
                    ByVal 至元号 As String,  _
                    ByVal 期間 As Integer) As PropertyRow3
            Dim rowQ物件２の２Row As PropertyRow3 = CType(Me.NewRow,PropertyRow3)
            Dim columnValuesArray() As Object = New Object() {物件コード, 物件名称, 賃料, 共益費の金額, 礼金の金額, 敷金の金額, 更新料の金額, 駐車場の金額, 火災保険の金額, その他項目, その他の金額, 保全措置を講ずるかどうか, 保全措置を行う機関, 内容, 金銭貸借のあっせんの有無, 金銭の貸借が成立しないときの措置, 当該建物の存する区域, アスベスト石綿使用調査の記録の有無, アスベスト石綿使用調査の内容等, 耐震診断の有無, 耐震診断の内容等, 用途制限, ペットの飼育, ピアノ楽器等の演奏, 制限その他テキスト, 制限その他, 利用制限, 用途制限２, ペットの飼育２, ピアノ楽器等の演奏２, 制限その他２テキスト, 制限その他２, 利用制限２, 電気３, アンペア, 電気メーター, 動力, ガス３, ガスメーター, コンロ３, ガスチェック, 電気チェック, 台所３, 流しチェック, 調理台チェック, オープンチェック, 食器棚チェック, 換気扇チェック, レンジフードチェック, トイレ３, トイレ３の２, トイレ３の３, トイレ３の４, 浴室３, シャワー, 洗面所３, 洗面器チェック, 鏡チェック, 給湯３, 厨房チェック, 浴室チェック, 洗面チェック, 洗濯チェック, その他給湯テキスト, その他給湯チェック, 電気チェック２, ガスチェック２, 冷暖房３, 配管スリーブ, エアコン, セントラルヒーティング, 照明３, 備付家具３, 下駄箱チェック, クローゼットチェック, その他備付家具テキスト, その他備付家具チェック, 冷蔵庫チェック, エレベータ３, 人乗り, 基, 電話設置３, 共聴設備３, 駐車場３, 駐車場利用, 駐車場月額, 駐輪場３, 駐輪場利用, 駐輪場月額, 設備その他３テキスト, 設備その他４テキスト, 設備その他５テキスト, 電気備考, ガス備考, コンロ備考, 台所備考, トイレ備考, 浴室備考, 洗面所備考, 給湯備考, 冷暖房備考, 照明備考, 備付家具備考, エレベータ備考, 電話設置備考, 共聴設備備考, 駐車場備考, 駐輪場備考, 設備その他３備考, 設備その他４備考, 設備その他５備考, 契約内容, 自元号, 至元号, 期間}
            rowQ物件２の２Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ物件２の２Row)
            Return rowQ物件２の２Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyListingDataTable = CType(MyBase.Clone,PropertyListingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyListingDataTable()
        End Function
        
    End Class
    
End Class
