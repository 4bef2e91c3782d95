Partial Class 入居者情報
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 件Label As System.Windows.Forms.Label
        Dim 最終コードLabel As System.Windows.Forms.Label
        Dim 入居者勤務先電話番号Label1 As System.Windows.Forms.Label
        Dim 入居者勤務先郵便番号Label As System.Windows.Forms.Label
        Dim 入居者勤務先住所１Label As System.Windows.Forms.Label
        Dim 入居者勤務先住所２Label As System.Windows.Forms.Label
        Dim 入居者旧郵便番号Label As System.Windows.Forms.Label
        Dim 入居者旧住所１Label As System.Windows.Forms.Label
        Dim 入居者旧住所２Label As System.Windows.Forms.Label
        Dim 入居者コードLabel As System.Windows.Forms.Label
        Dim 入居者名Label As System.Windows.Forms.Label
        Dim 入居者フリガナLabel As System.Windows.Forms.Label
        Dim 貸主敬称Label As System.Windows.Forms.Label
        Dim 入居者郵便番号Label As System.Windows.Forms.Label
        Dim 入居者住所１Label As System.Windows.Forms.Label
        Dim 入居者住所２Label As System.Windows.Forms.Label
        Dim 入居者電話番号１Label As System.Windows.Forms.Label
        Dim 入居者電話番号２Label As System.Windows.Forms.Label
        Dim 入居者摘要Label As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 入居者勤務先名Label As System.Windows.Forms.Label
        Dim 借主からの転記Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(入居者情報))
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
        Me.入居者最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.Q入居者最終コードBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.入居者件数TextBox = New System.Windows.Forms.TextBox()
        Me.Q入居者件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.入居者勤務先電話番号TextBox = New System.Windows.Forms.TextBox()
        Me.T入居者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.入居者勤務先郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.入居者勤務先住所１TextBox = New System.Windows.Forms.TextBox()
        Me.入居者勤務先住所２TextBox = New System.Windows.Forms.TextBox()
        Me.入居者旧郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.入居者旧住所１TextBox = New System.Windows.Forms.TextBox()
        Me.入居者旧住所２TextBox = New System.Windows.Forms.TextBox()
        Me.入居者敬称ComboBox = New System.Windows.Forms.ComboBox()
        Me.入居者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.Q入居者コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.入居者名TextBox = New System.Windows.Forms.TextBox()
        Me.入居者フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.入居者郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.入居者住所１TextBox = New System.Windows.Forms.TextBox()
        Me.入居者住所２TextBox = New System.Windows.Forms.TextBox()
        Me.入居者電話番号１TextBox = New System.Windows.Forms.TextBox()
        Me.入居者電話番号２TextBox = New System.Windows.Forms.TextBox()
        Me.入居者摘要TextBox = New System.Windows.Forms.TextBox()
        Me.T入居者TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T入居者TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T入居者BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T入居者BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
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
        Me.Q入居者コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者コンボボックスTableAdapter()
        Me.Q入居者件数TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者件数TableAdapter()
        Me.Q入居者最終コードBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q入居者最終コードTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者最終コードTableAdapter()
        Me.郵便番号LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.郵便番号LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.一覧表Button = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.借主転記Button = New System.Windows.Forms.Button()
        Me.検索Button2 = New System.Windows.Forms.Button()
        Me.借主コードComboBox = New System.Windows.Forms.ComboBox()
        Me.Q借主コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q入居者件数BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.入居者抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.都道府県コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.都道府県名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.市区町村コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.市区町村名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.丁目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.番地DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居有無DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q入居者抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.入居者抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.入居者コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.入居者コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.入居者抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.入居者名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Q入居者抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q入居者抽出TableAdapter()
        Me.郵便番号LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.市外局番LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.本日曜日TextBox = New System.Windows.Forms.TextBox()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.入居者勤務先名TextBox = New System.Windows.Forms.TextBox()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.借主名TextBox = New System.Windows.Forms.TextBox()
        Me.Q借主コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主コンボボックスTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.入居者コードTextBox2 = New System.Windows.Forms.TextBox()
        件Label = New System.Windows.Forms.Label()
        最終コードLabel = New System.Windows.Forms.Label()
        入居者勤務先電話番号Label1 = New System.Windows.Forms.Label()
        入居者勤務先郵便番号Label = New System.Windows.Forms.Label()
        入居者勤務先住所１Label = New System.Windows.Forms.Label()
        入居者勤務先住所２Label = New System.Windows.Forms.Label()
        入居者旧郵便番号Label = New System.Windows.Forms.Label()
        入居者旧住所１Label = New System.Windows.Forms.Label()
        入居者旧住所２Label = New System.Windows.Forms.Label()
        入居者コードLabel = New System.Windows.Forms.Label()
        入居者名Label = New System.Windows.Forms.Label()
        入居者フリガナLabel = New System.Windows.Forms.Label()
        貸主敬称Label = New System.Windows.Forms.Label()
        入居者郵便番号Label = New System.Windows.Forms.Label()
        入居者住所１Label = New System.Windows.Forms.Label()
        入居者住所２Label = New System.Windows.Forms.Label()
        入居者電話番号１Label = New System.Windows.Forms.Label()
        入居者電話番号２Label = New System.Windows.Forms.Label()
        入居者摘要Label = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        入居者勤務先名Label = New System.Windows.Forms.Label()
        借主からの転記Label = New System.Windows.Forms.Label()
        CType(Me.Q入居者最終コードBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q入居者件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入居者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q入居者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入居者BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T入居者BindingNavigator.SuspendLayout()
        CType(Me.Q入居者最終コードBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q借主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q入居者件数BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.入居者抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q入居者抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.入居者抽出ToolStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '件Label
        '
        件Label.AutoSize = True
        件Label.Location = New System.Drawing.Point(467, 70)
        件Label.Name = "件Label"
        件Label.Size = New System.Drawing.Size(22, 15)
        件Label.TabIndex = 586
        件Label.Text = "件"
        '
        '最終コードLabel
        '
        最終コードLabel.AutoSize = True
        最終コードLabel.Location = New System.Drawing.Point(248, 71)
        最終コードLabel.Name = "最終コードLabel"
        最終コードLabel.Size = New System.Drawing.Size(73, 15)
        最終コードLabel.TabIndex = 585
        最終コードLabel.Text = "最終コード:"
        '
        '入居者勤務先電話番号Label1
        '
        入居者勤務先電話番号Label1.AutoSize = True
        入居者勤務先電話番号Label1.Location = New System.Drawing.Point(652, 338)
        入居者勤務先電話番号Label1.Name = "入居者勤務先電話番号Label1"
        入居者勤務先電話番号Label1.Size = New System.Drawing.Size(160, 15)
        入居者勤務先電話番号Label1.TabIndex = 583
        入居者勤務先電話番号Label1.Text = "入居者勤務先電話番号:"
        '
        '入居者勤務先郵便番号Label
        '
        入居者勤務先郵便番号Label.AutoSize = True
        入居者勤務先郵便番号Label.Location = New System.Drawing.Point(651, 254)
        入居者勤務先郵便番号Label.Name = "入居者勤務先郵便番号Label"
        入居者勤務先郵便番号Label.Size = New System.Drawing.Size(160, 15)
        入居者勤務先郵便番号Label.TabIndex = 576
        入居者勤務先郵便番号Label.Text = "入居者勤務先郵便番号:"
        '
        '入居者勤務先住所１Label
        '
        入居者勤務先住所１Label.AutoSize = True
        入居者勤務先住所１Label.Location = New System.Drawing.Point(672, 282)
        入居者勤務先住所１Label.Name = "入居者勤務先住所１Label"
        入居者勤務先住所１Label.Size = New System.Drawing.Size(140, 15)
        入居者勤務先住所１Label.TabIndex = 578
        入居者勤務先住所１Label.Text = "入居者勤務先住所１:"
        '
        '入居者勤務先住所２Label
        '
        入居者勤務先住所２Label.AutoSize = True
        入居者勤務先住所２Label.Location = New System.Drawing.Point(672, 310)
        入居者勤務先住所２Label.Name = "入居者勤務先住所２Label"
        入居者勤務先住所２Label.Size = New System.Drawing.Size(140, 15)
        入居者勤務先住所２Label.TabIndex = 580
        入居者勤務先住所２Label.Text = "入居者勤務先住所２:"
        '
        '入居者旧郵便番号Label
        '
        入居者旧郵便番号Label.AutoSize = True
        入居者旧郵便番号Label.Location = New System.Drawing.Point(681, 141)
        入居者旧郵便番号Label.Name = "入居者旧郵便番号Label"
        入居者旧郵便番号Label.Size = New System.Drawing.Size(130, 15)
        入居者旧郵便番号Label.TabIndex = 570
        入居者旧郵便番号Label.Text = "入居者旧郵便番号:"
        '
        '入居者旧住所１Label
        '
        入居者旧住所１Label.AutoSize = True
        入居者旧住所１Label.Location = New System.Drawing.Point(701, 169)
        入居者旧住所１Label.Name = "入居者旧住所１Label"
        入居者旧住所１Label.Size = New System.Drawing.Size(110, 15)
        入居者旧住所１Label.TabIndex = 572
        入居者旧住所１Label.Text = "入居者旧住所１:"
        '
        '入居者旧住所２Label
        '
        入居者旧住所２Label.AutoSize = True
        入居者旧住所２Label.Location = New System.Drawing.Point(716, 197)
        入居者旧住所２Label.Name = "入居者旧住所２Label"
        入居者旧住所２Label.Size = New System.Drawing.Size(95, 15)
        入居者旧住所２Label.TabIndex = 574
        入居者旧住所２Label.Text = "入居者住所２:"
        '
        '入居者コードLabel
        '
        入居者コードLabel.AutoSize = True
        入居者コードLabel.Location = New System.Drawing.Point(233, 169)
        入居者コードLabel.Name = "入居者コードLabel"
        入居者コードLabel.Size = New System.Drawing.Size(88, 15)
        入居者コードLabel.TabIndex = 550
        入居者コードLabel.Text = "入居者コード:"
        '
        '入居者名Label
        '
        入居者名Label.AutoSize = True
        入居者名Label.Location = New System.Drawing.Point(251, 197)
        入居者名Label.Name = "入居者名Label"
        入居者名Label.Size = New System.Drawing.Size(70, 15)
        入居者名Label.TabIndex = 551
        入居者名Label.Text = "入居者名:"
        '
        '入居者フリガナLabel
        '
        入居者フリガナLabel.AutoSize = True
        入居者フリガナLabel.Location = New System.Drawing.Point(223, 225)
        入居者フリガナLabel.Name = "入居者フリガナLabel"
        入居者フリガナLabel.Size = New System.Drawing.Size(98, 15)
        入居者フリガナLabel.TabIndex = 553
        入居者フリガナLabel.Text = "入居者フリガナ:"
        '
        '貸主敬称Label
        '
        貸主敬称Label.AutoSize = True
        貸主敬称Label.Location = New System.Drawing.Point(510, 197)
        貸主敬称Label.Name = "貸主敬称Label"
        貸主敬称Label.Size = New System.Drawing.Size(40, 15)
        貸主敬称Label.TabIndex = 555
        貸主敬称Label.Text = "敬称:"
        '
        '入居者郵便番号Label
        '
        入居者郵便番号Label.AutoSize = True
        入居者郵便番号Label.Location = New System.Drawing.Point(206, 253)
        入居者郵便番号Label.Name = "入居者郵便番号Label"
        入居者郵便番号Label.Size = New System.Drawing.Size(115, 15)
        入居者郵便番号Label.TabIndex = 556
        入居者郵便番号Label.Text = "入居者郵便番号:"
        '
        '入居者住所１Label
        '
        入居者住所１Label.AutoSize = True
        入居者住所１Label.Location = New System.Drawing.Point(226, 281)
        入居者住所１Label.Name = "入居者住所１Label"
        入居者住所１Label.Size = New System.Drawing.Size(95, 15)
        入居者住所１Label.TabIndex = 558
        入居者住所１Label.Text = "入居者住所１:"
        '
        '入居者住所２Label
        '
        入居者住所２Label.AutoSize = True
        入居者住所２Label.Location = New System.Drawing.Point(226, 309)
        入居者住所２Label.Name = "入居者住所２Label"
        入居者住所２Label.Size = New System.Drawing.Size(95, 15)
        入居者住所２Label.TabIndex = 560
        入居者住所２Label.Text = "入居者住所２:"
        '
        '入居者電話番号１Label
        '
        入居者電話番号１Label.AutoSize = True
        入居者電話番号１Label.Location = New System.Drawing.Point(206, 337)
        入居者電話番号１Label.Name = "入居者電話番号１Label"
        入居者電話番号１Label.Size = New System.Drawing.Size(115, 15)
        入居者電話番号１Label.TabIndex = 562
        入居者電話番号１Label.Text = "入居者電話番号:"
        '
        '入居者電話番号２Label
        '
        入居者電話番号２Label.AutoSize = True
        入居者電話番号２Label.Location = New System.Drawing.Point(173, 365)
        入居者電話番号２Label.Name = "入居者電話番号２Label"
        入居者電話番号２Label.Size = New System.Drawing.Size(145, 15)
        入居者電話番号２Label.TabIndex = 564
        入居者電話番号２Label.Text = "入居者携帯電話番号:"
        '
        '入居者摘要Label
        '
        入居者摘要Label.AutoSize = True
        入居者摘要Label.Location = New System.Drawing.Point(725, 367)
        入居者摘要Label.Name = "入居者摘要Label"
        入居者摘要Label.Size = New System.Drawing.Size(85, 15)
        入居者摘要Label.TabIndex = 566
        入居者摘要Label.Text = "入居者摘要:"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(853, 686)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 650
        入力日Label.Text = "入力日:"
        '
        '入居者勤務先名Label
        '
        入居者勤務先名Label.AutoSize = True
        入居者勤務先名Label.Location = New System.Drawing.Point(695, 225)
        入居者勤務先名Label.Name = "入居者勤務先名Label"
        入居者勤務先名Label.Size = New System.Drawing.Size(115, 15)
        入居者勤務先名Label.TabIndex = 799
        入居者勤務先名Label.Text = "入居者勤務先名:"
        '
        '借主からの転記Label
        '
        借主からの転記Label.AutoSize = True
        借主からの転記Label.Location = New System.Drawing.Point(214, 141)
        借主からの転記Label.Name = "借主からの転記Label"
        借主からの転記Label.Size = New System.Drawing.Size(104, 15)
        借主からの転記Label.TabIndex = 808
        借主からの転記Label.Text = "借主からの転記:"
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(396, 23)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 598
        Me.削除Button.Text = "削除"
        Me.ToolTip.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.Location = New System.Drawing.Point(492, 23)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(90, 30)
        Me.検索Button.TabIndex = 597
        Me.検索Button.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button, "検索")
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.Location = New System.Drawing.Point(300, 23)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 596
        Me.変更Button.Text = "変更"
        Me.ToolTip.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.Location = New System.Drawing.Point(108, 23)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 595
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.Location = New System.Drawing.Point(204, 23)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 594
        Me.クリアButton.Text = "クリア"
        Me.ToolTip.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.Location = New System.Drawing.Point(876, 23)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(90, 30)
        Me.最後へButton.TabIndex = 593
        Me.最後へButton.Text = "最後へ"
        Me.ToolTip.SetToolTip(Me.最後へButton, "最後へ")
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.Location = New System.Drawing.Point(780, 23)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(90, 30)
        Me.次へButton.TabIndex = 592
        Me.次へButton.Text = "次へ"
        Me.ToolTip.SetToolTip(Me.次へButton, "次へ")
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '前へButton
        '
        Me.前へButton.Location = New System.Drawing.Point(684, 23)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(90, 30)
        Me.前へButton.TabIndex = 591
        Me.前へButton.Text = "前へ"
        Me.ToolTip.SetToolTip(Me.前へButton, "前へ")
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '最初へButton
        '
        Me.最初へButton.Location = New System.Drawing.Point(588, 23)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(90, 30)
        Me.最初へButton.TabIndex = 590
        Me.最初へButton.Text = "最初へ"
        Me.ToolTip.SetToolTip(Me.最初へButton, "最初へ")
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(12, 23)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 589
        Me.メニューButton.Text = "メニュー"
        Me.ToolTip.SetToolTip(Me.メニューButton, "メニュー")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '入居者最終コードTextBox
        '
        Me.入居者最終コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.入居者最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q入居者最終コードBindingSource1, "入居者コードの最大", True))
        Me.入居者最終コードTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者最終コードTextBox.Location = New System.Drawing.Point(327, 68)
        Me.入居者最終コードTextBox.Name = "入居者最終コードTextBox"
        Me.入居者最終コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.入居者最終コードTextBox.TabIndex = 588
        '
        'Q入居者最終コードBindingSource1
        '
        Me.Q入居者最終コードBindingSource1.DataMember = "Q入居者最終コード"
        Me.Q入居者最終コードBindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '入居者件数TextBox
        '
        Me.入居者件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.入居者件数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q入居者件数BindingSource, "入居者コードのカウント", True))
        Me.入居者件数TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者件数TextBox.Location = New System.Drawing.Point(413, 68)
        Me.入居者件数TextBox.Name = "入居者件数TextBox"
        Me.入居者件数TextBox.Size = New System.Drawing.Size(48, 22)
        Me.入居者件数TextBox.TabIndex = 587
        '
        'Q入居者件数BindingSource
        '
        Me.Q入居者件数BindingSource.DataMember = "Q入居者件数"
        Me.Q入居者件数BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '入居者勤務先電話番号TextBox
        '
        Me.入居者勤務先電話番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者勤務先電話番号", True))
        Me.入居者勤務先電話番号TextBox.Location = New System.Drawing.Point(825, 335)
        Me.入居者勤務先電話番号TextBox.Name = "入居者勤務先電話番号TextBox"
        Me.入居者勤務先電話番号TextBox.Size = New System.Drawing.Size(104, 22)
        Me.入居者勤務先電話番号TextBox.TabIndex = 14
        '
        'T入居者BindingSource
        '
        Me.T入居者BindingSource.DataMember = "T入居者"
        Me.T入居者BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(509, 66)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 582
        '
        '入居者勤務先郵便番号TextBox
        '
        Me.入居者勤務先郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者勤務先郵便番号", True))
        Me.入居者勤務先郵便番号TextBox.Location = New System.Drawing.Point(825, 250)
        Me.入居者勤務先郵便番号TextBox.Name = "入居者勤務先郵便番号TextBox"
        Me.入居者勤務先郵便番号TextBox.Size = New System.Drawing.Size(72, 22)
        Me.入居者勤務先郵便番号TextBox.TabIndex = 11
        '
        '入居者勤務先住所１TextBox
        '
        Me.入居者勤務先住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者勤務先住所１", True))
        Me.入居者勤務先住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者勤務先住所１TextBox.Location = New System.Drawing.Point(825, 278)
        Me.入居者勤務先住所１TextBox.Name = "入居者勤務先住所１TextBox"
        Me.入居者勤務先住所１TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者勤務先住所１TextBox.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.入居者勤務先住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '入居者勤務先住所２TextBox
        '
        Me.入居者勤務先住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者勤務先住所２", True))
        Me.入居者勤務先住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者勤務先住所２TextBox.Location = New System.Drawing.Point(825, 306)
        Me.入居者勤務先住所２TextBox.Name = "入居者勤務先住所２TextBox"
        Me.入居者勤務先住所２TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者勤務先住所２TextBox.TabIndex = 13
        '
        '入居者旧郵便番号TextBox
        '
        Me.入居者旧郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者旧郵便番号", True))
        Me.入居者旧郵便番号TextBox.Location = New System.Drawing.Point(825, 137)
        Me.入居者旧郵便番号TextBox.Name = "入居者旧郵便番号TextBox"
        Me.入居者旧郵便番号TextBox.Size = New System.Drawing.Size(72, 22)
        Me.入居者旧郵便番号TextBox.TabIndex = 8
        '
        '入居者旧住所１TextBox
        '
        Me.入居者旧住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者旧住所１", True))
        Me.入居者旧住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者旧住所１TextBox.Location = New System.Drawing.Point(825, 165)
        Me.入居者旧住所１TextBox.Name = "入居者旧住所１TextBox"
        Me.入居者旧住所１TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者旧住所１TextBox.TabIndex = 9
        Me.ToolTip.SetToolTip(Me.入居者旧住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '入居者旧住所２TextBox
        '
        Me.入居者旧住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者旧住所２", True))
        Me.入居者旧住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者旧住所２TextBox.Location = New System.Drawing.Point(825, 193)
        Me.入居者旧住所２TextBox.Name = "入居者旧住所２TextBox"
        Me.入居者旧住所２TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者旧住所２TextBox.TabIndex = 10
        '
        '入居者敬称ComboBox
        '
        Me.入居者敬称ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者敬称", True))
        Me.入居者敬称ComboBox.FormattingEnabled = True
        Me.入居者敬称ComboBox.Items.AddRange(New Object() {"様", "御中"})
        Me.入居者敬称ComboBox.Location = New System.Drawing.Point(557, 194)
        Me.入居者敬称ComboBox.Name = "入居者敬称ComboBox"
        Me.入居者敬称ComboBox.Size = New System.Drawing.Size(64, 23)
        Me.入居者敬称ComboBox.TabIndex = 569
        '
        '入居者コードComboBox
        '
        Me.入居者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者コード", True))
        Me.入居者コードComboBox.DataSource = Me.Q入居者コンボボックスBindingSource
        Me.入居者コードComboBox.DisplayMember = "入居者コード"
        Me.入居者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.入居者コードComboBox.DropDownWidth = 200
        Me.入居者コードComboBox.FormattingEnabled = True
        Me.入居者コードComboBox.Location = New System.Drawing.Point(327, 166)
        Me.入居者コードComboBox.MaxDropDownItems = 32
        Me.入居者コードComboBox.MaxLength = 5
        Me.入居者コードComboBox.Name = "入居者コードComboBox"
        Me.入居者コードComboBox.Size = New System.Drawing.Size(80, 23)
        Me.入居者コードComboBox.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.入居者コードComboBox, "５桁で入力してください。")
        Me.入居者コードComboBox.ValueMember = "入居者コード"
        '
        'Q入居者コンボボックスBindingSource
        '
        Me.Q入居者コンボボックスBindingSource.DataMember = "Q入居者コンボボックス"
        Me.Q入居者コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '入居者名TextBox
        '
        Me.入居者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者名", True))
        Me.入居者名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者名TextBox.Location = New System.Drawing.Point(327, 194)
        Me.入居者名TextBox.Name = "入居者名TextBox"
        Me.入居者名TextBox.Size = New System.Drawing.Size(177, 22)
        Me.入居者名TextBox.TabIndex = 1
        '
        '入居者フリガナTextBox
        '
        Me.入居者フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者フリガナ", True))
        Me.入居者フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.入居者フリガナTextBox.Location = New System.Drawing.Point(327, 222)
        Me.入居者フリガナTextBox.Name = "入居者フリガナTextBox"
        Me.入居者フリガナTextBox.Size = New System.Drawing.Size(177, 22)
        Me.入居者フリガナTextBox.TabIndex = 2
        '
        '入居者郵便番号TextBox
        '
        Me.入居者郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者郵便番号", True))
        Me.入居者郵便番号TextBox.Location = New System.Drawing.Point(327, 250)
        Me.入居者郵便番号TextBox.Name = "入居者郵便番号TextBox"
        Me.入居者郵便番号TextBox.Size = New System.Drawing.Size(72, 22)
        Me.入居者郵便番号TextBox.TabIndex = 3
        '
        '入居者住所１TextBox
        '
        Me.入居者住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者住所１", True))
        Me.入居者住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者住所１TextBox.Location = New System.Drawing.Point(327, 278)
        Me.入居者住所１TextBox.Name = "入居者住所１TextBox"
        Me.入居者住所１TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者住所１TextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.入居者住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '入居者住所２TextBox
        '
        Me.入居者住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者住所２", True))
        Me.入居者住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者住所２TextBox.Location = New System.Drawing.Point(327, 306)
        Me.入居者住所２TextBox.Name = "入居者住所２TextBox"
        Me.入居者住所２TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者住所２TextBox.TabIndex = 5
        '
        '入居者電話番号１TextBox
        '
        Me.入居者電話番号１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者電話番号１", True))
        Me.入居者電話番号１TextBox.Location = New System.Drawing.Point(327, 334)
        Me.入居者電話番号１TextBox.Name = "入居者電話番号１TextBox"
        Me.入居者電話番号１TextBox.Size = New System.Drawing.Size(104, 22)
        Me.入居者電話番号１TextBox.TabIndex = 6
        '
        '入居者電話番号２TextBox
        '
        Me.入居者電話番号２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者電話番号２", True))
        Me.入居者電話番号２TextBox.Location = New System.Drawing.Point(327, 362)
        Me.入居者電話番号２TextBox.Name = "入居者電話番号２TextBox"
        Me.入居者電話番号２TextBox.Size = New System.Drawing.Size(112, 22)
        Me.入居者電話番号２TextBox.TabIndex = 7
        '
        '入居者摘要TextBox
        '
        Me.入居者摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者摘要", True))
        Me.入居者摘要TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者摘要TextBox.Location = New System.Drawing.Point(825, 363)
        Me.入居者摘要TextBox.Multiline = True
        Me.入居者摘要TextBox.Name = "入居者摘要TextBox"
        Me.入居者摘要TextBox.Size = New System.Drawing.Size(285, 61)
        Me.入居者摘要TextBox.TabIndex = 15
        '
        'T入居者TableAdapter
        '
        Me.T入居者TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T入居者TableAdapter = Me.T入居者TableAdapter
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
        'T入居者BindingNavigator
        '
        Me.T入居者BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T入居者BindingNavigator.BindingSource = Me.T入居者BindingSource
        Me.T入居者BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T入居者BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T入居者BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T入居者BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T入居者BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T入居者BindingNavigatorSaveItem, Me.データDToolStripMenuItem})
        Me.T入居者BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T入居者BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T入居者BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T入居者BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T入居者BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T入居者BindingNavigator.Name = "T入居者BindingNavigator"
        Me.T入居者BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T入居者BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T入居者BindingNavigator.TabIndex = 600
        Me.T入居者BindingNavigator.Text = "BindingNavigator1"
        Me.T入居者BindingNavigator.Visible = False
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
        'T入居者BindingNavigatorSaveItem
        '
        Me.T入居者BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T入居者BindingNavigatorSaveItem.Image = CType(resources.GetObject("T入居者BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T入居者BindingNavigatorSaveItem.Name = "T入居者BindingNavigatorSaveItem"
        Me.T入居者BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T入居者BindingNavigatorSaveItem.Text = "データの保存"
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
        'Q入居者コンボボックスTableAdapter
        '
        Me.Q入居者コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q入居者件数TableAdapter
        '
        Me.Q入居者件数TableAdapter.ClearBeforeFill = True
        '
        'Q入居者最終コードBindingSource
        '
        Me.Q入居者最終コードBindingSource.DataMember = "Q入居者最終コード"
        Me.Q入居者最終コードBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q入居者最終コードTableAdapter
        '
        Me.Q入居者最終コードTableAdapter.ClearBeforeFill = True
        '
        '郵便番号LinkLabel
        '
        Me.郵便番号LinkLabel.AutoSize = True
        Me.郵便番号LinkLabel.Location = New System.Drawing.Point(405, 253)
        Me.郵便番号LinkLabel.Name = "郵便番号LinkLabel"
        Me.郵便番号LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.郵便番号LinkLabel.TabIndex = 601
        Me.郵便番号LinkLabel.TabStop = True
        Me.郵便番号LinkLabel.Text = "郵便番号"
        '
        '郵便番号LinkLabel2
        '
        Me.郵便番号LinkLabel2.AutoSize = True
        Me.郵便番号LinkLabel2.Location = New System.Drawing.Point(903, 141)
        Me.郵便番号LinkLabel2.Name = "郵便番号LinkLabel2"
        Me.郵便番号LinkLabel2.Size = New System.Drawing.Size(67, 15)
        Me.郵便番号LinkLabel2.TabIndex = 602
        Me.郵便番号LinkLabel2.TabStop = True
        Me.郵便番号LinkLabel2.Text = "郵便番号"
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(1164, 23)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 605
        Me.戻るButton.Text = "戻る"
        Me.ToolTip.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '一覧表Button
        '
        Me.一覧表Button.Location = New System.Drawing.Point(1068, 23)
        Me.一覧表Button.Name = "一覧表Button"
        Me.一覧表Button.Size = New System.Drawing.Size(90, 30)
        Me.一覧表Button.TabIndex = 604
        Me.一覧表Button.Text = "一覧表"
        Me.ToolTip.SetToolTip(Me.一覧表Button, "一覧表")
        Me.一覧表Button.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(972, 23)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 603
        Me.印刷Button.Text = "印刷"
        Me.ToolTip.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '借主転記Button
        '
        Me.借主転記Button.Location = New System.Drawing.Point(542, 35)
        Me.借主転記Button.Name = "借主転記Button"
        Me.借主転記Button.Size = New System.Drawing.Size(90, 30)
        Me.借主転記Button.TabIndex = 789
        Me.借主転記Button.Text = "転記"
        Me.ToolTip.SetToolTip(Me.借主転記Button, "借主転記")
        Me.借主転記Button.UseVisualStyleBackColor = True
        '
        '検索Button2
        '
        Me.検索Button2.CausesValidation = False
        Me.検索Button2.Location = New System.Drawing.Point(492, 23)
        Me.検索Button2.Name = "検索Button2"
        Me.検索Button2.Size = New System.Drawing.Size(90, 30)
        Me.検索Button2.TabIndex = 803
        Me.検索Button2.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button2, "検索")
        Me.検索Button2.UseVisualStyleBackColor = True
        '
        '借主コードComboBox
        '
        Me.借主コードComboBox.DataSource = Me.Q借主コンボボックスBindingSource
        Me.借主コードComboBox.DisplayMember = "借主コード"
        Me.借主コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.借主コードComboBox.DropDownWidth = 200
        Me.借主コードComboBox.FormattingEnabled = True
        Me.借主コードComboBox.Location = New System.Drawing.Point(327, 137)
        Me.借主コードComboBox.MaxDropDownItems = 32
        Me.借主コードComboBox.MaxLength = 5
        Me.借主コードComboBox.Name = "借主コードComboBox"
        Me.借主コードComboBox.Size = New System.Drawing.Size(80, 23)
        Me.借主コードComboBox.TabIndex = 806
        Me.ToolTip.SetToolTip(Me.借主コードComboBox, "５桁で入力してください。")
        '
        'Q借主コンボボックスBindingSource
        '
        Me.Q借主コンボボックスBindingSource.DataMember = "Q借主コンボボックス"
        Me.Q借主コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q入居者件数BindingSource1
        '
        Me.Q入居者件数BindingSource1.DataMember = "Q入居者件数"
        Me.Q入居者件数BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd_HH:mm:ss"))
        Me.入力日TextBox.Location = New System.Drawing.Point(914, 683)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 649
        '
        '入居者抽出DataGridView
        '
        Me.入居者抽出DataGridView.AllowUserToAddRows = False
        Me.入居者抽出DataGridView.AllowUserToDeleteRows = False
        Me.入居者抽出DataGridView.AllowUserToOrderColumns = True
        Me.入居者抽出DataGridView.AllowUserToResizeColumns = False
        Me.入居者抽出DataGridView.AllowUserToResizeRows = False
        Me.入居者抽出DataGridView.AutoGenerateColumns = False
        Me.入居者抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.入居者抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn, Me.物件名称DataGridViewTextBoxColumn, Me.指定場所DataGridViewTextBoxColumn, Me.都道府県コードDataGridViewTextBoxColumn, Me.都道府県名DataGridViewTextBoxColumn, Me.市区町村コードDataGridViewTextBoxColumn, Me.市区町村名DataGridViewTextBoxColumn, Me.丁目DataGridViewTextBoxColumn, Me.番地DataGridViewTextBoxColumn, Me.貸主コードDataGridViewTextBoxColumn, Me.貸主名DataGridViewTextBoxColumn, Me.借主コードDataGridViewTextBoxColumn, Me.借主名DataGridViewTextBoxColumn, Me.入居者コードDataGridViewTextBoxColumn, Me.入居者名DataGridViewTextBoxColumn, Me.保証人コードDataGridViewTextBoxColumn, Me.保証人名DataGridViewTextBoxColumn, Me.入居有無DataGridViewTextBoxColumn})
        Me.入居者抽出DataGridView.DataSource = Me.Q入居者抽出BindingSource
        Me.入居者抽出DataGridView.Location = New System.Drawing.Point(176, 333)
        Me.入居者抽出DataGridView.Name = "入居者抽出DataGridView"
        Me.入居者抽出DataGridView.ReadOnly = True
        Me.入居者抽出DataGridView.RowHeadersWidth = 51
        Me.入居者抽出DataGridView.RowTemplate.Height = 24
        Me.入居者抽出DataGridView.Size = New System.Drawing.Size(910, 344)
        Me.入居者抽出DataGridView.TabIndex = 787
        '
        '物件コードDataGridViewTextBoxColumn
        '
        Me.物件コードDataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.HeaderText = "コード"
        Me.物件コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件コードDataGridViewTextBoxColumn.Name = "物件コードDataGridViewTextBoxColumn"
        Me.物件コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.物件コードDataGridViewTextBoxColumn.Width = 60
        '
        '物件名称DataGridViewTextBoxColumn
        '
        Me.物件名称DataGridViewTextBoxColumn.DataPropertyName = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.HeaderText = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件名称DataGridViewTextBoxColumn.Name = "物件名称DataGridViewTextBoxColumn"
        Me.物件名称DataGridViewTextBoxColumn.ReadOnly = True
        Me.物件名称DataGridViewTextBoxColumn.Width = 170
        '
        '指定場所DataGridViewTextBoxColumn
        '
        Me.指定場所DataGridViewTextBoxColumn.DataPropertyName = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.HeaderText = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.指定場所DataGridViewTextBoxColumn.Name = "指定場所DataGridViewTextBoxColumn"
        Me.指定場所DataGridViewTextBoxColumn.ReadOnly = True
        Me.指定場所DataGridViewTextBoxColumn.Width = 89
        '
        '都道府県コードDataGridViewTextBoxColumn
        '
        Me.都道府県コードDataGridViewTextBoxColumn.DataPropertyName = "都道府県コード"
        Me.都道府県コードDataGridViewTextBoxColumn.HeaderText = "都道府県コード"
        Me.都道府県コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.都道府県コードDataGridViewTextBoxColumn.Name = "都道府県コードDataGridViewTextBoxColumn"
        Me.都道府県コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.都道府県コードDataGridViewTextBoxColumn.Visible = False
        Me.都道府県コードDataGridViewTextBoxColumn.Width = 125
        '
        '都道府県名DataGridViewTextBoxColumn
        '
        Me.都道府県名DataGridViewTextBoxColumn.DataPropertyName = "都道府県名"
        Me.都道府県名DataGridViewTextBoxColumn.HeaderText = "都道府県名"
        Me.都道府県名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.都道府県名DataGridViewTextBoxColumn.Name = "都道府県名DataGridViewTextBoxColumn"
        Me.都道府県名DataGridViewTextBoxColumn.ReadOnly = True
        Me.都道府県名DataGridViewTextBoxColumn.Visible = False
        Me.都道府県名DataGridViewTextBoxColumn.Width = 125
        '
        '市区町村コードDataGridViewTextBoxColumn
        '
        Me.市区町村コードDataGridViewTextBoxColumn.DataPropertyName = "市区町村コード"
        Me.市区町村コードDataGridViewTextBoxColumn.HeaderText = "市区町村コード"
        Me.市区町村コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.市区町村コードDataGridViewTextBoxColumn.Name = "市区町村コードDataGridViewTextBoxColumn"
        Me.市区町村コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.市区町村コードDataGridViewTextBoxColumn.Visible = False
        Me.市区町村コードDataGridViewTextBoxColumn.Width = 125
        '
        '市区町村名DataGridViewTextBoxColumn
        '
        Me.市区町村名DataGridViewTextBoxColumn.DataPropertyName = "市区町村名"
        Me.市区町村名DataGridViewTextBoxColumn.HeaderText = "市区町村名"
        Me.市区町村名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.市区町村名DataGridViewTextBoxColumn.Name = "市区町村名DataGridViewTextBoxColumn"
        Me.市区町村名DataGridViewTextBoxColumn.ReadOnly = True
        Me.市区町村名DataGridViewTextBoxColumn.Width = 125
        '
        '丁目DataGridViewTextBoxColumn
        '
        Me.丁目DataGridViewTextBoxColumn.DataPropertyName = "丁目"
        Me.丁目DataGridViewTextBoxColumn.HeaderText = "丁目"
        Me.丁目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.丁目DataGridViewTextBoxColumn.Name = "丁目DataGridViewTextBoxColumn"
        Me.丁目DataGridViewTextBoxColumn.ReadOnly = True
        Me.丁目DataGridViewTextBoxColumn.Width = 80
        '
        '番地DataGridViewTextBoxColumn
        '
        Me.番地DataGridViewTextBoxColumn.DataPropertyName = "番地"
        Me.番地DataGridViewTextBoxColumn.HeaderText = "番地"
        Me.番地DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.番地DataGridViewTextBoxColumn.Name = "番地DataGridViewTextBoxColumn"
        Me.番地DataGridViewTextBoxColumn.ReadOnly = True
        Me.番地DataGridViewTextBoxColumn.Width = 80
        '
        '貸主コードDataGridViewTextBoxColumn
        '
        Me.貸主コードDataGridViewTextBoxColumn.DataPropertyName = "貸主コード"
        Me.貸主コードDataGridViewTextBoxColumn.HeaderText = "貸主コード"
        Me.貸主コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主コードDataGridViewTextBoxColumn.Name = "貸主コードDataGridViewTextBoxColumn"
        Me.貸主コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主コードDataGridViewTextBoxColumn.Visible = False
        Me.貸主コードDataGridViewTextBoxColumn.Width = 125
        '
        '貸主名DataGridViewTextBoxColumn
        '
        Me.貸主名DataGridViewTextBoxColumn.DataPropertyName = "貸主名"
        Me.貸主名DataGridViewTextBoxColumn.HeaderText = "貸主名"
        Me.貸主名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主名DataGridViewTextBoxColumn.Name = "貸主名DataGridViewTextBoxColumn"
        Me.貸主名DataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主名DataGridViewTextBoxColumn.Visible = False
        Me.貸主名DataGridViewTextBoxColumn.Width = 125
        '
        '借主コードDataGridViewTextBoxColumn
        '
        Me.借主コードDataGridViewTextBoxColumn.DataPropertyName = "借主コード"
        Me.借主コードDataGridViewTextBoxColumn.HeaderText = "借主コード"
        Me.借主コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.借主コードDataGridViewTextBoxColumn.Name = "借主コードDataGridViewTextBoxColumn"
        Me.借主コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.借主コードDataGridViewTextBoxColumn.Visible = False
        Me.借主コードDataGridViewTextBoxColumn.Width = 125
        '
        '借主名DataGridViewTextBoxColumn
        '
        Me.借主名DataGridViewTextBoxColumn.DataPropertyName = "借主名"
        Me.借主名DataGridViewTextBoxColumn.HeaderText = "借主名"
        Me.借主名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.借主名DataGridViewTextBoxColumn.Name = "借主名DataGridViewTextBoxColumn"
        Me.借主名DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主名DataGridViewTextBoxColumn.Visible = False
        Me.借主名DataGridViewTextBoxColumn.Width = 125
        '
        '入居者コードDataGridViewTextBoxColumn
        '
        Me.入居者コードDataGridViewTextBoxColumn.DataPropertyName = "入居者コード"
        Me.入居者コードDataGridViewTextBoxColumn.HeaderText = "入居者コード"
        Me.入居者コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居者コードDataGridViewTextBoxColumn.Name = "入居者コードDataGridViewTextBoxColumn"
        Me.入居者コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者コードDataGridViewTextBoxColumn.Visible = False
        Me.入居者コードDataGridViewTextBoxColumn.Width = 125
        '
        '入居者名DataGridViewTextBoxColumn
        '
        Me.入居者名DataGridViewTextBoxColumn.DataPropertyName = "入居者名"
        Me.入居者名DataGridViewTextBoxColumn.HeaderText = "入居者名"
        Me.入居者名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居者名DataGridViewTextBoxColumn.Name = "入居者名DataGridViewTextBoxColumn"
        Me.入居者名DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者名DataGridViewTextBoxColumn.Visible = False
        Me.入居者名DataGridViewTextBoxColumn.Width = 125
        '
        '保証人コードDataGridViewTextBoxColumn
        '
        Me.保証人コードDataGridViewTextBoxColumn.DataPropertyName = "保証人コード"
        Me.保証人コードDataGridViewTextBoxColumn.HeaderText = "保証人コード"
        Me.保証人コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保証人コードDataGridViewTextBoxColumn.Name = "保証人コードDataGridViewTextBoxColumn"
        Me.保証人コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人コードDataGridViewTextBoxColumn.Visible = False
        Me.保証人コードDataGridViewTextBoxColumn.Width = 125
        '
        '保証人名DataGridViewTextBoxColumn
        '
        Me.保証人名DataGridViewTextBoxColumn.DataPropertyName = "保証人名"
        Me.保証人名DataGridViewTextBoxColumn.HeaderText = "保証人名"
        Me.保証人名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保証人名DataGridViewTextBoxColumn.Name = "保証人名DataGridViewTextBoxColumn"
        Me.保証人名DataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人名DataGridViewTextBoxColumn.Visible = False
        Me.保証人名DataGridViewTextBoxColumn.Width = 125
        '
        '入居有無DataGridViewTextBoxColumn
        '
        Me.入居有無DataGridViewTextBoxColumn.DataPropertyName = "入居有無"
        Me.入居有無DataGridViewTextBoxColumn.HeaderText = "入居有無"
        Me.入居有無DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居有無DataGridViewTextBoxColumn.Name = "入居有無DataGridViewTextBoxColumn"
        Me.入居有無DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居有無DataGridViewTextBoxColumn.Width = 60
        '
        'Q入居者抽出BindingSource
        '
        Me.Q入居者抽出BindingSource.DataMember = "Q入居者抽出"
        Me.Q入居者抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '入居者抽出ToolStrip
        '
        Me.入居者抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.入居者抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.入居者抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.入居者コードToolStripLabel, Me.入居者コードToolStripTextBox, Me.入居者抽出ToolStripButton, Me.入居者名ToolStripTextBox})
        Me.入居者抽出ToolStrip.Location = New System.Drawing.Point(0, 980)
        Me.入居者抽出ToolStrip.Name = "入居者抽出ToolStrip"
        Me.入居者抽出ToolStrip.Size = New System.Drawing.Size(1282, 27)
        Me.入居者抽出ToolStrip.TabIndex = 788
        Me.入居者抽出ToolStrip.Text = "FillToolStrip"
        Me.入居者抽出ToolStrip.Visible = False
        '
        '入居者コードToolStripLabel
        '
        Me.入居者コードToolStripLabel.Name = "入居者コードToolStripLabel"
        Me.入居者コードToolStripLabel.Size = New System.Drawing.Size(88, 24)
        Me.入居者コードToolStripLabel.Text = "入居者コード:"
        '
        '入居者コードToolStripTextBox
        '
        Me.入居者コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.入居者コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.入居者コードToolStripTextBox.Name = "入居者コードToolStripTextBox"
        Me.入居者コードToolStripTextBox.Size = New System.Drawing.Size(100, 27)
        '
        '入居者抽出ToolStripButton
        '
        Me.入居者抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.入居者抽出ToolStripButton.Name = "入居者抽出ToolStripButton"
        Me.入居者抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.入居者抽出ToolStripButton.Text = "検索"
        Me.入居者抽出ToolStripButton.ToolTipText = "検索"
        '
        '入居者名ToolStripTextBox
        '
        Me.入居者名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.入居者名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.入居者名ToolStripTextBox.Name = "入居者名ToolStripTextBox"
        Me.入居者名ToolStripTextBox.Size = New System.Drawing.Size(150, 27)
        '
        'Q入居者抽出TableAdapter
        '
        Me.Q入居者抽出TableAdapter.ClearBeforeFill = True
        '
        '郵便番号LinkLabel3
        '
        Me.郵便番号LinkLabel3.AutoSize = True
        Me.郵便番号LinkLabel3.Location = New System.Drawing.Point(907, 253)
        Me.郵便番号LinkLabel3.Name = "郵便番号LinkLabel3"
        Me.郵便番号LinkLabel3.Size = New System.Drawing.Size(67, 15)
        Me.郵便番号LinkLabel3.TabIndex = 790
        Me.郵便番号LinkLabel3.TabStop = True
        Me.郵便番号LinkLabel3.Text = "郵便番号"
        '
        '市外局番LinkLabel
        '
        Me.市外局番LinkLabel.AutoSize = True
        Me.市外局番LinkLabel.Location = New System.Drawing.Point(437, 337)
        Me.市外局番LinkLabel.Name = "市外局番LinkLabel"
        Me.市外局番LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.市外局番LinkLabel.TabIndex = 792
        Me.市外局番LinkLabel.TabStop = True
        Me.市外局番LinkLabel.Text = "市外局番"
        '
        '本日曜日TextBox
        '
        Me.本日曜日TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.本日曜日TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日曜日TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日曜日TextBox.Location = New System.Drawing.Point(1177, 2)
        Me.本日曜日TextBox.Multiline = True
        Me.本日曜日TextBox.Name = "本日曜日TextBox"
        Me.本日曜日TextBox.Size = New System.Drawing.Size(60, 15)
        Me.本日曜日TextBox.TabIndex = 796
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
        Me.本日日付TextBox.TabIndex = 794
        Me.本日日付TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '入居者勤務先名TextBox
        '
        Me.入居者勤務先名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T入居者BindingSource, "入居者勤務先名", True))
        Me.入居者勤務先名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者勤務先名TextBox.Location = New System.Drawing.Point(825, 221)
        Me.入居者勤務先名TextBox.Name = "入居者勤務先名TextBox"
        Me.入居者勤務先名TextBox.Size = New System.Drawing.Size(285, 22)
        Me.入居者勤務先名TextBox.TabIndex = 798
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(176, 683)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 805
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '借主名TextBox
        '
        Me.借主名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q借主コンボボックスBindingSource, "借主名", True))
        Me.借主名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主名TextBox.Location = New System.Drawing.Point(413, 138)
        Me.借主名TextBox.Name = "借主名TextBox"
        Me.借主名TextBox.Size = New System.Drawing.Size(147, 22)
        Me.借主名TextBox.TabIndex = 807
        '
        'Q借主コンボボックスTableAdapter
        '
        Me.Q借主コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.借主転記Button)
        Me.Panel1.Controls.Add(Me.入力日TextBox)
        Me.Panel1.Controls.Add(入力日Label)
        Me.Panel1.Controls.Add(Me.開くButton)
        Me.Panel1.Controls.Add(Me.入居者抽出DataGridView)
        Me.Panel1.Location = New System.Drawing.Point(28, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1225, 723)
        Me.Panel1.TabIndex = 809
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
        '入居者コードTextBox2
        '
        Me.入居者コードTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.入居者コードTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "コード抽出", True))
        Me.入居者コードTextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.入居者コードTextBox2.Location = New System.Drawing.Point(12, 69)
        Me.入居者コードTextBox2.Name = "入居者コードTextBox2"
        Me.入居者コードTextBox2.Size = New System.Drawing.Size(0, 22)
        Me.入居者コードTextBox2.TabIndex = 806
        '
        '入居者情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.入居者コードTextBox2)
        Me.Controls.Add(借主からの転記Label)
        Me.Controls.Add(Me.借主名TextBox)
        Me.Controls.Add(Me.借主コードComboBox)
        Me.Controls.Add(Me.検索Button2)
        Me.Controls.Add(入居者勤務先名Label)
        Me.Controls.Add(Me.入居者勤務先名TextBox)
        Me.Controls.Add(Me.本日曜日TextBox)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(Me.市外局番LinkLabel)
        Me.Controls.Add(Me.郵便番号LinkLabel3)
        Me.Controls.Add(Me.入居者抽出ToolStrip)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.一覧表Button)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.郵便番号LinkLabel2)
        Me.Controls.Add(Me.郵便番号LinkLabel)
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
        Me.Controls.Add(Me.入居者最終コードTextBox)
        Me.Controls.Add(件Label)
        Me.Controls.Add(Me.入居者件数TextBox)
        Me.Controls.Add(最終コードLabel)
        Me.Controls.Add(入居者勤務先電話番号Label1)
        Me.Controls.Add(Me.入居者勤務先電話番号TextBox)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(入居者勤務先郵便番号Label)
        Me.Controls.Add(Me.入居者勤務先郵便番号TextBox)
        Me.Controls.Add(入居者勤務先住所１Label)
        Me.Controls.Add(Me.入居者勤務先住所１TextBox)
        Me.Controls.Add(入居者勤務先住所２Label)
        Me.Controls.Add(Me.入居者勤務先住所２TextBox)
        Me.Controls.Add(入居者旧郵便番号Label)
        Me.Controls.Add(Me.入居者旧郵便番号TextBox)
        Me.Controls.Add(入居者旧住所１Label)
        Me.Controls.Add(Me.入居者旧住所１TextBox)
        Me.Controls.Add(入居者旧住所２Label)
        Me.Controls.Add(Me.入居者旧住所２TextBox)
        Me.Controls.Add(Me.入居者敬称ComboBox)
        Me.Controls.Add(Me.入居者コードComboBox)
        Me.Controls.Add(入居者コードLabel)
        Me.Controls.Add(入居者名Label)
        Me.Controls.Add(Me.入居者名TextBox)
        Me.Controls.Add(入居者フリガナLabel)
        Me.Controls.Add(Me.入居者フリガナTextBox)
        Me.Controls.Add(貸主敬称Label)
        Me.Controls.Add(入居者郵便番号Label)
        Me.Controls.Add(Me.入居者郵便番号TextBox)
        Me.Controls.Add(入居者住所１Label)
        Me.Controls.Add(Me.入居者住所１TextBox)
        Me.Controls.Add(入居者住所２Label)
        Me.Controls.Add(Me.入居者住所２TextBox)
        Me.Controls.Add(入居者電話番号１Label)
        Me.Controls.Add(Me.入居者電話番号１TextBox)
        Me.Controls.Add(入居者電話番号２Label)
        Me.Controls.Add(Me.入居者電話番号２TextBox)
        Me.Controls.Add(入居者摘要Label)
        Me.Controls.Add(Me.入居者摘要TextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T入居者BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "入居者情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入居者情報"
        CType(Me.Q入居者最終コードBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q入居者件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入居者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q入居者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入居者BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T入居者BindingNavigator.ResumeLayout(False)
        Me.T入居者BindingNavigator.PerformLayout()
        CType(Me.Q入居者最終コードBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q借主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q入居者件数BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.入居者抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q入居者抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.入居者抽出ToolStrip.ResumeLayout(False)
        Me.入居者抽出ToolStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
