Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q担当者予定表DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q担当者予定表Row)
        
        Private column明細コード As Global.System.Data.DataColumn
        
        Private column担当者コード As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column日付 As Global.System.Data.DataColumn
        
        Private column予定 As Global.System.Data.DataColumn
        
        Private column実績 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者予定表RowChanging As Q担当者予定表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者予定表RowChanged As Q担当者予定表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者予定表RowDeleting As Q担当者予定表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者予定表RowDeleted As Q担当者予定表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column明細コード = New Global.System.Data.DataColumn("明細コード", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細コード)
            Me.column担当者コード = New Global.System.Data.DataColumn("担当者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者コード)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column日付 = New Global.System.Data.DataColumn("日付", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日付)
            Me.column予定 = New Global.System.Data.DataColumn("予定", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column予定)
            Me.column実績 = New Global.System.Data.DataColumn("実績", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実績)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column明細コード}, true))
            Me.column明細コード.AllowDBNull = false
            Me.column明細コード.Unique = true
            Me.column担当者コード.MaxLength = 255
            Me.column担当者名.MaxLength = 50
            Me.column予定.MaxLength = 1073741823
            Me.column実績.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ担当者予定表Row() As Q担当者予定表Row
            Return CType(Me.NewRow,Q担当者予定表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q担当者予定表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q担当者予定表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q担当者予定表RowChangedEvent) Is Nothing) Then
                RaiseEvent Q担当者予定表RowChanged(Me, New Q担当者予定表RowChangeEvent(CType(e.Row,Q担当者予定表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q担当者予定表RowChangingEvent) Is Nothing) Then
                RaiseEvent Q担当者予定表RowChanging(Me, New Q担当者予定表RowChangeEvent(CType(e.Row,Q担当者予定表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q担当者予定表RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q担当者予定表RowDeleted(Me, New Q担当者予定表RowChangeEvent(CType(e.Row,Q担当者予定表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q担当者予定表RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q担当者予定表RowDeleting(Me, New Q担当者予定表RowChangeEvent(CType(e.Row,Q担当者予定表Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ担当者予定表Row(ByVal row As Q担当者予定表Row)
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
            attribute2.FixedValue = "Q担当者予定表DataTable"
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
    Partial Public Class Q設備レポートDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q設備レポートRow)
        
        Private column物件コード As Global.System.Data.DataColumn
        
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q設備レポートRowChanging As Q設備レポートRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q設備レポートRowChanged As Q設備レポートRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q設備レポートRowDeleting As Q設備レポートRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q設備レポートRowDeleted As Q設備レポートRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q設備レポート"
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
        Public ReadOnly Property 設備１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１４Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１４
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２５Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２５
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２６Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２６
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２７Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２７
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２８Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２８
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２９Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２９
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備３０Column() As Global.System.Data.DataColumn
            Get
                Return Me.column設備３０
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備２チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備２チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備３チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備３チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備４チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備４チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備５チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備５チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備６チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備６チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備７チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備７チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備８チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備８チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備９チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備９チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１０チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１０チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１１チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１１チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１２チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１２チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１３チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１３チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１４チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１４チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１５チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１５チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１６チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１６チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１７チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１７チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１８チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１８チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備１９チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備１９チェック
            End Get
        End Property
        
    End Class
    
End Class
