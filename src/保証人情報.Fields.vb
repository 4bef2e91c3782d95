' Declares the fields of a Windows Forms form for editing guarantor (保証人) records: text boxes and
' combo boxes for the record's columns, navigation and action buttons, a BindingNavigator with
' matching menu items, and a grid with its own query tool strip. The data comes through a typed
' DataSet and several table adapter and binding source pairs. Separate pairs serve the main table,
' the combo-box list, the record count, the last code, an extraction query and an extraction
' table. The controls and data components are declared Friend WithEvents, so handlers in other
' parts of this partial class can attach to them through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class 保証人情報
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents キャプションLabel As Label
    Friend WithEvents 削除Button As Button
    Friend WithEvents 検索Button As Button
    Friend WithEvents 変更Button As Button
    Friend WithEvents 新規登録Button As Button
    Friend WithEvents クリアButton As Button
    Friend WithEvents 最後へButton As Button
    Friend WithEvents 次へButton As Button
    Friend WithEvents 前へButton As Button
    Friend WithEvents 最初へButton As Button
    Friend WithEvents メニューButton As Button
    ''' <summary>
    ''' The last-code and count boxes sit beside their own query adapters declared below, which are
    ''' separate from the main table adapter.
    ''' </summary>
    Friend WithEvents 保証人最終コードTextBox As TextBox
    Friend WithEvents 保証人件数TextBox As TextBox
    Friend WithEvents 保証人勤務先電話番号TextBox As TextBox
    Friend WithEvents 保証人勤務先郵便番号TextBox As TextBox
    Friend WithEvents 保証人勤務先住所１TextBox As TextBox
    Friend WithEvents 保証人勤務先住所２TextBox As TextBox
    Friend WithEvents 保証人敬称ComboBox As ComboBox
    ''' <summary>
    ''' A combo box is used for the code, so it can show a list of existing guarantors as well as
    ''' the current one, and Q保証人コンボボックスBindingSource is declared for that list.
    ''' </summary>
    Friend WithEvents 保証人コードComboBox As ComboBox
    Friend WithEvents 保証人名TextBox As TextBox
    Friend WithEvents 保証人フリガナTextBox As TextBox
    Friend WithEvents 保証人郵便番号TextBox As TextBox
    Friend WithEvents 保証人住所１TextBox As TextBox
    Friend WithEvents 保証人住所２TextBox As TextBox
    Friend WithEvents 保証人電話番号１TextBox As TextBox
    Friend WithEvents 保証人電話番号２TextBox As TextBox
    Friend WithEvents 保証人勤務先名TextBox As TextBox
    Friend WithEvents 保証人摘要TextBox As TextBox
    Friend WithEvents T保証人BindingSource As BindingSource
    ''' <summary>
    ''' The typed DataSet holds the rows in memory. Edits made through the bound controls change
    ''' only these rows until a table adapter or the manager writes them back.
    ''' </summary>
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents Q保証人コンボボックスBindingSource As BindingSource
    Friend WithEvents T保証人TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T保証人TableAdapter
    ''' <summary>
    ''' A generated TableAdapterManager saves changes for several tables in one UpdateAll call. It
    ''' orders inserts, updates and deletes so that related tables stay consistent.
    ''' </summary>
    Friend WithEvents TableAdapterManager As __街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' A BindingNavigator acts on whichever BindingSource is assigned to it. Its add, delete, move
    ''' and position items below are the standard slots it drives.
    ''' </summary>
    Friend WithEvents T保証人BindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    ''' <summary>
    ''' The save item is not a built-in navigator action, so saving happens only if a handler is
    ''' attached to it.
    ''' </summary>
    Friend WithEvents T保証人BindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Q保証人コンボボックスTableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q保証人コンボボックスTableAdapter
    Friend WithEvents Q保証人件数BindingSource As BindingSource
    Friend WithEvents Q保証人件数TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q保証人件数TableAdapter
    Friend WithEvents Q保証人最終コードBindingSource As BindingSource
    Friend WithEvents Q保証人最終コードTableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q保証人最終コードTableAdapter
    Friend WithEvents 郵便番号LinkLabel As LinkLabel
    Friend WithEvents 郵便番号LinkLabel2 As LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 戻るButton As Button
    Friend WithEvents 一覧表Button As Button
    Friend WithEvents 印刷Button As Button
    Friend WithEvents 入力日TextBox As TextBox
    ''' <summary>
    ''' These grid columns list property, lender, borrower, tenant and guarantor fields, which are
    ''' wider than the guarantor table alone.
    ''' </summary>
    Friend WithEvents 保証人抽出DataGridView As DataGridView
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 物件名称DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 指定場所DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 都道府県コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 都道府県名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 市区町村コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 市区町村名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 丁目DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 番地DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 借主コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 借主名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入居者コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入居者名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保証人コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保証人名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入居有無DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Q保証人抽出BindingSource As BindingSource
    Friend WithEvents Q保証人抽出TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q保証人抽出TableAdapter
    ''' <summary>
    ''' The strip's code and name text boxes plus a button supply the parameters for an extraction
    ''' run, apart from the main navigator.
    ''' </summary>
    Friend WithEvents 保証人抽出ToolStrip As ToolStrip
    Friend WithEvents 保証人コードToolStripLabel As ToolStripLabel
    Friend WithEvents 保証人コードToolStripTextBox As ToolStripTextBox
    Friend WithEvents 保証人抽出ToolStripButton As ToolStripButton
    Friend WithEvents 保証人名ToolStripTextBox As ToolStripTextBox
    Friend WithEvents データDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MoveFirstMenuItem As ToolStripMenuItem
    Friend WithEvents MovePrevMenuItem As ToolStripMenuItem
    Friend WithEvents MoveNextMenuItem As ToolStripMenuItem
    Friend WithEvents MoveLastMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents NewMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As ToolStripMenuItem
    Friend WithEvents SaveMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BackMenuItem As ToolStripMenuItem
    Friend WithEvents 市外局番LinkLabel As LinkLabel
    Friend WithEvents 本日曜日TextBox As TextBox
    Friend WithEvents 本日日付TextBox As TextBox
    Friend WithEvents 検索Button2 As Button
    Friend WithEvents 開くButton As Button
    Friend WithEvents Panel1 As Panel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents T抽出BindingSource As BindingSource
    Friend WithEvents T抽出TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter
    Friend WithEvents 保証人コードTextBox2 As TextBox

    ''' <summary>
    ''' This field is not WithEvents, so events of the list form cannot be handled with Handles
    ''' clauses through it.
    ''' </summary>
    Private _guarantorListForm As 保証人一覧表
    ''' <summary>
    ''' WithEvents lets handlers here respond to events raised by the IME helper object.
    ''' </summary>
    Friend WithEvents IME変換 As 物件情報.Imecomp

    ''' <summary>
    ''' Private fields are shared by every part of this partial class.
    ''' </summary>
    Private パス As String

    ''' <summary>
    ''' A Declare statement in a class is implicitly Shared. winmm's timeGetTime returns
    ''' milliseconds since Windows started as an unsigned 32-bit value, so it wraps to zero after
    ''' about 49.7 days.
    ''' </summary>
    Declare Function timeGetTime Lib "winmm.dll" () As UInteger
End Class
