Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q保証人2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q保証人2Row)
        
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
            Me.columnGuarantorAddress1 = New Global.System.Data.DataColumn("保証人住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorAddress1)
            Me.columnGuarantorAddress2 = New Global.System.Data.DataColumn("保証人住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorAddress2)
            Me.columnGuarantorPhone1 = New Global.System.Data.DataColumn("保証人電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPhone1)
            Me.columnGuarantorPostalCodeDigit1 = New Global.System.Data.DataColumn("保証人郵便番号第１桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit1)
            Me.columnGuarantorPostalCodeDigit2 = New Global.System.Data.DataColumn("保証人郵便番号第２桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit2)
            Me.columnGuarantorPostalCodeDigit3 = New Global.System.Data.DataColumn("保証人郵便番号第３桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit3)
            Me.columnGuarantorPostalCodeDigit4 = New Global.System.Data.DataColumn("保証人郵便番号第４桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit4)
            Me.columnGuarantorPostalCodeDigit5 = New Global.System.Data.DataColumn("保証人郵便番号第５桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit5)
            Me.columnGuarantorPostalCodeDigit6 = New Global.System.Data.DataColumn("保証人郵便番号第６桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit6)
            Me.columnGuarantorPostalCodeDigit7 = New Global.System.Data.DataColumn("保証人郵便番号第７桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPostalCodeDigit7)
            Me.columnGuarantorPhone2 = New Global.System.Data.DataColumn("保証人電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorPhone2)
            Me.column保証人勤務先名 = New Global.System.Data.DataColumn("保証人勤務先名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先名)
            Me.column保証人勤務先郵便番号 = New Global.System.Data.DataColumn("保証人勤務先郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先郵便番号)
            Me.columnGuarantorEmployerAddress1 = New Global.System.Data.DataColumn("保証人勤務先住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorEmployerAddress1)
            Me.columnGuarantorEmployerAddress2 = New Global.System.Data.DataColumn("保証人勤務先住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGuarantorEmployerAddress2)
            Me.column保証人勤務先電話番号 = New Global.System.Data.DataColumn("保証人勤務先電話番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人勤務先電話番号)
            Me.column保証人摘要 = New Global.System.Data.DataColumn("保証人摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人摘要)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column保証人コード}, true))
            Me.column保証人コード.AllowDBNull = false
            Me.column保証人コード.Unique = true
            Me.column保証人コード.MaxLength = 5
            Me.column保証人名.MaxLength = 50
            Me.column保証人フリガナ.MaxLength = 50
            Me.column保証人敬称.MaxLength = 255
            Me.column保証人郵便番号.MaxLength = 8
            Me.columnGuarantorAddress1.MaxLength = 255
            Me.columnGuarantorAddress2.MaxLength = 255
            Me.columnGuarantorPhone1.MaxLength = 12
            Me.columnGuarantorPostalCodeDigit1.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit1.MaxLength = 1
            Me.columnGuarantorPostalCodeDigit2.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit2.MaxLength = 2
            Me.columnGuarantorPostalCodeDigit3.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit3.MaxLength = 3
            Me.columnGuarantorPostalCodeDigit4.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit4.MaxLength = 5
            Me.columnGuarantorPostalCodeDigit5.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit5.MaxLength = 6
            Me.columnGuarantorPostalCodeDigit6.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit6.MaxLength = 7
            Me.columnGuarantorPostalCodeDigit7.ReadOnly = true
            Me.columnGuarantorPostalCodeDigit7.MaxLength = 8
            Me.columnGuarantorPhone2.MaxLength = 13
            Me.column保証人勤務先名.MaxLength = 50
            Me.column保証人勤務先郵便番号.MaxLength = 50
            Me.columnGuarantorEmployerAddress1.MaxLength = 50
            Me.columnGuarantorEmployerAddress2.MaxLength = 50
            Me.column保証人勤務先電話番号.MaxLength = 12
            Me.column保証人摘要.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ保証人2Row() As Q保証人2Row
            Return CType(Me.NewRow,Q保証人2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q保証人2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q保証人2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q保証人2RowChangedEvent) Is Nothing) Then
                RaiseEvent Q保証人2RowChanged(Me, New Q保証人2RowChangeEvent(CType(e.Row,Q保証人2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q保証人2RowChangingEvent) Is Nothing) Then
                RaiseEvent Q保証人2RowChanging(Me, New Q保証人2RowChangeEvent(CType(e.Row,Q保証人2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q保証人2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q保証人2RowDeleted(Me, New Q保証人2RowChangeEvent(CType(e.Row,Q保証人2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q保証人2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q保証人2RowDeleting(Me, New Q保証人2RowChangeEvent(CType(e.Row,Q保証人2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ保証人2Row(ByVal row As Q保証人2Row)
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
            attribute2.FixedValue = "Q保証人2DataTable"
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
    Partial Public Class Q貸主2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q貸主2Row)
        
        Private _landlordPostalDigit1Column As Global.System.Data.DataColumn
        
        Private _landlordPostalDigit2Column As Global.System.Data.DataColumn
        
        Private _landlordPostalDigit3Column As Global.System.Data.DataColumn
        
        Private _landlordPostalDigit4Column As Global.System.Data.DataColumn
        
        Private _landlordPostalDigit5Column As Global.System.Data.DataColumn
        
        Private _landlordPostalDigit6Column As Global.System.Data.DataColumn
        
        Private _landlordPostalDigit7Column As Global.System.Data.DataColumn
        
        Private column貸主コード As Global.System.Data.DataColumn
        
        Private column貸主名 As Global.System.Data.DataColumn
        
        Private column貸主フリガナ As Global.System.Data.DataColumn
        
        Private column貸主銀行コード As Global.System.Data.DataColumn
        
        Private column貸主銀行支店コード As Global.System.Data.DataColumn
        
        Private column貸主銀行支店コード名代入用 As Global.System.Data.DataColumn
        
        Private column貸主銀行支店名代入用 As Global.System.Data.DataColumn
        
        Private column貸主郵便番号 As Global.System.Data.DataColumn
        
        Private _landlordAddress1Column As Global.System.Data.DataColumn
        
        Private _landlordAddress2Column As Global.System.Data.DataColumn
        
        Private _landlordPhone1Column As Global.System.Data.DataColumn
        
        Private column貸主担当者 As Global.System.Data.DataColumn
        
        Private column貸主銀行名 As Global.System.Data.DataColumn
        
        Private column貸主銀行支店名 As Global.System.Data.DataColumn
        
        Private column貸主敬称 As Global.System.Data.DataColumn
        
        Private _landlordPhone2Column As Global.System.Data.DataColumn
        
        Private _landlordFaxColumn As Global.System.Data.DataColumn
        
        Private _landlordEmailColumn As Global.System.Data.DataColumn
        
        Private column担当者名 As Global.System.Data.DataColumn
        
        Private column貸主口座種別 As Global.System.Data.DataColumn
        
        Private column貸主口座番号 As Global.System.Data.DataColumn
        
        Private column貸主口座名義 As Global.System.Data.DataColumn
        
        Private column貸主摘要 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q貸主2"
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
        Public ReadOnly Property LandlordPostalDigit1Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPostalDigit2Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPostalDigit3Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit3Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPostalDigit4Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit4Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPostalDigit5Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit5Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPostalDigit6Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit6Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPostalDigit7Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPostalDigit7Column
            End Get
        End Property
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主銀行コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主銀行コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主銀行支店コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主銀行支店コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主銀行支店コード名代入用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主銀行支店コード名代入用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主銀行支店名代入用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主銀行支店名代入用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordAddress1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordAddress2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPhone1Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主担当者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主担当者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主銀行名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主銀行名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主銀行支店名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主銀行支店名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主敬称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主敬称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me._landlordPhone2Column
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me._landlordFaxColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LandlordEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._landlordEmailColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column担当者名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主口座種別Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主口座種別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主口座番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主口座番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主口座名義Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主口座名義
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主摘要Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主摘要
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q貸主2Row
            Get
                Return CType(Me.Rows(index),Q貸主2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主2RowChanging As Q貸主2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主2RowChanged As Q貸主2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主2RowDeleting As Q貸主2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主2RowDeleted As Q貸主2RowChangeEventHandler
        
    End Class
    
End Class
