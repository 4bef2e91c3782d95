Namespace __街の不動産屋さん_SQLDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager は、DataSet の変更を 1 つのトランザクションでデータベースに保存します
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the chosen pass order. Its default of 0 is InsertUpdateDelete, so a new manager
        ''' inserts before it updates unless UpdateOrder is changed. Deletes run last under either
        ''' setting.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' GINKOU adapter. It is 5th of the 27 typed tables in the insert pass, the update pass and
        ''' the Connection fallback, and 23rd in the delete pass.
        ''' </summary>
        Private _gINKOUTableAdapter As GINKOUTableAdapter
        
        ''' <summary>
        ''' SITEN adapter. It is 6th in the insert and update passes and 22nd in the delete pass, so
        ''' SITEN inserts follow GINKOU inserts while SITEN deletes come before GINKOU deletes.
        ''' </summary>
        Private _sITENTableAdapter As SITENTableAdapter
        
        ''' <summary>
        ''' Declared only as Component, as are the テーブル名, 手紙文, 通信文, 鉄道 and 駅名 fields. UpdateAll and
        ''' the Connection getter never read any of these six, so changes to their tables are not
        ''' saved by this class.
        ''' </summary>
        Private _tセキュリティTableAdapter As Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Tその他コンボ adapter. It is 26th of 27 in the insert and update passes and 2nd in the delete
        ''' pass, directly after T抽出.
        ''' </summary>
        Private _tその他コンボTableAdapter As Tその他コンボTableAdapter
        
        ''' <summary>
        ''' Typed as plain Component and left out of every pass, like the セキュリティ field.
        ''' </summary>
        Private _tテーブル名TableAdapter As Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' T予定表 adapter. It is 17th in the insert and update passes and 11th in the delete pass.
        ''' </summary>
        Private _t予定表TableAdapter As T予定表TableAdapter
        
        ''' <summary>
        ''' T会社情報 adapter. It is 24th in the insert and update passes and 4th in the delete pass.
        ''' </summary>
        Private _t会社情報TableAdapter As T会社情報TableAdapter
        
        ''' <summary>
        ''' T保証人 adapter. It is 12th in the insert and update passes and 16th in the delete pass.
        ''' </summary>
        Private _t保証人TableAdapter As T保証人TableAdapter
        
        ''' <summary>
        ''' T修理 adapter. It is 14th in the insert and update passes and 12th in the delete pass,
        ''' where it runs just before T管理 rather than after it.
        ''' </summary>
        Private _t修理TableAdapter As T修理TableAdapter
        
        ''' <summary>
        ''' T借主 adapter. It is 9th in the insert and update passes and 19th in the delete pass.
        ''' </summary>
        Private _t借主TableAdapter As T借主TableAdapter
        
        ''' <summary>
        ''' T入居者 adapter. It is 11th in the insert and update passes and 17th in the delete pass.
        ''' </summary>
        Private _t入居者TableAdapter As T入居者TableAdapter
        
        ''' <summary>
        ''' T市区町村 adapter. It is 7th in the insert and update passes and 21st in the delete pass.
        ''' </summary>
        Private _t市区町村TableAdapter As T市区町村TableAdapter
        
        ''' <summary>
        ''' T役職 adapter. It is 18th in the insert and update passes and 10th in the delete pass.
        ''' </summary>
        Private _t役職TableAdapter As T役職TableAdapter
        
        ''' <summary>
        ''' Component-typed. UpdateAll never enlists it in the shared transaction.
        ''' </summary>
        Private _t手紙文TableAdapter As Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' T抽出 adapter. It is last of the 27 in the insert pass, the update pass and the Connection
        ''' fallback, and first in the delete pass.
        ''' </summary>
        Private _t抽出TableAdapter As T抽出TableAdapter
        
        ''' <summary>
        ''' T担当者 adapter. It is 10th in the insert and update passes and 18th in the delete pass.
        ''' </summary>
        Private _t担当者TableAdapter As T担当者TableAdapter
        
        ''' <summary>
        ''' T担当者履歴 adapter. It is 21st in the insert and update passes and 7th in the delete pass.
        ''' </summary>
        Private _t担当者履歴TableAdapter As T担当者履歴TableAdapter
        
        ''' <summary>
        ''' T損害保険 adapter. It is 16th in the insert and update passes and 14th in the delete pass.
        ''' </summary>
        Private _t損害保険TableAdapter As T損害保険TableAdapter
        
        ''' <summary>
        ''' T支払 adapter. It is 13th in the insert and update passes and 15th in the delete pass.
        ''' </summary>
        Private _t支払TableAdapter As T支払TableAdapter
        
        ''' <summary>
        ''' T構造 adapter. It is 2nd in the insert and update passes and in the Connection fallback,
        ''' and 26th in the delete pass.
        ''' </summary>
        Private _t構造TableAdapter As T構造TableAdapter
        
        ''' <summary>
        ''' T物件台帳 adapter. It is 23rd in the insert and update passes and 5th in the delete pass.
        ''' </summary>
        Private _t物件台帳TableAdapter As T物件台帳TableAdapter
        
        ''' <summary>
        ''' T物件情報 adapter. It is 3rd in the insert and update passes and 25th in the delete pass.
        ''' </summary>
        Private _t物件情報TableAdapter As T物件情報TableAdapter
        
        ''' <summary>
        ''' T等級 adapter. It is 19th in the insert and update passes and 9th in the delete pass.
        ''' </summary>
        Private _t等級TableAdapter As T等級TableAdapter
        
        ''' <summary>
        ''' T管理 adapter. It is 15th in the insert and update passes and 13th in the delete pass.
        ''' </summary>
        Private _t管理TableAdapter As T管理TableAdapter
        
        ''' <summary>
        ''' T設備項目 adapter. It is 25th in the insert and update passes and 3rd in the delete pass.
        ''' </summary>
        Private _t設備項目TableAdapter As T設備項目TableAdapter
        
        ''' <summary>
        ''' T貸主 adapter. It is 8th in the insert and update passes and 20th in the delete pass.
        ''' </summary>
        Private _t貸主TableAdapter As T貸主TableAdapter
        
        ''' <summary>
        ''' T賃貸履歴 adapter. It is 22nd in the insert and update passes and 6th in the delete pass.
        ''' </summary>
        Private _t賃貸履歴TableAdapter As T賃貸履歴TableAdapter
        
        ''' <summary>
        ''' Component-typed. It is stored for the property only and is absent from every pass.
        ''' </summary>
        Private _t通信文TableAdapter As Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' T部署 adapter. It is 20th in the insert and update passes and 8th in the delete pass.
        ''' </summary>
        Private _t部署TableAdapter As T部署TableAdapter
        
        ''' <summary>
        ''' T都道府県 adapter. It is 4th in the insert and update passes and 24th in the delete pass.
        ''' </summary>
        Private _t都道府県TableAdapter As T都道府県TableAdapter
        
        ''' <summary>
        ''' Component-typed. It is neither swapped to the shared connection nor restored by
        ''' UpdateAll.
        ''' </summary>
        Private _t鉄道TableAdapter As Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' T間取り adapter. It is first in the insert pass, the update pass and the Connection
        ''' fallback, and last in the delete pass. When _connection is unset, this adapter's
        ''' connection is the first candidate for the whole UpdateAll.
        ''' </summary>
        Private _t間取りTableAdapter As T間取りTableAdapter
        
        ''' <summary>
        ''' Component-typed. It is stored only and never consulted for a connection.
        ''' </summary>
        Private _t駅名TableAdapter As Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' False by default. When True, UpdateAll copies the whole dataset before writing and puts
        ''' that copy back if any step throws.
        ''' </summary>
        Private _backupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' Explicit connection set through the Connection property. When present, it wins over
        ''' every adapter's own connection.
        ''' </summary>
        Private _connection As Global.System.Data.IDbConnection
        
        ''' <summary>
        ''' Read once in UpdateAll to pick the pass order. Any value other than UpdateInsertDelete,
        ''' including one outside the enum, takes the insert-first branch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting Nothing removes GINKOU from the connection swap and from all three passes. A set
        ''' adapter is switched to the shared connection only while UpdateAll runs, and then gets
        ''' its previous connection back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GINKOUTableAdapter() As GINKOUTableAdapter
            Get
                Return Me._gINKOUTableAdapter
            End Get
            Set
                Me._gINKOUTableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same adapter instance must not be assigned to a second property as well.
        ''' revertConnections uses the adapter as its key, and Dictionary.Add throws on a repeated
        ''' key, which sends UpdateAll into its rollback path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SITENTableAdapter() As SITENTableAdapter
            Get
                Return Me._sITENTableAdapter
            End Get
            Set
                Me._sITENTableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts any Component. The stored value is returned by the getter and read nowhere else
        ''' in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TセキュリティTableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._tセキュリティTableAdapter
            End Get
            Set
                Me._tセキュリティTableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this adapter enrolls Tその他コンボ in all three passes and makes its connection the
        ''' 26th fallback for Connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Tその他コンボTableAdapter() As Tその他コンボTableAdapter
            Get
                Return Me._tその他コンボTableAdapter
            End Get
            Set
                Me._tその他コンボTableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored only. No pass and no connection lookup reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Tテーブル名TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._tテーブル名TableAdapter
            End Get
            Set
                Me._tテーブル名TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' While UpdateAll runs, this adapter's AcceptChangesDuringUpdate is switched off if it was
        ''' on, and switched back on in the Finally block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T予定表TableAdapter() As T予定表TableAdapter
            Get
                Return Me._t予定表TableAdapter
            End Get
            Set
                Me._t予定表TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' T会社情報 rows that are Modified, Added or Deleted are written only if this property is set;
        ''' otherwise they keep their pending state after UpdateAll.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T会社情報TableAdapter() As T会社情報TableAdapter
            Get
                Return Me._t会社情報TableAdapter
            End Get
            Set
                Me._t会社情報TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Once UpdateAll is done, the adapter's Transaction is reset to Nothing, whether the call
        ''' committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T保証人TableAdapter() As T保証人TableAdapter
            Get
                Return Me._t保証人TableAdapter
            End Get
            Set
                Me._t保証人TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' The count returned by this adapter's Update for each pass is added into UpdateAll's
        ''' result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T修理TableAdapter() As T修理TableAdapter
            Get
                Return Me._t修理TableAdapter
            End Get
            Set
                Me._t修理TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its connection is the 9th candidate when the manager's own Connection is unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T借主TableAdapter() As T借主TableAdapter
            Get
                Return Me._t借主TableAdapter
            End Get
            Set
                Me._t借主TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rows written through this adapter go into allAddedRows or allChangedRows, and are
        ''' accepted only after the shared transaction commits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T入居者TableAdapter() As T入居者TableAdapter
            Get
                Return Me._t入居者TableAdapter
            End Get
            Set
                Me._t入居者TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' If this is the first set adapter with a non-Nothing connection, that connection becomes
        ''' workConnection for every table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T市区町村TableAdapter() As T市区町村TableAdapter
            Get
                Return Me._t市区町村TableAdapter
            End Get
            Set
                Me._t市区町村TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its pending rows are written under the same transaction as all other enrolled tables, so
        ''' a failure in any table rolls these back too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T役職TableAdapter() As T役職TableAdapter
            Get
                Return Me._t役職TableAdapter
            End Get
            Set
                Me._t役職TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Component-typed. Setting it has no effect on UpdateAll.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T手紙文TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._t手紙文TableAdapter
            End Get
            Set
                Me._t手紙文TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last in every ascending sequence and first to have its deletions sent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T抽出TableAdapter() As T抽出TableAdapter
            Get
                Return Me._t抽出TableAdapter
            End Get
            Set
                Me._t抽出TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its connection is saved in revertConnections before the swap and restored from there in
        ''' Finally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T担当者TableAdapter() As T担当者TableAdapter
            Get
                Return Me._t担当者TableAdapter
            End Get
            Set
                Me._t担当者TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deleted rows of this table are sent 7th in the delete pass, before those of T部署 and
        ''' T担当者.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T担当者履歴TableAdapter() As T担当者履歴TableAdapter
            Get
                Return Me._t担当者履歴TableAdapter
            End Get
            Set
                Me._t担当者履歴TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Included in the three passes only while this property is non-Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T損害保険TableAdapter() As T損害保険TableAdapter
            Get
                Return Me._t損害保険TableAdapter
            End Get
            Set
                Me._t損害保険TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its modified rows are filtered through GetRealUpdatedRows before being sent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T支払TableAdapter() As T支払TableAdapter
            Get
                Return Me._t支払TableAdapter
            End Get
            Set
                Me._t支払TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its connection is the 2nd fallback candidate, checked right after T間取り's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T構造TableAdapter() As T構造TableAdapter
            Get
                Return Me._t構造TableAdapter
            End Get
            Set
                Me._t構造TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deleted rows of this table are sent 5th in the delete pass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T物件台帳TableAdapter() As T物件台帳TableAdapter
            Get
                Return Me._t物件台帳TableAdapter
            End Get
            Set
                Me._t物件台帳TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Inserted rows are sent 3rd, after T間取り and T構造.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T物件情報TableAdapter() As T物件情報TableAdapter
            Get
                Return Me._t物件情報TableAdapter
            End Get
            Set
                Me._t物件情報TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing leaves this table's changes untouched by UpdateAll.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T等級TableAdapter() As T等級TableAdapter
            Get
                Return Me._t等級TableAdapter
            End Get
            Set
                Me._t等級TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' The adapter's AcceptChangesDuringUpdate is restored only if UpdateAll itself turned it
        ''' off.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T管理TableAdapter() As T管理TableAdapter
            Get
                Return Me._t管理TableAdapter
            End Get
            Set
                Me._t管理TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Added rows of this table are sent 25th, after T会社情報.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T設備項目TableAdapter() As T設備項目TableAdapter
            Get
                Return Me._t設備項目TableAdapter
            End Get
            Set
                Me._t設備項目TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its connection is the 8th fallback candidate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T貸主TableAdapter() As T貸主TableAdapter
            Get
                Return Me._t貸主TableAdapter
            End Get
            Set
                Me._t貸主TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Modified rows are sent 22nd in the update pass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T賃貸履歴TableAdapter() As T賃貸履歴TableAdapter
            Get
                Return Me._t賃貸履歴TableAdapter
            End Get
            Set
                Me._t賃貸履歴TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Component-typed. It is stored but unused by this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T通信文TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._t通信文TableAdapter
            End Get
            Set
                Me._t通信文TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its deletions are sent 8th, right after T担当者履歴.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T部署TableAdapter() As T部署TableAdapter
            Get
                Return Me._t部署TableAdapter
            End Get
            Set
                Me._t部署TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its connection is the 4th fallback candidate, and its inserts are sent 4th.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T都道府県TableAdapter() As T都道府県TableAdapter
            Get
                Return Me._t都道府県TableAdapter
            End Get
            Set
                Me._t都道府県TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Component-typed. It is not part of the shared transaction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T鉄道TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._t鉄道TableAdapter
            End Get
            Set
                Me._t鉄道TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this adapter gives it first place in every ascending sequence, so its
        ''' connection is preferred when the manager's Connection is unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T間取りTableAdapter() As T間取りTableAdapter
            Get
                Return Me._t間取りTableAdapter
            End Get
            Set
                Me._t間取りTableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' Component-typed. No connection lookup or save pass reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property T駅名TableAdapter() As Global.System.ComponentModel.Component
            Get
                Return Me._t駅名TableAdapter
            End Get
            Set
                Me._t駅名TableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' When True, UpdateAll merges the entire dataset into a new DataSet before writing, and
        ''' after a failure clears the caller's dataset and merges the copy back. This costs a full
        ''' copy in memory on every call that has changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hidden from the property browser. The getter prefers the explicitly set connection, then
        ''' the first typed adapter in the fixed order whose Connection is non-Nothing. The setter
        ''' only stores the value, and the adapters keep their own connections until UpdateAll swaps
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                ' Example: with _connection unset, the T間取り property Nothing and T構造's connection
                ' set, the T構造 branch is the first match and its connection is returned.
                If ((Not (Me._t間取りTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t間取りTableAdapter.Connection) Is Nothing)) Then
                    Return Me._t間取りTableAdapter.Connection
                End If
                If ((Not (Me._t構造TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t構造TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t構造TableAdapter.Connection
                End If
                If ((Not (Me._t物件情報TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t物件情報TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t物件情報TableAdapter.Connection
                End If
                If ((Not (Me._t都道府県TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t都道府県TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t都道府県TableAdapter.Connection
                End If
                If ((Not (Me._gINKOUTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gINKOUTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gINKOUTableAdapter.Connection
                End If
                If ((Not (Me._sITENTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sITENTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sITENTableAdapter.Connection
                End If
                If ((Not (Me._t市区町村TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t市区町村TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t市区町村TableAdapter.Connection
                End If
                If ((Not (Me._t貸主TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t貸主TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t貸主TableAdapter.Connection
                End If
                If ((Not (Me._t借主TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t借主TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t借主TableAdapter.Connection
                End If
                If ((Not (Me._t担当者TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t担当者TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t担当者TableAdapter.Connection
                End If
                If ((Not (Me._t入居者TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t入居者TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t入居者TableAdapter.Connection
                End If
                If ((Not (Me._t保証人TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t保証人TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t保証人TableAdapter.Connection
                End If
                If ((Not (Me._t支払TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t支払TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t支払TableAdapter.Connection
                End If
                If ((Not (Me._t修理TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t修理TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t修理TableAdapter.Connection
                End If
                If ((Not (Me._t管理TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t管理TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t管理TableAdapter.Connection
                End If
                If ((Not (Me._t損害保険TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t損害保険TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t損害保険TableAdapter.Connection
                End If
                If ((Not (Me._t予定表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t予定表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t予定表TableAdapter.Connection
                End If
                If ((Not (Me._t役職TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t役職TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t役職TableAdapter.Connection
                End If
                If ((Not (Me._t等級TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t等級TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t等級TableAdapter.Connection
                End If
                If ((Not (Me._t部署TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t部署TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t部署TableAdapter.Connection
                End If
                If ((Not (Me._t担当者履歴TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t担当者履歴TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t担当者履歴TableAdapter.Connection
                End If
                If ((Not (Me._t賃貸履歴TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t賃貸履歴TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t賃貸履歴TableAdapter.Connection
                End If
                If ((Not (Me._t物件台帳TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t物件台帳TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t物件台帳TableAdapter.Connection
                End If
                If ((Not (Me._t会社情報TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t会社情報TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t会社情報TableAdapter.Connection
                End If
                If ((Not (Me._t設備項目TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t設備項目TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t設備項目TableAdapter.Connection
                End If
                If ((Not (Me._tその他コンボTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tその他コンボTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tその他コンボTableAdapter.Connection
                End If
                If ((Not (Me._t抽出TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._t抽出TableAdapter.Connection) Is Nothing)) Then
                    Return Me._t抽出TableAdapter.Connection
                End If
                ' No explicit or adapter connection was found. UpdateAll treats this result as an
                ' error.
                Return Nothing
            End Get
            Set
                ' Assigning Nothing brings back the adapter-based lookup in the getter.
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As __街の不動産屋さん_SQLDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Walks the 27 typed tables in the same order as the insert pass and returns the sum
            ' of the counts reported by each adapter's Update. allChangedRows collects every row
            ' sent here, for AcceptChanges after commit.
            Dim result As Integer = 0
            If (Not (Me._t間取りTableAdapter) Is Nothing) Then
                ' Select with Nothing filter and Nothing sort returns every row of the table in
                ' Modified state, as current-version rows.
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T間取り.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                ' Drops rows that the insert pass already sent in this UpdateAll call. Under
                ' UpdateInsertDelete, allAddedRows is still empty here, so the array comes back
                ' unchanged.
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                ' Select returns an empty array rather than Nothing when nothing matches, so the
                ' length test is what skips tables without changes.
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t間取りTableAdapter.Update(updatedRows))
                    ' Rows are recorded only after their Update call returns. A row from a table
                    ' that threw is therefore never added.
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 2nd table. Its count is added on top of T間取り's; for example, 1 + 2 gives result 3 so
            ' far.
            If (Not (Me._t構造TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T構造.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t構造TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 3rd table in the update sequence.
            If (Not (Me._t物件情報TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T物件情報.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t物件情報TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 4th table in the update sequence.
            If (Not (Me._t都道府県TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T都道府県.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t都道府県TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 5th table. This one and the next are reached through the GINKOU and SITEN members of
            ' the dataset.
            If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GINKOU.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._gINKOUTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 6th table in the update sequence.
            If (Not (Me._sITENTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SITEN.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sITENTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 7th table in the update sequence.
            If (Not (Me._t市区町村TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T市区町村.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t市区町村TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 8th table in the update sequence.
            If (Not (Me._t貸主TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T貸主.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t貸主TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 9th table in the update sequence.
            If (Not (Me._t借主TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T借主.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t借主TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 10th table in the update sequence.
            If (Not (Me._t担当者TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T担当者.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t担当者TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 11th table in the update sequence.
            If (Not (Me._t入居者TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T入居者.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t入居者TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 12th table in the update sequence.
            If (Not (Me._t保証人TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T保証人.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t保証人TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 13th table in the update sequence.
            If (Not (Me._t支払TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T支払.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t支払TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 14th table in the update sequence.
            If (Not (Me._t修理TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T修理.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t修理TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 15th table in the update sequence.
            If (Not (Me._t管理TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T管理.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t管理TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 16th table in the update sequence.
            If (Not (Me._t損害保険TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T損害保険.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t損害保険TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 17th table in the update sequence.
            If (Not (Me._t予定表TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T予定表.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t予定表TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 18th table in the update sequence.
            If (Not (Me._t役職TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T役職.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t役職TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 19th table in the update sequence.
            If (Not (Me._t等級TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T等級.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t等級TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 20th table in the update sequence.
            If (Not (Me._t部署TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T部署.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t部署TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 21st table in the update sequence.
            If (Not (Me._t担当者履歴TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T担当者履歴.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t担当者履歴TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 22nd table in the update sequence.
            If (Not (Me._t賃貸履歴TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T賃貸履歴.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t賃貸履歴TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 23rd table in the update sequence.
            If (Not (Me._t物件台帳TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T物件台帳.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t物件台帳TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 24th table in the update sequence.
            If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T会社情報.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t会社情報TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 25th table in the update sequence.
            If (Not (Me._t設備項目TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T設備項目.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t設備項目TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' 26th table in the update sequence.
            If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Tその他コンボ.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tその他コンボTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' Last table. Its modified rows are sent after all other enrolled tables.
            If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.T抽出.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._t抽出TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            ' Returns 0 when no enrolled table has a sendable modified row.
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after a row is inserted.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            ' Nothing or an empty array is handed back as is, so the caller's Nothing and length
            ' test still applies.
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            ' With nothing inserted yet, the original array is returned without copying.
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            ' Builds a new array in the original order, leaving out every row found in
            ' allAddedRows. Example: rows r1, r2 and r3, with r2 added earlier, give r1 and r3.
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                ' List.Contains scans the whole list for each row, so the cost grows with the
                ' number of updated rows times the number of added rows.
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As __街の不動産屋さん_SQLDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Sends the Added rows of each of the 27 typed tables in the fixed parent-first order
            ' and returns the summed counts. Every sent row is appended to allAddedRows, which the
            ' update pass filters against and UpdateAll accepts or resets later.
            Dim result As Integer = 0
            If (Not (Me._t間取りTableAdapter) Is Nothing) Then
                ' DataViewRowState.Added selects rows that exist only in the dataset and not yet
                ' in the database.
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T間取り.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                ' An empty Select result means this table has no insert to send, so its adapter is
                ' not called.
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t間取りTableAdapter.Update(addedRows))
                    ' Appended only after Update succeeds. If an adapter throws, the rows already
                    ' listed are what the failure branch in UpdateAll resets.
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 2nd table to send inserts, right after T間取り.
            If (Not (Me._t構造TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T構造.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t構造TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 3rd table to send inserts.
            If (Not (Me._t物件情報TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T物件情報.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t物件情報TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 4th table to send inserts.
            If (Not (Me._t都道府県TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T都道府県.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t都道府県TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 5th table to send inserts.
            If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GINKOU.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._gINKOUTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 6th table to send inserts.
            If (Not (Me._sITENTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SITEN.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sITENTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 7th table to send inserts.
            If (Not (Me._t市区町村TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T市区町村.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t市区町村TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 8th table to send inserts.
            If (Not (Me._t貸主TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T貸主.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t貸主TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 9th table to send inserts.
            If (Not (Me._t借主TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T借主.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t借主TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 10th table to send inserts.
            If (Not (Me._t担当者TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T担当者.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t担当者TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 11th table to send inserts.
            If (Not (Me._t入居者TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T入居者.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t入居者TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 12th table to send inserts.
            If (Not (Me._t保証人TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T保証人.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t保証人TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 13th table to send inserts.
            If (Not (Me._t支払TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T支払.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t支払TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 14th table to send inserts.
            If (Not (Me._t修理TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T修理.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t修理TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 15th table to send inserts.
            If (Not (Me._t管理TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T管理.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t管理TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 16th table to send inserts.
            If (Not (Me._t損害保険TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T損害保険.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t損害保険TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 17th table to send inserts.
            If (Not (Me._t予定表TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T予定表.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t予定表TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 18th table to send inserts.
            If (Not (Me._t役職TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T役職.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t役職TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 19th table to send inserts.
            If (Not (Me._t等級TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T等級.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t等級TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 20th table to send inserts.
            If (Not (Me._t部署TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T部署.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t部署TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 21st table to send inserts.
            If (Not (Me._t担当者履歴TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T担当者履歴.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t担当者履歴TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 22nd table to send inserts.
            If (Not (Me._t賃貸履歴TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T賃貸履歴.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t賃貸履歴TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 23rd table to send inserts.
            If (Not (Me._t物件台帳TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T物件台帳.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t物件台帳TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 24th table to send inserts.
            If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T会社情報.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t会社情報TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 25th table to send inserts.
            If (Not (Me._t設備項目TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T設備項目.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t設備項目TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' 26th table to send inserts.
            If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Tその他コンボ.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tその他コンボTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' Last table to send inserts.
            If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.T抽出.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._t抽出TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            ' The sum of the insert counts across all enrolled tables. For example, 2 rows in T間取り
            ' and 3 in T構造 give 5 if each adapter reports one per row.
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As __街の不動産屋さん_SQLDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            ' Sends Deleted rows table by table, starting with T抽出 and ending with T間取り. Every
            ' sent row goes into allChangedRows, so UpdateAll's AcceptChanges removes it from its
            ' table after commit.
            Dim result As Integer = 0
            If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                ' DataViewRowState.Deleted returns rows that are marked deleted but still held by
                ' the table, which the adapter needs in order to send them.
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T抽出.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t抽出TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 2nd table to send deletions.
            If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Tその他コンボ.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tその他コンボTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 3rd table to send deletions.
            If (Not (Me._t設備項目TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T設備項目.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t設備項目TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 4th table to send deletions.
            If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T会社情報.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t会社情報TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 5th table to send deletions.
            If (Not (Me._t物件台帳TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T物件台帳.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t物件台帳TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 6th table to send deletions.
            If (Not (Me._t賃貸履歴TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T賃貸履歴.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t賃貸履歴TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 7th table to send deletions.
            If (Not (Me._t担当者履歴TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T担当者履歴.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t担当者履歴TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 8th table to send deletions.
            If (Not (Me._t部署TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T部署.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t部署TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 9th table to send deletions.
            If (Not (Me._t等級TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T等級.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t等級TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 10th table to send deletions.
            If (Not (Me._t役職TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T役職.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t役職TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 11th table to send deletions.
            If (Not (Me._t予定表TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T予定表.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t予定表TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 12th table to send deletions.
            If (Not (Me._t修理TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T修理.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t修理TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 13th table to send deletions.
            If (Not (Me._t管理TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T管理.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t管理TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 14th table to send deletions.
            If (Not (Me._t損害保険TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T損害保険.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t損害保険TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 15th table to send deletions.
            If (Not (Me._t支払TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T支払.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t支払TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 16th table to send deletions.
            If (Not (Me._t保証人TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T保証人.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t保証人TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 17th table to send deletions.
            If (Not (Me._t入居者TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T入居者.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t入居者TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 18th table to send deletions.
            If (Not (Me._t担当者TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T担当者.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t担当者TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 19th table to send deletions.
            If (Not (Me._t借主TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T借主.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t借主TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 20th table to send deletions.
            If (Not (Me._t貸主TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T貸主.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t貸主TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 21st table to send deletions.
            If (Not (Me._t市区町村TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T市区町村.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t市区町村TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 22nd table to send deletions.
            If (Not (Me._sITENTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SITEN.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sITENTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 23rd table to send deletions.
            If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GINKOU.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._gINKOUTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 24th table to send deletions.
            If (Not (Me._t都道府県TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T都道府県.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t都道府県TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 25th table to send deletions.
            If (Not (Me._t物件情報TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T物件情報.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t物件情報TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' 26th table to send deletions.
            If (Not (Me._t構造TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T構造.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t構造TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' Last table to send deletions, after all tables listed above have sent theirs.
            If (Not (Me._t間取りTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.T間取り.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._t間取りTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            ' The sum of the delete counts. It is added to UpdateAll's result after the insert and
            ' update counts.
            Return result
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As __街の不動産屋さん_SQLDataSet) As Integer
            ' Writes the pending changes of every enrolled table inside one transaction on one
            ' connection and returns the total count from all three passes. Example: 2 added T間取り
            ' rows, 1 modified T構造 row and 1 deleted T抽出 row, each reported once, give 2 + 1 + 1 =
            ' 4.
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' No pending change in any table means the connection is never touched and 0 is
            ' returned.
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            ' Resolved through the Connection property: the explicit connection first, then the
            ' first enrolled adapter with a connection.
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager には接続情報がありません。各 TableAdapterManager TableAdapter プロパティを有効な TableAdapter インスタンスに設定してください。")
            End If
            Dim workConnOpened As Boolean = false
            ' Broken is a flag in ConnectionState, so it is tested with And. A broken connection
            ' is closed here so that the next check reopens it.
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            ' Only a connection opened here is closed again in Finally. A connection the caller
            ' left open stays open after the call.
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            ' Opened before the Try, so a failure up to this point leaves adapters and rows
            ' untouched.
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("トランザクションを開始できません。現在のデータ接続はトランザクションをサポートしていないか、現在の状態でトランザクションを開始できません。")
            End If
            ' Rows from the update and delete passes. They are accepted after commit, and left
            ' alone on failure unless the backup is restored.
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' Rows sent by the insert pass. After a failure they are reset to Added when no backup
            ' is kept.
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            ' Remembers which adapters had AcceptChangesDuringUpdate switched off, so that Finally
            ' switches only those back on.
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            ' Maps each enrolled adapter to the connection it had before the swap, for restoring
            ' in Finally.
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                ' Merge copies the rows with their row states and original values, so restoring it
                ' brings back the exact pending state.
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                ' Each enrolled adapter gets workConnection and workTransaction, so all passes
                ' share one transaction. workConnection is cast to SqlConnection, so any other
                ' connection type throws here and takes the rollback path.
                If (Not (Me._t間取りTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t間取りTableAdapter, Me._t間取りTableAdapter.Connection)
                    Me._t間取りTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t間取りTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    ' With AcceptChangesDuringUpdate off, the rows keep their Added, Modified or
                    ' Deleted state after being sent. They are accepted only after Commit, and
                    ' still show as pending if the transaction rolls back.
                    If Me._t間取りTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t間取りTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t間取りTableAdapter.Adapter)
                    End If
                End If
                ' 2nd adapter moved onto the shared connection and transaction.
                If (Not (Me._t構造TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t構造TableAdapter, Me._t構造TableAdapter.Connection)
                    Me._t構造TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t構造TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t構造TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t構造TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t構造TableAdapter.Adapter)
                    End If
                End If
                ' 3rd adapter swapped, with its old connection saved first.
                If (Not (Me._t物件情報TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t物件情報TableAdapter, Me._t物件情報TableAdapter.Connection)
                    Me._t物件情報TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t物件情報TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t物件情報TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t物件情報TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t物件情報TableAdapter.Adapter)
                    End If
                End If
                ' 4th adapter swapped onto the shared connection.
                If (Not (Me._t都道府県TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t都道府県TableAdapter, Me._t都道府県TableAdapter.Connection)
                    Me._t都道府県TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t都道府県TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t都道府県TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t都道府県TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t都道府県TableAdapter.Adapter)
                    End If
                End If
                ' 5th adapter swapped onto the shared connection.
                If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gINKOUTableAdapter, Me._gINKOUTableAdapter.Connection)
                    Me._gINKOUTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._gINKOUTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._gINKOUTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gINKOUTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gINKOUTableAdapter.Adapter)
                    End If
                End If
                ' 6th adapter swapped onto the shared connection.
                If (Not (Me._sITENTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sITENTableAdapter, Me._sITENTableAdapter.Connection)
                    Me._sITENTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sITENTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sITENTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sITENTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sITENTableAdapter.Adapter)
                    End If
                End If
                ' 7th adapter swapped onto the shared connection.
                If (Not (Me._t市区町村TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t市区町村TableAdapter, Me._t市区町村TableAdapter.Connection)
                    Me._t市区町村TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t市区町村TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t市区町村TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t市区町村TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t市区町村TableAdapter.Adapter)
                    End If
                End If
                ' 8th adapter swapped onto the shared connection.
                If (Not (Me._t貸主TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t貸主TableAdapter, Me._t貸主TableAdapter.Connection)
                    Me._t貸主TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t貸主TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t貸主TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t貸主TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t貸主TableAdapter.Adapter)
                    End If
                End If
                ' 9th adapter swapped onto the shared connection.
                If (Not (Me._t借主TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t借主TableAdapter, Me._t借主TableAdapter.Connection)
                    Me._t借主TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t借主TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t借主TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t借主TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t借主TableAdapter.Adapter)
                    End If
                End If
                ' 10th adapter swapped onto the shared connection.
                If (Not (Me._t担当者TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t担当者TableAdapter, Me._t担当者TableAdapter.Connection)
                    Me._t担当者TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t担当者TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t担当者TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t担当者TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t担当者TableAdapter.Adapter)
                    End If
                End If
                ' 11th adapter swapped onto the shared connection.
                If (Not (Me._t入居者TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t入居者TableAdapter, Me._t入居者TableAdapter.Connection)
                    Me._t入居者TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t入居者TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t入居者TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t入居者TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t入居者TableAdapter.Adapter)
                    End If
                End If
                ' 12th adapter swapped onto the shared connection.
                If (Not (Me._t保証人TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t保証人TableAdapter, Me._t保証人TableAdapter.Connection)
                    Me._t保証人TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t保証人TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t保証人TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t保証人TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t保証人TableAdapter.Adapter)
                    End If
                End If
                ' 13th adapter swapped onto the shared connection.
                If (Not (Me._t支払TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t支払TableAdapter, Me._t支払TableAdapter.Connection)
                    Me._t支払TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t支払TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t支払TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t支払TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t支払TableAdapter.Adapter)
                    End If
                End If
                ' 14th adapter swapped onto the shared connection.
                If (Not (Me._t修理TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t修理TableAdapter, Me._t修理TableAdapter.Connection)
                    Me._t修理TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t修理TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t修理TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t修理TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t修理TableAdapter.Adapter)
                    End If
                End If
                ' 15th adapter swapped onto the shared connection.
                If (Not (Me._t管理TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t管理TableAdapter, Me._t管理TableAdapter.Connection)
                    Me._t管理TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t管理TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t管理TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t管理TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t管理TableAdapter.Adapter)
                    End If
                End If
                ' 16th adapter swapped onto the shared connection.
                If (Not (Me._t損害保険TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t損害保険TableAdapter, Me._t損害保険TableAdapter.Connection)
                    Me._t損害保険TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t損害保険TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t損害保険TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t損害保険TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t損害保険TableAdapter.Adapter)
                    End If
                End If
                ' 17th adapter swapped onto the shared connection.
                If (Not (Me._t予定表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t予定表TableAdapter, Me._t予定表TableAdapter.Connection)
                    Me._t予定表TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t予定表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t予定表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t予定表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t予定表TableAdapter.Adapter)
                    End If
                End If
                ' 18th adapter swapped onto the shared connection.
                If (Not (Me._t役職TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t役職TableAdapter, Me._t役職TableAdapter.Connection)
                    Me._t役職TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t役職TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t役職TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t役職TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t役職TableAdapter.Adapter)
                    End If
                End If
                ' 19th adapter swapped onto the shared connection.
                If (Not (Me._t等級TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t等級TableAdapter, Me._t等級TableAdapter.Connection)
                    Me._t等級TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t等級TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t等級TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t等級TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t等級TableAdapter.Adapter)
                    End If
                End If
                ' 20th adapter swapped onto the shared connection.
                If (Not (Me._t部署TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t部署TableAdapter, Me._t部署TableAdapter.Connection)
                    Me._t部署TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t部署TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t部署TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t部署TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t部署TableAdapter.Adapter)
                    End If
                End If
                ' 21st adapter swapped onto the shared connection.
                If (Not (Me._t担当者履歴TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t担当者履歴TableAdapter, Me._t担当者履歴TableAdapter.Connection)
                    Me._t担当者履歴TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t担当者履歴TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t担当者履歴TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t担当者履歴TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t担当者履歴TableAdapter.Adapter)
                    End If
                End If
                ' 22nd adapter swapped onto the shared connection.
                If (Not (Me._t賃貸履歴TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t賃貸履歴TableAdapter, Me._t賃貸履歴TableAdapter.Connection)
                    Me._t賃貸履歴TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t賃貸履歴TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t賃貸履歴TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t賃貸履歴TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t賃貸履歴TableAdapter.Adapter)
                    End If
                End If
                ' 23rd adapter swapped onto the shared connection.
                If (Not (Me._t物件台帳TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t物件台帳TableAdapter, Me._t物件台帳TableAdapter.Connection)
                    Me._t物件台帳TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t物件台帳TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t物件台帳TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t物件台帳TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t物件台帳TableAdapter.Adapter)
                    End If
                End If
                ' 24th adapter swapped onto the shared connection.
                If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t会社情報TableAdapter, Me._t会社情報TableAdapter.Connection)
                    Me._t会社情報TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t会社情報TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t会社情報TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t会社情報TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t会社情報TableAdapter.Adapter)
                    End If
                End If
                ' 25th adapter swapped onto the shared connection.
                If (Not (Me._t設備項目TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t設備項目TableAdapter, Me._t設備項目TableAdapter.Connection)
                    Me._t設備項目TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t設備項目TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t設備項目TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t設備項目TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t設備項目TableAdapter.Adapter)
                    End If
                End If
                ' 26th adapter swapped onto the shared connection.
                If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tその他コンボTableAdapter, Me._tその他コンボTableAdapter.Connection)
                    Me._tその他コンボTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tその他コンボTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tその他コンボTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tその他コンボTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tその他コンボTableAdapter.Adapter)
                    End If
                End If
                ' Last adapter swapped. After this, every enrolled table writes through
                ' workTransaction.
                If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._t抽出TableAdapter, Me._t抽出TableAdapter.Connection)
                    Me._t抽出TableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._t抽出TableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._t抽出TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._t抽出TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._t抽出TableAdapter.Adapter)
                    End If
                End If
                ' Under UpdateInsertDelete the update pass runs while allAddedRows is still empty,
                ' so its filter removes nothing. The insert-first branch lets the filter drop rows
                ' the insert pass just sent.
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                ' Deletes always come last, whichever order was chosen for updates and inserts.
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                ' Commit comes before any AcceptChanges, so rows are marked accepted only once the
                ' database has kept the changes.
                workTransaction.Commit
                For Each row As Global.System.Data.DataRow In allAddedRows
                    ' Turns each sent Added row into Unchanged, with its current values as the new
                    ' original values.
                    row.AcceptChanges
                Next
                For Each row As Global.System.Data.DataRow In allChangedRows
                    ' Modified rows become Unchanged. Deleted rows are removed from their table by
                    ' AcceptChanges.
                    row.AcceptChanges
                Next
            Catch ex As Global.System.Exception
                ' Undoes every statement sent in this call, across all tables.
                workTransaction.Rollback
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    ' Clear and Merge replace the dataset's contents with the copy made before the
                    ' passes, including row states.
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    For Each row As Global.System.Data.DataRow In allAddedRows
                        row.AcceptChanges
                        ' SetAdded works only on an Unchanged row, which is why AcceptChanges
                        ' comes first. Each row sent by the insert pass is Added again for a later
                        ' attempt, while rows in allChangedRows keep the state the passes left
                        ' them in.
                        row.SetAdded
                    Next
                End If
                ' The original exception reaches the caller after the dataset has been put back.
                Throw ex
            Finally
                ' A connection opened by the caller is not closed here.
                If workConnOpened Then
                    workConnection.Close
                End If
                ' Each enrolled adapter gets back its pre-call connection and loses the
                ' transaction, whether the call committed or failed.
                If (Not (Me._t間取りTableAdapter) Is Nothing) Then
                    Me._t間取りTableAdapter.Connection = CType(revertConnections(Me._t間取りTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t間取りTableAdapter.Transaction = Nothing
                End If
                ' 2nd adapter restored to its saved connection.
                If (Not (Me._t構造TableAdapter) Is Nothing) Then
                    Me._t構造TableAdapter.Connection = CType(revertConnections(Me._t構造TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t構造TableAdapter.Transaction = Nothing
                End If
                ' 3rd adapter restored to its saved connection.
                If (Not (Me._t物件情報TableAdapter) Is Nothing) Then
                    Me._t物件情報TableAdapter.Connection = CType(revertConnections(Me._t物件情報TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t物件情報TableAdapter.Transaction = Nothing
                End If
                ' 4th adapter restored to its saved connection.
                If (Not (Me._t都道府県TableAdapter) Is Nothing) Then
                    Me._t都道府県TableAdapter.Connection = CType(revertConnections(Me._t都道府県TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t都道府県TableAdapter.Transaction = Nothing
                End If
                ' 5th adapter restored to its saved connection.
                If (Not (Me._gINKOUTableAdapter) Is Nothing) Then
                    Me._gINKOUTableAdapter.Connection = CType(revertConnections(Me._gINKOUTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._gINKOUTableAdapter.Transaction = Nothing
                End If
                ' 6th adapter restored to its saved connection.
                If (Not (Me._sITENTableAdapter) Is Nothing) Then
                    Me._sITENTableAdapter.Connection = CType(revertConnections(Me._sITENTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sITENTableAdapter.Transaction = Nothing
                End If
                ' 7th adapter restored to its saved connection.
                If (Not (Me._t市区町村TableAdapter) Is Nothing) Then
                    Me._t市区町村TableAdapter.Connection = CType(revertConnections(Me._t市区町村TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t市区町村TableAdapter.Transaction = Nothing
                End If
                ' 8th adapter restored to its saved connection.
                If (Not (Me._t貸主TableAdapter) Is Nothing) Then
                    Me._t貸主TableAdapter.Connection = CType(revertConnections(Me._t貸主TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t貸主TableAdapter.Transaction = Nothing
                End If
                ' 9th adapter restored to its saved connection.
                If (Not (Me._t借主TableAdapter) Is Nothing) Then
                    Me._t借主TableAdapter.Connection = CType(revertConnections(Me._t借主TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t借主TableAdapter.Transaction = Nothing
                End If
                ' 10th adapter restored to its saved connection.
                If (Not (Me._t担当者TableAdapter) Is Nothing) Then
                    Me._t担当者TableAdapter.Connection = CType(revertConnections(Me._t担当者TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t担当者TableAdapter.Transaction = Nothing
                End If
                ' 11th adapter restored to its saved connection.
                If (Not (Me._t入居者TableAdapter) Is Nothing) Then
                    Me._t入居者TableAdapter.Connection = CType(revertConnections(Me._t入居者TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t入居者TableAdapter.Transaction = Nothing
                End If
                ' 12th adapter restored to its saved connection.
                If (Not (Me._t保証人TableAdapter) Is Nothing) Then
                    Me._t保証人TableAdapter.Connection = CType(revertConnections(Me._t保証人TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t保証人TableAdapter.Transaction = Nothing
                End If
                ' 13th adapter restored to its saved connection.
                If (Not (Me._t支払TableAdapter) Is Nothing) Then
                    Me._t支払TableAdapter.Connection = CType(revertConnections(Me._t支払TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t支払TableAdapter.Transaction = Nothing
                End If
                ' 14th adapter restored to its saved connection.
                If (Not (Me._t修理TableAdapter) Is Nothing) Then
                    Me._t修理TableAdapter.Connection = CType(revertConnections(Me._t修理TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t修理TableAdapter.Transaction = Nothing
                End If
                ' 15th adapter restored to its saved connection.
                If (Not (Me._t管理TableAdapter) Is Nothing) Then
                    Me._t管理TableAdapter.Connection = CType(revertConnections(Me._t管理TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t管理TableAdapter.Transaction = Nothing
                End If
                ' 16th adapter restored to its saved connection.
                If (Not (Me._t損害保険TableAdapter) Is Nothing) Then
                    Me._t損害保険TableAdapter.Connection = CType(revertConnections(Me._t損害保険TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t損害保険TableAdapter.Transaction = Nothing
                End If
                ' 17th adapter restored to its saved connection.
                If (Not (Me._t予定表TableAdapter) Is Nothing) Then
                    Me._t予定表TableAdapter.Connection = CType(revertConnections(Me._t予定表TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t予定表TableAdapter.Transaction = Nothing
                End If
                ' 18th adapter restored to its saved connection.
                If (Not (Me._t役職TableAdapter) Is Nothing) Then
                    Me._t役職TableAdapter.Connection = CType(revertConnections(Me._t役職TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t役職TableAdapter.Transaction = Nothing
                End If
                ' 19th adapter restored to its saved connection.
                If (Not (Me._t等級TableAdapter) Is Nothing) Then
                    Me._t等級TableAdapter.Connection = CType(revertConnections(Me._t等級TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t等級TableAdapter.Transaction = Nothing
                End If
                ' 20th adapter restored to its saved connection.
                If (Not (Me._t部署TableAdapter) Is Nothing) Then
                    Me._t部署TableAdapter.Connection = CType(revertConnections(Me._t部署TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t部署TableAdapter.Transaction = Nothing
                End If
                ' 21st adapter restored to its saved connection.
                If (Not (Me._t担当者履歴TableAdapter) Is Nothing) Then
                    Me._t担当者履歴TableAdapter.Connection = CType(revertConnections(Me._t担当者履歴TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t担当者履歴TableAdapter.Transaction = Nothing
                End If
                ' 22nd adapter restored to its saved connection.
                If (Not (Me._t賃貸履歴TableAdapter) Is Nothing) Then
                    Me._t賃貸履歴TableAdapter.Connection = CType(revertConnections(Me._t賃貸履歴TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t賃貸履歴TableAdapter.Transaction = Nothing
                End If
                ' 23rd adapter restored to its saved connection.
                If (Not (Me._t物件台帳TableAdapter) Is Nothing) Then
                    Me._t物件台帳TableAdapter.Connection = CType(revertConnections(Me._t物件台帳TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t物件台帳TableAdapter.Transaction = Nothing
                End If
                ' 24th adapter restored to its saved connection.
                If (Not (Me._t会社情報TableAdapter) Is Nothing) Then
                    Me._t会社情報TableAdapter.Connection = CType(revertConnections(Me._t会社情報TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t会社情報TableAdapter.Transaction = Nothing
                End If
                ' 25th adapter restored to its saved connection.
                If (Not (Me._t設備項目TableAdapter) Is Nothing) Then
                    Me._t設備項目TableAdapter.Connection = CType(revertConnections(Me._t設備項目TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t設備項目TableAdapter.Transaction = Nothing
                End If
                ' 26th adapter restored to its saved connection.
                If (Not (Me._tその他コンボTableAdapter) Is Nothing) Then
                    Me._tその他コンボTableAdapter.Connection = CType(revertConnections(Me._tその他コンボTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tその他コンボTableAdapter.Transaction = Nothing
                End If
                ' Last adapter restored, with its transaction cleared.
                If (Not (Me._t抽出TableAdapter) Is Nothing) Then
                    Me._t抽出TableAdapter.Connection = CType(revertConnections(Me._t抽出TableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._t抽出TableAdapter.Transaction = Nothing
                End If
                For Each adapter As Global.System.Data.Common.DataAdapter In adaptersWithAcceptChangesDuringUpdate
                    ' Switches AcceptChangesDuringUpdate back on only for the adapters that had it
                    ' on before this call.
                    adapter.AcceptChangesDuringUpdate = true
                Next
            End Try
            ' The sum of the insert, update and delete counts. It is reached only when the passes
            ' and the commit succeeded.
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            ''' <summary>
            ''' Value 0, and so the default for a new manager: inserts are sent first, then updates,
            ''' then deletes.
            ''' </summary>
            InsertUpdateDelete = 0
            
            ''' <summary>
            ''' Updates are sent first, then inserts, then deletes.
            ''' </summary>
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
