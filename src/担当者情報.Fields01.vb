' Declares the controls, data components, child-form references and one native timer function of a
' Windows Forms form built around 担当者 records. The form is laid out as a TabControl with three
' pages (担当者, 銀行, 履歴登録), each holding its own input controls, grids and buttons. Data flows from
' the typed dataset __街の不動産屋さん_SQLDataSet: TableAdapter fields fill its tables, and BindingSource
' fields connect those tables to the combo boxes, text boxes and grids. Every control and
' component is declared Friend WithEvents, so event handlers in this class can attach through
' Handles clauses and code elsewhere in the same assembly can reach the controls directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 担当者情報
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Main command buttons for the 担当者 page: record navigation (最初へ, 前へ, 次へ, 最後へ), editing (新規登録,
    ''' 変更, 削除, クリア) and actions (検索, 印刷, 一覧表, 戻る, メニュー). Because each is declared WithEvents,
    ''' replacing one of these objects at run time moves any Handles-based handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents 削除Button As System.Windows.Forms.Button
    Friend WithEvents 検索Button As System.Windows.Forms.Button
    Friend WithEvents 変更Button As System.Windows.Forms.Button
    Friend WithEvents 新規登録Button As System.Windows.Forms.Button
    Friend WithEvents クリアButton As System.Windows.Forms.Button
    Friend WithEvents 最後へButton As System.Windows.Forms.Button
    Friend WithEvents 次へButton As System.Windows.Forms.Button
    Friend WithEvents 前へButton As System.Windows.Forms.Button
    Friend WithEvents 最初へButton As System.Windows.Forms.Button
    Friend WithEvents メニューButton As System.Windows.Forms.Button
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed dataset shared by the TableAdapter and BindingSource fields below; an adapter's Fill
    ''' writes rows into one of its tables, and controls bound through a BindingSource read from it.
    ''' </summary>
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T担当者BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' TableAdapterManager from the typed-dataset tooling, which can send pending changes from
    ''' several adapters of this dataset in one UpdateAll call rather than one adapter at a time.
    ''' </summary>
    Friend WithEvents T担当者TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T担当者TableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q担当者コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q担当者コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Q担当者件数 and Q担当者最終コード, like Q担当者履歴明細コード最終値 further down, are the query adapters whose names
    ''' point to a count or a last code; the first two have no BindingSource declared here, so
    ''' results from them can only reach controls through code, not through binding.
    ''' </summary>
    Friend WithEvents Q担当者件数TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者件数TableAdapter
    Friend WithEvents Q担当者最終コードTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者最終コードTableAdapter
    Friend WithEvents T担当者履歴BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T担当者履歴TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T担当者履歴TableAdapter
    ''' <summary>
    ''' Tab container; 担当者 and 銀行 are declared next, and the third page, 履歴登録, is declared further
    ''' down.
    ''' </summary>
    Friend WithEvents タブインデックス As System.Windows.Forms.TabControl
    Friend WithEvents 担当者 As System.Windows.Forms.TabPage
    Friend WithEvents 銀行 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Code combo boxes for the 銀行 page, paired with the QGINKOU and QSITEN combo-box adapters
    ''' declared below.
    ''' </summary>
    Friend WithEvents 支店コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 銀行コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 共同仲介者宅建主任県省庁ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 担当者宅建主任知事大臣ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 郵便番号LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 担当者口座種別ComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A combo box here, while the 履歴登録 page declares 担当者コードTextBox for the same name, so code that
    ''' reads a 担当者 code must use the control for the page in question.
    ''' </summary>
    Friend WithEvents 担当者コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 担当者名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者フリガナTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者郵便番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者住所１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者住所２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者電話番号１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者電話番号２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者ＭａｉｌTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 銀行名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 支店名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者口座番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者口座名義TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者摘要TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Text boxes for the last code and the record count; only code can fill them, because neither
    ''' of the two adapters they match has a BindingSource.
    ''' </summary>
    Friend WithEvents 最終コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 担当者件数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents QGINKOUコンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QGINKOUコンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QGINKOUコンボボックスTableAdapter
    Friend WithEvents QSITENコンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QSITENコンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QSITENコンボボックスTableAdapter
    Friend WithEvents Q支店抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q支店抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支店抽出TableAdapter
    ''' <summary>
    ''' Grid shown together with Q支店抽出BindingSource and Q支店抽出TableAdapter.
    ''' </summary>
    Friend WithEvents 支店抽出DataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Menu items that duplicate some of the buttons; the two separators split them into groups.
    ''' </summary>
    Friend WithEvents MoveLastMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A second field of the same dataset type, separate from __街の不動産屋さん_SQLDataSet; a binding only
    ''' sees rows filled into the instance its BindingSource's DataSource points to, so check which
    ''' one a control uses before moving it.
    ''' </summary>
    Friend WithEvents __街の不動産屋さん_SQLDataSet1 As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    ''' <summary>
    ''' History page, with grids for the 部署, 役職 and 等級 tables and the 担当者 list, plus text boxes and
    ''' buttons for building a history entry.
    ''' </summary>
    Friend WithEvents 履歴登録 As System.Windows.Forms.TabPage
    Friend WithEvents Q部署BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q部署TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q部署TableAdapter
    Friend WithEvents T部署BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T部署TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T部署TableAdapter
    Friend WithEvents T部署DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents T役職BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T役職TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T役職TableAdapter
    Friend WithEvents T役職DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents T等級BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T等級TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T等級TableAdapter
    Friend WithEvents T等級DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents T担当者DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 担当者コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 年月日TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Buttons suffixed 2 (and 検索Button4) belong to the history page and are separate objects from
    ''' the unsuffixed buttons of the 担当者 page, so each needs its own handlers.
    ''' </summary>
    Friend WithEvents 新規登録Button2 As System.Windows.Forms.Button
    Friend WithEvents Q担当者履歴明細コード最終値BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q担当者履歴明細コード最終値TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者履歴明細コード最終値TableAdapter
    Friend WithEvents 削除Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Link labels named after 部署情報, 等級情報 and 役職情報, the same types as the child-form fields
    ''' declared at the end of the class.
    ''' </summary>
    Friend WithEvents 部署情報LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 等級情報LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 役職情報LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents Q担当者履歴DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 担当者名TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 等級名TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 役職名TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents 部署名TextBox2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Columns suffixed 3 cover code/name pairs for 担当者, 等級, 役職 and 部署, each pair taken in that
    ''' order.
    ''' </summary>
    Friend WithEvents 担当者コードDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 担当者名DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等級コードDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等級名DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職コードDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職名DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署コードDataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署名DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Text box whose name is about a selected row; as a Friend field it can be written from
    ''' anywhere in the assembly.
    ''' </summary>
    Friend WithEvents 選択行TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 変更Button2 As System.Windows.Forms.Button
    Friend WithEvents クリアButton2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Navigator whose items are suffixed 1 or 2; the separator numbers 4 to 7 are not in order, so
    ''' look items up by name, never by position.
    ''' </summary>
    Friend WithEvents Q担当者抽出DataGridViewBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Save button named after T担当者履歴.
    ''' </summary>
    Friend WithEvents T担当者履歴BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Columns suffixed 1 start with 明細コード and 年月日, then hold code/name pairs for 担当者, 部署, 役職 and
    ''' 等級.
    ''' </summary>
    Friend WithEvents 明細コードDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年月日DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 担当者コードDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 担当者名DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署コードDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署名DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職コードDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職名DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等級コードDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 等級名DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 検索Button4 As System.Windows.Forms.Button

    ''' <summary>
    ''' Private references to child forms of types 部署情報, 担当者一覧表 and 役職情報; each is Nothing until
    ''' assigned, so check it before use.
    ''' </summary>
    Private _departmentInfoForm As 部署情報
    Private _staffListForm As 担当者一覧表
    Private _postInfoForm As 役職情報
    ''' <summary>
    ''' Holds a 等級情報 form, the same kind of child-form reference as the three fields above.
    ''' </summary>
    Private frm_toky As 等級情報
    ''' <summary>
    ''' Component of type 物件情報.Imecomp, declared WithEvents so its events can be handled here.
    ''' </summary>
    Friend WithEvents IME変換 As 物件情報.Imecomp
    ''' <summary>
    ''' Private string; Nothing until the class assigns it.
    ''' </summary>
    Private パス As String

    ''' <summary>
    ''' Win32 timeGetTime from winmm.dll returns milliseconds since Windows started as a 32-bit
    ''' unsigned value that wraps to 0 after about 49.7 days. Since this Declare sits in a class, it
    ''' acts as a shared method. With VB's default overflow checking, subtracting two UInteger
    ''' readings across the wrap (for example 200 - 4294967000) throws OverflowException rather than
    ''' giving the elapsed time.
    ''' </summary>
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger
End Class
