Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ物件Row() As Q物件Row
            Return CType(Me.NewRow,Q物件Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q物件Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q物件Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q物件RowChangedEvent) Is Nothing) Then
                RaiseEvent Q物件RowChanged(Me, New Q物件RowChangeEvent(CType(e.Row,Q物件Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q物件RowChangingEvent) Is Nothing) Then
                RaiseEvent Q物件RowChanging(Me, New Q物件RowChangeEvent(CType(e.Row,Q物件Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q物件RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q物件RowDeleted(Me, New Q物件RowChangeEvent(CType(e.Row,Q物件Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q物件RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q物件RowDeleting(Me, New Q物件RowChangeEvent(CType(e.Row,Q物件Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ物件Row(ByVal row As Q物件Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As __街の不動産屋さん_SQLDataSet = New __街の不動産屋さん_SQLDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q物件DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class Q物件レポートDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件レポートRow)
        
        Private column物件コード As Global.System.Data.DataColumn
        
        Private column物件名称 As Global.System.Data.DataColumn
        
        Private column物件名称フリガナ As Global.System.Data.DataColumn
        
        Private column種類 As Global.System.Data.DataColumn
        
        Private column担当者コード As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column都道府県コード As Global.System.Data.DataColumn
        
        Private column都道府県名 As Global.System.Data.DataColumn
        
        Private column市区町村コード As Global.System.Data.DataColumn
        
        Private column市区町村名 As Global.System.Data.DataColumn
        
        Private column間取りコード As Global.System.Data.DataColumn
        
        Private column間取り名 As Global.System.Data.DataColumn
        
        Private column構造コード As Global.System.Data.DataColumn
        
        Private column構造名 As Global.System.Data.DataColumn
        
        Private column鉄道コード As Global.System.Data.DataColumn
        
        Private column鉄道名 As Global.System.Data.DataColumn
        
        Private column駅コード As Global.System.Data.DataColumn
        
        Private column駅名 As Global.System.Data.DataColumn
        
        Private column貸主コード As Global.System.Data.DataColumn
        
        Private column貸主名 As Global.System.Data.DataColumn
        
        Private column貸主フリガナ As Global.System.Data.DataColumn
        
        Private column貸主敬称 As Global.System.Data.DataColumn
        
        Private column貸主郵便番号 As Global.System.Data.DataColumn
        
        Private column貸主住所１ As Global.System.Data.DataColumn
        
        Private column貸主住所２ As Global.System.Data.DataColumn
        
        Private column貸主電話番号１ As Global.System.Data.DataColumn
        
        Private column借主コード As Global.System.Data.DataColumn
        
        Private column借主名 As Global.System.Data.DataColumn
        
        Private column借主郵便番号 As Global.System.Data.DataColumn
        
        Private column借主住所１ As Global.System.Data.DataColumn
        
        Private column借主住所２ As Global.System.Data.DataColumn
        
        Private column法人個人の別 As Global.System.Data.DataColumn
        
        Private column入居者コード As Global.System.Data.DataColumn
        
        Private column入居者名 As Global.System.Data.DataColumn
        
        Private column入居者敬称 As Global.System.Data.DataColumn
        
        Private column保証人コード As Global.System.Data.DataColumn
        
        Private column保証人名 As Global.System.Data.DataColumn
        
        Private column保証人敬称 As Global.System.Data.DataColumn
        
        Private column宅建主任者登録番号 As Global.System.Data.DataColumn
        
        Private column県 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column丁目 As Global.System.Data.DataColumn
        
        Private column番地 As Global.System.Data.DataColumn
        
        Private column占有面積 As Global.System.Data.DataColumn
        
        Private column方角 As Global.System.Data.DataColumn
        
        Private column建築年 As Global.System.Data.DataColumn
        
        Private column階建て As Global.System.Data.DataColumn
        
        Private column階 As Global.System.Data.DataColumn
        
        Private column住居種類 As Global.System.Data.DataColumn
        
        Private column集合種類 As Global.System.Data.DataColumn
        
        Private column摘要 As Global.System.Data.DataColumn
        
        Private column未定既定 As Global.System.Data.DataColumn
        
        Private columnバス所要時間 As Global.System.Data.DataColumn
        
        Private column徒歩所要時間 As Global.System.Data.DataColumn
        
        Private column賃料 As Global.System.Data.DataColumn
        
        Private column共益費の有無 As Global.System.Data.DataColumn
        
        Private column共益費の金額 As Global.System.Data.DataColumn
        
        Private column礼金の有無 As Global.System.Data.DataColumn
        
        Private column礼金の月数 As Global.System.Data.DataColumn
        
        Private column礼金の金額 As Global.System.Data.DataColumn
        
        Private column敷金の有無 As Global.System.Data.DataColumn
        
        Private column敷金の月数 As Global.System.Data.DataColumn
        
        Private column敷金の金額 As Global.System.Data.DataColumn
        
        Private column更新料の有無 As Global.System.Data.DataColumn
        
        Private column更新料の月数 As Global.System.Data.DataColumn
        
        Private column更新料の金額 As Global.System.Data.DataColumn
        
        Private columnその他の有無 As Global.System.Data.DataColumn
        
        Private columnその他の金額 As Global.System.Data.DataColumn
        
        Private columnその他項目 As Global.System.Data.DataColumn
        
        Private column駐車場の有無 As Global.System.Data.DataColumn
        
        Private column駐車場の金額 As Global.System.Data.DataColumn
        
        Private column入居有無 As Global.System.Data.DataColumn
        
        Private column即時入居 As Global.System.Data.DataColumn
        
        Private column入居可能年月日 As Global.System.Data.DataColumn
        
        Private column法人個人 As Global.System.Data.DataColumn
        
        Private column業者管理の有無 As Global.System.Data.DataColumn
        
        Private column入居年月日 As Global.System.Data.DataColumn
        
        Private column更新年月日 As Global.System.Data.DataColumn
        
        Private column退去年月日 As Global.System.Data.DataColumn
        
        Private column契約内容 As Global.System.Data.DataColumn
        
        Private column特約事項 As Global.System.Data.DataColumn
        
        Private column退去時費用４金額 As Global.System.Data.DataColumn
        
        Private column入居時費用１ As Global.System.Data.DataColumn
        
        Private column入居時費用２ As Global.System.Data.DataColumn
        
        Private column入居時費用３ As Global.System.Data.DataColumn
        
        Private column入居時費用４ As Global.System.Data.DataColumn
        
        Private column入居時費用１金額 As Global.System.Data.DataColumn
        
        Private column入居時費用２金額 As Global.System.Data.DataColumn
        
        Private column入居時費用３金額 As Global.System.Data.DataColumn
        
        Private column入居時費用４金額 As Global.System.Data.DataColumn
        
        Private column退去時費用１ As Global.System.Data.DataColumn
        
        Private column退去時費用２ As Global.System.Data.DataColumn
        
        Private column退去時費用３ As Global.System.Data.DataColumn
        
        Private column退去時費用４ As Global.System.Data.DataColumn
        
        Private column退去時費用１金額 As Global.System.Data.DataColumn
        
        Private column退去時費用２金額 As Global.System.Data.DataColumn
        
        Private column退去時費用３金額 As Global.System.Data.DataColumn
        
        Private column支払日 As Global.System.Data.DataColumn
        
        Private column支払銀行名 As Global.System.Data.DataColumn
        
        Private column支払銀行支店名 As Global.System.Data.DataColumn
        
        Private column支払口座種別 As Global.System.Data.DataColumn
        
        Private column支払口座番号 As Global.System.Data.DataColumn
        
        Private column支払口座名義 As Global.System.Data.DataColumn
        
        Private column支払口座名義フリガナ As Global.System.Data.DataColumn
        
        Private column通常の入金者 As Global.System.Data.DataColumn
        
        Private column火災保険の金額 As Global.System.Data.DataColumn
        
        Private column保険者 As Global.System.Data.DataColumn
        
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
        
        Private column画像パス１２ As Global.System.Data.DataColumn
        
        Private column共同仲介者県 As Global.System.Data.DataColumn
        
        Private column共同仲介者知事大臣 As Global.System.Data.DataColumn
        
        Private column共同仲介者免許回数 As Global.System.Data.DataColumn
        
        Private column共同仲介者免許番号 As Global.System.Data.DataColumn
        
        Private column共同仲介者免許年月日 As Global.System.Data.DataColumn
        
        Private column共同仲介者主たる事務所所在地 As Global.System.Data.DataColumn
        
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
        
        Private columntxtImageNote As Global.System.Data.DataColumn
        
        Private column駐車場床状態 As Global.System.Data.DataColumn
        
        Private column駐車場屋根の有無 As Global.System.Data.DataColumn
        
        Private column車種 As Global.System.Data.DataColumn
        
        Private column車両ナンバー As Global.System.Data.DataColumn
        
        Private column指定場所 As Global.System.Data.DataColumn
        
        Private column持参振込別 As Global.System.Data.DataColumn
        
        Private column持参先 As Global.System.Data.DataColumn
        
        Private column前当翌 As Global.System.Data.DataColumn
        
        Private column住居表示上の所在地 As Global.System.Data.DataColumn
        
        Private column号室 As Global.System.Data.DataColumn
        
        Private column登記簿上の所在地 As Global.System.Data.DataColumn
        
        Private column登記簿上の所有者氏名 As Global.System.Data.DataColumn
        
        Private column貸主との関係 As Global.System.Data.DataColumn
        
        Private column登記簿上の所有者住所 As Global.System.Data.DataColumn
        
        Private column宅地建物取引業保証協会の名称及び所在地 As Global.System.Data.DataColumn
        
        Private column所属地方本部の名前及び所在地 As Global.System.Data.DataColumn
        
        Private column弁済業務保証金の供託所及び所在地 As Global.System.Data.DataColumn
        
        Private column自 As Global.System.Data.DataColumn
        
        Private column至 As Global.System.Data.DataColumn
        
        Private column管理の委託先 As Global.System.Data.DataColumn
        
        Private column管理の委託先郵便番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先住所１ As Global.System.Data.DataColumn
        
        Private column管理の委託先住所２ As Global.System.Data.DataColumn
        
        Private column管理の委託先電話番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先担当者氏名 As Global.System.Data.DataColumn
        
        Private column賃貸住宅管理業者登録番号 As Global.System.Data.DataColumn
        
        Private column賃貸不動産管理士賃貸不動産経営管理士 As Global.System.Data.DataColumn
        
        Private column全国賃貸不動産管理業協会会員番号 As Global.System.Data.DataColumn
        
        Private column所有権にかかる権利に関する事項甲区 As Global.System.Data.DataColumn
        
        Private column仮登記 As Global.System.Data.DataColumn
        
        Private column仮差押 As Global.System.Data.DataColumn
        
        Private column差押 As Global.System.Data.DataColumn
        
        Private column所有権以外の権利乙区 As Global.System.Data.DataColumn
        
        Private column抵当権 As Global.System.Data.DataColumn
        
        Private column根抵当権 As Global.System.Data.DataColumn
        
        Private column新住宅市街地開発法 As Global.System.Data.DataColumn
        
        Private column新都市基盤整備法 As Global.System.Data.DataColumn
        
        Private column流通業務市街地整備法 As Global.System.Data.DataColumn
        
        Private column農地法 As Global.System.Data.DataColumn
        
        Private column制限の概要 As Global.System.Data.DataColumn
        
        Private column飲用水 As Global.System.Data.DataColumn
        
        Private column電力会社 As Global.System.Data.DataColumn
        
        Private columnガス As Global.System.Data.DataColumn
        
        Private column排水 As Global.System.Data.DataColumn
        
        Private column浄化槽 As Global.System.Data.DataColumn
        
        Private column飲用水整備予定 As Global.System.Data.DataColumn
        
        Private column電気整備予定 As Global.System.Data.DataColumn
        
        Private columnガス整備予定 As Global.System.Data.DataColumn
        
        Private column排水整備予定 As Global.System.Data.DataColumn
        
        Private column飲用水整備予定備考 As Global.System.Data.DataColumn
        
        Private column飲用水２ As Global.System.Data.DataColumn
        
        Private column電気整備予定備考 As Global.System.Data.DataColumn
        
        Private columnガス整備予定備考 As Global.System.Data.DataColumn
        
        Private column排水整備予定備考 As Global.System.Data.DataColumn
        
        Private column建物の形状および構造 As Global.System.Data.DataColumn
        
        Private column主要構造部内外装の仕上げ As Global.System.Data.DataColumn
        
        Private column設備の設置および構造 As Global.System.Data.DataColumn
        
        Private column設備備考 As Global.System.Data.DataColumn
        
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
        
        Private columnトイレ３の４ As Global.System.Data.DataColumn
        
        Private columnトイレ３の３ As Global.System.Data.DataColumn
        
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
        
        Private column添付資料１ As Global.System.Data.DataColumn
        
        Private column添付資料２ As Global.System.Data.DataColumn
        
        Private column添付資料３ As Global.System.Data.DataColumn
        
        Private column添付資料４ As Global.System.Data.DataColumn
        
        Private column添付資料５ As Global.System.Data.DataColumn
        
        Private column添付資料６ As Global.System.Data.DataColumn
        
        Private column添付資料７ As Global.System.Data.DataColumn
        
        Private column添付資料８ As Global.System.Data.DataColumn
        
        Private column添付資料９ As Global.System.Data.DataColumn
        
        Private column添付資料１０ As Global.System.Data.DataColumn
        
        Private column添付資料備考 As Global.System.Data.DataColumn
        
        Private column貸与品 As Global.System.Data.DataColumn
        
        Private column設備１ As Global.System.Data.DataColumn
        
        Private column設備２ As Global.System.Data.DataColumn
        
        Private column設備３ As Global.System.Data.DataColumn
        
        Private column設備４ As Global.System.Data.DataColumn
        
        Private column設備５ As Global.System.Data.DataColumn
        
        Private column設備６ As Global.System.Data.DataColumn
        
        Private column設備７ As Global.System.Data.DataColumn
        
        Private column設備８ As Global.System.Data.DataColumn
        
        Private column設備９ As Global.System.Data.DataColumn
        
        Private column設備１０ As Global.System.Data.DataColumn
        
        Private column設備１１ As Global.System.Data.DataColumn
        
        Private column設備１２ As Global.System.Data.DataColumn
        
        Private column設備１３ As Global.System.Data.DataColumn
        
        Private column設備１４ As Global.System.Data.DataColumn
        
        Private column設備１５ As Global.System.Data.DataColumn
        
        Private column設備１６ As Global.System.Data.DataColumn
        
        Private column設備１７ As Global.System.Data.DataColumn
        
        Private column設備１８ As Global.System.Data.DataColumn
        
        Private column設備１９ As Global.System.Data.DataColumn
        
        Private column設備２０ As Global.System.Data.DataColumn
        
        Private column設備２１ As Global.System.Data.DataColumn
        
        Private column設備２２ As Global.System.Data.DataColumn
        
        Private column設備２３ As Global.System.Data.DataColumn
        
        Private column設備２４ As Global.System.Data.DataColumn
        
        Private column設備２５ As Global.System.Data.DataColumn
        
        Private column設備２６ As Global.System.Data.DataColumn
        
        Private column設備２７ As Global.System.Data.DataColumn
        
        Private column設備２８ As Global.System.Data.DataColumn
        
        Private column設備２９ As Global.System.Data.DataColumn
        
        Private column設備３０ As Global.System.Data.DataColumn
        
        Private column設備１チェック As Global.System.Data.DataColumn
        
        Private column設備２チェック As Global.System.Data.DataColumn
        
        Private column設備３チェック As Global.System.Data.DataColumn
        
        Private column設備４チェック As Global.System.Data.DataColumn
        
        Private column設備５チェック As Global.System.Data.DataColumn
        
        Private column設備６チェック As Global.System.Data.DataColumn
        
        Private column設備７チェック As Global.System.Data.DataColumn
        
        Private column設備８チェック As Global.System.Data.DataColumn
        
        Private column設備９チェック As Global.System.Data.DataColumn
        
        Private column設備１０チェック As Global.System.Data.DataColumn
        
        Private column設備１１チェック As Global.System.Data.DataColumn
        
        Private column設備１２チェック As Global.System.Data.DataColumn
        
        Private column設備１３チェック As Global.System.Data.DataColumn
        
        Private column設備１４チェック As Global.System.Data.DataColumn
        
        Private column設備１５チェック As Global.System.Data.DataColumn
        
        Private column設備１６チェック As Global.System.Data.DataColumn
        
        Private column設備１７チェック As Global.System.Data.DataColumn
        
        Private column設備１８チェック As Global.System.Data.DataColumn
        
        Private column設備１９チェック As Global.System.Data.DataColumn
        
        Private column設備２０チェック As Global.System.Data.DataColumn
        
        Private column設備２１チェック As Global.System.Data.DataColumn
        
        Private column設備２２チェック As Global.System.Data.DataColumn
        
        Private column設備２３チェック As Global.System.Data.DataColumn
        
        Private column設備２４チェック As Global.System.Data.DataColumn
        
        Private column設備２５チェック As Global.System.Data.DataColumn
        
        Private column設備２６チェック As Global.System.Data.DataColumn
        
        Private column設備２７チェック As Global.System.Data.DataColumn
        
        Private column設備２８チェック As Global.System.Data.DataColumn
        
        Private column設備２９チェック As Global.System.Data.DataColumn
        
        Private column設備３０チェック As Global.System.Data.DataColumn
        
        Private column設備表示１ As Global.System.Data.DataColumn
        
        Private column設備表示２ As Global.System.Data.DataColumn
        
        Private column設備表示３ As Global.System.Data.DataColumn
        
        Private column設備表示４ As Global.System.Data.DataColumn
        
        Private column設備表示５ As Global.System.Data.DataColumn
        
        Private column設備表示６ As Global.System.Data.DataColumn
        
        Private column設備表示７ As Global.System.Data.DataColumn
        
        Private column設備表示８ As Global.System.Data.DataColumn
        
        Private column設備表示９ As Global.System.Data.DataColumn
        
        Private column設備表示１０ As Global.System.Data.DataColumn
        
        Private column設備表示１１ As Global.System.Data.DataColumn
        
        Private column設備表示１２ As Global.System.Data.DataColumn
        
        Private column設備表示１３ As Global.System.Data.DataColumn
        
        Private column設備表示１４ As Global.System.Data.DataColumn
        
        Private column設備表示１５ As Global.System.Data.DataColumn
        
        Private column設備表示１６ As Global.System.Data.DataColumn
        
        Private column設備表示１７ As Global.System.Data.DataColumn
        
        Private column設備表示１８ As Global.System.Data.DataColumn
        
        Private column設備表示１９ As Global.System.Data.DataColumn
        
        Private column設備表示２０ As Global.System.Data.DataColumn
        
        Private column設備表示２１ As Global.System.Data.DataColumn
        
        Private column設備表示２２ As Global.System.Data.DataColumn
        
        Private column設備表示２３ As Global.System.Data.DataColumn
        
        Private column設備表示２４ As Global.System.Data.DataColumn
        
        Private column設備表示２５ As Global.System.Data.DataColumn
        
        Private column設備表示２６ As Global.System.Data.DataColumn
        
        Private column設備表示２７ As Global.System.Data.DataColumn
        
        Private column設備表示２８ As Global.System.Data.DataColumn
        
        Private column設備表示２９ As Global.System.Data.DataColumn
        
        Private column設備表示３０ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q物件レポート"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件レポートRowDeleting As Q物件レポートRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件レポートRowDeleted As Q物件レポートRowChangeEventHandler
        
    End Class
    
End Class
