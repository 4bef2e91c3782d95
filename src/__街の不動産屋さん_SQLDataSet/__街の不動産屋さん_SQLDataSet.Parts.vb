Option Strict Off
Option Explicit On

' Members of the DataSet and of its DataTables that the other piece files name and no piece file holds.
Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Returns the table held in tableTセキュリティ. The getter creates nothing and checks nothing, so a
    ''' caller that reaches it before that field is assigned gets Nothing and fails on first use.
    ''' Browsable(false) keeps the property out of the property grid.
    ''' DesignerSerializationVisibility.Content makes the designer serialize the table's contents
    ''' rather than a reference to it. DebuggerNonUserCode lets the debugger step over the getter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tセキュリティ() As TセキュリティDataTable
        Get
            ' Read-only, so callers can change the rows and columns of the returned table but
            ' cannot replace the table object the DataSet keeps.
            Return Me.tableTセキュリティ
        End Get
    End Property
    
    ''' <summary>
    ''' The same pass-through getter for tableTテーブル名. Every caller receives the one shared instance,
    ''' so rows added through one reference are visible through all the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tテーブル名() As Tテーブル名DataTable
        Get
            Return Me.tableTテーブル名
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the T駅名DataTable defined further down this file. Its columns are reached through
    ''' 駅コードColumn, 駅名Column, フリガナColumn and 鉄道コードColumn.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T駅名() As T駅名DataTable
        Get
            Return Me.tableT駅名
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the shared T市区町村DataTable instance. Nothing is copied, so a caller that clears its
    ''' rows clears them for every other user of this DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T市区町村() As T市区町村DataTable
        Get
            Return Me.tableT市区町村
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT設備項目. Because the getter is read-only, the field is the only place
    ''' that decides which table this property yields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T設備項目() As T設備項目DataTable
        Get
            Return Me.tableT設備項目
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the T鉄道DataTable defined further down. That table carries a primary-key unique
    ''' constraint on 鉄道コード, so a duplicate code added through this reference is rejected.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T鉄道() As T鉄道DataTable
        Get
            Return Me.tableT鉄道
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT都道府県. The two combo-box tables Q都道府県コンボボックス and Q都道府県コンボボックスその２ are
    ''' separate objects with their own rows, so filling this table does not fill them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T都道府県() As T都道府県DataTable
        Get
            Return Me.tableT都道府県
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the QGINKOU件数DataTable held in its field. The name mixes Latin capitals with
    ''' Japanese, and both parts must be written exactly as declared.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QGINKOU件数() As QGINKOU件数DataTable
        Get
            Return Me.tableQGINKOU件数
        End Get
    End Property
    
    ''' <summary>
    ''' Ends in a half-width 1, while Q更新管理２ and Q更新管理３ further down end in full-width digits. Each
    ''' name has to be typed with the exact character it was declared with.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q更新管理1() As Q更新管理1DataTable
        Get
            Return Me.tableQ更新管理1
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ借主メールコンボ. It is a different table object from Q貸主メールコンボ below, even
    ''' though the names differ by one character.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主メールコンボ() As Q借主メールコンボDataTable
        Get
            Return Me.tableQ借主メールコンボ
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q貸主メールコンボDataTable defined later in this file. Its four columns include 貸主Ｍａｉｌ,
    ''' which is spelled with full-width Latin letters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主メールコンボ() As Q貸主メールコンボDataTable
        Get
            Return Me.tableQ貸主メールコンボ
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ担当者予定表. It is separate from Q社員予定表 and T予定表, which have their own
    ''' fields and table classes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者予定表() As Q担当者予定表DataTable
        Get
            Return Me.tableQ担当者予定表
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ設備レポート. Q設備レポート2 is a different table class, so rows placed in one never show
    ''' up in the other.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q設備レポート() As Q設備レポートDataTable
        Get
            Return Me.tableQ設備レポート
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through for Q設備レポート2. Its digit is half-width, unlike the full-width digits used in
    ''' several later names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q設備レポート2() As Q設備レポート2DataTable
        Get
            Return Me.tableQ設備レポート2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ貸主コンボボックス. Q貸主2, Q貸主抽出 and Q貸主ノード are separate tables, each reached through
    ''' its own field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主コンボボックス() As Q貸主コンボボックスDataTable
        Get
            Return Me.tableQ貸主コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ入居者コンボボックス. Like every getter here it adds no caching or creation
    ''' logic of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q入居者コンボボックス() As Q入居者コンボボックスDataTable
        Get
            Return Me.tableQ入居者コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q保証人コンボボックスDataTable. The RemoveQ保証人コンボボックスRow method defined further down takes
    ''' rows out of that table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q保証人コンボボックス() As Q保証人コンボボックスDataTable
        Get
            Return Me.tableQ保証人コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件件数. It is the table object whose single row, once filled, a caller
    ''' would read a count from by index.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件件数() As Q物件件数DataTable
        Get
            Return Me.tableQ物件件数
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q物件最終コードDataTable defined further down. Its single exposed column is
    ''' 物件コードの最大Column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件最終コード() As Q物件最終コードDataTable
        Get
            Return Me.tableQ物件最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' The name ends in a full-width ２. The table's class, defined further down, has the same
    ''' two-column shape as Q都道府県コンボボックス but is a distinct type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q都道府県コンボボックスその２() As Q都道府県コンボボックスその２DataTable
        Get
            Return Me.tableQ都道府県コンボボックスその２
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q貸主件数DataTable defined further down. That table holds one Integer column,
    ''' 貸主コードのカウント.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主件数() As Q貸主件数DataTable
        Get
            Return Me.tableQ貸主件数
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ貸主最終コード. It is paired by name with Q貸主件数 but is a separate table with
    ''' its own rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主最終コード() As Q貸主最終コードDataTable
        Get
            Return Me.tableQ貸主最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q借主件数DataTable defined further down, whose single Integer column is 借主コードのカウント.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主件数() As Q借主件数DataTable
        Get
            Return Me.tableQ借主件数
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ借主最終コード. It follows the same getter shape as its 件数 counterpart and
    ''' holds no state of its own.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主最終コード() As Q借主最終コードDataTable
        Get
            Return Me.tableQ借主最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q入居者件数DataTable defined further down. Its InitClass builds the single Integer
    ''' column 入居者コードのカウント.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q入居者件数() As Q入居者件数DataTable
        Get
            Return Me.tableQ入居者件数
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ入居者最終コード. Nothing in the getter ties it to Q入居者件数; the two tables are
    ''' filled and read independently.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q入居者最終コード() As Q入居者最終コードDataTable
        Get
            Return Me.tableQ入居者最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q保証人件数DataTable defined further down, whose only column is 保証人コードのカウント.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q保証人件数() As Q保証人件数DataTable
        Get
            Return Me.tableQ保証人件数
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q保証人最終コードDataTable defined further down. Its 保証人コードの最大Column property exposes
    ''' the single column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q保証人最終コード() As Q保証人最終コードDataTable
        Get
            Return Me.tableQ保証人最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ市区町村抽出. It is separate from T市区町村 and from both municipality combo
    ''' tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q市区町村抽出() As Q市区町村抽出DataTable
        Get
            Return Me.tableQ市区町村抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ鉄道コンボボックス. This is a different class from T鉄道DataTable, so rows loaded into
    ''' T鉄道 do not appear here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q鉄道コンボボックス() As Q鉄道コンボボックスDataTable
        Get
            Return Me.tableQ鉄道コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ間取りコンボボックス. It is a distinct object from T間取り further down, with no
    ''' shared rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q間取りコンボボックス() As Q間取りコンボボックスDataTable
        Get
            Return Me.tableQ間取りコンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ構造コンボボックス. It is kept apart from T構造, which has its own field and class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q構造コンボボックス() As Q構造コンボボックスDataTable
        Get
            Return Me.tableQ構造コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q都道府県コンボボックスDataTable defined further down. That table requires 都道府県コード and caps
    ''' 都道府県名 at 50 characters.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q都道府県コンボボックス() As Q都道府県コンボボックスDataTable
        Get
            Return Me.tableQ都道府県コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q市区町村コンボボックスDataTable defined further down. It is the table with five string
    ''' columns and a required 市区町村コード.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q市区町村コンボボックス() As Q市区町村コンボボックスDataTable
        Get
            Return Me.tableQ市区町村コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ駅名コンボボックス. It is independent of T駅名, even though both deal with the
    ''' same kind of rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q駅名コンボボックス() As Q駅名コンボボックスDataTable
        Get
            Return Me.tableQ駅名コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ駅名抽出. Like the other 抽出 tables it is a separate DataTable, not a filtered view
    ''' over T駅名.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q駅名抽出() As Q駅名抽出DataTable
        Get
            Return Me.tableQ駅名抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ部署. T部署 further down is a different class with its own constructor
    ''' defined in this file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q部署() As Q部署DataTable
        Get
            Return Me.tableQ部署
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT等級 unchanged. Callers must not assume it was filled; the getter only hands
    ''' back the field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T等級() As T等級DataTable
        Get
            Return Me.tableT等級
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT役職, following the same read-only pattern as the rest of this list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T役職() As T役職DataTable
        Get
            Return Me.tableT役職
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableGINKOU. The name is all Latin capitals and is used exactly as written;
    ''' GINKOUDataTable is its table class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GINKOU() As GINKOUDataTable
        Get
            Return Me.tableGINKOU
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableSITEN. QSITENコンボボックス and Q支店抽出 are separate tables with their own
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SITEN() As SITENDataTable
        Get
            Return Me.tableSITEN
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQGINKOUコンボボックス. It is a different object from GINKOU, so changes to one leave
    ''' the other untouched.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QGINKOUコンボボックス() As QGINKOUコンボボックスDataTable
        Get
            Return Me.tableQGINKOUコンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT入居者. It is separate from the query-style tables Q入居者2, Q入居者抽出 and
    ''' Q入居者コンボボックス.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T入居者() As T入居者DataTable
        Get
            Return Me.tableT入居者
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT保証人. It is independent of the Q保証人 tables listed above and below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T保証人() As T保証人DataTable
        Get
            Return Me.tableT保証人
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT借主. It shares no rows with Q借主2 or Q借主抽出, each of which has its own
    ''' field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T借主() As T借主DataTable
        Get
            Return Me.tableT借主
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT担当者履歴. It is a different class from Q担当者履歴 at the end of this list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T担当者履歴() As T担当者履歴DataTable
        Get
            Return Me.tableT担当者履歴
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q担当者件数DataTable defined further down. Its only column is named AS担当者コードのカウント.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者件数() As Q担当者件数DataTable
        Get
            Return Me.tableQ担当者件数
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q担当者最終コードDataTable defined further down. Its Add overload takes the value of
    ''' AS担当者コードの最大 as a String.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者最終コード() As Q担当者最終コードDataTable
        Get
            Return Me.tableQ担当者最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Q支店抽出DataTable. Its OnRowDeleting override and Remove method are defined further
    ''' down.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q支店抽出() As Q支店抽出DataTable
        Get
            Return Me.tableQ支店抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ担当者履歴明細コード最終値. The long name must match its declared field exactly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者履歴明細コード最終値() As Q担当者履歴明細コード最終値DataTable
        Get
            Return Me.tableQ担当者履歴明細コード最終値
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the T部署DataTable, whose parameterless constructor names the table T部署 and builds its
    ''' columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T部署() As T部署DataTable
        Get
            Return Me.tableT部署
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ担当者コンボボックス. It is independent of T担当者 and Q担当者抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者コンボボックス() As Q担当者コンボボックスDataTable
        Get
            Return Me.tableQ担当者コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ担当者抽出. Like the other getters it has no side effects, so it can be called any
    ''' number of times.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者抽出() As Q担当者抽出DataTable
        Get
            Return Me.tableQ担当者抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQSITENコンボボックス, which is a separate table from SITEN.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QSITENコンボボックス() As QSITENコンボボックスDataTable
        Get
            Return Me.tableQSITENコンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT貸主. Q貸主2, Q貸主抽出 and the combo tables are independent of it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T貸主() As T貸主DataTable
        Get
            Return Me.tableT貸主
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ借主抽出, one of several 抽出 tables, each kept in its own field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主抽出() As Q借主抽出DataTable
        Get
            Return Me.tableQ借主抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ入居者抽出 without any filtering; any selection lives in how the table is filled,
    ''' not in this getter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q入居者抽出() As Q入居者抽出DataTable
        Get
            Return Me.tableQ入居者抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ保証人抽出. As with the others, it returns Nothing if its field has not
    ''' been assigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q保証人抽出() As Q保証人抽出DataTable
        Get
            Return Me.tableQ保証人抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ市区町村検索コンボ. It is a third municipality table besides Q市区町村コンボボックス and Q市区町村抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q市区町村検索コンボ() As Q市区町村検索コンボDataTable
        Get
            Return Me.tableQ市区町村検索コンボ
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件抽出. It is separate from the numbered Q物件 variants such as Q物件１の３抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件抽出() As Q物件抽出DataTable
        Get
            Return Me.tableQ物件抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ修理抽出. It is a different class from T修理 further down.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q修理抽出() As Q修理抽出DataTable
        Get
            Return Me.tableQ修理抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件ツリー, following the same read-only, side-effect-free pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件ツリー() As Q物件ツリーDataTable
        Get
            Return Me.tableQ物件ツリー
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ貸主ノード, a separate table from the other 貸主 tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主ノード() As Q貸主ノードDataTable
        Get
            Return Me.tableQ貸主ノード
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ管理の委託先. The Qコンボ prefix group that starts here consists of separate
    ''' tables, one per property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ管理の委託先() As Qコンボ管理の委託先DataTable
        Get
            Return Me.tableQコンボ管理の委託先
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ共同仲介者. It shares no rows with the other Qコンボ tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ共同仲介者() As Qコンボ共同仲介者DataTable
        Get
            Return Me.tableQコンボ共同仲介者
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ持参振込別.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ持参振込別() As Qコンボ持参振込別DataTable
        Get
            Return Me.tableQコンボ持参振込別
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ保険者. It is a different object from T損害保険 and the Q損害保険 tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ保険者() As Qコンボ保険者DataTable
        Get
            Return Me.tableQコンボ保険者
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ取引銀行. It is independent of GINKOU and QGINKOUコンボボックス.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ取引銀行() As Qコンボ取引銀行DataTable
        Get
            Return Me.tableQコンボ取引銀行
        End Get
    End Property
    
    ''' <summary>
    ''' The numbers in Qコンボ入居時費用１ through ４ are full-width digits. Each of the four is a separate
    ''' table class and field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ入居時費用１() As Qコンボ入居時費用１DataTable
        Get
            Return Me.tableQコンボ入居時費用１
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ入居時費用２. It holds its own rows, apart from １, ３ and ４.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ入居時費用２() As Qコンボ入居時費用２DataTable
        Get
            Return Me.tableQコンボ入居時費用２
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ入居時費用３.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ入居時費用３() As Qコンボ入居時費用３DataTable
        Get
            Return Me.tableQコンボ入居時費用３
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ入居時費用４, the last of the four move-in series. The name again ends in a
    ''' full-width digit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ入居時費用４() As Qコンボ入居時費用４DataTable
        Get
            Return Me.tableQコンボ入居時費用４
        End Get
    End Property
    
    ''' <summary>
    ''' Qコンボ退去時費用１ through ４ also use full-width digits and mirror the 入居時 series as four
    ''' independent tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ退去時費用１() As Qコンボ退去時費用１DataTable
        Get
            Return Me.tableQコンボ退去時費用１
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ退去時費用２.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ退去時費用２() As Qコンボ退去時費用２DataTable
        Get
            Return Me.tableQコンボ退去時費用２
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ退去時費用３.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ退去時費用３() As Qコンボ退去時費用３DataTable
        Get
            Return Me.tableQコンボ退去時費用３
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ退去時費用４, the last of the four move-out series.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ退去時費用４() As Qコンボ退去時費用４DataTable
        Get
            Return Me.tableQコンボ退去時費用４
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件一覧表. It is separate from Q物件 and Q物件レポート.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件一覧表() As Q物件一覧表DataTable
        Get
            Return Me.tableQ物件一覧表
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ顛末.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ顛末() As Qコンボ顛末DataTable
        Get
            Return Me.tableQコンボ顛末
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ入金科目. It is independent of Qコンボ支払費目 further down.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ入金科目() As Qコンボ入金科目DataTable
        Get
            Return Me.tableQコンボ入金科目
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ借主コンボボックス. Q借主コンボボックス２ is a distinct table whose class is
    ''' TenantComboDataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主コンボボックス() As Q借主コンボボックスDataTable
        Get
            Return Me.tableQ借主コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ社員予定表. It is not the same table as Q担当者予定表 or T予定表.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q社員予定表() As Q社員予定表DataTable
        Get
            Return Me.tableQ社員予定表
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQコンボ修理業者名.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ修理業者名() As Qコンボ修理業者名DataTable
        Get
            Return Me.tableQコンボ修理業者名
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ管理抽出. It is separate from T管理 and Q管理.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q管理抽出() As Q管理抽出DataTable
        Get
            Return Me.tableQ管理抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ物件. Several numbered variants follow, each with its own field and class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件() As Q物件DataTable
        Get
            Return Me.tableQ物件
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件レポート.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件レポート() As Q物件レポートDataTable
        Get
            Return Me.tableQ物件レポート
        End Get
    End Property
    
    ''' <summary>
    ''' The property is named Q物件２の１ but its type is PropertyDataTable2. Code that looks tables up
    ''' by class must use PropertyDataTable2, while code using this property keeps the Japanese
    ''' name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件２の１() As PropertyDataTable2
        Get
            Return Me.tableQ物件２の１
        End Get
    End Property
    
    ''' <summary>
    ''' Q借主2 and the three properties after it end in a half-width 2, whereas the Q物件 variants
    ''' around them use full-width ２ and １.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主2() As Q借主2DataTable
        Get
            Return Me.tableQ借主2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ入居者2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q入居者2() As Q入居者2DataTable
        Get
            Return Me.tableQ入居者2
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ保証人2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q保証人2() As Q保証人2DataTable
        Get
            Return Me.tableQ保証人2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ貸主2, the last of the half-width-2 group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主2() As Q貸主2DataTable
        Get
            Return Me.tableQ貸主2
        End Get
    End Property
    
    ''' <summary>
    ''' Named Q物件２の２ but typed PropertyListingDataTable. The class name and the property name have
    ''' to be kept apart when changing either one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件２の２() As PropertyListingDataTable
        Get
            Return Me.tableQ物件２の２
        End Get
    End Property
    
    ''' <summary>
    ''' Named Q物件１の３ but typed PropertyDataTable, the class defined further down in this file. That
    ''' class raises events named after the property (Q物件１の３RowChanged and so on), not after the
    ''' class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件１の３() As PropertyDataTable
        Get
            Return Me.tableQ物件１の３
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ手紙文件数.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q手紙文件数() As Q手紙文件数DataTable
        Get
            Return Me.tableQ手紙文件数
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ手紙文最終コード, the counterpart of Q手紙文件数 in the 件数 and 最終コード naming
    ''' pattern.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q手紙文最終コード() As Q手紙文最終コードDataTable
        Get
            Return Me.tableQ手紙文最終コード
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT担当者. It is independent of T担当者履歴 and the Q担当者 tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T担当者() As T担当者DataTable
        Get
            Return Me.tableT担当者
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT修理.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T修理() As T修理DataTable
        Get
            Return Me.tableT修理
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT損害保険. Q損害保険抽出 and the three Q損害保険管理 tables further down are separate objects.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T損害保険() As T損害保険DataTable
        Get
            Return Me.tableT損害保険
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT賃貸履歴.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T賃貸履歴() As T賃貸履歴DataTable
        Get
            Return Me.tableT賃貸履歴
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT予定表.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T予定表() As T予定表DataTable
        Get
            Return Me.tableT予定表
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT手紙文. It shares nothing with Q手紙文コンボボックス.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T手紙文() As T手紙文DataTable
        Get
            Return Me.tableT手紙文
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT通信文.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T通信文() As T通信文DataTable
        Get
            Return Me.tableT通信文
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT管理.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T管理() As T管理DataTable
        Get
            Return Me.tableT管理
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ手紙文コンボボックス.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q手紙文コンボボックス() As Q手紙文コンボボックスDataTable
        Get
            Return Me.tableQ手紙文コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Q更新管理２ ends in a full-width ２, unlike Q更新管理1 near the top of this list.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q更新管理２() As Q更新管理２DataTable
        Get
            Return Me.tableQ更新管理２
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ物件グループコンボボックス. Its sibling with a full-width ２ follows as a separate table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件グループコンボボックス() As Q物件グループコンボボックスDataTable
        Get
            Return Me.tableQ物件グループコンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件グループコンボボックス２.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件グループコンボボックス２() As Q物件グループコンボボックス２DataTable
        Get
            Return Me.tableQ物件グループコンボボックス２
        End Get
    End Property
    
    ''' <summary>
    ''' Named Q借主コンボボックス２ but typed TenantComboDataTable. Any change to the class name has to be
    ''' made here and wherever that type is named.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q借主コンボボックス２() As TenantComboDataTable
        Get
            Return Me.tableQ借主コンボボックス２
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ通常の入金者コンボボックス.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q通常の入金者コンボボックス() As Q通常の入金者コンボボックスDataTable
        Get
            Return Me.tableQ通常の入金者コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件賃料共益費駐車場代金合計. The 抽出 table that follows has the same stem but is a
    ''' separate class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件賃料共益費駐車場代金合計() As Q物件賃料共益費駐車場代金合計DataTable
        Get
            Return Me.tableQ物件賃料共益費駐車場代金合計
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ物件賃料共益費駐車場代金合計抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件賃料共益費駐車場代金合計抽出() As Q物件賃料共益費駐車場代金合計抽出DataTable
        Get
            Return Me.tableQ物件賃料共益費駐車場代金合計抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ損害保険抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q損害保険抽出() As Q損害保険抽出DataTable
        Get
            Return Me.tableQ損害保険抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ損害保険管理. The variants with full-width ２ and ３ follow as their own tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q損害保険管理() As Q損害保険管理DataTable
        Get
            Return Me.tableQ損害保険管理
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ損害保険管理２.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q損害保険管理２() As Q損害保険管理２DataTable
        Get
            Return Me.tableQ損害保険管理２
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ損害保険管理３.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q損害保険管理３() As Q損害保険管理３DataTable
        Get
            Return Me.tableQ損害保険管理３
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ更新管理３. Q更新管理抽出 near the end of the list is yet another separate table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q更新管理３() As Q更新管理３DataTable
        Get
            Return Me.tableQ更新管理３
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT物件情報.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T物件情報() As T物件情報DataTable
        Get
            Return Me.tableT物件情報
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ貸主抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q貸主抽出() As Q貸主抽出DataTable
        Get
            Return Me.tableQ貸主抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ物件サブ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件サブ() As Q物件サブDataTable
        Get
            Return Me.tableQ物件サブ
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件相殺抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件相殺抽出() As Q物件相殺抽出DataTable
        Get
            Return Me.tableQ物件相殺抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT支払. Q支払, Q支払抽出 and Q支払抽出物件 are separate tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T支払() As T支払DataTable
        Get
            Return Me.tableT支払
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件コンボボックス.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件コンボボックス() As Q物件コンボボックスDataTable
        Get
            Return Me.tableQ物件コンボボックス
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableTその他コンボ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tその他コンボ() As Tその他コンボDataTable
        Get
            Return Me.tableTその他コンボ
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQコンボ支払費目.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Qコンボ支払費目() As Qコンボ支払費目DataTable
        Get
            Return Me.tableQコンボ支払費目
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ管理.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q管理() As Q管理DataTable
        Get
            Return Me.tableQ管理
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ支払.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q支払() As Q支払DataTable
        Get
            Return Me.tableQ支払
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ支払抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q支払抽出() As Q支払抽出DataTable
        Get
            Return Me.tableQ支払抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT間取り. Q間取りコンボボックス above is a separate table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T間取り() As T間取りDataTable
        Get
            Return Me.tableT間取り
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT構造.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T構造() As T構造DataTable
        Get
            Return Me.tableT構造
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableT会社情報.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T会社情報() As T会社情報DataTable
        Get
            Return Me.tableT会社情報
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT物件台帳. Q物件台帳抽出 follows as a separate table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T物件台帳() As T物件台帳DataTable
        Get
            Return Me.tableT物件台帳
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ物件台帳抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件台帳抽出() As Q物件台帳抽出DataTable
        Get
            Return Me.tableQ物件台帳抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Named Q物件１の３抽出 but typed PropertyQueryDataTable, which is a different class from the
    ''' PropertyDataTable behind Q物件１の３.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件１の３抽出() As PropertyQueryDataTable
        Get
            Return Me.tableQ物件１の３抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Named Q物件２の１抽出 and typed PropertyExtractDataTable, which is distinct from PropertyDataTable2
    ''' behind Q物件２の１.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件２の１抽出() As PropertyExtractDataTable
        Get
            Return Me.tableQ物件２の１抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Named Q物件２の２抽出 and typed PropertyExtractTable. This class name lacks the Data part that the
    ''' neighbouring classes have, so it is easy to mistype.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q物件２の２抽出() As PropertyExtractTable
        Get
            Return Me.tableQ物件２の２抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableT抽出.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T抽出() As T抽出DataTable
        Get
            Return Me.tableT抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Pass-through to tableQ支払抽出物件.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q支払抽出物件() As Q支払抽出物件DataTable
        Get
            Return Me.tableQ支払抽出物件
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ更新管理抽出. Its row-change argument class, Q更新管理抽出RowChangeEvent, has its Action
    ''' property defined at the end of this file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q更新管理抽出() As Q更新管理抽出DataTable
        Get
            Return Me.tableQ更新管理抽出
        End Get
    End Property
    
    ''' <summary>
    ''' Returns tableQ担当者履歴, the last table property. Like all the others it only hands back its
    ''' field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q担当者履歴() As Q担当者履歴DataTable
        Get
            Return Me.tableQ担当者履歴
        End Get
    End Property
    
    ''' <summary>
    ''' Parameterless overload that forwards to the InitVars overload taking a Boolean. Code that
    ''' holds this DataSet can rebind its table fields without knowing the flag.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' This call always passes True. What the flag changes is decided inside the overload that
        ' receives it.
        Me.InitVars(true)
    End Sub
    
    Partial Public Class PropertyDataTable
        Inherits Global.System.Data.TypedTableBase(Of PropertyRow)
        
        ''' <summary>
        ''' Typed factory for a blank, detached row. NewRow builds the row through the
        ''' NewRowFromBuilder override below, which is why the cast to PropertyRow holds. The row
        ''' stays outside the table until it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ物件１の３Row() As PropertyRow
            ' A plain CType. It would throw InvalidCastException only if NewRowFromBuilder stopped
            ' returning PropertyRow.
            Return CType(Me.NewRow,PropertyRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this whenever it needs a new row object, both for NewRow and for rows
        ''' created while data is loaded. As a result, every row this table holds is a PropertyRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PropertyRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the DataTable machinery which row class the table holds. It must agree with
        ''' NewRowFromBuilder, or typed row arrays and casts elsewhere would mismatch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PropertyRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change is committed. The base call comes first, so ordinary RowChanged
        ''' listeners are told before the typed Q物件１の３RowChanged event fires.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Q物件１の３RowChangedEvent is the hidden delegate field that VB creates for the event. It
            ' is Nothing while no handler is attached, and the check then skips building an event
            ' argument object.
            If (Not (Me.Q物件１の３RowChangedEvent) Is Nothing) Then
                ' Wraps the untyped arguments: e.Row is cast to PropertyRow, and e.Action (for
                ' example Add, Change or Delete) is passed through unchanged.
                RaiseEvent Q物件１の３RowChanged(Me, New Q物件１の３RowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is applied. A handler that throws makes the change fail, and
        ''' because the base runs first, untyped RowChanging listeners see the change before typed
        ''' ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' The same null test as in OnRowChanged, so a table with no typed subscribers pays
            ' only the base notification.
            If (Not (Me.Q物件１の３RowChangingEvent) Is Nothing) Then
                RaiseEvent Q物件１の３RowChanging(Me, New Q物件１の３RowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs after a deletion. After a Delete call the row is in the Deleted state, so a handler
        ''' that reads its current column values gets an exception; the original version is still
        ''' readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' The typed event is raised only when at least one handler is attached, the same as
            ' for the other three notifications.
            If (Not (Me.Q物件１の３RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q物件１の３RowDeleted(Me, New Q物件１の３RowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion takes effect. This is the last notification in which the row's
        ''' current values can still be read normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' A handler that throws at this point stops the deletion, because the exception
            ' propagates out of the Delete call.
            If (Not (Me.Q物件１の３RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q物件１の３RowDeleting(Me, New Q物件１の３RowChangeEvent(CType(e.Row,PropertyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once rather than marking it Deleted,
        ''' so no deletion remains for a later database update to send. Call the row's Delete method
        ''' when that deletion is wanted. A row that is not in this table makes Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ物件１の３Row(ByVal row As PropertyRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q保証人コンボボックスDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q保証人コンボボックスRow)
        
        ''' <summary>
        ''' Removes the given row outright, with the same immediate effect as described for the
        ''' other Remove methods. Typing the parameter as Q保証人コンボボックスRow stops a row of another
        ''' table class from being passed at compile time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ保証人コンボボックスRow(ByVal row As Q保証人コンボボックスRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q保証人件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q保証人件数Row)
        
        ''' <summary>
        ''' Appends a row that was already built, typically one from NewQ保証人件数Row after its column
        ''' is set. Rows.Add rejects with an exception a row that already belongs to a table, this
        ''' one included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ保証人件数Row(ByVal row As Q保証人件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Convenience overload that builds, fills and appends a row in one call. It returns the
        ''' row so the caller can keep working with it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ保証人件数Row(ByVal 保証人コードのカウント As Integer) As Q保証人件数Row
            ' NewRow goes through NewRowFromBuilder, so the cast to Q保証人件数Row holds.
            Dim rowQ保証人件数Row As Q保証人件数Row = CType(Me.NewRow,Q保証人件数Row)
            ' Values are placed by position, so the array order must match the column order that
            ' InitClass creates. There is only one column here, so AddQ保証人件数Row(3) yields a row
            ' whose 保証人コードのカウント is 3.
            Dim columnValuesArray() As Object = New Object() {保証人コードのカウント}
            ' Setting ItemArray checks each value against its column's type and constraints. A
            ' value the Integer column cannot take therefore fails here, before the row reaches
            ' the table.
            rowQ保証人件数Row.ItemArray = columnValuesArray
            ' The row is attached only at this point, and RowChanging and RowChanged fire with
            ' Action Add during this call.
            Me.Rows.Add(rowQ保証人件数Row)
            Return rowQ保証人件数Row
        End Function
        
        ''' <summary>
        ''' Clone copies the schema but not the rows. The base creates the new instance through
        ''' CreateInstance, and InitVars then points column保証人コードのカウント at the column the clone ends
        ''' up holding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q保証人件数DataTable = CType(MyBase.Clone,Q保証人件数DataTable)
            ' Without this step, the clone's column field would keep the column object set during
            ' its construction, rather than the column the clone actually holds after the base
            ' copies the schema.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy call this so that their result is a Q保証人件数DataTable instead of a
        ''' plain DataTable. It goes through the public constructor, which builds the columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q保証人件数DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the column field by name when the columns already exist, as after cloning or
        ''' deserialization. DataColumnCollection returns Nothing for an unknown name, so a renamed
        ''' column would show up later as a NullReferenceException rather than here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column保証人コードのカウント = MyBase.Columns("保証人コードのカウント")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch for a new table: one Integer column with
        ''' MappingType.Element, so it is written as an XML element. Its name must equal the string
        ''' that InitVars looks up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' No AllowDBNull or MaxLength setting follows this line, so the column accepts DBNull
            ' and leaves the count unset until a value is supplied.
            Me.column保証人コードのカウント = New Global.System.Data.DataColumn("保証人コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column保証人コードのカウント)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the columns' default values. It joins the table only when
        ''' passed to AddQ保証人件数Row(row).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ保証人件数Row() As Q保証人件数Row
            Return CType(Me.NewRow,Q保証人件数Row)
        End Function
        
        ''' <summary>
        ''' Every row this table creates comes from here, which is what makes the casts in
        ''' NewQ保証人件数Row, Item and the event overrides hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q保証人件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder constructs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q保証人件数Row)
        End Function
        
        ''' <summary>
        ''' Base notification first, then the typed Q保証人件数RowChanged event. The typed event is
        ''' raised only if a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event's hidden delegate field is Nothing when no handler is subscribed, and the
            ' argument object is then never built.
            If (Not (Me.Q保証人件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q保証人件数RowChanged(Me, New Q保証人件数RowChangeEvent(CType(e.Row,Q保証人件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change lands. A handler that throws aborts the add or edit that
        ''' triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q保証人件数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q保証人件数RowChanging(Me, New Q保証人件数RowChangeEvent(CType(e.Row,Q保証人件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' After a Delete call the row's current values are inaccessible, so handlers of the typed
        ''' RowDeleted event should read only its original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q保証人件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q保証人件数RowDeleted(Me, New Q保証人件数RowChangeEvent(CType(e.Row,Q保証人件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The last point at which handlers can read the row's current values before it is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q保証人件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q保証人件数RowDeleting(Me, New Q保証人件数RowChangeEvent(CType(e.Row,Q保証人件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately instead of marking it Deleted, so nothing is recorded for a
        ''' later database update. Passing a row from another table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ保証人件数Row(ByVal row As Q保証人件数Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q保証人最終コードDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q保証人最終コードRow)
        
        ''' <summary>
        ''' Default constructor. It names the table, then builds its columns between BeginInit and
        ''' EndInit, so the schema is set up as one initialization block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This name is the key under which the table is found in a DataSet's Tables collection
            ' and matched by name when data is loaded into it.
            Me.TableName = "Q保証人最終コード"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' DataSet, so values inherited from the DataSet stay inherited. table.DataSet must not be
        ''' Nothing, or the comparisons throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' For example, a source with CaseSensitive True inside a DataSet set to False gets
            ' True set explicitly here. If both are False, nothing is set and the new table keeps
            ' following its own DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name. ja-JP against ja-JP sets nothing, while ja-JP against
            ' en-US copies the table's culture.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the table overrides its DataSet's namespace, so
            ' one inherited from the DataSet stays inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case, with no comparison against the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor. The base restores schema and data from info, and because
        ''' InitClass does not run on this path, InitVars then binds the column field by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the column object for Select expressions, sorting or binding. It is Nothing
        ''' until InitClass or InitVars has assigned it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 保証人コードの最大Column() As Global.System.Data.DataColumn
            Get
                Return Me.column保証人コードの最大
            End Get
        End Property
        
        ''' <summary>
        ''' Counts Rows, which includes rows marked Deleted that are not yet accepted. With one live
        ''' row and one deleted row, this returns 2.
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
        ''' Indexes Rows by position and casts the result. Valid positions run from 0 to Count - 1,
        ''' and any other index throws. Deleted rows still occupy positions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q保証人最終コードRow
            Get
                Return CType(Me.Rows(index),Q保証人最終コードRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, declared with a handler type that receives the row
        ''' already as Q保証人最終コードRow, so subscribers need no cast.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人最終コードRowChanging As Q保証人最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged for this table's rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人最終コードRowChanged As Q保証人最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting; it fires while the row's values can still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人最終コードRowDeleting As Q保証人最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q保証人最終コードRowDeleted As Q保証人最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a prepared row. Adding the same row twice, or a row owned by another table,
        ''' throws from Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ保証人最終コードRow(ByVal row As Q保証人最終コードRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
    Partial Public Class Q借主件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q借主件数Row)
        
        ''' <summary>
        ''' Same copy rule as the other table-copy constructors: the name is always copied,
        ''' CaseSensitive, Locale and Namespace only when they differ from the source's DataSet, and
        ''' Prefix and MinimumCapacity unconditionally. No columns or rows come across.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' A source whose DataSet is Nothing would throw on this comparison, so only tables
            ' that belong to a DataSet can be passed.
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
        
        ''' <summary>
        ''' Restores a serialized Q借主件数DataTable. InitVars must run after the base constructor,
        ''' because only then do the columns exist to be looked up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object behind 借主コードのカウント, usable in expressions and bindings. It is set by
        ''' InitClass or InitVars and never replaced otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 借主コードのカウントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column借主コードのカウント
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows in the Deleted state until AcceptChanges removes them.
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
        ''' Positional typed access. The cast holds because NewRowFromBuilder only ever builds
        ''' Q借主件数Row objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q借主件数Row
            Get
                Return CType(Me.Rows(index),Q借主件数Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event. OnRowChanging below raises it after the base notification.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主件数RowChanging As Q借主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-change event, raised by OnRowChanged below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主件数RowChanged As Q借主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event, raised by OnRowDeleting below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主件数RowDeleting As Q借主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event, raised by OnRowDeleted below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q借主件数RowDeleted As Q借主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row already built with NewQ借主件数Row. A row that already belongs to a table is
        ''' rejected with an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ借主件数Row(ByVal row As Q借主件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from a single count value and returns it. AddQ借主件数Row(5) gives
        ''' a row whose 借主コードのカウント is 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ借主件数Row(ByVal 借主コードのカウント As Integer) As Q借主件数Row
            Dim rowQ借主件数Row As Q借主件数Row = CType(Me.NewRow,Q借主件数Row)
            ' Positional array matching the single column that InitClass adds, so a second column
            ' added to the schema would have to be added here too, in the same order.
            Dim columnValuesArray() As Object = New Object() {借主コードのカウント}
            ' Type checks happen on this assignment, before the row is attached.
            rowQ借主件数Row.ItemArray = columnValuesArray
            ' RowChanging and RowChanged fire here with Action Add.
            Me.Rows.Add(rowQ借主件数Row)
            Return rowQ借主件数Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy, typed through CreateInstance. InitVars rebinds the column field to the
        ''' clone's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q借主件数DataTable = CType(MyBase.Clone,Q借主件数DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by base Clone and Copy so their result keeps this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q借主件数DataTable()
        End Function
        
        ''' <summary>
        ''' Name lookup of the single column. An unknown name yields Nothing without an error, so a
        ''' mismatch with InitClass would only surface on use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column借主コードのカウント = MyBase.Columns("借主コードのカウント")
        End Sub
        
        ''' <summary>
        ''' Creates the one Integer column for a freshly constructed table. It sets no AllowDBNull
        ''' or length rule, so DBNull is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column借主コードのカウント = New Global.System.Data.DataColumn("借主コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column借主コードのカウント)
        End Sub
        
        ''' <summary>
        ''' Blank detached row, filled by the caller and then passed to AddQ借主件数Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ借主件数Row() As Q借主件数Row
            Return CType(Me.NewRow,Q借主件数Row)
        End Function
        
        ''' <summary>
        ''' The single place that constructs this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q借主件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Has to agree with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q借主件数Row)
        End Function
        
        ''' <summary>
        ''' Raises the typed RowChanged event after the base, and only when a handler exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q借主件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q借主件数RowChanged(Me, New Q借主件数RowChangeEvent(CType(e.Row,Q借主件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed RowChanging event after the base notification. An exception thrown by a
        ''' handler cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q借主件数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q借主件数RowChanging(Me, New Q借主件数RowChangeEvent(CType(e.Row,Q借主件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed RowDeleted event. By then current values are gone and only original
        ''' ones can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q借主件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q借主件数RowDeleted(Me, New Q借主件数RowChangeEvent(CType(e.Row,Q借主件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raises the typed RowDeleting event while the row is still fully readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q借主件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q借主件数RowDeleting(Me, New Q借主件数RowChangeEvent(CType(e.Row,Q借主件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal with no Deleted state, so a data adapter will not see a deletion for
        ''' this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ借主件数Row(ByVal row As Q借主件数Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q入居者件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q入居者件数Row)
        
        ''' <summary>
        ''' Holds this table's single column. InitClass assigns it for new tables and InitVars for
        ''' cloned or deserialized ones, and 入居者コードのカウントColumn reads it.
        ''' </summary>
        Private column入居者コードのカウント As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Default constructor. It names the table Q入居者件数 and builds its one column inside
        ''' BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table, and the name matched when data is loaded
            ' into it by name.
            Me.TableName = "Q入居者件数"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies name, case rule, culture, namespace, prefix and capacity from an existing table,
        ''' the middle three only where they differ from that table's DataSet. Columns are not
        ''' copied, and column入居者コードのカウント stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only on a difference, so a table that agrees with its DataSet goes on
            ' following later changes to the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name, for example ja-JP against en-US.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization path. The base rebuilds the table from info, and InitVars reconnects the
        ''' field to the restored column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object for 入居者コードのカウント, for use in expressions and bindings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 入居者コードのカウントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column入居者コードのカウント
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count, which includes rows marked Deleted until changes are accepted.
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
        ''' Index from 0 to Count - 1. An index outside that range throws rather than returning
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q入居者件数Row
            Get
                Return CType(Me.Rows(index),Q入居者件数Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event, raised from OnRowChanging below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者件数RowChanging As Q入居者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-change event, raised from OnRowChanged below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者件数RowChanged As Q入居者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event, raised from OnRowDeleting below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者件数RowDeleting As Q入居者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event, raised from OnRowDeleted below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q入居者件数RowDeleted As Q入居者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. A row already owned by a table, this one included, makes Rows.Add
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ入居者件数Row(ByVal row As Q入居者件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row from one count value. AddQ入居者件数Row(0) stores 0 rather
        ''' than leaving the column DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ入居者件数Row(ByVal 入居者コードのカウント As Integer) As Q入居者件数Row
            Dim rowQ入居者件数Row As Q入居者件数Row = CType(Me.NewRow,Q入居者件数Row)
            ' The one-element array must line up with the one column that InitClass creates.
            Dim columnValuesArray() As Object = New Object() {入居者コードのカウント}
            ' ItemArray validates the value against the Integer column before the row is added.
            rowQ入居者件数Row.ItemArray = columnValuesArray
            ' The row joins the table here, firing RowChanging and RowChanged with Action Add.
            Me.Rows.Add(rowQ入居者件数Row)
            Return rowQ入居者件数Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy, followed by rebinding of the column field in the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q入居者件数DataTable = CType(MyBase.Clone,Q入居者件数DataTable)
            ' Points the clone's field at the clone's own column, so typed access on the clone's
            ' rows reads the right column.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed as Q入居者件数DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q入居者件数DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinding by name. If the name is missing, the field becomes Nothing rather than raising
        ''' an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column入居者コードのカウント = MyBase.Columns("入居者コードのカウント")
        End Sub
        
        ''' <summary>
        ''' Builds the single Integer column with no null or length restriction. The string here and
        ''' the one in InitVars must stay identical.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column入居者コードのカウント = New Global.System.Data.DataColumn("入居者コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column入居者コードのカウント)
        End Sub
        
        ''' <summary>
        ''' Detached row with default values, not yet part of Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ入居者件数Row() As Q入居者件数Row
            Return CType(Me.NewRow,Q入居者件数Row)
        End Function
        
        ''' <summary>
        ''' The only constructor path for this table's rows, which the casts in this class rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q入居者件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Must match the class built in NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q入居者件数Row)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged is raised after the base notification, only when subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q入居者件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q入居者件数RowChanged(Me, New Q入居者件数RowChangeEvent(CType(e.Row,Q入居者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging. A throwing handler blocks the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q入居者件数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q入居者件数RowChanging(Me, New Q入居者件数RowChangeEvent(CType(e.Row,Q入居者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted. Current values of the row are no longer readable by then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q入居者件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q入居者件数RowDeleted(Me, New Q入居者件数RowChangeEvent(CType(e.Row,Q入居者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting, while the row can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q入居者件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q入居者件数RowDeleting(Me, New Q入居者件数RowChangeEvent(CType(e.Row,Q入居者件数Row), e.Action))
            End If
        End Sub
        
    End Class
    
    Partial Public Class Q市区町村コンボボックスDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q市区町村コンボボックスRow)
        
        ''' <summary>
        ''' Column field for 市区町村コード. InitClass makes it the one column that refuses DBNull.
        ''' </summary>
        Private column市区町村コード As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for 市区町村名, which InitClass caps at 255 characters.
        ''' </summary>
        Private column市区町村名 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for フリガナ. No length limit is set, so any string length is accepted.
        ''' </summary>
        Private columnフリガナ As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for 都道府県コード. It has no null or length rule in this table.
        ''' </summary>
        Private column都道府県コード As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Column field for 都道府県名, capped at 50 characters by InitClass.
        ''' </summary>
        Private column都道府県名 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table and builds its five string columns in one initialization block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name under which the table is found in the Tables collection.
            Me.TableName = "Q市区町村コンボボックス"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only. The five column fields stay Nothing after this
        ''' constructor, because it neither runs InitClass nor looks any columns up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Set explicitly only when the source differs from its DataSet, so inherited case
            ' rules keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by name, as in the other copy constructors.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' After the base restores the five columns from info, InitVars binds each field by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column object for 市区町村コード, the required column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 市区町村コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column市区町村コード
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for 市区町村名.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 市区町村名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column市区町村名
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for フリガナ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnフリガナ
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for 都道府県コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 都道府県コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県コード
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column object for 都道府県名.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 都道府県名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column都道府県名
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted until changes are accepted.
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
        ''' Typed positional access from 0 to Count - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q市区町村コンボボックスRow
            Get
                Return CType(Me.Rows(index),Q市区町村コンボボックスRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event for this table's rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q市区町村コンボボックスRowChanging As Q市区町村コンボボックスRowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-change event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q市区町村コンボボックスRowChanged As Q市区町村コンボボックスRowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q市区町村コンボボックスRowDeleting As Q市区町村コンボボックスRowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q市区町村コンボボックスRowDeleted As Q市区町村コンボボックスRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. If its 市区町村コード is DBNull, the non-null rule on that column rejects
        ''' the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ市区町村コンボボックスRow(ByVal row As Q市区町村コンボボックスRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from five strings, taken in the same order as the columns.
        ''' Passing the city name first and the code second would silently store each in the wrong
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ市区町村コンボボックスRow(ByVal 市区町村コード As String, ByVal 市区町村名 As String, ByVal フリガナ As String, ByVal 都道府県コード As String, ByVal 都道府県名 As String) As Q市区町村コンボボックスRow
            Dim rowQ市区町村コンボボックスRow As Q市区町村コンボボックスRow = CType(Me.NewRow,Q市区町村コンボボックスRow)
            ' Positional mapping: element 0 goes to 市区町村コード and element 4 to 都道府県名. The order must
            ' follow InitClass.
            Dim columnValuesArray() As Object = New Object() {市区町村コード, 市区町村名, フリガナ, 都道府県コード, 都道府県名}
            ' Length limits and the non-null rule are checked when the values are set here. A
            ' 51-character 都道府県名 raises an exception before the row is added.
            rowQ市区町村コンボボックスRow.ItemArray = columnValuesArray
            ' Attaches the row, firing RowChanging and RowChanged with Action Add.
            Me.Rows.Add(rowQ市区町村コンボボックスRow)
            Return rowQ市区町村コンボボックスRow
        End Function
        
        ''' <summary>
        ''' Schema-only copy, including the MaxLength and AllowDBNull settings. All five fields are
        ''' then rebound to the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q市区町村コンボボックスDataTable = CType(MyBase.Clone,Q市区町村コンボボックスDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base Clone and Copy produce this typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q市区町村コンボボックスDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all five column fields by name. Each lookup independently yields Nothing if its
        ''' name is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column市区町村コード = MyBase.Columns("市区町村コード")
            Me.column市区町村名 = MyBase.Columns("市区町村名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
            Me.column都道府県コード = MyBase.Columns("都道府県コード")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
        End Sub
        
        ''' <summary>
        ''' Adds five string columns in the order that the Add overload's array relies on, then
        ''' applies the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column市区町村コード = New Global.System.Data.DataColumn("市区町村コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市区町村コード)
            Me.column市区町村名 = New Global.System.Data.DataColumn("市区町村名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column市区町村名)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            Me.column都道府県コード = New Global.System.Data.DataColumn("都道府県コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県コード)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            ' 市区町村コード is the only required column, so a row whose 市区町村コード is DBNull is rejected
            ' when it is added or changed.
            Me.column市区町村コード.AllowDBNull = false
            ' Limits of 255 for 市区町村名 and 50 for 都道府県名 are enforced when a value is set. フリガナ and
            ' 都道府県コード keep the default MaxLength of -1, which means no limit.
            Me.column市区町村名.MaxLength = 255
            Me.column都道府県名.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row whose 市区町村コード is still DBNull. It must be filled before
        ''' AddQ市区町村コンボボックスRow(row), or the non-null rule rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ市区町村コンボボックスRow() As Q市区町村コンボボックスRow
            Return CType(Me.NewRow,Q市区町村コンボボックスRow)
        End Function
        
    End Class
    
    Partial Public Class Q担当者件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q担当者件数Row)
        
        ''' <summary>
        ''' Typed post-change event, raised by OnRowChanged below when at least one handler is
        ''' attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者件数RowChanged As Q担当者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event, raised by OnRowDeleting below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者件数RowDeleting As Q担当者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event, raised by OnRowDeleted below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者件数RowDeleted As Q担当者件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. Rows.Add rejects a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ担当者件数Row(ByVal row As Q担当者件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from one Integer. The parameter and the column are both named
        ''' AS担当者コードのカウント, including the AS prefix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ担当者件数Row(ByVal AS担当者コードのカウント As Integer) As Q担当者件数Row
            Dim rowQ担当者件数Row As Q担当者件数Row = CType(Me.NewRow,Q担当者件数Row)
            ' One-element array matching the single column.
            Dim columnValuesArray() As Object = New Object() {AS担当者コードのカウント}
            ' Type checking of the value happens here.
            rowQ担当者件数Row.ItemArray = columnValuesArray
            ' Attaches the row and fires the add notifications.
            Me.Rows.Add(rowQ担当者件数Row)
            Return rowQ担当者件数Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy, followed by rebinding columnAS担当者コードのカウント in the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q担当者件数DataTable = CType(MyBase.Clone,Q担当者件数DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q担当者件数DataTable()
        End Function
        
        ''' <summary>
        ''' Looks the column up by its exact name, AS prefix included. A different spelling leaves
        ''' the field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAS担当者コードのカウント = MyBase.Columns("AS担当者コードのカウント")
        End Sub
        
        ''' <summary>
        ''' Creates the one Integer column with no null or length rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAS担当者コードのカウント = New Global.System.Data.DataColumn("AS担当者コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAS担当者コードのカウント)
        End Sub
        
        ''' <summary>
        ''' Detached blank row for the caller to fill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ担当者件数Row() As Q担当者件数Row
            Return CType(Me.NewRow,Q担当者件数Row)
        End Function
        
        ''' <summary>
        ''' Sole constructor of this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q担当者件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Must match NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q担当者件数Row)
        End Function
        
        ''' <summary>
        ''' Base notification first, then the typed RowChanged event if subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q担当者件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q担当者件数RowChanged(Me, New Q担当者件数RowChangeEvent(CType(e.Row,Q担当者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging event. An exception thrown in a handler cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q担当者件数RowChangingEvent) Is Nothing) Then
                RaiseEvent Q担当者件数RowChanging(Me, New Q担当者件数RowChangeEvent(CType(e.Row,Q担当者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted event, raised after the deletion, when current values can no longer be
        ''' read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q担当者件数RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q担当者件数RowDeleted(Me, New Q担当者件数RowChangeEvent(CType(e.Row,Q担当者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting event, raised while the row is still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q担当者件数RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q担当者件数RowDeleting(Me, New Q担当者件数RowChangeEvent(CType(e.Row,Q担当者件数Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row immediately, without leaving a Deleted state for a database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ担当者件数Row(ByVal row As Q担当者件数Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q担当者最終コードDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q担当者最終コードRow)
        
        ''' <summary>
        ''' Names the table Q担当者最終コード and builds its columns between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table.
            Me.TableName = "Q担当者最終コード"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table. Columns are not copied, so
        ''' columnAS担当者コードの最大 stays Nothing on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The copy happens only on a difference, so settings inherited from the DataSet stay
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared, for example ja-JP against en-US.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The serialization path restores the columns, and InitVars then binds the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object for AS担当者コードの最大. It is Nothing until InitClass or InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AS担当者コードの最大Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAS担当者コードの最大
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted until changes are accepted.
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
        ''' Typed positional access. An out-of-range index throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q担当者最終コードRow
            Get
                Return CType(Me.Rows(index),Q担当者最終コードRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event for this table.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者最終コードRowChanging As Q担当者最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-change event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者最終コードRowChanged As Q担当者最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者最終コードRowDeleting As Q担当者最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q担当者最終コードRowDeleted As Q担当者最終コードRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. A row owned by any table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ担当者最終コードRow(ByVal row As Q担当者最終コードRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row. Unlike the 件数 tables, the single value is passed as a String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ担当者最終コードRow(ByVal AS担当者コードの最大 As String) As Q担当者最終コードRow
            Dim rowQ担当者最終コードRow As Q担当者最終コードRow = CType(Me.NewRow,Q担当者最終コードRow)
            ' One-element array for the one column.
            Dim columnValuesArray() As Object = New Object() {AS担当者コードの最大}
            ' The value is checked against the column when ItemArray is set.
            rowQ担当者最終コードRow.ItemArray = columnValuesArray
            ' Attaches the row and fires the add notifications.
            Me.Rows.Add(rowQ担当者最終コードRow)
            Return rowQ担当者最終コードRow
        End Function
        
        ''' <summary>
        ''' Schema-only copy. InitVars then rebinds the field to the clone's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q担当者最終コードDataTable = CType(MyBase.Clone,Q担当者最終コードDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed as Q担当者最終コードDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q担当者最終コードDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the column field by its exact name, AS prefix included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAS担当者コードの最大 = MyBase.Columns("AS担当者コードの最大")
        End Sub
        
    End Class
    
    Partial Public Class Q支店抽出DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q支店抽出Row)
        
        ''' <summary>
        ''' Base RowDeleting notification first, then the typed Q支店抽出RowDeleting event, but only
        ''' when a handler is attached. The row is still readable at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' A null delegate field means no subscribers, and the argument object is then not
            ' built.
            If (Not (Me.Q支店抽出RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q支店抽出RowDeleting(Me, New Q支店抽出RowChangeEvent(CType(e.Row,Q支店抽出Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the row out of Rows immediately rather than marking it Deleted, so no deletion is
        ''' left for a database update. A row not in this table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ支店抽出Row(ByVal row As Q支店抽出Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q物件最終コードDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q物件最終コードRow)
        
        ''' <summary>
        ''' Names the table Q物件最終コード and builds its schema in one initialization block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table.
            Me.TableName = "Q物件最終コード"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings but no columns, so column物件コードの最大 stays Nothing after this
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The case rule is copied only when it differs from the source's DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared, and the culture is copied only on a difference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the source overrides its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' After the base restores schema and data from info, InitVars binds the column field by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object for 物件コードの最大.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 物件コードの最大Column() As Global.System.Data.DataColumn
            Get
                Return Me.column物件コードの最大
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including those marked Deleted but not yet accepted.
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
        ''' Typed positional access. Valid indexes run from 0 to Count - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q物件最終コードRow
            Get
                Return CType(Me.Rows(index),Q物件最終コードRow)
            End Get
        End Property
        
    End Class
    
    Partial Public Class Q貸主メールコンボDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q貸主メールコンボRow)
        
        ''' <summary>
        ''' Names the table Q貸主メールコンボ and builds its columns between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table.
            Me.TableName = "Q貸主メールコンボ"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings. The four column fields are not assigned by this
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Explicit only when it differs from the DataSet's setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Copied only when it differs from the DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data, then binds the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object for 貸主コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主コード
            End Get
        End Property
        
        ''' <summary>
        ''' The column object for 貸主名.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主名
            End Get
        End Property
        
        ''' <summary>
        ''' The column object for 貸主フリガナ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主フリガナ
            End Get
        End Property
        
        ''' <summary>
        ''' The name is spelled with full-width Latin letters (Ｍａｉｌ), and code naming this column or
        ''' property must use the same characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主ＭａｉｌColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主Ｍａｉｌ
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count, including rows marked Deleted.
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
        ''' Typed access by position. An out-of-range index throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q貸主メールコンボRow
            Get
                Return CType(Me.Rows(index),Q貸主メールコンボRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event for this table's rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主メールコンボRowChanging As Q貸主メールコンボRowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-change event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主メールコンボRowChanged As Q貸主メールコンボRowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主メールコンボRowDeleting As Q貸主メールコンボRowChangeEventHandler
        
    End Class
    
    Partial Public Class Q貸主件数DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q貸主件数Row)
        
        ''' <summary>
        ''' Holds the single 貸主コードのカウント column. It is set by InitClass for new tables and by
        ''' InitVars for cloned or deserialized ones.
        ''' </summary>
        Private column貸主コードのカウント As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table Q貸主件数 and builds its one column inside BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table.
            Me.TableName = "Q貸主件数"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only, so column貸主コードのカウント stays Nothing after this
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only on a difference from the source's DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Culture names are compared, so ja-JP against ja-JP copies nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The namespace is copied only when the table overrides its DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebuilds the table from serialized data, then reconnects the field through InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object for 貸主コードのカウント.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 貸主コードのカウントColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column貸主コードのカウント
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted until changes are accepted.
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
        ''' Typed positional access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q貸主件数Row
            Get
                Return CType(Me.Rows(index),Q貸主件数Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主件数RowChanging As Q貸主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-change event, raised by OnRowChanged below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主件数RowChanged As Q貸主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed pre-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主件数RowDeleting As Q貸主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q貸主件数RowDeleted As Q貸主件数RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. A row already in a table is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ貸主件数Row(ByVal row As Q貸主件数Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from one Integer. AddQ貸主件数Row(12) gives a row whose 貸主コードのカウント
        ''' is 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ貸主件数Row(ByVal 貸主コードのカウント As Integer) As Q貸主件数Row
            Dim rowQ貸主件数Row As Q貸主件数Row = CType(Me.NewRow,Q貸主件数Row)
            ' One-element array matching the one column.
            Dim columnValuesArray() As Object = New Object() {貸主コードのカウント}
            ' The value is validated against the Integer column here.
            rowQ貸主件数Row.ItemArray = columnValuesArray
            ' The row is attached and the add notifications fire.
            Me.Rows.Add(rowQ貸主件数Row)
            Return rowQ貸主件数Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy, with the field rebound to the clone's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q貸主件数DataTable = CType(MyBase.Clone,Q貸主件数DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed as Q貸主件数DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q貸主件数DataTable()
        End Function
        
        ''' <summary>
        ''' Name lookup of the single column. An unknown name yields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column貸主コードのカウント = MyBase.Columns("貸主コードのカウント")
        End Sub
        
        ''' <summary>
        ''' Creates the single Integer column without null or length rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column貸主コードのカウント = New Global.System.Data.DataColumn("貸主コードのカウント", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸主コードのカウント)
        End Sub
        
        ''' <summary>
        ''' A detached blank row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ貸主件数Row() As Q貸主件数Row
            Return CType(Me.NewRow,Q貸主件数Row)
        End Function
        
        ''' <summary>
        ''' The only place this table's rows are constructed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q貸主件数Row(builder)
        End Function
        
        ''' <summary>
        ''' Must match NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q貸主件数Row)
        End Function
        
        ''' <summary>
        ''' Raises the typed RowChanged event after the base notification, when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q貸主件数RowChangedEvent) Is Nothing) Then
                RaiseEvent Q貸主件数RowChanged(Me, New Q貸主件数RowChangeEvent(CType(e.Row,Q貸主件数Row), e.Action))
            End If
        End Sub
        
    End Class
    
    Partial Public Class Q都道府県コンボボックスDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q都道府県コンボボックスRow)
        
        ''' <summary>
        ''' Adds a prepared row. A row whose 都道府県コード is DBNull is rejected by the column's non-null
        ''' rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ都道府県コンボボックスRow(ByVal row As Q都道府県コンボボックスRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from a code and a name, in column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ都道府県コンボボックスRow(ByVal 都道府県コード As String, ByVal 都道府県名 As String) As Q都道府県コンボボックスRow
            Dim rowQ都道府県コンボボックスRow As Q都道府県コンボボックスRow = CType(Me.NewRow,Q都道府県コンボボックスRow)
            ' Element 0 goes to 都道府県コード and element 1 to 都道府県名. Swapping the arguments stores each
            ' value in the other column without any error.
            Dim columnValuesArray() As Object = New Object() {都道府県コード, 都道府県名}
            ' The non-null rule and the 50-character limit are checked here, before the row is
            ' added.
            rowQ都道府県コンボボックスRow.ItemArray = columnValuesArray
            ' Attaches the row and fires the add notifications.
            Me.Rows.Add(rowQ都道府県コンボボックスRow)
            Return rowQ都道府県コンボボックスRow
        End Function
        
        ''' <summary>
        ''' Schema-only copy, keeping the AllowDBNull and MaxLength settings. Both fields are then
        ''' rebound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q都道府県コンボボックスDataTable = CType(MyBase.Clone,Q都道府県コンボボックスDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q都道府県コンボボックスDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds both column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column都道府県コード = MyBase.Columns("都道府県コード")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
        End Sub
        
        ''' <summary>
        ''' Creates the two string columns in the order that the Add overload's array expects, then
        ''' applies the rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column都道府県コード = New Global.System.Data.DataColumn("都道府県コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県コード)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            ' 都道府県コード is required: a row whose 都道府県コード is DBNull fails when it is added or
            ' changed.
            Me.column都道府県コード.AllowDBNull = false
            ' A 都道府県名 longer than 50 characters raises an exception when set. 都道府県コード keeps the
            ' default of no length limit.
            Me.column都道府県名.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' A detached row whose 都道府県コード is still DBNull, so it must be filled before it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ都道府県コンボボックスRow() As Q都道府県コンボボックスRow
            Return CType(Me.NewRow,Q都道府県コンボボックスRow)
        End Function
        
        ''' <summary>
        ''' Sole constructor of this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q都道府県コンボボックスRow(builder)
        End Function
        
        ''' <summary>
        ''' Must match NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q都道府県コンボボックスRow)
        End Function
        
        ''' <summary>
        ''' Base notification first, then the typed RowChanged event if subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q都道府県コンボボックスRowChangedEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスRowChanged(Me, New Q都道府県コンボボックスRowChangeEvent(CType(e.Row,Q都道府県コンボボックスRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging event. A throwing handler cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q都道府県コンボボックスRowChangingEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスRowChanging(Me, New Q都道府県コンボボックスRowChangeEvent(CType(e.Row,Q都道府県コンボボックスRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted event. Current values can no longer be read at this stage.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q都道府県コンボボックスRowDeletedEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスRowDeleted(Me, New Q都道府県コンボボックスRowChangeEvent(CType(e.Row,Q都道府県コンボボックスRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting event, with the row still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q都道府県コンボボックスRowDeletingEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスRowDeleting(Me, New Q都道府県コンボボックスRowChangeEvent(CType(e.Row,Q都道府県コンボボックスRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright, leaving no Deleted state behind.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ都道府県コンボボックスRow(ByVal row As Q都道府県コンボボックスRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class Q都道府県コンボボックスその２DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q都道府県コンボボックスその２Row)
        
        ''' <summary>
        ''' Typed post-delete event for this table, which has the same shape as Q都道府県コンボボックス but is
        ''' a separate class.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Q都道府県コンボボックスその２RowDeleted As Q都道府県コンボボックスその２RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. DBNull in 都道府県コード is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddQ都道府県コンボボックスその２Row(ByVal row As Q都道府県コンボボックスその２Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from a code and a name, in column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddQ都道府県コンボボックスその２Row(ByVal 都道府県コード As String, ByVal 都道府県名 As String) As Q都道府県コンボボックスその２Row
            Dim rowQ都道府県コンボボックスその２Row As Q都道府県コンボボックスその２Row = CType(Me.NewRow,Q都道府県コンボボックスその２Row)
            ' Position 0 is 都道府県コード and position 1 is 都道府県名, following InitClass.
            Dim columnValuesArray() As Object = New Object() {都道府県コード, 都道府県名}
            ' Constraint and length checks run here.
            rowQ都道府県コンボボックスその２Row.ItemArray = columnValuesArray
            ' Attaches the row and fires the add notifications.
            Me.Rows.Add(rowQ都道府県コンボボックスその２Row)
            Return rowQ都道府県コンボボックスその２Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy, with both fields rebound to the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q都道府県コンボボックスその２DataTable = CType(MyBase.Clone,Q都道府県コンボボックスその２DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed as Q都道府県コンボボックスその２DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q都道府県コンボボックスその２DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds both fields by name. Either one becomes Nothing if its column name is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column都道府県コード = MyBase.Columns("都道府県コード")
            Me.column都道府県名 = MyBase.Columns("都道府県名")
        End Sub
        
        ''' <summary>
        ''' Same schema as Q都道府県コンボボックス: two string columns, the code required, and the name capped
        ''' at 50 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column都道府県コード = New Global.System.Data.DataColumn("都道府県コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県コード)
            Me.column都道府県名 = New Global.System.Data.DataColumn("都道府県名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column都道府県名)
            ' A DBNull 都道府県コード is rejected when a row is added or changed.
            Me.column都道府県コード.AllowDBNull = false
            ' Names longer than 50 characters are refused when set.
            Me.column都道府県名.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' A detached row. Its code must be set before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewQ都道府県コンボボックスその２Row() As Q都道府県コンボボックスその２Row
            Return CType(Me.NewRow,Q都道府県コンボボックスその２Row)
        End Function
        
        ''' <summary>
        ''' The only constructor path for this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q都道府県コンボボックスその２Row(builder)
        End Function
        
        ''' <summary>
        ''' Must agree with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q都道府県コンボボックスその２Row)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged, raised after the base notification.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Q都道府県コンボボックスその２RowChangedEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスその２RowChanged(Me, New Q都道府県コンボボックスその２RowChangeEvent(CType(e.Row,Q都道府県コンボボックスその２Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging. An exception from a handler cancels the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Q都道府県コンボボックスその２RowChangingEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスその２RowChanging(Me, New Q都道府県コンボボックスその２RowChangeEvent(CType(e.Row,Q都道府県コンボボックスその２Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted, raised after the row's current values are gone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Q都道府県コンボボックスその２RowDeletedEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスその２RowDeleted(Me, New Q都道府県コンボボックスその２RowChangeEvent(CType(e.Row,Q都道府県コンボボックスその２Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting, raised while the row is still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Q都道府県コンボボックスその２RowDeletingEvent) Is Nothing) Then
                RaiseEvent Q都道府県コンボボックスその２RowDeleting(Me, New Q都道府県コンボボックスその２RowChangeEvent(CType(e.Row,Q都道府県コンボボックスその２Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Immediate removal with no Deleted state for a later database update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveQ都道府県コンボボックスその２Row(ByVal row As Q都道府県コンボボックスその２Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class T部署DataTable
        Inherits Global.System.Data.TypedTableBase(Of T部署Row)
        
        ''' <summary>
        ''' Names the table T部署 and builds its schema between BeginInit and EndInit, like the other
        ''' default constructors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table.
            Me.TableName = "T部署"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
    Partial Public Class T鉄道DataTable
        Inherits Global.System.Data.TypedTableBase(Of T鉄道Row)
        
        ''' <summary>
        ''' Typed pre-delete event. OnRowDeleting below raises it only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T鉄道RowDeleting As T鉄道RowChangeEventHandler
        
        ''' <summary>
        ''' Typed post-delete event, raised from OnRowDeleted below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T鉄道RowDeleted As T鉄道RowChangeEventHandler
        
        ''' <summary>
        ''' Adds a prepared row. Its 鉄道コード must be non-null and must not repeat a code already in
        ''' the table, or the unique constraint throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT鉄道Row(ByVal row As T鉄道Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row from three strings in column order. Adding a second row with a
        ''' 鉄道コード already present raises a ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT鉄道Row(ByVal 鉄道コード As String, ByVal 鉄道名 As String, ByVal フリガナ As String) As T鉄道Row
            Dim rowT鉄道Row As T鉄道Row = CType(Me.NewRow,T鉄道Row)
            ' Element 0 is 鉄道コード, element 1 is 鉄道名 and element 2 is フリガナ, matching the order of
            ' InitClass.
            Dim columnValuesArray() As Object = New Object() {鉄道コード, 鉄道名, フリガナ}
            ' The 50-character limit on 鉄道名 and the non-null rule on 鉄道コード are checked here.
            rowT鉄道Row.ItemArray = columnValuesArray
            ' The unique check against existing rows happens when the row is attached here.
            Me.Rows.Add(rowT鉄道Row)
            Return rowT鉄道Row
        End Function
        
        ''' <summary>
        ''' Schema-only copy that includes the unique constraint. The three fields are then rebound
        ''' to the clone's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T鉄道DataTable = CType(MyBase.Clone,T鉄道DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed as T鉄道DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T鉄道DataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the three column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.column鉄道コード = MyBase.Columns("鉄道コード")
            Me.column鉄道名 = MyBase.Columns("鉄道名")
            Me.columnフリガナ = MyBase.Columns("フリガナ")
        End Sub
        
        ''' <summary>
        ''' Creates three string columns, then makes 鉄道コード the primary key and applies its rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.column鉄道コード = New Global.System.Data.DataColumn("鉄道コード", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鉄道コード)
            Me.column鉄道名 = New Global.System.Data.DataColumn("鉄道名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column鉄道名)
            Me.columnフリガナ = New Global.System.Data.DataColumn("フリガナ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnフリガナ)
            ' The True argument makes this constraint the table's primary key, which lets rows be
            ' looked up by 鉄道コード through Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.column鉄道コード}, true))
            ' A key column may not hold DBNull, so a row without a code is rejected.
            Me.column鉄道コード.AllowDBNull = false
            ' Already covered by the constraint added above. Setting it here finds that existing
            ' constraint rather than adding a second one.
            Me.column鉄道コード.Unique = true
            ' 鉄道名 values longer than 50 characters are refused when set. フリガナ has no length limit.
            Me.column鉄道名.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' A detached row whose key is still DBNull, so 鉄道コード must be set before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT鉄道Row() As T鉄道Row
            Return CType(Me.NewRow,T鉄道Row)
        End Function
        
        ''' <summary>
        ''' Sole constructor of this table's rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T鉄道Row(builder)
        End Function
        
        ''' <summary>
        ''' Must match NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T鉄道Row)
        End Function
        
        ''' <summary>
        ''' Typed RowChanged, raised after the base notification when subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T鉄道RowChangedEvent) Is Nothing) Then
                RaiseEvent T鉄道RowChanged(Me, New T鉄道RowChangeEvent(CType(e.Row,T鉄道Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowChanging. A throwing handler blocks the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T鉄道RowChangingEvent) Is Nothing) Then
                RaiseEvent T鉄道RowChanging(Me, New T鉄道RowChangeEvent(CType(e.Row,T鉄道Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleted, raised once the row's current values are gone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T鉄道RowDeletedEvent) Is Nothing) Then
                RaiseEvent T鉄道RowDeleted(Me, New T鉄道RowChangeEvent(CType(e.Row,T鉄道Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed RowDeleting, raised while the row is still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T鉄道RowDeletingEvent) Is Nothing) Then
                RaiseEvent T鉄道RowDeleting(Me, New T鉄道RowChangeEvent(CType(e.Row,T鉄道Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row at once. Its key is freed immediately, so the same 鉄道コード can be added
        ''' again right away.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT鉄道Row(ByVal row As T鉄道Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    Partial Public Class T駅名DataTable
        Inherits Global.System.Data.TypedTableBase(Of T駅名Row)
        
        ''' <summary>
        ''' Names the table T駅名 and builds its columns in one initialization block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The Tables-collection key for this table.
            Me.TableName = "T駅名"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings but no columns. The four column fields are not assigned by
        ''' this constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Explicit only when the source differs from its DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Compared by culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Copied only when the namespace differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Restores the table from serialized data, then binds the column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column object for 駅コード.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駅コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column駅コード
            End Get
        End Property
        
        ''' <summary>
        ''' The column object for 駅名.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 駅名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column駅名
            End Get
        End Property
        
        ''' <summary>
        ''' The column object for フリガナ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property フリガナColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnフリガナ
            End Get
        End Property
        
        ''' <summary>
        ''' The column object for 鉄道コード in this table. It is a different column object from the
        ''' 鉄道コード column of T鉄道DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property 鉄道コードColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column鉄道コード
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count, including rows marked Deleted.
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
        ''' Typed positional access. An out-of-range index throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T駅名Row
            Get
                Return CType(Me.Rows(index),T駅名Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed pre-change event for T駅名 rows.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T駅名RowChanging As T駅名RowChangeEventHandler
        
    End Class
    
    Partial Public Class Q更新管理抽出RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Exposes the action stored in the argument object, for example Add, Change or Delete, so
        ''' a handler can tell why it was called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the value held in eventAction. The getter only reads it and never
                ' changes it.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
