' Declares the controls and data components of a Windows Forms form for tenant records, marked
' DesignerGenerated so the Visual Studio form designer treats the class as one it maintains. The
' fields cover buttons, text boxes, combo boxes, a grid with its columns, tool strip and menu
' items, a typed dataset, and several binding sources and table adapters. All of these are Friend
' WithEvents fields, so handlers in the class can attach to them with Handles clauses and other
' code in the assembly can reach them directly. The class also keeps a reference of type 入居者一覧表,
' an IME変換 component, a path string and a native millisecond timer function.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 入居者情報
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new Button to it detaches Handles-based
    ''' handlers from the old instance and attaches them to the new one, with no AddHandler calls
    ''' needed.
    ''' </summary>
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
    Friend WithEvents 入居者最終コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者件数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者勤務先電話番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents 入居者勤務先郵便番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者勤務先住所１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者勤務先住所２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者旧郵便番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者旧住所１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者旧住所２TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox rather than a TextBox, so the value can be picked from a list as well as typed,
    ''' depending on its DropDownStyle.
    ''' </summary>
    Friend WithEvents 入居者敬称ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 入居者コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 入居者名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者フリガナTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者郵便番号TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者住所１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者住所２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者電話番号１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者電話番号２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者摘要TextBox As System.Windows.Forms.TextBox
    Friend WithEvents T入居者BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A single typed dataset instance; the table adapters below are of types nested in the
    ''' matching TableAdapters namespace, which are typed to the tables of this dataset class.
    ''' </summary>
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents Q入居者コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T入居者TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T入居者TableAdapter
    ''' <summary>
    ''' The typed-dataset TableAdapterManager type provides UpdateAll, which sends pending changes
    ''' of several tables through their registered adapters in one ordered pass.
    ''' </summary>
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' A BindingNavigator acts on whatever BindingSource is assigned to its BindingSource property;
    ''' the tool strip items declared after it are the standard slots it enables, disables and
    ''' refreshes.
    ''' </summary>
    Friend WithEvents T入居者BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The position box shows a one-based number, so with three rows and the first one current it
    ''' reads 1 while the BindingSource Position is 0, and the count label shows 3.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents T入居者BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Q入居者コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者コンボボックスTableAdapter
    Friend WithEvents Q入居者件数BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q入居者件数TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者件数TableAdapter
    Friend WithEvents Q入居者最終コードBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q入居者最終コードTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者最終コードTableAdapter
    Friend WithEvents 郵便番号LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 郵便番号LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    ''' <summary>
    ''' A separate BindingSource has its own Position and its own currency manager, so moving
    ''' through it does not move Q入居者最終コードBindingSource, even when both draw on the same table.
    ''' </summary>
    Friend WithEvents Q入居者最終コードBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Q入居者件数BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents 入力日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者抽出DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 入居者抽出ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents 入居者コードToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents 入居者コードToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 入居者抽出ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents 入居者名ToolStripTextBox As System.Windows.Forms.ToolStripTextBox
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
    Friend WithEvents Q入居者抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q入居者抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者抽出TableAdapter
    ''' <summary>
    ''' A DataGridView orders these columns by their DisplayIndex in its Columns collection, not by
    ''' the order of these declarations.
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
    Friend WithEvents 借主転記Button As System.Windows.Forms.Button
    Friend WithEvents 郵便番号LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents 市外局番LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents 本日曜日TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 本日日付TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居者勤務先名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 検索Button2 As System.Windows.Forms.Button
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents 借主コードComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 借主名TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Q借主コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q借主コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主コンボボックスTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' can touch controls directly, but it does not fire while that thread is busy.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' HelpProvider shows help text or a help-file topic for a control when F1 is pressed, and only
    ''' for controls that have help values set.
    ''' </summary>
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents T抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter
    Friend WithEvents 入居者コードTextBox2 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A class-level Dim makes this field Private, and it starts as Nothing; because it is not
    ''' WithEvents, events of the 入居者一覧表 instance can be handled only through AddHandler.
    ''' </summary>
    Dim frm_nkji As 入居者一覧表
    ''' <summary>
    ''' Starts as Nothing, so Handles clauses that name this field take effect only after an
    ''' instance is assigned; assigning another instance moves those handlers to it.
    ''' </summary>
    Friend WithEvents IME変換 As 物件情報.Imecomp

    '時間数データを取得API関数宣言
    Private パス As String
    ''' <summary>
    ''' Declare members are implicitly Shared. The returned millisecond count wraps from
    ''' 4,294,967,295 back to 0 after 2^32 ms, which is about 49.7 days, so a later reading can be
    ''' smaller than an earlier one.
    ''' </summary>
    Declare Function timeGetTime Lib "winmm.dll" () As UInteger
End Class
