Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyExtractDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyExtractRow)
        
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
        
        Private column物件コード抽出 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者商号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者商号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者代表者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者代表者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者宅建主任Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者宅建主任
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者宅建主任県省庁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者宅建主任県省庁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者宅建主任知事大臣Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者宅建主任知事大臣
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者宅地建物取引業保証協会の名称及び所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者宅地建物取引業保証協会の名称及び所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者宅建主任登録番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者宅建主任登録番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者所属地方本部の名前及び所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者所属地方本部の名前及び所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共同仲介者弁済業務保証金の供託所及び所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共同仲介者弁済業務保証金の供託所及び所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 画像パス１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column画像パス１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 持参先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column持参先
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertyExtractRow
            Get
                Return CType(Me.Rows(index),PropertyExtractRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の１抽出RowChanging As Q物件２の１抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の１抽出RowChanged As Q物件２の１抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の１抽出RowDeleting As Q物件２の１抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件２の１抽出RowDeleted As Q物件２の１抽出RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件２の１抽出Row(ByVal row As PropertyExtractRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件２の１抽出Row( _
                    ByVal 物件コード As String,  _
                    ByVal 物件名称 As String,  _
                    ByVal 物件名称フリガナ As String,  _
                    ByVal 指定場所 As String,  _
                    ByVal 担当者名 As String,  _
                    ByVal 担当者県 As String,  _
                    ByVal 担当者知事大臣 As String,  _
                    ByVal 担当者宅建主任者登録番号 As String,  _
                    ByVal 郵便番号 As String,  _
                    ByVal 都道府県名 As String,  _
                    ByVal 市区町村名 As String,  _
                    ByVal 丁目 As String,  _
                    ByVal 番地 As String,  _
                    ByVal 物件住所１ As String,  _
                    ByVal 物件住所２ As String,  _
                    ByVal 間取り名 As String,  _
                    ByVal 構造名 As String,  _
                    ByVal 占有面積 As Double,  _
                    ByVal 方角 As String,  _
                    ByVal 建築年 As Date,  _
                    ByVal 階建て As Short,  _
                    ByVal 階 As String,  _
                    ByVal 未定既定 As Boolean,  _
                    ByVal 鉄道名 As String,  _
                    ByVal 駅名 As String,  _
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
                    ByVal その他項目 As String,  _
                    ByVal その他の金額 As Integer,  _
                    ByVal 駐車場の有無 As Boolean,  _
                    ByVal 駐車場の金額 As Integer,  _
                    ByVal 業者管理の有無 As Boolean,  _
                    ByVal 即時入居 As Boolean,  _
                    ByVal 入居可能年月日 As Date,  _
                    ByVal 入居可能年月日元号 As String,  _
                    ByVal 法人個人 As String,  _
                    ByVal 摘要 As String,  _
                    ByVal 設備１ As String,  _
                    ByVal 設備１チェック As Boolean,  _
                    ByVal 設備２ As String,  _
                    ByVal 設備２チェック As Boolean,  _
                    ByVal 設備３ As String,  _
                    ByVal 設備３チェック As Boolean,  _
                    ByVal 設備４ As String,  _
                    ByVal 設備４チェック As Boolean,  _
                    ByVal 設備５ As String,  _
                    ByVal 設備５チェック As Boolean,  _
                    ByVal 設備６ As String,  _
                    ByVal 設備６チェック As Boolean,  _
                    ByVal 設備７ As String,  _
                    ByVal 設備７チェック As Boolean,  _
                    ByVal 設備８ As String,  _
                    ByVal 設備８チェック As Boolean,  _
                    ByVal 設備９ As String,  _
                    ByVal 設備９チェック As Boolean,  _
                    ByVal 設備１０ As String,  _
                    ByVal 設備１０チェック As Boolean,  _
                    ByVal 設備１１ As String,  _
                    ByVal 設備１１チェック As Boolean,  _
                    ByVal 設備１２ As String,  _
                    ByVal 設備１２チェック As Boolean,  _
                    ByVal 設備１３ As String,  _
                    ByVal 設備１３チェック As Boolean,  _
                    ByVal 設備１４ As String,  _
                    ByVal 設備１４チェック As Boolean,  _
                    ByVal 設備１５ As String,  _
                    ByVal 設備１５チェック As Boolean,  _
                    ByVal 設備１６ As String,  _
                    ByVal 設備１６チェック As Boolean,  _
                    ByVal 設備１７ As String,  _
                    ByVal 設備１７チェック As Boolean,  _
                    ByVal 設備１８ As String,  _
                    ByVal 設備１８チェック As Boolean,  _
                    ByVal 設備１９ As String,  _
                    ByVal 設備１９チェック As Boolean,  _
                    ByVal 設備２０ As String,  _
                    ByVal 設備２０チェック As Boolean,  _
                    ByVal 設備２１ As String,  _
                    ByVal 設備２１チェック As Boolean,  _
                    ByVal 設備２２ As String,  _
                    ByVal 設備２２チェック As Boolean,  _
                    ByVal 設備２３ As String,  _
                    ByVal 設備２３チェック As Boolean,  _
                    ByVal 設備２４ As String,  _
                    ByVal 設備２４チェック As Boolean,  _
                    ByVal 設備２５ As String,  _
                    ByVal 設備２５チェック As Boolean,  _
                    ByVal 設備２６ As String,  _
                    ByVal 設備２６チェック As Boolean,  _
                    ByVal 設備２７ As String,  _
                    ByVal 設備２７チェック As Boolean,  _
                    ByVal 設備２８ As String,  _
                    ByVal 設備２８チェック As Boolean,  _
                    ByVal 設備２９ As String,  _
                    ByVal 設備２９チェック As Boolean,  _
                    ByVal 設備３０ As String,  _
                    ByVal 設備３０チェック As Boolean,  _
                    ByVal 設備表示１ As String,  _
                    ByVal 設備表示２ As String,  _
                    ByVal 設備表示３ As String,  _
                    ByVal 設備表示４ As String,  _
                    ByVal 設備表示５ As String,  _
                    ByVal 設備表示６ As String,  _
                    ByVal 設備表示７ As String,  _
                    ByVal 設備表示８ As String,  _
                    ByVal 設備表示９ As String,  _
                    ByVal 設備表示１０ As String,  _
                    ByVal 設備表示１１ As String,  _
                    ByVal 設備表示１２ As String,  _
                    ByVal 設備表示１３ As String,  _
                    ByVal 設備表示１４ As String,  _
                    ByVal 設備表示１５ As String,  _
                    ByVal 設備表示１６ As String,  _
                    ByVal 設備表示１７ As String,  _
                    ByVal 設備表示１８ As String,  _
                    ByVal 設備表示１９ As String,  _
                    ByVal 設備表示２０ As String,  _
                    ByVal 設備表示２１ As String,  _
                    ByVal 設備表示２２ As String,  _
                    ByVal 設備表示２３ As String,  _
                    ByVal 設備表示２４ As String,  _
                    ByVal 設備表示２５ As String,  _
                    ByVal 設備表示２６ As String,  _
                    ByVal 設備表示２７ As String,  _
                    ByVal 設備表示２８ As String,  _
                    ByVal 設備表示２９ As String,  _
                    ByVal 設備表示３０ As String,  _
                    ByVal 貸主名 As String,  _
                    ByVal 借主名 As String,  _
                    ByVal 貸主フリガナ As String,  _
                    ByVal 入居者名 As String,  _
                    ByVal 保証人名 As String,  _
                    ByVal 宅建主任者登録番号 As String,  _
                    ByVal 県 As String,  _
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
                    ByVal 期間 As Integer,  _
                    ByVal 入居年月日 As Date,  _
                    ByVal 更新年月日 As Date,  _
                    ByVal 退去年月日 As Date,  _
                    ByVal 特約事項 As String,  _
                    ByVal 貸主郵便番号 As String,  _
                    ByVal 貸主住所１ As String,  _
                    ByVal 貸主住所２ As String,  _
                    ByVal 貸主電話番号１ As String,  _
                    ByVal 支払日 As String,  _
                    ByVal 支払銀行名 As String,  _
                    ByVal 支払銀行支店名 As String,  _
                    ByVal 支払口座種別 As String,  _
                    ByVal 支払口座番号 As String,  _
                    ByVal 支払口座名義 As String,  _
                    ByVal 支払口座名義フリガナ As String,  _
                    ByVal 通常の入金者 As String,  _
                    ByVal 火災保険の金額 As Integer,  _
                    ByVal 保険者 As String,  _
                    ByVal 管理の委託先 As String,  _
                    ByVal 管理の委託先郵便番号 As String,  _
                    ByVal 管理の委託先住所１ As String,  _
                    ByVal 管理の委託先住所２ As String,  _
                    ByVal 管理の委託先電話番号 As String,  _
                    ByVal 管理の委託先担当者氏名 As String,  _
                    ByVal 住居種類 As String,  _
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
                    ByVal 飲用水２ As String,  _
                    ByVal 電気整備予定 As Date,  _
                    ByVal ガス整備予定 As Date,  _
                    ByVal 排水整備予定 As Date,  _
                    ByVal 飲用水整備予定備考 As String,  _
                    ByVal 電気整備予定備考 As String,  _
                    ByVal ガス整備予定備考 As String,  _
                    ByVal 排水整備予定備考 As String,  _
                    ByVal 建物の形状および構造 As String,  _
                    ByVal 主要構造部内外装の仕上げ As String,  _
                    ByVal 設備の設置および構造 As String,  _
                    ByVal 設備備考 As String,  _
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
                    ByVal 貸主コード As String,  _
                    ByVal 持参先 As String,  _
                    ByVal 物件コード抽出 As String) As PropertyExtractRow
            Dim rowPropertyExtractRow As PropertyExtractRow = CType(Me.NewRow,PropertyExtractRow)
            Dim columnValuesArray() As Object = New Object() {物件コード, 物件名称, 物件名称フリガナ, 指定場所, 担当者名, 担当者県, 担当者知事大臣, 担当者宅建主任者登録番号, 郵便番号, 都道府県名, 市区町村名, 丁目, 番地, 物件住所１, 物件住所２, 間取り名, 構造名, 占有面積, 方角, 建築年, 階建て, 階, 未定既定, 鉄道名, 駅名, バス所要時間, 徒歩所要時間, 賃料, 共益費の有無, 共益費の金額, 礼金の有無, 礼金の月数, 礼金の金額, 敷金の有無, 敷金の月数, 敷金の金額, 更新料の有無, 更新料の月数, 更新料の金額, その他の有無, その他項目, その他の金額, 駐車場の有無, 駐車場の金額, 業者管理の有無, 即時入居, 入居可能年月日, 入居可能年月日元号, 法人個人, 摘要, 設備１, 設備１チェック, 設備２, 設備２チェック, 設備３, 設備３チェック, 設備４, 設備４チェック, 設備５, 設備５チェック, 設備６, 設備６チェック, 設備７, 設備７チェック, 設備８, 設備８チェック, 設備９, 設備９チェック, 設備１０, 設備１０チェック, 設備１１, 設備１１チェック, 設備１２, 設備１２チェック, 設備１３, 設備１３チェック, 設備１４, 設備１４チェック, 設備１５, 設備１５チェック, 設備１６, 設備１６チェック, 設備１７, 設備１７チェック, 設備１８, 設備１８チェック, 設備１９, 設備１９チェック, 設備２０, 設備２０チェック, 設備２１, 設備２１チェック, 設備２２, 設備２２チェック, 設備２３, 設備２３チェック, 設備２４, 設備２４チェック, 設備２５, 設備２５チェック, 設備２６, 設備２６チェック, 設備２７, 設備２７チェック, 設備２８, 設備２８チェック, 設備２９, 設備２９チェック, 設備３０, 設備３０チェック, 設備表示１, 設備表示２, 設備表示３, 設備表示４, 設備表示５, 設備表示６, 設備表示７, 設備表示８, 設備表示９, 設備表示１０, 設備表示１１, 設備表示１２, 設備表示１３, 設備表示１４, 設備表示１５, 設備表示１６, 設備表示１７, 設備表示１８, 設備表示１９, 設備表示２０, 設備表示２１, 設備表示２２, 設備表示２３, 設備表示２４, 設備表示２５, 設備表示２６, 設備表示２７, 設備表示２８, 設備表示２９, 設備表示３０, 貸主名, 借主名, 貸主フリガナ, 入居者名, 保証人名, 宅建主任者登録番号, 県, 住居表示上の所在地, 号室, 登記簿上の所在地, 登記簿上の所有者氏名, 貸主との関係, 登記簿上の所有者住所, 宅地建物取引業保証協会の名称及び所在地, 所属地方本部の名前及び所在地, 弁済業務保証金の供託所及び所在地, 自, 至, 期間, 入居年月日, 更新年月日, 退去年月日, 特約事項, 貸主郵便番号, 貸主住所１, 貸主住所２, 貸主電話番号１, 支払日, 支払銀行名, 支払銀行支店名, 支払口座種別, 支払口座番号, 支払口座名義, 支払口座名義フリガナ, 通常の入金者, 火災保険の金額, 保険者, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先電話番号, 管理の委託先担当者氏名, 住居種類, 所有権にかかる権利に関する事項甲区, 仮登記, 仮差押, 差押, 所有権以外の権利乙区, 抵当権, 根抵当権, 新住宅市街地開発法, 新都市基盤整備法, 流通業務市街地整備法, 農地法, 制限の概要, 飲用水, 電力会社, ガス, 排水, 浄化槽, 飲用水整備予定, 飲用水２, 電気整備予定, ガス整備予定, 排水整備予定, 飲用水整備予定備考, 電気整備予定備考, ガス整備予定備考, 排水整備予定備考, 建物の形状および構造, 主要構造部内外装の仕上げ, 設備の設置および構造, 設備備考, 添付資料１, 添付資料２, 添付資料３, 添付資料４, 添付資料５, 添付資料６, 添付資料７, 添付資料８, 添付資料９, 添付資料１０, 添付資料備考, 貸与品, 共同仲介者県, 共同仲介者知事大臣, 共同仲介者免許回数, 共同仲介者免許番号, 共同仲介者免許年月日, 共同仲介者主たる事務所所在地, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者宅建主任, 共同仲介者宅建主任県省庁, 共同仲介者宅建主任知事大臣, 共同仲介者電話番号, 共同仲介者宅地建物取引業保証協会の名称及び所在地, 共同仲介者宅建主任登録番号, 共同仲介者所属地方本部の名前及び所在地, 共同仲介者弁済業務保証金の供託所及び所在地, 画像パス１, 画像パス２, 画像パス３, 画像パス４, 画像パス５, 画像パス６, 画像パス７, 画像パス８, 画像パス９, 画像パス１０, 画像パス１１, 貸主コード, 持参先, 物件コード抽出}
            rowPropertyExtractRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropertyExtractRow)
            Return rowPropertyExtractRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PropertyExtractDataTable = CType(MyBase.Clone,PropertyExtractDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PropertyExtractDataTable()
        End Function
        
    End Class
    
End Class
