Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Tその他コンボDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tその他コンボRow)
        
        Private column連番 As Global.System.Data.DataColumn
        
        Private column持参振込別 As Global.System.Data.DataColumn
        
        Private column入金科目 As Global.System.Data.DataColumn
        
        Private column顛末 As Global.System.Data.DataColumn
        
        Private column銀行名 As Global.System.Data.DataColumn
        
        Private column支店名 As Global.System.Data.DataColumn
        
        Private column口座名義 As Global.System.Data.DataColumn
        
        Private columnフリガナ As Global.System.Data.DataColumn
        
        Private column口座種別 As Global.System.Data.DataColumn
        
        Private column口座番号 As Global.System.Data.DataColumn
        
        Private column保険者 As Global.System.Data.DataColumn
        
        Private column修理業者名 As Global.System.Data.DataColumn
        
        Private column管理の委託先 As Global.System.Data.DataColumn
        
        Private column管理の委託先郵便番号 As Global.System.Data.DataColumn
        
        Private column管理の委託先住所１ As Global.System.Data.DataColumn
        
        Private column管理の委託先住所２ As Global.System.Data.DataColumn
        
        Private column管理の委託先電話番号 As Global.System.Data.DataColumn
        
        Private column共同仲介者商号 As Global.System.Data.DataColumn
        
        Private column共同仲介者代表者氏名 As Global.System.Data.DataColumn
        
        Private column共同仲介者電話番号 As Global.System.Data.DataColumn
        
        Private column入退去時費用 As Global.System.Data.DataColumn
        
        Private column支払費目 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTその他コンボRow(ByVal 持参振込別 As String, ByVal 入金科目 As String, ByVal 顛末 As String, ByVal 銀行名 As String, ByVal 支店名 As String, ByVal 口座名義 As String, ByVal フリガナ As String, ByVal 口座種別 As String, ByVal 口座番号 As String, ByVal 保険者 As String, ByVal 修理業者名 As String, ByVal 管理の委託先 As String, ByVal 管理の委託先郵便番号 As String, ByVal 管理の委託先住所１ As String, ByVal 管理の委託先住所２ As String, ByVal 管理の委託先電話番号 As String, ByVal 共同仲介者商号 As String, ByVal 共同仲介者代表者氏名 As String, ByVal 共同仲介者電話番号 As String, ByVal 入退去時費用 As String, ByVal 支払費目 As String) As Tその他コンボRow
            Dim row As Tその他コンボRow = CType(Me.NewRow,Tその他コンボRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, 持参振込別, 入金科目, 顛末, 銀行名, 支店名, 口座名義, フリガナ, 口座種別, 口座番号, 保険者, 修理業者名, 管理の委託先, 管理の委託先郵便番号, 管理の委託先住所１, 管理の委託先住所２, 管理の委託先電話番号, 共同仲介者商号, 共同仲介者代表者氏名, 共同仲介者電話番号, 入退去時費用, 支払費目}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy連番(ByVal 連番 As Integer) As Tその他コンボRow
            Return CType(Me.Rows.Find(New Object() {連番}),Tその他コンボRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tその他コンボDataTable = CType(MyBase.Clone,Tその他コンボDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tその他コンボDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column連番 = MyBase.Columns("連番")
            Me.column持参振込別 = MyBase.Columns("持参振込別")
            Me.column入金科目 = MyBase.Columns("入金科目")
            Me.column顛末 = MyBase.Columns("顛末")
            Me.column銀行名 = MyBase.Columns("銀行名")
            Me.column支店名 = MyBase.Columns("支店名")
            Me.column口座名義 = MyBase.Columns("口座名義")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column口座種別 = MyBase.Columns("口座種別")
            Me.column口座番号 = MyBase.Columns("口座番号")
            Me.column保険者 = MyBase.Columns("保険者")
            Me.column修理業者名 = MyBase.Columns("修理業者名")
            Me.column管理の委託先 = MyBase.Columns("管理の委託先")
            Me.column管理の委託先郵便番号 = MyBase.Columns("管理の委託先郵便番号")
            Me.column管理の委託先住所１ = MyBase.Columns("管理の委託先住所１")
            Me.column管理の委託先住所２ = MyBase.Columns("管理の委託先住所２")
            Me.column管理の委託先電話番号 = MyBase.Columns("管理の委託先電話番号")
            Me.column共同仲介者商号 = MyBase.Columns("共同仲介者商号")
            Me.column共同仲介者代表者氏名 = MyBase.Columns("共同仲介者代表者氏名")
            Me.column共同仲介者電話番号 = MyBase.Columns("共同仲介者電話番号")
            Me.column入退去時費用 = MyBase.Columns("入退去時費用")
            Me.column支払費目 = MyBase.Columns("支払費目")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column連番 = New Global.System.Data.DataColumn("連番", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column連番)
            Me.column持参振込別 = New Global.System.Data.DataColumn("持参振込別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column持参振込別)
            Me.column入金科目 = New Global.System.Data.DataColumn("入金科目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入金科目)
            Me.column顛末 = New Global.System.Data.DataColumn("顛末", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column顛末)
            Me.column銀行名 = New Global.System.Data.DataColumn("銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column銀行名)
            Me.column支店名 = New Global.System.Data.DataColumn("支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支店名)
            Me.column口座名義 = New Global.System.Data.DataColumn("口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座名義)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column口座種別 = New Global.System.Data.DataColumn("口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座種別)
            Me.column口座番号 = New Global.System.Data.DataColumn("口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column口座番号)
            Me.column保険者 = New Global.System.Data.DataColumn("保険者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保険者)
            Me.column修理業者名 = New Global.System.Data.DataColumn("修理業者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column修理業者名)
            Me.column管理の委託先 = New Global.System.Data.DataColumn("管理の委託先", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先)
            Me.column管理の委託先郵便番号 = New Global.System.Data.DataColumn("管理の委託先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先郵便番号)
            Me.column管理の委託先住所１ = New Global.System.Data.DataColumn("管理の委託先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先住所１)
            Me.column管理の委託先住所２ = New Global.System.Data.DataColumn("管理の委託先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先住所２)
            Me.column管理の委託先電話番号 = New Global.System.Data.DataColumn("管理の委託先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column管理の委託先電話番号)
            Me.column共同仲介者商号 = New Global.System.Data.DataColumn("共同仲介者商号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者商号)
            Me.column共同仲介者代表者氏名 = New Global.System.Data.DataColumn("共同仲介者代表者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者代表者氏名)
            Me.column共同仲介者電話番号 = New Global.System.Data.DataColumn("共同仲介者電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column共同仲介者電話番号)
            Me.column入退去時費用 = New Global.System.Data.DataColumn("入退去時費用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入退去時費用)
            Me.column支払費目 = New Global.System.Data.DataColumn("支払費目", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支払費目)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column連番}, true))
            Me.column連番.AutoIncrement = true
            Me.column連番.AutoIncrementSeed = -1
            Me.column連番.AutoIncrementStep = -1
            Me.column連番.AllowDBNull = false
            Me.column連番.ReadOnly = true
            Me.column連番.Unique = true
            Me.column持参振込別.MaxLength = 50
            Me.column入金科目.MaxLength = 50
            Me.column顛末.MaxLength = 50
            Me.column銀行名.MaxLength = 50
            Me.column支店名.MaxLength = 50
            Me.column口座名義.MaxLength = 50
            Me.columnフリガナ.MaxLength = 50
            Me.column口座種別.MaxLength = 50
            Me.column口座番号.MaxLength = 7
            Me.column保険者.MaxLength = 50
            Me.column修理業者名.MaxLength = 50
            Me.column管理の委託先.MaxLength = 50
            Me.column管理の委託先郵便番号.MaxLength = 8
            Me.column管理の委託先住所１.MaxLength = 50
            Me.column管理の委託先住所２.MaxLength = 50
            Me.column管理の委託先電話番号.MaxLength = 50
            Me.column共同仲介者商号.MaxLength = 50
            Me.column共同仲介者代表者氏名.MaxLength = 50
            Me.column共同仲介者電話番号.MaxLength = 13
            Me.column入退去時費用.MaxLength = 50
            Me.column支払費目.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTその他コンボRow() As Tその他コンボRow
            Return CType(Me.NewRow,Tその他コンボRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tその他コンボRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tその他コンボRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tその他コンボRowChanged(Me, New Tその他コンボRowChangeEvent(CType(e.Row,Tその他コンボRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tその他コンボRowChanging(Me, New Tその他コンボRowChangeEvent(CType(e.Row,Tその他コンボRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tその他コンボRowDeleted(Me, New Tその他コンボRowChangeEvent(CType(e.Row,Tその他コンボRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tその他コンボRowDeleting(Me, New Tその他コンボRowChangeEvent(CType(e.Row,Tその他コンボRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTその他コンボRow(ByVal row As Tその他コンボRow)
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
            attribute2.FixedValue = "Tその他コンボDataTable"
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
    Partial Public Class Qコンボ支払費目DataTable
        Inherits Global.System.Data.TypedTableBase(Of Qコンボ支払費目Row)
        
        Private column支払費目 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Qコンボ支払費目"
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
        Public ReadOnly Property 支払費目Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支払費目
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Qコンボ支払費目Row
            Get
                Return CType(Me.Rows(index),Qコンボ支払費目Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Qコンボ支払費目RowChanging As Qコンボ支払費目RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Qコンボ支払費目RowChanged As Qコンボ支払費目RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Qコンボ支払費目RowDeleting As Qコンボ支払費目RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Qコンボ支払費目RowDeleted As Qコンボ支払費目RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQコンボ支払費目Row(ByVal row As Qコンボ支払費目Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQコンボ支払費目Row(ByVal 支払費目 As String) As Qコンボ支払費目Row
            Dim rowQコンボ支払費目Row As Qコンボ支払費目Row = CType(Me.NewRow,Qコンボ支払費目Row)
            Dim columnValuesArray() As Object = New Object() {支払費目}
            rowQコンボ支払費目Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQコンボ支払費目Row)
            Return rowQコンボ支払費目Row
        End Function
        
    End Class
    
End Class
