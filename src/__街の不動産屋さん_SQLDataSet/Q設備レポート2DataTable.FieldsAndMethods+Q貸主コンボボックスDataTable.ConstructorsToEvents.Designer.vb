Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q設備レポート2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q設備レポート2Row)
        
        Private column物件コード As Global.System.Data.DataColumn
        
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
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column設備表示１ = MyBase.Columns("設備表示１")
            Me.column設備表示２ = MyBase.Columns("設備表示２")
            Me.column設備表示３ = MyBase.Columns("設備表示３")
            Me.column設備表示４ = MyBase.Columns("設備表示４")
            Me.column設備表示５ = MyBase.Columns("設備表示５")
            Me.column設備表示６ = MyBase.Columns("設備表示６")
            Me.column設備表示７ = MyBase.Columns("設備表示７")
            Me.column設備表示８ = MyBase.Columns("設備表示８")
            Me.column設備表示９ = MyBase.Columns("設備表示９")
            Me.column設備表示１０ = MyBase.Columns("設備表示１０")
            Me.column設備表示１１ = MyBase.Columns("設備表示１１")
            Me.column設備表示１２ = MyBase.Columns("設備表示１２")
            Me.column設備表示１３ = MyBase.Columns("設備表示１３")
            Me.column設備表示１４ = MyBase.Columns("設備表示１４")
            Me.column設備表示１５ = MyBase.Columns("設備表示１５")
            Me.column設備表示１６ = MyBase.Columns("設備表示１６")
            Me.column設備表示１７ = MyBase.Columns("設備表示１７")
            Me.column設備表示１８ = MyBase.Columns("設備表示１８")
            Me.column設備表示１９ = MyBase.Columns("設備表示１９")
            Me.column設備表示２０ = MyBase.Columns("設備表示２０")
            Me.column設備表示２１ = MyBase.Columns("設備表示２１")
            Me.column設備表示２２ = MyBase.Columns("設備表示２２")
            Me.column設備表示２３ = MyBase.Columns("設備表示２３")
            Me.column設備表示２４ = MyBase.Columns("設備表示２４")
            Me.column設備表示２５ = MyBase.Columns("設備表示２５")
            Me.column設備表示２６ = MyBase.Columns("設備表示２６")
            Me.column設備表示２７ = MyBase.Columns("設備表示２７")
            Me.column設備表示２８ = MyBase.Columns("設備表示２８")
            Me.column設備表示２９ = MyBase.Columns("設備表示２９")
            Me.column設備表示３０ = MyBase.Columns("設備表示３０")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コード)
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
            Me.column設備表示２８ = New Global.System.Data.DataColumn("設備表示２８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２８)
            Me.column設備表示２９ = New Global.System.Data.DataColumn("設備表示２９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示２９)
            Me.column設備表示３０ = New Global.System.Data.DataColumn("設備表示３０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備表示３０)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column物件コード}, true))
            Me.column物件コード.AllowDBNull = false
            Me.column物件コード.Unique = true
            Me.column物件コード.MaxLength = 50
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
            Me.column設備表示２８.ReadOnly = true
            Me.column設備表示２８.MaxLength = 50
            Me.column設備表示２９.ReadOnly = true
            Me.column設備表示２９.MaxLength = 50
            Me.column設備表示３０.ReadOnly = true
            Me.column設備表示３０.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ設備レポート2Row() As Q設備レポート2Row
            Return CType(Me.NewRow,Q設備レポート2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q設備レポート2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q設備レポート2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q設備レポート2RowChanged(Me, New Q設備レポート2RowChangeEvent(CType(e.Row,Q設備レポート2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q設備レポート2RowChanging(Me, New Q設備レポート2RowChangeEvent(CType(e.Row,Q設備レポート2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q設備レポート2RowDeleted(Me, New Q設備レポート2RowChangeEvent(CType(e.Row,Q設備レポート2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q設備レポート2RowDeleting(Me, New Q設備レポート2RowChangeEvent(CType(e.Row,Q設備レポート2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ設備レポート2Row(ByVal row As Q設備レポート2Row)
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
            attribute2.FixedValue = "Q設備レポート2DataTable"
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
    Partial Public Class Q貸主コンボボックスDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q貸主コンボボックスRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q貸主コンボボックス"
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
        Public ReadOnly Property 貸主コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主コード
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q貸主コンボボックスRow
            Get
                Return CType(Me.Rows(index),Q貸主コンボボックスRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主コンボボックスRowChanging As Q貸主コンボボックスRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主コンボボックスRowChanged As Q貸主コンボボックスRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主コンボボックスRowDeleting As Q貸主コンボボックスRowChangeEventHandler
        
    End Class
    
End Class
