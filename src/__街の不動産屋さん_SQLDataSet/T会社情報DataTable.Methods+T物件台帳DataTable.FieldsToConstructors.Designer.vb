Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T会社情報DataTable
        Inherits Global.System.Data.TypedTableBase(Of T会社情報Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column会社名 = New Global.System.Data.DataColumn("会社名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会社名)
            Me.column郵便番号 = New Global.System.Data.DataColumn("郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column郵便番号)
            Me.column住所１ = New Global.System.Data.DataColumn("住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所１)
            Me.column住所２ = New Global.System.Data.DataColumn("住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column住所２)
            Me.column代表者氏名 = New Global.System.Data.DataColumn("代表者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column代表者氏名)
            Me.column電話番号 = New Global.System.Data.DataColumn("電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column電話番号)
            Me.columnＦＡＸ = New Global.System.Data.DataColumn("ＦＡＸ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＦＡＸ)
            Me._columnＥ_Ｍａｉｌ = New Global.System.Data.DataColumn("Ｅ－Ｍａｉｌ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnＥ_Ｍａｉｌ.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnＥ_Ｍａｉｌ")
            Me._columnＥ_Ｍａｉｌ.ExtendedProperties.Add("Generator_UserColumnName", "Ｅ－Ｍａｉｌ")
            MyBase.Columns.Add(Me._columnＥ_Ｍａｉｌ)
            Me.column会社ロゴ = New Global.System.Data.DataColumn("会社ロゴ", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column会社ロゴ)
            Me.column都道府県 = New Global.System.Data.DataColumn("都道府県", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県)
            Me.column管轄 = New Global.System.Data.DataColumn("管轄", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管轄)
            Me.column登録番号 = New Global.System.Data.DataColumn("登録番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録番号)
            Me.column更新回数 = New Global.System.Data.DataColumn("更新回数", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column更新回数)
            Me.column登録年月日 = New Global.System.Data.DataColumn("登録年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column登録年月日)
            Me.column有効期限年月日 = New Global.System.Data.DataColumn("有効期限年月日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column有効期限年月日)
            Me.column主たる事務所の所在地 = New Global.System.Data.DataColumn("主たる事務所の所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column主たる事務所の所在地)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.column銀行支店名 = New Global.System.Data.DataColumn("銀行支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行支店名)
            Me.column口座種別 = New Global.System.Data.DataColumn("口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座種別)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.column口座名義フリガナ = New Global.System.Data.DataColumn("口座名義フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義フリガナ)
            Me.columnメール署名 = New Global.System.Data.DataColumn("メール署名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnメール署名)
            Me.column画像フォルダパス = New Global.System.Data.DataColumn("画像フォルダパス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス)
            Me.column画像フォルダパス２ = New Global.System.Data.DataColumn("画像フォルダパス２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス２)
            Me.column画像フォルダパス３ = New Global.System.Data.DataColumn("画像フォルダパス３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス３)
            Me.column画像フォルダパス４ = New Global.System.Data.DataColumn("画像フォルダパス４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像フォルダパス４)
            Me.columnＰＤＦフォルダパス = New Global.System.Data.DataColumn("ＰＤＦフォルダパス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnＰＤＦフォルダパス)
            Me.column宅地建物取引業保証協会の名称及び所在地 = New Global.System.Data.DataColumn("宅地建物取引業保証協会の名称及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column宅地建物取引業保証協会の名称及び所在地)
            Me.column所属地方本部の名前及び所在地 = New Global.System.Data.DataColumn("所属地方本部の名前及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column所属地方本部の名前及び所在地)
            Me.column弁済業務保証金の供託所及び所在地 = New Global.System.Data.DataColumn("弁済業務保証金の供託所及び所在地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column弁済業務保証金の供託所及び所在地)
            Me.columnブラウザコード = New Global.System.Data.DataColumn("ブラウザコード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnブラウザコード)
            Me.column接続文字列 = New Global.System.Data.DataColumn("接続文字列", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column接続文字列)
            Me.column全面表示 = New Global.System.Data.DataColumn("全面表示", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column全面表示)
            Me.columnプロダクトキー = New Global.System.Data.DataColumn("プロダクトキー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnプロダクトキー)
            Me.columnSSMSパス = New Global.System.Data.DataColumn("SSMSパス", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSMSパス)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column会社名}, true))
            Me.column会社名.AllowDBNull = false
            Me.column会社名.Unique = true
            Me.column会社名.MaxLength = 50
            Me.column郵便番号.MaxLength = 8
            Me.column住所１.MaxLength = 50
            Me.column住所２.MaxLength = 50
            Me.column代表者氏名.MaxLength = 50
            Me.column電話番号.MaxLength = 12
            Me.columnＦＡＸ.MaxLength = 12
            Me._columnＥ_Ｍａｉｌ.MaxLength = 50
            Me.column都道府県.MaxLength = 50
            Me.column管轄.MaxLength = 50
            Me.column登録番号.MaxLength = 50
            Me.column更新回数.MaxLength = 50
            Me.column主たる事務所の所在地.MaxLength = 255
            Me.column銀行名.MaxLength = 50
            Me.column銀行支店名.MaxLength = 50
            Me.column口座種別.MaxLength = 50
            Me.column口座番号.MaxLength = 10
            Me.column口座名義.MaxLength = 50
            Me.column口座名義フリガナ.MaxLength = 50
            Me.columnメール署名.MaxLength = 255
            Me.column画像フォルダパス.MaxLength = 255
            Me.column画像フォルダパス２.MaxLength = 255
            Me.column画像フォルダパス３.MaxLength = 255
            Me.column画像フォルダパス４.MaxLength = 255
            Me.columnＰＤＦフォルダパス.MaxLength = 255
            Me.column宅地建物取引業保証協会の名称及び所在地.MaxLength = 255
            Me.column所属地方本部の名前及び所在地.MaxLength = 255
            Me.column弁済業務保証金の供託所及び所在地.MaxLength = 255
            Me.columnブラウザコード.MaxLength = 1073741823
            Me.column接続文字列.MaxLength = 1073741823
            Me.columnプロダクトキー.MaxLength = 50
            Me.columnSSMSパス.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT会社情報Row() As T会社情報Row
            Return CType(Me.NewRow,T会社情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T会社情報Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T会社情報Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T会社情報RowChangedEvent) Is Nothing) Then
                RaiseEvent T会社情報RowChanged(Me, New T会社情報RowChangeEvent(CType(e.Row,T会社情報Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T会社情報RowChangingEvent) Is Nothing) Then
                RaiseEvent T会社情報RowChanging(Me, New T会社情報RowChangeEvent(CType(e.Row,T会社情報Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T会社情報RowDeletedEvent) Is Nothing) Then
                RaiseEvent T会社情報RowDeleted(Me, New T会社情報RowChangeEvent(CType(e.Row,T会社情報Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T会社情報RowDeletingEvent) Is Nothing) Then
                RaiseEvent T会社情報RowDeleting(Me, New T会社情報RowChangeEvent(CType(e.Row,T会社情報Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT会社情報Row(ByVal row As T会社情報Row)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "T会社情報DataTable"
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
    Partial Public Class T物件台帳DataTable
        Inherits Global.System.Data.TypedTableBase(Of T物件台帳Row)
        
        Private column連番 As Global.System.Data.DataColumn
        
        Private column物件コード As Global.System.Data.DataColumn
        
        Private column物件名称 As Global.System.Data.DataColumn
        
        Private column物件名称フリガナ As Global.System.Data.DataColumn
        
        Private column指定場所 As Global.System.Data.DataColumn
        
        Private columnグループコード As Global.System.Data.DataColumn
        
        Private column貸主コード As Global.System.Data.DataColumn
        
        Private column借主コード As Global.System.Data.DataColumn
        
        Private column担当者コード As Global.System.Data.DataColumn
        
        Private column間取りコード As Global.System.Data.DataColumn
        
        Private column構造コード As Global.System.Data.DataColumn
        
        Private column占有面積 As Global.System.Data.DataColumn
        
        Private column方角 As Global.System.Data.DataColumn
        
        Private column建築年 As Global.System.Data.DataColumn
        
        Private column階建て As Global.System.Data.DataColumn
        
        Private column階 As Global.System.Data.DataColumn
        
        Private column賃料 As Global.System.Data.DataColumn
        
        Private column共益費の有無 As Global.System.Data.DataColumn
        
        Private column共益費の金額 As Global.System.Data.DataColumn
        
        Private column礼金の有無 As Global.System.Data.DataColumn
        
        Private column礼金の金額 As Global.System.Data.DataColumn
        
        Private column敷金の有無 As Global.System.Data.DataColumn
        
        Private column敷金の金額 As Global.System.Data.DataColumn
        
        Private column更新料の有無 As Global.System.Data.DataColumn
        
        Private column更新料の金額 As Global.System.Data.DataColumn
        
        Private columnその他の有無 As Global.System.Data.DataColumn
        
        Private columnその他の金額 As Global.System.Data.DataColumn
        
        Private columnその他項目 As Global.System.Data.DataColumn
        
        Private column駐車場の有無 As Global.System.Data.DataColumn
        
        Private column駐車場の金額 As Global.System.Data.DataColumn
        
        Private column業者管理の有無 As Global.System.Data.DataColumn
        
        Private column即時入居 As Global.System.Data.DataColumn
        
        Private column入居可能年月日 As Global.System.Data.DataColumn
        
        Private column法人個人 As Global.System.Data.DataColumn
        
        Private column摘要 As Global.System.Data.DataColumn
        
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
        
        Private column入居者コード As Global.System.Data.DataColumn
        
        Private column保証人コード As Global.System.Data.DataColumn
        
        Private column礼金の月数 As Global.System.Data.DataColumn
        
        Private column敷金の月数 As Global.System.Data.DataColumn
        
        Private column更新料の月数 As Global.System.Data.DataColumn
        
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
        
        Private column入居年月日 As Global.System.Data.DataColumn
        
        Private column更新年月日 As Global.System.Data.DataColumn
        
        Private column退去年月日 As Global.System.Data.DataColumn
        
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
        
        Private column管理の委託先 As Global.System.Data.DataColumn
        
        Private column管理の委託先郵便番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先住所１ As Global.System.Data.DataColumn
        
        Private column管理の委託先住所２ As Global.System.Data.DataColumn
        
        Private column管理の委託先電話番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先担当者氏名 As Global.System.Data.DataColumn
        
        Private column住居種類 As Global.System.Data.DataColumn
        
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
        
        Private column建物の形状および構造 As Global.System.Data.DataColumn
        
        Private column主要構造部内外装の仕上げ As Global.System.Data.DataColumn
        
        Private column設備の設置および構造 As Global.System.Data.DataColumn
        
        Private column設備備考 As Global.System.Data.DataColumn
        
        Private column保全措置を講ずるかどうか As Global.System.Data.DataColumn
        
        Private column保全措置を行う機関 As Global.System.Data.DataColumn
        
        Private column金銭貸借のあっせんの有無 As Global.System.Data.DataColumn
        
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
        
        Private columnその他備付家具テキスト As Global.System.Data.DataColumn
        
        Private columnその他備付家具チェック As Global.System.Data.DataColumn
        
        Private column下駄箱チェック As Global.System.Data.DataColumn
        
        Private columnクローゼットチェック As Global.System.Data.DataColumn
        
        Private column冷蔵庫チェック As Global.System.Data.DataColumn
        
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
        
        Private column設備その他１テキスト As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T物件台帳"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
