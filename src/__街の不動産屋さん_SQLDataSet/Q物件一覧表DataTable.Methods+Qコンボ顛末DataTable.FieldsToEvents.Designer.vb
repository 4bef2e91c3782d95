Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件一覧表DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件一覧表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column物件コード)
            Me.column物件名称 = New Global.System.Data.DataColumn("物件名称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column物件名称)
            Me.column指定場所 = New Global.System.Data.DataColumn("指定場所", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column指定場所)
            Me.column種類 = New Global.System.Data.DataColumn("種類", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column種類)
            Me.column賃料 = New Global.System.Data.DataColumn("賃料", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column賃料)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column担当者名)
            Me.column市区町村名 = New Global.System.Data.DataColumn("市区町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column市区町村名)
            Me.column丁目 = New Global.System.Data.DataColumn("丁目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column丁目)
            Me.column番地 = New Global.System.Data.DataColumn("番地", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column番地)
            Me.column間取り名 = New Global.System.Data.DataColumn("間取り名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column間取り名)
            Me.column構造名 = New Global.System.Data.DataColumn("構造名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column構造名)
            Me.column鉄道名 = New Global.System.Data.DataColumn("鉄道名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column鉄道名)
            Me.column占有面積 = New Global.System.Data.DataColumn("占有面積", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column占有面積)
            Me.column未定既定 = New Global.System.Data.DataColumn("未定既定", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column未定既定)
            Me.column入居有無 = New Global.System.Data.DataColumn("入居有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column入居有無)
            Me.column駅名 = New Global.System.Data.DataColumn("駅名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column駅名)
            Me.column設備１ = New Global.System.Data.DataColumn("設備１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１)
            Me.column設備２ = New Global.System.Data.DataColumn("設備２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２)
            Me.column設備３ = New Global.System.Data.DataColumn("設備３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備３)
            Me.column設備４ = New Global.System.Data.DataColumn("設備４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備４)
            Me.column設備５ = New Global.System.Data.DataColumn("設備５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備５)
            Me.column設備６ = New Global.System.Data.DataColumn("設備６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備６)
            Me.column設備７ = New Global.System.Data.DataColumn("設備７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備７)
            Me.column設備８ = New Global.System.Data.DataColumn("設備８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備８)
            Me.column設備９ = New Global.System.Data.DataColumn("設備９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備９)
            Me.column設備１０ = New Global.System.Data.DataColumn("設備１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１０)
            Me.column設備１１ = New Global.System.Data.DataColumn("設備１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１１)
            Me.column設備１２ = New Global.System.Data.DataColumn("設備１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１２)
            Me.column設備１３ = New Global.System.Data.DataColumn("設備１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１３)
            Me.column設備１４ = New Global.System.Data.DataColumn("設備１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１４)
            Me.column設備１５ = New Global.System.Data.DataColumn("設備１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１５)
            Me.column設備１６ = New Global.System.Data.DataColumn("設備１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１６)
            Me.column設備１７ = New Global.System.Data.DataColumn("設備１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１７)
            Me.column設備１８ = New Global.System.Data.DataColumn("設備１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１８)
            Me.column設備１９ = New Global.System.Data.DataColumn("設備１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１９)
            Me.column設備２０ = New Global.System.Data.DataColumn("設備２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２０)
            Me.column設備２１ = New Global.System.Data.DataColumn("設備２１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２１)
            Me.column設備２２ = New Global.System.Data.DataColumn("設備２２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２２)
            Me.column設備２３ = New Global.System.Data.DataColumn("設備２３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２３)
            Me.column設備２４ = New Global.System.Data.DataColumn("設備２４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２４)
            Me.column設備２５ = New Global.System.Data.DataColumn("設備２５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２５)
            Me.column設備２６ = New Global.System.Data.DataColumn("設備２６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２６)
            Me.column設備２７ = New Global.System.Data.DataColumn("設備２７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２７)
            Me.column設備２８ = New Global.System.Data.DataColumn("設備２８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２８)
            Me.column設備２９ = New Global.System.Data.DataColumn("設備２９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２９)
            Me.column設備３０ = New Global.System.Data.DataColumn("設備３０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備３０)
            Me.column設備１チェック = New Global.System.Data.DataColumn("設備１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１チェック)
            Me.column設備２チェック = New Global.System.Data.DataColumn("設備２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２チェック)
            Me.column設備３チェック = New Global.System.Data.DataColumn("設備３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備３チェック)
            Me.column設備４チェック = New Global.System.Data.DataColumn("設備４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備４チェック)
            Me.column設備５チェック = New Global.System.Data.DataColumn("設備５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備５チェック)
            Me.column設備６チェック = New Global.System.Data.DataColumn("設備６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備６チェック)
            Me.column設備７チェック = New Global.System.Data.DataColumn("設備７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備７チェック)
            Me.column設備８チェック = New Global.System.Data.DataColumn("設備８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備８チェック)
            Me.column設備９チェック = New Global.System.Data.DataColumn("設備９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備９チェック)
            Me.column設備１０チェック = New Global.System.Data.DataColumn("設備１０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１０チェック)
            Me.column設備１１チェック = New Global.System.Data.DataColumn("設備１１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１１チェック)
            Me.column設備１２チェック = New Global.System.Data.DataColumn("設備１２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１２チェック)
            Me.column設備１３チェック = New Global.System.Data.DataColumn("設備１３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１３チェック)
            Me.column設備１４チェック = New Global.System.Data.DataColumn("設備１４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１４チェック)
            Me.column設備１５チェック = New Global.System.Data.DataColumn("設備１５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１５チェック)
            Me.column設備１６チェック = New Global.System.Data.DataColumn("設備１６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１６チェック)
            Me.column設備１７チェック = New Global.System.Data.DataColumn("設備１７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１７チェック)
            Me.column設備１８チェック = New Global.System.Data.DataColumn("設備１８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１８チェック)
            Me.column設備１９チェック = New Global.System.Data.DataColumn("設備１９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備１９チェック)
            Me.column設備２０チェック = New Global.System.Data.DataColumn("設備２０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２０チェック)
            Me.column設備２１チェック = New Global.System.Data.DataColumn("設備２１チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２１チェック)
            Me.column設備２２チェック = New Global.System.Data.DataColumn("設備２２チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２２チェック)
            Me.column設備２３チェック = New Global.System.Data.DataColumn("設備２３チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２３チェック)
            Me.column設備２４チェック = New Global.System.Data.DataColumn("設備２４チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２４チェック)
            Me.column設備２５チェック = New Global.System.Data.DataColumn("設備２５チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２５チェック)
            Me.column設備２６チェック = New Global.System.Data.DataColumn("設備２６チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２６チェック)
            Me.column設備２７チェック = New Global.System.Data.DataColumn("設備２７チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２７チェック)
            Me.column設備２８チェック = New Global.System.Data.DataColumn("設備２８チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２８チェック)
            Me.column設備２９チェック = New Global.System.Data.DataColumn("設備２９チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備２９チェック)
            Me.column設備３０チェック = New Global.System.Data.DataColumn("設備３０チェック", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.column設備３０チェック)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column物件コード}, true))
            Me.column物件コード.AllowDBNull = false
            Me.column物件コード.Unique = true
            Me.column物件コード.MaxLength = 5
            Me.column物件名称.MaxLength = 255
            Me.column指定場所.MaxLength = 50
            Me.column種類.MaxLength = 5
            Me.column担当者名.MaxLength = 50
            Me.column市区町村名.MaxLength = 255
            Me.column丁目.MaxLength = 50
            Me.column番地.MaxLength = 50
            Me.column間取り名.MaxLength = 50
            Me.column構造名.MaxLength = 50
            Me.column鉄道名.MaxLength = 50
            Me.column入居有無.MaxLength = 2
            Me.column駅名.MaxLength = 255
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ物件一覧表Row() As Q物件一覧表Row
            Return CType(Me.NewRow,Q物件一覧表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q物件一覧表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q物件一覧表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q物件一覧表RowChanged(Me, New Q物件一覧表RowChangeEvent(CType(e.Row,Q物件一覧表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q物件一覧表RowChanging(Me, New Q物件一覧表RowChangeEvent(CType(e.Row,Q物件一覧表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q物件一覧表RowDeleted(Me, New Q物件一覧表RowChangeEvent(CType(e.Row,Q物件一覧表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q物件一覧表RowDeleting(Me, New Q物件一覧表RowChangeEvent(CType(e.Row,Q物件一覧表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ物件一覧表Row(ByVal row As Q物件一覧表Row)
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
            attribute2.FixedValue = "Q物件一覧表DataTable"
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
    Partial Public Class Qコンボ顛末DataTable
        Inherits Global.System.Data.TypedTableBase(Of Qコンボ顛末Row)
        
        Private column顛末 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Qコンボ顛末"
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
        Public ReadOnly Property 顛末Column() As Global.System.Data.DataColumn
            Get
                Return Me.column顛末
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Qコンボ顛末Row
            Get
                Return CType(Me.Rows(index),Qコンボ顛末Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Qコンボ顛末RowChanging As Qコンボ顛末RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Qコンボ顛末RowChanged As Qコンボ顛末RowChangeEventHandler
        
    End Class
    
End Class
