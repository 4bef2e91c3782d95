' Declares the fields of a Windows Forms form partial class: input controls, navigation and action
' buttons, a data grid with its columns, and the data components that feed them. The data
' components come as matching BindingSource and TableAdapter pairs, such as T借主, Q担当者コンボボックス,
' Q借主抽出 and T会社情報, all typed against one generated dataset. A TableAdapterManager and a
' BindingNavigator sit beside the T借主 pair, and the navigator's toolbar items are declared here
' too. The file ends with private form state and an external declaration of the Windows multimedia
' timer function timeGetTime.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 借主情報
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every WithEvents field lets methods elsewhere in this partial class attach through Handles
    ''' clauses, and assigning a new instance to the field moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents 法人個人の別ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 借主担当者コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 借主コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 借主担当者名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主フリガナTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主郵便番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主住所１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主住所２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主電話番号１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主電話番号２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主ＦＡＸ番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主ＭａｉｌTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主代表者名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主摘要TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One typed dataset instance that all the TableAdapters of this form fill, so the grid, combo
    ''' boxes and text boxes read the same in-memory tables.
    ''' </summary>
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T借主BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T借主TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T借主TableAdapter
    ''' <summary>
    ''' TableAdapterManager saves pending changes through the adapters registered with it in a
    ''' single UpdateAll call, ordering inserts, updates and deletes by the dataset's relations.
    ''' </summary>
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' The navigator's standard items change the Position of the BindingSource it is bound to, and
    ''' every control bound to that source follows the new current row.
    ''' </summary>
    Friend WithEvents T借主BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The position box shows a 1-based index, so when BindingSource.Position is 0 it displays 1,
    ''' and with ten rows the count item reports 10.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents T借主BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Pair that supplies the list for a combo box; the adapter fills a dataset table and the
    ''' BindingSource exposes it as the item source.
    ''' </summary>
    Friend WithEvents Q担当者コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q担当者コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter
    Friend WithEvents Q借主コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q借主コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主コンボボックスTableAdapter
    Friend WithEvents 借主敬称ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 借主最終コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 借主件数TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Q借主件数 and Q借主最終コード pairs each expose a query result from the shared dataset, separate
    ''' from the editable T借主 table.
    ''' </summary>
    Friend WithEvents Q借主件数BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q借主件数TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主件数TableAdapter
    Friend WithEvents Q借主最終コードBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q借主最終コードTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主最終コードTableAdapter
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
    Friend WithEvents 郵便番号LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents 入力日TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Grid for rows returned by the Q借主抽出 pair; its columns are the text box columns declared
    ''' below.
    ''' </summary>
    Friend WithEvents 借主抽出DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 借主抽出ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 借主コードToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 借主コードToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 借主抽出ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 借主名ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' Pair behind the extraction grid, filled independently of the T借主 table so the grid can show
    ''' rows that the edit fields are not positioned on.
    ''' </summary>
    Friend WithEvents Q借主抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q借主抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主抽出TableAdapter
    Friend WithEvents データDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveFirstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovePrevMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveNextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveLastMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each grid column is a plain text box column, so every value is shown as text and no column
    ''' offers a check box or drop-down editor.
    ''' </summary>
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 物件名称DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 指定場所DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 都道府県コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 都道府県名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 市区町村コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 市区町村名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 丁目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 番地DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 貸主コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 貸主名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居有無DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 市外局番LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 本日曜日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 本日日付TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 検索Button2 As System.Windows.Forms.Button
    Friend WithEvents 送信Button As System.Windows.Forms.Button
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents メール署名TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Pair for company information, kept in the same dataset as the borrower tables.
    ''' </summary>
    Friend WithEvents T会社情報BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T会社情報TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents 検索Button3 As Button
    Friend WithEvents HelpProvider1 As HelpProvider
    ''' <summary>
    ''' Another BindingSource and TableAdapter pair on the shared dataset, following the same
    ''' fill-then-bind pattern as the others.
    ''' </summary>
    Friend WithEvents T抽出BindingSource As BindingSource
    Friend WithEvents T抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter
    Friend WithEvents 借主コードTextBox2 As TextBox

    ''' <summary>
    ''' Dim at class level makes this field Private; it holds at most one 借主一覧表 instance at a time
    ''' and is Nothing until assigned.
    ''' </summary>
    Dim _borrowerListForm As 借主一覧表 'データグリッドウインドウ

    ''' <summary>
    ''' Declared WithEvents, so handlers can subscribe to the events of this 物件情報.Imecomp instance
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents IME変換 As 物件情報.Imecomp

    ''' <summary>
    ''' String field that starts as Nothing, so code reading it before any assignment receives
    ''' Nothing.
    ''' </summary>
    Private パス As String '複数窓で使うフォルダーパス
    ''' <summary>
    ''' Declare statements are implicitly Shared, so this is callable without a form instance; the
    ''' function returns milliseconds since Windows started as a 32-bit unsigned value, which wraps
    ''' to zero after 2^32 ms, about 49.7 days.
    ''' </summary>
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger
End Class
