<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 担当者一覧表
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(担当者一覧表))
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.担当者情報Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T担当者DataGridView = New System.Windows.Forms.DataGridView()
        Me.担当者コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.県DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.宅建主任者登録番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.登録年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.有効期限年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者携帯電話番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.担当者MailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.T担当者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.T担当者TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T担当者TableAdapter()
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.メール署名TextBox2 = New System.Windows.Forms.TextBox()
        Me.担当者メールTextBox = New System.Windows.Forms.TextBox()
        Me.担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T担当者DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T担当者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(407, 12)
        Me.戻るButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton.TabIndex = 533
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '担当者情報Button
        '
        Me.担当者情報Button.Location = New System.Drawing.Point(300, 12)
        Me.担当者情報Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者情報Button.Name = "担当者情報Button"
        Me.担当者情報Button.Size = New System.Drawing.Size(101, 30)
        Me.担当者情報Button.TabIndex = 532
        Me.担当者情報Button.Text = "担当者情報"
        Me.ToolTip1.SetToolTip(Me.担当者情報Button, "担当者情報")
        Me.担当者情報Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(91, 30)
        Me.開くButton.TabIndex = 531
        Me.開くButton.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.開くButton, "開く")
        Me.開くButton.UseVisualStyleBackColor = True
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(204, 12)
        Me.印刷Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(91, 30)
        Me.印刷Button.TabIndex = 530
        Me.印刷Button.Text = "印刷"
        Me.ToolTip1.SetToolTip(Me.印刷Button, "印刷")
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'メニューButton
        '
        Me.メニューButton.Location = New System.Drawing.Point(12, 12)
        Me.メニューButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メニューButton.Name = "メニューButton"
        Me.メニューButton.Size = New System.Drawing.Size(91, 30)
        Me.メニューButton.TabIndex = 529
        Me.メニューButton.Text = "メニュー"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "メニュー")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'T担当者DataGridView
        '
        Me.T担当者DataGridView.AllowUserToAddRows = False
        Me.T担当者DataGridView.AllowUserToDeleteRows = False
        Me.T担当者DataGridView.AllowUserToResizeColumns = False
        Me.T担当者DataGridView.AllowUserToResizeRows = False
        Me.T担当者DataGridView.AutoGenerateColumns = False
        Me.T担当者DataGridView.ColumnHeadersHeight = 29
        Me.T担当者DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.T担当者DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.担当者コードDataGridViewTextBoxColumn, Me.担当者名DataGridViewTextBoxColumn, Me.担当者フリガナDataGridViewTextBoxColumn, Me.県DataGridViewTextBoxColumn, Me.宅建主任者登録番号DataGridViewTextBoxColumn, Me.登録年月日DataGridViewTextBoxColumn, Me.有効期限年月日DataGridViewTextBoxColumn, Me.担当者携帯電話番号DataGridViewTextBoxColumn, Me.担当者MailDataGridViewTextBoxColumn})
        Me.T担当者DataGridView.DataSource = Me.T担当者BindingSource
        Me.T担当者DataGridView.Location = New System.Drawing.Point(20, 100)
        Me.T担当者DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T担当者DataGridView.Name = "T担当者DataGridView"
        Me.T担当者DataGridView.ReadOnly = True
        Me.T担当者DataGridView.RowHeadersWidth = 51
        Me.T担当者DataGridView.RowTemplate.Height = 24
        Me.T担当者DataGridView.Size = New System.Drawing.Size(1240, 688)
        Me.T担当者DataGridView.TabIndex = 534
        '
        '担当者コードDataGridViewTextBoxColumn
        '
        Me.担当者コードDataGridViewTextBoxColumn.DataPropertyName = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn.HeaderText = "担当者コード"
        Me.担当者コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者コードDataGridViewTextBoxColumn.Name = "担当者コードDataGridViewTextBoxColumn"
        Me.担当者コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者コードDataGridViewTextBoxColumn.Width = 60
        '
        '担当者名DataGridViewTextBoxColumn
        '
        Me.担当者名DataGridViewTextBoxColumn.DataPropertyName = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn.HeaderText = "担当者名"
        Me.担当者名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者名DataGridViewTextBoxColumn.Name = "担当者名DataGridViewTextBoxColumn"
        Me.担当者名DataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者名DataGridViewTextBoxColumn.Width = 140
        '
        '担当者フリガナDataGridViewTextBoxColumn
        '
        Me.担当者フリガナDataGridViewTextBoxColumn.DataPropertyName = "担当者フリガナ"
        Me.担当者フリガナDataGridViewTextBoxColumn.HeaderText = "担当者フリガナ"
        Me.担当者フリガナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者フリガナDataGridViewTextBoxColumn.Name = "担当者フリガナDataGridViewTextBoxColumn"
        Me.担当者フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者フリガナDataGridViewTextBoxColumn.Width = 140
        '
        '県DataGridViewTextBoxColumn
        '
        Me.県DataGridViewTextBoxColumn.DataPropertyName = "県"
        Me.県DataGridViewTextBoxColumn.HeaderText = "県省庁"
        Me.県DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.県DataGridViewTextBoxColumn.Name = "県DataGridViewTextBoxColumn"
        Me.県DataGridViewTextBoxColumn.ReadOnly = True
        Me.県DataGridViewTextBoxColumn.Width = 75
        '
        '宅建主任者登録番号DataGridViewTextBoxColumn
        '
        Me.宅建主任者登録番号DataGridViewTextBoxColumn.DataPropertyName = "宅建主任者登録番号"
        Me.宅建主任者登録番号DataGridViewTextBoxColumn.HeaderText = "宅建"
        Me.宅建主任者登録番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.宅建主任者登録番号DataGridViewTextBoxColumn.Name = "宅建主任者登録番号DataGridViewTextBoxColumn"
        Me.宅建主任者登録番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.宅建主任者登録番号DataGridViewTextBoxColumn.Width = 80
        '
        '登録年月日DataGridViewTextBoxColumn
        '
        Me.登録年月日DataGridViewTextBoxColumn.DataPropertyName = "登録年月日"
        Me.登録年月日DataGridViewTextBoxColumn.HeaderText = "登録年月日"
        Me.登録年月日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.登録年月日DataGridViewTextBoxColumn.Name = "登録年月日DataGridViewTextBoxColumn"
        Me.登録年月日DataGridViewTextBoxColumn.ReadOnly = True
        Me.登録年月日DataGridViewTextBoxColumn.Width = 70
        '
        '有効期限年月日DataGridViewTextBoxColumn
        '
        Me.有効期限年月日DataGridViewTextBoxColumn.DataPropertyName = "有効期限年月日"
        Me.有効期限年月日DataGridViewTextBoxColumn.HeaderText = "有効期限"
        Me.有効期限年月日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.有効期限年月日DataGridViewTextBoxColumn.Name = "有効期限年月日DataGridViewTextBoxColumn"
        Me.有効期限年月日DataGridViewTextBoxColumn.ReadOnly = True
        Me.有効期限年月日DataGridViewTextBoxColumn.Width = 70
        '
        '担当者携帯電話番号DataGridViewTextBoxColumn
        '
        Me.担当者携帯電話番号DataGridViewTextBoxColumn.DataPropertyName = "担当者携帯電話番号"
        Me.担当者携帯電話番号DataGridViewTextBoxColumn.HeaderText = "携帯電話"
        Me.担当者携帯電話番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者携帯電話番号DataGridViewTextBoxColumn.Name = "担当者携帯電話番号DataGridViewTextBoxColumn"
        Me.担当者携帯電話番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者携帯電話番号DataGridViewTextBoxColumn.Width = 90
        '
        '担当者MailDataGridViewTextBoxColumn
        '
        Me.担当者MailDataGridViewTextBoxColumn.DataPropertyName = "担当者Mail"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.担当者MailDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.担当者MailDataGridViewTextBoxColumn.HeaderText = "担当者Mail"
        Me.担当者MailDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.担当者MailDataGridViewTextBoxColumn.Name = "担当者MailDataGridViewTextBoxColumn"
        Me.担当者MailDataGridViewTextBoxColumn.ReadOnly = True
        Me.担当者MailDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.担当者MailDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.担当者MailDataGridViewTextBoxColumn.Width = 200
        '
        'T担当者BindingSource
        '
        Me.T担当者BindingSource.DataMember = "T担当者"
        Me.T担当者BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T担当者TableAdapter
        '
        Me.T担当者TableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.T担当者BindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.CountItemFormat = "/ {0}"
        Me.BindingNavigator1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T担当者BindingSource, "担当者コード", True))
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 825)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1283, 27)
        Me.BindingNavigator1.TabIndex = 535
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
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
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Location = New System.Drawing.Point(469, 602)
        Me.メール署名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(351, 122)
        Me.メール署名TextBox.TabIndex = 807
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
        'メール署名TextBox2
        '
        Me.メール署名TextBox2.Location = New System.Drawing.Point(469, 574)
        Me.メール署名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox2.Name = "メール署名TextBox2"
        Me.メール署名TextBox2.Size = New System.Drawing.Size(351, 22)
        Me.メール署名TextBox2.TabIndex = 810
        '
        '担当者メールTextBox
        '
        Me.担当者メールTextBox.Location = New System.Drawing.Point(469, 548)
        Me.担当者メールTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者メールTextBox.Name = "担当者メールTextBox"
        Me.担当者メールTextBox.Size = New System.Drawing.Size(351, 22)
        Me.担当者メールTextBox.TabIndex = 809
        '
        '担当者名TextBox
        '
        Me.担当者名TextBox.Location = New System.Drawing.Point(469, 519)
        Me.担当者名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.担当者名TextBox.Name = "担当者名TextBox"
        Me.担当者名TextBox.Size = New System.Drawing.Size(351, 22)
        Me.担当者名TextBox.TabIndex = 808
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(20, 72)
        Me.件数TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 851
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.Location = New System.Drawing.Point(87, 75)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 850
        Me.件Label.Text = "件"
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
        '担当者一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 852)
        Me.Controls.Add(Me.T担当者DataGridView)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.担当者情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.Controls.Add(Me.メール署名TextBox2)
        Me.Controls.Add(Me.担当者メールTextBox)
        Me.Controls.Add(Me.担当者名TextBox)
        Me.Controls.Add(Me.メール署名TextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "担当者一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "担当者一覧表"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T担当者DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T担当者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 戻るButton As Button
    Friend WithEvents 担当者情報Button As Button
    Friend WithEvents 開くButton As Button
    Friend WithEvents 印刷Button As Button
    Friend WithEvents メニューButton As Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As __街の不動産屋さん_SQLDataSet
    Friend WithEvents TableAdapterManager As __街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents T担当者DataGridView As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents T担当者BindingSource As BindingSource
    Friend WithEvents T担当者TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T担当者TableAdapter
    Friend WithEvents BindingNavigator1 As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents メール署名TextBox As TextBox
    Friend WithEvents T会社情報BindingSource As BindingSource
    Friend WithEvents T会社情報TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter
    Friend WithEvents メール署名TextBox2 As TextBox
    Friend WithEvents 担当者メールTextBox As TextBox
    Friend WithEvents 担当者名TextBox As TextBox
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents 担当者コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 担当者名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 担当者フリガナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 県DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 宅建主任者登録番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 登録年月日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 有効期限年月日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 担当者携帯電話番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 担当者MailDataGridViewTextBoxColumn As DataGridViewLinkColumn
    Friend WithEvents HelpProvider1 As HelpProvider
    Friend WithEvents T抽出BindingSource As BindingSource
    Friend WithEvents T抽出TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter
End Class
