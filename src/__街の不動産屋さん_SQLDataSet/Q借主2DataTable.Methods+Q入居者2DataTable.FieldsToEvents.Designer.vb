Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q借主2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q借主2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy借主コード(ByVal 借主コード As String) As Q借主2Row
            Return CType(Me.Rows.Find(New Object() {借主コード}),Q借主2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q借主2DataTable = CType(MyBase.Clone,Q借主2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q借主2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column借主コード = MyBase.Columns("借主コード")
            Me.column借主名 = MyBase.Columns("借主名")
            Me.column借主フリガナ = MyBase.Columns("借主フリガナ")
            Me.column借主敬称 = MyBase.Columns("借主敬称")
            Me.column借主郵便番号 = MyBase.Columns("借主郵便番号")
            Me.column借主住所１ = MyBase.Columns("借主住所１")
            Me.column借主住所２ = MyBase.Columns("借主住所２")
            Me.column借主電話番号１ = MyBase.Columns("借主電話番号１")
            Me.column借主担当者 = MyBase.Columns("借主担当者")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column借主郵便番号第１桁 = MyBase.Columns("借主郵便番号第１桁")
            Me.column借主郵便番号第２桁 = MyBase.Columns("借主郵便番号第２桁")
            Me.column借主郵便番号第３桁 = MyBase.Columns("借主郵便番号第３桁")
            Me.column借主郵便番号第４桁 = MyBase.Columns("借主郵便番号第４桁")
            Me.column借主郵便番号第５桁 = MyBase.Columns("借主郵便番号第５桁")
            Me.column借主郵便番号第６桁 = MyBase.Columns("借主郵便番号第６桁")
            Me.column借主郵便番号第７桁 = MyBase.Columns("借主郵便番号第７桁")
            Me.column借主代表者名 = MyBase.Columns("借主代表者名")
            Me.column借主電話番号２ = MyBase.Columns("借主電話番号２")
            Me.column借主ＦＡＸ番号 = MyBase.Columns("借主ＦＡＸ番号")
            Me.column借主Ｍａｉｌ = MyBase.Columns("借主Ｍａｉｌ")
            Me.column法人個人の別 = MyBase.Columns("法人個人の別")
            Me.column借主摘要 = MyBase.Columns("借主摘要")
            Me.column車種 = MyBase.Columns("車種")
            Me.column車体色 = MyBase.Columns("車体色")
            Me.column車両ナンバー = MyBase.Columns("車両ナンバー")
            Me.column画像パス１２ = MyBase.Columns("画像パス１２")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column借主コード = New Global.System.Data.DataColumn("借主コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主コード)
            Me.column借主名 = New Global.System.Data.DataColumn("借主名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主名)
            Me.column借主フリガナ = New Global.System.Data.DataColumn("借主フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主フリガナ)
            Me.column借主敬称 = New Global.System.Data.DataColumn("借主敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主敬称)
            Me.column借主郵便番号 = New Global.System.Data.DataColumn("借主郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号)
            Me.column借主住所１ = New Global.System.Data.DataColumn("借主住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主住所１)
            Me.column借主住所２ = New Global.System.Data.DataColumn("借主住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主住所２)
            Me.column借主電話番号１ = New Global.System.Data.DataColumn("借主電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主電話番号１)
            Me.column借主担当者 = New Global.System.Data.DataColumn("借主担当者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主担当者)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column借主郵便番号第１桁 = New Global.System.Data.DataColumn("借主郵便番号第１桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第１桁)
            Me.column借主郵便番号第２桁 = New Global.System.Data.DataColumn("借主郵便番号第２桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第２桁)
            Me.column借主郵便番号第３桁 = New Global.System.Data.DataColumn("借主郵便番号第３桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第３桁)
            Me.column借主郵便番号第４桁 = New Global.System.Data.DataColumn("借主郵便番号第４桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第４桁)
            Me.column借主郵便番号第５桁 = New Global.System.Data.DataColumn("借主郵便番号第５桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第５桁)
            Me.column借主郵便番号第６桁 = New Global.System.Data.DataColumn("借主郵便番号第６桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第６桁)
            Me.column借主郵便番号第７桁 = New Global.System.Data.DataColumn("借主郵便番号第７桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主郵便番号第７桁)
            Me.column借主代表者名 = New Global.System.Data.DataColumn("借主代表者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主代表者名)
            Me.column借主電話番号２ = New Global.System.Data.DataColumn("借主電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主電話番号２)
            Me.column借主ＦＡＸ番号 = New Global.System.Data.DataColumn("借主ＦＡＸ番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主ＦＡＸ番号)
            Me.column借主Ｍａｉｌ = New Global.System.Data.DataColumn("借主Ｍａｉｌ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主Ｍａｉｌ)
            Me.column法人個人の別 = New Global.System.Data.DataColumn("法人個人の別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column法人個人の別)
            Me.column借主摘要 = New Global.System.Data.DataColumn("借主摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主摘要)
            Me.column車種 = New Global.System.Data.DataColumn("車種", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column車種)
            Me.column車体色 = New Global.System.Data.DataColumn("車体色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column車体色)
            Me.column車両ナンバー = New Global.System.Data.DataColumn("車両ナンバー", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column車両ナンバー)
            Me.column画像パス１２ = New Global.System.Data.DataColumn("画像パス１２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column画像パス１２)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column借主コード}, true))
            Me.column借主コード.AllowDBNull = false
            Me.column借主コード.Unique = true
            Me.column借主コード.MaxLength = 5
            Me.column借主名.MaxLength = 50
            Me.column借主フリガナ.MaxLength = 50
            Me.column借主敬称.MaxLength = 50
            Me.column借主郵便番号.MaxLength = 8
            Me.column借主住所１.MaxLength = 50
            Me.column借主住所２.MaxLength = 50
            Me.column借主電話番号１.MaxLength = 12
            Me.column借主担当者.MaxLength = 4
            Me.column担当者名.MaxLength = 50
            Me.column借主郵便番号第１桁.ReadOnly = true
            Me.column借主郵便番号第１桁.MaxLength = 1
            Me.column借主郵便番号第２桁.ReadOnly = true
            Me.column借主郵便番号第２桁.MaxLength = 2
            Me.column借主郵便番号第３桁.ReadOnly = true
            Me.column借主郵便番号第３桁.MaxLength = 3
            Me.column借主郵便番号第４桁.ReadOnly = true
            Me.column借主郵便番号第４桁.MaxLength = 5
            Me.column借主郵便番号第５桁.ReadOnly = true
            Me.column借主郵便番号第５桁.MaxLength = 6
            Me.column借主郵便番号第６桁.ReadOnly = true
            Me.column借主郵便番号第６桁.MaxLength = 7
            Me.column借主郵便番号第７桁.ReadOnly = true
            Me.column借主郵便番号第７桁.MaxLength = 8
            Me.column借主代表者名.MaxLength = 50
            Me.column借主電話番号２.MaxLength = 13
            Me.column借主ＦＡＸ番号.MaxLength = 12
            Me.column借主Ｍａｉｌ.MaxLength = 50
            Me.column法人個人の別.MaxLength = 8
            Me.column借主摘要.MaxLength = 1073741823
            Me.column車種.MaxLength = 50
            Me.column車体色.MaxLength = 50
            Me.column車両ナンバー.MaxLength = 50
            Me.column画像パス１２.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ借主2Row() As Q借主2Row
            Return CType(Me.NewRow,Q借主2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q借主2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q借主2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q借主2RowChangedEvent) Is Nothing) Then
                RaiseEvent Q借主2RowChanged(Me, New Q借主2RowChangeEvent(CType(e.Row,Q借主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q借主2RowChangingEvent) Is Nothing) Then
                RaiseEvent Q借主2RowChanging(Me, New Q借主2RowChangeEvent(CType(e.Row,Q借主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q借主2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q借主2RowDeleted(Me, New Q借主2RowChangeEvent(CType(e.Row,Q借主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q借主2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q借主2RowDeleting(Me, New Q借主2RowChangeEvent(CType(e.Row,Q借主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ借主2Row(ByVal row As Q借主2Row)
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
            attribute2.FixedValue = "Q借主2DataTable"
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
    Partial Public Class Q入居者2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q入居者2Row)
        
        Private column入居者コード As Global.System.Data.DataColumn
        
        Private column入居者名 As Global.System.Data.DataColumn
        
        Private column入居者フリガナ As Global.System.Data.DataColumn
        
        Private column入居者敬称 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号 As Global.System.Data.DataColumn
        
        Private column入居者住所２ As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第１桁 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第２桁 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第３桁 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第４桁 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第５桁 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第６桁 As Global.System.Data.DataColumn
        
        Private column入居者郵便番号第７桁 As Global.System.Data.DataColumn
        
        Private column入居者電話番号１ As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号 As Global.System.Data.DataColumn
        
        Private column入居者旧住所１ As Global.System.Data.DataColumn
        
        Private column入居者旧住所２ As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第１桁 As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第２桁 As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第３桁 As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第４桁 As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第５桁 As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第６桁 As Global.System.Data.DataColumn
        
        Private column入居者旧郵便番号第７桁 As Global.System.Data.DataColumn
        
        Private column入居者住所１ As Global.System.Data.DataColumn
        
        Private column入居者電話番号２ As Global.System.Data.DataColumn
        
        Private column入居者勤務先名 As Global.System.Data.DataColumn
        
        Private column入居者勤務先郵便番号 As Global.System.Data.DataColumn
        
        Private column入居者勤務先住所１ As Global.System.Data.DataColumn
        
        Private column入居者勤務先住所２ As Global.System.Data.DataColumn
        
        Private column入居者勤務先電話番号 As Global.System.Data.DataColumn
        
        Private column入居者摘要 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q入居者2"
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
        Public ReadOnly Property 入居者コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者フリガナ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者敬称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者敬称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第１桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第１桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第２桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第２桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第３桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第３桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第４桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第４桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第５桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第５桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第６桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第６桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者郵便番号第７桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者郵便番号第７桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者電話番号１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者電話番号１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧住所２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧住所２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第１桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第１桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第２桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第２桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第３桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第３桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第４桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第４桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第５桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第５桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第６桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第６桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者旧郵便番号第７桁Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者旧郵便番号第７桁
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者住所１Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者住所１
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者電話番号２Column() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者電話番号２
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者2RowChanging As Q入居者2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者2RowChanged As Q入居者2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者2RowDeleting As Q入居者2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者2RowDeleted As Q入居者2RowChangeEventHandler
        
    End Class
    
End Class
