Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T設備項目DataTable
        Inherits Global.System.Data.TypedTableBase(Of T設備項目Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T設備項目RowDeleting As T設備項目RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T設備項目RowDeleted As T設備項目RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT設備項目Row(ByVal row As T設備項目Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT設備項目Row(ByVal 設備１ As String, ByVal 設備２ As String, ByVal 設備３ As String, ByVal 設備４ As String, ByVal 設備５ As String, ByVal 設備６ As String, ByVal 設備７ As String, ByVal 設備８ As String, ByVal 設備９ As String, ByVal 設備１０ As String, ByVal 設備１１ As String, ByVal 設備１２ As String, ByVal 設備１３ As String, ByVal 設備１４ As String, ByVal 設備１５ As String, ByVal 設備１６ As String, ByVal 設備１７ As String, ByVal 設備１８ As String, ByVal 設備１９ As String, ByVal 設備２０ As String, ByVal 設備２１ As String, ByVal 設備２２ As String, ByVal 設備２３ As String, ByVal 設備２４ As String, ByVal 設備２５ As String, ByVal 設備２６ As String, ByVal 設備２７ As String, ByVal 設備２８ As String, ByVal 設備２９ As String, ByVal 設備３０ As String) As T設備項目Row
            Dim rowT設備項目Row As T設備項目Row = CType(Me.NewRow,T設備項目Row)
            Dim columnValuesArray() As Object = New Object() {設備１, 設備２, 設備３, 設備４, 設備５, 設備６, 設備７, 設備８, 設備９, 設備１０, 設備１１, 設備１２, 設備１３, 設備１４, 設備１５, 設備１６, 設備１７, 設備１８, 設備１９, 設備２０, 設備２１, 設備２２, 設備２３, 設備２４, 設備２５, 設備２６, 設備２７, 設備２８, 設備２９, 設備３０}
            rowT設備項目Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT設備項目Row)
            Return rowT設備項目Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy設備１(ByVal 設備１ As String) As T設備項目Row
            Return CType(Me.Rows.Find(New Object() {設備１}),T設備項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T設備項目DataTable = CType(MyBase.Clone,T設備項目DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T設備項目DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column設備１ = MyBase.Columns("設備１")
            Me.column設備２ = MyBase.Columns("設備２")
            Me.column設備３ = MyBase.Columns("設備３")
            Me.column設備４ = MyBase.Columns("設備４")
            Me.column設備５ = MyBase.Columns("設備５")
            Me.column設備６ = MyBase.Columns("設備６")
            Me.column設備７ = MyBase.Columns("設備７")
            Me.column設備８ = MyBase.Columns("設備８")
            Me.column設備９ = MyBase.Columns("設備９")
            Me.column設備１０ = MyBase.Columns("設備１０")
            Me.column設備１１ = MyBase.Columns("設備１１")
            Me.column設備１２ = MyBase.Columns("設備１２")
            Me.column設備１３ = MyBase.Columns("設備１３")
            Me.column設備１４ = MyBase.Columns("設備１４")
            Me.column設備１５ = MyBase.Columns("設備１５")
            Me.column設備１６ = MyBase.Columns("設備１６")
            Me.column設備１７ = MyBase.Columns("設備１７")
            Me.column設備１８ = MyBase.Columns("設備１８")
            Me.column設備１９ = MyBase.Columns("設備１９")
            Me.column設備２０ = MyBase.Columns("設備２０")
            Me.column設備２１ = MyBase.Columns("設備２１")
            Me.column設備２２ = MyBase.Columns("設備２２")
            Me.column設備２３ = MyBase.Columns("設備２３")
            Me.column設備２４ = MyBase.Columns("設備２４")
            Me.column設備２５ = MyBase.Columns("設備２５")
            Me.column設備２６ = MyBase.Columns("設備２６")
            Me.column設備２７ = MyBase.Columns("設備２７")
            Me.column設備２８ = MyBase.Columns("設備２８")
            Me.column設備２９ = MyBase.Columns("設備２９")
            Me.column設備３０ = MyBase.Columns("設備３０")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column設備１ = New Global.System.Data.DataColumn("設備１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１)
            Me.column設備２ = New Global.System.Data.DataColumn("設備２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２)
            Me.column設備３ = New Global.System.Data.DataColumn("設備３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３)
            Me.column設備４ = New Global.System.Data.DataColumn("設備４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備４)
            Me.column設備５ = New Global.System.Data.DataColumn("設備５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備５)
            Me.column設備６ = New Global.System.Data.DataColumn("設備６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備６)
            Me.column設備７ = New Global.System.Data.DataColumn("設備７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備７)
            Me.column設備８ = New Global.System.Data.DataColumn("設備８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備８)
            Me.column設備９ = New Global.System.Data.DataColumn("設備９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備９)
            Me.column設備１０ = New Global.System.Data.DataColumn("設備１０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１０)
            Me.column設備１１ = New Global.System.Data.DataColumn("設備１１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１１)
            Me.column設備１２ = New Global.System.Data.DataColumn("設備１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１２)
            Me.column設備１３ = New Global.System.Data.DataColumn("設備１３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１３)
            Me.column設備１４ = New Global.System.Data.DataColumn("設備１４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１４)
            Me.column設備１５ = New Global.System.Data.DataColumn("設備１５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１５)
            Me.column設備１６ = New Global.System.Data.DataColumn("設備１６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１６)
            Me.column設備１７ = New Global.System.Data.DataColumn("設備１７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１７)
            Me.column設備１８ = New Global.System.Data.DataColumn("設備１８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１８)
            Me.column設備１９ = New Global.System.Data.DataColumn("設備１９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備１９)
            Me.column設備２０ = New Global.System.Data.DataColumn("設備２０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２０)
            Me.column設備２１ = New Global.System.Data.DataColumn("設備２１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２１)
            Me.column設備２２ = New Global.System.Data.DataColumn("設備２２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２２)
            Me.column設備２３ = New Global.System.Data.DataColumn("設備２３", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２３)
            Me.column設備２４ = New Global.System.Data.DataColumn("設備２４", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２４)
            Me.column設備２５ = New Global.System.Data.DataColumn("設備２５", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２５)
            Me.column設備２６ = New Global.System.Data.DataColumn("設備２６", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２６)
            Me.column設備２７ = New Global.System.Data.DataColumn("設備２７", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２７)
            Me.column設備２８ = New Global.System.Data.DataColumn("設備２８", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２８)
            Me.column設備２９ = New Global.System.Data.DataColumn("設備２９", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備２９)
            Me.column設備３０ = New Global.System.Data.DataColumn("設備３０", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column設備３０)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column設備１}, true))
            Me.column設備１.AllowDBNull = false
            Me.column設備１.Unique = true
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
        Public Function NewT設備項目Row() As T設備項目Row
            Return CType(Me.NewRow,T設備項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T設備項目Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T設備項目Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T設備項目RowChanged(Me, New T設備項目RowChangeEvent(CType(e.Row,T設備項目Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T設備項目RowChanging(Me, New T設備項目RowChangeEvent(CType(e.Row,T設備項目Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T設備項目RowDeleted(Me, New T設備項目RowChangeEvent(CType(e.Row,T設備項目Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T設備項目RowDeleting(Me, New T設備項目RowChangeEvent(CType(e.Row,T設備項目Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT設備項目Row(ByVal row As T設備項目Row)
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
            attribute2.FixedValue = "T設備項目DataTable"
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
    Partial Public Class T鉄道DataTable
        Inherits Global.System.Data.TypedTableBase(Of T鉄道Row)
        
        Private column鉄道コード As Global.System.Data.DataColumn
        
        Private column鉄道名 As Global.System.Data.DataColumn
        
        Private columnフリガナ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T鉄道"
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
        Public ReadOnly Property 鉄道コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column鉄道コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 鉄道名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column鉄道名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnフリガナ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T鉄道Row
            Get
                Return CType(Me.Rows(index),T鉄道Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T鉄道RowChanging As T鉄道RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T鉄道RowChanged As T鉄道RowChangeEventHandler
        
    End Class
    
End Class
