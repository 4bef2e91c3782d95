<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 貸主一覧表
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(貸主一覧表))
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.貸主情報Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.メニューButton = New System.Windows.Forms.Button()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.Q貸主2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q貸主2TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q貸主2TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q貸主2BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Q貸主2BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T貸主DataGridView = New System.Windows.Forms.DataGridView()
        Me.貸主コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主住所１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主住所２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主電話番号１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.T貸主BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.T貸主TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T貸主TableAdapter()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.メール署名TextBox2 = New System.Windows.Forms.TextBox()
        Me.貸主メールTextBox = New System.Windows.Forms.TextBox()
        Me.貸主名TextBox = New System.Windows.Forms.TextBox()
        Me.メール署名TextBox = New System.Windows.Forms.TextBox()
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q貸主2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q貸主2BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q貸主2BindingNavigator.SuspendLayout()
        CType(Me.T貸主DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T貸主BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(396, 12)
        Me.戻るButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(91, 30)
        Me.戻るButton.TabIndex = 523
        Me.戻るButton.Text = "戻る"
        Me.ToolTip1.SetToolTip(Me.戻るButton, "戻る")
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '貸主情報Button
        '
        Me.貸主情報Button.Location = New System.Drawing.Point(300, 12)
        Me.貸主情報Button.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.貸主情報Button.Name = "貸主情報Button"
        Me.貸主情報Button.Size = New System.Drawing.Size(91, 30)
        Me.貸主情報Button.TabIndex = 522
        Me.貸主情報Button.Text = "貸主情報"
        Me.ToolTip1.SetToolTip(Me.貸主情報Button, "貸主情報")
        Me.貸主情報Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(91, 30)
        Me.開くButton.TabIndex = 521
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
        Me.印刷Button.TabIndex = 520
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
        Me.メニューButton.TabIndex = 519
        Me.メニューButton.Text = "メニュー"
        Me.ToolTip1.SetToolTip(Me.メニューButton, "メニュー")
        Me.メニューButton.UseVisualStyleBackColor = True
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q貸主2BindingSource
        '
        Me.Q貸主2BindingSource.DataMember = "Q貸主2"
        Me.Q貸主2BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q貸主2TableAdapter
        '
        Me.Q貸主2TableAdapter.ClearBeforeFill = True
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
        'Q貸主2BindingNavigator
        '
        Me.Q貸主2BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q貸主2BindingNavigator.BindingSource = Me.Q貸主2BindingSource
        Me.Q貸主2BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q貸主2BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Q貸主2BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q貸主2BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q貸主2BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Q貸主2BindingNavigatorSaveItem})
        Me.Q貸主2BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Q貸主2BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q貸主2BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q貸主2BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q貸主2BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q貸主2BindingNavigator.Name = "Q貸主2BindingNavigator"
        Me.Q貸主2BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q貸主2BindingNavigator.Size = New System.Drawing.Size(1283, 28)
        Me.Q貸主2BindingNavigator.TabIndex = 524
        Me.Q貸主2BindingNavigator.Text = "BindingNavigator1"
        Me.Q貸主2BindingNavigator.Visible = False
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 25)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMoveFirstItem.Text = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMovePreviousItem.Text = "前に戻る"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 28)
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
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 28)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMoveNextItem.Text = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(29, 25)
        Me.BindingNavigatorMoveLastItem.Text = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 28)
        '
        'Q貸主2BindingNavigatorSaveItem
        '
        Me.Q貸主2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Q貸主2BindingNavigatorSaveItem.Enabled = False
        Me.Q貸主2BindingNavigatorSaveItem.Image = CType(resources.GetObject("Q貸主2BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Q貸主2BindingNavigatorSaveItem.Name = "Q貸主2BindingNavigatorSaveItem"
        Me.Q貸主2BindingNavigatorSaveItem.Size = New System.Drawing.Size(29, 25)
        Me.Q貸主2BindingNavigatorSaveItem.Text = "データの保存"
        '
        'T貸主DataGridView
        '
        Me.T貸主DataGridView.AllowUserToAddRows = False
        Me.T貸主DataGridView.AllowUserToDeleteRows = False
        Me.T貸主DataGridView.AllowUserToResizeColumns = False
        Me.T貸主DataGridView.AllowUserToResizeRows = False
        Me.T貸主DataGridView.AutoGenerateColumns = False
        Me.T貸主DataGridView.ColumnHeadersHeight = 29
        Me.T貸主DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.T貸主DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.貸主コードDataGridViewTextBoxColumn, Me.貸主名DataGridViewTextBoxColumn, Me.貸主フリガナDataGridViewTextBoxColumn, Me.貸主郵便番号DataGridViewTextBoxColumn, Me.貸主住所１DataGridViewTextBoxColumn, Me.貸主住所２DataGridViewTextBoxColumn, Me.貸主電話番号１DataGridViewTextBoxColumn, Me.貸主ＭａｉｌDataGridViewTextBoxColumn})
        Me.T貸主DataGridView.DataSource = Me.T貸主BindingSource
        Me.T貸主DataGridView.Location = New System.Drawing.Point(20, 100)
        Me.T貸主DataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.T貸主DataGridView.Name = "T貸主DataGridView"
        Me.T貸主DataGridView.ReadOnly = True
        Me.T貸主DataGridView.RowHeadersWidth = 51
        Me.T貸主DataGridView.RowTemplate.Height = 24
        Me.T貸主DataGridView.Size = New System.Drawing.Size(1240, 688)
        Me.T貸主DataGridView.TabIndex = 524
        '
        '貸主コードDataGridViewTextBoxColumn
        '
        Me.貸主コードDataGridViewTextBoxColumn.DataPropertyName = "貸主コード"
        Me.貸主コードDataGridViewTextBoxColumn.HeaderText = "貸主コード"
        Me.貸主コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主コードDataGridViewTextBoxColumn.Name = "貸主コードDataGridViewTextBoxColumn"
        Me.貸主コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主コードDataGridViewTextBoxColumn.Width = 60
        '
        '貸主名DataGridViewTextBoxColumn
        '
        Me.貸主名DataGridViewTextBoxColumn.DataPropertyName = "貸主名"
        Me.貸主名DataGridViewTextBoxColumn.HeaderText = "貸主名"
        Me.貸主名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主名DataGridViewTextBoxColumn.Name = "貸主名DataGridViewTextBoxColumn"
        Me.貸主名DataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主名DataGridViewTextBoxColumn.Width = 140
        '
        '貸主フリガナDataGridViewTextBoxColumn
        '
        Me.貸主フリガナDataGridViewTextBoxColumn.DataPropertyName = "貸主フリガナ"
        Me.貸主フリガナDataGridViewTextBoxColumn.HeaderText = "貸主フリガナ"
        Me.貸主フリガナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主フリガナDataGridViewTextBoxColumn.Name = "貸主フリガナDataGridViewTextBoxColumn"
        Me.貸主フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主フリガナDataGridViewTextBoxColumn.Width = 140
        '
        '貸主郵便番号DataGridViewTextBoxColumn
        '
        Me.貸主郵便番号DataGridViewTextBoxColumn.DataPropertyName = "貸主郵便番号"
        Me.貸主郵便番号DataGridViewTextBoxColumn.HeaderText = "貸主郵便番号"
        Me.貸主郵便番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主郵便番号DataGridViewTextBoxColumn.Name = "貸主郵便番号DataGridViewTextBoxColumn"
        Me.貸主郵便番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主郵便番号DataGridViewTextBoxColumn.Width = 80
        '
        '貸主住所１DataGridViewTextBoxColumn
        '
        Me.貸主住所１DataGridViewTextBoxColumn.DataPropertyName = "貸主住所１"
        Me.貸主住所１DataGridViewTextBoxColumn.HeaderText = "貸主住所１"
        Me.貸主住所１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主住所１DataGridViewTextBoxColumn.Name = "貸主住所１DataGridViewTextBoxColumn"
        Me.貸主住所１DataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主住所１DataGridViewTextBoxColumn.Width = 240
        '
        '貸主住所２DataGridViewTextBoxColumn
        '
        Me.貸主住所２DataGridViewTextBoxColumn.DataPropertyName = "貸主住所２"
        Me.貸主住所２DataGridViewTextBoxColumn.HeaderText = "貸主住所２"
        Me.貸主住所２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主住所２DataGridViewTextBoxColumn.Name = "貸主住所２DataGridViewTextBoxColumn"
        Me.貸主住所２DataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主住所２DataGridViewTextBoxColumn.Width = 240
        '
        '貸主電話番号１DataGridViewTextBoxColumn
        '
        Me.貸主電話番号１DataGridViewTextBoxColumn.DataPropertyName = "貸主電話番号１"
        Me.貸主電話番号１DataGridViewTextBoxColumn.HeaderText = "電話番号"
        Me.貸主電話番号１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主電話番号１DataGridViewTextBoxColumn.Name = "貸主電話番号１DataGridViewTextBoxColumn"
        Me.貸主電話番号１DataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主電話番号１DataGridViewTextBoxColumn.Width = 125
        '
        '貸主ＭａｉｌDataGridViewTextBoxColumn
        '
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.DataPropertyName = "貸主Ｍａｉｌ"
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.HeaderText = "貸主Ｍａｉｌ"
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.Name = "貸主ＭａｉｌDataGridViewTextBoxColumn"
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.ReadOnly = True
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.貸主ＭａｉｌDataGridViewTextBoxColumn.Width = 200
        '
        'T貸主BindingSource
        '
        Me.T貸主BindingSource.DataMember = "T貸主"
        Me.T貸主BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Nothing
        Me.BindingNavigator.BindingSource = Me.T貸主BindingSource
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.BindingNavigator.CountItemFormat = "/{0}"
        Me.BindingNavigator.DeleteItem = Nothing
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 825)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        Me.BindingNavigator.Size = New System.Drawing.Size(1283, 27)
        Me.BindingNavigator.TabIndex = 525
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem1.Text = "/ {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "項目の総数"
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
        'T貸主TableAdapter
        '
        Me.T貸主TableAdapter.ClearBeforeFill = True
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
        'メール署名TextBox2
        '
        Me.メール署名TextBox2.Location = New System.Drawing.Point(465, 379)
        Me.メール署名TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox2.Name = "メール署名TextBox2"
        Me.メール署名TextBox2.Size = New System.Drawing.Size(351, 22)
        Me.メール署名TextBox2.TabIndex = 855
        '
        '貸主メールTextBox
        '
        Me.貸主メールTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T貸主BindingSource, "貸主Ｍａｉｌ", True))
        Me.貸主メールTextBox.Location = New System.Drawing.Point(465, 352)
        Me.貸主メールTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.貸主メールTextBox.Name = "貸主メールTextBox"
        Me.貸主メールTextBox.Size = New System.Drawing.Size(351, 22)
        Me.貸主メールTextBox.TabIndex = 854
        '
        '貸主名TextBox
        '
        Me.貸主名TextBox.Location = New System.Drawing.Point(465, 324)
        Me.貸主名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.貸主名TextBox.Name = "貸主名TextBox"
        Me.貸主名TextBox.Size = New System.Drawing.Size(351, 22)
        Me.貸主名TextBox.TabIndex = 853
        '
        'メール署名TextBox
        '
        Me.メール署名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T会社情報BindingSource, "メール署名", True))
        Me.メール署名TextBox.Location = New System.Drawing.Point(465, 408)
        Me.メール署名TextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.メール署名TextBox.Multiline = True
        Me.メール署名TextBox.Name = "メール署名TextBox"
        Me.メール署名TextBox.Size = New System.Drawing.Size(351, 122)
        Me.メール署名TextBox.TabIndex = 852
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        '貸主一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 852)
        Me.Controls.Add(Me.T貸主DataGridView)
        Me.Controls.Add(Me.メール署名TextBox2)
        Me.Controls.Add(Me.貸主メールTextBox)
        Me.Controls.Add(Me.貸主名TextBox)
        Me.Controls.Add(Me.メール署名TextBox)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Controls.Add(Me.Q貸主2BindingNavigator)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.貸主情報Button)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.メニューButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "貸主一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "貸主一覧表"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q貸主2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q貸主2BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q貸主2BindingNavigator.ResumeLayout(False)
        Me.Q貸主2BindingNavigator.PerformLayout()
        CType(Me.T貸主DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T貸主BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents 戻るButton As Button
    Friend WithEvents 貸主情報Button As Button
    Friend WithEvents 開くButton As Button
    Friend WithEvents 印刷Button As Button
    Friend WithEvents メニューButton As Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents Q貸主2BindingSource As BindingSource
    Friend WithEvents Q貸主2TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q貸主2TableAdapter
    Friend WithEvents TableAdapterManager As __街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q貸主2BindingNavigator As BindingNavigator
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
    Friend WithEvents Q貸主2BindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents T貸主DataGridView As DataGridView
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As ToolStripSeparator
    Friend WithEvents T貸主BindingSource As BindingSource
    Friend WithEvents T貸主TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T貸主TableAdapter
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents メール署名TextBox2 As TextBox
    Friend WithEvents 貸主メールTextBox As TextBox
    Friend WithEvents 貸主名TextBox As TextBox
    Friend WithEvents メール署名TextBox As TextBox
    Friend WithEvents T会社情報BindingSource As BindingSource
    Friend WithEvents T会社情報TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter
    Friend WithEvents 貸主コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主フリガナDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主郵便番号DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主住所１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主住所２DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主電話番号１DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 貸主ＭａｉｌDataGridViewTextBoxColumn As DataGridViewLinkColumn
    Friend WithEvents HelpProvider1 As HelpProvider
End Class
