Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow3)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As __街の不動産屋さん_SQLDataSet = New __街の不動産屋さん_SQLDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q物件２の２DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow)
        
        Private column物件コード As Global.System.Data.DataColumn
        
        Private column種類 As Global.System.Data.DataColumn
        
        Private column物件名称 As Global.System.Data.DataColumn
        
        Private column賃料 As Global.System.Data.DataColumn
        
        Private column共益費の金額 As Global.System.Data.DataColumn
        
        Private column礼金の金額 As Global.System.Data.DataColumn
        
        Private column敷金の金額 As Global.System.Data.DataColumn
        
        Private column更新料の月数 As Global.System.Data.DataColumn
        
        Private column更新料の金額 As Global.System.Data.DataColumn
        
        Private column火災保険の金額 As Global.System.Data.DataColumn
        
        Private column駐車場の金額 As Global.System.Data.DataColumn
        
        Private columnその他項目 As Global.System.Data.DataColumn
        
        Private columnその他の金額 As Global.System.Data.DataColumn
        
        Private column入居可能年月日 As Global.System.Data.DataColumn
        
        Private column入居可能年月日元号 As Global.System.Data.DataColumn
        
        Private column貸主名 As Global.System.Data.DataColumn
        
        Private column貸主フリガナ As Global.System.Data.DataColumn
        
        Private column貸主郵便番号 As Global.System.Data.DataColumn
        
        Private column貸主住所１ As Global.System.Data.DataColumn
        
        Private column貸主住所２ As Global.System.Data.DataColumn
        
        Private column貸主電話番号１ As Global.System.Data.DataColumn
        
        Private column貸主住所１および２ As Global.System.Data.DataColumn
        
        Private column借主名 As Global.System.Data.DataColumn
        
        Private column指定場所 As Global.System.Data.DataColumn
        
        Private column支払日 As Global.System.Data.DataColumn
        
        Private column支払銀行名 As Global.System.Data.DataColumn
        
        Private column支払銀行支店名 As Global.System.Data.DataColumn
        
        Private column支払口座種別 As Global.System.Data.DataColumn
        
        Private column支払口座番号 As Global.System.Data.DataColumn
        
        Private column支払口座名義 As Global.System.Data.DataColumn
        
        Private column支払口座名義フリガナ As Global.System.Data.DataColumn
        
        Private column駐車場床状態 As Global.System.Data.DataColumn
        
        Private column駐車場屋根の有無 As Global.System.Data.DataColumn
        
        Private column車種 As Global.System.Data.DataColumn
        
        Private column車両ナンバー As Global.System.Data.DataColumn
        
        Private column持参振込別 As Global.System.Data.DataColumn
        
        Private column持参先 As Global.System.Data.DataColumn
        
        Private column前当翌 As Global.System.Data.DataColumn
        
        Private column住居表示上の所在地 As Global.System.Data.DataColumn
        
        Private column自 As Global.System.Data.DataColumn
        
        Private column自元号 As Global.System.Data.DataColumn
        
        Private column至 As Global.System.Data.DataColumn
        
        Private column至元号 As Global.System.Data.DataColumn
        
        Private column年間 As Global.System.Data.DataColumn
        
        Private column管理の委託先 As Global.System.Data.DataColumn
        
        Private column管理の委託先郵便番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先住所１ As Global.System.Data.DataColumn
        
        Private column管理の委託先住所２ As Global.System.Data.DataColumn
        
        Private column管理の委託先住所１および２ As Global.System.Data.DataColumn
        
        Private column管理の委託先電話番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先担当者氏名 As Global.System.Data.DataColumn
        
        Private column賃貸住宅管理業者登録番号 As Global.System.Data.DataColumn
        
        Private column賃貸不動産管理士賃貸不動産経営管理士 As Global.System.Data.DataColumn
        
        Private column全国賃貸不動産管理業協会会員番号 As Global.System.Data.DataColumn
        
        Private column登記簿上の所有者氏名 As Global.System.Data.DataColumn
        
        Private column登記簿上の所有者住所 As Global.System.Data.DataColumn
        
        Private column貸主との関係 As Global.System.Data.DataColumn
        
        Private column摘要 As Global.System.Data.DataColumn
        
        Private column特約事項 As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column保全措置を講ずるかどうか As Global.System.Data.DataColumn
        
        Private column保全措置を行う機関 As Global.System.Data.DataColumn
        
        Private column金銭貸借のあっせんの有無 As Global.System.Data.DataColumn
        
        Private column内容 As Global.System.Data.DataColumn
        
        Private column金銭の貸借が成立しないときの措置 As Global.System.Data.DataColumn
        
        Private column当該建物の存する区域 As Global.System.Data.DataColumn
        
        Private columnアスベスト石綿使用調査の記録の有無 As Global.System.Data.DataColumn
        
        Private columnアスベスト石綿使用調査の内容等 As Global.System.Data.DataColumn
        
        Private column耐震診断の有無 As Global.System.Data.DataColumn
        
        Private column耐震診断の内容等 As Global.System.Data.DataColumn
        
        Private column用途制限 As Global.System.Data.DataColumn
        
        Private columnペットの飼育 As Global.System.Data.DataColumn
        
        Private columnピアノ楽器等の演奏 As Global.System.Data.DataColumn
        
        Private column制限その他テキスト As Global.System.Data.DataColumn
        
        Private column制限その他 As Global.System.Data.DataColumn
        
        Private column利用制限 As Global.System.Data.DataColumn
        
        Private column用途制限２ As Global.System.Data.DataColumn
        
        Private columnペットの飼育２ As Global.System.Data.DataColumn
        
        Private columnピアノ楽器等の演奏２ As Global.System.Data.DataColumn
        
        Private column制限その他２テキスト As Global.System.Data.DataColumn
        
        Private column制限その他２ As Global.System.Data.DataColumn
        
        Private column利用制限２ As Global.System.Data.DataColumn
        
        Private column電気３ As Global.System.Data.DataColumn
        
        Private columnアンペア As Global.System.Data.DataColumn
        
        Private column電気メーター As Global.System.Data.DataColumn
        
        Private column動力 As Global.System.Data.DataColumn
        
        Private columnガス３ As Global.System.Data.DataColumn
        
        Private columnガスメーター As Global.System.Data.DataColumn
        
        Private columnコンロ３ As Global.System.Data.DataColumn
        
        Private columnガスチェック As Global.System.Data.DataColumn
        
        Private column電気チェック As Global.System.Data.DataColumn
        
        Private column台所３ As Global.System.Data.DataColumn
        
        Private column流しチェック As Global.System.Data.DataColumn
        
        Private column調理台チェック As Global.System.Data.DataColumn
        
        Private columnオープンチェック As Global.System.Data.DataColumn
        
        Private column食器棚チェック As Global.System.Data.DataColumn
        
        Private column換気扇チェック As Global.System.Data.DataColumn
        
        Private columnレンジフードチェック As Global.System.Data.DataColumn
        
        Private columnトイレ３ As Global.System.Data.DataColumn
        
        Private columnトイレ３の２ As Global.System.Data.DataColumn
        
        Private columnトイレ３の３ As Global.System.Data.DataColumn
        
        Private columnトイレ３の４ As Global.System.Data.DataColumn
        
        Private column浴室３ As Global.System.Data.DataColumn
        
        Private columnシャワー As Global.System.Data.DataColumn
        
        Private column洗面所３ As Global.System.Data.DataColumn
        
        Private column洗面器チェック As Global.System.Data.DataColumn
        
        Private column鏡チェック As Global.System.Data.DataColumn
        
        Private column給湯３ As Global.System.Data.DataColumn
        
        Private column厨房チェック As Global.System.Data.DataColumn
        
        Private column浴室チェック As Global.System.Data.DataColumn
        
        Private column洗面チェック As Global.System.Data.DataColumn
        
        Private column洗濯チェック As Global.System.Data.DataColumn
        
        Private columnその他給湯テキスト As Global.System.Data.DataColumn
        
        Private columnその他給湯チェック As Global.System.Data.DataColumn
        
        Private column電気チェック２ As Global.System.Data.DataColumn
        
        Private columnガスチェック２ As Global.System.Data.DataColumn
        
        Private column冷暖房３ As Global.System.Data.DataColumn
        
        Private column配管スリーブ As Global.System.Data.DataColumn
        
        Private columnエアコン As Global.System.Data.DataColumn
        
        Private columnセントラルヒーティング As Global.System.Data.DataColumn
        
        Private column照明３ As Global.System.Data.DataColumn
        
        Private column備付家具３ As Global.System.Data.DataColumn
        
        Private column下駄箱チェック As Global.System.Data.DataColumn
        
        Private columnクローゼットチェック As Global.System.Data.DataColumn
        
        Private column冷蔵庫チェック As Global.System.Data.DataColumn
        
        Private columnその他備付家具テキスト As Global.System.Data.DataColumn
        
        Private columnその他備付家具チェック As Global.System.Data.DataColumn
        
        Private columnエレベータ３ As Global.System.Data.DataColumn
        
        Private column人乗り As Global.System.Data.DataColumn
        
        Private column基 As Global.System.Data.DataColumn
        
        Private column電話設置３ As Global.System.Data.DataColumn
        
        Private column共聴設備３ As Global.System.Data.DataColumn
        
        Private column駐車場３ As Global.System.Data.DataColumn
        
        Private column駐車場利用 As Global.System.Data.DataColumn
        
        Private column駐車場月額 As Global.System.Data.DataColumn
        
        Private column駐輪場３ As Global.System.Data.DataColumn
        
        Private column駐輪場利用 As Global.System.Data.DataColumn
        
        Private column駐輪場月額 As Global.System.Data.DataColumn
        
        Private column設備その他３テキスト As Global.System.Data.DataColumn
        
        Private column設備その他４テキスト As Global.System.Data.DataColumn
        
        Private column設備その他５テキスト As Global.System.Data.DataColumn
        
        Private column電気備考 As Global.System.Data.DataColumn
        
        Private columnガス備考 As Global.System.Data.DataColumn
        
        Private columnコンロ備考 As Global.System.Data.DataColumn
        
        Private column台所備考 As Global.System.Data.DataColumn
        
        Private columnトイレ備考 As Global.System.Data.DataColumn
        
        Private column浴室備考 As Global.System.Data.DataColumn
        
        Private column洗面所備考 As Global.System.Data.DataColumn
        
        Private column給湯備考 As Global.System.Data.DataColumn
        
        Private column冷暖房備考 As Global.System.Data.DataColumn
        
        Private column照明備考 As Global.System.Data.DataColumn
        
        Private column備付家具備考 As Global.System.Data.DataColumn
        
        Private columnエレベータ備考 As Global.System.Data.DataColumn
        
        Private column電話設置備考 As Global.System.Data.DataColumn
        
        Private column共聴設備備考 As Global.System.Data.DataColumn
        
        Private column駐車場備考 As Global.System.Data.DataColumn
        
        Private column駐輪場備考 As Global.System.Data.DataColumn
        
        Private column設備その他３備考 As Global.System.Data.DataColumn
        
        Private column設備その他４備考 As Global.System.Data.DataColumn
        
        Private column設備その他５備考 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q物件１の３"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column物件コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 賃料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共益費の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共益費の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 礼金の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column礼金の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 敷金の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column敷金の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 更新料の月数Column() As Global.System.Data.DataColumn
            Get
                Return Me.column更新料の月数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 更新料の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column更新料の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 火災保険の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column火災保険の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他項目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他項目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居可能年月日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居可能年月日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居可能年月日元号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居可能年月日元号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主電話番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主電話番号１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主住所１および２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主住所１および２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借主名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 指定場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column指定場所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払日
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払銀行名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払銀行支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払銀行支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 支払口座名義フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column支払口座名義フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場床状態Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場床状態
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場屋根の有無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場屋根の有無
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 車種Column() As Global.System.Data.DataColumn
            Get
                Return Me.column車種
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 車両ナンバーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column車両ナンバー
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 持参振込別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column持参振込別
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
        Public ReadOnly Property 前当翌Column() As Global.System.Data.DataColumn
            Get
                Return Me.column前当翌
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 住居表示上の所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column住居表示上の所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 自Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自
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
        Public ReadOnly Property 至Column() As Global.System.Data.DataColumn
            Get
                Return Me.column至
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
        Public ReadOnly Property 年間Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先住所１および２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先住所１および２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 管理の委託先担当者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column管理の委託先担当者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 賃貸住宅管理業者登録番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃貸住宅管理業者登録番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 賃貸不動産管理士賃貸不動産経営管理士Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃貸不動産管理士賃貸不動産経営管理士
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 全国賃貸不動産管理業協会会員番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column全国賃貸不動産管理業協会会員番号
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件１の３RowChanging As Q物件１の３RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件１の３RowChanged As Q物件１の３RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件１の３RowDeleting As Q物件１の３RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件１の３RowDeleted As Q物件１の３RowChangeEventHandler
        
    End Class
    
End Class
