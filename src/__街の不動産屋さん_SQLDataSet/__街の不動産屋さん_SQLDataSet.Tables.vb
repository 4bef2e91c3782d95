Option Strict Off
Option Explicit On

' DataTables that the forms, adapters and rows of this DataSet name and that no other piece file holds.
Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Tテーブル名DataTable
        Inherits Global.System.Data.TypedTableBase(Of Tテーブル名Row)
        
        ''' <summary>
        ''' Cached handle to the テーブル名 column, so the typed accessors skip a lookup by name.
        ''' InitClass fills it on normal construction, and InitVars binds it again after
        ''' deserialization or Clone. It is Nothing only when the table's schema has no column with
        ''' exactly that name.
        ''' </summary>
        Private columnテーブル名 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached handle to the 順番 column, which holds Short values (-32768 to 32767). Unlike テーブル名
        ''' it has no key, uniqueness or non-null rule, so rows may leave it DBNull or share the
        ''' same number.
        ''' </summary>
        Private column順番 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its full schema. The name is set first, then InitClass
        ''' creates both columns and the primary key inside a BeginInit/EndInit pair. Afterwards the
        ''' table holds zero rows and Count returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters look the table up by this literal name, so changing it
            ' here alone would break those lookups.
            Me.TableName = "Tテーブル名"
            ' BeginInit and EndInit bracket the column and constraint additions in InitClass, so
            ' the base class treats them as one initialization that completes at EndInit.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table-level settings of an existing untyped table but creates no columns, so
        ''' both column fields stay unset until InitVars runs. The passed table must belong to a
        ''' DataSet: each comparison below reads table.DataSet, and that throws a
        ''' NullReferenceException when it is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source table overrides its DataSet's
            ' setting. When the two match, leaving it unset lets this table keep following the
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their ToString names. A source table in "ja-JP" inside a
            ' DataSet also in "ja-JP" copies nothing. A table in "en-US" inside a "ja-JP" DataSet
            ' copies its own culture, which then governs string comparison and sorting in this
            ' table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace follows the same rule and is copied only when the source table's
            ' differs from its DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are taken from the source table whether or not they
            ' differ from anything in the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base class restores columns, constraints and rows from
        ''' the serialized data, and InitClass is not run, so only the cached column fields still
        ''' need setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this call both column fields would stay Nothing after deserialization, and
            ' テーブル名Column and 順番Column would return Nothing even though the columns exist in
            ' Columns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the key column for code that needs column metadata or a column reference, such
        ''' as a filter or sort, without writing the name as a string. It returns the cached field
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property テーブル名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnテーブル名
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the Short-typed 順番 column from the cached field; it is Nothing only if InitVars
        ''' could not find the name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 順番Column() As Global.System.Data.DataColumn
            Get
                Return Me.column順番
            End Get
        End Property
        
        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked deleted until AcceptChanges or
        ''' RejectChanges runs. A table with three rows, one of them deleted, still reports 3.
        ''' Browsable(false) only hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a zero-based position in Rows; an index below 0 or at or above Count
        ''' throws. The cast cannot fail for rows this table created, because NewRowFromBuilder
        ''' makes every such row a Tテーブル名Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tテーブル名Row
            Get
                Return CType(Me.Rows(index),Tテーブル名Row)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are typed counterparts of the base RowChanging, RowChanged,
        ''' RowDeleting and RowDeleted events. The On... overrides further down raise them with the
        ''' row already cast, so handlers need no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tテーブル名RowChanging As Tテーブル名RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tテーブル名RowChanged As Tテーブル名RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tテーブル名RowDeleting As Tテーブル名RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Tテーブル名RowDeleted As Tテーブル名RowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row that was built by NewTテーブル名Row and is still detached. Rows.Add throws if
        ''' the row already belongs to this or another table. It also applies the key rules, so a
        ''' duplicate or missing テーブル名 is rejected here, not later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddTテーブル名Row(ByVal row As Tテーブル名Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call, and returns it so the caller can keep
        ''' editing it. For example, AddTテーブル名Row("A", 1) yields a row with テーブル名 "A" and 順番 1. A
        ''' second call with "A" throws a ConstraintException at Rows.Add and leaves no new row in
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddTテーブル名Row(ByVal テーブル名 As String, ByVal 順番 As Short) As Tテーブル名Row
            Dim rowTテーブル名Row As Tテーブル名Row = CType(Me.NewRow,Tテーブル名Row)
            ' The array order must match the column ordinals that InitClass sets: テーブル名 at 0 and
            ' 順番 at 1. Reordering the columns in InitClass without changing this array would put
            ' each value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {テーブル名, 順番}
            ' Assigning ItemArray writes each element into the column at the same position and
            ' converts or rejects values that do not fit the column's type. The row is still
            ' detached at this point.
            rowTテーブル名Row.ItemArray = columnValuesArray
            ' Adding the row is where Constraint1 and the non-null rule on テーブル名 are enforced, and
            ' where RowChanging and RowChanged fire with the Add action.
            Me.Rows.Add(rowTテーブル名Row)
            Return rowTテーブル名Row
        End Function
        
        ''' <summary>
        ''' Looks a row up by the primary key that Constraint1 sets in InitClass. It returns Nothing
        ''' when no row has that テーブル名, so callers must test the result. Without a primary key,
        ''' Rows.Find would throw a MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByテーブル名(ByVal テーブル名 As String) As Tテーブル名Row
            Return CType(Me.Rows.Find(New Object() {テーブル名}),Tテーブル名Row)
        End Function
        
        ''' <summary>
        ''' Returns a new table with the same schema and no rows. The base Clone builds the instance
        ''' through CreateInstance and copies the columns and constraints into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tテーブル名DataTable = CType(MyBase.Clone,Tテーブル名DataTable)
            ' Reads the clone's column fields again by name from the clone's own Columns
            ' collection, so its typed column properties return columns that belong to the clone.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base class calls when it needs a fresh table of this type, for example
        ''' inside Clone. Returning the typed class is what lets the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tテーブル名DataTable()
        End Function
        
        ''' <summary>
        ''' Binds both cached fields by column name. The name indexer of Columns returns Nothing for
        ''' a name it lacks, so a missing or renamed column leaves its field Nothing instead of
        ''' throwing here. Clone and the deserialization constructor rely on this method. It is
        ''' Friend, so other code in the assembly can call it after the columns change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnテーブル名 = MyBase.Columns("テーブル名")
            Me.column順番 = MyBase.Columns("順番")
        End Sub
        
        ''' <summary>
        ''' Defines the schema once, in an order other members rely on: テーブル名 becomes ordinal 0 and
        ''' 順番 ordinal 1, as the array in AddTテーブル名Row assumes. Only the parameterless constructor
        ''' calls it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A Nothing expression and Element mapping make this a plain stored string column,
            ' written as an XML element when the DataSet is saved as XML.
            Me.columnテーブル名 = New Global.System.Data.DataColumn("テーブル名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnテーブル名)
            Me.column順番 = New Global.System.Data.DataColumn("順番", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column順番)
            ' The third argument marks Constraint1 as the primary key, which sets the table's
            ' PrimaryKey to テーブル名. FindByテーブル名 depends on this, because Rows.Find requires a
            ' primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnテーブル名}, true))
            ' With DBNull disallowed and uniqueness required, each row must carry a distinct,
            ' non-empty テーブル名 before Rows.Add accepts it.
            Me.columnテーブル名.AllowDBNull = false
            Me.columnテーブル名.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose columns hold their defaults, which are DBNull here. Count
        ''' and FindByテーブル名 do not see the row until it is passed to AddTテーブル名Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewTテーブル名Row() As Tテーブル名Row
            Return CType(Me.NewRow,Tテーブル名Row)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this hook, so each row it creates for this table is a Tテーブル名Row.
        ''' That is why the casts in Item, NewTテーブル名Row and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tテーブル名Row(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base class. It must name the same type that
        ''' NewRowFromBuilder constructs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tテーブル名Row)
        End Function
        
        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged event run before the typed
        ''' one. The typed event is raised only when its VB backing field holds a handler, so no
        ''' event-args object is built when nobody listens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tテーブル名RowChangedEvent) Is Nothing) Then
                RaiseEvent Tテーブル名RowChanged(Me, New Tテーブル名RowChangeEvent(CType(e.Row,Tテーブル名Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. An exception thrown by a typed handler propagates out
        ''' of the call that made the change, such as Rows.Add or EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tテーブル名RowChangingEvent) Is Nothing) Then
                RaiseEvent Tテーブル名RowChanging(Me, New Tテーブル名RowChangeEvent(CType(e.Row,Tテーブル名Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a row is deleted. The row is then in the Deleted state, so handlers can read
        ''' its values only through DataRowVersion.Original; reading current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tテーブル名RowDeletedEvent) Is Nothing) Then
                RaiseEvent Tテーブル名RowDeleted(Me, New Tテーブル名RowChangeEvent(CType(e.Row,Tテーブル名Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion takes effect, while the row's current values can still be read.
        ''' Base handlers run first, as in the other overrides.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tテーブル名RowDeletingEvent) Is Nothing) Then
                RaiseEvent Tテーブル名RowDeleting(Me, New Tテーブル名RowChangeEvent(CType(e.Row,Tテーブル名Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so no Deleted row is left
        ''' behind in Rows. An adapter update therefore has nothing to delete in the database for
        ''' it, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveTテーブル名Row(ByVal row As Tテーブル名Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class T都道府県DataTable
        Inherits Global.System.Data.TypedTableBase(Of T都道府県Row)
        
        ''' <summary>
        ''' Cached handle to 都道府県コード, this table's primary-key column: a string that must be
        ''' non-null, unique and at most 50 characters long.
        ''' </summary>
        Private column都道府県コード As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached handle to 都道府県名, a string of at most 50 characters that may be DBNull and may
        ''' repeat across rows.
        ''' </summary>
        Private column都道府県名 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Uses the same construction order as the other tables here: name, then InitClass between
        ''' BeginInit and EndInit. The result is an empty table keyed on 都道府県コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters look the table up by this exact string.
            Me.TableName = "T都道府県"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the settings of an untyped table without creating columns. Precondition:
        ''' table.DataSet is not Nothing, because every comparison below reads it. The column fields
        ''' remain unset until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the table's setting differs from its DataSet's; otherwise this
            ' table keeps inheriting the value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' A table in "en-US" inside a DataSet in "en-US" leaves Locale unset. Only a differing
            ' culture name is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied from the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class rebuilds the schema and rows from the serialized data, so InitClass must
        ''' not run again here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds both column fields to the restored columns; otherwise the typed column
            ' properties would return Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the key column used by FindBy都道府県コード, taken from the cached field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 都道府県コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県コード
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the 都道府県名 column from the cached field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 都道府県名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県名
            End Get
        End Property
        
        ''' <summary>
        ''' Counts deleted rows too. After adding two rows and deleting one without AcceptChanges,
        ''' Count is 2; after AcceptChanges it is 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional access with the row already typed. The cast holds because NewRowFromBuilder
        ''' creates every row as T都道府県Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T都道府県Row
            Get
                Return CType(Me.Rows(index),T都道府県Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events, raised by the On... overrides below with the row
        ''' cast to T都道府県Row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T都道府県RowChanging As T都道府県RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T都道府県RowChanged As T都道府県RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T都道府県RowDeleting As T都道府県RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T都道府県RowDeleted As T都道府県RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row from NewT都道府県Row. A row owned by another table, or one already
        ''' added, makes Rows.Add throw. A key that is missing or already present is rejected here
        ''' as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT都道府県Row(ByVal row As T都道府県Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row whose key comes from a T物件情報Row instead of being passed directly. The value
        ''' at ordinal 11 of that parent row becomes 都道府県コード, and 都道府県名 is stored as given. With a
        ''' parent whose ordinal 11 holds "P01" and the name "N", the new row has key "P01" and name
        ''' "N".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT都道府県Row(ByVal parentT物件情報RowByT物件情報_T都道府県 As T物件情報Row, ByVal 都道府県名 As String) As T都道府県Row
            Dim rowT都道府県Row As T都道府県Row = CType(Me.NewRow,T都道府県Row)
            ' Slot 0 starts as Nothing. An ItemArray element left Nothing keeps that column's
            ' default value, which is DBNull for 都道府県コード.
            Dim columnValuesArray() As Object = New Object() {Nothing, 都道府県名}
            ' Without a parent row the key stays DBNull. Because 都道府県コード disallows DBNull,
            ' Rows.Add then throws a NoNullAllowedException, so a parent row has to be supplied
            ' for the call to succeed.
            If (Not (parentT物件情報RowByT物件情報_T都道府県) Is Nothing) Then
                ' The parent value is read by ordinal, not by name, so the result depends on the
                ' parent table's column order. The value must also fit this column's string type
                ' and 50-character limit.
                columnValuesArray(0) = parentT物件情報RowByT物件情報_T都道府県(11)
            End If
            ' Assigning the array fills both columns while the row is still detached; a name
            ' longer than 50 characters is rejected at this point.
            rowT都道府県Row.ItemArray = columnValuesArray
            ' If two parents carry the same value at ordinal 11, the second add throws a
            ' ConstraintException, because 都道府県コード is the primary key.
            Me.Rows.Add(rowT都道府県Row)
            Return rowT都道府県Row
        End Function
        
        ''' <summary>
        ''' Primary-key lookup on 都道府県コード. It returns Nothing when no row matches, so
        ''' FindBy都道府県コード("P01") on a table without that key gives Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy都道府県コード(ByVal 都道府県コード As String) As T都道府県Row
            Return CType(Me.Rows.Find(New Object() {都道府県コード}),T都道府県Row)
        End Function
        
        ''' <summary>
        ''' Returns an empty copy of the schema, built through CreateInstance and filled with this
        ''' table's columns and constraints by the base Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T都道府県DataTable = CType(MyBase.Clone,T都道府県DataTable)
            ' Binds the clone's cached fields to its own columns by name, so its typed column
            ' properties refer to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base class a T都道府県DataTable whenever it needs a new instance, so the cast in
        ''' Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T都道府県DataTable()
        End Function
        
        ''' <summary>
        ''' Binds both fields by name. If a name is missing from Columns its field becomes Nothing,
        ''' and no exception is thrown here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column都道府県コード = MyBase.Columns("都道府県コード")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
        End Sub
        
        ''' <summary>
        ''' Creates 都道府県コード at ordinal 0 and 都道府県名 at ordinal 1. The array in AddT都道府県Row puts the
        ''' key in slot 0 to match this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A stored string column with no expression, written as an XML element when the
            ' DataSet is saved as XML.
            Me.column都道府県コード = New Global.System.Data.DataColumn("都道府県コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県コード)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            ' Constraint1 is created as the primary key, which makes 都道府県コード the table's
            ' PrimaryKey and lets Rows.Find work in FindBy都道府県コード.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column都道府県コード}, true))
            ' Every row must carry a distinct, non-null 都道府県コード before it can be added.
            Me.column都道府県コード.AllowDBNull = false
            Me.column都道府県コード.Unique = true
            ' Assigning a string longer than 50 characters to either column throws an
            ' ArgumentException at assignment time; the value is not truncated.
            Me.column都道府県コード.MaxLength = 50
            Me.column都道府県名.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with DBNull in both columns. It must receive a key before
        ''' AddT都道府県Row accepts it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT都道府県Row() As T都道府県Row
            Return CType(Me.NewRow,T都道府県Row)
        End Function
        
        ''' <summary>
        ''' The hook the base NewRow uses, so every row created for this table is typed as T都道府県Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T都道府県Row(builder)
        End Function
        
        ''' <summary>
        ''' Names the row type for the base class; it must agree with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T都道府県Row)
        End Function
        
        ''' <summary>
        ''' Base handlers first, then the typed event, and only when a handler is attached, so no
        ''' event-args object is allocated when nobody subscribes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T都道府県RowChangedEvent) Is Nothing) Then
                RaiseEvent T都道府県RowChanged(Me, New T都道府県RowChangeEvent(CType(e.Row,T都道府県Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change lands. An exception from a handler propagates out of the call
        ''' that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T都道府県RowChangingEvent) Is Nothing) Then
                RaiseEvent T都道府県RowChanging(Me, New T都道府県RowChangeEvent(CType(e.Row,T都道府県Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is Deleted, and only its Original version can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T都道府県RowDeletedEvent) Is Nothing) Then
                RaiseEvent T都道府県RowDeleted(Me, New T都道府県RowChangeEvent(CType(e.Row,T都道府県Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires while the row's current values are still readable, before the row enters the
        ''' Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T都道府県RowDeletingEvent) Is Nothing) Then
                RaiseEvent T都道府県RowDeleting(Me, New T都道府県RowChangeEvent(CType(e.Row,T都道府県Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright and accepts the removal, so nothing is left for an adapter to
        ''' delete from the database; Delete on the row would instead leave it marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT都道府県Row(ByVal row As T都道府県Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class QGINKOU件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of QGINKOU件数Row)
        
        ''' <summary>
        ''' The only column of this table: an Integer with no key, no non-null rule and no
        ''' uniqueness rule. Any number of rows may hold the same value or DBNull.
        ''' </summary>
        Private columnshGinCodeのカウント As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty one-column table: name, then InitClass inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters refer to the table by this string.
            Me.TableName = "QGINKOU件数"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table that must belong to a DataSet; no
        ''' column is created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source table differs from its DataSet; otherwise it stays
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name; for example "ja-JP" against "ja-JP" copies nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The XML namespace is copied only when the source table's differs from its DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These two settings are copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the single column and its rows from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the column field again, since InitClass does not run on this path.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached handle to the count column, or Nothing if InitVars did not find it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shGinCodeのカウントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshGinCodeのカウント
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked deleted but not yet accepted, as DataRowCollection.Count does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' With no primary key, this positional indexer is the only typed lookup the class offers;
        ''' Item(0) returns the first row and throws on an empty table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As QGINKOU件数Row
            Get
                Return CType(Me.Rows(index),QGINKOU件数Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed forms of the four base row events, raised from the overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QGINKOU件数RowChanging As QGINKOU件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QGINKOU件数RowChanged As QGINKOU件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QGINKOU件数RowDeleting As QGINKOU件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event QGINKOU件数RowDeleted As QGINKOU件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row made by NewQGINKOU件数Row; there is no constraint to reject it, so
        ''' only a row that already belongs to a table makes this throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQGINKOU件数Row(ByVal row As QGINKOU件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a row holding the given number and returns it. AddQGINKOU件数Row(0) called twice
        ''' leaves two rows, each holding 0, and Count becomes 2, because nothing enforces
        ''' uniqueness.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQGINKOU件数Row(ByVal shGinCodeのカウント As Integer) As QGINKOU件数Row
            Dim rowQGINKOU件数Row As QGINKOU件数Row = CType(Me.NewRow,QGINKOU件数Row)
            ' A one-element array, because the table has exactly one column at ordinal 0.
            Dim columnValuesArray() As Object = New Object() {shGinCodeのカウント}
            rowQGINKOU件数Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQGINKOU件数Row)
            Return rowQGINKOU件数Row
        End Function
        
        ''' <summary>
        ''' Empty copy of the schema built through CreateInstance by the base Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QGINKOU件数DataTable = CType(MyBase.Clone,QGINKOU件数DataTable)
            ' Binds the clone's field to the clone's own column by name.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create a typed instance, which the cast in Clone requires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QGINKOU件数DataTable()
        End Function
        
        ''' <summary>
        ''' Binds the single field by name; a missing name leaves it Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshGinCodeのカウント = MyBase.Columns("shGinCodeのカウント")
        End Sub
        
        ''' <summary>
        ''' Adds the one Integer column and no constraint. The table therefore has no primary key
        ''' and offers no FindBy method; Rows.Find on it would throw a MissingPrimaryKeyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A plain stored Integer column written as an XML element; with no MaxLength or
            ' AllowDBNull setting it accepts any Integer or DBNull.
            Me.columnshGinCodeのカウント = New Global.System.Data.DataColumn("shGinCodeのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshGinCodeのカウント)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose value is DBNull until set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQGINKOU件数Row() As QGINKOU件数Row
            Return CType(Me.NewRow,QGINKOU件数Row)
        End Function
        
        ''' <summary>
        ''' The base NewRow builds every row through this hook as QGINKOU件数Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QGINKOU件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QGINKOU件数Row)
        End Function
        
        ''' <summary>
        ''' Untyped handlers run first; the typed event is raised only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QGINKOU件数RowChangedEvent) Is Nothing) Then
                RaiseEvent QGINKOU件数RowChanged(Me, New QGINKOU件数RowChangeEvent(CType(e.Row,QGINKOU件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change; an exception from a handler propagates to the code that made
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QGINKOU件数RowChangingEvent) Is Nothing) Then
                RaiseEvent QGINKOU件数RowChanging(Me, New QGINKOU件数RowChangeEvent(CType(e.Row,QGINKOU件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is Deleted here, so only Original values are readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QGINKOU件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent QGINKOU件数RowDeleted(Me, New QGINKOU件数RowChangeEvent(CType(e.Row,QGINKOU件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QGINKOU件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent QGINKOU件数RowDeleting(Me, New QGINKOU件数RowChangeEvent(CType(e.Row,QGINKOU件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal at once, leaving nothing for an adapter to
        ''' delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQGINKOU件数Row(ByVal row As QGINKOU件数Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Q更新管理1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q更新管理1Row)
        
        ''' <summary>
        ''' Cached handle to 物件コード: a string of at most 5 characters that must not be DBNull but,
        ''' unlike the keyed tables here, need not be unique.
        ''' </summary>
        Private column物件コード As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached handle to 至: a string of at most 10 characters that may be DBNull.
        ''' </summary>
        Private column至 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty table: name, then InitClass inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters look the table up by this exact string.
            Me.TableName = "Q更新管理1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table whose DataSet must not be Nothing, and creates no
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Set only when the source table's case sensitivity differs from its DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared; only a differing culture is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the columns and rows; InitClass is skipped on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds both fields again so the typed column properties return the restored columns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached 物件コード column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column物件コード
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 至 column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 至Column() As Global.System.Data.DataColumn
            Get
                Return Me.column至
            End Get
        End Property
        
        ''' <summary>
        ''' Counts rows in any state, deleted-but-unaccepted rows included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access. The table has no primary key and therefore no FindBy method, so
        ''' rows are reached by index or by enumeration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q更新管理1Row
            Get
                Return CType(Me.Rows(index),Q更新管理1Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised from the overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q更新管理1RowChanging As Q更新管理1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q更新管理1RowChanged As Q更新管理1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q更新管理1RowDeleting As Q更新管理1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q更新管理1RowDeleted As Q更新管理1RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row; a missing 物件コード makes Rows.Add throw a NoNullAllowedException, but
        ''' a repeated one does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ更新管理1Row(ByVal row As Q更新管理1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds and returns a row. AddQ更新管理1Row("12345", "abc") succeeds, and repeating the same
        ''' call adds a second row with the same 物件コード. "123456" for 物件コード throws an
        ''' ArgumentException at the ItemArray assignment, and Nothing for it throws a
        ''' NoNullAllowedException at Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ更新管理1Row(ByVal 物件コード As String, ByVal 至 As String) As Q更新管理1Row
            Dim rowQ更新管理1Row As Q更新管理1Row = CType(Me.NewRow,Q更新管理1Row)
            ' Ordinal order from InitClass: 物件コード at 0, 至 at 1.
            Dim columnValuesArray() As Object = New Object() {物件コード, 至}
            ' Length limits are checked here, while the row is still detached.
            rowQ更新管理1Row.ItemArray = columnValuesArray
            ' The non-null rule on 物件コード is checked here, and the Add events fire.
            Me.Rows.Add(rowQ更新管理1Row)
            Return rowQ更新管理1Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy produced by the base Clone through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q更新管理1DataTable = CType(MyBase.Clone,Q更新管理1DataTable)
            ' Binds the clone's fields to its own columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance the base class needs for Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q更新管理1DataTable()
        End Function
        
        ''' <summary>
        ''' Binds both fields by name; an unknown name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コード = MyBase.Columns("物件コード")
            Me.column至 = MyBase.Columns("至")
        End Sub
        
        ''' <summary>
        ''' Creates 物件コード at ordinal 0 and 至 at ordinal 1 with no constraint, so the table has no
        ''' primary key and duplicate rows are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A plain stored string column written as an XML element.
            Me.column物件コード = New Global.System.Data.DataColumn("物件コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コード)
            Me.column至 = New Global.System.Data.DataColumn("至", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column至)
            ' Only non-null is required of 物件コード; since it is neither unique nor a key, Rows.Find
            ' cannot be used on this table.
            Me.column物件コード.AllowDBNull = false
            ' Assigning more than 5 characters to 物件コード, or more than 10 to 至, throws an
            ' ArgumentException at assignment time.
            Me.column物件コード.MaxLength = 5
            Me.column至.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with DBNull in both columns; 物件コード must be set before the row can
        ''' be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ更新管理1Row() As Q更新管理1Row
            Return CType(Me.NewRow,Q更新管理1Row)
        End Function
        
        ''' <summary>
        ''' Every row created for this table goes through here and is typed as Q更新管理1Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q更新管理1Row(builder)
        End Function
        
        ''' <summary>
        ''' Must agree with the type NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q更新管理1Row)
        End Function
        
        ''' <summary>
        ''' Base handlers run first; the typed event fires only when it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q更新管理1RowChangedEvent) Is Nothing) Then
                RaiseEvent Q更新管理1RowChanged(Me, New Q更新管理1RowChangeEvent(CType(e.Row,Q更新管理1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change applies; an exception from a handler propagates out of the
        ''' changing call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q更新管理1RowChangingEvent) Is Nothing) Then
                RaiseEvent Q更新管理1RowChanging(Me, New Q更新管理1RowChangeEvent(CType(e.Row,Q更新管理1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Only the Original version of the deleted row is readable here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q更新管理1RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q更新管理1RowDeleted(Me, New Q更新管理1RowChangeEvent(CType(e.Row,Q更新管理1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's current values are still available.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q更新管理1RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q更新管理1RowDeleting(Me, New Q更新管理1RowChangeEvent(CType(e.Row,Q更新管理1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal immediately, so an adapter has nothing to delete
        ''' for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ更新管理1Row(ByVal row As Q更新管理1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Q借主メールコンボDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q借主メールコンボRow)
        
        ''' <summary>
        ''' Cached handle to 借主コード, the primary key: non-null, unique and at most 5 characters.
        ''' </summary>
        Private column借主コード As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached handle to 借主名, a nullable string of at most 50 characters.
        ''' </summary>
        Private column借主名 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached handle to 借主フリガナ, a nullable string of at most 50 characters.
        ''' </summary>
        Private column借主フリガナ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Cached handle to 借主Ｍａｉｌ, whose name uses full-width letters that must be matched exactly
        ''' wherever the column is named; a nullable string of at most 50 characters.
        ''' </summary>
        Private column借主Ｍａｉｌ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty four-column table keyed on 借主コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters use this string to find the table.
            Me.TableName = "Q借主メールコンボ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table that must belong to a DataSet; the four column
        ''' fields stay unset until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when it differs from the DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only when its name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the schema and rows, so only the four fields need binding
        ''' afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Without this call all four typed column properties would return Nothing after
            ' deserialization.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached key column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column借主コード
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 借主名 column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借主名
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 借主フリガナ column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column借主フリガナ
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached 借主Ｍａｉｌ column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主ＭａｉｌColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column借主Ｍａｉｌ
            End Get
        End Property
        
        ''' <summary>
        ''' Rows marked deleted are still counted until changes are accepted or rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access; FindBy借主コード gives keyed access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q借主メールコンボRow
            Get
                Return CType(Me.Rows(index),Q借主メールコンボRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主メールコンボRowChanging As Q借主メールコンボRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主メールコンボRowChanged As Q借主メールコンボRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主メールコンボRowDeleting As Q借主メールコンボRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主メールコンボRowDeleted As Q借主メールコンボRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row; a duplicate or missing 借主コード makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ借主メールコンボRow(ByVal row As Q借主メールコンボRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds and returns a row in column order. AddQ借主メールコンボRow("00001", "N", "F", "M")
        ''' succeeds. Repeating it throws a ConstraintException for the duplicate key, and a
        ''' six-character code throws an ArgumentException before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ借主メールコンボRow(ByVal 借主コード As String, ByVal 借主名 As String, ByVal 借主フリガナ As String, ByVal 借主Ｍａｉｌ As String) As Q借主メールコンボRow
            Dim rowQ借主メールコンボRow As Q借主メールコンボRow = CType(Me.NewRow,Q借主メールコンボRow)
            ' Slots follow the InitClass ordinals: 借主コード 0, 借主名 1, 借主フリガナ 2, 借主Ｍａｉｌ 3.
            Dim columnValuesArray() As Object = New Object() {借主コード, 借主名, 借主フリガナ, 借主Ｍａｉｌ}
            ' Each element goes into the column at the same ordinal; length limits are checked
            ' here.
            rowQ借主メールコンボRow.ItemArray = columnValuesArray
            ' The key rules are enforced here, and the Add events are raised.
            Me.Rows.Add(rowQ借主メールコンボRow)
            Return rowQ借主メールコンボRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup that returns Nothing when no row has the given 借主コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindBy借主コード(ByVal 借主コード As String) As Q借主メールコンボRow
            Return CType(Me.Rows.Find(New Object() {借主コード}),Q借主メールコンボRow)
        End Function
        
        ''' <summary>
        ''' Schema-only copy built by the base Clone through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q借主メールコンボDataTable = CType(MyBase.Clone,Q借主メールコンボDataTable)
            ' Binds the clone's four fields to its own columns by name.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance the base class creates when cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q借主メールコンボDataTable()
        End Function
        
        ''' <summary>
        ''' Binds all four fields by name; the full-width name of 借主Ｍａｉｌ must match the column name
        ''' exactly, or that field becomes Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column借主コード = MyBase.Columns("借主コード")
            Me.column借主名 = MyBase.Columns("借主名")
            Me.column借主フリガナ = MyBase.Columns("借主フリガナ")
            Me.column借主Ｍａｉｌ = MyBase.Columns("借主Ｍａｉｌ")
        End Sub
        
        ''' <summary>
        ''' Creates the four columns at ordinals 0 to 3 in the order the array in AddQ借主メールコンボRow
        ''' assumes, then sets the key and the length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A stored string column with no expression, written as an XML element.
            Me.column借主コード = New Global.System.Data.DataColumn("借主コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主コード)
            Me.column借主名 = New Global.System.Data.DataColumn("借主名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主名)
            Me.column借主フリガナ = New Global.System.Data.DataColumn("借主フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主フリガナ)
            Me.column借主Ｍａｉｌ = New Global.System.Data.DataColumn("借主Ｍａｉｌ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主Ｍａｉｌ)
            ' Constraint1 is created as the primary key, which enables Rows.Find in FindBy借主コード.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column借主コード}, true))
            ' Each row must carry a distinct, non-null 借主コード before Rows.Add accepts it.
            Me.column借主コード.AllowDBNull = false
            Me.column借主コード.Unique = true
            ' The key allows 5 characters while the other three columns allow 50. A longer value
            ' throws an ArgumentException when assigned and is not truncated.
            Me.column借主コード.MaxLength = 5
            Me.column借主名.MaxLength = 50
            Me.column借主フリガナ.MaxLength = 50
            Me.column借主Ｍａｉｌ.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with all four columns DBNull; 借主コード must be set before the row is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ借主メールコンボRow() As Q借主メールコンボRow
            Return CType(Me.NewRow,Q借主メールコンボRow)
        End Function
        
        ''' <summary>
        ''' Every row for this table is created here as Q借主メールコンボRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q借主メールコンボRow(builder)
        End Function
        
        ''' <summary>
        ''' Names the same type that NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q借主メールコンボRow)
        End Function
        
        ''' <summary>
        ''' Untyped handlers run first; the typed event fires only when subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q借主メールコンボRowChangedEvent) Is Nothing) Then
                RaiseEvent Q借主メールコンボRowChanged(Me, New Q借主メールコンボRowChangeEvent(CType(e.Row,Q借主メールコンボRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change; an exception from a handler propagates to the caller that made
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q借主メールコンボRowChangingEvent) Is Nothing) Then
                RaiseEvent Q借主メールコンボRowChanging(Me, New Q借主メールコンボRowChangeEvent(CType(e.Row,Q借主メールコンボRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The row is in the Deleted state here, so only its Original values can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q借主メールコンボRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q借主メールコンボRowDeleted(Me, New Q借主メールコンボRowChangeEvent(CType(e.Row,Q借主メールコンボRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q借主メールコンボRowDeletingEvent) Is Nothing) Then
                RaiseEvent Q借主メールコンボRowDeleting(Me, New Q借主メールコンボRowChangeEvent(CType(e.Row,Q借主メールコンボRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal at once, so no database delete remains pending
        ''' for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ借主メールコンボRow(ByVal row As Q借主メールコンボRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Q物件件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件件数Row)
        
        ''' <summary>
        ''' The table's only column: an Integer with no constraint, no key and no non-null rule.
        ''' </summary>
        Private column物件コードのカウント As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty one-column table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters find the table by this string.
            Me.TableName = "Q物件件数"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table with a non-Nothing DataSet; no column is created
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name; only a differing culture is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the schema and rows from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the single field to the restored column.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached count column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件コードのカウントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column物件コードのカウント
            End Get
        End Property
        
        ''' <summary>
        ''' Counts deleted-but-unaccepted rows too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access; Item(0) on an empty table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q物件件数Row
            Get
                Return CType(Me.Rows(index),Q物件件数Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised from the overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件件数RowChanging As Q物件件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件件数RowChanged As Q物件件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件件数RowDeleting As Q物件件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q物件件数RowDeleted As Q物件件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row; no constraint can reject it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ物件件数Row(ByVal row As Q物件件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a row holding the given Integer and returns it; repeated values are accepted, since
        ''' the column carries no uniqueness rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ物件件数Row(ByVal 物件コードのカウント As Integer) As Q物件件数Row
            Dim rowQ物件件数Row As Q物件件数Row = CType(Me.NewRow,Q物件件数Row)
            ' One slot for the single column at ordinal 0.
            Dim columnValuesArray() As Object = New Object() {物件コードのカウント}
            rowQ物件件数Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ物件件数Row)
            Return rowQ物件件数Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy made by the base Clone through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q物件件数DataTable = CType(MyBase.Clone,Q物件件数DataTable)
            ' Binds the clone's field to its own column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create the typed instance that Clone casts to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q物件件数DataTable()
        End Function
        
        ''' <summary>
        ''' Binds the field by name; a missing name leaves it Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column物件コードのカウント = MyBase.Columns("物件コードのカウント")
        End Sub
        
        ''' <summary>
        ''' Adds one Integer column and no key, so the class has no FindBy method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A plain stored Integer column written as an XML element.
            Me.column物件コードのカウント = New Global.System.Data.DataColumn("物件コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column物件コードのカウント)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose value is DBNull until assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ物件件数Row() As Q物件件数Row
            Return CType(Me.NewRow,Q物件件数Row)
        End Function
        
        ''' <summary>
        ''' Every row for this table is created here as Q物件件数Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q物件件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q物件件数Row)
        End Function
        
        ''' <summary>
        ''' Base handlers first, then the typed event if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q物件件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q物件件数RowChanged(Me, New Q物件件数RowChangeEvent(CType(e.Row,Q物件件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change; an exception from a handler propagates to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q物件件数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q物件件数RowChanging(Me, New Q物件件数RowChangeEvent(CType(e.Row,Q物件件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The deleted row exposes only its Original version here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q物件件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q物件件数RowDeleted(Me, New Q物件件数RowChangeEvent(CType(e.Row,Q物件件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q物件件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q物件件数RowDeleting(Me, New Q物件件数RowChangeEvent(CType(e.Row,Q物件件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal immediately, leaving no pending delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ物件件数Row(ByVal row As Q物件件数Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Q借主最終コードDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q借主最終コードRow)
        
        ''' <summary>
        ''' The only column: a String of at most 50 characters, nullable and unconstrained. Callers
        ''' that need a number from it must convert the text themselves.
        ''' </summary>
        Private column借主コードの最大 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty one-column table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters find the table by this string.
            Me.TableName = "Q借主最終コード"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table whose DataSet must not be Nothing; no column is
        ''' created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared; a matching culture is left inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the schema and rows from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the single field to the restored column.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached String column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主コードの最大Column() As Global.System.Data.DataColumn
            Get
                Return Me.column借主コードの最大
            End Get
        End Property
        
        ''' <summary>
        ''' Rows marked deleted are counted until changes are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access; the table has no key to search by.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q借主最終コードRow
            Get
                Return CType(Me.Rows(index),Q借主最終コードRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主最終コードRowChanging As Q借主最終コードRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主最終コードRowChanged As Q借主最終コードRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主最終コードRowDeleting As Q借主最終コードRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主最終コードRowDeleted As Q借主最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row; only a row that already belongs to a table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ借主最終コードRow(ByVal row As Q借主最終コードRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a row holding the given string. A value longer than 50 characters throws an
        ''' ArgumentException at the ItemArray assignment, before the row is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ借主最終コードRow(ByVal 借主コードの最大 As String) As Q借主最終コードRow
            Dim rowQ借主最終コードRow As Q借主最終コードRow = CType(Me.NewRow,Q借主最終コードRow)
            ' One slot for the single column at ordinal 0.
            Dim columnValuesArray() As Object = New Object() {借主コードの最大}
            rowQ借主最終コードRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ借主最終コードRow)
            Return rowQ借主最終コードRow
        End Function
        
        ''' <summary>
        ''' Schema-only copy produced by the base Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q借主最終コードDataTable = CType(MyBase.Clone,Q借主最終コードDataTable)
            ' Binds the clone's field to its own column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance that the cast in Clone needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q借主最終コードDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the field by name; a missing name leaves it Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column借主コードの最大 = MyBase.Columns("借主コードの最大")
        End Sub
        
        ''' <summary>
        ''' One String column with a 50-character limit and no key, so no FindBy method exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Stored as text, not as a number, so comparisons and sorting on it follow string
            ' rules.
            Me.column借主コードの最大 = New Global.System.Data.DataColumn("借主コードの最大", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主コードの最大)
            ' Longer values are rejected with an ArgumentException when assigned, not truncated.
            Me.column借主コードの最大.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with DBNull in its only column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ借主最終コードRow() As Q借主最終コードRow
            Return CType(Me.NewRow,Q借主最終コードRow)
        End Function
        
        ''' <summary>
        ''' Every row for this table is created here as Q借主最終コードRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q借主最終コードRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q借主最終コードRow)
        End Function
        
        ''' <summary>
        ''' Untyped handlers run first; the typed event fires only when subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q借主最終コードRowChangedEvent) Is Nothing) Then
                RaiseEvent Q借主最終コードRowChanged(Me, New Q借主最終コードRowChangeEvent(CType(e.Row,Q借主最終コードRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change; an exception from a handler propagates to the changing call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q借主最終コードRowChangingEvent) Is Nothing) Then
                RaiseEvent Q借主最終コードRowChanging(Me, New Q借主最終コードRowChangeEvent(CType(e.Row,Q借主最終コードRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Only Original values are readable on the deleted row here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q借主最終コードRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q借主最終コードRowDeleted(Me, New Q借主最終コードRowChangeEvent(CType(e.Row,Q借主最終コードRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, with current values still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q借主最終コードRowDeletingEvent) Is Nothing) Then
                RaiseEvent Q借主最終コードRowDeleting(Me, New Q借主最終コードRowChangeEvent(CType(e.Row,Q借主最終コードRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal at once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ借主最終コードRow(ByVal row As Q借主最終コードRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Q担当者履歴明細コード最終値DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q担当者履歴明細コード最終値Row)
        
        ''' <summary>
        ''' The only column: an Integer with no constraint, no key and no non-null rule.
        ''' </summary>
        Private column明細コード最終値 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty one-column table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters find the table by this string.
            Me.TableName = "Q担当者履歴明細コード最終値"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table that must belong to a DataSet; no column is
        ''' created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The culture is copied only when its name differs from the DataSet's.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied without comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the schema and rows from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the single field to the restored column.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 明細コード最終値Column() As Global.System.Data.DataColumn
            Get
                Return Me.column明細コード最終値
            End Get
        End Property
        
        ''' <summary>
        ''' Includes deleted rows until AcceptChanges or RejectChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access; Item(0) throws when the table is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q担当者履歴明細コード最終値Row
            Get
                Return CType(Me.Rows(index),Q担当者履歴明細コード最終値Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events raised by the overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴明細コード最終値RowChanging As Q担当者履歴明細コード最終値RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴明細コード最終値RowChanged As Q担当者履歴明細コード最終値RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴明細コード最終値RowDeleting As Q担当者履歴明細コード最終値RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者履歴明細コード最終値RowDeleted As Q担当者履歴明細コード最終値RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row; no constraint can reject it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ担当者履歴明細コード最終値Row(ByVal row As Q担当者履歴明細コード最終値Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a row holding the given Integer and returns it; the same value may be added any
        ''' number of times.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ担当者履歴明細コード最終値Row(ByVal 明細コード最終値 As Integer) As Q担当者履歴明細コード最終値Row
            Dim rowQ担当者履歴明細コード最終値Row As Q担当者履歴明細コード最終値Row = CType(Me.NewRow,Q担当者履歴明細コード最終値Row)
            ' One slot for the column at ordinal 0.
            Dim columnValuesArray() As Object = New Object() {明細コード最終値}
            rowQ担当者履歴明細コード最終値Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ担当者履歴明細コード最終値Row)
            Return rowQ担当者履歴明細コード最終値Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy produced by the base Clone through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q担当者履歴明細コード最終値DataTable = CType(MyBase.Clone,Q担当者履歴明細コード最終値DataTable)
            ' Binds the clone's field to its own column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance for Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q担当者履歴明細コード最終値DataTable()
        End Function
        
        ''' <summary>
        ''' Binds the field by name; a missing name leaves it Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column明細コード最終値 = MyBase.Columns("明細コード最終値")
        End Sub
        
        ''' <summary>
        ''' One Integer column without key or constraint, so rows can be reached only by position or
        ''' by enumeration.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A plain stored Integer column written as an XML element.
            Me.column明細コード最終値 = New Global.System.Data.DataColumn("明細コード最終値", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column明細コード最終値)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose value is DBNull until set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ担当者履歴明細コード最終値Row() As Q担当者履歴明細コード最終値Row
            Return CType(Me.NewRow,Q担当者履歴明細コード最終値Row)
        End Function
        
        ''' <summary>
        ''' Every row for this table is created here as Q担当者履歴明細コード最終値Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q担当者履歴明細コード最終値Row(builder)
        End Function
        
        ''' <summary>
        ''' Must match the type NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q担当者履歴明細コード最終値Row)
        End Function
        
        ''' <summary>
        ''' Base handlers first, then the typed event if it has subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q担当者履歴明細コード最終値RowChangedEvent) Is Nothing) Then
                RaiseEvent Q担当者履歴明細コード最終値RowChanged(Me, New Q担当者履歴明細コード最終値RowChangeEvent(CType(e.Row,Q担当者履歴明細コード最終値Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change; an exception from a handler propagates to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q担当者履歴明細コード最終値RowChangingEvent) Is Nothing) Then
                RaiseEvent Q担当者履歴明細コード最終値RowChanging(Me, New Q担当者履歴明細コード最終値RowChangeEvent(CType(e.Row,Q担当者履歴明細コード最終値Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Only Original values can be read from the deleted row here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q担当者履歴明細コード最終値RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q担当者履歴明細コード最終値RowDeleted(Me, New Q担当者履歴明細コード最終値RowChangeEvent(CType(e.Row,Q担当者履歴明細コード最終値Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row's current values are still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q担当者履歴明細コード最終値RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q担当者履歴明細コード最終値RowDeleting(Me, New Q担当者履歴明細コード最終値RowChangeEvent(CType(e.Row,Q担当者履歴明細コード最終値Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal, leaving no pending delete for an adapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ担当者履歴明細コード最終値Row(ByVal row As Q担当者履歴明細コード最終値Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class Q手紙文件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q手紙文件数Row)
        
        ''' <summary>
        ''' The only column: an Integer without key, uniqueness or non-null rule.
        ''' </summary>
        Private column手紙文コードのカウント As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds the empty one-column table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet and its adapters find the table by this string.
            Me.TableName = "Q手紙文件数"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an untyped table that has a DataSet; no column is created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when it differs from the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name; only a differing culture is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when it differs.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base class restores the schema and rows from the serialized data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Binds the single field to the restored column.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached Integer column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 手紙文コードのカウントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column手紙文コードのカウント
            End Get
        End Property
        
        ''' <summary>
        ''' Counts deleted-but-unaccepted rows as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed access; out-of-range indexes throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q手紙文件数Row
            Get
                Return CType(Me.Rows(index),Q手紙文件数Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q手紙文件数RowChanging As Q手紙文件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q手紙文件数RowChanged As Q手紙文件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q手紙文件数RowDeleting As Q手紙文件数RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q手紙文件数RowDeleted As Q手紙文件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row; no constraint applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ手紙文件数Row(ByVal row As Q手紙文件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Adds a row holding the given Integer; calling AddQ手紙文件数Row(5) twice leaves two rows
        ''' holding 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ手紙文件数Row(ByVal 手紙文コードのカウント As Integer) As Q手紙文件数Row
            Dim rowQ手紙文件数Row As Q手紙文件数Row = CType(Me.NewRow,Q手紙文件数Row)
            ' One slot for the column at ordinal 0.
            Dim columnValuesArray() As Object = New Object() {手紙文コードのカウント}
            rowQ手紙文件数Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ手紙文件数Row)
            Return rowQ手紙文件数Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy produced by the base Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q手紙文件数DataTable = CType(MyBase.Clone,Q手紙文件数DataTable)
            ' Binds the clone's field to its own column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed instance that Clone casts to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q手紙文件数DataTable()
        End Function
        
        ''' <summary>
        ''' Binds the field by name; a missing name leaves it Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column手紙文コードのカウント = MyBase.Columns("手紙文コードのカウント")
        End Sub
        
        ''' <summary>
        ''' One Integer column and no key, so there is no FindBy method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' A plain stored Integer column written as an XML element.
            Me.column手紙文コードのカウント = New Global.System.Data.DataColumn("手紙文コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column手紙文コードのカウント)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with DBNull in its column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ手紙文件数Row() As Q手紙文件数Row
            Return CType(Me.NewRow,Q手紙文件数Row)
        End Function
        
        ''' <summary>
        ''' Every row for this table is created here as Q手紙文件数Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q手紙文件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Names the same type that NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q手紙文件数Row)
        End Function
        
        ''' <summary>
        ''' Untyped handlers first; the typed event fires only when subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q手紙文件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q手紙文件数RowChanged(Me, New Q手紙文件数RowChangeEvent(CType(e.Row,Q手紙文件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change; an exception from a handler propagates to the code that made
        ''' the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q手紙文件数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q手紙文件数RowChanging(Me, New Q手紙文件数RowChangeEvent(CType(e.Row,Q手紙文件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The deleted row exposes only its Original version here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q手紙文件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q手紙文件数RowDeleted(Me, New Q手紙文件数RowChangeEvent(CType(e.Row,Q手紙文件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while current values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q手紙文件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q手紙文件数RowDeleting(Me, New Q手紙文件数RowChangeEvent(CType(e.Row,Q手紙文件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row and accepts the removal immediately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ手紙文件数Row(ByVal row As Q手紙文件数Row)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class Q担当者履歴RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, set once by the constructor. No setter exists, so a handler
        ''' cannot swap it for another row.
        ''' </summary>
        Private eventRow As Q担当者履歴Row
        
        ''' <summary>
        ''' The DataRowAction that caused the event, such as Add, Change, Delete or Commit, fixed at
        ''' construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action exactly as given, with no check, so a Nothing row is kept as
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As Q担当者履歴Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the row passed to the constructor, already typed, so handlers need no cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As Q担当者履歴Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action, which tells a handler whether the row was added, changed,
        ''' deleted or committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
