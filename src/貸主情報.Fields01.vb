' Holds the fields of the 貸主情報 form: a typed dataset, several TableAdapters each paired with a
' BindingSource, a BindingNavigator toolbar with its items, buttons, menu items, text boxes, grid
' columns and a few plain state fields. Data moves from each TableAdapter into the shared dataset,
' and a BindingSource exposes that data to the controls bound to it. Because the class is Partial,
' the layout and event handlers live in other parts of it. WithEvents fields let those parts
' attach handlers with Handles clauses, and assigning a new object to such a field moves those
' handlers to the new object.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 貸主情報
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until assigned; components added to this container can be disposed together
    ''' through it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The in-memory store that the TableAdapters fill and that the BindingSources can expose to
    ''' controls, so edits are held here until they are saved.
    ''' </summary>
    Friend WithEvents __街の不動産屋さん_SQLDataSet As __街の不動産屋さん_SQLDataSet
    Friend WithEvents T貸主BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Copies rows between the database and the dataset; edits made in the form reach the database
    ''' only when Update, or the manager's UpdateAll, is called.
    ''' </summary>
    Friend WithEvents T貸主TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T貸主TableAdapter
    ''' <summary>
    ''' UpdateAll saves pending changes through the adapters assigned to it, ordering inserts,
    ''' updates and deletes so related tables stay consistent.
    ''' </summary>
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' The navigator's position box and count label show, and can change, the Position and Count of
    ''' the BindingSource assigned to it.
    ''' </summary>
    Friend WithEvents T貸主BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Typing a number here moves the bound BindingSource to that record; the value is 1-based
    ''' while Position is 0-based.
    ''' </summary>
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents T貸主BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Each query below has its own adapter and BindingSource, so it can be refilled on its own
    ''' without touching the other tables.
    ''' </summary>
    Friend WithEvents Q貸主コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q貸主コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主コンボボックスTableAdapter
    Friend WithEvents Q担当者コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q担当者コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents Q貸主件数BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q貸主件数TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主件数TableAdapter
    Friend WithEvents Q貸主最終コードBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q貸主最終コードTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主最終コードTableAdapter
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
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents 一覧表Button As System.Windows.Forms.Button
    Friend WithEvents 印刷Button As System.Windows.Forms.Button
    Friend WithEvents 最終コードTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 貸主件数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Q貸主抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q貸主抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主抽出TableAdapter
    Friend WithEvents Q支店抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q支店抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支店抽出TableAdapter
    Friend WithEvents QGINKOUコンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QGINKOUコンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QGINKOUコンボボックスTableAdapter
    Friend WithEvents QSITENコンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QSITENコンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QSITENコンボボックスTableAdapter
    Friend WithEvents データDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveFirstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovePrevMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveNextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveLastMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As Button
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ShStnCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SStnName2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SStnName1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ShGinCodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SGinName2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SGinName1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ShGinshStnDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents キャプションLabel2 As Label
    Friend WithEvents 戻るButton3 As Button

    ''' <summary>
    ''' A class-level Dim is Private and stays Nothing until an instance of 貸主一覧表 is assigned, so it
    ''' must be created before it is used.
    ''' </summary>
    Dim LandlordListForm As 貸主一覧表

    Friend WithEvents IME変換 As Imecomp

    ''' <summary>
    ''' Returns milliseconds since Windows started as a 32-bit unsigned value that wraps to 0 after
    ''' 2^32 ms, about 49.7 days. Elapsed time is later minus earlier, but with VB's default
    ''' overflow checking, 200 minus 4294967000 across a wrap raises OverflowException.
    ''' </summary>
    Public Declare Function timeGetTime Lib "winmm.dll" () As UInteger

    ''' <summary>
    ''' Private and Nothing until assigned, so code that reads it must handle Nothing.
    ''' </summary>
    Dim パス As String

End Class
