Partial Class 貸主情報
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 件Label As System.Windows.Forms.Label
        Dim 最終コードLabel As System.Windows.Forms.Label
        Dim 貸主摘要Label As System.Windows.Forms.Label
        Dim 貸主口座名義Label As System.Windows.Forms.Label
        Dim 貸主口座番号Label As System.Windows.Forms.Label
        Dim 貸主口座種別Label As System.Windows.Forms.Label
        Dim 貸主銀行支店名Label As System.Windows.Forms.Label
        Dim 貸主銀行名Label As System.Windows.Forms.Label
        Dim 貸主担当者Label As System.Windows.Forms.Label
        Dim 貸主ＭａｉｌLabel As System.Windows.Forms.Label
        Dim 貸主ＦＡＸ番号Label As System.Windows.Forms.Label
        Dim 貸主電話番号２Label As System.Windows.Forms.Label
        Dim 貸主電話番号１Label As System.Windows.Forms.Label
        Dim 貸主住所２Label As System.Windows.Forms.Label
        Dim 貸主住所１Label As System.Windows.Forms.Label
        Dim 貸主郵便番号Label As System.Windows.Forms.Label
        Dim 貸主敬称Label As System.Windows.Forms.Label
        Dim 貸主フリガナLabel As System.Windows.Forms.Label
        Dim 貸主名Label As System.Windows.Forms.Label
        Dim 貸主コードLabel As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 貸主名Label2 As System.Windows.Forms.Label
        Dim 貸主コードLabel2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(貸主情報))
        Me.T貸主BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.T貸主BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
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
        Me.T貸主BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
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
        Me.キャプションLabel = New System.Windows.Forms.Label()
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
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.一覧表Button = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.検索Button2 = New System.Windows.Forms.Button()
        Me.貸主コードComboBox = New System.Windows.Forms.ComboBox()
        Me.Q貸主コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.送信Button = New System.Windows.Forms.Button()
        Me.貸主住所１TextBox = New System.Windows.Forms.TextBox()
        Me.支払明細印刷Button = New System.Windows.Forms.Button()
        Me.戻るButton2 = New System.Windows.Forms.Button()
        Me.検索Button3 = New System.Windows.Forms.Button()
        Me.戻るButton3 = New System.Windows.Forms.Button()
        Me.最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.貸主件数TextBox = New System.Windows.Forms.TextBox()
        Me.本日曜日TextBox = New System.Windows.Forms.TextBox()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.銀行 = New System.Windows.Forms.TabPage()
        Me.インポートButton = New System.Windows.Forms.Button()
        Me.一括削除Button = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.支店抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.支店コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.支店コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.支店抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.支店名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.銀行支店コード代入用ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.銀行コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.銀行名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.銀行一覧LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.支店コード代入用TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行支店コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行支店名TextBox2 = New System.Windows.Forms.TextBox()
        Me.銀行コードTextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox2 = New System.Windows.Forms.TextBox()
        Me.GINKOUコンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.ShGinCodeDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGinName1DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGinName2DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QGINKOUコンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.支店抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.ShStnCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SStnName2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SStnName1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShGinCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGinName2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGinName1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShGinshStnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q支店抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.貸主 = New System.Windows.Forms.TabPage()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.銀行名TextBox = New System.Windows.Forms.TextBox()
        Me.貸主担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.Q担当者コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.貸主名TextBox = New System.Windows.Forms.TextBox()
        Me.貸主フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.貸主郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.貸主住所２TextBox = New System.Windows.Forms.TextBox()
        Me.貸主電話番号１TextBox = New System.Windows.Forms.TextBox()
        Me.貸主電話番号２TextBox = New System.Windows.Forms.TextBox()
        Me.貸主ＦＡＸ番号TextBox = New System.Windows.Forms.TextBox()
        Me.貸主ＭａｉｌTextBox = New System.Windows.Forms.TextBox()
        Me.貸主口座番号TextBox = New System.Windows.Forms.TextBox()
        Me.貸主口座名義TextBox = New System.Windows.Forms.TextBox()
        Me.貸主摘要TextBox = New System.Windows.Forms.TextBox()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.市外局番LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.支店コードComboBox = New System.Windows.Forms.ComboBox()
        Me.QSITENコンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.銀行コードComboBox = New System.Windows.Forms.ComboBox()
        Me.郵便番号LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.貸主敬称ComboBox = New System.Windows.Forms.ComboBox()
        Me.貸主口座種別ComboBox = New System.Windows.Forms.ComboBox()
        Me.貸主担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.貸主抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q貸主抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.銀行支店コード代入用TextBox = New System.Windows.Forms.TextBox()
        Me.支店名TextBox = New System.Windows.Forms.TextBox()
        Me.支店名代入用TextBox = New System.Windows.Forms.TextBox()
        Me.貸主抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.貸主コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.貸主コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.貸主抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.貸主名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.支払明細 = New System.Windows.Forms.TabPage()
        Me.開くButton2 = New System.Windows.Forms.Button()
        Me.貸主コードTextBox2 = New System.Windows.Forms.TextBox()
        Me.貸主名TextBox2 = New System.Windows.Forms.TextBox()
        Me.Q支払抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.費目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.相殺日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q支払抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ支払費目BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T支払BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.T貸主TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T貸主TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q貸主コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主コンボボックスTableAdapter()
        Me.Q担当者コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter()
        Me.Q貸主件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q貸主件数TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主件数TableAdapter()
        Me.Q貸主最終コードBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q貸主最終コードTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主最終コードTableAdapter()
        Me.Q貸主抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主抽出TableAdapter()
        Me.Q支店抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支店抽出TableAdapter()
        Me.QGINKOUコンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QGINKOUコンボボックスTableAdapter()
        Me.QSITENコンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.QSITENコンボボックスTableAdapter()
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.T支払TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T支払TableAdapter()
        Me.Q物件抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件抽出TableAdapter()
        Me.Qコンボ支払費目TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ支払費目TableAdapter()
        Me.Q物件コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件コンボボックスTableAdapter()
        Me.Q支払抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支払抽出TableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.貸主コードTextBox3 = New System.Windows.Forms.TextBox()
        Me.キャプションLabel2 = New System.Windows.Forms.Label()
        件Label = New System.Windows.Forms.Label()
        最終コードLabel = New System.Windows.Forms.Label()
        貸主摘要Label = New System.Windows.Forms.Label()
        貸主口座名義Label = New System.Windows.Forms.Label()
        貸主口座番号Label = New System.Windows.Forms.Label()
        貸主口座種別Label = New System.Windows.Forms.Label()
        貸主銀行支店名Label = New System.Windows.Forms.Label()
        貸主銀行名Label = New System.Windows.Forms.Label()
        貸主担当者Label = New System.Windows.Forms.Label()
        貸主ＭａｉｌLabel = New System.Windows.Forms.Label()
        貸主ＦＡＸ番号Label = New System.Windows.Forms.Label()
        貸主電話番号２Label = New System.Windows.Forms.Label()
        貸主電話番号１Label = New System.Windows.Forms.Label()
        貸主住所２Label = New System.Windows.Forms.Label()
        貸主住所１Label = New System.Windows.Forms.Label()
        貸主郵便番号Label = New System.Windows.Forms.Label()
        貸主敬称Label = New System.Windows.Forms.Label()
        貸主フリガナLabel = New System.Windows.Forms.Label()
        貸主名Label = New System.Windows.Forms.Label()
        貸主コードLabel = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        貸主名Label2 = New System.Windows.Forms.Label()
        貸主コードLabel2 = New System.Windows.Forms.Label()
        CType(Me.T貸主BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T貸主BindingNavigator.SuspendLayout()
        CType(Me.T貸主BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q貸主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.銀行.SuspendLayout()
        Me.支店抽出ToolStrip.SuspendLayout()
        Me.銀行抽出ToolStrip.SuspendLayout()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QGINKOUコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.貸主.SuspendLayout()
        CType(Me.Q担当者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QSITENコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.貸主抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q貸主抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.貸主抽出ToolStrip.SuspendLayout()
        Me.タブインデックス.SuspendLayout()
        Me.支払明細.SuspendLayout()
        CType(Me.Q支払抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支払抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ支払費目BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T支払BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q貸主件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q貸主最終コードBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '件Label
        '
        件Label.AutoSize = True
        件Label.Location = New System.Drawing.Point(451, 70)
        件Label.Name = "件Label"
        件Label.Size = New System.Drawing.Size(22, 15)
        件Label.TabIndex = 578
        件Label.Text = "件"
        '
        '最終コードLabel
        '
        最終コードLabel.AutoSize = True
        最終コードLabel.Location = New System.Drawing.Point(232, 70)
        最終コードLabel.Name = "最終コードLabel"
        最終コードLabel.Size = New System.Drawing.Size(73, 15)
        最終コードLabel.TabIndex = 654
        最終コードLabel.Text = "最終コード:"
        '
        '貸主摘要Label
        '
        貸主摘要Label.AutoSize = True
        貸主摘要Label.Location = New System.Drawing.Point(692, 203)
        貸主摘要Label.Name = "貸主摘要Label"
        貸主摘要Label.Size = New System.Drawing.Size(70, 15)
        貸主摘要Label.TabIndex = 574
        貸主摘要Label.Text = "貸主摘要:"
        '
        '貸主口座名義Label
        '
        貸主口座名義Label.AutoSize = True
        貸主口座名義Label.Location = New System.Drawing.Point(662, 175)
        貸主口座名義Label.Name = "貸主口座名義Label"
        貸主口座名義Label.Size = New System.Drawing.Size(100, 15)
        貸主口座名義Label.TabIndex = 573
        貸主口座名義Label.Text = "貸主口座名義:"
        '
        '貸主口座番号Label
        '
        貸主口座番号Label.AutoSize = True
        貸主口座番号Label.Location = New System.Drawing.Point(662, 147)
        貸主口座番号Label.Name = "貸主口座番号Label"
        貸主口座番号Label.Size = New System.Drawing.Size(100, 15)
        貸主口座番号Label.TabIndex = 572
        貸主口座番号Label.Text = "貸主口座番号:"
        '
        '貸主口座種別Label
        '
        貸主口座種別Label.AutoSize = True
        貸主口座種別Label.Location = New System.Drawing.Point(662, 119)
        貸主口座種別Label.Name = "貸主口座種別Label"
        貸主口座種別Label.Size = New System.Drawing.Size(100, 15)
        貸主口座種別Label.TabIndex = 571
        貸主口座種別Label.Text = "貸主口座種別:"
        '
        '貸主銀行支店名Label
        '
        貸主銀行支店名Label.AutoSize = True
        貸主銀行支店名Label.Location = New System.Drawing.Point(647, 91)
        貸主銀行支店名Label.Name = "貸主銀行支店名Label"
        貸主銀行支店名Label.Size = New System.Drawing.Size(115, 15)
        貸主銀行支店名Label.TabIndex = 570
        貸主銀行支店名Label.Text = "貸主銀行支店名:"
        '
        '貸主銀行名Label
        '
        貸主銀行名Label.AutoSize = True
        貸主銀行名Label.Location = New System.Drawing.Point(677, 63)
        貸主銀行名Label.Name = "貸主銀行名Label"
        貸主銀行名Label.Size = New System.Drawing.Size(85, 15)
        貸主銀行名Label.TabIndex = 569
        貸主銀行名Label.Text = "貸主銀行名:"
        '
        '貸主担当者Label
        '
        貸主担当者Label.AutoSize = True
        貸主担当者Label.Location = New System.Drawing.Point(677, 35)
        貸主担当者Label.Name = "貸主担当者Label"
        貸主担当者Label.Size = New System.Drawing.Size(85, 15)
        貸主担当者Label.TabIndex = 568
        貸主担当者Label.Text = "貸主担当者:"
        '
        '貸主ＭａｉｌLabel
        '
        貸主ＭａｉｌLabel.AutoSize = True
        貸主ＭａｉｌLabel.Location = New System.Drawing.Point(203, 287)
        貸主ＭａｉｌLabel.Name = "貸主ＭａｉｌLabel"
        貸主ＭａｉｌLabel.Size = New System.Drawing.Size(71, 15)
        貸主ＭａｉｌLabel.TabIndex = 567
        貸主ＭａｉｌLabel.Text = "貸主Ｍａｉｌ:"
        '
        '貸主ＦＡＸ番号Label
        '
        貸主ＦＡＸ番号Label.AutoSize = True
        貸主ＦＡＸ番号Label.Location = New System.Drawing.Point(174, 259)
        貸主ＦＡＸ番号Label.Name = "貸主ＦＡＸ番号Label"
        貸主ＦＡＸ番号Label.Size = New System.Drawing.Size(100, 15)
        貸主ＦＡＸ番号Label.TabIndex = 566
        貸主ＦＡＸ番号Label.Text = "貸主ＦＡＸ番号:"
        '
        '貸主電話番号２Label
        '
        貸主電話番号２Label.AutoSize = True
        貸主電話番号２Label.Location = New System.Drawing.Point(144, 231)
        貸主電話番号２Label.Name = "貸主電話番号２Label"
        貸主電話番号２Label.Size = New System.Drawing.Size(130, 15)
        貸主電話番号２Label.TabIndex = 565
        貸主電話番号２Label.Text = "貸主携帯電話番号:"
        '
        '貸主電話番号１Label
        '
        貸主電話番号１Label.AutoSize = True
        貸主電話番号１Label.Location = New System.Drawing.Point(174, 203)
        貸主電話番号１Label.Name = "貸主電話番号１Label"
        貸主電話番号１Label.Size = New System.Drawing.Size(100, 15)
        貸主電話番号１Label.TabIndex = 562
        貸主電話番号１Label.Text = "貸主電話番号:"
        '
        '貸主住所２Label
        '
        貸主住所２Label.AutoSize = True
        貸主住所２Label.Location = New System.Drawing.Point(194, 175)
        貸主住所２Label.Name = "貸主住所２Label"
        貸主住所２Label.Size = New System.Drawing.Size(80, 15)
        貸主住所２Label.TabIndex = 560
        貸主住所２Label.Text = "貸主住所２:"
        '
        '貸主住所１Label
        '
        貸主住所１Label.AutoSize = True
        貸主住所１Label.Location = New System.Drawing.Point(194, 147)
        貸主住所１Label.Name = "貸主住所１Label"
        貸主住所１Label.Size = New System.Drawing.Size(80, 15)
        貸主住所１Label.TabIndex = 557
        貸主住所１Label.Text = "貸主住所１:"
        '
        '貸主郵便番号Label
        '
        貸主郵便番号Label.AutoSize = True
        貸主郵便番号Label.Location = New System.Drawing.Point(174, 119)
        貸主郵便番号Label.Name = "貸主郵便番号Label"
        貸主郵便番号Label.Size = New System.Drawing.Size(100, 15)
        貸主郵便番号Label.TabIndex = 554
        貸主郵便番号Label.Text = "貸主郵便番号:"
        '
        '貸主敬称Label
        '
        貸主敬称Label.AutoSize = True
        貸主敬称Label.Location = New System.Drawing.Point(463, 63)
        貸主敬称Label.Name = "貸主敬称Label"
        貸主敬称Label.Size = New System.Drawing.Size(40, 15)
        貸主敬称Label.TabIndex = 550
        貸主敬称Label.Text = "敬称:"
        '
        '貸主フリガナLabel
        '
        貸主フリガナLabel.AutoSize = True
        貸主フリガナLabel.Location = New System.Drawing.Point(191, 91)
        貸主フリガナLabel.Name = "貸主フリガナLabel"
        貸主フリガナLabel.Size = New System.Drawing.Size(83, 15)
        貸主フリガナLabel.TabIndex = 548
        貸主フリガナLabel.Text = "貸主フリガナ:"
        '
        '貸主名Label
        '
        貸主名Label.AutoSize = True
        貸主名Label.Location = New System.Drawing.Point(219, 63)
        貸主名Label.Name = "貸主名Label"
        貸主名Label.Size = New System.Drawing.Size(55, 15)
        貸主名Label.TabIndex = 544
        貸主名Label.Text = "貸主名:"
        '
        '貸主コードLabel
        '
        貸主コードLabel.AutoSize = True
        貸主コードLabel.Location = New System.Drawing.Point(201, 35)
        貸主コードLabel.Name = "貸主コードLabel"
        貸主コードLabel.Size = New System.Drawing.Size(73, 15)
        貸主コードLabel.TabIndex = 542
        貸主コードLabel.Text = "貸主コード:"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(828, 662)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 790
        入力日Label.Text = "入力日:"
        '
        '貸主名Label2
        '
        貸主名Label2.AutoSize = True
        貸主名Label2.Location = New System.Drawing.Point(187, 15)
        貸主名Label2.Name = "貸主名Label2"
        貸主名Label2.Size = New System.Drawing.Size(55, 15)
        貸主名Label2.TabIndex = 797
        貸主名Label2.Text = "貸主名:"
        '
        '貸主コードLabel2
        '
        貸主コードLabel2.AutoSize = True
        貸主コードLabel2.Location = New System.Drawing.Point(15, 15)
        貸主コードLabel2.Name = "貸主コードLabel2"
        貸主コードLabel2.Size = New System.Drawing.Size(73, 15)
        貸主コードLabel2.TabIndex = 799
        貸主コードLabel2.Text = "貸主コード:"
        '
        'T貸主BindingNavigator
        '
        Me.T貸主BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T貸主BindingNavigator.BindingSource = Me.T貸主BindingSource
        Me.T貸主BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T貸主BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T貸主BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T貸主BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T貸主BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T貸主BindingNavigatorSaveItem, Me.データDToolStripMenuItem})
        Me.T貸主BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T貸主BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T貸主BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T貸主BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T貸主BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T貸主BindingNavigator.Name = "T貸主BindingNavigator"
        Me.T貸主BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T貸主BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T貸主BindingNavigator.TabIndex = 0
        Me.T貸主BindingNavigator.Text = "BindingNavigator1"
        Me.T貸主BindingNavigator.Visible = False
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
        'T貸主BindingSource
        '
        Me.T貸主BindingSource.DataMember = "T貸主"
        Me.T貸主BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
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
        'T貸主BindingNavigatorSaveItem
        '
        Me.T貸主BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T貸主BindingNavigatorSaveItem.Image = CType(resources.GetObject("T貸主BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T貸主BindingNavigatorSaveItem.Name = "T貸主BindingNavigatorSaveItem"
        Me.T貸主BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T貸主BindingNavigatorSaveItem.Text = "データの保存"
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
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(509, 66)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 385
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(396, 23)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 538
        Me.削除Button.Text = "削除"
        Me.ToolTip.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.CausesValidation = False
        Me.検索Button.Location = New System.Drawing.Point(492, 23)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(90, 30)
        Me.検索Button.TabIndex = 537
        Me.検索Button.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button, "検索")
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.Location = New System.Drawing.Point(300, 23)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 536
        Me.変更Button.Text = "変更"
        Me.ToolTip.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.Location = New System.Drawing.Point(108, 23)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 535
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.Location = New System.Drawing.Point(204, 23)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 534
        Me.クリアButton.Text = "クリア"
        Me.ToolTip.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.Location = New System.Drawing.Point(876, 23)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(90, 30)
        Me.最後へButton.TabIndex = 533
        Me.最後へButton.Text = "最後へ"
        Me.ToolTip.SetToolTip(Me.最後へButton, "最後へ")
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.Location = New System.Drawing.Point(780, 23)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(90, 30)
        Me.次へButton.TabIndex = 532
        Me.次へButton.Text = "次へ"
        Me.ToolTip.SetToolTip(Me.次へButton, "次へ")
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '前へButton
        '
        Me.前へButton.Location = New System.Drawing.Point(684, 23)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(90, 30)
        Me.前へButton.TabIndex = 531
        Me.前へButton.Text = "前へ"
        Me.ToolTip.SetToolTip(Me.前へButton, "前へ")
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '最初へButton
        '
        Me.最初へButton.Location = New System.Drawing.Point(588, 23)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(90, 30)
        Me.最初へButton.TabIndex = 530
        Me.最初へButton.Text = "最初へ"
        Me.ToolTip.SetToolTip(Me.最初へButton, "最初へ")
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(12, 23)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 529
        Me.メニューButton.Text = "メニュー"
        Me.ToolTip.SetToolTip(Me.メニューButton, "メニュー")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(1164, 23)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 542
        Me.戻るButton.Text = "戻る"
        Me.ToolTip.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '一覧表Button
        '
        Me.一覧表Button.Location = New System.Drawing.Point(1068, 23)
        Me.一覧表Button.Name = "一覧表Button"
        Me.一覧表Button.Size = New System.Drawing.Size(90, 30)
        Me.一覧表Button.TabIndex = 541
        Me.一覧表Button.Text = "一覧表"
        Me.ToolTip.SetToolTip(Me.一覧表Button, "一覧表")
        Me.一覧表Button.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(972, 23)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 540
        Me.印刷Button.Text = "印刷"
        Me.ToolTip.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '検索Button2
        '
        Me.検索Button2.Location = New System.Drawing.Point(492, 23)
        Me.検索Button2.Name = "検索Button2"
        Me.検索Button2.Size = New System.Drawing.Size(90, 30)
        Me.検索Button2.TabIndex = 792
        Me.検索Button2.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button2, "検索")
        Me.検索Button2.UseVisualStyleBackColor = True
        '
        '貸主コードComboBox
        '
        Me.貸主コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主コード", True))
        Me.貸主コードComboBox.DataSource = Me.Q貸主コンボボックスBindingSource
        Me.貸主コードComboBox.DisplayMember = "貸主コード"
        Me.貸主コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.貸主コードComboBox.DropDownWidth = 200
        Me.貸主コードComboBox.FormattingEnabled = True
        Me.貸主コードComboBox.Location = New System.Drawing.Point(280, 31)
        Me.貸主コードComboBox.MaxDropDownItems = 32
        Me.貸主コードComboBox.MaxLength = 5
        Me.貸主コードComboBox.Name = "貸主コードComboBox"
        Me.貸主コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.貸主コードComboBox.TabIndex = 540
        Me.ToolTip.SetToolTip(Me.貸主コードComboBox, "５桁で入力してください。")
        Me.貸主コードComboBox.ValueMember = "貸主コード"
        '
        'Q貸主コンボボックスBindingSource
        '
        Me.Q貸主コンボボックスBindingSource.DataMember = "Q貸主コンボボックス"
        Me.Q貸主コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '送信Button
        '
        Me.送信Button.Location = New System.Drawing.Point(571, 284)
        Me.送信Button.Name = "送信Button"
        Me.送信Button.Size = New System.Drawing.Size(50, 24)
        Me.送信Button.TabIndex = 792
        Me.送信Button.Text = "送信"
        Me.ToolTip.SetToolTip(Me.送信Button, "送信")
        Me.送信Button.UseVisualStyleBackColor = True
        '
        '貸主住所１TextBox
        '
        Me.貸主住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主住所１", True))
        Me.貸主住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主住所１TextBox.Location = New System.Drawing.Point(280, 144)
        Me.貸主住所１TextBox.Name = "貸主住所１TextBox"
        Me.貸主住所１TextBox.Size = New System.Drawing.Size(285, 22)
        Me.貸主住所１TextBox.TabIndex = 546
        Me.ToolTip.SetToolTip(Me.貸主住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '支払明細印刷Button
        '
        Me.支払明細印刷Button.Location = New System.Drawing.Point(901, 12)
        Me.支払明細印刷Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.支払明細印刷Button.Name = "支払明細印刷Button"
        Me.支払明細印刷Button.Size = New System.Drawing.Size(91, 30)
        Me.支払明細印刷Button.TabIndex = 795
        Me.支払明細印刷Button.Text = "印刷"
        Me.ToolTip.SetToolTip(Me.支払明細印刷Button, "印刷")
        Me.支払明細印刷Button.UseVisualStyleBackColor = True
        '
        '戻るButton2
        '
        Me.戻るButton2.Location = New System.Drawing.Point(662, 9)
        Me.戻るButton2.Name = "戻るButton2"
        Me.戻るButton2.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton2.TabIndex = 778
        Me.戻るButton2.Text = "戻る"
        Me.ToolTip.SetToolTip(Me.戻るButton2, "戻る")
        Me.戻るButton2.UseVisualStyleBackColor = True
        '
        '検索Button3
        '
        Me.検索Button3.Location = New System.Drawing.Point(672, 329)
        Me.検索Button3.Name = "検索Button3"
        Me.検索Button3.Size = New System.Drawing.Size(90, 30)
        Me.検索Button3.TabIndex = 795
        Me.検索Button3.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button3, "検索")
        Me.検索Button3.UseVisualStyleBackColor = True
        Me.検索Button3.Visible = False
        '
        '戻るButton3
        '
        Me.戻るButton3.Location = New System.Drawing.Point(998, 12)
        Me.戻るButton3.Name = "戻るButton3"
        Me.戻るButton3.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton3.TabIndex = 907
        Me.戻るButton3.Text = "戻る"
        Me.ToolTip.SetToolTip(Me.戻るButton3, "戻る")
        Me.戻るButton3.UseVisualStyleBackColor = True
        '
        '最終コードTextBox
        '
        Me.最終コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.__街の不動産屋さん_SQLDataSet, "Q貸主最終コード.貸主コードの最大", True))
        Me.最終コードTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.最終コードTextBox.Location = New System.Drawing.Point(311, 68)
        Me.最終コードTextBox.Name = "最終コードTextBox"
        Me.最終コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.最終コードTextBox.TabIndex = 656
        '
        '貸主件数TextBox
        '
        Me.貸主件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主件数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.__街の不動産屋さん_SQLDataSet, "Q貸主件数.貸主コードのカウント", True))
        Me.貸主件数TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主件数TextBox.Location = New System.Drawing.Point(397, 68)
        Me.貸主件数TextBox.Name = "貸主件数TextBox"
        Me.貸主件数TextBox.Size = New System.Drawing.Size(48, 22)
        Me.貸主件数TextBox.TabIndex = 655
        '
        '本日曜日TextBox
        '
        Me.本日曜日TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.本日曜日TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日曜日TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日曜日TextBox.Location = New System.Drawing.Point(1178, 2)
        Me.本日曜日TextBox.Multiline = True
        Me.本日曜日TextBox.Name = "本日曜日TextBox"
        Me.本日曜日TextBox.Size = New System.Drawing.Size(60, 15)
        Me.本日曜日TextBox.TabIndex = 795
        Me.本日曜日TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '本日日付TextBox
        '
        Me.本日日付TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.本日日付TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日日付TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日日付TextBox.Location = New System.Drawing.Point(1043, 2)
        Me.本日日付TextBox.Name = "本日日付TextBox"
        Me.本日日付TextBox.Size = New System.Drawing.Size(115, 15)
        Me.本日日付TextBox.TabIndex = 793
        Me.本日日付TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '銀行
        '
        Me.銀行.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.銀行.Controls.Add(Me.インポートButton)
        Me.銀行.Controls.Add(Me.一括削除Button)
        Me.銀行.Controls.Add(Me.Button2)
        Me.銀行.Controls.Add(Me.戻るButton2)
        Me.銀行.Controls.Add(Me.支店抽出ToolStrip)
        Me.銀行.Controls.Add(Me.銀行抽出ToolStrip)
        Me.銀行.Controls.Add(Me.銀行一覧LinkLabel)
        Me.銀行.Controls.Add(Me.支店コード代入用TextBox2)
        Me.銀行.Controls.Add(Me.銀行支店コードTextBox)
        Me.銀行.Controls.Add(Me.銀行支店名TextBox2)
        Me.銀行.Controls.Add(Me.銀行コードTextBox)
        Me.銀行.Controls.Add(Me.銀行名TextBox2)
        Me.銀行.Controls.Add(Me.GINKOUコンボボックスDataGridView)
        Me.銀行.Controls.Add(Me.支店抽出DataGridView)
        Me.銀行.Location = New System.Drawing.Point(4, 25)
        Me.銀行.Name = "銀行"
        Me.銀行.Padding = New System.Windows.Forms.Padding(3)
        Me.銀行.Size = New System.Drawing.Size(1213, 695)
        Me.銀行.TabIndex = 1
        Me.銀行.Text = "銀行"
        Me.銀行.UseVisualStyleBackColor = True
        '
        'インポートButton
        '
        Me.インポートButton.ForeColor = System.Drawing.Color.Red
        Me.インポートButton.Location = New System.Drawing.Point(566, 9)
        Me.インポートButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.インポートButton.Name = "インポートButton"
        Me.インポートButton.Size = New System.Drawing.Size(90, 30)
        Me.インポートButton.TabIndex = 1186
        Me.インポートButton.Text = "インポート"
        Me.インポートButton.UseVisualStyleBackColor = True
        '
        '一括削除Button
        '
        Me.一括削除Button.ForeColor = System.Drawing.Color.Red
        Me.一括削除Button.Location = New System.Drawing.Point(470, 9)
        Me.一括削除Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.一括削除Button.Name = "一括削除Button"
        Me.一括削除Button.Size = New System.Drawing.Size(90, 30)
        Me.一括削除Button.TabIndex = 1185
        Me.一括削除Button.Text = "一括削除"
        Me.一括削除Button.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(470, 9)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 30)
        Me.Button2.TabIndex = 1187
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        '支店抽出ToolStrip
        '
        Me.支店抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.支店抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.支店抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.支店コードToolStripLabel, Me.支店コードToolStripTextBox, Me.支店抽出ToolStripButton, Me.支店名ToolStripTextBox, Me.ToolStripLabel2, Me.銀行支店コード代入用ToolStripTextBox})
        Me.支店抽出ToolStrip.Location = New System.Drawing.Point(3, 657)
        Me.支店抽出ToolStrip.Name = "支店抽出ToolStrip"
        Me.支店抽出ToolStrip.Size = New System.Drawing.Size(1203, 31)
        Me.支店抽出ToolStrip.TabIndex = 775
        Me.支店抽出ToolStrip.Text = "支店抽出"
        Me.支店抽出ToolStrip.Visible = False
        '
        '支店コードToolStripLabel
        '
        Me.支店コードToolStripLabel.Name = "支店コードToolStripLabel"
        Me.支店コードToolStripLabel.Size = New System.Drawing.Size(73, 28)
        Me.支店コードToolStripLabel.Text = "支店コード:"
        '
        '支店コードToolStripTextBox
        '
        Me.支店コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.支店コードToolStripTextBox.Name = "支店コードToolStripTextBox"
        Me.支店コードToolStripTextBox.Size = New System.Drawing.Size(100, 31)
        '
        '支店抽出ToolStripButton
        '
        Me.支店抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.支店抽出ToolStripButton.Name = "支店抽出ToolStripButton"
        Me.支店抽出ToolStripButton.Size = New System.Drawing.Size(43, 28)
        Me.支店抽出ToolStripButton.Text = "検索"
        '
        '支店名ToolStripTextBox
        '
        Me.支店名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.支店名ToolStripTextBox.Name = "支店名ToolStripTextBox"
        Me.支店名ToolStripTextBox.Size = New System.Drawing.Size(150, 31)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(148, 28)
        Me.ToolStripLabel2.Text = "銀行支店コード代入用:"
        '
        '銀行支店コード代入用ToolStripTextBox
        '
        Me.銀行支店コード代入用ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.銀行支店コード代入用ToolStripTextBox.Name = "銀行支店コード代入用ToolStripTextBox"
        Me.銀行支店コード代入用ToolStripTextBox.Size = New System.Drawing.Size(100, 31)
        '
        '銀行抽出ToolStrip
        '
        Me.銀行抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.銀行抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.銀行抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.銀行コードToolStripTextBox, Me.銀行抽出ToolStripButton, Me.銀行名ToolStripTextBox})
        Me.銀行抽出ToolStrip.Location = New System.Drawing.Point(3, 661)
        Me.銀行抽出ToolStrip.Name = "銀行抽出ToolStrip"
        Me.銀行抽出ToolStrip.Size = New System.Drawing.Size(1203, 27)
        Me.銀行抽出ToolStrip.TabIndex = 776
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
        Me.銀行コードToolStripTextBox.Size = New System.Drawing.Size(100, 27)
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
        '銀行一覧LinkLabel
        '
        Me.銀行一覧LinkLabel.AutoSize = True
        Me.銀行一覧LinkLabel.Location = New System.Drawing.Point(1103, 22)
        Me.銀行一覧LinkLabel.Name = "銀行一覧LinkLabel"
        Me.銀行一覧LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.銀行一覧LinkLabel.TabIndex = 777
        Me.銀行一覧LinkLabel.TabStop = True
        Me.銀行一覧LinkLabel.Text = "銀行一覧"
        '
        '支店コード代入用TextBox2
        '
        Me.支店コード代入用TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店コード代入用TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主銀行支店コード名代入用", True))
        Me.支店コード代入用TextBox2.Enabled = False
        Me.支店コード代入用TextBox2.Location = New System.Drawing.Point(303, 15)
        Me.支店コード代入用TextBox2.Name = "支店コード代入用TextBox2"
        Me.支店コード代入用TextBox2.Size = New System.Drawing.Size(102, 22)
        Me.支店コード代入用TextBox2.TabIndex = 774
        Me.支店コード代入用TextBox2.Visible = False
        '
        '銀行支店コードTextBox
        '
        Me.銀行支店コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コードTextBox.Enabled = False
        Me.銀行支店コードTextBox.Location = New System.Drawing.Point(32, 15)
        Me.銀行支店コードTextBox.Name = "銀行支店コードTextBox"
        Me.銀行支店コードTextBox.Size = New System.Drawing.Size(76, 22)
        Me.銀行支店コードTextBox.TabIndex = 773
        '
        '銀行支店名TextBox2
        '
        Me.銀行支店名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店名TextBox2.Enabled = False
        Me.銀行支店名TextBox2.Location = New System.Drawing.Point(114, 15)
        Me.銀行支店名TextBox2.Name = "銀行支店名TextBox2"
        Me.銀行支店名TextBox2.Size = New System.Drawing.Size(183, 22)
        Me.銀行支店名TextBox2.TabIndex = 772
        '
        '銀行コードTextBox
        '
        Me.銀行コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行コードTextBox.Enabled = False
        Me.銀行コードTextBox.Location = New System.Drawing.Point(770, 15)
        Me.銀行コードTextBox.Name = "銀行コードTextBox"
        Me.銀行コードTextBox.Size = New System.Drawing.Size(76, 22)
        Me.銀行コードTextBox.TabIndex = 771
        '
        '銀行名TextBox2
        '
        Me.銀行名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名TextBox2.Enabled = False
        Me.銀行名TextBox2.Location = New System.Drawing.Point(852, 15)
        Me.銀行名TextBox2.Name = "銀行名TextBox2"
        Me.銀行名TextBox2.Size = New System.Drawing.Size(183, 22)
        Me.銀行名TextBox2.TabIndex = 770
        '
        'GINKOUコンボボックスDataGridView
        '
        Me.GINKOUコンボボックスDataGridView.AllowUserToAddRows = False
        Me.GINKOUコンボボックスDataGridView.AllowUserToDeleteRows = False
        Me.GINKOUコンボボックスDataGridView.AutoGenerateColumns = False
        Me.GINKOUコンボボックスDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GINKOUコンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShGinCodeDataGridViewTextBoxColumn1, Me.SGinName1DataGridViewTextBoxColumn1, Me.SGinName2DataGridViewTextBoxColumn1})
        Me.GINKOUコンボボックスDataGridView.DataSource = Me.QGINKOUコンボボックスBindingSource
        Me.GINKOUコンボボックスDataGridView.Location = New System.Drawing.Point(770, 52)
        Me.GINKOUコンボボックスDataGridView.Name = "GINKOUコンボボックスDataGridView"
        Me.GINKOUコンボボックスDataGridView.ReadOnly = True
        Me.GINKOUコンボボックスDataGridView.RowHeadersWidth = 51
        Me.GINKOUコンボボックスDataGridView.RowTemplate.Height = 24
        Me.GINKOUコンボボックスDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GINKOUコンボボックスDataGridView.Size = New System.Drawing.Size(415, 594)
        Me.GINKOUコンボボックスDataGridView.TabIndex = 769
        '
        'ShGinCodeDataGridViewTextBoxColumn1
        '
        Me.ShGinCodeDataGridViewTextBoxColumn1.DataPropertyName = "shGinCode"
        Me.ShGinCodeDataGridViewTextBoxColumn1.HeaderText = "shGinCode"
        Me.ShGinCodeDataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.ShGinCodeDataGridViewTextBoxColumn1.Name = "ShGinCodeDataGridViewTextBoxColumn1"
        Me.ShGinCodeDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ShGinCodeDataGridViewTextBoxColumn1.Width = 70
        '
        'SGinName1DataGridViewTextBoxColumn1
        '
        Me.SGinName1DataGridViewTextBoxColumn1.DataPropertyName = "sGinName1"
        Me.SGinName1DataGridViewTextBoxColumn1.HeaderText = "sGinName1"
        Me.SGinName1DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.SGinName1DataGridViewTextBoxColumn1.Name = "SGinName1DataGridViewTextBoxColumn1"
        Me.SGinName1DataGridViewTextBoxColumn1.ReadOnly = True
        Me.SGinName1DataGridViewTextBoxColumn1.Visible = False
        Me.SGinName1DataGridViewTextBoxColumn1.Width = 125
        '
        'SGinName2DataGridViewTextBoxColumn1
        '
        Me.SGinName2DataGridViewTextBoxColumn1.DataPropertyName = "sGinName2"
        Me.SGinName2DataGridViewTextBoxColumn1.HeaderText = "sGinName2"
        Me.SGinName2DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.SGinName2DataGridViewTextBoxColumn1.Name = "SGinName2DataGridViewTextBoxColumn1"
        Me.SGinName2DataGridViewTextBoxColumn1.ReadOnly = True
        Me.SGinName2DataGridViewTextBoxColumn1.Width = 170
        '
        'QGINKOUコンボボックスBindingSource
        '
        Me.QGINKOUコンボボックスBindingSource.DataMember = "QGINKOUコンボボックス"
        Me.QGINKOUコンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '支店抽出DataGridView
        '
        Me.支店抽出DataGridView.AllowUserToAddRows = False
        Me.支店抽出DataGridView.AllowUserToDeleteRows = False
        Me.支店抽出DataGridView.AutoGenerateColumns = False
        Me.支店抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.支店抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ShStnCodeDataGridViewTextBoxColumn, Me.SStnName2DataGridViewTextBoxColumn, Me.SStnName1DataGridViewTextBoxColumn, Me.ShGinCodeDataGridViewTextBoxColumn, Me.SGinName2DataGridViewTextBoxColumn, Me.SGinName1DataGridViewTextBoxColumn, Me.ShGinshStnDataGridViewTextBoxColumn})
        Me.支店抽出DataGridView.DataSource = Me.Q支店抽出BindingSource
        Me.支店抽出DataGridView.Location = New System.Drawing.Point(32, 52)
        Me.支店抽出DataGridView.Name = "支店抽出DataGridView"
        Me.支店抽出DataGridView.ReadOnly = True
        Me.支店抽出DataGridView.RowHeadersWidth = 51
        Me.支店抽出DataGridView.RowTemplate.Height = 24
        Me.支店抽出DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.支店抽出DataGridView.Size = New System.Drawing.Size(720, 594)
        Me.支店抽出DataGridView.TabIndex = 768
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
        'SStnName1DataGridViewTextBoxColumn
        '
        Me.SStnName1DataGridViewTextBoxColumn.DataPropertyName = "sStnName1"
        Me.SStnName1DataGridViewTextBoxColumn.HeaderText = "sStnName1"
        Me.SStnName1DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SStnName1DataGridViewTextBoxColumn.Name = "SStnName1DataGridViewTextBoxColumn"
        Me.SStnName1DataGridViewTextBoxColumn.ReadOnly = True
        Me.SStnName1DataGridViewTextBoxColumn.Visible = False
        Me.SStnName1DataGridViewTextBoxColumn.Width = 200
        '
        'ShGinCodeDataGridViewTextBoxColumn
        '
        Me.ShGinCodeDataGridViewTextBoxColumn.DataPropertyName = "shGinCode"
        Me.ShGinCodeDataGridViewTextBoxColumn.HeaderText = "shGinCode"
        Me.ShGinCodeDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ShGinCodeDataGridViewTextBoxColumn.Name = "ShGinCodeDataGridViewTextBoxColumn"
        Me.ShGinCodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShGinCodeDataGridViewTextBoxColumn.Visible = False
        Me.ShGinCodeDataGridViewTextBoxColumn.Width = 125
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
        'SGinName1DataGridViewTextBoxColumn
        '
        Me.SGinName1DataGridViewTextBoxColumn.DataPropertyName = "sGinName1"
        Me.SGinName1DataGridViewTextBoxColumn.HeaderText = "sGinName1"
        Me.SGinName1DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SGinName1DataGridViewTextBoxColumn.Name = "SGinName1DataGridViewTextBoxColumn"
        Me.SGinName1DataGridViewTextBoxColumn.ReadOnly = True
        Me.SGinName1DataGridViewTextBoxColumn.Visible = False
        Me.SGinName1DataGridViewTextBoxColumn.Width = 125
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
        '貸主
        '
        Me.貸主.AutoScroll = True
        Me.貸主.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.貸主.Controls.Add(Me.検索Button3)
        Me.貸主.Controls.Add(Me.入力日TextBox)
        Me.貸主.Controls.Add(Me.銀行名TextBox)
        Me.貸主.Controls.Add(Me.貸主担当者名TextBox)
        Me.貸主.Controls.Add(Me.貸主名TextBox)
        Me.貸主.Controls.Add(Me.貸主フリガナTextBox)
        Me.貸主.Controls.Add(Me.貸主郵便番号TextBox)
        Me.貸主.Controls.Add(Me.貸主住所１TextBox)
        Me.貸主.Controls.Add(Me.貸主住所２TextBox)
        Me.貸主.Controls.Add(Me.貸主電話番号１TextBox)
        Me.貸主.Controls.Add(Me.貸主電話番号２TextBox)
        Me.貸主.Controls.Add(Me.貸主ＦＡＸ番号TextBox)
        Me.貸主.Controls.Add(Me.貸主ＭａｉｌTextBox)
        Me.貸主.Controls.Add(Me.貸主口座番号TextBox)
        Me.貸主.Controls.Add(Me.貸主口座名義TextBox)
        Me.貸主.Controls.Add(Me.貸主摘要TextBox)
        Me.貸主.Controls.Add(Me.開くButton)
        Me.貸主.Controls.Add(Me.送信Button)
        Me.貸主.Controls.Add(Me.市外局番LinkLabel)
        Me.貸主.Controls.Add(入力日Label)
        Me.貸主.Controls.Add(Me.支店コードComboBox)
        Me.貸主.Controls.Add(Me.銀行コードComboBox)
        Me.貸主.Controls.Add(Me.郵便番号LinkLabel)
        Me.貸主.Controls.Add(Me.貸主敬称ComboBox)
        Me.貸主.Controls.Add(Me.貸主口座種別ComboBox)
        Me.貸主.Controls.Add(Me.貸主担当者コードComboBox)
        Me.貸主.Controls.Add(Me.貸主コードComboBox)
        Me.貸主.Controls.Add(貸主コードLabel)
        Me.貸主.Controls.Add(貸主名Label)
        Me.貸主.Controls.Add(貸主フリガナLabel)
        Me.貸主.Controls.Add(貸主敬称Label)
        Me.貸主.Controls.Add(貸主郵便番号Label)
        Me.貸主.Controls.Add(貸主住所１Label)
        Me.貸主.Controls.Add(貸主住所２Label)
        Me.貸主.Controls.Add(貸主電話番号１Label)
        Me.貸主.Controls.Add(貸主電話番号２Label)
        Me.貸主.Controls.Add(貸主ＦＡＸ番号Label)
        Me.貸主.Controls.Add(貸主ＭａｉｌLabel)
        Me.貸主.Controls.Add(貸主担当者Label)
        Me.貸主.Controls.Add(貸主銀行名Label)
        Me.貸主.Controls.Add(貸主銀行支店名Label)
        Me.貸主.Controls.Add(貸主口座種別Label)
        Me.貸主.Controls.Add(貸主口座番号Label)
        Me.貸主.Controls.Add(貸主口座名義Label)
        Me.貸主.Controls.Add(貸主摘要Label)
        Me.貸主.Controls.Add(Me.貸主抽出DataGridView)
        Me.貸主.Controls.Add(Me.メール署名TextBox)
        Me.貸主.Controls.Add(Me.銀行支店コード代入用TextBox)
        Me.貸主.Controls.Add(Me.支店名TextBox)
        Me.貸主.Controls.Add(Me.支店名代入用TextBox)
        Me.貸主.Controls.Add(Me.貸主抽出ToolStrip)
        Me.貸主.Location = New System.Drawing.Point(4, 25)
        Me.貸主.Name = "貸主"
        Me.貸主.Padding = New System.Windows.Forms.Padding(3)
        Me.貸主.Size = New System.Drawing.Size(1213, 695)
        Me.貸主.TabIndex = 0
        Me.貸主.Text = "貸主情報"
        Me.貸主.UseVisualStyleBackColor = True
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd_HH:mm:ss"))
        Me.入力日TextBox.Location = New System.Drawing.Point(889, 659)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 789
        '
        '銀行名TextBox
        '
        Me.銀行名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QGINKOUコンボボックスBindingSource, "sGinName2", True))
        Me.銀行名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.銀行名TextBox.Location = New System.Drawing.Point(838, 61)
        Me.銀行名TextBox.Name = "銀行名TextBox"
        Me.銀行名TextBox.Size = New System.Drawing.Size(223, 22)
        Me.銀行名TextBox.TabIndex = 752
        '
        '貸主担当者名TextBox
        '
        Me.貸主担当者名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主担当者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者コンボボックスBindingSource, "担当者名", True))
        Me.貸主担当者名TextBox.Location = New System.Drawing.Point(874, 32)
        Me.貸主担当者名TextBox.Name = "貸主担当者名TextBox"
        Me.貸主担当者名TextBox.Size = New System.Drawing.Size(187, 22)
        Me.貸主担当者名TextBox.TabIndex = 575
        '
        'Q担当者コンボボックスBindingSource
        '
        Me.Q担当者コンボボックスBindingSource.DataMember = "Q担当者コンボボックス"
        Me.Q担当者コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '貸主名TextBox
        '
        Me.貸主名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主名", True))
        Me.貸主名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主名TextBox.Location = New System.Drawing.Point(280, 60)
        Me.貸主名TextBox.Name = "貸主名TextBox"
        Me.貸主名TextBox.Size = New System.Drawing.Size(177, 22)
        Me.貸主名TextBox.TabIndex = 541
        '
        '貸主フリガナTextBox
        '
        Me.貸主フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主フリガナ", True))
        Me.貸主フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.貸主フリガナTextBox.Location = New System.Drawing.Point(280, 88)
        Me.貸主フリガナTextBox.Name = "貸主フリガナTextBox"
        Me.貸主フリガナTextBox.Size = New System.Drawing.Size(177, 22)
        Me.貸主フリガナTextBox.TabIndex = 543
        '
        '貸主郵便番号TextBox
        '
        Me.貸主郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主郵便番号", True))
        Me.貸主郵便番号TextBox.Location = New System.Drawing.Point(280, 116)
        Me.貸主郵便番号TextBox.Name = "貸主郵便番号TextBox"
        Me.貸主郵便番号TextBox.Size = New System.Drawing.Size(72, 22)
        Me.貸主郵便番号TextBox.TabIndex = 545
        '
        '貸主住所２TextBox
        '
        Me.貸主住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主住所２", True))
        Me.貸主住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主住所２TextBox.Location = New System.Drawing.Point(280, 172)
        Me.貸主住所２TextBox.Name = "貸主住所２TextBox"
        Me.貸主住所２TextBox.Size = New System.Drawing.Size(285, 22)
        Me.貸主住所２TextBox.TabIndex = 547
        '
        '貸主電話番号１TextBox
        '
        Me.貸主電話番号１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主電話番号１", True))
        Me.貸主電話番号１TextBox.Location = New System.Drawing.Point(280, 200)
        Me.貸主電話番号１TextBox.Name = "貸主電話番号１TextBox"
        Me.貸主電話番号１TextBox.Size = New System.Drawing.Size(104, 22)
        Me.貸主電話番号１TextBox.TabIndex = 549
        '
        '貸主電話番号２TextBox
        '
        Me.貸主電話番号２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主電話番号２", True))
        Me.貸主電話番号２TextBox.Location = New System.Drawing.Point(280, 228)
        Me.貸主電話番号２TextBox.Name = "貸主電話番号２TextBox"
        Me.貸主電話番号２TextBox.Size = New System.Drawing.Size(112, 22)
        Me.貸主電話番号２TextBox.TabIndex = 551
        '
        '貸主ＦＡＸ番号TextBox
        '
        Me.貸主ＦＡＸ番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主ＦＡＸ番号", True))
        Me.貸主ＦＡＸ番号TextBox.Location = New System.Drawing.Point(280, 256)
        Me.貸主ＦＡＸ番号TextBox.Name = "貸主ＦＡＸ番号TextBox"
        Me.貸主ＦＡＸ番号TextBox.Size = New System.Drawing.Size(104, 22)
        Me.貸主ＦＡＸ番号TextBox.TabIndex = 552
        '
        '貸主ＭａｉｌTextBox
        '
        Me.貸主ＭａｉｌTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主Ｍａｉｌ", True))
        Me.貸主ＭａｉｌTextBox.Location = New System.Drawing.Point(280, 284)
        Me.貸主ＭａｉｌTextBox.Name = "貸主ＭａｉｌTextBox"
        Me.貸主ＭａｉｌTextBox.Size = New System.Drawing.Size(285, 22)
        Me.貸主ＭａｉｌTextBox.TabIndex = 553
        '
        '貸主口座番号TextBox
        '
        Me.貸主口座番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主口座番号", True))
        Me.貸主口座番号TextBox.Location = New System.Drawing.Point(768, 144)
        Me.貸主口座番号TextBox.Name = "貸主口座番号TextBox"
        Me.貸主口座番号TextBox.Size = New System.Drawing.Size(78, 22)
        Me.貸主口座番号TextBox.TabIndex = 561
        '
        '貸主口座名義TextBox
        '
        Me.貸主口座名義TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主口座名義", True))
        Me.貸主口座名義TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主口座名義TextBox.Location = New System.Drawing.Point(768, 172)
        Me.貸主口座名義TextBox.Name = "貸主口座名義TextBox"
        Me.貸主口座名義TextBox.Size = New System.Drawing.Size(293, 22)
        Me.貸主口座名義TextBox.TabIndex = 563
        '
        '貸主摘要TextBox
        '
        Me.貸主摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主摘要", True))
        Me.貸主摘要TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主摘要TextBox.Location = New System.Drawing.Point(768, 200)
        Me.貸主摘要TextBox.Multiline = True
        Me.貸主摘要TextBox.Name = "貸主摘要TextBox"
        Me.貸主摘要TextBox.Size = New System.Drawing.Size(293, 106)
        Me.貸主摘要TextBox.TabIndex = 564
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(151, 329)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 793
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '市外局番LinkLabel
        '
        Me.市外局番LinkLabel.AutoSize = True
        Me.市外局番LinkLabel.Location = New System.Drawing.Point(390, 203)
        Me.市外局番LinkLabel.Name = "市外局番LinkLabel"
        Me.市外局番LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.市外局番LinkLabel.TabIndex = 791
        Me.市外局番LinkLabel.TabStop = True
        Me.市外局番LinkLabel.Text = "市外局番"
        '
        '支店コードComboBox
        '
        Me.支店コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.T貸主BindingSource, "貸主銀行支店コード", True))
        Me.支店コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主銀行支店コード", True))
        Me.支店コードComboBox.DataSource = Me.QSITENコンボボックスBindingSource
        Me.支店コードComboBox.DisplayMember = "shStnCode"
        Me.支店コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.支店コードComboBox.DropDownWidth = 200
        Me.支店コードComboBox.FormattingEnabled = True
        Me.支店コードComboBox.Location = New System.Drawing.Point(768, 89)
        Me.支店コードComboBox.MaxDropDownItems = 32
        Me.支店コードComboBox.Name = "支店コードComboBox"
        Me.支店コードComboBox.Size = New System.Drawing.Size(64, 23)
        Me.支店コードComboBox.TabIndex = 751
        Me.支店コードComboBox.ValueMember = "shStnCode"
        '
        'QSITENコンボボックスBindingSource
        '
        Me.QSITENコンボボックスBindingSource.DataMember = "QSITENコンボボックス"
        Me.QSITENコンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '銀行コードComboBox
        '
        Me.銀行コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主銀行コード", True))
        Me.銀行コードComboBox.DataSource = Me.QGINKOUコンボボックスBindingSource
        Me.銀行コードComboBox.DisplayMember = "shGinCode"
        Me.銀行コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.銀行コードComboBox.DropDownWidth = 200
        Me.銀行コードComboBox.FormattingEnabled = True
        Me.銀行コードComboBox.Location = New System.Drawing.Point(768, 61)
        Me.銀行コードComboBox.MaxDropDownItems = 32
        Me.銀行コードComboBox.Name = "銀行コードComboBox"
        Me.銀行コードComboBox.Size = New System.Drawing.Size(64, 23)
        Me.銀行コードComboBox.TabIndex = 750
        Me.銀行コードComboBox.ValueMember = "shGinCode"
        '
        '郵便番号LinkLabel
        '
        Me.郵便番号LinkLabel.AutoSize = True
        Me.郵便番号LinkLabel.Location = New System.Drawing.Point(361, 119)
        Me.郵便番号LinkLabel.Name = "郵便番号LinkLabel"
        Me.郵便番号LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.郵便番号LinkLabel.TabIndex = 581
        Me.郵便番号LinkLabel.TabStop = True
        Me.郵便番号LinkLabel.Text = "郵便番号"
        '
        '貸主敬称ComboBox
        '
        Me.貸主敬称ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主敬称", True))
        Me.貸主敬称ComboBox.FormattingEnabled = True
        Me.貸主敬称ComboBox.Items.AddRange(New Object() {"様", "御中"})
        Me.貸主敬称ComboBox.Location = New System.Drawing.Point(510, 60)
        Me.貸主敬称ComboBox.Name = "貸主敬称ComboBox"
        Me.貸主敬称ComboBox.Size = New System.Drawing.Size(64, 23)
        Me.貸主敬称ComboBox.TabIndex = 576
        '
        '貸主口座種別ComboBox
        '
        Me.貸主口座種別ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主口座種別", True))
        Me.貸主口座種別ComboBox.FormattingEnabled = True
        Me.貸主口座種別ComboBox.Items.AddRange(New Object() {"普通", "当座"})
        Me.貸主口座種別ComboBox.Location = New System.Drawing.Point(768, 115)
        Me.貸主口座種別ComboBox.Name = "貸主口座種別ComboBox"
        Me.貸主口座種別ComboBox.Size = New System.Drawing.Size(65, 23)
        Me.貸主口座種別ComboBox.TabIndex = 559
        '
        '貸主担当者コードComboBox
        '
        Me.貸主担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.T貸主BindingSource, "貸主担当者", True))
        Me.貸主担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主担当者", True))
        Me.貸主担当者コードComboBox.DataSource = Me.Q担当者コンボボックスBindingSource
        Me.貸主担当者コードComboBox.DisplayMember = "担当者コード"
        Me.貸主担当者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.貸主担当者コードComboBox.DropDownWidth = 200
        Me.貸主担当者コードComboBox.FormattingEnabled = True
        Me.貸主担当者コードComboBox.Location = New System.Drawing.Point(768, 32)
        Me.貸主担当者コードComboBox.Name = "貸主担当者コードComboBox"
        Me.貸主担当者コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.貸主担当者コードComboBox.TabIndex = 555
        Me.貸主担当者コードComboBox.ValueMember = "担当者コード"
        '
        '貸主抽出DataGridView
        '
        Me.貸主抽出DataGridView.AllowUserToAddRows = False
        Me.貸主抽出DataGridView.AllowUserToDeleteRows = False
        Me.貸主抽出DataGridView.AllowUserToResizeColumns = False
        Me.貸主抽出DataGridView.AllowUserToResizeRows = False
        Me.貸主抽出DataGridView.AutoGenerateColumns = False
        Me.貸主抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.貸主抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.貸主抽出DataGridView.DataSource = Me.Q貸主抽出BindingSource
        Me.貸主抽出DataGridView.Location = New System.Drawing.Point(151, 365)
        Me.貸主抽出DataGridView.Name = "貸主抽出DataGridView"
        Me.貸主抽出DataGridView.ReadOnly = True
        Me.貸主抽出DataGridView.RowHeadersWidth = 51
        Me.貸主抽出DataGridView.RowTemplate.Height = 24
        Me.貸主抽出DataGridView.Size = New System.Drawing.Size(910, 288)
        Me.貸主抽出DataGridView.TabIndex = 785
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "物件コード"
        Me.DataGridViewTextBoxColumn1.HeaderText = "コード"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "物件名称"
        Me.DataGridViewTextBoxColumn2.HeaderText = "物件名称"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 170
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "指定場所"
        Me.DataGridViewTextBoxColumn3.HeaderText = "指定場所"
        Me.DataGridViewTextBoxColumn3.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 89
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "都道府県コード"
        Me.DataGridViewTextBoxColumn4.HeaderText = "都道府県コード"
        Me.DataGridViewTextBoxColumn4.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 125
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "都道府県名"
        Me.DataGridViewTextBoxColumn5.HeaderText = "都道府県名"
        Me.DataGridViewTextBoxColumn5.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Visible = False
        Me.DataGridViewTextBoxColumn5.Width = 125
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "市区町村コード"
        Me.DataGridViewTextBoxColumn6.HeaderText = "市区町村コード"
        Me.DataGridViewTextBoxColumn6.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 125
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "市区町村名"
        Me.DataGridViewTextBoxColumn7.HeaderText = "市区町村名"
        Me.DataGridViewTextBoxColumn7.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 125
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "丁目"
        Me.DataGridViewTextBoxColumn8.HeaderText = "丁目"
        Me.DataGridViewTextBoxColumn8.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "番地"
        Me.DataGridViewTextBoxColumn9.HeaderText = "番地"
        Me.DataGridViewTextBoxColumn9.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "貸主コード"
        Me.DataGridViewTextBoxColumn10.HeaderText = "貸主コード"
        Me.DataGridViewTextBoxColumn10.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 125
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "貸主名"
        Me.DataGridViewTextBoxColumn11.HeaderText = "貸主名"
        Me.DataGridViewTextBoxColumn11.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Visible = False
        Me.DataGridViewTextBoxColumn11.Width = 125
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "借主コード"
        Me.DataGridViewTextBoxColumn12.HeaderText = "借主コード"
        Me.DataGridViewTextBoxColumn12.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        Me.DataGridViewTextBoxColumn12.Width = 125
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "借主名"
        Me.DataGridViewTextBoxColumn13.HeaderText = "借主名"
        Me.DataGridViewTextBoxColumn13.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 125
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "入居者コード"
        Me.DataGridViewTextBoxColumn14.HeaderText = "入居者コード"
        Me.DataGridViewTextBoxColumn14.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 125
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "入居者名"
        Me.DataGridViewTextBoxColumn15.HeaderText = "入居者名"
        Me.DataGridViewTextBoxColumn15.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        Me.DataGridViewTextBoxColumn15.Width = 125
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "保証人コード"
        Me.DataGridViewTextBoxColumn16.HeaderText = "保証人コード"
        Me.DataGridViewTextBoxColumn16.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 125
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "保証人名"
        Me.DataGridViewTextBoxColumn17.HeaderText = "保証人名"
        Me.DataGridViewTextBoxColumn17.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 125
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "入居有無"
        Me.DataGridViewTextBoxColumn18.HeaderText = "入居有無"
        Me.DataGridViewTextBoxColumn18.MinimumWidth = 6
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Width = 60
        '
        'Q貸主抽出BindingSource
        '
        Me.Q貸主抽出BindingSource.DataMember = "Q貸主抽出"
        Me.Q貸主抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Location = New System.Drawing.Point(438, 471)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(350, 122)
        Me.メール署名TextBox.TabIndex = 794
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '銀行支店コード代入用TextBox
        '
        Me.銀行支店コード代入用TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.銀行支店コード代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主銀行支店コード名代入用", True))
        Me.銀行支店コード代入用TextBox.Enabled = False
        Me.銀行支店コード代入用TextBox.Location = New System.Drawing.Point(768, 89)
        Me.銀行支店コード代入用TextBox.Name = "銀行支店コード代入用TextBox"
        Me.銀行支店コード代入用TextBox.Size = New System.Drawing.Size(64, 22)
        Me.銀行支店コード代入用TextBox.TabIndex = 787
        '
        '支店名TextBox
        '
        Me.支店名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QSITENコンボボックスBindingSource, "sStnName2", True))
        Me.支店名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.支店名TextBox.Location = New System.Drawing.Point(838, 89)
        Me.支店名TextBox.Name = "支店名TextBox"
        Me.支店名TextBox.Size = New System.Drawing.Size(223, 22)
        Me.支店名TextBox.TabIndex = 753
        '
        '支店名代入用TextBox
        '
        Me.支店名代入用TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名代入用TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主銀行支店名代入用", True))
        Me.支店名代入用TextBox.Enabled = False
        Me.支店名代入用TextBox.Location = New System.Drawing.Point(838, 89)
        Me.支店名代入用TextBox.Name = "支店名代入用TextBox"
        Me.支店名代入用TextBox.Size = New System.Drawing.Size(223, 22)
        Me.支店名代入用TextBox.TabIndex = 788
        '
        '貸主抽出ToolStrip
        '
        Me.貸主抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.貸主抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.貸主抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.貸主コードToolStripLabel, Me.貸主コードToolStripTextBox, Me.貸主抽出ToolStripButton, Me.貸主名ToolStripTextBox})
        Me.貸主抽出ToolStrip.Location = New System.Drawing.Point(3, 681)
        Me.貸主抽出ToolStrip.Name = "貸主抽出ToolStrip"
        Me.貸主抽出ToolStrip.Size = New System.Drawing.Size(1182, 27)
        Me.貸主抽出ToolStrip.TabIndex = 785
        Me.貸主抽出ToolStrip.Text = "FillToolStrip"
        Me.貸主抽出ToolStrip.Visible = False
        '
        '貸主コードToolStripLabel
        '
        Me.貸主コードToolStripLabel.Name = "貸主コードToolStripLabel"
        Me.貸主コードToolStripLabel.Size = New System.Drawing.Size(73, 24)
        Me.貸主コードToolStripLabel.Text = "貸主コード:"
        '
        '貸主コードToolStripTextBox
        '
        Me.貸主コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.貸主コードToolStripTextBox.Name = "貸主コードToolStripTextBox"
        Me.貸主コードToolStripTextBox.Size = New System.Drawing.Size(100, 27)
        '
        '貸主抽出ToolStripButton
        '
        Me.貸主抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.貸主抽出ToolStripButton.Name = "貸主抽出ToolStripButton"
        Me.貸主抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.貸主抽出ToolStripButton.Text = "検索"
        Me.貸主抽出ToolStripButton.ToolTipText = "検索"
        '
        '貸主名ToolStripTextBox
        '
        Me.貸主名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.貸主名ToolStripTextBox.Name = "貸主名ToolStripTextBox"
        Me.貸主名ToolStripTextBox.Size = New System.Drawing.Size(150, 27)
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.貸主)
        Me.タブインデックス.Controls.Add(Me.銀行)
        Me.タブインデックス.Controls.Add(Me.支払明細)
        Me.タブインデックス.Location = New System.Drawing.Point(28, 95)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1221, 724)
        Me.タブインデックス.TabIndex = 653
        '
        '支払明細
        '
        Me.支払明細.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.支払明細.Controls.Add(Me.戻るButton3)
        Me.支払明細.Controls.Add(Me.開くButton2)
        Me.支払明細.Controls.Add(Me.貸主コードTextBox2)
        Me.支払明細.Controls.Add(貸主コードLabel2)
        Me.支払明細.Controls.Add(Me.貸主名TextBox2)
        Me.支払明細.Controls.Add(貸主名Label2)
        Me.支払明細.Controls.Add(Me.支払明細印刷Button)
        Me.支払明細.Controls.Add(Me.Q支払抽出DataGridView)
        Me.支払明細.Location = New System.Drawing.Point(4, 25)
        Me.支払明細.Name = "支払明細"
        Me.支払明細.Padding = New System.Windows.Forms.Padding(3)
        Me.支払明細.Size = New System.Drawing.Size(1213, 695)
        Me.支払明細.TabIndex = 2
        Me.支払明細.Text = "支払明細"
        Me.支払明細.UseVisualStyleBackColor = True
        '
        '開くButton2
        '
        Me.開くButton2.Location = New System.Drawing.Point(805, 12)
        Me.開くButton2.Name = "開くButton2"
        Me.開くButton2.Size = New System.Drawing.Size(90, 30)
        Me.開くButton2.TabIndex = 906
        Me.開くButton2.Text = "開く"
        Me.開くButton2.UseVisualStyleBackColor = True
        '
        '貸主コードTextBox2
        '
        Me.貸主コードTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主コードTextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主コードTextBox2.Location = New System.Drawing.Point(94, 12)
        Me.貸主コードTextBox2.Name = "貸主コードTextBox2"
        Me.貸主コードTextBox2.Size = New System.Drawing.Size(85, 22)
        Me.貸主コードTextBox2.TabIndex = 798
        '
        '貸主名TextBox2
        '
        Me.貸主名TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主名TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主名", True))
        Me.貸主名TextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主名TextBox2.Location = New System.Drawing.Point(248, 12)
        Me.貸主名TextBox2.Name = "貸主名TextBox2"
        Me.貸主名TextBox2.Size = New System.Drawing.Size(177, 22)
        Me.貸主名TextBox2.TabIndex = 796
        '
        'Q支払抽出DataGridView
        '
        Me.Q支払抽出DataGridView.AllowUserToAddRows = False
        Me.Q支払抽出DataGridView.AllowUserToDeleteRows = False
        Me.Q支払抽出DataGridView.AutoGenerateColumns = False
        Me.Q支払抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q支払抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn, Me.物件名称２DataGridViewTextBoxColumn, Me.日付DataGridViewTextBoxColumn, Me.費目DataGridViewTextBoxColumn, Me.金額DataGridViewTextBoxColumn, Me.相殺日DataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn})
        Me.Q支払抽出DataGridView.DataSource = Me.Q支払抽出BindingSource
        Me.Q支払抽出DataGridView.Location = New System.Drawing.Point(91, 100)
        Me.Q支払抽出DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Q支払抽出DataGridView.Name = "Q支払抽出DataGridView"
        Me.Q支払抽出DataGridView.ReadOnly = True
        Me.Q支払抽出DataGridView.RowHeadersWidth = 51
        Me.Q支払抽出DataGridView.RowTemplate.Height = 24
        Me.Q支払抽出DataGridView.Size = New System.Drawing.Size(1000, 558)
        Me.Q支払抽出DataGridView.TabIndex = 791
        '
        '物件コードDataGridViewTextBoxColumn
        '
        Me.物件コードDataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件コードDataGridViewTextBoxColumn.Name = "物件コードDataGridViewTextBoxColumn"
        Me.物件コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.物件コードDataGridViewTextBoxColumn.Width = 6
        '
        '物件名称２DataGridViewTextBoxColumn
        '
        Me.物件名称２DataGridViewTextBoxColumn.DataPropertyName = "物件名称２"
        Me.物件名称２DataGridViewTextBoxColumn.HeaderText = "物件名称"
        Me.物件名称２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件名称２DataGridViewTextBoxColumn.Name = "物件名称２DataGridViewTextBoxColumn"
        Me.物件名称２DataGridViewTextBoxColumn.ReadOnly = True
        Me.物件名称２DataGridViewTextBoxColumn.Width = 180
        '
        '日付DataGridViewTextBoxColumn
        '
        Me.日付DataGridViewTextBoxColumn.DataPropertyName = "日付"
        Me.日付DataGridViewTextBoxColumn.HeaderText = "日付"
        Me.日付DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.日付DataGridViewTextBoxColumn.Name = "日付DataGridViewTextBoxColumn"
        Me.日付DataGridViewTextBoxColumn.ReadOnly = True
        Me.日付DataGridViewTextBoxColumn.Width = 80
        '
        '費目DataGridViewTextBoxColumn
        '
        Me.費目DataGridViewTextBoxColumn.DataPropertyName = "費目"
        Me.費目DataGridViewTextBoxColumn.HeaderText = "費目"
        Me.費目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.費目DataGridViewTextBoxColumn.Name = "費目DataGridViewTextBoxColumn"
        Me.費目DataGridViewTextBoxColumn.ReadOnly = True
        Me.費目DataGridViewTextBoxColumn.Width = 125
        '
        '金額DataGridViewTextBoxColumn
        '
        Me.金額DataGridViewTextBoxColumn.DataPropertyName = "金額"
        Me.金額DataGridViewTextBoxColumn.HeaderText = "金額"
        Me.金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.金額DataGridViewTextBoxColumn.Name = "金額DataGridViewTextBoxColumn"
        Me.金額DataGridViewTextBoxColumn.ReadOnly = True
        Me.金額DataGridViewTextBoxColumn.Width = 60
        '
        '相殺日DataGridViewTextBoxColumn
        '
        Me.相殺日DataGridViewTextBoxColumn.DataPropertyName = "相殺日"
        Me.相殺日DataGridViewTextBoxColumn.HeaderText = "相殺日"
        Me.相殺日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.相殺日DataGridViewTextBoxColumn.Name = "相殺日DataGridViewTextBoxColumn"
        Me.相殺日DataGridViewTextBoxColumn.ReadOnly = True
        Me.相殺日DataGridViewTextBoxColumn.Width = 80
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        Me.備考DataGridViewTextBoxColumn.ReadOnly = True
        Me.備考DataGridViewTextBoxColumn.Width = 147
        '
        'Q支払抽出BindingSource
        '
        Me.Q支払抽出BindingSource.DataMember = "Q支払抽出"
        Me.Q支払抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T抽出BindingSource
        '
        Me.T抽出BindingSource.DataMember = "T抽出"
        Me.T抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Qコンボ支払費目BindingSource
        '
        Me.Qコンボ支払費目BindingSource.DataMember = "Qコンボ支払費目"
        Me.Qコンボ支払費目BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T支払BindingSource
        '
        Me.T支払BindingSource.DataMember = "T支払"
        Me.T支払BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q物件コンボボックスBindingSource
        '
        Me.Q物件コンボボックスBindingSource.DataMember = "Q物件コンボボックス"
        Me.Q物件コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T貸主TableAdapter
        '
        Me.T貸主TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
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
        Me.TableAdapterManager.T担当者TableAdapter = Nothing
        Me.TableAdapterManager.T担当者履歴TableAdapter = Nothing
        Me.TableAdapterManager.T損害保険TableAdapter = Nothing
        Me.TableAdapterManager.T支払TableAdapter = Nothing
        Me.TableAdapterManager.T構造TableAdapter = Nothing
        Me.TableAdapterManager.T物件台帳TableAdapter = Nothing
        Me.TableAdapterManager.T物件情報TableAdapter = Nothing
        Me.TableAdapterManager.T等級TableAdapter = Nothing
        Me.TableAdapterManager.T管理TableAdapter = Nothing
        Me.TableAdapterManager.T設備項目TableAdapter = Nothing
        Me.TableAdapterManager.T貸主TableAdapter = Me.T貸主TableAdapter
        Me.TableAdapterManager.T賃貸履歴TableAdapter = Nothing
        Me.TableAdapterManager.T通信文TableAdapter = Nothing
        Me.TableAdapterManager.T部署TableAdapter = Nothing
        Me.TableAdapterManager.T都道府県TableAdapter = Nothing
        Me.TableAdapterManager.T鉄道TableAdapter = Nothing
        Me.TableAdapterManager.T間取りTableAdapter = Nothing
        Me.TableAdapterManager.T駅名TableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Q貸主コンボボックスTableAdapter
        '
        Me.Q貸主コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q担当者コンボボックスTableAdapter
        '
        Me.Q担当者コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q貸主件数BindingSource
        '
        Me.Q貸主件数BindingSource.DataMember = "Q貸主件数"
        Me.Q貸主件数BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q貸主件数TableAdapter
        '
        Me.Q貸主件数TableAdapter.ClearBeforeFill = True
        '
        'Q貸主最終コードBindingSource
        '
        Me.Q貸主最終コードBindingSource.DataMember = "Q貸主最終コード"
        Me.Q貸主最終コードBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q貸主最終コードTableAdapter
        '
        Me.Q貸主最終コードTableAdapter.ClearBeforeFill = True
        '
        'Q貸主抽出TableAdapter
        '
        Me.Q貸主抽出TableAdapter.ClearBeforeFill = True
        '
        'Q支店抽出TableAdapter
        '
        Me.Q支店抽出TableAdapter.ClearBeforeFill = True
        '
        'QGINKOUコンボボックスTableAdapter
        '
        Me.QGINKOUコンボボックスTableAdapter.ClearBeforeFill = True
        '
        'QSITENコンボボックスTableAdapter
        '
        Me.QSITENコンボボックスTableAdapter.ClearBeforeFill = True
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'T支払TableAdapter
        '
        Me.T支払TableAdapter.ClearBeforeFill = True
        '
        'Q物件抽出BindingSource
        '
        Me.Q物件抽出BindingSource.DataMember = "Q物件抽出"
        Me.Q物件抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q物件抽出TableAdapter
        '
        Me.Q物件抽出TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ支払費目TableAdapter
        '
        Me.Qコンボ支払費目TableAdapter.ClearBeforeFill = True
        '
        'Q物件コンボボックスTableAdapter
        '
        Me.Q物件コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q支払抽出TableAdapter
        '
        Me.Q支払抽出TableAdapter.ClearBeforeFill = True
        '
        'T抽出TableAdapter
        '
        Me.T抽出TableAdapter.ClearBeforeFill = True
        '
        '貸主コードTextBox3
        '
        Me.貸主コードTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.貸主コードTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "コード抽出", True))
        Me.貸主コードTextBox3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.貸主コードTextBox3.Location = New System.Drawing.Point(12, 68)
        Me.貸主コードTextBox3.Name = "貸主コードTextBox3"
        Me.貸主コードTextBox3.Size = New System.Drawing.Size(0, 22)
        Me.貸主コードTextBox3.TabIndex = 799
        '
        'キャプションLabel2
        '
        Me.キャプションLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.キャプションLabel2.ForeColor = System.Drawing.Color.Black
        Me.キャプションLabel2.Location = New System.Drawing.Point(29, 70)
        Me.キャプションLabel2.Name = "キャプションLabel2"
        Me.キャプションLabel2.Size = New System.Drawing.Size(197, 15)
        Me.キャプションLabel2.TabIndex = 796
        '
        '貸主情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.キャプションLabel2)
        Me.Controls.Add(Me.貸主コードTextBox3)
        Me.Controls.Add(Me.本日曜日TextBox)
        Me.Controls.Add(Me.最終コードTextBox)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(件Label)
        Me.Controls.Add(Me.貸主件数TextBox)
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
        Me.Controls.Add(Me.T貸主BindingNavigator)
        Me.Controls.Add(Me.検索Button2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "貸主情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "貸主情報"
        CType(Me.T貸主BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T貸主BindingNavigator.ResumeLayout(False)
        Me.T貸主BindingNavigator.PerformLayout()
        CType(Me.T貸主BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q貸主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.銀行.ResumeLayout(False)
        Me.銀行.PerformLayout()
        Me.支店抽出ToolStrip.ResumeLayout(False)
        Me.支店抽出ToolStrip.PerformLayout()
        Me.銀行抽出ToolStrip.ResumeLayout(False)
        Me.銀行抽出ToolStrip.PerformLayout()
        CType(Me.GINKOUコンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QGINKOUコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.支店抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支店抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.貸主.ResumeLayout(False)
        Me.貸主.PerformLayout()
        CType(Me.Q担当者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QSITENコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.貸主抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q貸主抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.貸主抽出ToolStrip.ResumeLayout(False)
        Me.貸主抽出ToolStrip.PerformLayout()
        Me.タブインデックス.ResumeLayout(False)
        Me.支払明細.ResumeLayout(False)
        Me.支払明細.PerformLayout()
        CType(Me.Q支払抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支払抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ支払費目BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T支払BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q貸主件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q貸主最終コードBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
