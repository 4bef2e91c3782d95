Partial Class 担当者情報
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 県省庁Label As System.Windows.Forms.Label
        Dim 宅地建物取引士知事大臣Label As System.Windows.Forms.Label
        Dim 担当者コードLabel As System.Windows.Forms.Label
        Dim 担当者名Label As System.Windows.Forms.Label
        Dim 担当者フリガナLabel As System.Windows.Forms.Label
        Dim 担当者郵便番号Label As System.Windows.Forms.Label
        Dim 担当者住所１Label As System.Windows.Forms.Label
        Dim 担当者住所２Label As System.Windows.Forms.Label
        Dim 担当者電話番号１Label As System.Windows.Forms.Label
        Dim 担当者電話番号２Label As System.Windows.Forms.Label
        Dim 担当者ＭａｉｌLabel As System.Windows.Forms.Label
        Dim 担当者銀行名Label As System.Windows.Forms.Label
        Dim 担当者銀行支店名Label As System.Windows.Forms.Label
        Dim 担当者口座種別Label As System.Windows.Forms.Label
        Dim 担当者口座番号Label As System.Windows.Forms.Label
        Dim 担当者口座名義Label As System.Windows.Forms.Label
        Dim 担当者摘要Label As System.Windows.Forms.Label
        Dim 件Label As System.Windows.Forms.Label
        Dim 最終コードLabel As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 担当者等級Label As System.Windows.Forms.Label
        Dim 担当者役職Label As System.Windows.Forms.Label
        Dim 担当者部署Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(担当者情報))
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.一覧表Button = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.検索Button = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.クリアButton = New System.Windows.Forms.Button()
        Me.最後へButton = New System.Windows.Forms.Button()
        Me.次へButton = New System.Windows.Forms.Button()
        Me.前へButton = New System.Windows.Forms.Button()
        Me.最初へButton = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.T担当者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.Q担当者コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.保存Button = New System.Windows.Forms.Button()
        Me.新規登録Button2 = New System.Windows.Forms.Button()
        Me.削除Button2 = New System.Windows.Forms.Button()
        Me.年月日TextBox = New System.Windows.Forms.TextBox()
        Me.担当者コードTextBox = New System.Windows.Forms.TextBox()
        Me.等級コードTextBox = New System.Windows.Forms.TextBox()
        Me.役職コードTextBox = New System.Windows.Forms.TextBox()
        Me.部署コードTextBox = New System.Windows.Forms.TextBox()
        Me.担当者名TextBox2 = New System.Windows.Forms.TextBox()
        Me.等級名TextBox2 = New System.Windows.Forms.TextBox()
        Me.役職名TextBox2 = New System.Windows.Forms.TextBox()
        Me.部署名TextBox2 = New System.Windows.Forms.TextBox()
        Me.選択行TextBox = New System.Windows.Forms.TextBox()
        Me.変更Button2 = New System.Windows.Forms.Button()
        Me.クリアButton2 = New System.Windows.Forms.Button()
        Me.履歴登録Button = New System.Windows.Forms.Button()
        Me.担当者履歴明細コード最終値TextBox = New System.Windows.Forms.TextBox()
        Me.Q担当者履歴明細コード最終値BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.担当者住所１TextBox = New System.Windows.Forms.TextBox()
        Me.戻るButton2 = New System.Windows.Forms.Button()
        Me.戻るButton3 = New System.Windows.Forms.Button()
        Me.戻るButton4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.検索Button4 = New System.Windows.Forms.Button()
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.担当者 = New System.Windows.Forms.TabPage()
        Me.検索Button3 = New System.Windows.Forms.Button()
        Me.送信Button = New System.Windows.Forms.Button()
        Me.市外局番LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Q担当者抽出DataGridViewBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem2 = New System.Windows.Forms.ToolStripButton()
        Me.Q担当者抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSaveItem2 = New System.Windows.Forms.ToolStripButton()
        Me.担当者抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.担当者コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.担当者コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.担当者抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.担当者名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.担当者等級最新TextBox = New System.Windows.Forms.TextBox()
        Me.担当者役職最新TextBox = New System.Windows.Forms.TextBox()
        Me.担当者部署最新TextBox = New System.Windows.Forms.TextBox()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.支店コードComboBox = New System.Windows.Forms.ComboBox()
        Me.QSITENコンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.銀行コードComboBox = New System.Windows.Forms.ComboBox()
        Me.QGINKOUコンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.共同仲介者宅建主任県省庁ComboBox = New System.Windows.Forms.ComboBox()
        Me.担当者宅建主任知事大臣ComboBox = New System.Windows.Forms.ComboBox()
        Me.郵便番号LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.担当者口座種別ComboBox = New System.Windows.Forms.ComboBox()
        Me.担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.担当者フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.担当者郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.担当者住所２TextBox = New System.Windows.Forms.TextBox()
        Me.担当者電話番号１TextBox = New System.Windows.Forms.TextBox()
        Me.担当者電話番号２TextBox = New System.Windows.Forms.TextBox()
        Me.担当者ＭａｉｌTextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox = New System.Windows.Forms.TextBox()
        Me.支店名TextBox = New System.Windows.Forms.TextBox()
        Me.担当者口座番号TextBox = New System.Windows.Forms.TextBox()
        Me.担当者口座名義TextBox = New System.Windows.Forms.TextBox()
        Me.担当者摘要TextBox = New System.Windows.Forms.TextBox()
        Me.担当者抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.摘要DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.支店名代入用TextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店コード代入用TextBox = New System.Windows.Forms.TextBox()
        Me.銀行 = New System.Windows.Forms.TabPage()
        Me.銀行一覧LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.支店コード代入用TextBox2 = New System.Windows.Forms.TextBox()
        Me.支店抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.支店コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.支店コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.支店抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.支店名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.銀行支店コード代入用ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行支店コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店名TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox2 = New System.Windows.Forms.TextBox()
        Me.GINKOUコンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.ShStnCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SStnName2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShGinCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGinName2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShGinshStnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q支店抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.銀行抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.銀行コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.銀行名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.担当者履歴 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Q担当者履歴DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q担当者履歴BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T担当者履歴DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月日DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.摘要DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T担当者履歴BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.履歴登録 = New System.Windows.Forms.TabPage()
        Me.T担当者DataGridView = New System.Windows.Forms.DataGridView()
        Me.担当者コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者名DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T等級DataGridView = New System.Windows.Forms.DataGridView()
        Me.等級コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.等級名DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T等級BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T役職DataGridView = New System.Windows.Forms.DataGridView()
        Me.役職コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T役職BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T部署DataGridView = New System.Windows.Forms.DataGridView()
        Me.部署コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T部署BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.Q担当者最終コードBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.担当者件数TextBox = New System.Windows.Forms.TextBox()
        Me.Q担当者件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T担当者BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.データDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveFirstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovePrevMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveNextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveLastMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.部署情報LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.等級情報LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.役職情報LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.__街の不動産屋さん_SQLDataSet1 = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T担当者TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T担当者TableAdapter()
        Me.Q担当者コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter()
        Me.T担当者履歴TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T担当者履歴TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q担当者件数TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者件数TableAdapter()
        Me.Q担当者最終コードTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者最終コードTableAdapter()
        Me.QGINKOUコンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QGINKOUコンボボックスTableAdapter()
        Me.QSITENコンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QSITENコンボボックスTableAdapter()
        Me.Q支店抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支店抽出TableAdapter()
        Me.Q銀行抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支店抽出TableAdapter()
        Me.Q担当者抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者抽出TableAdapter()
        Me.Q部署BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q部署TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q部署TableAdapter()
        Me.T部署TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T部署TableAdapter()
        Me.T役職TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T役職TableAdapter()
        Me.T等級TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T等級TableAdapter()
        Me.Q担当者履歴明細コード最終値TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者履歴明細コード最終値TableAdapter()
        Me.本日曜日TextBox = New System.Windows.Forms.TextBox()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.検索Button2 = New System.Windows.Forms.Button()
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.担当者コードTextBox2 = New System.Windows.Forms.TextBox()
        Me.キャプションLabel2 = New System.Windows.Forms.Label()
        Me.Q担当者履歴TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者履歴TableAdapter()
        Me.Q担当者履歴BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.T担当者履歴BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        県省庁Label = New System.Windows.Forms.Label()
        宅地建物取引士知事大臣Label = New System.Windows.Forms.Label()
        担当者コードLabel = New System.Windows.Forms.Label()
        担当者名Label = New System.Windows.Forms.Label()
        担当者フリガナLabel = New System.Windows.Forms.Label()
        担当者郵便番号Label = New System.Windows.Forms.Label()
        担当者住所１Label = New System.Windows.Forms.Label()
        担当者住所２Label = New System.Windows.Forms.Label()
        担当者電話番号１Label = New System.Windows.Forms.Label()
        担当者電話番号２Label = New System.Windows.Forms.Label()
        担当者ＭａｉｌLabel = New System.Windows.Forms.Label()
        担当者銀行名Label = New System.Windows.Forms.Label()
        担当者銀行支店名Label = New System.Windows.Forms.Label()
        担当者口座種別Label = New System.Windows.Forms.Label()
        担当者口座番号Label = New System.Windows.Forms.Label()
        担当者口座名義Label = New System.Windows.Forms.Label()
        担当者摘要Label = New System.Windows.Forms.Label()
        件Label = New System.Windows.Forms.Label()
        最終コードLabel = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        担当者等級Label = New System.Windows.Forms.Label()
        担当者役職Label = New System.Windows.Forms.Label()
        担当者部署Label = New System.Windows.Forms.Label()
        CType(Me.T担当者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者履歴明細コード最終値BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.タブインデックス.SuspendLayout()
        Me.担当者.SuspendLayout()
        CType(Me.Q担当者抽出DataGridViewBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q担当者抽出DataGridViewBindingNavigator.SuspendLayout()
        CType(Me.Q担当者抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.担当者抽出ToolStrip.SuspendLayout()
        CType(Me.QSITENコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QGINKOUコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.担当者抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.銀行.SuspendLayout()
        Me.支店抽出ToolStrip.SuspendLayout()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.銀行抽出ToolStrip.SuspendLayout()
        Me.担当者履歴.SuspendLayout()
        CType(Me.Q担当者履歴DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者履歴BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T担当者履歴DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T担当者履歴BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.履歴登録.SuspendLayout()
        CType(Me.T担当者DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T等級DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T等級BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T役職DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T役職BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者最終コードBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T担当者BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T担当者BindingNavigator.SuspendLayout()
        CType(Me.__街の不動産屋さん_SQLDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q部署BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者履歴BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q担当者履歴BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '県省庁Label
        '
        県省庁Label.AutoSize = True
        県省庁Label.Location = New System.Drawing.Point(597, 34)
        県省庁Label.Name = "県省庁Label"
        県省庁Label.Size = New System.Drawing.Size(160, 15)
        県省庁Label.TabIndex = 762
        県省庁Label.Text = "宅地建物取引士県省庁:"
        '
        '宅地建物取引士知事大臣Label
        '
        宅地建物取引士知事大臣Label.AutoSize = True
        宅地建物取引士知事大臣Label.Location = New System.Drawing.Point(581, 62)
        宅地建物取引士知事大臣Label.Name = "宅地建物取引士知事大臣Label"
        宅地建物取引士知事大臣Label.Size = New System.Drawing.Size(175, 15)
        宅地建物取引士知事大臣Label.TabIndex = 763
        宅地建物取引士知事大臣Label.Text = "宅地建物取引士知事大臣:"
        '
        '担当者コードLabel
        '
        担当者コードLabel.AutoSize = True
        担当者コードLabel.Location = New System.Drawing.Point(187, 34)
        担当者コードLabel.Name = "担当者コードLabel"
        担当者コードLabel.Size = New System.Drawing.Size(88, 15)
        担当者コードLabel.TabIndex = 723
        担当者コードLabel.Text = "担当者コード:"
        '
        '担当者名Label
        '
        担当者名Label.AutoSize = True
        担当者名Label.Location = New System.Drawing.Point(205, 62)
        担当者名Label.Name = "担当者名Label"
        担当者名Label.Size = New System.Drawing.Size(70, 15)
        担当者名Label.TabIndex = 725
        担当者名Label.Text = "担当者名:"
        '
        '担当者フリガナLabel
        '
        担当者フリガナLabel.AutoSize = True
        担当者フリガナLabel.Location = New System.Drawing.Point(175, 90)
        担当者フリガナLabel.Name = "担当者フリガナLabel"
        担当者フリガナLabel.Size = New System.Drawing.Size(98, 15)
        担当者フリガナLabel.TabIndex = 729
        担当者フリガナLabel.Text = "担当者フリガナ:"
        '
        '担当者郵便番号Label
        '
        担当者郵便番号Label.AutoSize = True
        担当者郵便番号Label.Location = New System.Drawing.Point(157, 118)
        担当者郵便番号Label.Name = "担当者郵便番号Label"
        担当者郵便番号Label.Size = New System.Drawing.Size(115, 15)
        担当者郵便番号Label.TabIndex = 735
        担当者郵便番号Label.Text = "担当者郵便番号:"
        '
        '担当者住所１Label
        '
        担当者住所１Label.AutoSize = True
        担当者住所１Label.Location = New System.Drawing.Point(179, 145)
        担当者住所１Label.Name = "担当者住所１Label"
        担当者住所１Label.Size = New System.Drawing.Size(95, 15)
        担当者住所１Label.TabIndex = 737
        担当者住所１Label.Text = "担当者住所１:"
        '
        '担当者住所２Label
        '
        担当者住所２Label.AutoSize = True
        担当者住所２Label.Location = New System.Drawing.Point(179, 174)
        担当者住所２Label.Name = "担当者住所２Label"
        担当者住所２Label.Size = New System.Drawing.Size(95, 15)
        担当者住所２Label.TabIndex = 740
        担当者住所２Label.Text = "担当者住所２:"
        '
        '担当者電話番号１Label
        '
        担当者電話番号１Label.AutoSize = True
        担当者電話番号１Label.Location = New System.Drawing.Point(157, 202)
        担当者電話番号１Label.Name = "担当者電話番号１Label"
        担当者電話番号１Label.Size = New System.Drawing.Size(115, 15)
        担当者電話番号１Label.TabIndex = 742
        担当者電話番号１Label.Text = "担当者電話番号:"
        '
        '担当者電話番号２Label
        '
        担当者電話番号２Label.AutoSize = True
        担当者電話番号２Label.Location = New System.Drawing.Point(125, 230)
        担当者電話番号２Label.Name = "担当者電話番号２Label"
        担当者電話番号２Label.Size = New System.Drawing.Size(145, 15)
        担当者電話番号２Label.TabIndex = 745
        担当者電話番号２Label.Text = "担当者携帯電話番号:"
        '
        '担当者ＭａｉｌLabel
        '
        担当者ＭａｉｌLabel.AutoSize = True
        担当者ＭａｉｌLabel.Location = New System.Drawing.Point(188, 258)
        担当者ＭａｉｌLabel.Name = "担当者ＭａｉｌLabel"
        担当者ＭａｉｌLabel.Size = New System.Drawing.Size(86, 15)
        担当者ＭａｉｌLabel.TabIndex = 747
        担当者ＭａｉｌLabel.Text = "担当者Ｍａｉｌ:"
        '
        '担当者銀行名Label
        '
        担当者銀行名Label.AutoSize = True
        担当者銀行名Label.Location = New System.Drawing.Point(677, 90)
        担当者銀行名Label.Name = "担当者銀行名Label"
        担当者銀行名Label.Size = New System.Drawing.Size(85, 15)
        担当者銀行名Label.TabIndex = 748
        担当者銀行名Label.Text = "担当者銀行:"
        '
        '担当者銀行支店名Label
        '
        担当者銀行支店名Label.AutoSize = True
        担当者銀行支店名Label.Location = New System.Drawing.Point(647, 118)
        担当者銀行支店名Label.Name = "担当者銀行支店名Label"
        担当者銀行支店名Label.Size = New System.Drawing.Size(115, 15)
        担当者銀行支店名Label.TabIndex = 749
        担当者銀行支店名Label.Text = "担当者銀行支店:"
        '
        '担当者口座種別Label
        '
        担当者口座種別Label.AutoSize = True
        担当者口座種別Label.Location = New System.Drawing.Point(647, 146)
        担当者口座種別Label.Name = "担当者口座種別Label"
        担当者口座種別Label.Size = New System.Drawing.Size(115, 15)
        担当者口座種別Label.TabIndex = 750
        担当者口座種別Label.Text = "担当者口座種別:"
        '
        '担当者口座番号Label
        '
        担当者口座番号Label.AutoSize = True
        担当者口座番号Label.Location = New System.Drawing.Point(648, 172)
        担当者口座番号Label.Name = "担当者口座番号Label"
        担当者口座番号Label.Size = New System.Drawing.Size(115, 15)
        担当者口座番号Label.TabIndex = 751
        担当者口座番号Label.Text = "担当者口座番号:"
        '
        '担当者口座名義Label
        '
        担当者口座名義Label.AutoSize = True
        担当者口座名義Label.Location = New System.Drawing.Point(647, 202)
        担当者口座名義Label.Name = "担当者口座名義Label"
        担当者口座名義Label.Size = New System.Drawing.Size(115, 15)
        担当者口座名義Label.TabIndex = 752
        担当者口座名義Label.Text = "担当者口座名義:"
        '
        '担当者摘要Label
        '
        担当者摘要Label.AutoSize = True
        担当者摘要Label.Location = New System.Drawing.Point(677, 230)
        担当者摘要Label.Name = "担当者摘要Label"
        担当者摘要Label.Size = New System.Drawing.Size(85, 15)
        担当者摘要Label.TabIndex = 753
        担当者摘要Label.Text = "担当者摘要:"
        '
        '件Label
        '
        件Label.AutoSize = True
        件Label.Location = New System.Drawing.Point(440, 70)
        件Label.Name = "件Label"
        件Label.Size = New System.Drawing.Size(22, 15)
        件Label.TabIndex = 760
        件Label.Text = "件"
        '
        '最終コードLabel
        '
        最終コードLabel.AutoSize = True
        最終コードLabel.Location = New System.Drawing.Point(231, 70)
        最終コードLabel.Name = "最終コードLabel"
        最終コードLabel.Size = New System.Drawing.Size(73, 15)
        最終コードLabel.TabIndex = 759
        最終コードLabel.Text = "最終コード:"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(828, 662)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 768
        入力日Label.Text = "入力日:"
        '
        '担当者等級Label
        '
        担当者等級Label.AutoSize = True
        担当者等級Label.Location = New System.Drawing.Point(187, 341)
        担当者等級Label.Name = "担当者等級Label1"
        担当者等級Label.Size = New System.Drawing.Size(85, 15)
        担当者等級Label.TabIndex = 780
        担当者等級Label.Text = "担当者等級:"
        '
        '担当者役職Label
        '
        担当者役職Label.AutoSize = True
        担当者役職Label.Location = New System.Drawing.Point(187, 312)
        担当者役職Label.Name = "担当者役職Label"
        担当者役職Label.Size = New System.Drawing.Size(85, 15)
        担当者役職Label.TabIndex = 781
        担当者役職Label.Text = "担当者役職:"
        '
        '担当者部署Label
        '
        担当者部署Label.AutoSize = True
        担当者部署Label.Location = New System.Drawing.Point(187, 285)
        担当者部署Label.Name = "担当者部署Label"
        担当者部署Label.Size = New System.Drawing.Size(85, 15)
        担当者部署Label.TabIndex = 782
        担当者部署Label.Text = "担当者部署:"
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(1164, 23)
        Me.戻るButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton.TabIndex = 16
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '一覧表Button
        '
        Me.一覧表Button.Location = New System.Drawing.Point(1068, 23)
        Me.一覧表Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.一覧表Button.Name = "一覧表Button"
        Me.一覧表Button.Size = New System.Drawing.Size(91, 30)
        Me.一覧表Button.TabIndex = 15
        Me.一覧表Button.Text = "一覧表"
        Me.ToolTip1.SetToolTip(Me.一覧表Button, "一覧表")
        Me.一覧表Button.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(972, 23)
        Me.印刷Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(91, 30)
        Me.印刷Button.TabIndex = 14
        Me.印刷Button.Text = "印刷"
        Me.ToolTip1.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(396, 23)
        Me.削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(91, 30)
        Me.削除Button.TabIndex = 8
        Me.削除Button.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.CausesValidation = False
        Me.検索Button.Location = New System.Drawing.Point(492, 23)
        Me.検索Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(91, 30)
        Me.検索Button.TabIndex = 9
        Me.検索Button.Text = "検索"
        Me.ToolTip1.SetToolTip(Me.検索Button, "検索")
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.Location = New System.Drawing.Point(300, 23)
        Me.変更Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(91, 30)
        Me.変更Button.TabIndex = 7
        Me.変更Button.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.Location = New System.Drawing.Point(108, 23)
        Me.新規登録Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(91, 30)
        Me.新規登録Button.TabIndex = 5
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip1.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.Location = New System.Drawing.Point(204, 23)
        Me.クリアButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(91, 30)
        Me.クリアButton.TabIndex = 6
        Me.クリアButton.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.Location = New System.Drawing.Point(876, 23)
        Me.最後へButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(91, 30)
        Me.最後へButton.TabIndex = 13
        Me.最後へButton.Text = "最後へ"
        Me.ToolTip1.SetToolTip(Me.最後へButton, "最後へ")
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.Location = New System.Drawing.Point(780, 23)
        Me.次へButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(91, 30)
        Me.次へButton.TabIndex = 12
        Me.次へButton.Text = "次へ"
        Me.ToolTip1.SetToolTip(Me.次へButton, "次へ")
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '前へButton
        '
        Me.前へButton.Location = New System.Drawing.Point(684, 23)
        Me.前へButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(91, 30)
        Me.前へButton.TabIndex = 11
        Me.前へButton.Text = "前へ"
        Me.ToolTip1.SetToolTip(Me.前へButton, "前へ")
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '最初へButton
        '
        Me.最初へButton.Location = New System.Drawing.Point(588, 23)
        Me.最初へButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(91, 30)
        Me.最初へButton.TabIndex = 10
        Me.最初へButton.Text = "最初へ"
        Me.ToolTip1.SetToolTip(Me.最初へButton, "最初へ")
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(12, 23)
        Me.メニューButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(91, 30)
        Me.メニューButton.TabIndex = 4
        Me.メニューButton.Text = "メニュー"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "メニュー")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(509, 66)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(600, 20)
        Me.キャプションLabel.TabIndex = 543
        '
        '担当者コードComboBox
        '
        Me.担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者コード", True))
        Me.担当者コードComboBox.DataSource = Me.Q担当者コンボボックスBindingSource
        Me.担当者コードComboBox.DisplayMember = "担当者コード"
        Me.担当者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.担当者コードComboBox.DropDownWidth = 200
        Me.担当者コードComboBox.FormattingEnabled = True
        Me.担当者コードComboBox.Location = New System.Drawing.Point(280, 31)
        Me.担当者コードComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者コードComboBox.MaxDropDownItems = 32
        Me.担当者コードComboBox.MaxLength = 4
        Me.担当者コードComboBox.Name = "担当者コードComboBox"
        Me.担当者コードComboBox.Size = New System.Drawing.Size(71, 23)
        Me.担当者コードComboBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.担当者コードComboBox, "４桁で入力してください。")
        Me.担当者コードComboBox.ValueMember = "担当者コード"
        '
        'T担当者BindingSource
        '
        Me.T担当者BindingSource.DataMember = "T担当者"
        Me.T担当者BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q担当者コンボボックスBindingSource
        '
        Me.Q担当者コンボボックスBindingSource.DataMember = "Q担当者コンボボックス"
        Me.Q担当者コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '保存Button
        '
        Me.保存Button.Location = New System.Drawing.Point(984, 15)
        Me.保存Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(91, 30)
        Me.保存Button.TabIndex = 775
        Me.保存Button.Text = "保存"
        Me.ToolTip1.SetToolTip(Me.保存Button, "保存")
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '新規登録Button2
        '
        Me.新規登録Button2.Location = New System.Drawing.Point(600, 15)
        Me.新規登録Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.新規登録Button2.Name = "新規登録Button2"
        Me.新規登録Button2.Size = New System.Drawing.Size(91, 30)
        Me.新規登録Button2.TabIndex = 784
        Me.新規登録Button2.Text = "新規登録"
        Me.ToolTip1.SetToolTip(Me.新規登録Button2, "新規登録")
        Me.新規登録Button2.UseVisualStyleBackColor = True
        '
        '削除Button2
        '
        Me.削除Button2.Location = New System.Drawing.Point(888, 15)
        Me.削除Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.削除Button2.Name = "削除Button2"
        Me.削除Button2.Size = New System.Drawing.Size(91, 30)
        Me.削除Button2.TabIndex = 785
        Me.削除Button2.Text = "削除"
        Me.ToolTip1.SetToolTip(Me.削除Button2, "削除")
        Me.削除Button2.UseVisualStyleBackColor = True
        '
        '年月日TextBox
        '
        Me.年月日TextBox.Location = New System.Drawing.Point(183, 60)
        Me.年月日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.年月日TextBox.Name = "年月日TextBox"
        Me.年月日TextBox.Size = New System.Drawing.Size(100, 22)
        Me.年月日TextBox.TabIndex = 783
        Me.年月日TextBox.Tag = ""
        Me.ToolTip1.SetToolTip(Me.年月日TextBox, "年月日")
        '
        '担当者コードTextBox
        '
        Me.担当者コードTextBox.Location = New System.Drawing.Point(287, 60)
        Me.担当者コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者コードTextBox.Name = "担当者コードTextBox"
        Me.担当者コードTextBox.Size = New System.Drawing.Size(79, 22)
        Me.担当者コードTextBox.TabIndex = 782
        Me.担当者コードTextBox.Tag = "Location:218, 21"
        Me.ToolTip1.SetToolTip(Me.担当者コードTextBox, "担当者コード")
        '
        '等級コードTextBox
        '
        Me.等級コードTextBox.Location = New System.Drawing.Point(955, 60)
        Me.等級コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.等級コードTextBox.Name = "等級コードTextBox"
        Me.等級コードTextBox.Size = New System.Drawing.Size(79, 22)
        Me.等級コードTextBox.TabIndex = 781
        Me.等級コードTextBox.Tag = "Location:619, 21"
        Me.ToolTip1.SetToolTip(Me.等級コードTextBox, "等級コード")
        '
        '役職コードTextBox
        '
        Me.役職コードTextBox.Location = New System.Drawing.Point(733, 60)
        Me.役職コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.役職コードTextBox.Name = "役職コードTextBox"
        Me.役職コードTextBox.Size = New System.Drawing.Size(77, 22)
        Me.役職コードTextBox.TabIndex = 780
        Me.役職コードTextBox.Tag = "Location:486, 21"
        Me.ToolTip1.SetToolTip(Me.役職コードTextBox, "役職コード")
        '
        '部署コードTextBox
        '
        Me.部署コードTextBox.Location = New System.Drawing.Point(510, 60)
        Me.部署コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.部署コードTextBox.Name = "部署コードTextBox"
        Me.部署コードTextBox.Size = New System.Drawing.Size(79, 22)
        Me.部署コードTextBox.TabIndex = 779
        Me.部署コードTextBox.Tag = "Location:353, 21"
        Me.ToolTip1.SetToolTip(Me.部署コードTextBox, "部署コード")
        '
        '担当者名TextBox2
        '
        Me.担当者名TextBox2.Location = New System.Drawing.Point(371, 60)
        Me.担当者名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者名TextBox2.Name = "担当者名TextBox2"
        Me.担当者名TextBox2.Size = New System.Drawing.Size(135, 22)
        Me.担当者名TextBox2.TabIndex = 789
        Me.担当者名TextBox2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.担当者名TextBox2, "担当者名")
        '
        '等級名TextBox2
        '
        Me.等級名TextBox2.Location = New System.Drawing.Point(1038, 60)
        Me.等級名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.等級名TextBox2.Name = "等級名TextBox2"
        Me.等級名TextBox2.Size = New System.Drawing.Size(133, 22)
        Me.等級名TextBox2.TabIndex = 788
        Me.等級名TextBox2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.等級名TextBox2, "等級名")
        '
        '役職名TextBox2
        '
        Me.役職名TextBox2.Location = New System.Drawing.Point(815, 60)
        Me.役職名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.役職名TextBox2.Name = "役職名TextBox2"
        Me.役職名TextBox2.Size = New System.Drawing.Size(135, 22)
        Me.役職名TextBox2.TabIndex = 787
        Me.役職名TextBox2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.役職名TextBox2, "役職名")
        '
        '部署名TextBox2
        '
        Me.部署名TextBox2.Location = New System.Drawing.Point(594, 60)
        Me.部署名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.部署名TextBox2.Name = "部署名TextBox2"
        Me.部署名TextBox2.Size = New System.Drawing.Size(135, 22)
        Me.部署名TextBox2.TabIndex = 786
        Me.部署名TextBox2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.部署名TextBox2, "部署名")
        '
        '選択行TextBox
        '
        Me.選択行TextBox.Location = New System.Drawing.Point(101, 60)
        Me.選択行TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.選択行TextBox.Name = "選択行TextBox"
        Me.選択行TextBox.Size = New System.Drawing.Size(77, 22)
        Me.選択行TextBox.TabIndex = 791
        Me.ToolTip1.SetToolTip(Me.選択行TextBox, "選択行明細コード")
        Me.選択行TextBox.Visible = False
        '
        '変更Button2
        '
        Me.変更Button2.Location = New System.Drawing.Point(792, 15)
        Me.変更Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.変更Button2.Name = "変更Button2"
        Me.変更Button2.Size = New System.Drawing.Size(91, 30)
        Me.変更Button2.TabIndex = 792
        Me.変更Button2.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.変更Button2, "変更")
        Me.変更Button2.UseVisualStyleBackColor = True
        '
        'クリアButton2
        '
        Me.クリアButton2.Location = New System.Drawing.Point(696, 15)
        Me.クリアButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.クリアButton2.Name = "クリアButton2"
        Me.クリアButton2.Size = New System.Drawing.Size(91, 30)
        Me.クリアButton2.TabIndex = 793
        Me.クリアButton2.Text = "クリア"
        Me.ToolTip1.SetToolTip(Me.クリアButton2, "クリア")
        Me.クリアButton2.UseVisualStyleBackColor = True
        '
        '履歴登録Button
        '
        Me.履歴登録Button.ForeColor = System.Drawing.Color.Red
        Me.履歴登録Button.Location = New System.Drawing.Point(1080, 15)
        Me.履歴登録Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.履歴登録Button.Name = "履歴登録Button"
        Me.履歴登録Button.Size = New System.Drawing.Size(91, 30)
        Me.履歴登録Button.TabIndex = 794
        Me.履歴登録Button.Text = "履歴登録"
        Me.ToolTip1.SetToolTip(Me.履歴登録Button, "履歴登録")
        Me.履歴登録Button.UseVisualStyleBackColor = True
        '
        '担当者履歴明細コード最終値TextBox
        '
        Me.担当者履歴明細コード最終値TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者履歴明細コード最終値BindingSource, "明細コード最終値", True))
        Me.担当者履歴明細コード最終値TextBox.Location = New System.Drawing.Point(1071, 668)
        Me.担当者履歴明細コード最終値TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者履歴明細コード最終値TextBox.Name = "担当者履歴明細コード最終値TextBox"
        Me.担当者履歴明細コード最終値TextBox.Size = New System.Drawing.Size(100, 22)
        Me.担当者履歴明細コード最終値TextBox.TabIndex = 795
        Me.ToolTip1.SetToolTip(Me.担当者履歴明細コード最終値TextBox, "明細コード最終値")
        Me.担当者履歴明細コード最終値TextBox.Visible = False
        '
        'Q担当者履歴明細コード最終値BindingSource
        '
        Me.Q担当者履歴明細コード最終値BindingSource.DataMember = "Q担当者履歴明細コード最終値"
        Me.Q担当者履歴明細コード最終値BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '担当者住所１TextBox
        '
        Me.担当者住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者住所１", True))
        Me.担当者住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者住所１TextBox.Location = New System.Drawing.Point(280, 142)
        Me.担当者住所１TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者住所１TextBox.Name = "担当者住所１TextBox"
        Me.担当者住所１TextBox.Size = New System.Drawing.Size(285, 22)
        Me.担当者住所１TextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.担当者住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '戻るButton2
        '
        Me.戻るButton2.Location = New System.Drawing.Point(662, 18)
        Me.戻るButton2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton2.Name = "戻るButton2"
        Me.戻るButton2.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton2.TabIndex = 769
        Me.戻るButton2.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton2, "戻る")
        Me.戻るButton2.UseVisualStyleBackColor = True
        '
        '戻るButton3
        '
        Me.戻るButton3.Location = New System.Drawing.Point(1081, 6)
        Me.戻るButton3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton3.Name = "戻るButton3"
        Me.戻るButton3.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton3.TabIndex = 770
        Me.戻るButton3.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton3, "戻る")
        Me.戻るButton3.UseVisualStyleBackColor = True
        '
        '戻るButton4
        '
        Me.戻るButton4.Location = New System.Drawing.Point(503, 15)
        Me.戻るButton4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton4.Name = "戻るButton4"
        Me.戻るButton4.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton4.TabIndex = 927
        Me.戻るButton4.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton4, "戻る")
        Me.戻るButton4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(662, 18)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 30)
        Me.Button2.TabIndex = 770
        Me.Button2.Text = "Button2"
        Me.ToolTip1.SetToolTip(Me.Button2, "Button2")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(503, 15)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(91, 30)
        Me.Button1.TabIndex = 929
        Me.Button1.Text = "Button1"
        Me.ToolTip1.SetToolTip(Me.Button1, "Button1")
        Me.Button1.UseVisualStyleBackColor = True
        '
        '検索Button4
        '
        Me.検索Button4.Location = New System.Drawing.Point(406, 15)
        Me.検索Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.検索Button4.Name = "検索Button4"
        Me.検索Button4.Size = New System.Drawing.Size(91, 30)
        Me.検索Button4.TabIndex = 930
        Me.検索Button4.Text = "検索"
        Me.ToolTip1.SetToolTip(Me.検索Button4, "検索")
        Me.検索Button4.UseVisualStyleBackColor = True
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.担当者)
        Me.タブインデックス.Controls.Add(Me.銀行)
        Me.タブインデックス.Controls.Add(Me.担当者履歴)
        Me.タブインデックス.Controls.Add(Me.履歴登録)
        Me.タブインデックス.Location = New System.Drawing.Point(28, 95)
        Me.タブインデックス.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1221, 724)
        Me.タブインデックス.TabIndex = 5
        '
        '担当者
        '
        Me.担当者.AutoScroll = True
        Me.担当者.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.担当者.Controls.Add(Me.検索Button3)
        Me.担当者.Controls.Add(Me.送信Button)
        Me.担当者.Controls.Add(Me.市外局番LinkLabel)
        Me.担当者.Controls.Add(Me.Q担当者抽出DataGridViewBindingNavigator)
        Me.担当者.Controls.Add(Me.担当者抽出ToolStrip)
        Me.担当者.Controls.Add(担当者部署Label)
        Me.担当者.Controls.Add(担当者役職Label)
        Me.担当者.Controls.Add(担当者等級Label)
        Me.担当者.Controls.Add(Me.担当者等級最新TextBox)
        Me.担当者.Controls.Add(Me.担当者役職最新TextBox)
        Me.担当者.Controls.Add(Me.担当者部署最新TextBox)
        Me.担当者.Controls.Add(入力日Label)
        Me.担当者.Controls.Add(Me.入力日TextBox)
        Me.担当者.Controls.Add(Me.支店コードComboBox)
        Me.担当者.Controls.Add(Me.銀行コードComboBox)
        Me.担当者.Controls.Add(Me.共同仲介者宅建主任県省庁ComboBox)
        Me.担当者.Controls.Add(Me.担当者宅建主任知事大臣ComboBox)
        Me.担当者.Controls.Add(県省庁Label)
        Me.担当者.Controls.Add(宅地建物取引士知事大臣Label)
        Me.担当者.Controls.Add(Me.郵便番号LinkLabel)
        Me.担当者.Controls.Add(Me.担当者口座種別ComboBox)
        Me.担当者.Controls.Add(Me.担当者コードComboBox)
        Me.担当者.Controls.Add(担当者コードLabel)
        Me.担当者.Controls.Add(担当者名Label)
        Me.担当者.Controls.Add(Me.担当者名TextBox)
        Me.担当者.Controls.Add(担当者フリガナLabel)
        Me.担当者.Controls.Add(Me.担当者フリガナTextBox)
        Me.担当者.Controls.Add(担当者郵便番号Label)
        Me.担当者.Controls.Add(Me.担当者郵便番号TextBox)
        Me.担当者.Controls.Add(担当者住所１Label)
        Me.担当者.Controls.Add(Me.担当者住所１TextBox)
        Me.担当者.Controls.Add(担当者住所２Label)
        Me.担当者.Controls.Add(Me.担当者住所２TextBox)
        Me.担当者.Controls.Add(担当者電話番号１Label)
        Me.担当者.Controls.Add(Me.担当者電話番号１TextBox)
        Me.担当者.Controls.Add(担当者電話番号２Label)
        Me.担当者.Controls.Add(Me.担当者電話番号２TextBox)
        Me.担当者.Controls.Add(担当者ＭａｉｌLabel)
        Me.担当者.Controls.Add(Me.担当者ＭａｉｌTextBox)
        Me.担当者.Controls.Add(担当者銀行名Label)
        Me.担当者.Controls.Add(Me.銀行名TextBox)
        Me.担当者.Controls.Add(担当者銀行支店名Label)
        Me.担当者.Controls.Add(Me.支店名TextBox)
        Me.担当者.Controls.Add(担当者口座種別Label)
        Me.担当者.Controls.Add(担当者口座番号Label)
        Me.担当者.Controls.Add(Me.担当者口座番号TextBox)
        Me.担当者.Controls.Add(担当者口座名義Label)
        Me.担当者.Controls.Add(Me.担当者口座名義TextBox)
        Me.担当者.Controls.Add(担当者摘要Label)
        Me.担当者.Controls.Add(Me.担当者摘要TextBox)
        Me.担当者.Controls.Add(Me.担当者抽出DataGridView)
        Me.担当者.Controls.Add(Me.メール署名TextBox)
        Me.担当者.Controls.Add(Me.支店名代入用TextBox)
        Me.担当者.Controls.Add(Me.銀行支店コード代入用TextBox)
        Me.担当者.Location = New System.Drawing.Point(4, 25)
        Me.担当者.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者.Name = "担当者"
        Me.担当者.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者.Size = New System.Drawing.Size(1213, 695)
        Me.担当者.TabIndex = 0
        Me.担当者.Text = "担当者情報"
        Me.担当者.UseVisualStyleBackColor = True
        '
        '検索Button3
        '
        Me.検索Button3.Location = New System.Drawing.Point(667, 326)
        Me.検索Button3.Name = "検索Button3"
        Me.検索Button3.Size = New System.Drawing.Size(90, 30)
        Me.検索Button3.TabIndex = 807
        Me.検索Button3.Text = "検索"
        Me.検索Button3.UseVisualStyleBackColor = True
        Me.検索Button3.Visible = False
        '
        '送信Button
        '
        Me.送信Button.Location = New System.Drawing.Point(571, 255)
        Me.送信Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.送信Button.Name = "送信Button"
        Me.送信Button.Size = New System.Drawing.Size(51, 24)
        Me.送信Button.TabIndex = 793
        Me.送信Button.Text = "送信"
        Me.送信Button.UseVisualStyleBackColor = True
        '
        '市外局番LinkLabel
        '
        Me.市外局番LinkLabel.AutoSize = True
        Me.市外局番LinkLabel.Location = New System.Drawing.Point(389, 202)
        Me.市外局番LinkLabel.Name = "市外局番LinkLabel"
        Me.市外局番LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.市外局番LinkLabel.TabIndex = 792
        Me.市外局番LinkLabel.TabStop = True
        Me.市外局番LinkLabel.Text = "市外局番"
        '
        'Q担当者抽出DataGridViewBindingNavigator
        '
        Me.Q担当者抽出DataGridViewBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.BindingSource = Me.Q担当者抽出BindingSource
        Me.Q担当者抽出DataGridViewBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q担当者抽出DataGridViewBindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q担当者抽出DataGridViewBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.BindingNavigatorAddNewItem2, Me.BindingNavigatorDeleteItem2, Me.BindingNavigatorSaveItem2})
        Me.Q担当者抽出DataGridViewBindingNavigator.Location = New System.Drawing.Point(3, 648)
        Me.Q担当者抽出DataGridViewBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.Name = "Q担当者抽出DataGridViewBindingNavigator"
        Me.Q担当者抽出DataGridViewBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        Me.Q担当者抽出DataGridViewBindingNavigator.Size = New System.Drawing.Size(1177, 28)
        Me.Q担当者抽出DataGridViewBindingNavigator.TabIndex = 788
        Me.Q担当者抽出DataGridViewBindingNavigator.Text = "BindingNavigator1"
        Me.Q担当者抽出DataGridViewBindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem2
        '
        Me.BindingNavigatorAddNewItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem2.Image = CType(resources.GetObject("BindingNavigatorAddNewItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem2.Name = "BindingNavigatorAddNewItem2"
        Me.BindingNavigatorAddNewItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorAddNewItem2.Text = "新規追加"
        '
        'Q担当者抽出BindingSource
        '
        Me.Q担当者抽出BindingSource.DataMember = "Q担当者抽出"
        Me.Q担当者抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(37, 25)
        Me.BindingNavigatorCountItem2.Text = "/ {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem2
        '
        Me.BindingNavigatorDeleteItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem2.Image = CType(resources.GetObject("BindingNavigatorDeleteItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem2.Name = "BindingNavigatorDeleteItem2"
        Me.BindingNavigatorDeleteItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorDeleteItem2.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMoveFirstItem2.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMovePreviousItem2.Text = "前に戻る"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 28)
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem2.AutoSize = False
        Me.BindingNavigatorPositionItem2.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(49, 27)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 28)
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMoveNextItem2.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMoveLastItem2.Text = "最後に移動"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 28)
        '
        'BindingNavigatorSaveItem2
        '
        Me.BindingNavigatorSaveItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem2.Image = CType(resources.GetObject("BindingNavigatorSaveItem2.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem2.Name = "BindingNavigatorSaveItem2"
        Me.BindingNavigatorSaveItem2.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorSaveItem2.Text = "データの保存"
        '
        '担当者抽出ToolStrip
        '
        Me.担当者抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.担当者抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.担当者抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.担当者コードToolStripLabel, Me.担当者コードToolStripTextBox, Me.担当者抽出ToolStripButton, Me.担当者名ToolStripTextBox})
        Me.担当者抽出ToolStrip.Location = New System.Drawing.Point(3, 660)
        Me.担当者抽出ToolStrip.Name = "担当者抽出ToolStrip"
        Me.担当者抽出ToolStrip.Size = New System.Drawing.Size(1197, 28)
        Me.担当者抽出ToolStrip.TabIndex = 784
        Me.担当者抽出ToolStrip.Text = "FillToolStrip"
        Me.担当者抽出ToolStrip.Visible = False
        '
        '担当者コードToolStripLabel
        '
        Me.担当者コードToolStripLabel.Name = "担当者コードToolStripLabel"
        Me.担当者コードToolStripLabel.Size = New System.Drawing.Size(88, 25)
        Me.担当者コードToolStripLabel.Text = "担当者コード:"
        '
        '担当者コードToolStripTextBox
        '
        Me.担当者コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.担当者コードToolStripTextBox.Name = "担当者コードToolStripTextBox"
        Me.担当者コードToolStripTextBox.Size = New System.Drawing.Size(101, 28)
        '
        '担当者抽出ToolStripButton
        '
        Me.担当者抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.担当者抽出ToolStripButton.Name = "担当者抽出ToolStripButton"
        Me.担当者抽出ToolStripButton.Size = New System.Drawing.Size(43, 25)
        Me.担当者抽出ToolStripButton.Text = "検索"
        Me.担当者抽出ToolStripButton.ToolTipText = "検索"
        '
        '担当者名ToolStripTextBox
        '
        Me.担当者名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.担当者名ToolStripTextBox.Name = "担当者名ToolStripTextBox"
        Me.担当者名ToolStripTextBox.Size = New System.Drawing.Size(150, 28)
        '
        '担当者等級最新TextBox
        '
        Me.担当者等級最新TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者等級最新TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者等級最新TextBox.Location = New System.Drawing.Point(280, 339)
        Me.担当者等級最新TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者等級最新TextBox.Name = "担当者等級最新TextBox"
        Me.担当者等級最新TextBox.Size = New System.Drawing.Size(147, 22)
        Me.担当者等級最新TextBox.TabIndex = 11
        '
        '担当者役職最新TextBox
        '
        Me.担当者役職最新TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者役職最新TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者役職最新TextBox.Location = New System.Drawing.Point(280, 311)
        Me.担当者役職最新TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者役職最新TextBox.Name = "担当者役職最新TextBox"
        Me.担当者役職最新TextBox.Size = New System.Drawing.Size(147, 22)
        Me.担当者役職最新TextBox.TabIndex = 10
        '
        '担当者部署最新TextBox
        '
        Me.担当者部署最新TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者部署最新TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者部署最新TextBox.Location = New System.Drawing.Point(280, 282)
        Me.担当者部署最新TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者部署最新TextBox.Name = "担当者部署最新TextBox"
        Me.担当者部署最新TextBox.Size = New System.Drawing.Size(147, 22)
        Me.担当者部署最新TextBox.TabIndex = 9
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd_HH:mm:ss"))
        Me.入力日TextBox.Location = New System.Drawing.Point(889, 659)
        Me.入力日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 767
        '
        '支店コードComboBox
        '
        Me.支店コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.T担当者BindingSource, "担当者銀行支店コード", True))
        Me.支店コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者銀行支店コード", True))
        Me.支店コードComboBox.DataSource = Me.QSITENコンボボックスBindingSource
        Me.支店コードComboBox.DisplayMember = "shStnCode"
        Me.支店コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.支店コードComboBox.DropDownWidth = 200
        Me.支店コードComboBox.FormattingEnabled = True
        Me.支店コードComboBox.Location = New System.Drawing.Point(768, 115)
        Me.支店コードComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.支店コードComboBox.MaxDropDownItems = 32
        Me.支店コードComboBox.Name = "支店コードComboBox"
        Me.支店コードComboBox.Size = New System.Drawing.Size(64, 23)
        Me.支店コードComboBox.TabIndex = 15
        Me.支店コードComboBox.ValueMember = "shStnCode"
        '
        'QSITENコンボボックスBindingSource
        '
        Me.QSITENコンボボックスBindingSource.DataMember = "QSITENコンボボックス"
        Me.QSITENコンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '銀行コードComboBox
        '
        Me.銀行コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.T担当者BindingSource, "担当者銀行コード", True))
        Me.銀行コードComboBox.DataSource = Me.QGINKOUコンボボックスBindingSource
        Me.銀行コードComboBox.DisplayMember = "shGinCode"
        Me.銀行コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.銀行コードComboBox.DropDownWidth = 200
        Me.銀行コードComboBox.FormattingEnabled = True
        Me.銀行コードComboBox.Location = New System.Drawing.Point(768, 88)
        Me.銀行コードComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行コードComboBox.MaxDropDownItems = 32
        Me.銀行コードComboBox.Name = "銀行コードComboBox"
        Me.銀行コードComboBox.Size = New System.Drawing.Size(64, 23)
        Me.銀行コードComboBox.TabIndex = 14
        Me.銀行コードComboBox.ValueMember = "shGinCode"
        '
        'QGINKOUコンボボックスBindingSource
        '
        Me.QGINKOUコンボボックスBindingSource.DataMember = "QGINKOUコンボボックス"
        Me.QGINKOUコンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '共同仲介者宅建主任県省庁ComboBox
        '
        Me.共同仲介者宅建主任県省庁ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "県", True))
        Me.共同仲介者宅建主任県省庁ComboBox.FormattingEnabled = True
        Me.共同仲介者宅建主任県省庁ComboBox.Items.AddRange(New Object() {"国土交通省", "北海道", "青森県", "岩手県", "宮城県", "秋田県", "山形県", "福島県", "茨城県", "栃木県", "群馬県", "埼玉県", "千葉県", "東京都", "神奈川県", "新潟県", "富山県", "石川県", "福井県", "山梨県", "長野県", "岐阜県", "静岡県", "愛知県", "三重県", "滋賀県", "京都府", "大阪府", "兵庫県", "奈良県", "和歌山県", "鳥取県", "島根県", "岡山県", "広島県", "山口県", "徳島県", "香川県", "愛媛県", "高知県", "福岡県", "佐賀県", "長崎県", "熊本県", "大分県", "宮崎県", "鹿児島県", "沖縄県"})
        Me.共同仲介者宅建主任県省庁ComboBox.Location = New System.Drawing.Point(768, 31)
        Me.共同仲介者宅建主任県省庁ComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.共同仲介者宅建主任県省庁ComboBox.Name = "共同仲介者宅建主任県省庁ComboBox"
        Me.共同仲介者宅建主任県省庁ComboBox.Size = New System.Drawing.Size(123, 23)
        Me.共同仲介者宅建主任県省庁ComboBox.TabIndex = 12
        '
        '担当者宅建主任知事大臣ComboBox
        '
        Me.担当者宅建主任知事大臣ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "知事大臣", True))
        Me.担当者宅建主任知事大臣ComboBox.FormattingEnabled = True
        Me.担当者宅建主任知事大臣ComboBox.Items.AddRange(New Object() {"知事", "大臣"})
        Me.担当者宅建主任知事大臣ComboBox.Location = New System.Drawing.Point(768, 59)
        Me.担当者宅建主任知事大臣ComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者宅建主任知事大臣ComboBox.Name = "担当者宅建主任知事大臣ComboBox"
        Me.担当者宅建主任知事大臣ComboBox.Size = New System.Drawing.Size(68, 23)
        Me.担当者宅建主任知事大臣ComboBox.TabIndex = 13
        '
        '郵便番号LinkLabel
        '
        Me.郵便番号LinkLabel.AutoSize = True
        Me.郵便番号LinkLabel.Location = New System.Drawing.Point(363, 120)
        Me.郵便番号LinkLabel.Name = "郵便番号LinkLabel"
        Me.郵便番号LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.郵便番号LinkLabel.TabIndex = 759
        Me.郵便番号LinkLabel.TabStop = True
        Me.郵便番号LinkLabel.Text = "郵便番号"
        '
        '担当者口座種別ComboBox
        '
        Me.担当者口座種別ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者口座種別", True))
        Me.担当者口座種別ComboBox.FormattingEnabled = True
        Me.担当者口座種別ComboBox.Items.AddRange(New Object() {"普通", "当座"})
        Me.担当者口座種別ComboBox.Location = New System.Drawing.Point(768, 142)
        Me.担当者口座種別ComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者口座種別ComboBox.Name = "担当者口座種別ComboBox"
        Me.担当者口座種別ComboBox.Size = New System.Drawing.Size(65, 23)
        Me.担当者口座種別ComboBox.TabIndex = 16
        '
        '担当者名TextBox
        '
        Me.担当者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者名", True))
        Me.担当者名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者名TextBox.Location = New System.Drawing.Point(280, 59)
        Me.担当者名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者名TextBox.Name = "担当者名TextBox"
        Me.担当者名TextBox.Size = New System.Drawing.Size(177, 22)
        Me.担当者名TextBox.TabIndex = 1
        '
        '担当者フリガナTextBox
        '
        Me.担当者フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者フリガナ", True))
        Me.担当者フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.担当者フリガナTextBox.Location = New System.Drawing.Point(280, 88)
        Me.担当者フリガナTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者フリガナTextBox.Name = "担当者フリガナTextBox"
        Me.担当者フリガナTextBox.Size = New System.Drawing.Size(177, 22)
        Me.担当者フリガナTextBox.TabIndex = 2
        '
        '担当者郵便番号TextBox
        '
        Me.担当者郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者郵便番号", True))
        Me.担当者郵便番号TextBox.Location = New System.Drawing.Point(280, 115)
        Me.担当者郵便番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者郵便番号TextBox.Name = "担当者郵便番号TextBox"
        Me.担当者郵便番号TextBox.Size = New System.Drawing.Size(72, 22)
        Me.担当者郵便番号TextBox.TabIndex = 3
        '
        '担当者住所２TextBox
        '
        Me.担当者住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者住所２", True))
        Me.担当者住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者住所２TextBox.Location = New System.Drawing.Point(280, 171)
        Me.担当者住所２TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者住所２TextBox.Name = "担当者住所２TextBox"
        Me.担当者住所２TextBox.Size = New System.Drawing.Size(285, 22)
        Me.担当者住所２TextBox.TabIndex = 5
        '
        '担当者電話番号１TextBox
        '
        Me.担当者電話番号１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者電話番号１", True))
        Me.担当者電話番号１TextBox.Location = New System.Drawing.Point(280, 199)
        Me.担当者電話番号１TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者電話番号１TextBox.MaxLength = 12
        Me.担当者電話番号１TextBox.Name = "担当者電話番号１TextBox"
        Me.担当者電話番号１TextBox.Size = New System.Drawing.Size(104, 22)
        Me.担当者電話番号１TextBox.TabIndex = 6
        '
        '担当者電話番号２TextBox
        '
        Me.担当者電話番号２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者電話番号２", True))
        Me.担当者電話番号２TextBox.Location = New System.Drawing.Point(280, 228)
        Me.担当者電話番号２TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者電話番号２TextBox.MaxLength = 13
        Me.担当者電話番号２TextBox.Name = "担当者電話番号２TextBox"
        Me.担当者電話番号２TextBox.Size = New System.Drawing.Size(112, 22)
        Me.担当者電話番号２TextBox.TabIndex = 7
        '
        '担当者ＭａｉｌTextBox
        '
        Me.担当者ＭａｉｌTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者Mail", True))
        Me.担当者ＭａｉｌTextBox.Location = New System.Drawing.Point(280, 255)
        Me.担当者ＭａｉｌTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者ＭａｉｌTextBox.Name = "担当者ＭａｉｌTextBox"
        Me.担当者ＭａｉｌTextBox.Size = New System.Drawing.Size(285, 22)
        Me.担当者ＭａｉｌTextBox.TabIndex = 8
        '
        '銀行名TextBox
        '
        Me.銀行名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QGINKOUコンボボックスBindingSource, "sGinName2", True))
        Me.銀行名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.銀行名TextBox.Location = New System.Drawing.Point(837, 88)
        Me.銀行名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行名TextBox.Name = "銀行名TextBox"
        Me.銀行名TextBox.Size = New System.Drawing.Size(223, 22)
        Me.銀行名TextBox.TabIndex = 736
        '
        '支店名TextBox
        '
        Me.支店名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSITENコンボボックスBindingSource, "sStnName2", True))
        Me.支店名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.支店名TextBox.Location = New System.Drawing.Point(837, 115)
        Me.支店名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.支店名TextBox.Name = "支店名TextBox"
        Me.支店名TextBox.Size = New System.Drawing.Size(223, 22)
        Me.支店名TextBox.TabIndex = 738
        '
        '担当者口座番号TextBox
        '
        Me.担当者口座番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者口座番号", True))
        Me.担当者口座番号TextBox.Location = New System.Drawing.Point(768, 170)
        Me.担当者口座番号TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者口座番号TextBox.Name = "担当者口座番号TextBox"
        Me.担当者口座番号TextBox.Size = New System.Drawing.Size(79, 22)
        Me.担当者口座番号TextBox.TabIndex = 17
        '
        '担当者口座名義TextBox
        '
        Me.担当者口座名義TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者口座名義", True))
        Me.担当者口座名義TextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.担当者口座名義TextBox.Location = New System.Drawing.Point(768, 199)
        Me.担当者口座名義TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者口座名義TextBox.Name = "担当者口座名義TextBox"
        Me.担当者口座名義TextBox.Size = New System.Drawing.Size(293, 22)
        Me.担当者口座名義TextBox.TabIndex = 18
        '
        '担当者摘要TextBox
        '
        Me.担当者摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者摘要", True))
        Me.担当者摘要TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者摘要TextBox.Location = New System.Drawing.Point(768, 228)
        Me.担当者摘要TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者摘要TextBox.Multiline = True
        Me.担当者摘要TextBox.Name = "担当者摘要TextBox"
        Me.担当者摘要TextBox.Size = New System.Drawing.Size(293, 106)
        Me.担当者摘要TextBox.TabIndex = 19
        '
        '担当者抽出DataGridView
        '
        Me.担当者抽出DataGridView.AllowUserToAddRows = False
        Me.担当者抽出DataGridView.AllowUserToDeleteRows = False
        Me.担当者抽出DataGridView.AllowUserToResizeColumns = False
        Me.担当者抽出DataGridView.AllowUserToResizeRows = False
        Me.担当者抽出DataGridView.AutoGenerateColumns = False
        Me.担当者抽出DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.担当者抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.担当者抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.年月日DataGridViewTextBoxColumn, Me.担当者コードDataGridViewTextBoxColumn, Me.担当者名DataGridViewTextBoxColumn, Me.部署名DataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn, Me.等級名DataGridViewTextBoxColumn, Me.摘要DataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn})
        Me.担当者抽出DataGridView.DataSource = Me.Q担当者抽出BindingSource
        Me.担当者抽出DataGridView.Location = New System.Drawing.Point(151, 365)
        Me.担当者抽出DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者抽出DataGridView.Name = "担当者抽出DataGridView"
        Me.担当者抽出DataGridView.ReadOnly = True
        Me.担当者抽出DataGridView.RowHeadersWidth = 51
        Me.担当者抽出DataGridView.RowTemplate.Height = 24
        Me.担当者抽出DataGridView.Size = New System.Drawing.Size(910, 288)
        Me.担当者抽出DataGridView.TabIndex = 784
        '
        '年月日DataGridViewTextBoxColumn
        '
        Me.年月日DataGridViewTextBoxColumn.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn.Name = "年月日DataGridViewTextBoxColumn"
        Me.年月日DataGridViewTextBoxColumn.ReadOnly = True
        Me.年月日DataGridViewTextBoxColumn.Width = 80
        '
        '担当者コードDataGridViewTextBoxColumn
        '
        Me.担当者コードDataGridViewTextBoxColumn.DataPropertyName = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn.HeaderText = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者コードDataGridViewTextBoxColumn.Name = "担当者コードDataGridViewTextBoxColumn"
        Me.担当者コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者コードDataGridViewTextBoxColumn.Width = 75
        '
        '担当者名DataGridViewTextBoxColumn
        '
        Me.担当者名DataGridViewTextBoxColumn.DataPropertyName = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn.HeaderText = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者名DataGridViewTextBoxColumn.Name = "担当者名DataGridViewTextBoxColumn"
        Me.担当者名DataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者名DataGridViewTextBoxColumn.Width = 120
        '
        '部署名DataGridViewTextBoxColumn
        '
        Me.部署名DataGridViewTextBoxColumn.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn.Name = "部署名DataGridViewTextBoxColumn"
        Me.部署名DataGridViewTextBoxColumn.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn.Width = 120
        '
        '役職名DataGridViewTextBoxColumn
        '
        Me.役職名DataGridViewTextBoxColumn.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.役職名DataGridViewTextBoxColumn.Name = "役職名DataGridViewTextBoxColumn"
        Me.役職名DataGridViewTextBoxColumn.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn.Width = 120
        '
        '等級名DataGridViewTextBoxColumn
        '
        Me.等級名DataGridViewTextBoxColumn.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.等級名DataGridViewTextBoxColumn.Name = "等級名DataGridViewTextBoxColumn"
        Me.等級名DataGridViewTextBoxColumn.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn.Width = 60
        '
        '摘要DataGridViewTextBoxColumn
        '
        Me.摘要DataGridViewTextBoxColumn.DataPropertyName = "摘要"
        Me.摘要DataGridViewTextBoxColumn.HeaderText = "摘要"
        Me.摘要DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.摘要DataGridViewTextBoxColumn.Name = "摘要DataGridViewTextBoxColumn"
        Me.摘要DataGridViewTextBoxColumn.ReadOnly = True
        Me.摘要DataGridViewTextBoxColumn.Visible = False
        Me.摘要DataGridViewTextBoxColumn.Width = 149
        '
        '明細コードDataGridViewTextBoxColumn
        '
        Me.明細コードDataGridViewTextBoxColumn.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn.Name = "明細コードDataGridViewTextBoxColumn"
        Me.明細コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn.Width = 62
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Location = New System.Drawing.Point(412, 461)
        Me.メール署名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(351, 122)
        Me.メール署名TextBox.TabIndex = 806
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '支店名代入用TextBox
        '
        Me.支店名代入用TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者銀行支店名代入用", True))
        Me.支店名代入用TextBox.Enabled = False
        Me.支店名代入用TextBox.Location = New System.Drawing.Point(837, 115)
        Me.支店名代入用TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.支店名代入用TextBox.Name = "支店名代入用TextBox"
        Me.支店名代入用TextBox.Size = New System.Drawing.Size(223, 22)
        Me.支店名代入用TextBox.TabIndex = 786
        '
        '銀行支店コード代入用TextBox
        '
        Me.銀行支店コード代入用TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者銀行支コード名代入用", True))
        Me.銀行支店コード代入用TextBox.Enabled = False
        Me.銀行支店コード代入用TextBox.Location = New System.Drawing.Point(768, 115)
        Me.銀行支店コード代入用TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行支店コード代入用TextBox.Name = "銀行支店コード代入用TextBox"
        Me.銀行支店コード代入用TextBox.Size = New System.Drawing.Size(64, 22)
        Me.銀行支店コード代入用TextBox.TabIndex = 785
        '
        '銀行
        '
        Me.銀行.AutoScroll = True
        Me.銀行.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.銀行.Controls.Add(Me.戻るButton2)
        Me.銀行.Controls.Add(Me.銀行一覧LinkLabel)
        Me.銀行.Controls.Add(Me.支店コード代入用TextBox2)
        Me.銀行.Controls.Add(Me.支店抽出ToolStrip)
        Me.銀行.Controls.Add(Me.銀行支店コードTextBox)
        Me.銀行.Controls.Add(Me.銀行支店名TextBox2)
        Me.銀行.Controls.Add(Me.銀行コードTextBox)
        Me.銀行.Controls.Add(Me.銀行名TextBox2)
        Me.銀行.Controls.Add(Me.GINKOUコンボボックスDataGridView)
        Me.銀行.Controls.Add(Me.支店抽出DataGridView)
        Me.銀行.Controls.Add(Me.銀行抽出ToolStrip)
        Me.銀行.Controls.Add(Me.Button2)
        Me.銀行.Location = New System.Drawing.Point(4, 25)
        Me.銀行.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行.Name = "銀行"
        Me.銀行.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行.Size = New System.Drawing.Size(1213, 695)
        Me.銀行.TabIndex = 1
        Me.銀行.Text = "銀行"
        Me.銀行.UseVisualStyleBackColor = True
        '
        '銀行一覧LinkLabel
        '
        Me.銀行一覧LinkLabel.AutoSize = True
        Me.銀行一覧LinkLabel.Location = New System.Drawing.Point(1103, 22)
        Me.銀行一覧LinkLabel.Name = "銀行一覧LinkLabel"
        Me.銀行一覧LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.銀行一覧LinkLabel.TabIndex = 768
        Me.銀行一覧LinkLabel.TabStop = True
        Me.銀行一覧LinkLabel.Text = "銀行一覧"
        '
        '支店コード代入用TextBox2
        '
        Me.支店コード代入用TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店コード代入用TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者銀行支コード名代入用", True))
        Me.支店コード代入用TextBox2.Enabled = False
        Me.支店コード代入用TextBox2.Location = New System.Drawing.Point(303, 15)
        Me.支店コード代入用TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.支店コード代入用TextBox2.Name = "支店コード代入用TextBox2"
        Me.支店コード代入用TextBox2.Size = New System.Drawing.Size(102, 22)
        Me.支店コード代入用TextBox2.TabIndex = 767
        Me.支店コード代入用TextBox2.Visible = False
        '
        '支店抽出ToolStrip
        '
        Me.支店抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.支店抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.支店抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.支店コードToolStripLabel, Me.支店コードToolStripTextBox, Me.支店抽出ToolStripButton, Me.支店名ToolStripTextBox, Me.ToolStripLabel2, Me.銀行支店コード代入用ToolStripTextBox})
        Me.支店抽出ToolStrip.Location = New System.Drawing.Point(3, 644)
        Me.支店抽出ToolStrip.Name = "支店抽出ToolStrip"
        Me.支店抽出ToolStrip.Size = New System.Drawing.Size(1182, 27)
        Me.支店抽出ToolStrip.TabIndex = 764
        Me.支店抽出ToolStrip.Text = "支店抽出"
        Me.支店抽出ToolStrip.Visible = False
        '
        '支店コードToolStripLabel
        '
        Me.支店コードToolStripLabel.Name = "支店コードToolStripLabel"
        Me.支店コードToolStripLabel.Size = New System.Drawing.Size(73, 24)
        Me.支店コードToolStripLabel.Text = "支店コード:"
        '
        '支店コードToolStripTextBox
        '
        Me.支店コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.支店コードToolStripTextBox.Name = "支店コードToolStripTextBox"
        Me.支店コードToolStripTextBox.Size = New System.Drawing.Size(101, 27)
        '
        '支店抽出ToolStripButton
        '
        Me.支店抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.支店抽出ToolStripButton.Name = "支店抽出ToolStripButton"
        Me.支店抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.支店抽出ToolStripButton.Text = "検索"
        '
        '支店名ToolStripTextBox
        '
        Me.支店名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.支店名ToolStripTextBox.Name = "支店名ToolStripTextBox"
        Me.支店名ToolStripTextBox.Size = New System.Drawing.Size(150, 27)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(148, 24)
        Me.ToolStripLabel2.Text = "銀行支店コード代入用:"
        '
        '銀行支店コード代入用ToolStripTextBox
        '
        Me.銀行支店コード代入用ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行支店コード代入用ToolStripTextBox.Name = "銀行支店コード代入用ToolStripTextBox"
        Me.銀行支店コード代入用ToolStripTextBox.Size = New System.Drawing.Size(101, 27)
        '
        '銀行支店コードTextBox
        '
        Me.銀行支店コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コードTextBox.Enabled = False
        Me.銀行支店コードTextBox.Location = New System.Drawing.Point(32, 15)
        Me.銀行支店コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行支店コードTextBox.Name = "銀行支店コードTextBox"
        Me.銀行支店コードTextBox.Size = New System.Drawing.Size(77, 22)
        Me.銀行支店コードTextBox.TabIndex = 543
        '
        '銀行支店名TextBox2
        '
        Me.銀行支店名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店名TextBox2.Enabled = False
        Me.銀行支店名TextBox2.Location = New System.Drawing.Point(115, 15)
        Me.銀行支店名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行支店名TextBox2.Name = "銀行支店名TextBox2"
        Me.銀行支店名TextBox2.Size = New System.Drawing.Size(183, 22)
        Me.銀行支店名TextBox2.TabIndex = 542
        '
        '銀行コードTextBox
        '
        Me.銀行コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行コードTextBox.Enabled = False
        Me.銀行コードTextBox.Location = New System.Drawing.Point(771, 15)
        Me.銀行コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行コードTextBox.Name = "銀行コードTextBox"
        Me.銀行コードTextBox.Size = New System.Drawing.Size(77, 22)
        Me.銀行コードTextBox.TabIndex = 541
        '
        '銀行名TextBox2
        '
        Me.銀行名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名TextBox2.Enabled = False
        Me.銀行名TextBox2.Location = New System.Drawing.Point(852, 15)
        Me.銀行名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.銀行名TextBox2.Name = "銀行名TextBox2"
        Me.銀行名TextBox2.Size = New System.Drawing.Size(183, 22)
        Me.銀行名TextBox2.TabIndex = 540
        '
        'GINKOUコンボボックスDataGridView
        '
        Me.GINKOUコンボボックスDataGridView.AllowUserToAddRows = False
        Me.GINKOUコンボボックスDataGridView.AllowUserToDeleteRows = False
        Me.GINKOUコンボボックスDataGridView.AutoGenerateColumns = False
        Me.GINKOUコンボボックスDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GINKOUコンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn16})
        Me.GINKOUコンボボックスDataGridView.DataSource = Me.QGINKOUコンボボックスBindingSource
        Me.GINKOUコンボボックスDataGridView.Location = New System.Drawing.Point(771, 52)
        Me.GINKOUコンボボックスDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.GINKOUコンボボックスDataGridView.Name = "GINKOUコンボボックスDataGridView"
        Me.GINKOUコンボボックスDataGridView.ReadOnly = True
        Me.GINKOUコンボボックスDataGridView.RowHeadersWidth = 51
        Me.GINKOUコンボボックスDataGridView.RowTemplate.Height = 24
        Me.GINKOUコンボボックスDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GINKOUコンボボックスDataGridView.Size = New System.Drawing.Size(415, 594)
        Me.GINKOUコンボボックスDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "shGinCode"
        Me.DataGridViewTextBoxColumn14.HeaderText = "shGinCode"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 70
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "sGinName2"
        Me.DataGridViewTextBoxColumn16.HeaderText = "sGinName2"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 170
        '
        '支店抽出DataGridView
        '
        Me.支店抽出DataGridView.AllowUserToAddRows = False
        Me.支店抽出DataGridView.AllowUserToDeleteRows = False
        Me.支店抽出DataGridView.AutoGenerateColumns = False
        Me.支店抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.支店抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShStnCodeDataGridViewTextBoxColumn, Me.SStnName2DataGridViewTextBoxColumn, Me.ShGinCodeDataGridViewTextBoxColumn, Me.SGinName2DataGridViewTextBoxColumn, Me.ShGinshStnDataGridViewTextBoxColumn})
        Me.支店抽出DataGridView.DataSource = Me.Q支店抽出BindingSource
        Me.支店抽出DataGridView.Location = New System.Drawing.Point(32, 52)
        Me.支店抽出DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.支店抽出DataGridView.Name = "支店抽出DataGridView"
        Me.支店抽出DataGridView.ReadOnly = True
        Me.支店抽出DataGridView.RowHeadersWidth = 51
        Me.支店抽出DataGridView.RowTemplate.Height = 24
        Me.支店抽出DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.支店抽出DataGridView.Size = New System.Drawing.Size(720, 594)
        Me.支店抽出DataGridView.TabIndex = 0
        '
        'ShStnCodeDataGridViewTextBoxColumn
        '
        Me.ShStnCodeDataGridViewTextBoxColumn.DataPropertyName = "shStnCode"
        Me.ShStnCodeDataGridViewTextBoxColumn.HeaderText = "shStnCode"
        Me.ShStnCodeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ShStnCodeDataGridViewTextBoxColumn.Name = "ShStnCodeDataGridViewTextBoxColumn"
        Me.ShStnCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShStnCodeDataGridViewTextBoxColumn.Width = 70
        '
        'SStnName2DataGridViewTextBoxColumn
        '
        Me.SStnName2DataGridViewTextBoxColumn.DataPropertyName = "sStnName2"
        Me.SStnName2DataGridViewTextBoxColumn.HeaderText = "sStnName2"
        Me.SStnName2DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SStnName2DataGridViewTextBoxColumn.Name = "SStnName2DataGridViewTextBoxColumn"
        Me.SStnName2DataGridViewTextBoxColumn.ReadOnly = True
        Me.SStnName2DataGridViewTextBoxColumn.Width = 200
        '
        'ShGinCodeDataGridViewTextBoxColumn
        '
        Me.ShGinCodeDataGridViewTextBoxColumn.DataPropertyName = "shGinCode"
        Me.ShGinCodeDataGridViewTextBoxColumn.HeaderText = "shGinCode"
        Me.ShGinCodeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ShGinCodeDataGridViewTextBoxColumn.Name = "ShGinCodeDataGridViewTextBoxColumn"
        Me.ShGinCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShGinCodeDataGridViewTextBoxColumn.Visible = False
        Me.ShGinCodeDataGridViewTextBoxColumn.Width = 70
        '
        'SGinName2DataGridViewTextBoxColumn
        '
        Me.SGinName2DataGridViewTextBoxColumn.DataPropertyName = "sGinName2"
        Me.SGinName2DataGridViewTextBoxColumn.HeaderText = "sGinName2"
        Me.SGinName2DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SGinName2DataGridViewTextBoxColumn.Name = "SGinName2DataGridViewTextBoxColumn"
        Me.SGinName2DataGridViewTextBoxColumn.ReadOnly = True
        Me.SGinName2DataGridViewTextBoxColumn.Width = 200
        '
        'ShGinshStnDataGridViewTextBoxColumn
        '
        Me.ShGinshStnDataGridViewTextBoxColumn.DataPropertyName = "shGin+shStn"
        Me.ShGinshStnDataGridViewTextBoxColumn.HeaderText = "shGin+shStn"
        Me.ShGinshStnDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ShGinshStnDataGridViewTextBoxColumn.Name = "ShGinshStnDataGridViewTextBoxColumn"
        Me.ShGinshStnDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShGinshStnDataGridViewTextBoxColumn.Visible = False
        Me.ShGinshStnDataGridViewTextBoxColumn.Width = 125
        '
        'Q支店抽出BindingSource
        '
        Me.Q支店抽出BindingSource.DataMember = "Q支店抽出"
        Me.Q支店抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '銀行抽出ToolStrip
        '
        Me.銀行抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.銀行抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.銀行抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.銀行コードToolStripTextBox, Me.銀行抽出ToolStripButton, Me.銀行名ToolStripTextBox})
        Me.銀行抽出ToolStrip.Location = New System.Drawing.Point(3, 662)
        Me.銀行抽出ToolStrip.Name = "銀行抽出ToolStrip"
        Me.銀行抽出ToolStrip.Size = New System.Drawing.Size(1203, 27)
        Me.銀行抽出ToolStrip.TabIndex = 766
        Me.銀行抽出ToolStrip.Text = "銀行抽出"
        Me.銀行抽出ToolStrip.Visible = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(73, 24)
        Me.ToolStripLabel1.Text = "銀行コード:"
        '
        '銀行コードToolStripTextBox
        '
        Me.銀行コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行コードToolStripTextBox.Name = "銀行コードToolStripTextBox"
        Me.銀行コードToolStripTextBox.Size = New System.Drawing.Size(101, 27)
        '
        '銀行抽出ToolStripButton
        '
        Me.銀行抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.銀行抽出ToolStripButton.Name = "銀行抽出ToolStripButton"
        Me.銀行抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.銀行抽出ToolStripButton.Text = "検索"
        '
        '銀行名ToolStripTextBox
        '
        Me.銀行名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行名ToolStripTextBox.Name = "銀行名ToolStripTextBox"
        Me.銀行名ToolStripTextBox.Size = New System.Drawing.Size(150, 27)
        '
        '担当者履歴
        '
        Me.担当者履歴.AutoScroll = True
        Me.担当者履歴.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.担当者履歴.Controls.Add(Me.検索Button4)
        Me.担当者履歴.Controls.Add(Me.Label2)
        Me.担当者履歴.Controls.Add(Me.戻るButton4)
        Me.担当者履歴.Controls.Add(Me.MonthCalendar1)
        Me.担当者履歴.Controls.Add(Me.件数TextBox)
        Me.担当者履歴.Controls.Add(Me.Label1)
        Me.担当者履歴.Controls.Add(Me.担当者履歴明細コード最終値TextBox)
        Me.担当者履歴.Controls.Add(Me.履歴登録Button)
        Me.担当者履歴.Controls.Add(Me.クリアButton2)
        Me.担当者履歴.Controls.Add(Me.変更Button2)
        Me.担当者履歴.Controls.Add(Me.選択行TextBox)
        Me.担当者履歴.Controls.Add(Me.担当者名TextBox2)
        Me.担当者履歴.Controls.Add(Me.等級名TextBox2)
        Me.担当者履歴.Controls.Add(Me.役職名TextBox2)
        Me.担当者履歴.Controls.Add(Me.部署名TextBox2)
        Me.担当者履歴.Controls.Add(Me.削除Button2)
        Me.担当者履歴.Controls.Add(Me.新規登録Button2)
        Me.担当者履歴.Controls.Add(Me.年月日TextBox)
        Me.担当者履歴.Controls.Add(Me.担当者コードTextBox)
        Me.担当者履歴.Controls.Add(Me.等級コードTextBox)
        Me.担当者履歴.Controls.Add(Me.役職コードTextBox)
        Me.担当者履歴.Controls.Add(Me.部署コードTextBox)
        Me.担当者履歴.Controls.Add(Me.保存Button)
        Me.担当者履歴.Controls.Add(Me.Q担当者履歴DataGridView)
        Me.担当者履歴.Controls.Add(Me.T担当者履歴DataGridView)
        Me.担当者履歴.Controls.Add(Me.Button1)
        Me.担当者履歴.Location = New System.Drawing.Point(4, 25)
        Me.担当者履歴.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者履歴.Name = "担当者履歴"
        Me.担当者履歴.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者履歴.Size = New System.Drawing.Size(1213, 695)
        Me.担当者履歴.TabIndex = 2
        Me.担当者履歴.Text = "担当者履歴"
        Me.担当者履歴.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(32, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(401, 20)
        Me.Label2.TabIndex = 928
        Me.Label2.Text = "履歴登録ボタンで登録ができます。"
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(36, 87)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.TabIndex = 926
        Me.MonthCalendar1.Visible = False
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(36, 60)
        Me.件数TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(40, 22)
        Me.件数TextBox.TabIndex = 846
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(73, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 15)
        Me.Label1.TabIndex = 845
        Me.Label1.Text = "件"
        '
        'Q担当者履歴DataGridView
        '
        Me.Q担当者履歴DataGridView.AllowUserToAddRows = False
        Me.Q担当者履歴DataGridView.AutoGenerateColumns = False
        Me.Q担当者履歴DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q担当者履歴DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn1, Me.年月日DataGridViewTextBoxColumn1, Me.担当者コードDataGridViewTextBoxColumn1, Me.担当者名DataGridViewTextBoxColumn1, Me.部署コードDataGridViewTextBoxColumn1, Me.部署名DataGridViewTextBoxColumn1, Me.役職コードDataGridViewTextBoxColumn1, Me.役職名DataGridViewTextBoxColumn1, Me.等級コードDataGridViewTextBoxColumn1, Me.等級名DataGridViewTextBoxColumn1})
        Me.Q担当者履歴DataGridView.DataSource = Me.Q担当者履歴BindingSource
        Me.Q担当者履歴DataGridView.Location = New System.Drawing.Point(36, 88)
        Me.Q担当者履歴DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Q担当者履歴DataGridView.MultiSelect = False
        Me.Q担当者履歴DataGridView.Name = "Q担当者履歴DataGridView"
        Me.Q担当者履歴DataGridView.RowHeadersWidth = 51
        Me.Q担当者履歴DataGridView.RowTemplate.Height = 24
        Me.Q担当者履歴DataGridView.Size = New System.Drawing.Size(1135, 579)
        Me.Q担当者履歴DataGridView.TabIndex = 785
        Me.Q担当者履歴DataGridView.Tag = "Location:32, 52"
        '
        '明細コードDataGridViewTextBoxColumn1
        '
        Me.明細コードDataGridViewTextBoxColumn1.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn1.Name = "明細コードDataGridViewTextBoxColumn1"
        Me.明細コードDataGridViewTextBoxColumn1.Width = 60
        '
        '年月日DataGridViewTextBoxColumn1
        '
        Me.年月日DataGridViewTextBoxColumn1.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn1.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn1.Name = "年月日DataGridViewTextBoxColumn1"
        Me.年月日DataGridViewTextBoxColumn1.Width = 80
        '
        '担当者コードDataGridViewTextBoxColumn1
        '
        Me.担当者コードDataGridViewTextBoxColumn1.DataPropertyName = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn1.HeaderText = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.担当者コードDataGridViewTextBoxColumn1.Name = "担当者コードDataGridViewTextBoxColumn1"
        Me.担当者コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.担当者コードDataGridViewTextBoxColumn1.Width = 60
        '
        '担当者名DataGridViewTextBoxColumn1
        '
        Me.担当者名DataGridViewTextBoxColumn1.DataPropertyName = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn1.HeaderText = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.担当者名DataGridViewTextBoxColumn1.Name = "担当者名DataGridViewTextBoxColumn1"
        Me.担当者名DataGridViewTextBoxColumn1.Width = 107
        '
        '部署コードDataGridViewTextBoxColumn1
        '
        Me.部署コードDataGridViewTextBoxColumn1.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn1.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn1.Name = "部署コードDataGridViewTextBoxColumn1"
        Me.部署コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.部署コードDataGridViewTextBoxColumn1.Width = 60
        '
        '部署名DataGridViewTextBoxColumn1
        '
        Me.部署名DataGridViewTextBoxColumn1.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn1.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn1.Name = "部署名DataGridViewTextBoxColumn1"
        Me.部署名DataGridViewTextBoxColumn1.Width = 107
        '
        '役職コードDataGridViewTextBoxColumn1
        '
        Me.役職コードDataGridViewTextBoxColumn1.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn1.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.役職コードDataGridViewTextBoxColumn1.Name = "役職コードDataGridViewTextBoxColumn1"
        Me.役職コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.役職コードDataGridViewTextBoxColumn1.Width = 60
        '
        '役職名DataGridViewTextBoxColumn1
        '
        Me.役職名DataGridViewTextBoxColumn1.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn1.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.役職名DataGridViewTextBoxColumn1.Name = "役職名DataGridViewTextBoxColumn1"
        Me.役職名DataGridViewTextBoxColumn1.Width = 107
        '
        '等級コードDataGridViewTextBoxColumn1
        '
        Me.等級コードDataGridViewTextBoxColumn1.DataPropertyName = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn1.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.等級コードDataGridViewTextBoxColumn1.Name = "等級コードDataGridViewTextBoxColumn1"
        Me.等級コードDataGridViewTextBoxColumn1.ReadOnly = True
        Me.等級コードDataGridViewTextBoxColumn1.Width = 60
        '
        '等級名DataGridViewTextBoxColumn1
        '
        Me.等級名DataGridViewTextBoxColumn1.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn1.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.等級名DataGridViewTextBoxColumn1.Name = "等級名DataGridViewTextBoxColumn1"
        Me.等級名DataGridViewTextBoxColumn1.Width = 80
        '
        'Q担当者履歴BindingSource
        '
        Me.Q担当者履歴BindingSource.DataMember = "Q担当者履歴"
        Me.Q担当者履歴BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T担当者履歴DataGridView
        '
        Me.T担当者履歴DataGridView.AutoGenerateColumns = False
        Me.T担当者履歴DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T担当者履歴DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn2, Me.年月日DataGridViewTextBoxColumn2, Me.担当者コードDataGridViewTextBoxColumn2, Me.部署コードDataGridViewTextBoxColumn2, Me.役職コードDataGridViewTextBoxColumn2, Me.等級コードDataGridViewTextBoxColumn2, Me.摘要DataGridViewTextBoxColumn2})
        Me.T担当者履歴DataGridView.DataSource = Me.T担当者履歴BindingSource
        Me.T担当者履歴DataGridView.Location = New System.Drawing.Point(36, 88)
        Me.T担当者履歴DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T担当者履歴DataGridView.MultiSelect = False
        Me.T担当者履歴DataGridView.Name = "T担当者履歴DataGridView"
        Me.T担当者履歴DataGridView.RowHeadersWidth = 51
        Me.T担当者履歴DataGridView.RowTemplate.Height = 24
        Me.T担当者履歴DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T担当者履歴DataGridView.Size = New System.Drawing.Size(1135, 565)
        Me.T担当者履歴DataGridView.TabIndex = 0
        '
        '明細コードDataGridViewTextBoxColumn2
        '
        Me.明細コードDataGridViewTextBoxColumn2.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn2.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn2.Name = "明細コードDataGridViewTextBoxColumn2"
        Me.明細コードDataGridViewTextBoxColumn2.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn2.Width = 60
        '
        '年月日DataGridViewTextBoxColumn2
        '
        Me.年月日DataGridViewTextBoxColumn2.DataPropertyName = "年月日"
        Me.年月日DataGridViewTextBoxColumn2.HeaderText = "年月日"
        Me.年月日DataGridViewTextBoxColumn2.MaxInputLength = 10
        Me.年月日DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.年月日DataGridViewTextBoxColumn2.Name = "年月日DataGridViewTextBoxColumn2"
        Me.年月日DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.年月日DataGridViewTextBoxColumn2.Width = 125
        '
        '担当者コードDataGridViewTextBoxColumn2
        '
        Me.担当者コードDataGridViewTextBoxColumn2.DataPropertyName = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn2.HeaderText = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn2.MaxInputLength = 4
        Me.担当者コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.担当者コードDataGridViewTextBoxColumn2.Name = "担当者コードDataGridViewTextBoxColumn2"
        Me.担当者コードDataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.担当者コードDataGridViewTextBoxColumn2.Width = 125
        '
        '部署コードDataGridViewTextBoxColumn2
        '
        Me.部署コードDataGridViewTextBoxColumn2.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn2.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn2.MaxInputLength = 4
        Me.部署コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn2.Name = "部署コードDataGridViewTextBoxColumn2"
        Me.部署コードDataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.部署コードDataGridViewTextBoxColumn2.Width = 125
        '
        '役職コードDataGridViewTextBoxColumn2
        '
        Me.役職コードDataGridViewTextBoxColumn2.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn2.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn2.MaxInputLength = 4
        Me.役職コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.役職コードDataGridViewTextBoxColumn2.Name = "役職コードDataGridViewTextBoxColumn2"
        Me.役職コードDataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.役職コードDataGridViewTextBoxColumn2.Width = 125
        '
        '等級コードDataGridViewTextBoxColumn2
        '
        Me.等級コードDataGridViewTextBoxColumn2.DataPropertyName = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn2.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn2.MaxInputLength = 2
        Me.等級コードDataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.等級コードDataGridViewTextBoxColumn2.Name = "等級コードDataGridViewTextBoxColumn2"
        Me.等級コードDataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.等級コードDataGridViewTextBoxColumn2.Width = 125
        '
        '摘要DataGridViewTextBoxColumn2
        '
        Me.摘要DataGridViewTextBoxColumn2.DataPropertyName = "摘要"
        Me.摘要DataGridViewTextBoxColumn2.HeaderText = "摘要"
        Me.摘要DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.摘要DataGridViewTextBoxColumn2.Name = "摘要DataGridViewTextBoxColumn2"
        Me.摘要DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.摘要DataGridViewTextBoxColumn2.Width = 305
        '
        'T担当者履歴BindingSource
        '
        Me.T担当者履歴BindingSource.DataMember = "T担当者履歴"
        Me.T担当者履歴BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '履歴登録
        '
        Me.履歴登録.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.履歴登録.Controls.Add(Me.戻るButton3)
        Me.履歴登録.Controls.Add(Me.T担当者DataGridView)
        Me.履歴登録.Controls.Add(Me.T等級DataGridView)
        Me.履歴登録.Controls.Add(Me.T役職DataGridView)
        Me.履歴登録.Controls.Add(Me.T部署DataGridView)
        Me.履歴登録.Location = New System.Drawing.Point(4, 25)
        Me.履歴登録.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.履歴登録.Name = "履歴登録"
        Me.履歴登録.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.履歴登録.Size = New System.Drawing.Size(1213, 695)
        Me.履歴登録.TabIndex = 3
        Me.履歴登録.Text = "履歴登録"
        Me.履歴登録.UseVisualStyleBackColor = True
        '
        'T担当者DataGridView
        '
        Me.T担当者DataGridView.AllowUserToAddRows = False
        Me.T担当者DataGridView.AllowUserToDeleteRows = False
        Me.T担当者DataGridView.AutoGenerateColumns = False
        Me.T担当者DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T担当者DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.担当者コードDataGridViewTextBoxColumn3, Me.担当者名DataGridViewTextBoxColumn3})
        Me.T担当者DataGridView.DataSource = Me.T担当者BindingSource
        Me.T担当者DataGridView.Location = New System.Drawing.Point(36, 40)
        Me.T担当者DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T担当者DataGridView.MultiSelect = False
        Me.T担当者DataGridView.Name = "T担当者DataGridView"
        Me.T担当者DataGridView.ReadOnly = True
        Me.T担当者DataGridView.RowHeadersWidth = 51
        Me.T担当者DataGridView.RowTemplate.Height = 24
        Me.T担当者DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T担当者DataGridView.Size = New System.Drawing.Size(271, 612)
        Me.T担当者DataGridView.TabIndex = 3
        '
        '担当者コードDataGridViewTextBoxColumn3
        '
        Me.担当者コードDataGridViewTextBoxColumn3.DataPropertyName = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn3.HeaderText = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.担当者コードDataGridViewTextBoxColumn3.Name = "担当者コードDataGridViewTextBoxColumn3"
        Me.担当者コードDataGridViewTextBoxColumn3.ReadOnly = True
        Me.担当者コードDataGridViewTextBoxColumn3.Width = 60
        '
        '担当者名DataGridViewTextBoxColumn3
        '
        Me.担当者名DataGridViewTextBoxColumn3.DataPropertyName = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn3.HeaderText = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.担当者名DataGridViewTextBoxColumn3.Name = "担当者名DataGridViewTextBoxColumn3"
        Me.担当者名DataGridViewTextBoxColumn3.ReadOnly = True
        Me.担当者名DataGridViewTextBoxColumn3.Width = 125
        '
        'T等級DataGridView
        '
        Me.T等級DataGridView.AllowUserToAddRows = False
        Me.T等級DataGridView.AllowUserToDeleteRows = False
        Me.T等級DataGridView.AutoGenerateColumns = False
        Me.T等級DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T等級DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.等級コードDataGridViewTextBoxColumn3, Me.等級名DataGridViewTextBoxColumn3})
        Me.T等級DataGridView.DataSource = Me.T等級BindingSource
        Me.T等級DataGridView.Location = New System.Drawing.Point(901, 40)
        Me.T等級DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T等級DataGridView.MultiSelect = False
        Me.T等級DataGridView.Name = "T等級DataGridView"
        Me.T等級DataGridView.ReadOnly = True
        Me.T等級DataGridView.RowHeadersWidth = 51
        Me.T等級DataGridView.RowTemplate.Height = 24
        Me.T等級DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T等級DataGridView.Size = New System.Drawing.Size(271, 612)
        Me.T等級DataGridView.TabIndex = 2
        '
        '等級コードDataGridViewTextBoxColumn3
        '
        Me.等級コードDataGridViewTextBoxColumn3.DataPropertyName = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn3.HeaderText = "等級コード"
        Me.等級コードDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.等級コードDataGridViewTextBoxColumn3.Name = "等級コードDataGridViewTextBoxColumn3"
        Me.等級コードDataGridViewTextBoxColumn3.ReadOnly = True
        Me.等級コードDataGridViewTextBoxColumn3.Width = 60
        '
        '等級名DataGridViewTextBoxColumn3
        '
        Me.等級名DataGridViewTextBoxColumn3.DataPropertyName = "等級名"
        Me.等級名DataGridViewTextBoxColumn3.HeaderText = "等級名"
        Me.等級名DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.等級名DataGridViewTextBoxColumn3.Name = "等級名DataGridViewTextBoxColumn3"
        Me.等級名DataGridViewTextBoxColumn3.ReadOnly = True
        Me.等級名DataGridViewTextBoxColumn3.Width = 125
        '
        'T等級BindingSource
        '
        Me.T等級BindingSource.DataMember = "T等級"
        Me.T等級BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T役職DataGridView
        '
        Me.T役職DataGridView.AllowUserToAddRows = False
        Me.T役職DataGridView.AllowUserToDeleteRows = False
        Me.T役職DataGridView.AutoGenerateColumns = False
        Me.T役職DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T役職DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.役職コードDataGridViewTextBoxColumn3, Me.役職名DataGridViewTextBoxColumn3})
        Me.T役職DataGridView.DataSource = Me.T役職BindingSource
        Me.T役職DataGridView.Location = New System.Drawing.Point(612, 40)
        Me.T役職DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T役職DataGridView.MultiSelect = False
        Me.T役職DataGridView.Name = "T役職DataGridView"
        Me.T役職DataGridView.ReadOnly = True
        Me.T役職DataGridView.RowHeadersWidth = 51
        Me.T役職DataGridView.RowTemplate.Height = 24
        Me.T役職DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T役職DataGridView.Size = New System.Drawing.Size(271, 612)
        Me.T役職DataGridView.TabIndex = 1
        '
        '役職コードDataGridViewTextBoxColumn3
        '
        Me.役職コードDataGridViewTextBoxColumn3.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn3.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.役職コードDataGridViewTextBoxColumn3.Name = "役職コードDataGridViewTextBoxColumn3"
        Me.役職コードDataGridViewTextBoxColumn3.ReadOnly = True
        Me.役職コードDataGridViewTextBoxColumn3.Width = 60
        '
        '役職名DataGridViewTextBoxColumn3
        '
        Me.役職名DataGridViewTextBoxColumn3.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn3.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.役職名DataGridViewTextBoxColumn3.Name = "役職名DataGridViewTextBoxColumn3"
        Me.役職名DataGridViewTextBoxColumn3.ReadOnly = True
        Me.役職名DataGridViewTextBoxColumn3.Width = 125
        '
        'T役職BindingSource
        '
        Me.T役職BindingSource.DataMember = "T役職"
        Me.T役職BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T部署DataGridView
        '
        Me.T部署DataGridView.AllowUserToAddRows = False
        Me.T部署DataGridView.AllowUserToDeleteRows = False
        Me.T部署DataGridView.AutoGenerateColumns = False
        Me.T部署DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T部署DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.部署コードDataGridViewTextBoxColumn3, Me.部署名DataGridViewTextBoxColumn3})
        Me.T部署DataGridView.DataSource = Me.T部署BindingSource
        Me.T部署DataGridView.Location = New System.Drawing.Point(324, 40)
        Me.T部署DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T部署DataGridView.MultiSelect = False
        Me.T部署DataGridView.Name = "T部署DataGridView"
        Me.T部署DataGridView.ReadOnly = True
        Me.T部署DataGridView.RowHeadersWidth = 51
        Me.T部署DataGridView.RowTemplate.Height = 24
        Me.T部署DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T部署DataGridView.Size = New System.Drawing.Size(271, 612)
        Me.T部署DataGridView.TabIndex = 0
        '
        '部署コードDataGridViewTextBoxColumn3
        '
        Me.部署コードDataGridViewTextBoxColumn3.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn3.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.部署コードDataGridViewTextBoxColumn3.Name = "部署コードDataGridViewTextBoxColumn3"
        Me.部署コードDataGridViewTextBoxColumn3.ReadOnly = True
        Me.部署コードDataGridViewTextBoxColumn3.Width = 60
        '
        '部署名DataGridViewTextBoxColumn3
        '
        Me.部署名DataGridViewTextBoxColumn3.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn3.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.部署名DataGridViewTextBoxColumn3.Name = "部署名DataGridViewTextBoxColumn3"
        Me.部署名DataGridViewTextBoxColumn3.ReadOnly = True
        Me.部署名DataGridViewTextBoxColumn3.Width = 125
        '
        'T部署BindingSource
        '
        Me.T部署BindingSource.DataMember = "T部署"
        Me.T部署BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '最終コードTextBox
        '
        Me.最終コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者最終コードBindingSource, "AS担当者コードの最大", True))
        Me.最終コードTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.最終コードTextBox.Location = New System.Drawing.Point(309, 68)
        Me.最終コードTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.最終コードTextBox.Name = "最終コードTextBox"
        Me.最終コードTextBox.Size = New System.Drawing.Size(70, 22)
        Me.最終コードTextBox.TabIndex = 762
        '
        'Q担当者最終コードBindingSource
        '
        Me.Q担当者最終コードBindingSource.DataMember = "Q担当者最終コード"
        Me.Q担当者最終コードBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '担当者件数TextBox
        '
        Me.担当者件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者件数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者件数BindingSource, "AS担当者コードのカウント", True))
        Me.担当者件数TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者件数TextBox.Location = New System.Drawing.Point(387, 68)
        Me.担当者件数TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者件数TextBox.Name = "担当者件数TextBox"
        Me.担当者件数TextBox.Size = New System.Drawing.Size(47, 22)
        Me.担当者件数TextBox.TabIndex = 761
        '
        'Q担当者件数BindingSource
        '
        Me.Q担当者件数BindingSource.DataMember = "Q担当者件数"
        Me.Q担当者件数BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "shStnCode"
        Me.DataGridViewTextBoxColumn8.HeaderText = "shStnCode"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "sStnName2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "sStnName2"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 170
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "shGinCode"
        Me.DataGridViewTextBoxColumn11.HeaderText = "shGinCode"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 70
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "sGinName2"
        Me.DataGridViewTextBoxColumn12.HeaderText = "sGinName2"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 170
        '
        'T担当者BindingNavigator
        '
        Me.T担当者BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T担当者BindingNavigator.BindingSource = Me.T担当者BindingSource
        Me.T担当者BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T担当者BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T担当者BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T担当者BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T担当者BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSaveItem, Me.データDToolStripMenuItem})
        Me.T担当者BindingNavigator.Location = New System.Drawing.Point(0, 880)
        Me.T担当者BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T担当者BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T担当者BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T担当者BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T担当者BindingNavigator.Name = "T担当者BindingNavigator"
        Me.T担当者BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T担当者BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T担当者BindingNavigator.TabIndex = 763
        Me.T担当者BindingNavigator.Text = "BindingNavigator1"
        Me.T担当者BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(49, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorSaveItem.Text = "データの保存"
        '
        'データDToolStripMenuItem
        '
        Me.データDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstMenuItem, Me.MovePrevMenuItem, Me.MoveNextMenuItem, Me.MoveLastMenuItem, Me.ToolStripSeparator1, Me.NewMenuItem, Me.DeleteMenuItem, Me.SaveMenuItem, Me.ToolStripSeparator2, Me.BackMenuItem})
        Me.データDToolStripMenuItem.Name = "データDToolStripMenuItem"
        Me.データDToolStripMenuItem.Size = New System.Drawing.Size(77, 27)
        Me.データDToolStripMenuItem.Text = "データ(&D)"
        '
        'MoveFirstMenuItem
        '
        Me.MoveFirstMenuItem.Name = "MoveFirstMenuItem"
        Me.MoveFirstMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.MoveFirstMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.MoveFirstMenuItem.Text = "最初に移動(&F)"
        '
        'MovePrevMenuItem
        '
        Me.MovePrevMenuItem.Name = "MovePrevMenuItem"
        Me.MovePrevMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.MovePrevMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.MovePrevMenuItem.Text = "前に戻る(&P)"
        '
        'MoveNextMenuItem
        '
        Me.MoveNextMenuItem.Name = "MoveNextMenuItem"
        Me.MoveNextMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.MoveNextMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.MoveNextMenuItem.Text = "次に移動(&N)"
        '
        'MoveLastMenuItem
        '
        Me.MoveLastMenuItem.Name = "MoveLastMenuItem"
        Me.MoveLastMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.MoveLastMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.MoveLastMenuItem.Text = "最後に移動(&L)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(247, 6)
        '
        'NewMenuItem
        '
        Me.NewMenuItem.Name = "NewMenuItem"
        Me.NewMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.NewMenuItem.Text = "新規追加(&A)"
        Me.NewMenuItem.Visible = False
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "DeleteMenuItem"
        Me.DeleteMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.DeleteMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.DeleteMenuItem.Text = "削除(&D)"
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Name = "SaveMenuItem"
        Me.SaveMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.SaveMenuItem.Text = "データの保存(&U)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(247, 6)
        '
        'BackMenuItem
        '
        Me.BackMenuItem.Name = "BackMenuItem"
        Me.BackMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.BackMenuItem.Size = New System.Drawing.Size(250, 26)
        Me.BackMenuItem.Text = "メニューに戻る(&M)"
        '
        '部署情報LinkLabel
        '
        Me.部署情報LinkLabel.AutoSize = True
        Me.部署情報LinkLabel.Location = New System.Drawing.Point(1025, 86)
        Me.部署情報LinkLabel.Name = "部署情報LinkLabel"
        Me.部署情報LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.部署情報LinkLabel.TabIndex = 788
        Me.部署情報LinkLabel.TabStop = True
        Me.部署情報LinkLabel.Text = "部署情報"
        '
        '等級情報LinkLabel
        '
        Me.等級情報LinkLabel.AutoSize = True
        Me.等級情報LinkLabel.Location = New System.Drawing.Point(1171, 86)
        Me.等級情報LinkLabel.Name = "等級情報LinkLabel"
        Me.等級情報LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.等級情報LinkLabel.TabIndex = 787
        Me.等級情報LinkLabel.TabStop = True
        Me.等級情報LinkLabel.Text = "等級情報"
        '
        '役職情報LinkLabel
        '
        Me.役職情報LinkLabel.AutoSize = True
        Me.役職情報LinkLabel.Location = New System.Drawing.Point(1099, 86)
        Me.役職情報LinkLabel.Name = "役職情報LinkLabel"
        Me.役職情報LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.役職情報LinkLabel.TabIndex = 786
        Me.役職情報LinkLabel.TabStop = True
        Me.役職情報LinkLabel.Text = "役職情報"
        '
        '__街の不動産屋さん_SQLDataSet1
        '
        Me.__街の不動産屋さん_SQLDataSet1.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T担当者TableAdapter
        '
        Me.T担当者TableAdapter.ClearBeforeFill = True
        '
        'Q担当者コンボボックスTableAdapter
        '
        Me.Q担当者コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'T担当者履歴TableAdapter
        '
        Me.T担当者履歴TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.GINKOUTableAdapter = Nothing
        Me.TableAdapterManager.SITENTableAdapter = Nothing
        Me.TableAdapterManager.TセキュリティTableAdapter = Nothing
        Me.TableAdapterManager.Tその他コンボTableAdapter = Nothing
        Me.TableAdapterManager.Tテーブル名TableAdapter = Nothing
        Me.TableAdapterManager.T予定表TableAdapter = Nothing
        Me.TableAdapterManager.T会社情報TableAdapter = Nothing
        Me.TableAdapterManager.T保証人TableAdapter = Nothing
        Me.TableAdapterManager.T修理TableAdapter = Nothing
        Me.TableAdapterManager.T借主TableAdapter = Nothing
        Me.TableAdapterManager.T入居者TableAdapter = Nothing
        Me.TableAdapterManager.T市区町村TableAdapter = Nothing
        Me.TableAdapterManager.T役職TableAdapter = Nothing
        Me.TableAdapterManager.T手紙文TableAdapter = Nothing
        Me.TableAdapterManager.T抽出TableAdapter = Nothing
        Me.TableAdapterManager.T担当者TableAdapter = Me.T担当者TableAdapter
        Me.TableAdapterManager.T担当者履歴TableAdapter = Me.T担当者履歴TableAdapter
        Me.TableAdapterManager.T損害保険TableAdapter = Nothing
        Me.TableAdapterManager.T支払TableAdapter = Nothing
        Me.TableAdapterManager.T構造TableAdapter = Nothing
        Me.TableAdapterManager.T物件台帳TableAdapter = Nothing
        Me.TableAdapterManager.T物件情報TableAdapter = Nothing
        Me.TableAdapterManager.T等級TableAdapter = Nothing
        Me.TableAdapterManager.T管理TableAdapter = Nothing
        Me.TableAdapterManager.T設備項目TableAdapter = Nothing
        Me.TableAdapterManager.T貸主TableAdapter = Nothing
        Me.TableAdapterManager.T賃貸履歴TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T部署TableAdapter = Nothing
        Me.TableAdapterManager.T都道府県TableAdapter = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T間取りTableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Q担当者件数TableAdapter
        '
        Me.Q担当者件数TableAdapter.ClearBeforeFill = True
        '
        'Q担当者最終コードTableAdapter
        '
        Me.Q担当者最終コードTableAdapter.ClearBeforeFill = True
        '
        'QGINKOUコンボボックスTableAdapter
        '
        Me.QGINKOUコンボボックスTableAdapter.ClearBeforeFill = True
        '
        'QSITENコンボボックスTableAdapter
        '
        Me.QSITENコンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q支店抽出TableAdapter
        '
        Me.Q支店抽出TableAdapter.ClearBeforeFill = True
        '
        'Q銀行抽出TableAdapter
        '
        Me.Q銀行抽出TableAdapter.ClearBeforeFill = True
        '
        'Q担当者抽出TableAdapter
        '
        Me.Q担当者抽出TableAdapter.ClearBeforeFill = True
        '
        'Q部署BindingSource
        '
        Me.Q部署BindingSource.DataMember = "Q部署"
        Me.Q部署BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q部署TableAdapter
        '
        Me.Q部署TableAdapter.ClearBeforeFill = True
        '
        'T部署TableAdapter
        '
        Me.T部署TableAdapter.ClearBeforeFill = True
        '
        'T役職TableAdapter
        '
        Me.T役職TableAdapter.ClearBeforeFill = True
        '
        'T等級TableAdapter
        '
        Me.T等級TableAdapter.ClearBeforeFill = True
        '
        'Q担当者履歴明細コード最終値TableAdapter
        '
        Me.Q担当者履歴明細コード最終値TableAdapter.ClearBeforeFill = True
        '
        '本日曜日TextBox
        '
        Me.本日曜日TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.本日曜日TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日曜日TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日曜日TextBox.Location = New System.Drawing.Point(1179, 2)
        Me.本日曜日TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.本日曜日TextBox.Multiline = True
        Me.本日曜日TextBox.Name = "本日曜日TextBox"
        Me.本日曜日TextBox.Size = New System.Drawing.Size(60, 15)
        Me.本日曜日TextBox.TabIndex = 792
        Me.本日曜日TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '本日日付TextBox
        '
        Me.本日日付TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.本日日付TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日日付TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日日付TextBox.Location = New System.Drawing.Point(1043, 2)
        Me.本日日付TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.本日日付TextBox.Name = "本日日付TextBox"
        Me.本日日付TextBox.Size = New System.Drawing.Size(115, 15)
        Me.本日日付TextBox.TabIndex = 790
        Me.本日日付TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '検索Button2
        '
        Me.検索Button2.Location = New System.Drawing.Point(492, 23)
        Me.検索Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.検索Button2.Name = "検索Button2"
        Me.検索Button2.Size = New System.Drawing.Size(91, 30)
        Me.検索Button2.TabIndex = 803
        Me.検索Button2.Text = "検索"
        Me.検索Button2.UseVisualStyleBackColor = True
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'T抽出BindingSource
        '
        Me.T抽出BindingSource.DataMember = "T抽出"
        Me.T抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T抽出TableAdapter
        '
        Me.T抽出TableAdapter.ClearBeforeFill = True
        '
        '担当者コードTextBox2
        '
        Me.担当者コードTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.担当者コードTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "コード抽出", True))
        Me.担当者コードTextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.担当者コードTextBox2.Location = New System.Drawing.Point(12, 68)
        Me.担当者コードTextBox2.Name = "担当者コードTextBox2"
        Me.担当者コードTextBox2.Size = New System.Drawing.Size(0, 22)
        Me.担当者コードTextBox2.TabIndex = 808
        '
        'キャプションLabel2
        '
        Me.キャプションLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.キャプションLabel2.ForeColor = System.Drawing.Color.Black
        Me.キャプションLabel2.Location = New System.Drawing.Point(29, 70)
        Me.キャプションLabel2.Name = "キャプションLabel2"
        Me.キャプションLabel2.Size = New System.Drawing.Size(197, 15)
        Me.キャプションLabel2.TabIndex = 809
        '
        'Q担当者履歴TableAdapter
        '
        Me.Q担当者履歴TableAdapter.ClearBeforeFill = True
        '
        'Q担当者履歴BindingNavigator
        '
        Me.Q担当者履歴BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem1
        Me.Q担当者履歴BindingNavigator.BindingSource = Me.Q担当者履歴BindingSource
        Me.Q担当者履歴BindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.Q担当者履歴BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem1
        Me.Q担当者履歴BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q担当者履歴BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q担当者履歴BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.BindingNavigatorAddNewItem1, Me.BindingNavigatorDeleteItem1, Me.T担当者履歴BindingNavigatorSaveItem})
        Me.Q担当者履歴BindingNavigator.Location = New System.Drawing.Point(0, 880)
        Me.Q担当者履歴BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.Q担当者履歴BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.Q担当者履歴BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.Q担当者履歴BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.Q担当者履歴BindingNavigator.Name = "Q担当者履歴BindingNavigator"
        Me.Q担当者履歴BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.Q担当者履歴BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q担当者履歴BindingNavigator.TabIndex = 810
        Me.Q担当者履歴BindingNavigator.Text = "BindingNavigator1"
        Me.Q担当者履歴BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem1
        '
        Me.BindingNavigatorAddNewItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem1.Image = CType(resources.GetObject("BindingNavigatorAddNewItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem1.Name = "BindingNavigatorAddNewItem1"
        Me.BindingNavigatorAddNewItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem1.Text = "新規追加"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem1
        '
        Me.BindingNavigatorDeleteItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem1.Image = CType(resources.GetObject("BindingNavigatorDeleteItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem1.Name = "BindingNavigatorDeleteItem1"
        Me.BindingNavigatorDeleteItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorDeleteItem1.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveFirstItem1.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMovePreviousItem1.Text = "前に戻る"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(49, 27)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "現在の場所"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveNextItem1.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorMoveLastItem1.Text = "最後に移動"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        'T担当者履歴BindingNavigatorSaveItem
        '
        Me.T担当者履歴BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T担当者履歴BindingNavigatorSaveItem.Image = CType(resources.GetObject("T担当者履歴BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T担当者履歴BindingNavigatorSaveItem.Name = "T担当者履歴BindingNavigatorSaveItem"
        Me.T担当者履歴BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T担当者履歴BindingNavigatorSaveItem.Text = "データの保存"
        '
        '担当者情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 907)
        Me.Controls.Add(Me.Q担当者履歴BindingNavigator)
        Me.Controls.Add(Me.キャプションLabel2)
        Me.Controls.Add(Me.担当者コードTextBox2)
        Me.Controls.Add(Me.本日曜日TextBox)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(Me.部署情報LinkLabel)
        Me.Controls.Add(Me.等級情報LinkLabel)
        Me.Controls.Add(Me.役職情報LinkLabel)
        Me.Controls.Add(Me.最終コードTextBox)
        Me.Controls.Add(件Label)
        Me.Controls.Add(Me.担当者件数TextBox)
        Me.Controls.Add(最終コードLabel)
        Me.Controls.Add(Me.タブインデックス)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.一覧表Button)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.検索Button)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.最後へButton)
        Me.Controls.Add(Me.次へButton)
        Me.Controls.Add(Me.前へButton)
        Me.Controls.Add(Me.最初へButton)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.検索Button2)
        Me.Controls.Add(Me.T担当者BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "担当者情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "担当者情報"
        CType(Me.T担当者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者履歴明細コード最終値BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.タブインデックス.ResumeLayout(False)
        Me.担当者.ResumeLayout(False)
        Me.担当者.PerformLayout()
        CType(Me.Q担当者抽出DataGridViewBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q担当者抽出DataGridViewBindingNavigator.ResumeLayout(False)
        Me.Q担当者抽出DataGridViewBindingNavigator.PerformLayout()
        CType(Me.Q担当者抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.担当者抽出ToolStrip.ResumeLayout(False)
        Me.担当者抽出ToolStrip.PerformLayout()
        CType(Me.QSITENコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QGINKOUコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.担当者抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.銀行.ResumeLayout(False)
        Me.銀行.PerformLayout()
        Me.支店抽出ToolStrip.ResumeLayout(False)
        Me.支店抽出ToolStrip.PerformLayout()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.銀行抽出ToolStrip.ResumeLayout(False)
        Me.銀行抽出ToolStrip.PerformLayout()
        Me.担当者履歴.ResumeLayout(False)
        Me.担当者履歴.PerformLayout()
        CType(Me.Q担当者履歴DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者履歴BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T担当者履歴DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T担当者履歴BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.履歴登録.ResumeLayout(False)
        CType(Me.T担当者DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T等級DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T等級BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T役職DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T役職BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者最終コードBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T担当者BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T担当者BindingNavigator.ResumeLayout(False)
        Me.T担当者BindingNavigator.PerformLayout()
        CType(Me.__街の不動産屋さん_SQLDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q部署BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者履歴BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q担当者履歴BindingNavigator.ResumeLayout(False)
        Me.Q担当者履歴BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
