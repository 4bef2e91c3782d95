Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T保証人DataTable
        Inherits Global.System.Data.TypedTableBase(Of T保証人Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T保証人RowChanging As T保証人RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T保証人RowChanged As T保証人RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T保証人RowDeleting As T保証人RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T保証人RowDeleted As T保証人RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT保証人Row(ByVal row As T保証人Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT保証人Row( _
                    ByVal parentT物件情報RowByT物件情報_T保証人 As T物件情報Row,  _
                    ByVal 保証人名 As String,  _
                    ByVal 保証人フリガナ As String,  _
                    ByVal 保証人敬称 As String,  _
                    ByVal 保証人郵便番号 As String,  _
                    ByVal 保証人住所１ As String,  _
                    ByVal 保証人住所２ As String,  _
                    ByVal 保証人電話番号１ As String,  _
                    ByVal 保証人電話番号２ As String,  _
                    ByVal 保証人勤務先名 As String,  _
                    ByVal 保証人勤務先郵便番号 As String,  _
                    ByVal 保証人勤務先住所１ As String,  _
                    ByVal 保証人勤務先住所２ As String,  _
                    ByVal 保証人勤務先電話番号 As String,  _
                    ByVal 保証人摘要 As String,  _
                    ByVal 入力日 As Date) As T保証人Row
            Dim rowT保証人Row As T保証人Row = CType(Me.NewRow,T保証人Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, 保証人名, 保証人フリガナ, 保証人敬称, 保証人郵便番号, 保証人住所１, 保証人住所２, 保証人電話番号１, 保証人電話番号２, 保証人勤務先名, 保証人勤務先郵便番号, 保証人勤務先住所１, 保証人勤務先住所２, 保証人勤務先電話番号, 保証人摘要, 入力日}
            If (Not (parentT物件情報RowByT物件情報_T保証人) Is Nothing) Then
                columnValuesArray(0) = parentT物件情報RowByT物件情報_T保証人(57)
            End If
            rowT保証人Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT保証人Row)
            Return rowT保証人Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy保証人コード(ByVal 保証人コード As String) As T保証人Row
            Return CType(Me.Rows.Find(New Object() {保証人コード}),T保証人Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T保証人DataTable = CType(MyBase.Clone,T保証人DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T保証人DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column保証人コード = MyBase.Columns("保証人コード")
            Me.column保証人名 = MyBase.Columns("保証人名")
            Me.column保証人フリガナ = MyBase.Columns("保証人フリガナ")
            Me.column保証人敬称 = MyBase.Columns("保証人敬称")
            Me.column保証人郵便番号 = MyBase.Columns("保証人郵便番号")
            Me.column保証人住所１ = MyBase.Columns("保証人住所１")
            Me.column保証人住所２ = MyBase.Columns("保証人住所２")
            Me.column保証人電話番号１ = MyBase.Columns("保証人電話番号１")
            Me.column保証人電話番号２ = MyBase.Columns("保証人電話番号２")
            Me.column保証人勤務先名 = MyBase.Columns("保証人勤務先名")
            Me.column保証人勤務先郵便番号 = MyBase.Columns("保証人勤務先郵便番号")
            Me.column保証人勤務先住所１ = MyBase.Columns("保証人勤務先住所１")
            Me.column保証人勤務先住所２ = MyBase.Columns("保証人勤務先住所２")
            Me.column保証人勤務先電話番号 = MyBase.Columns("保証人勤務先電話番号")
            Me.column保証人摘要 = MyBase.Columns("保証人摘要")
            Me.column入力日 = MyBase.Columns("入力日")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column保証人コード = New Global.System.Data.DataColumn("保証人コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人コード)
            Me.column保証人名 = New Global.System.Data.DataColumn("保証人名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人名)
            Me.column保証人フリガナ = New Global.System.Data.DataColumn("保証人フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人フリガナ)
            Me.column保証人敬称 = New Global.System.Data.DataColumn("保証人敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人敬称)
            Me.column保証人郵便番号 = New Global.System.Data.DataColumn("保証人郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人郵便番号)
            Me.column保証人住所１ = New Global.System.Data.DataColumn("保証人住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人住所１)
            Me.column保証人住所２ = New Global.System.Data.DataColumn("保証人住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人住所２)
            Me.column保証人電話番号１ = New Global.System.Data.DataColumn("保証人電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人電話番号１)
            Me.column保証人電話番号２ = New Global.System.Data.DataColumn("保証人電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人電話番号２)
            Me.column保証人勤務先名 = New Global.System.Data.DataColumn("保証人勤務先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先名)
            Me.column保証人勤務先郵便番号 = New Global.System.Data.DataColumn("保証人勤務先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先郵便番号)
            Me.column保証人勤務先住所１ = New Global.System.Data.DataColumn("保証人勤務先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先住所１)
            Me.column保証人勤務先住所２ = New Global.System.Data.DataColumn("保証人勤務先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先住所２)
            Me.column保証人勤務先電話番号 = New Global.System.Data.DataColumn("保証人勤務先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先電話番号)
            Me.column保証人摘要 = New Global.System.Data.DataColumn("保証人摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人摘要)
            Me.column入力日 = New Global.System.Data.DataColumn("入力日", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入力日)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column保証人コード}, true))
            Me.column保証人コード.AllowDBNull = false
            Me.column保証人コード.Unique = true
            Me.column保証人コード.MaxLength = 5
            Me.column保証人名.MaxLength = 50
            Me.column保証人フリガナ.MaxLength = 50
            Me.column保証人敬称.MaxLength = 255
            Me.column保証人郵便番号.MaxLength = 8
            Me.column保証人住所１.MaxLength = 255
            Me.column保証人住所２.MaxLength = 255
            Me.column保証人電話番号１.MaxLength = 12
            Me.column保証人電話番号２.MaxLength = 13
            Me.column保証人勤務先名.MaxLength = 50
            Me.column保証人勤務先郵便番号.MaxLength = 50
            Me.column保証人勤務先住所１.MaxLength = 50
            Me.column保証人勤務先住所２.MaxLength = 50
            Me.column保証人勤務先電話番号.MaxLength = 12
            Me.column保証人摘要.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT保証人Row() As T保証人Row
            Return CType(Me.NewRow,T保証人Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T保証人Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T保証人Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T保証人RowChangedEvent) Is Nothing) Then
                RaiseEvent T保証人RowChanged(Me, New T保証人RowChangeEvent(CType(e.Row,T保証人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T保証人RowChangingEvent) Is Nothing) Then
                RaiseEvent T保証人RowChanging(Me, New T保証人RowChangeEvent(CType(e.Row,T保証人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T保証人RowDeletedEvent) Is Nothing) Then
                RaiseEvent T保証人RowDeleted(Me, New T保証人RowChangeEvent(CType(e.Row,T保証人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T保証人RowDeletingEvent) Is Nothing) Then
                RaiseEvent T保証人RowDeleting(Me, New T保証人RowChangeEvent(CType(e.Row,T保証人Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT保証人Row(ByVal row As T保証人Row)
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
            attribute2.FixedValue = "T保証人DataTable"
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
    Partial Public Class T借主DataTable
        Inherits Global.System.Data.TypedTableBase(Of T借主Row)
        
        Private column借主コード As Global.System.Data.DataColumn
        
        Private column借主名 As Global.System.Data.DataColumn
        
        Private column借主フリガナ As Global.System.Data.DataColumn
        
        Private column借主敬称 As Global.System.Data.DataColumn
        
        Private column借主郵便番号 As Global.System.Data.DataColumn
        
        Private columnTenantAddress1 As Global.System.Data.DataColumn
        
        Private columnTenantAddress2 As Global.System.Data.DataColumn
        
        Private columnTenantPhone1 As Global.System.Data.DataColumn
        
        Private columnTenantPhone2 As Global.System.Data.DataColumn
        
        Private columnTenantFax As Global.System.Data.DataColumn
        
        Private columnTenantMail As Global.System.Data.DataColumn
        
        Private column借主担当者 As Global.System.Data.DataColumn
        
        Private column法人個人の別 As Global.System.Data.DataColumn
        
        Private column借主代表者名 As Global.System.Data.DataColumn
        
        Private column借主摘要 As Global.System.Data.DataColumn
        
        Private column車種 As Global.System.Data.DataColumn
        
        Private column車体色 As Global.System.Data.DataColumn
        
        Private column車両ナンバー As Global.System.Data.DataColumn
        
        Private columnImagePath As Global.System.Data.DataColumn
        
        Private column入力日 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T借主"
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
        Public ReadOnly Property 借主コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column借主コード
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
        Public ReadOnly Property 借主フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column借主フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主敬称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借主敬称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借主郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主電話番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主電話番号２Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主ＦＡＸ番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主ＭａｉｌColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenantMail
            End Get
        End Property
        
    End Class
    
End Class
