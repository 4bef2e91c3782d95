' Adds members to a typed DataSet that hold two tables of property charges, each keyed and looked
' up by 物件コード. For Q物件賃料共益費駐車場代金合計DataTable it builds typed rows, passes each row change or delete
' on as a typed event after the base event, and publishes an XML schema that adds the DataSet's
' own schema to the caller's schema set unless a byte-identical copy is already there. For
' Q物件賃料共益費駐車場代金合計抽出DataTable it covers construction, the column accessors, adding rows, lookup by
' key and cloning. The column accessors return fields that InitVars fills by looking columns up by
' name, so InitVars must run after a deserialization or a clone before those accessors are used.
Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q物件賃料共益費駐車場代金合計DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件賃料共益費駐車場代金合計Row)
        
        ''' <summary>
        ''' The base table calls this whenever NewRow creates a row, so every row it makes is the
        ''' typed row class; the casts in the event overrides below depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q物件賃料共益費駐車場代金合計Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it has to build arrays
        ''' of this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q物件賃料共益費駐車場代金合計Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so handlers of the untyped RowChanged event run before
            ' handlers of the typed event, and both see the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent Q物件賃料共益費駐車場代金合計RowChanged(Me, New Q物件賃料共益費駐車場代金合計RowChangeEvent(CType(e.Row,Q物件賃料共益費駐車場代金合計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, so a handler of either event that throws
            ' cancels the change.
            MyBase.OnRowChanging(e)
            RaiseEvent Q物件賃料共益費駐車場代金合計RowChanging(Me, New Q物件賃料共益費駐車場代金合計RowChangeEvent(CType(e.Row,Q物件賃料共益費駐車場代金合計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after the row is marked deleted, so reading its current values in a handler
            ' throws; only its original version can still be read.
            MyBase.OnRowDeleted(e)
            RaiseEvent Q物件賃料共益費駐車場代金合計RowDeleted(Me, New Q物件賃料共益費駐車場代金合計RowChangeEvent(CType(e.Row,Q物件賃料共益費駐車場代金合計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, so a handler that throws keeps the row from
            ' being deleted.
            MyBase.OnRowDeleting(e)
            RaiseEvent Q物件賃料共益費駐車場代金合計RowDeleting(Me, New Q物件賃料共益費駐車場代金合計RowChangeEvent(CType(e.Row,Q物件賃料共益費駐車場代金合計Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ物件賃料共益費駐車場代金合計Row(ByVal row As Q物件賃料共益費駐車場代金合計Row)
            ' Rows.Remove works like Delete followed by AcceptChanges, so the row leaves the table
            ' at once and is not kept as a pending deletion for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Found through the table's XmlSchemaProvider attribute when the table is serialized on
        ''' its own. It returns a complex type that only points to the full DataSet schema, and it
        ''' makes sure that schema is in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema;
            ' the instance is not used for anything else.
            Dim ds As __街の不動産屋さん_SQLDataSet = New __街の不動産屋さん_SQLDataSet()
            ' The first wildcard allows zero or more elements from the XML Schema namespace,
            ' processed laxly, so an inline schema may be present or absent.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which holds the row data; MaxOccurs keeps its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, so a reader of the schema can tell which DataSet
            ' namespace and which table class the type stands for.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Q物件賃料共益費駐車場代金合計DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs has no schema for the target namespace, the comparison is skipped and the
            ' schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written to s1 once; each candidate already in xs is
                    ' written to s2 and compared with it byte for byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is cut back to zero before each candidate, so an earlier candidate's
                        ' bytes never take part in the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only
                        ' when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream until s1 is used up or the bytes
                            ' differ. With two 500-byte schemas that differ at byte index 10, both
                            ' positions stop at 11, which is not 500, so the candidate is
                            ' rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched; the type is
                            ' returned without adding a second copy of the schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path out of the Try,
                    ' including the early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with a matching byte stream was found, or when xs held
            ' nothing for the namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Q物件賃料共益費駐車場代金合計抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件賃料共益費駐車場代金合計抽出Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            ' The table name is set before InitClass, and InitClass runs between BeginInit and
            ' EndInit, so the setup is handled as one initialization.
            MyBase.New
            Me.TableName = "Q物件賃料共益費駐車場代金合計抽出"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies the name and, below, only those settings that differ from the owning DataSet,
            ' so values the table merely inherits stay inherited. table must belong to a DataSet,
            ' because table.DataSet is read, and neither columns nor rows are copied here.
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their culture names, as strings.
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
            ' The base constructor restores the serialized table; InitVars then fills the column
            ' fields from the restored columns by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件コードColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns the field that InitVars looked up, so it is only as
                ' current as the last call to InitVars.
                Return Me.column物件コード
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 種類Column() As Global.System.Data.DataColumn
            Get
                Return Me.column種類
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件名称Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件名称
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 指定場所Column() As Global.System.Data.DataColumn
            Get
                Return Me.column指定場所
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 賃料Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃料
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共益費の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共益費の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場の金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場の金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 賃料共益費駐車場代金合計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賃料共益費駐車場代金合計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 通常の入金者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通常の入金者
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q物件賃料共益費駐車場代金合計抽出Row
            Get
                ' An index outside 0 to Count minus 1 throws from the Rows indexer.
                Return CType(Me.Rows(index),Q物件賃料共益費駐車場代金合計抽出Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件賃料共益費駐車場代金合計抽出RowChanging As Q物件賃料共益費駐車場代金合計抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件賃料共益費駐車場代金合計抽出RowChanged As Q物件賃料共益費駐車場代金合計抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件賃料共益費駐車場代金合計抽出RowDeleting As Q物件賃料共益費駐車場代金合計抽出RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件賃料共益費駐車場代金合計抽出RowDeleted As Q物件賃料共益費駐車場代金合計抽出RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件賃料共益費駐車場代金合計抽出Row(ByVal row As Q物件賃料共益費駐車場代金合計抽出Row)
            ' The row must be detached and created by this table; the Rows collection rejects a
            ' row that already belongs to a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件賃料共益費駐車場代金合計抽出Row(ByVal 物件コード As String, ByVal 種類 As String, ByVal 物件名称 As String, ByVal 指定場所 As String, ByVal 賃料 As Integer, ByVal 共益費の金額 As Integer, ByVal 駐車場の金額 As Integer, ByVal 賃料共益費駐車場代金合計 As Integer, ByVal 通常の入金者 As String) As Q物件賃料共益費駐車場代金合計抽出Row
            Dim rowQ物件賃料共益費駐車場代金合計抽出Row As Q物件賃料共益費駐車場代金合計抽出Row = CType(Me.NewRow,Q物件賃料共益費駐車場代金合計抽出Row)
            ' ItemArray assigns values by position, so this array order must match the column
            ' order: 物件コード goes to the first column and 通常の入金者 to the ninth.
            Dim columnValuesArray() As Object = New Object() {物件コード, 種類, 物件名称, 指定場所, 賃料, 共益費の金額, 駐車場の金額, 賃料共益費駐車場代金合計, 通常の入金者}
            rowQ物件賃料共益費駐車場代金合計抽出Row.ItemArray = columnValuesArray
            ' Adding the row enforces the table's constraints, so a duplicate or null key makes
            ' Add throw, and the row created above is never added.
            Me.Rows.Add(rowQ物件賃料共益費駐車場代金合計抽出Row)
            Return rowQ物件賃料共益費駐車場代金合計抽出Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy物件コード(ByVal 物件コード As String) As Q物件賃料共益費駐車場代金合計抽出Row
            ' Rows.Find needs a primary key on the table and throws without one; it returns
            ' Nothing when no row has this 物件コード.
            Return CType(Me.Rows.Find(New Object() {物件コード}),Q物件賃料共益費駐車場代金合計抽出Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, which is why the cast
            ' to this class holds, and copies the schema but not the rows.
            Dim cln As Q物件賃料共益費駐車場代金合計抽出DataTable = CType(MyBase.Clone,Q物件賃料共益費駐車場代金合計抽出DataTable)
            ' InitVars re-reads the column fields by name from the clone's Columns, so the typed
            ' accessors on the copy point to its own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a new empty table of the same kind, as in
            ' Clone.
            Return New Q物件賃料共益費駐車場代金合計抽出DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup by name returns Nothing when no column has that name, so a renamed column
            ' leaves its field set to Nothing and does not throw.
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column種類 = MyBase.Columns("種類")
            Me.column物件名称 = MyBase.Columns("物件名称")
            Me.column指定場所 = MyBase.Columns("指定場所")
            Me.column賃料 = MyBase.Columns("賃料")
            Me.column共益費の金額 = MyBase.Columns("共益費の金額")
            Me.column駐車場の金額 = MyBase.Columns("駐車場の金額")
            Me.column賃料共益費駐車場代金合計 = MyBase.Columns("賃料共益費駐車場代金合計")
            Me.column通常の入金者 = MyBase.Columns("通常の入金者")
        End Sub
        
    End Class
    
End Class
