Option Strict Off
Option Explicit On

Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow)
        
        ''' <summary>
        ''' Each property returns the DataColumn object itself, not a value from a row. To read a
        ''' value, use row(table.xxxColumn), and to test for null, use row.IsNull(table.xxxColumn).
        ''' This skips the name lookup that row("name") performs, and a misspelled property fails at
        ''' compile time, where a misspelled string fails only when the line runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 登記簿上の所有者氏名Column() As Global.System.Data.DataColumn
            Get
                ' A DataColumn's settings, such as AllowDBNull, MaxLength, DefaultValue, ReadOnly
                ' and Expression, apply to every row in the table. Changing them through this
                ' reference changes the rules for all rows, not just the row being edited.
                Return Me.column登記簿上の所有者氏名
            End Get
        End Property
        
        ''' <summary>
        ''' GeneratedCodeAttribute marks these members as tool output. Code-analysis and metrics
        ''' tools that honour the attribute skip them, so warnings that would apply to hand-written
        ''' members are not reported here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 登記簿上の所有者住所Column() As Global.System.Data.DataColumn
            Get
                ' Passing this column to the indexer of a row from another DataTable throws
                ' ArgumentException, because the column belongs only to this table. Rows copied
                ' into another table must be read through that table's own columns.
                Return Me.column登記簿上の所有者住所
            End Get
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute tells the debugger, when Just My Code is on, to treat these
        ''' getters as non-user code. Stepping into an expression such as row(table.貸主との関係Column)
        ''' therefore moves on to the caller's next statement instead of entering this Get block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主との関係Column() As Global.System.Data.DataColumn
            Get
                ' The getter reads a field and does nothing else, with no lookup or allocation.
                ' Calling it inside a row loop costs the same as holding the column in a local
                ' variable, and both forms read the same cell.
                Return Me.column貸主との関係
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowExtensions.Field(Of T) method reads a cell through this column and returns
        ''' Nothing for a null cell instead of DBNull.Value when T is a reference or nullable type.
        ''' Field(Of Integer) on a null cell still throws InvalidCastException, while Field(Of
        ''' Integer?) returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 摘要Column() As Global.System.Data.DataColumn
            Get
                ' A null cell comes back as DBNull.Value, not Nothing. With Option Strict Off,
                ' assigning that straight to a String or numeric variable compiles but throws
                ' InvalidCastException at run time, so check row.IsNull with this column first.
                Return Me.column摘要
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetField(table.特約事項Column, Nothing) stores DBNull.Value in the cell, so a later
        ''' row.IsNull(table.特約事項Column) on that row returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 特約事項Column() As Global.System.Data.DataColumn
            Get
                ' Bound controls hand back DataRowView objects, and their indexer takes only a
                ' column name or an ordinal, not a DataColumn. From such code, reach the cell as
                ' drv.Row(table.特約事項Column) to keep using this property.
                Return Me.column特約事項
            End Get
        End Property
        
        ''' <summary>
        ''' A DataTable.ColumnChanging or ColumnChanged handler receives e.Column. Testing e.Column
        ''' Is table.担当者名Column picks out edits to this column by object identity, with no string
        ''' comparison against a name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 担当者名Column() As Global.System.Data.DataColumn
            Get
                ' Inside a ColumnChanging handler, replacing e.ProposedValue changes what is
                ' stored in this column. An exception thrown there stops the assignment, and the
                ' cell keeps its previous value.
                Return Me.column担当者名
            End Get
        End Property
        
        ''' <summary>
        ''' After an edit, row(col, DataRowVersion.Original) returns the value as of the last
        ''' AcceptChanges, while row(col) returns the new one. For example, a cell loaded as "A" and
        ''' then set to "B" reads "A" and "B" through the two calls, and after AcceptChanges both
        ''' read "B".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保全措置を講ずるかどうかColumn() As Global.System.Data.DataColumn
            Get
                ' Because the property is ReadOnly, callers cannot swap in a different DataColumn
                ' object. They can still change the returned column's own settings, which affects
                ' every row.
                Return Me.column保全措置を講ずるかどうか
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit the row holds a Proposed version.
        ''' row.HasVersion(DataRowVersion.Proposed) tells whether row(col, DataRowVersion.Proposed)
        ''' can be read, and CancelEdit discards the proposed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保全措置を行う機関Column() As Global.System.Data.DataColumn
            Get
                ' RejectChanges on the row or the table puts the Original value back into this
                ' column for modified rows. It also removes rows that were added since the last
                ' AcceptChanges.
                Return Me.column保全措置を行う機関
            End Get
        End Property
        
        ''' <summary>
        ''' row.SetColumnError(table.金銭貸借のあっせんの有無Column, text) attaches a message to this one cell,
        ''' and row.GetColumnError with the same column reads it back. A DataGridView bound to the
        ''' table shows that message at the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 金銭貸借のあっせんの有無Column() As Global.System.Data.DataColumn
            Get
                ' A column error makes row.HasErrors and the table's HasErrors True. They stay set
                ' until ClearErrors runs or the column's error text is set to empty. The error
                ' does not change or block the value stored in the cell.
                Return Me.column金銭貸借のあっせんの有無
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.Caption is the text grid headers display, and it defaults to ColumnName.
        ''' Setting Caption changes the header without touching ColumnName, so filters and bindings
        ''' that use the name keep working.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 内容Column() As Global.System.Data.DataColumn
            Get
                ' 内容Column has its own ColumnName. A caller that binds or filters by this short
                ' name must make sure the name is unique in the table, because
                ' DataColumnCollection rejects duplicate names.
                Return Me.column内容
            End Get
        End Property
        
        ''' <summary>
        ''' If this column holds strings, MaxLength caps their length, and -1 means no cap. With
        ''' MaxLength 50, assigning a 51-character string throws ArgumentException at once, while a
        ''' 50-character string is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 金銭の貸借が成立しないときの措置Column() As Global.System.Data.DataColumn
            Get
                ' NewRow copies DefaultValue into the column of each row it creates, so a row
                ' added without touching this column carries that value rather than DBNull.Value.
                ' Changing DefaultValue later leaves existing rows as they are.
                Return Me.column金銭の貸借が成立しないときの措置
            End Get
        End Property
        
        ''' <summary>
        ''' When ReadOnly is True on this column, assigning to it in a row already added to the
        ''' table throws ReadOnlyException. A detached row from NewRow can still be filled before
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 当該建物の存する区域Column() As Global.System.Data.DataColumn
            Get
                ' Setting Expression on a column makes it computed from other columns and
                ' read-only, so its cells cannot be assigned through the row.
                Return Me.column当該建物の存する区域
            End Get
        End Property
        
        ''' <summary>
        ''' Column names inside a filter or Sort string can be wrapped in square brackets, as in
        ''' "[name] = 'x'". Brackets stop names with spaces, symbols or reserved words from being
        ''' misread, and a closing bracket or backslash inside a name must be escaped with a
        ''' backslash.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property アスベスト石綿使用調査の記録の有無Column() As Global.System.Data.DataColumn
            Get
                ' Filters passed to Select or DataView.RowFilter name columns by their ColumnName
                ' string, not by this property. Building such a filter from this column's
                ' ColumnName keeps the filter in step with the column.
                Return Me.columnアスベスト石綿使用調査の記録の有無
            End Get
        End Property
        
        ''' <summary>
        ''' A text literal in a filter goes in single quotes, and each quote inside the text is
        ''' doubled. A search for it's becomes 'it''s', and leaving the quote single makes Select
        ''' throw while parsing the filter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property アスベスト石綿使用調査の内容等Column() As Global.System.Data.DataColumn
            Get
                ' In a LIKE comparison, the wildcards * and % are accepted only at the start or
                ' end of the pattern, so '*abc*' works and 'a*c' is rejected. A literal * or % in
                ' the text is written inside brackets, as '[*]'.
                Return Me.columnアスベスト石綿使用調査の内容等
            End Get
        End Property
        
        ''' <summary>
        ''' String comparisons in Select, RowFilter and Sort follow the table's CaseSensitive and
        ''' Locale settings. The same filter on this column can match different rows after either
        ''' property changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 耐震診断の有無Column() As Global.System.Data.DataColumn
            Get
                ' Select with only a filter returns matching rows in primary key order, or in the
                ' order they were added if the table has no key. A sort string such as "[name]
                ' DESC" passed as the second argument sets the order explicitly.
                Return Me.column耐震診断の有無
            End Get
        End Property
        
        ''' <summary>
        ''' When a DataView sorts on this column ascending, rows whose cell is DBNull.Value come
        ''' before all non-null values. With DESC those rows come last.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 耐震診断の内容等Column() As Global.System.Data.DataColumn
            Get
                ' DataView.RowStateFilter chooses which rows a view lists. With
                ' DataViewRowState.Deleted the view lists deleted rows and shows this column's
                ' Original value for them.
                Return Me.column耐震診断の内容等
            End Get
        End Property
        
        ''' <summary>
        ''' DataColumn.Ordinal is this column's zero-based position. If it is the fifth column,
        ''' Ordinal is 4 and row(4) reads the same cell. After another column is moved ahead of it,
        ''' row(4) names a different column, while row(table.用途制限Column) still reads this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 用途制限Column() As Global.System.Data.DataColumn
            Get
                ' Columns.Add, Columns.Remove and DataColumn.SetOrdinal all renumber Ordinal
                ' values. For example, SetOrdinal(0) on this column moves each column that was
                ' before it up by one position.
                Return Me.column用途制限
            End Get
        End Property
        
        ''' <summary>
        ''' row.ItemArray lists cell values in Ordinal order. Code that copies ItemArray from one
        ''' table to another relies on both tables ordering their columns the same way, and this
        ''' property plays no part in that copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ペットの飼育Column() As Global.System.Data.DataColumn
            Get
                ' Columns.Contains(name) tests for a name, and Columns.IndexOf(table.ペットの飼育Column)
                ' finds this object's position. IndexOf returns -1 for a column that is not in the
                ' collection.
                Return Me.columnペットの飼育
            End Get
        End Property
        
        ''' <summary>
        ''' DataSet.Merge and DataTable.Merge pair columns by ColumnName, not by DataColumn object.
        ''' An incoming column with a name that is not here is added under the default
        ''' MissingSchemaAction.Add, or dropped or rejected under the other settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ピアノ楽器等の演奏Column() As Global.System.Data.DataColumn
            Get
                ' DataColumn.ExtendedProperties is a per-column collection of arbitrary key and
                ' value pairs. Values stored there stay with this column object and are reachable
                ' through this property.
                Return Me.columnピアノ楽器等の演奏
            End Get
        End Property
        
        ''' <summary>
        ''' To find which cells of a Modified row changed, compare row(col, DataRowVersion.Original)
        ''' with row(col, DataRowVersion.Current) column by column. RowState marks the row as a
        ''' whole and does not say which columns differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 制限その他テキストColumn() As Global.System.Data.DataColumn
            Get
                ' This is separate from 制限その他Column. Writing through one property leaves the other
                ' column's value untouched in the row.
                Return Me.column制限その他テキスト
            End Get
        End Property
        
        ''' <summary>
        ''' GetChanges(DataRowState.Modified) returns a new table with copies of the modified rows,
        ''' or Nothing when there are none. Check for Nothing first, and read the copy's rows
        ''' through the copy's own column properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 制限その他Column() As Global.System.Data.DataColumn
            Get
                ' This column and 制限その他テキストColumn are two independent columns. Nothing here keeps
                ' one consistent with the other, so a caller that clears or sets one must handle
                ' the other itself.
                Return Me.column制限その他
            End Get
        End Property
        
        ''' <summary>
        ''' AcceptChanges copies each Current value into Original and sets RowState to Unchanged.
        ''' After it, row(table.利用制限Column, DataRowVersion.Original) returns the latest value, and
        ''' the earlier value can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 利用制限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column利用制限
            End Get
        End Property
        
        ''' <summary>
        ''' A DataAdapter parameter finds this column by the name string in its SourceColumn and
        ''' uses SourceVersion to choose the Current or Original value. The DataColumn object
        ''' returned here plays no part in that mapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 用途制限２Column() As Global.System.Data.DataColumn
            Get
                ' 用途制限２Column is a distinct column from 用途制限Column. Filling one never fills the
                ' other, so code that copies or resets restriction data must set both.
                Return Me.column用途制限２
            End Get
        End Property
        
        ''' <summary>
        ''' Both IsDBNull(row(col)) from the Visual Basic runtime and row.IsNull(col) detect a null
        ''' cell. row.IsNull also accepts a DataRowVersion argument, so it can test the Original
        ''' value as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ペットの飼育２Column() As Global.System.Data.DataColumn
            Get
                ' This is a distinct column from ペットの飼育Column, and each has its own value, null
                ' state and row version.
                Return Me.columnペットの飼育２
            End Get
        End Property
        
        ''' <summary>
        ''' Because the table inherits TypedTableBase(Of PropertyRow), For Each and LINQ over it
        ''' yield PropertyRow objects. A query such as Where(Function(r) Not
        ''' r.IsNull(table.ピアノ楽器等の演奏２Column)) drops null cells before any code casts the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ピアノ楽器等の演奏２Column() As Global.System.Data.DataColumn
            Get
                ' This is a distinct column from ピアノ楽器等の演奏Column. A filter or binding built on one
                ' does not see changes made to the other.
                Return Me.columnピアノ楽器等の演奏２
            End Get
        End Property
        
        ''' <summary>
        ''' An Expression on another column can name this one, for example "IsNull([name], 'none')".
        ''' The IsNull function there replaces DBNull with its second argument, and the computed
        ''' column is recalculated whenever this cell changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 制限その他２テキストColumn() As Global.System.Data.DataColumn
            Get
                ' This is independent of 制限その他テキストColumn and of 制限その他２Column. No rule in this
                ' table ties the three together.
                Return Me.column制限その他２テキスト
            End Get
        End Property
        
        ''' <summary>
        ''' A DataTable supports several threads reading at once, but any write, including a cell
        ''' assignment through this column, must be synchronized with all other access to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 制限その他２Column() As Global.System.Data.DataColumn
            Get
                ' This is paired by name with 制限その他２テキストColumn, but the two are stored and
                ' validated separately.
                Return Me.column制限その他２
            End Get
        End Property
        
        ''' <summary>
        ''' Two DataColumn values are the same column only when Is returns True, even if their
        ''' ColumnName values match. This matters when code holds columns taken from a copy of the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 利用制限２Column() As Global.System.Data.DataColumn
            Get
                ' This is a distinct column from 利用制限Column, and setting one leaves the other
                ' unchanged.
                Return Me.column利用制限２
            End Get
        End Property
        
        ''' <summary>
        ''' WriteXml writes no element or attribute for a cell holding DBNull.Value, and ReadXml
        ''' leaves the cell DBNull when that element is absent. After a round trip, a null cell and
        ''' an omitted one look the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電気３Column() As Global.System.Data.DataColumn
            Get
                ' ColumnMapping decides how WriteXml writes this column. Element is the default,
                ' Attribute puts the value on the row element, and Hidden leaves the column out of
                ' the XML.
                Return Me.column電気３
            End Get
        End Property
        
        ''' <summary>
        ''' row.Delete keeps the row as Deleted until AcceptChanges, so its Original values stay
        ''' readable. Rows.Remove behaves as Delete followed by AcceptChanges, so the row leaves the
        ''' table at once and nothing of it is tracked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property アンペアColumn() As Global.System.Data.DataColumn
            Get
                ' Reading a cell through this column while the row is Deleted throws
                ' DeletedRowInaccessibleException. Deleted rows can be read only with
                ' DataRowVersion.Original.
                Return Me.columnアンペア
            End Get
        End Property
        
        ''' <summary>
        ''' If this column alone becomes the PrimaryKey, AllowDBNull becomes False and Unique
        ''' becomes True. Rows.Find can then look up rows by its value, and a duplicate value throws
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電気メーターColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電気メーター
            End Get
        End Property
        
        ''' <summary>
        ''' Setting Unique to True adds a UniqueConstraint on this column to the table's
        ''' Constraints, and assigning a value another row already holds then throws
        ''' ConstraintException. Setting Unique back to False removes that constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 動力Column() As Global.System.Data.DataColumn
            Get
                Return Me.column動力
            End Get
        End Property
        
        ''' <summary>
        ''' A DataRelation that uses this column as parent or child needs the matched column to have
        ''' the same DataType. Creating the relation with mismatched types throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ガス３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnガス３
            End Get
        End Property
        
        ''' <summary>
        ''' BeginLoadData turns off notifications, index upkeep and constraint checks while many
        ''' rows are filled. EndLoadData turns them back on and raises any constraint violation at
        ''' that point, for this column as for the rest.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ガスメーターColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnガスメーター
            End Get
        End Property
        
        ''' <summary>
        ''' When AutoIncrement is True, new rows get values from AutoIncrementSeed, advancing by
        ''' AutoIncrementStep. Seed 1 and step 1 give 1, 2, 3, while seed -1 and step -1 give -1,
        ''' -2, -3, which stay apart from positive values already in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property コンロ３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnコンロ３
            End Get
        End Property
        
        ''' <summary>
        ''' If this column stores Boolean values, row.Field(Of Boolean?)(table.ガスチェックColumn) yields
        ''' True, False, or Nothing for a null cell. A plain Boolean variable has no way to hold the
        ''' null case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ガスチェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnガスチェック
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clear removes every row but keeps the columns, so this reference stays usable
        ''' after Clear. If the column is removed from Columns instead, the field still points at
        ''' it, and its Table property is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電気チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column電気チェック
            End Get
        End Property
        
        ''' <summary>
        ''' DataGridViewColumn.DataPropertyName and Binding take a column name as a string. Passing
        ''' table.台所３Column.ColumnName rather than a literal keeps such bindings pointed at this
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 台所３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台所３
            End Get
        End Property
        
        ''' <summary>
        ''' A row from NewRow stays Detached until Rows.Add. Values set through this column before
        ''' then are not visible to Select, DataView or GetChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 流しチェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column流しチェック
            End Get
        End Property
        
        ''' <summary>
        ''' row(col).Equals(value) is False for a null cell, because the stored DBNull.Value equals
        ''' nothing but DBNull. Test IsNull first when a null cell should count as a match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 調理台チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column調理台チェック
            End Get
        End Property
        
        ''' <summary>
        ''' CopyToDataTable over a query of PropertyRow builds a plain DataTable with new DataColumn
        ''' objects of the same names. Its cells are read by name or through its own Columns, not
        ''' through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property オープンチェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnオープンチェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 食器棚チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column食器棚チェック
            End Get
        End Property
        
        ''' <summary>
        ''' A filter such as "[name] IS NULL" or "[name] IS NOT NULL" selects rows by whether this
        ''' cell is DBNull. For example, table.Select("[name] IS NULL").Length counts the rows whose
        ''' cell is null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 換気扇チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column換気扇チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property レンジフードチェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnレンジフードチェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property トイレ３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnトイレ３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property トイレ３の２Column() As Global.System.Data.DataColumn
            Get
                ' トイレ３Column, トイレ３の２Column, トイレ３の３Column and トイレ３の４Column are four independent
                ' columns. Code that clears the set must clear each of them.
                Return Me.columnトイレ３の２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property トイレ３の３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnトイレ３の３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property トイレ３の４Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnトイレ３の４
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning through this column to an Unchanged row sets its RowState to Modified, while
        ''' an Added row stays Added. In both cases GetChanges picks up the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 浴室３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column浴室３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property シャワーColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnシャワー
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 洗面所３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column洗面所３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 洗面器チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column洗面器チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 鏡チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column鏡チェック
            End Get
        End Property
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit, ColumnChanging fires for each assignment, but RowChanging
        ''' and RowChanged fire once at EndEdit. Several columns can be set before the row-level
        ''' handlers see the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 給湯３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給湯３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 厨房チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column厨房チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 浴室チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column浴室チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 洗面チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column洗面チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 洗濯チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column洗濯チェック
            End Get
        End Property
        
        ''' <summary>
        ''' An empty string is a value, not a null. row.IsNull returns False for "", so code that
        ''' looks for a blank entry in this column must test for both DBNull and the empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他給湯テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他給湯テキスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他給湯チェックColumn() As Global.System.Data.DataColumn
            Get
                ' This column and その他給湯テキストColumn are independent. Clearing the check column does
                ' not clear the text, and the reverse is also true.
                Return Me.columnその他給湯チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電気チェック２Column() As Global.System.Data.DataColumn
            Get
                ' This is a separate column from 電気チェックColumn, and each holds its own value.
                Return Me.column電気チェック２
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ガスチェック２Column() As Global.System.Data.DataColumn
            Get
                ' This is a separate column from ガスチェックColumn. Reading one never reflects a change
                ' made to the other.
                Return Me.columnガスチェック２
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.ToTable(True, name) returns a new table with one row for each distinct value of
        ''' the named column. Cells holding "a", "b" and "a" give two rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 冷暖房３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column冷暖房３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 配管スリーブColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column配管スリーブ
            End Get
        End Property
        
        ''' <summary>
        ''' DataView.Find and FindRows search on the view's Sort key, so a view sorted on this
        ''' column's name finds rows by its value. Find returns -1 when nothing matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property エアコンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnエアコン
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property セントラルヒーティングColumn() As Global.System.Data.DataColumn
            Get
                ' Data binding in Windows Forms and ReportViewer fields refer to columns by name.
                ' Renaming the underlying column breaks those bindings even though this property
                ' only returns the field.
                Return Me.columnセントラルヒーティング
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 照明３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column照明３
            End Get
        End Property
        
        ''' <summary>
        ''' DataType cannot be changed once any row holds data in this column, and trying to do so
        ''' throws. Set the type while the table is still empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 備付家具３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備付家具３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 下駄箱チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column下駄箱チェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property クローゼットチェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnクローゼットチェック
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 冷蔵庫チェックColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column冷蔵庫チェック
            End Get
        End Property
        
        ''' <summary>
        ''' Setting AllowDBNull to False while any row holds DBNull in this column throws. Fill or
        ''' clear those cells first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他備付家具テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnその他備付家具テキスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property その他備付家具チェックColumn() As Global.System.Data.DataColumn
            Get
                ' This column and その他備付家具テキストColumn are independent, so code that resets one must
                ' also reset the other if both are meant to agree.
                Return Me.columnその他備付家具チェック
            End Get
        End Property
        
        ''' <summary>
        ''' A Sort string can list several columns, as in "[a] ASC, [b] DESC". The second column
        ''' only orders rows that tie on the first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property エレベータ３Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnエレベータ３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 人乗りColumn() As Global.System.Data.DataColumn
            Get
                ' This column is referenced by its DataColumn object. Code that relies on its
                ' position in Columns instead breaks if columns are added or reordered.
                Return Me.column人乗り
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 基Column() As Global.System.Data.DataColumn
            Get
                ' 基Column is used as it stands. Its meaning is fixed by the table schema, not by
                ' anything in this accessor.
                Return Me.column基
            End Get
        End Property
        
        ''' <summary>
        ''' Merge(table, preserveChanges) with True keeps the current values of rows that were
        ''' edited here. The incoming values then replace only the Original version of those cells.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話設置３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話設置３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共聴設備３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共聴設備３
            End Get
        End Property
        
        ''' <summary>
        ''' DataTable.Clone copies the schema only, and Copy copies the schema and the rows. Both
        ''' create new DataColumn objects, so cells of the result are read through the result's own
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場３
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場利用Column() As Global.System.Data.DataColumn
            Get
                ' Assigning DBNull.Value here succeeds only while AllowDBNull is True on this
                ' column. Otherwise the row indexer throws NoNullAllowedException.
                Return Me.column駐車場利用
            End Get
        End Property
        
        ''' <summary>
        ''' If this column is numeric, table.Compute("Sum([name])", "") adds its values and skips
        ''' null cells. Cells holding 5000, DBNull and 3000 give 8000.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場月額Column() As Global.System.Data.DataColumn
            Get
                ' Values assigned through row(column) are converted to this column's DataType. A
                ' value that cannot be converted is rejected with an exception at assignment, not
                ' when the row is saved.
                Return Me.column駐車場月額
            End Get
        End Property
        
        ''' <summary>
        ''' ImportRow copies a row into this table together with its RowState and its Original and
        ''' Current values. An imported Modified row still reports its old value through
        ''' DataRowVersion.Original.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場３Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐輪場３
            End Get
        End Property
        
        ''' <summary>
        ''' LoadDataRow takes values in Ordinal order and, when the table has a primary key, updates
        ''' the row with a matching key or else adds a new row. Its Boolean argument decides whether
        ''' AcceptChanges runs on that row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場利用Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐輪場利用
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場月額Column() As Global.System.Data.DataColumn
            Get
                ' The same conversion rule applies here. Assigning text that does not parse to the
                ' column's DataType throws at the moment of assignment.
                Return Me.column駐輪場月額
            End Get
        End Property
        
        ''' <summary>
        ''' row.Field(Of String)(col) is Nothing for a null cell, so calling a method such as
        ''' Contains on the result throws NullReferenceException. Drop null rows, or test for
        ''' Nothing, before string operations.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他３テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他３テキスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他４テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他４テキスト
            End Get
        End Property
        
        ''' <summary>
        ''' Columns(name) looks a column up by name without regard to case, unless two names differ
        ''' only in case. Lookups through this property avoid that rule altogether.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他５テキストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column設備その他５テキスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電気備考Column() As Global.System.Data.DataColumn
            Get
                ' Each 備考 column is separate from the item column it is named after. An item
                ' column and its remarks column can be null or filled independently of each other.
                Return Me.column電気備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ガス備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnガス備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property コンロ備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnコンロ備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 台所備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column台所備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property トイレ備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnトイレ備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 浴室備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column浴室備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 洗面所備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column洗面所備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 給湯備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給湯備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 冷暖房備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column冷暖房備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 照明備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column照明備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 備付家具備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column備付家具備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property エレベータ備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnエレベータ備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 電話設置備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column電話設置備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 共聴設備備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column共聴設備備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐車場備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駐車場備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駐輪場備考Column() As Global.System.Data.DataColumn
            Get
                ' This remarks column, like the others, has no tie to 駐輪場利用Column or 駐輪場月額Column
                ' in this table.
                Return Me.column駐輪場備考
            End Get
        End Property
        
        ''' <summary>
        ''' SetModified and SetAdded change a row's RowState without changing any cell, for example
        ''' so that GetChanges includes it. Both throw InvalidOperationException unless the row is
        ''' Unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 設備その他３備考Column() As Global.System.Data.DataColumn
            Get
                ' This is a separate column from 設備その他３テキストColumn. The text column and this column
                ' are filled independently.
                Return Me.column設備その他３備考
            End Get
        End Property
        
    End Class
    
End Class
