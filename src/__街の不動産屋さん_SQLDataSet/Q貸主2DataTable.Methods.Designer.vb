Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q貸主2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q貸主2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ貸主2Row(ByVal row As Q貸主2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ貸主2Row(ByVal 貸主郵便番号第１桁 As String, ByVal 貸主郵便番号第２桁 As String, ByVal 貸主郵便番号第３桁 As String, ByVal 貸主郵便番号第４桁 As String, ByVal 貸主郵便番号第５桁 As String, ByVal 貸主郵便番号第６桁 As String, ByVal 貸主郵便番号第７桁 As String, ByVal 貸主コード As String, ByVal 貸主名 As String, ByVal 貸主フリガナ As String, ByVal 貸主銀行コード As String, ByVal 貸主銀行支店コード As String, ByVal 貸主銀行支店コード名代入用 As String, ByVal 貸主銀行支店名代入用 As String, ByVal 貸主郵便番号 As String, ByVal 貸主住所１ As String, ByVal 貸主住所２ As String, ByVal 貸主電話番号１ As String, ByVal 貸主担当者 As String, ByVal 貸主銀行名 As String, ByVal 貸主銀行支店名 As String, ByVal 貸主敬称 As String, ByVal 貸主電話番号２ As String, ByVal 貸主ＦＡＸ番号 As String, ByVal 貸主Ｍａｉｌ As String, ByVal 担当者名 As String, ByVal 貸主口座種別 As String, ByVal 貸主口座番号 As String, ByVal 貸主口座名義 As String, ByVal 貸主摘要 As String) As Q貸主2Row
            Dim rowQ貸主2Row As Q貸主2Row = CType(Me.NewRow,Q貸主2Row)
            Dim columnValuesArray() As Object = New Object() {貸主郵便番号第１桁, 貸主郵便番号第２桁, 貸主郵便番号第３桁, 貸主郵便番号第４桁, 貸主郵便番号第５桁, 貸主郵便番号第６桁, 貸主郵便番号第７桁, 貸主コード, 貸主名, 貸主フリガナ, 貸主銀行コード, 貸主銀行支店コード, 貸主銀行支店コード名代入用, 貸主銀行支店名代入用, 貸主郵便番号, 貸主住所１, 貸主住所２, 貸主電話番号１, 貸主担当者, 貸主銀行名, 貸主銀行支店名, 貸主敬称, 貸主電話番号２, 貸主ＦＡＸ番号, 貸主Ｍａｉｌ, 担当者名, 貸主口座種別, 貸主口座番号, 貸主口座名義, 貸主摘要}
            rowQ貸主2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ貸主2Row)
            Return rowQ貸主2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy貸主コード(ByVal 貸主コード As String) As Q貸主2Row
            Return CType(Me.Rows.Find(New Object() {貸主コード}),Q貸主2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q貸主2DataTable = CType(MyBase.Clone,Q貸主2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q貸主2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me._landlordPostalDigit1Column = MyBase.Columns("貸主郵便番号第１桁")
            Me._landlordPostalDigit2Column = MyBase.Columns("貸主郵便番号第２桁")
            Me._landlordPostalDigit3Column = MyBase.Columns("貸主郵便番号第３桁")
            Me._landlordPostalDigit4Column = MyBase.Columns("貸主郵便番号第４桁")
            Me._landlordPostalDigit5Column = MyBase.Columns("貸主郵便番号第５桁")
            Me._landlordPostalDigit6Column = MyBase.Columns("貸主郵便番号第６桁")
            Me._landlordPostalDigit7Column = MyBase.Columns("貸主郵便番号第７桁")
            Me.column貸主コード = MyBase.Columns("貸主コード")
            Me.column貸主名 = MyBase.Columns("貸主名")
            Me.column貸主フリガナ = MyBase.Columns("貸主フリガナ")
            Me.column貸主銀行コード = MyBase.Columns("貸主銀行コード")
            Me.column貸主銀行支店コード = MyBase.Columns("貸主銀行支店コード")
            Me.column貸主銀行支店コード名代入用 = MyBase.Columns("貸主銀行支店コード名代入用")
            Me.column貸主銀行支店名代入用 = MyBase.Columns("貸主銀行支店名代入用")
            Me.column貸主郵便番号 = MyBase.Columns("貸主郵便番号")
            Me._landlordAddress1Column = MyBase.Columns("貸主住所１")
            Me._landlordAddress2Column = MyBase.Columns("貸主住所２")
            Me._landlordPhone1Column = MyBase.Columns("貸主電話番号１")
            Me.column貸主担当者 = MyBase.Columns("貸主担当者")
            Me.column貸主銀行名 = MyBase.Columns("貸主銀行名")
            Me.column貸主銀行支店名 = MyBase.Columns("貸主銀行支店名")
            Me.column貸主敬称 = MyBase.Columns("貸主敬称")
            Me._landlordPhone2Column = MyBase.Columns("貸主電話番号２")
            Me._landlordFaxColumn = MyBase.Columns("貸主ＦＡＸ番号")
            Me._landlordEmailColumn = MyBase.Columns("貸主Ｍａｉｌ")
            Me.column担当者名 = MyBase.Columns("担当者名")
            Me.column貸主口座種別 = MyBase.Columns("貸主口座種別")
            Me.column貸主口座番号 = MyBase.Columns("貸主口座番号")
            Me.column貸主口座名義 = MyBase.Columns("貸主口座名義")
            Me.column貸主摘要 = MyBase.Columns("貸主摘要")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me._landlordPostalDigit1Column = New Global.System.Data.DataColumn("貸主郵便番号第１桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit1Column)
            Me._landlordPostalDigit2Column = New Global.System.Data.DataColumn("貸主郵便番号第２桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit2Column)
            Me._landlordPostalDigit3Column = New Global.System.Data.DataColumn("貸主郵便番号第３桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit3Column)
            Me._landlordPostalDigit4Column = New Global.System.Data.DataColumn("貸主郵便番号第４桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit4Column)
            Me._landlordPostalDigit5Column = New Global.System.Data.DataColumn("貸主郵便番号第５桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit5Column)
            Me._landlordPostalDigit6Column = New Global.System.Data.DataColumn("貸主郵便番号第６桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit6Column)
            Me._landlordPostalDigit7Column = New Global.System.Data.DataColumn("貸主郵便番号第７桁", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPostalDigit7Column)
            Me.column貸主コード = New Global.System.Data.DataColumn("貸主コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主コード)
            Me.column貸主名 = New Global.System.Data.DataColumn("貸主名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主名)
            Me.column貸主フリガナ = New Global.System.Data.DataColumn("貸主フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主フリガナ)
            Me.column貸主銀行コード = New Global.System.Data.DataColumn("貸主銀行コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主銀行コード)
            Me.column貸主銀行支店コード = New Global.System.Data.DataColumn("貸主銀行支店コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主銀行支店コード)
            Me.column貸主銀行支店コード名代入用 = New Global.System.Data.DataColumn("貸主銀行支店コード名代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主銀行支店コード名代入用)
            Me.column貸主銀行支店名代入用 = New Global.System.Data.DataColumn("貸主銀行支店名代入用", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主銀行支店名代入用)
            Me.column貸主郵便番号 = New Global.System.Data.DataColumn("貸主郵便番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主郵便番号)
            Me._landlordAddress1Column = New Global.System.Data.DataColumn("貸主住所１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordAddress1Column)
            Me._landlordAddress2Column = New Global.System.Data.DataColumn("貸主住所２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordAddress2Column)
            Me._landlordPhone1Column = New Global.System.Data.DataColumn("貸主電話番号１", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPhone1Column)
            Me.column貸主担当者 = New Global.System.Data.DataColumn("貸主担当者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主担当者)
            Me.column貸主銀行名 = New Global.System.Data.DataColumn("貸主銀行名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主銀行名)
            Me.column貸主銀行支店名 = New Global.System.Data.DataColumn("貸主銀行支店名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主銀行支店名)
            Me.column貸主敬称 = New Global.System.Data.DataColumn("貸主敬称", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主敬称)
            Me._landlordPhone2Column = New Global.System.Data.DataColumn("貸主電話番号２", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordPhone2Column)
            Me._landlordFaxColumn = New Global.System.Data.DataColumn("貸主ＦＡＸ番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordFaxColumn)
            Me._landlordEmailColumn = New Global.System.Data.DataColumn("貸主Ｍａｉｌ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._landlordEmailColumn)
            Me.column担当者名 = New Global.System.Data.DataColumn("担当者名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column担当者名)
            Me.column貸主口座種別 = New Global.System.Data.DataColumn("貸主口座種別", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主口座種別)
            Me.column貸主口座番号 = New Global.System.Data.DataColumn("貸主口座番号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主口座番号)
            Me.column貸主口座名義 = New Global.System.Data.DataColumn("貸主口座名義", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主口座名義)
            Me.column貸主摘要 = New Global.System.Data.DataColumn("貸主摘要", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主摘要)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column貸主コード}, true))
            Me._landlordPostalDigit1Column.ReadOnly = true
            Me._landlordPostalDigit1Column.MaxLength = 1
            Me._landlordPostalDigit2Column.ReadOnly = true
            Me._landlordPostalDigit2Column.MaxLength = 2
            Me._landlordPostalDigit3Column.ReadOnly = true
            Me._landlordPostalDigit3Column.MaxLength = 3
            Me._landlordPostalDigit4Column.ReadOnly = true
            Me._landlordPostalDigit4Column.MaxLength = 5
            Me._landlordPostalDigit5Column.ReadOnly = true
            Me._landlordPostalDigit5Column.MaxLength = 6
            Me._landlordPostalDigit6Column.ReadOnly = true
            Me._landlordPostalDigit6Column.MaxLength = 7
            Me._landlordPostalDigit7Column.ReadOnly = true
            Me._landlordPostalDigit7Column.MaxLength = 8
            Me.column貸主コード.AllowDBNull = false
            Me.column貸主コード.Unique = true
            Me.column貸主コード.MaxLength = 5
            Me.column貸主名.MaxLength = 50
            Me.column貸主フリガナ.MaxLength = 50
            Me.column貸主銀行コード.MaxLength = 4
            Me.column貸主銀行支店コード.MaxLength = 3
            Me.column貸主銀行支店コード名代入用.MaxLength = 7
            Me.column貸主銀行支店名代入用.MaxLength = 50
            Me.column貸主郵便番号.MaxLength = 8
            Me._landlordAddress1Column.MaxLength = 50
            Me._landlordAddress2Column.MaxLength = 50
            Me._landlordPhone1Column.MaxLength = 12
            Me.column貸主担当者.MaxLength = 4
            Me.column貸主銀行名.MaxLength = 255
            Me.column貸主銀行支店名.MaxLength = 255
            Me.column貸主敬称.MaxLength = 50
            Me._landlordPhone2Column.MaxLength = 13
            Me._landlordFaxColumn.MaxLength = 12
            Me._landlordEmailColumn.MaxLength = 50
            Me.column担当者名.MaxLength = 50
            Me.column貸主口座種別.MaxLength = 50
            Me.column貸主口座番号.MaxLength = 7
            Me.column貸主口座名義.MaxLength = 50
            Me.column貸主摘要.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ貸主2Row() As Q貸主2Row
            Return CType(Me.NewRow,Q貸主2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q貸主2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q貸主2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q貸主2RowChangedEvent) Is Nothing) Then
                RaiseEvent Q貸主2RowChanged(Me, New Q貸主2RowChangeEvent(CType(e.Row,Q貸主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q貸主2RowChangingEvent) Is Nothing) Then
                RaiseEvent Q貸主2RowChanging(Me, New Q貸主2RowChangeEvent(CType(e.Row,Q貸主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q貸主2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q貸主2RowDeleted(Me, New Q貸主2RowChangeEvent(CType(e.Row,Q貸主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q貸主2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q貸主2RowDeleting(Me, New Q貸主2RowChangeEvent(CType(e.Row,Q貸主2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ貸主2Row(ByVal row As Q貸主2Row)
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
            attribute2.FixedValue = "Q貸主2DataTable"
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
    
End Class
