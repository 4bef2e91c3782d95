Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T入居者DataTable
        Inherits Global.System.Data.TypedTableBase(Of T入居者Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T入居者RowDeleting As T入居者RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T入居者RowDeleted As T入居者RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT入居者Row(ByVal row As T入居者Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT入居者Row(ByVal parentT物件情報RowByT物件情報_T入居者 As T物件情報Row, ByVal 入居者名 As String, ByVal 入居者フリガナ As String, ByVal 入居者敬称 As String, ByVal 入居者郵便番号 As String, ByVal 入居者住所１ As String, ByVal 入居者住所２ As String, ByVal 入居者電話番号１ As String, ByVal 入居者電話番号２ As String, ByVal 入居者勤務先名 As String, ByVal 入居者勤務先郵便番号 As String, ByVal 入居者勤務先住所１ As String, ByVal 入居者勤務先住所２ As String, ByVal 入居者勤務先電話番号 As String, ByVal 入居者摘要 As String, ByVal 入居者旧郵便番号 As String, ByVal 入居者旧住所１ As String, ByVal 入居者旧住所２ As String, ByVal 入力日 As Date) As T入居者Row
            Dim rowT入居者Row As T入居者Row = CType(Me.NewRow,T入居者Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 入居者名, 入居者フリガナ, 入居者敬称, 入居者郵便番号, 入居者住所１, 入居者住所２, 入居者電話番号１, 入居者電話番号２, 入居者勤務先名, 入居者勤務先郵便番号, 入居者勤務先住所１, 入居者勤務先住所２, 入居者勤務先電話番号, 入居者摘要, 入居者旧郵便番号, 入居者旧住所１, 入居者旧住所２, 入力日}
            If (Not (parentT物件情報RowByT物件情報_T入居者) Is Nothing) Then
                columnValuesArray(0) = parentT物件情報RowByT物件情報_T入居者(56)
            End If
            rowT入居者Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT入居者Row)
            Return rowT入居者Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy入居者コード(ByVal 入居者コード As String) As T入居者Row
            Return CType(Me.Rows.Find(New Object() {入居者コード}),T入居者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T入居者DataTable = CType(MyBase.Clone,T入居者DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T入居者DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column入居者コード = MyBase.Columns("入居者コード")
            Me.column入居者名 = MyBase.Columns("入居者名")
            Me.column入居者フリガナ = MyBase.Columns("入居者フリガナ")
            Me.column入居者敬称 = MyBase.Columns("入居者敬称")
            Me.column入居者郵便番号 = MyBase.Columns("入居者郵便番号")
            Me.column入居者住所１ = MyBase.Columns("入居者住所１")
            Me.column入居者住所２ = MyBase.Columns("入居者住所２")
            Me.column入居者電話番号１ = MyBase.Columns("入居者電話番号１")
            Me.column入居者電話番号２ = MyBase.Columns("入居者電話番号２")
            Me.column入居者勤務先名 = MyBase.Columns("入居者勤務先名")
            Me.column入居者勤務先郵便番号 = MyBase.Columns("入居者勤務先郵便番号")
            Me.column入居者勤務先住所１ = MyBase.Columns("入居者勤務先住所１")
            Me.column入居者勤務先住所２ = MyBase.Columns("入居者勤務先住所２")
            Me.column入居者勤務先電話番号 = MyBase.Columns("入居者勤務先電話番号")
            Me.column入居者摘要 = MyBase.Columns("入居者摘要")
            Me.column入居者旧郵便番号 = MyBase.Columns("入居者旧郵便番号")
            Me.column入居者旧住所１ = MyBase.Columns("入居者旧住所１")
            Me.column入居者旧住所２ = MyBase.Columns("入居者旧住所２")
            Me.column入力日 = MyBase.Columns("入力日")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column入居者コード = New Global.System.Data.DataColumn("入居者コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者コード)
            Me.column入居者名 = New Global.System.Data.DataColumn("入居者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者名)
            Me.column入居者フリガナ = New Global.System.Data.DataColumn("入居者フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者フリガナ)
            Me.column入居者敬称 = New Global.System.Data.DataColumn("入居者敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者敬称)
            Me.column入居者郵便番号 = New Global.System.Data.DataColumn("入居者郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者郵便番号)
            Me.column入居者住所１ = New Global.System.Data.DataColumn("入居者住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者住所１)
            Me.column入居者住所２ = New Global.System.Data.DataColumn("入居者住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者住所２)
            Me.column入居者電話番号１ = New Global.System.Data.DataColumn("入居者電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者電話番号１)
            Me.column入居者電話番号２ = New Global.System.Data.DataColumn("入居者電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者電話番号２)
            Me.column入居者勤務先名 = New Global.System.Data.DataColumn("入居者勤務先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先名)
            Me.column入居者勤務先郵便番号 = New Global.System.Data.DataColumn("入居者勤務先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先郵便番号)
            Me.column入居者勤務先住所１ = New Global.System.Data.DataColumn("入居者勤務先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先住所１)
            Me.column入居者勤務先住所２ = New Global.System.Data.DataColumn("入居者勤務先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先住所２)
            Me.column入居者勤務先電話番号 = New Global.System.Data.DataColumn("入居者勤務先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者勤務先電話番号)
            Me.column入居者摘要 = New Global.System.Data.DataColumn("入居者摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者摘要)
            Me.column入居者旧郵便番号 = New Global.System.Data.DataColumn("入居者旧郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧郵便番号)
            Me.column入居者旧住所１ = New Global.System.Data.DataColumn("入居者旧住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧住所１)
            Me.column入居者旧住所２ = New Global.System.Data.DataColumn("入居者旧住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者旧住所２)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column入居者コード}, true))
            Me.column入居者コード.AllowDBNull = false
            Me.column入居者コード.Unique = true
            Me.column入居者コード.MaxLength = 5
            Me.column入居者名.MaxLength = 50
            Me.column入居者フリガナ.MaxLength = 50
            Me.column入居者敬称.MaxLength = 50
            Me.column入居者郵便番号.MaxLength = 8
            Me.column入居者住所１.MaxLength = 50
            Me.column入居者住所２.MaxLength = 50
            Me.column入居者電話番号１.MaxLength = 12
            Me.column入居者電話番号２.MaxLength = 13
            Me.column入居者勤務先名.MaxLength = 50
            Me.column入居者勤務先郵便番号.MaxLength = 50
            Me.column入居者勤務先住所１.MaxLength = 50
            Me.column入居者勤務先住所２.MaxLength = 50
            Me.column入居者勤務先電話番号.MaxLength = 12
            Me.column入居者摘要.MaxLength = 1073741823
            Me.column入居者旧郵便番号.MaxLength = 255
            Me.column入居者旧住所１.MaxLength = 50
            Me.column入居者旧住所２.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT入居者Row() As T入居者Row
            Return CType(Me.NewRow,T入居者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T入居者Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T入居者Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T入居者RowChangedEvent) Is Nothing) Then
                RaiseEvent T入居者RowChanged(Me, New T入居者RowChangeEvent(CType(e.Row,T入居者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T入居者RowChangingEvent) Is Nothing) Then
                RaiseEvent T入居者RowChanging(Me, New T入居者RowChangeEvent(CType(e.Row,T入居者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T入居者RowDeletedEvent) Is Nothing) Then
                RaiseEvent T入居者RowDeleted(Me, New T入居者RowChangeEvent(CType(e.Row,T入居者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T入居者RowDeletingEvent) Is Nothing) Then
                RaiseEvent T入居者RowDeleting(Me, New T入居者RowChangeEvent(CType(e.Row,T入居者Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT入居者Row(ByVal row As T入居者Row)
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
            attribute2.FixedValue = "T入居者DataTable"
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
    Partial Public Class T保証人DataTable
        Inherits Global.System.Data.TypedTableBase(Of T保証人Row)
        
        Private column保証人コード As Global.System.Data.DataColumn
        
        Private column保証人名 As Global.System.Data.DataColumn
        
        Private column保証人フリガナ As Global.System.Data.DataColumn
        
        Private column保証人敬称 As Global.System.Data.DataColumn
        
        Private column保証人郵便番号 As Global.System.Data.DataColumn
        
        Private column保証人住所１ As Global.System.Data.DataColumn
        
        Private column保証人住所２ As Global.System.Data.DataColumn
        
        Private column保証人電話番号１ As Global.System.Data.DataColumn
        
        Private column保証人電話番号２ As Global.System.Data.DataColumn
        
        Private column保証人勤務先名 As Global.System.Data.DataColumn
        
        Private column保証人勤務先郵便番号 As Global.System.Data.DataColumn
        
        Private column保証人勤務先住所１ As Global.System.Data.DataColumn
        
        Private column保証人勤務先住所２ As Global.System.Data.DataColumn
        
        Private column保証人勤務先電話番号 As Global.System.Data.DataColumn
        
        Private column保証人摘要 As Global.System.Data.DataColumn
        
        Private column入力日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T保証人"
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
        Public ReadOnly Property 保証人コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人敬称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人敬称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人電話番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人電話番号１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人電話番号２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人電話番号２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人勤務先名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人勤務先名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人勤務先郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人勤務先郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人勤務先住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人勤務先住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人勤務先住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人勤務先住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人勤務先電話番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人勤務先電話番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人摘要
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入力日Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入力日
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As T保証人Row
            Get
                Return CType(Me.Rows(index),T保証人Row)
            End Get
        End Property
        
    End Class
    
End Class
