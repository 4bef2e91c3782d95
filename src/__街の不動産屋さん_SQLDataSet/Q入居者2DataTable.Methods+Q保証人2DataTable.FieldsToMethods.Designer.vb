Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Q入居者2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q入居者2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ入居者2Row(ByVal row As Q入居者2Row)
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
            attribute2.FixedValue = "Q入居者2DataTable"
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
    Partial Public Class Q保証人2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q保証人2Row)
        
        Private column保証人コード As Global.System.Data.DataColumn
        
        Private column保証人名 As Global.System.Data.DataColumn
        
        Private column保証人フリガナ As Global.System.Data.DataColumn
        
        Private column保証人敬称 As Global.System.Data.DataColumn
        
        Private column保証人郵便番号 As Global.System.Data.DataColumn
        
        Private columnGuarantorAddress1 As Global.System.Data.DataColumn
        
        Private columnGuarantorAddress2 As Global.System.Data.DataColumn
        
        Private columnGuarantorPhone1 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit1 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit2 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit3 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit4 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit5 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit6 As Global.System.Data.DataColumn
        
        Private columnGuarantorPostalCodeDigit7 As Global.System.Data.DataColumn
        
        Private columnGuarantorPhone2 As Global.System.Data.DataColumn
        
        Private column保証人勤務先名 As Global.System.Data.DataColumn
        
        Private column保証人勤務先郵便番号 As Global.System.Data.DataColumn
        
        Private columnGuarantorEmployerAddress1 As Global.System.Data.DataColumn
        
        Private columnGuarantorEmployerAddress2 As Global.System.Data.DataColumn
        
        Private column保証人勤務先電話番号 As Global.System.Data.DataColumn
        
        Private column保証人摘要 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q保証人2"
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
        Public ReadOnly Property GuarantorAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPostalCodeDigit7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPostalCodeDigit7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorPhone2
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
        Public ReadOnly Property GuarantorEmployerAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorEmployerAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuarantorEmployerAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuarantorEmployerAddress2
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q保証人2Row
            Get
                Return CType(Me.Rows(index),Q保証人2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人2RowChanging As Q保証人2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人2RowChanged As Q保証人2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人2RowDeleting As Q保証人2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人2RowDeleted As Q保証人2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ保証人2Row(ByVal row As Q保証人2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ保証人2Row(ByVal 保証人コード As String, ByVal 保証人名 As String, ByVal 保証人フリガナ As String, ByVal 保証人敬称 As String, ByVal 保証人郵便番号 As String, ByVal 保証人住所１ As String, ByVal 保証人住所２ As String, ByVal 保証人電話番号１ As String, ByVal 保証人郵便番号第１桁 As String, ByVal 保証人郵便番号第２桁 As String, ByVal 保証人郵便番号第３桁 As String, ByVal 保証人郵便番号第４桁 As String, ByVal 保証人郵便番号第５桁 As String, ByVal 保証人郵便番号第６桁 As String, ByVal 保証人郵便番号第７桁 As String, ByVal 保証人電話番号２ As String, ByVal 保証人勤務先名 As String, ByVal 保証人勤務先郵便番号 As String, ByVal 保証人勤務先住所１ As String, ByVal 保証人勤務先住所２ As String, ByVal 保証人勤務先電話番号 As String, ByVal 保証人摘要 As String) As Q保証人2Row
            Dim rowQ保証人2Row As Q保証人2Row = CType(Me.NewRow,Q保証人2Row)
            Dim columnValuesArray() As Object = New Object() {保証人コード, 保証人名, 保証人フリガナ, 保証人敬称, 保証人郵便番号, 保証人住所１, 保証人住所２, 保証人電話番号１, 保証人郵便番号第１桁, 保証人郵便番号第２桁, 保証人郵便番号第３桁, 保証人郵便番号第４桁, 保証人郵便番号第５桁, 保証人郵便番号第６桁, 保証人郵便番号第７桁, 保証人電話番号２, 保証人勤務先名, 保証人勤務先郵便番号, 保証人勤務先住所１, 保証人勤務先住所２, 保証人勤務先電話番号, 保証人摘要}
            rowQ保証人2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ保証人2Row)
            Return rowQ保証人2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy保証人コード(ByVal 保証人コード As String) As Q保証人2Row
            Return CType(Me.Rows.Find(New Object() {保証人コード}),Q保証人2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q保証人2DataTable = CType(MyBase.Clone,Q保証人2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q保証人2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column保証人コード = MyBase.Columns("保証人コード")
            Me.column保証人名 = MyBase.Columns("保証人名")
            Me.column保証人フリガナ = MyBase.Columns("保証人フリガナ")
            Me.column保証人敬称 = MyBase.Columns("保証人敬称")
            Me.column保証人郵便番号 = MyBase.Columns("保証人郵便番号")
            Me.columnGuarantorAddress1 = MyBase.Columns("保証人住所１")
            Me.columnGuarantorAddress2 = MyBase.Columns("保証人住所２")
            Me.columnGuarantorPhone1 = MyBase.Columns("保証人電話番号１")
            Me.columnGuarantorPostalCodeDigit1 = MyBase.Columns("保証人郵便番号第１桁")
            Me.columnGuarantorPostalCodeDigit2 = MyBase.Columns("保証人郵便番号第２桁")
            Me.columnGuarantorPostalCodeDigit3 = MyBase.Columns("保証人郵便番号第３桁")
            Me.columnGuarantorPostalCodeDigit4 = MyBase.Columns("保証人郵便番号第４桁")
            Me.columnGuarantorPostalCodeDigit5 = MyBase.Columns("保証人郵便番号第５桁")
            Me.columnGuarantorPostalCodeDigit6 = MyBase.Columns("保証人郵便番号第６桁")
            Me.columnGuarantorPostalCodeDigit7 = MyBase.Columns("保証人郵便番号第７桁")
            Me.columnGuarantorPhone2 = MyBase.Columns("保証人電話番号２")
            Me.column保証人勤務先名 = MyBase.Columns("保証人勤務先名")
            Me.column保証人勤務先郵便番号 = MyBase.Columns("保証人勤務先郵便番号")
            Me.columnGuarantorEmployerAddress1 = MyBase.Columns("保証人勤務先住所１")
            Me.columnGuarantorEmployerAddress2 = MyBase.Columns("保証人勤務先住所２")
            Me.column保証人勤務先電話番号 = MyBase.Columns("保証人勤務先電話番号")
            Me.column保証人摘要 = MyBase.Columns("保証人摘要")
        End Sub
        
    End Class
    
End Class
