Partial Class 借主情報
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 借主コードLabel As System.Windows.Forms.Label
        Dim 借主名Label As System.Windows.Forms.Label
        Dim 借主フリガナLabel As System.Windows.Forms.Label
        Dim 貸主敬称Label As System.Windows.Forms.Label
        Dim 借主郵便番号Label As System.Windows.Forms.Label
        Dim 借主住所１Label As System.Windows.Forms.Label
        Dim 借主住所２Label As System.Windows.Forms.Label
        Dim 借主電話番号１Label As System.Windows.Forms.Label
        Dim 借主電話番号２Label As System.Windows.Forms.Label
        Dim 借主ＦＡＸ番号Label As System.Windows.Forms.Label
        Dim 借主ＭａｉｌLabel As System.Windows.Forms.Label
        Dim 借主担当者Label As System.Windows.Forms.Label
        Dim 借主代表者名Label As System.Windows.Forms.Label
        Dim 法人個人の別Label As System.Windows.Forms.Label
        Dim 借主摘要Label As System.Windows.Forms.Label
        Dim 件Label As System.Windows.Forms.Label
        Dim 最終コードLabel As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(借主情報))
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.法人個人の別ComboBox = New System.Windows.Forms.ComboBox()
        Me.T借主BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.借主担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.Q担当者コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.借主コードComboBox = New System.Windows.Forms.ComboBox()
        Me.Q借主コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.借主担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.借主名TextBox = New System.Windows.Forms.TextBox()
        Me.借主フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.借主郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.借主住所１TextBox = New System.Windows.Forms.TextBox()
        Me.借主住所２TextBox = New System.Windows.Forms.TextBox()
        Me.借主電話番号１TextBox = New System.Windows.Forms.TextBox()
        Me.借主電話番号２TextBox = New System.Windows.Forms.TextBox()
        Me.借主ＦＡＸ番号TextBox = New System.Windows.Forms.TextBox()
        Me.借主ＭａｉｌTextBox = New System.Windows.Forms.TextBox()
        Me.借主代表者名TextBox = New System.Windows.Forms.TextBox()
        Me.借主摘要TextBox = New System.Windows.Forms.TextBox()
        Me.T借主TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T借主TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T借主BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T借主BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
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
        Me.Q担当者コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter()
        Me.Q借主コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主コンボボックスTableAdapter()
        Me.借主敬称ComboBox = New System.Windows.Forms.ComboBox()
        Me.借主最終コードTextBox = New System.Windows.Forms.TextBox()
        Me.借主件数TextBox = New System.Windows.Forms.TextBox()
        Me.Q借主件数BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q借主件数TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主件数TableAdapter()
        Me.Q借主最終コードBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q借主最終コードTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主最終コードTableAdapter()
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
        Me.郵便番号LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.一覧表Button = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.検索Button2 = New System.Windows.Forms.Button()
        Me.送信Button = New System.Windows.Forms.Button()
        Me.検索Button3 = New System.Windows.Forms.Button()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.借主抽出DataGridView = New System.Windows.Forms.DataGridView()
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
        Me.Q借主抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.借主抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.借主コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.借主コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.借主抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.借主名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Q借主抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q借主抽出TableAdapter()
        Me.市外局番LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.本日曜日TextBox = New System.Windows.Forms.TextBox()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.借主コードTextBox2 = New System.Windows.Forms.TextBox()
        借主コードLabel = New System.Windows.Forms.Label()
        借主名Label = New System.Windows.Forms.Label()
        借主フリガナLabel = New System.Windows.Forms.Label()
        貸主敬称Label = New System.Windows.Forms.Label()
        借主郵便番号Label = New System.Windows.Forms.Label()
        借主住所１Label = New System.Windows.Forms.Label()
        借主住所２Label = New System.Windows.Forms.Label()
        借主電話番号１Label = New System.Windows.Forms.Label()
        借主電話番号２Label = New System.Windows.Forms.Label()
        借主ＦＡＸ番号Label = New System.Windows.Forms.Label()
        借主ＭａｉｌLabel = New System.Windows.Forms.Label()
        借主担当者Label = New System.Windows.Forms.Label()
        借主代表者名Label = New System.Windows.Forms.Label()
        法人個人の別Label = New System.Windows.Forms.Label()
        借主摘要Label = New System.Windows.Forms.Label()
        件Label = New System.Windows.Forms.Label()
        最終コードLabel = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        CType(Me.T借主BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q担当者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q借主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T借主BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T借主BindingNavigator.SuspendLayout()
        CType(Me.Q借主件数BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q借主最終コードBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.借主抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q借主抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.借主抽出ToolStrip.SuspendLayout()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '借主コードLabel
        '
        借主コードLabel.AutoSize = True
        借主コードLabel.Location = New System.Drawing.Point(248, 140)
        借主コードLabel.Name = "借主コードLabel"
        借主コードLabel.Size = New System.Drawing.Size(73, 15)
        借主コードLabel.TabIndex = 386
        借主コードLabel.Text = "借主コード:"
        '
        '借主名Label
        '
        借主名Label.AutoSize = True
        借主名Label.Location = New System.Drawing.Point(266, 168)
        借主名Label.Name = "借主名Label"
        借主名Label.Size = New System.Drawing.Size(55, 15)
        借主名Label.TabIndex = 387
        借主名Label.Text = "借主名:"
        '
        '借主フリガナLabel
        '
        借主フリガナLabel.AutoSize = True
        借主フリガナLabel.Location = New System.Drawing.Point(238, 196)
        借主フリガナLabel.Name = "借主フリガナLabel"
        借主フリガナLabel.Size = New System.Drawing.Size(83, 15)
        借主フリガナLabel.TabIndex = 389
        借主フリガナLabel.Text = "借主フリガナ:"
        '
        '貸主敬称Label
        '
        貸主敬称Label.AutoSize = True
        貸主敬称Label.Location = New System.Drawing.Point(510, 168)
        貸主敬称Label.Name = "貸主敬称Label"
        貸主敬称Label.Size = New System.Drawing.Size(40, 15)
        貸主敬称Label.TabIndex = 391
        貸主敬称Label.Text = "敬称:"
        '
        '借主郵便番号Label
        '
        借主郵便番号Label.AutoSize = True
        借主郵便番号Label.Location = New System.Drawing.Point(221, 224)
        借主郵便番号Label.Name = "借主郵便番号Label"
        借主郵便番号Label.Size = New System.Drawing.Size(100, 15)
        借主郵便番号Label.TabIndex = 393
        借主郵便番号Label.Text = "借主郵便番号:"
        '
        '借主住所１Label
        '
        借主住所１Label.AutoSize = True
        借主住所１Label.Location = New System.Drawing.Point(241, 252)
        借主住所１Label.Name = "借主住所１Label"
        借主住所１Label.Size = New System.Drawing.Size(80, 15)
        借主住所１Label.TabIndex = 395
        借主住所１Label.Text = "借主住所１:"
        '
        '借主住所２Label
        '
        借主住所２Label.AutoSize = True
        借主住所２Label.Location = New System.Drawing.Point(241, 280)
        借主住所２Label.Name = "借主住所２Label"
        借主住所２Label.Size = New System.Drawing.Size(80, 15)
        借主住所２Label.TabIndex = 397
        借主住所２Label.Text = "借主住所２:"
        '
        '借主電話番号１Label
        '
        借主電話番号１Label.AutoSize = True
        借主電話番号１Label.Location = New System.Drawing.Point(221, 308)
        借主電話番号１Label.Name = "借主電話番号１Label"
        借主電話番号１Label.Size = New System.Drawing.Size(100, 15)
        借主電話番号１Label.TabIndex = 399
        借主電話番号１Label.Text = "借主電話番号:"
        '
        '借主電話番号２Label
        '
        借主電話番号２Label.AutoSize = True
        借主電話番号２Label.Location = New System.Drawing.Point(191, 336)
        借主電話番号２Label.Name = "借主電話番号２Label"
        借主電話番号２Label.Size = New System.Drawing.Size(130, 15)
        借主電話番号２Label.TabIndex = 401
        借主電話番号２Label.Text = "借主携帯電話番号:"
        '
        '借主ＦＡＸ番号Label
        '
        借主ＦＡＸ番号Label.AutoSize = True
        借主ＦＡＸ番号Label.Location = New System.Drawing.Point(221, 364)
        借主ＦＡＸ番号Label.Name = "借主ＦＡＸ番号Label"
        借主ＦＡＸ番号Label.Size = New System.Drawing.Size(100, 15)
        借主ＦＡＸ番号Label.TabIndex = 403
        借主ＦＡＸ番号Label.Text = "借主ＦＡＸ番号:"
        '
        '借主ＭａｉｌLabel
        '
        借主ＭａｉｌLabel.AutoSize = True
        借主ＭａｉｌLabel.Location = New System.Drawing.Point(250, 396)
        借主ＭａｉｌLabel.Name = "借主ＭａｉｌLabel"
        借主ＭａｉｌLabel.Size = New System.Drawing.Size(71, 15)
        借主ＭａｉｌLabel.TabIndex = 405
        借主ＭａｉｌLabel.Text = "借主Ｍａｉｌ:"
        '
        '借主担当者Label
        '
        借主担当者Label.AutoSize = True
        借主担当者Label.Location = New System.Drawing.Point(734, 140)
        借主担当者Label.Name = "借主担当者Label"
        借主担当者Label.Size = New System.Drawing.Size(85, 15)
        借主担当者Label.TabIndex = 407
        借主担当者Label.Text = "借主担当者:"
        '
        '借主代表者名Label
        '
        借主代表者名Label.AutoSize = True
        借主代表者名Label.Location = New System.Drawing.Point(717, 197)
        借主代表者名Label.Name = "借主代表者名Label"
        借主代表者名Label.Size = New System.Drawing.Size(100, 15)
        借主代表者名Label.TabIndex = 410
        借主代表者名Label.Text = "借主代表者名:"
        '
        '法人個人の別Label
        '
        法人個人の別Label.AutoSize = True
        法人個人の別Label.Location = New System.Drawing.Point(719, 224)
        法人個人の別Label.Name = "法人個人の別Label"
        法人個人の別Label.Size = New System.Drawing.Size(97, 15)
        法人個人の別Label.TabIndex = 412
        法人個人の別Label.Text = "法人個人の別:"
        '
        '借主摘要Label
        '
        借主摘要Label.AutoSize = True
        借主摘要Label.Location = New System.Drawing.Point(749, 308)
        借主摘要Label.Name = "借主摘要Label"
        借主摘要Label.Size = New System.Drawing.Size(70, 15)
        借主摘要Label.TabIndex = 417
        借主摘要Label.Text = "借主摘要:"
        '
        '件Label
        '
        件Label.AutoSize = True
        件Label.Location = New System.Drawing.Point(467, 70)
        件Label.Name = "件Label"
        件Label.Size = New System.Drawing.Size(22, 15)
        件Label.TabIndex = 480
        件Label.Text = "件"
        '
        '最終コードLabel
        '
        最終コードLabel.AutoSize = True
        最終コードLabel.Location = New System.Drawing.Point(248, 71)
        最終コードLabel.Name = "最終コードLabel"
        最終コードLabel.Size = New System.Drawing.Size(73, 15)
        最終コードLabel.TabIndex = 479
        最終コードLabel.Text = "最終コード:"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(853, 686)
        入力日Label.Name = "入力日Label"
        入力日Label.Size = New System.Drawing.Size(55, 15)
        入力日Label.TabIndex = 652
        入力日Label.Text = "入力日:"
        '
        'キャプションLabel
        '
        Me.キャプションLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.キャプションLabel.ForeColor = System.Drawing.Color.Red
        Me.キャプションLabel.Location = New System.Drawing.Point(509, 66)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.Size = New System.Drawing.Size(401, 20)
        Me.キャプションLabel.TabIndex = 423
        '
        '法人個人の別ComboBox
        '
        Me.法人個人の別ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "法人個人の別", True))
        Me.法人個人の別ComboBox.FormattingEnabled = True
        Me.法人個人の別ComboBox.Items.AddRange(New Object() {"法人契約", "個人契約"})
        Me.法人個人の別ComboBox.Location = New System.Drawing.Point(825, 220)
        Me.法人個人の別ComboBox.Name = "法人個人の別ComboBox"
        Me.法人個人の別ComboBox.Size = New System.Drawing.Size(100, 23)
        Me.法人個人の別ComboBox.TabIndex = 12
        '
        'T借主BindingSource
        '
        Me.T借主BindingSource.DataMember = "T借主"
        Me.T借主BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '借主担当者コードComboBox
        '
        Me.借主担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主担当者", True))
        Me.借主担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.T借主BindingSource, "借主担当者", True))
        Me.借主担当者コードComboBox.DataSource = Me.Q担当者コンボボックスBindingSource
        Me.借主担当者コードComboBox.DisplayMember = "担当者コード"
        Me.借主担当者コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.借主担当者コードComboBox.DropDownWidth = 200
        Me.借主担当者コードComboBox.FormattingEnabled = True
        Me.借主担当者コードComboBox.Location = New System.Drawing.Point(825, 137)
        Me.借主担当者コードComboBox.Name = "借主担当者コードComboBox"
        Me.借主担当者コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.借主担当者コードComboBox.TabIndex = 10
        Me.借主担当者コードComboBox.ValueMember = "担当者コード"
        '
        'Q担当者コンボボックスBindingSource
        '
        Me.Q担当者コンボボックスBindingSource.DataMember = "Q担当者コンボボックス"
        Me.Q担当者コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '借主コードComboBox
        '
        Me.借主コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主コード", True))
        Me.借主コードComboBox.DataSource = Me.Q借主コンボボックスBindingSource
        Me.借主コードComboBox.DisplayMember = "借主コード"
        Me.借主コードComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.借主コードComboBox.DropDownWidth = 200
        Me.借主コードComboBox.FormattingEnabled = True
        Me.借主コードComboBox.Location = New System.Drawing.Point(327, 137)
        Me.借主コードComboBox.MaxDropDownItems = 32
        Me.借主コードComboBox.MaxLength = 5
        Me.借主コードComboBox.Name = "借主コードComboBox"
        Me.借主コードComboBox.Size = New System.Drawing.Size(100, 23)
        Me.借主コードComboBox.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.借主コードComboBox, "５桁で入力してください。")
        Me.借主コードComboBox.ValueMember = "借主コード"
        '
        'Q借主コンボボックスBindingSource
        '
        Me.Q借主コンボボックスBindingSource.DataMember = "Q借主コンボボックス"
        Me.Q借主コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '借主担当者名TextBox
        '
        Me.借主担当者名TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.借主担当者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q担当者コンボボックスBindingSource, "担当者名", True))
        Me.借主担当者名TextBox.Location = New System.Drawing.Point(931, 137)
        Me.借主担当者名TextBox.Name = "借主担当者名TextBox"
        Me.借主担当者名TextBox.Size = New System.Drawing.Size(179, 22)
        Me.借主担当者名TextBox.TabIndex = 419
        '
        '借主名TextBox
        '
        Me.借主名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主名", True))
        Me.借主名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主名TextBox.Location = New System.Drawing.Point(327, 165)
        Me.借主名TextBox.Name = "借主名TextBox"
        Me.借主名TextBox.Size = New System.Drawing.Size(177, 22)
        Me.借主名TextBox.TabIndex = 1
        '
        '借主フリガナTextBox
        '
        Me.借主フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主フリガナ", True))
        Me.借主フリガナTextBox.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.借主フリガナTextBox.Location = New System.Drawing.Point(327, 193)
        Me.借主フリガナTextBox.Name = "借主フリガナTextBox"
        Me.借主フリガナTextBox.Size = New System.Drawing.Size(177, 22)
        Me.借主フリガナTextBox.TabIndex = 2
        '
        '借主郵便番号TextBox
        '
        Me.借主郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主郵便番号", True))
        Me.借主郵便番号TextBox.Location = New System.Drawing.Point(327, 221)
        Me.借主郵便番号TextBox.Name = "借主郵便番号TextBox"
        Me.借主郵便番号TextBox.Size = New System.Drawing.Size(72, 22)
        Me.借主郵便番号TextBox.TabIndex = 3
        '
        '借主住所１TextBox
        '
        Me.借主住所１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主住所１", True))
        Me.借主住所１TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主住所１TextBox.Location = New System.Drawing.Point(327, 249)
        Me.借主住所１TextBox.Name = "借主住所１TextBox"
        Me.借主住所１TextBox.Size = New System.Drawing.Size(285, 22)
        Me.借主住所１TextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.借主住所１TextBox, "ダブルクリックで住所が検索できます。")
        '
        '借主住所２TextBox
        '
        Me.借主住所２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主住所２", True))
        Me.借主住所２TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主住所２TextBox.Location = New System.Drawing.Point(327, 277)
        Me.借主住所２TextBox.Name = "借主住所２TextBox"
        Me.借主住所２TextBox.Size = New System.Drawing.Size(285, 22)
        Me.借主住所２TextBox.TabIndex = 5
        '
        '借主電話番号１TextBox
        '
        Me.借主電話番号１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主電話番号１", True))
        Me.借主電話番号１TextBox.Location = New System.Drawing.Point(327, 305)
        Me.借主電話番号１TextBox.Name = "借主電話番号１TextBox"
        Me.借主電話番号１TextBox.Size = New System.Drawing.Size(104, 22)
        Me.借主電話番号１TextBox.TabIndex = 6
        '
        '借主電話番号２TextBox
        '
        Me.借主電話番号２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主電話番号２", True))
        Me.借主電話番号２TextBox.Location = New System.Drawing.Point(327, 333)
        Me.借主電話番号２TextBox.Name = "借主電話番号２TextBox"
        Me.借主電話番号２TextBox.Size = New System.Drawing.Size(112, 22)
        Me.借主電話番号２TextBox.TabIndex = 7
        '
        '借主ＦＡＸ番号TextBox
        '
        Me.借主ＦＡＸ番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主ＦＡＸ番号", True))
        Me.借主ＦＡＸ番号TextBox.Location = New System.Drawing.Point(327, 361)
        Me.借主ＦＡＸ番号TextBox.Name = "借主ＦＡＸ番号TextBox"
        Me.借主ＦＡＸ番号TextBox.Size = New System.Drawing.Size(104, 22)
        Me.借主ＦＡＸ番号TextBox.TabIndex = 8
        '
        '借主ＭａｉｌTextBox
        '
        Me.借主ＭａｉｌTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主Ｍａｉｌ", True))
        Me.借主ＭａｉｌTextBox.Location = New System.Drawing.Point(327, 389)
        Me.借主ＭａｉｌTextBox.Name = "借主ＭａｉｌTextBox"
        Me.借主ＭａｉｌTextBox.Size = New System.Drawing.Size(285, 22)
        Me.借主ＭａｉｌTextBox.TabIndex = 9
        '
        '借主代表者名TextBox
        '
        Me.借主代表者名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主代表者名", True))
        Me.借主代表者名TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主代表者名TextBox.Location = New System.Drawing.Point(825, 193)
        Me.借主代表者名TextBox.Name = "借主代表者名TextBox"
        Me.借主代表者名TextBox.Size = New System.Drawing.Size(285, 22)
        Me.借主代表者名TextBox.TabIndex = 11
        '
        '借主摘要TextBox
        '
        Me.借主摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主摘要", True))
        Me.借主摘要TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主摘要TextBox.Location = New System.Drawing.Point(825, 305)
        Me.借主摘要TextBox.Multiline = True
        Me.借主摘要TextBox.Name = "借主摘要TextBox"
        Me.借主摘要TextBox.Size = New System.Drawing.Size(285, 106)
        Me.借主摘要TextBox.TabIndex = 13
        '
        'T借主TableAdapter
        '
        Me.T借主TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.T借主TableAdapter = Me.T借主TableAdapter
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
        'T借主BindingNavigator
        '
        Me.T借主BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T借主BindingNavigator.BindingSource = Me.T借主BindingSource
        Me.T借主BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T借主BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T借主BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T借主BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.T借主BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T借主BindingNavigatorSaveItem, Me.データDToolStripMenuItem})
        Me.T借主BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.T借主BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T借主BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T借主BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T借主BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T借主BindingNavigator.Name = "T借主BindingNavigator"
        Me.T借主BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T借主BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.T借主BindingNavigator.TabIndex = 424
        Me.T借主BindingNavigator.Text = "BindingNavigator1"
        Me.T借主BindingNavigator.Visible = False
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
        'T借主BindingNavigatorSaveItem
        '
        Me.T借主BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T借主BindingNavigatorSaveItem.Image = CType(resources.GetObject("T借主BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T借主BindingNavigatorSaveItem.Name = "T借主BindingNavigatorSaveItem"
        Me.T借主BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 24)
        Me.T借主BindingNavigatorSaveItem.Text = "データの保存"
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
        'Q担当者コンボボックスTableAdapter
        '
        Me.Q担当者コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q借主コンボボックスTableAdapter
        '
        Me.Q借主コンボボックスTableAdapter.ClearBeforeFill = True
        '
        '借主敬称ComboBox
        '
        Me.借主敬称ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "借主敬称", True))
        Me.借主敬称ComboBox.FormattingEnabled = True
        Me.借主敬称ComboBox.Items.AddRange(New Object() {"様", "御中"})
        Me.借主敬称ComboBox.Location = New System.Drawing.Point(557, 165)
        Me.借主敬称ComboBox.Name = "借主敬称ComboBox"
        Me.借主敬称ComboBox.Size = New System.Drawing.Size(64, 23)
        Me.借主敬称ComboBox.TabIndex = 425
        '
        '借主最終コードTextBox
        '
        Me.借主最終コードTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.借主最終コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.__街の不動産屋さん_SQLDataSet, "Q借主最終コード.借主コードの最大", True))
        Me.借主最終コードTextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主最終コードTextBox.Location = New System.Drawing.Point(327, 68)
        Me.借主最終コードTextBox.Name = "借主最終コードTextBox"
        Me.借主最終コードTextBox.Size = New System.Drawing.Size(80, 22)
        Me.借主最終コードTextBox.TabIndex = 482
        '
        '借主件数TextBox
        '
        Me.借主件数TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.借主件数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.__街の不動産屋さん_SQLDataSet, "Q借主件数.借主コードのカウント", True))
        Me.借主件数TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主件数TextBox.Location = New System.Drawing.Point(413, 68)
        Me.借主件数TextBox.Name = "借主件数TextBox"
        Me.借主件数TextBox.Size = New System.Drawing.Size(48, 22)
        Me.借主件数TextBox.TabIndex = 481
        '
        'Q借主件数BindingSource
        '
        Me.Q借主件数BindingSource.DataMember = "Q借主件数"
        Me.Q借主件数BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q借主件数TableAdapter
        '
        Me.Q借主件数TableAdapter.ClearBeforeFill = True
        '
        'Q借主最終コードBindingSource
        '
        Me.Q借主最終コードBindingSource.DataMember = "Q借主最終コード"
        Me.Q借主最終コードBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q借主最終コードTableAdapter
        '
        Me.Q借主最終コードTableAdapter.ClearBeforeFill = True
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(396, 23)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(90, 30)
        Me.削除Button.TabIndex = 528
        Me.削除Button.Text = "削除"
        Me.ToolTip.SetToolTip(Me.削除Button, "削除")
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.Location = New System.Drawing.Point(492, 23)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(90, 30)
        Me.検索Button.TabIndex = 527
        Me.検索Button.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button, "検索")
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.Location = New System.Drawing.Point(300, 23)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(90, 30)
        Me.変更Button.TabIndex = 526
        Me.変更Button.Text = "変更"
        Me.ToolTip.SetToolTip(Me.変更Button, "変更")
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.Location = New System.Drawing.Point(108, 23)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(90, 30)
        Me.新規登録Button.TabIndex = 525
        Me.新規登録Button.Text = "新規登録"
        Me.ToolTip.SetToolTip(Me.新規登録Button, "新規登録")
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.Location = New System.Drawing.Point(204, 23)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(90, 30)
        Me.クリアButton.TabIndex = 524
        Me.クリアButton.Text = "クリア"
        Me.ToolTip.SetToolTip(Me.クリアButton, "クリア")
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.Location = New System.Drawing.Point(876, 23)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(90, 30)
        Me.最後へButton.TabIndex = 523
        Me.最後へButton.Text = "最後へ"
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.Location = New System.Drawing.Point(780, 23)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(90, 30)
        Me.次へButton.TabIndex = 522
        Me.次へButton.Text = "次へ"
        Me.ToolTip.SetToolTip(Me.次へButton, "次へ")
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '前へButton
        '
        Me.前へButton.Location = New System.Drawing.Point(684, 23)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(90, 30)
        Me.前へButton.TabIndex = 521
        Me.前へButton.Text = "前へ"
        Me.ToolTip.SetToolTip(Me.前へButton, "前へ")
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '最初へButton
        '
        Me.最初へButton.Location = New System.Drawing.Point(588, 23)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(90, 30)
        Me.最初へButton.TabIndex = 520
        Me.最初へButton.Text = "最初へ"
        Me.ToolTip.SetToolTip(Me.最初へButton, "最初へ")
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(12, 23)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(90, 30)
        Me.メニューButton.TabIndex = 519
        Me.メニューButton.Text = "メニュー"
        Me.ToolTip.SetToolTip(Me.メニューButton, "メニュー")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '郵便番号LinkLabel
        '
        Me.郵便番号LinkLabel.AutoSize = True
        Me.郵便番号LinkLabel.Location = New System.Drawing.Point(405, 225)
        Me.郵便番号LinkLabel.Name = "郵便番号LinkLabel"
        Me.郵便番号LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.郵便番号LinkLabel.TabIndex = 531
        Me.郵便番号LinkLabel.TabStop = True
        Me.郵便番号LinkLabel.Text = "郵便番号"
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(1163, 23)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 545
        Me.戻るButton.Text = "戻る"
        Me.ToolTip.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '一覧表Button
        '
        Me.一覧表Button.Location = New System.Drawing.Point(1067, 23)
        Me.一覧表Button.Name = "一覧表Button"
        Me.一覧表Button.Size = New System.Drawing.Size(90, 30)
        Me.一覧表Button.TabIndex = 544
        Me.一覧表Button.Text = "一覧表"
        Me.ToolTip.SetToolTip(Me.一覧表Button, "一覧表")
        Me.一覧表Button.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(971, 23)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.印刷Button.TabIndex = 543
        Me.印刷Button.Text = "印刷"
        Me.ToolTip.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        '検索Button2
        '
        Me.検索Button2.CausesValidation = False
        Me.検索Button2.Location = New System.Drawing.Point(492, 23)
        Me.検索Button2.Name = "検索Button2"
        Me.検索Button2.Size = New System.Drawing.Size(90, 30)
        Me.検索Button2.TabIndex = 802
        Me.検索Button2.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button2, "検索")
        Me.検索Button2.UseVisualStyleBackColor = True
        '
        '送信Button
        '
        Me.送信Button.Location = New System.Drawing.Point(618, 389)
        Me.送信Button.Name = "送信Button"
        Me.送信Button.Size = New System.Drawing.Size(50, 24)
        Me.送信Button.TabIndex = 803
        Me.送信Button.Text = "送信"
        Me.ToolTip.SetToolTip(Me.送信Button, "送信")
        Me.送信Button.UseVisualStyleBackColor = True
        '
        '検索Button3
        '
        Me.検索Button3.Location = New System.Drawing.Point(492, 23)
        Me.検索Button3.Name = "検索Button3"
        Me.検索Button3.Size = New System.Drawing.Size(90, 30)
        Me.検索Button3.TabIndex = 805
        Me.検索Button3.Text = "検索"
        Me.ToolTip.SetToolTip(Me.検索Button3, "検索")
        Me.検索Button3.UseVisualStyleBackColor = True
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T借主BindingSource, "入力日", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "yyyy/MM/dd_HH:mm:ss"))
        Me.入力日TextBox.Location = New System.Drawing.Point(914, 683)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(172, 22)
        Me.入力日TextBox.TabIndex = 651
        '
        '借主抽出DataGridView
        '
        Me.借主抽出DataGridView.AllowUserToAddRows = False
        Me.借主抽出DataGridView.AllowUserToDeleteRows = False
        Me.借主抽出DataGridView.AllowUserToResizeColumns = False
        Me.借主抽出DataGridView.AllowUserToResizeRows = False
        Me.借主抽出DataGridView.AutoGenerateColumns = False
        Me.借主抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.借主抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn, Me.物件名称DataGridViewTextBoxColumn, Me.指定場所DataGridViewTextBoxColumn, Me.都道府県コードDataGridViewTextBoxColumn, Me.都道府県名DataGridViewTextBoxColumn, Me.市区町村コードDataGridViewTextBoxColumn, Me.市区町村名DataGridViewTextBoxColumn, Me.丁目DataGridViewTextBoxColumn, Me.番地DataGridViewTextBoxColumn, Me.貸主コードDataGridViewTextBoxColumn, Me.貸主名DataGridViewTextBoxColumn, Me.借主コードDataGridViewTextBoxColumn, Me.借主名DataGridViewTextBoxColumn, Me.入居者コードDataGridViewTextBoxColumn, Me.入居者名DataGridViewTextBoxColumn, Me.保証人コードDataGridViewTextBoxColumn, Me.保証人名DataGridViewTextBoxColumn, Me.入居有無DataGridViewTextBoxColumn})
        Me.借主抽出DataGridView.DataSource = Me.Q借主抽出BindingSource
        Me.借主抽出DataGridView.Location = New System.Drawing.Point(176, 333)
        Me.借主抽出DataGridView.Name = "借主抽出DataGridView"
        Me.借主抽出DataGridView.ReadOnly = True
        Me.借主抽出DataGridView.RowHeadersWidth = 51
        Me.借主抽出DataGridView.RowTemplate.Height = 24
        Me.借主抽出DataGridView.Size = New System.Drawing.Size(910, 344)
        Me.借主抽出DataGridView.TabIndex = 786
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
        'Q借主抽出BindingSource
        '
        Me.Q借主抽出BindingSource.DataMember = "Q借主抽出"
        Me.Q借主抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '借主抽出ToolStrip
        '
        Me.借主抽出ToolStrip.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.借主抽出ToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.借主抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.借主コードToolStripLabel, Me.借主コードToolStripTextBox, Me.借主抽出ToolStripButton, Me.借主名ToolStripTextBox})
        Me.借主抽出ToolStrip.Location = New System.Drawing.Point(0, 799)
        Me.借主抽出ToolStrip.Name = "借主抽出ToolStrip"
        Me.借主抽出ToolStrip.Size = New System.Drawing.Size(1282, 27)
        Me.借主抽出ToolStrip.TabIndex = 787
        Me.借主抽出ToolStrip.Text = "FillToolStrip"
        Me.借主抽出ToolStrip.Visible = False
        '
        '借主コードToolStripLabel
        '
        Me.借主コードToolStripLabel.Name = "借主コードToolStripLabel"
        Me.借主コードToolStripLabel.Size = New System.Drawing.Size(73, 24)
        Me.借主コードToolStripLabel.Text = "借主コード:"
        '
        '借主コードToolStripTextBox
        '
        Me.借主コードToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.借主コードToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.借主コードToolStripTextBox.Name = "借主コードToolStripTextBox"
        Me.借主コードToolStripTextBox.Size = New System.Drawing.Size(100, 27)
        '
        '借主抽出ToolStripButton
        '
        Me.借主抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.借主抽出ToolStripButton.Name = "借主抽出ToolStripButton"
        Me.借主抽出ToolStripButton.Size = New System.Drawing.Size(43, 24)
        Me.借主抽出ToolStripButton.Text = "検索"
        Me.借主抽出ToolStripButton.ToolTipText = "検索"
        '
        '借主名ToolStripTextBox
        '
        Me.借主名ToolStripTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.借主名ToolStripTextBox.Font = New System.Drawing.Font("Yu Gothic UI", 9.0!)
        Me.借主名ToolStripTextBox.Name = "借主名ToolStripTextBox"
        Me.借主名ToolStripTextBox.Size = New System.Drawing.Size(150, 27)
        '
        'Q借主抽出TableAdapter
        '
        Me.Q借主抽出TableAdapter.ClearBeforeFill = True
        '
        '市外局番LinkLabel
        '
        Me.市外局番LinkLabel.AutoSize = True
        Me.市外局番LinkLabel.Location = New System.Drawing.Point(437, 308)
        Me.市外局番LinkLabel.Name = "市外局番LinkLabel"
        Me.市外局番LinkLabel.Size = New System.Drawing.Size(67, 15)
        Me.市外局番LinkLabel.TabIndex = 788
        Me.市外局番LinkLabel.TabStop = True
        Me.市外局番LinkLabel.Text = "市外局番"
        '
        '本日曜日TextBox
        '
        Me.本日曜日TextBox.BackColor = System.Drawing.SystemColors.Control
        Me.本日曜日TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.本日曜日TextBox.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.本日曜日TextBox.Location = New System.Drawing.Point(1176, 2)
        Me.本日曜日TextBox.Multiline = True
        Me.本日曜日TextBox.Name = "本日曜日TextBox"
        Me.本日曜日TextBox.Size = New System.Drawing.Size(60, 15)
        Me.本日曜日TextBox.TabIndex = 800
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
        Me.本日日付TextBox.TabIndex = 798
        Me.本日日付TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(176, 683)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 804
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Location = New System.Drawing.Point(440, 551)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(350, 122)
        Me.メール署名TextBox.TabIndex = 805
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.開くButton)
        Me.Panel1.Controls.Add(Me.入力日TextBox)
        Me.Panel1.Controls.Add(入力日Label)
        Me.Panel1.Controls.Add(Me.借主抽出DataGridView)
        Me.Panel1.Location = New System.Drawing.Point(28, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1225, 723)
        Me.Panel1.TabIndex = 806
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
        '借主コードTextBox2
        '
        Me.借主コードTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.借主コードTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T抽出BindingSource, "コード抽出", True))
        Me.借主コードTextBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.借主コードTextBox2.Location = New System.Drawing.Point(12, 68)
        Me.借主コードTextBox2.Name = "借主コードTextBox2"
        Me.借主コードTextBox2.Size = New System.Drawing.Size(0, 22)
        Me.借主コードTextBox2.TabIndex = 805
        '
        '借主情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.借主コードTextBox2)
        Me.Controls.Add(Me.送信Button)
        Me.Controls.Add(Me.検索Button2)
        Me.Controls.Add(Me.本日曜日TextBox)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(Me.市外局番LinkLabel)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.一覧表Button)
        Me.Controls.Add(Me.印刷Button)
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
        Me.Controls.Add(Me.借主最終コードTextBox)
        Me.Controls.Add(件Label)
        Me.Controls.Add(Me.借主件数TextBox)
        Me.Controls.Add(最終コードLabel)
        Me.Controls.Add(Me.借主敬称ComboBox)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.法人個人の別ComboBox)
        Me.Controls.Add(Me.借主担当者コードComboBox)
        Me.Controls.Add(Me.借主コードComboBox)
        Me.Controls.Add(Me.借主担当者名TextBox)
        Me.Controls.Add(借主コードLabel)
        Me.Controls.Add(借主名Label)
        Me.Controls.Add(Me.借主名TextBox)
        Me.Controls.Add(借主フリガナLabel)
        Me.Controls.Add(Me.借主フリガナTextBox)
        Me.Controls.Add(貸主敬称Label)
        Me.Controls.Add(借主郵便番号Label)
        Me.Controls.Add(Me.借主郵便番号TextBox)
        Me.Controls.Add(借主住所１Label)
        Me.Controls.Add(Me.借主住所１TextBox)
        Me.Controls.Add(借主住所２Label)
        Me.Controls.Add(Me.借主住所２TextBox)
        Me.Controls.Add(借主電話番号１Label)
        Me.Controls.Add(Me.借主電話番号１TextBox)
        Me.Controls.Add(借主電話番号２Label)
        Me.Controls.Add(Me.借主電話番号２TextBox)
        Me.Controls.Add(借主ＦＡＸ番号Label)
        Me.Controls.Add(Me.借主ＦＡＸ番号TextBox)
        Me.Controls.Add(借主ＭａｉｌLabel)
        Me.Controls.Add(Me.借主ＭａｉｌTextBox)
        Me.Controls.Add(借主担当者Label)
        Me.Controls.Add(借主代表者名Label)
        Me.Controls.Add(Me.借主代表者名TextBox)
        Me.Controls.Add(法人個人の別Label)
        Me.Controls.Add(借主摘要Label)
        Me.Controls.Add(Me.借主摘要TextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.T借主BindingNavigator)
        Me.Controls.Add(Me.借主抽出ToolStrip)
        Me.Controls.Add(Me.メール署名TextBox)
        Me.Controls.Add(Me.検索Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "借主情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "借主情報"
        CType(Me.T借主BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q担当者コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q借主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T借主BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T借主BindingNavigator.ResumeLayout(False)
        Me.T借主BindingNavigator.PerformLayout()
        CType(Me.Q借主件数BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q借主最終コードBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.借主抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q借主抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.借主抽出ToolStrip.ResumeLayout(False)
        Me.借主抽出ToolStrip.PerformLayout()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
