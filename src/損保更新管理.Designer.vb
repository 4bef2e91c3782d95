<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 損保更新管理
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(損保更新管理))
        Me.Q損害保険管理DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.コメントDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.種類DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険会社名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険契約日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険開始日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険終了日の最大DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.前々月初日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.本日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.前々月初日2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.本日2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居有無DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q損害保険管理３BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.閉じるButton = New System.Windows.Forms.Button()
        Me.件数TextBox = New System.Windows.Forms.TextBox()
        Me.件Label = New System.Windows.Forms.Label()
        Me.Q損害保険管理BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Q損害保険管理２BindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.損保更新管理印刷Button = New System.Windows.Forms.Button()
        Me.開くButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q損害保険管理２TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q損害保険管理２TableAdapter()
        Me.Q損害保険管理３TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q損害保険管理３TableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        CType(Me.Q損害保険管理DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q損害保険管理３BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q損害保険管理BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Q損害保険管理BindingNavigator.SuspendLayout()
        CType(Me.Q損害保険管理２BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Q損害保険管理DataGridView
        '
        Me.Q損害保険管理DataGridView.AllowUserToAddRows = False
        Me.Q損害保険管理DataGridView.AllowUserToDeleteRows = False
        Me.Q損害保険管理DataGridView.AutoGenerateColumns = False
        Me.Q損害保険管理DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q損害保険管理DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn, Me.コメントDataGridViewTextBoxColumn, Me.物件名称DataGridViewTextBoxColumn, Me.指定場所DataGridViewTextBoxColumn, Me.種類DataGridViewTextBoxColumn, Me.借主名DataGridViewTextBoxColumn, Me.保険会社名DataGridViewTextBoxColumn, Me.保険契約日DataGridViewTextBoxColumn, Me.保険開始日DataGridViewTextBoxColumn, Me.保険終了日の最大DataGridViewTextBoxColumn, Me.前々月初日DataGridViewTextBoxColumn, Me.本日DataGridViewTextBoxColumn, Me.前々月初日2DataGridViewTextBoxColumn, Me.本日2DataGridViewTextBoxColumn, Me.入居有無DataGridViewTextBoxColumn})
        Me.Q損害保険管理DataGridView.DataSource = Me.Q損害保険管理３BindingSource
        Me.Q損害保険管理DataGridView.Location = New System.Drawing.Point(90, 100)
        Me.Q損害保険管理DataGridView.Name = "Q損害保険管理DataGridView"
        Me.Q損害保険管理DataGridView.ReadOnly = True
        Me.Q損害保険管理DataGridView.RowHeadersWidth = 51
        Me.Q損害保険管理DataGridView.RowTemplate.Height = 24
        Me.Q損害保険管理DataGridView.Size = New System.Drawing.Size(1088, 682)
        Me.Q損害保険管理DataGridView.TabIndex = 1
        '
        '物件コードDataGridViewTextBoxColumn
        '
        Me.物件コードDataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件コードDataGridViewTextBoxColumn.Name = "物件コードDataGridViewTextBoxColumn"
        Me.物件コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.物件コードDataGridViewTextBoxColumn.Width = 85
        '
        'コメントDataGridViewTextBoxColumn
        '
        Me.コメントDataGridViewTextBoxColumn.DataPropertyName = "コメント"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Red
        Me.コメントDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.コメントDataGridViewTextBoxColumn.HeaderText = "コメント"
        Me.コメントDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.コメントDataGridViewTextBoxColumn.Name = "コメントDataGridViewTextBoxColumn"
        Me.コメントDataGridViewTextBoxColumn.ReadOnly = True
        Me.コメントDataGridViewTextBoxColumn.Width = 125
        '
        '物件名称DataGridViewTextBoxColumn
        '
        Me.物件名称DataGridViewTextBoxColumn.DataPropertyName = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.HeaderText = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.物件名称DataGridViewTextBoxColumn.Name = "物件名称DataGridViewTextBoxColumn"
        Me.物件名称DataGridViewTextBoxColumn.ReadOnly = True
        Me.物件名称DataGridViewTextBoxColumn.Width = 180
        '
        '指定場所DataGridViewTextBoxColumn
        '
        Me.指定場所DataGridViewTextBoxColumn.DataPropertyName = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.HeaderText = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.指定場所DataGridViewTextBoxColumn.Name = "指定場所DataGridViewTextBoxColumn"
        Me.指定場所DataGridViewTextBoxColumn.ReadOnly = True
        Me.指定場所DataGridViewTextBoxColumn.Width = 80
        '
        '種類DataGridViewTextBoxColumn
        '
        Me.種類DataGridViewTextBoxColumn.DataPropertyName = "種類"
        Me.種類DataGridViewTextBoxColumn.HeaderText = "種類"
        Me.種類DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.種類DataGridViewTextBoxColumn.Name = "種類DataGridViewTextBoxColumn"
        Me.種類DataGridViewTextBoxColumn.ReadOnly = True
        Me.種類DataGridViewTextBoxColumn.Width = 80
        '
        '借主名DataGridViewTextBoxColumn
        '
        Me.借主名DataGridViewTextBoxColumn.DataPropertyName = "借主名"
        Me.借主名DataGridViewTextBoxColumn.HeaderText = "借主名"
        Me.借主名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.借主名DataGridViewTextBoxColumn.Name = "借主名DataGridViewTextBoxColumn"
        Me.借主名DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主名DataGridViewTextBoxColumn.Width = 125
        '
        '保険会社名DataGridViewTextBoxColumn
        '
        Me.保険会社名DataGridViewTextBoxColumn.DataPropertyName = "保険会社名"
        Me.保険会社名DataGridViewTextBoxColumn.HeaderText = "保険会社名"
        Me.保険会社名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険会社名DataGridViewTextBoxColumn.Name = "保険会社名DataGridViewTextBoxColumn"
        Me.保険会社名DataGridViewTextBoxColumn.ReadOnly = True
        Me.保険会社名DataGridViewTextBoxColumn.Width = 125
        '
        '保険契約日DataGridViewTextBoxColumn
        '
        Me.保険契約日DataGridViewTextBoxColumn.DataPropertyName = "保険契約日"
        Me.保険契約日DataGridViewTextBoxColumn.HeaderText = "保険契約日"
        Me.保険契約日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険契約日DataGridViewTextBoxColumn.Name = "保険契約日DataGridViewTextBoxColumn"
        Me.保険契約日DataGridViewTextBoxColumn.ReadOnly = True
        Me.保険契約日DataGridViewTextBoxColumn.Visible = False
        Me.保険契約日DataGridViewTextBoxColumn.Width = 90
        '
        '保険開始日DataGridViewTextBoxColumn
        '
        Me.保険開始日DataGridViewTextBoxColumn.DataPropertyName = "保険開始日"
        Me.保険開始日DataGridViewTextBoxColumn.HeaderText = "保険開始日"
        Me.保険開始日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険開始日DataGridViewTextBoxColumn.Name = "保険開始日DataGridViewTextBoxColumn"
        Me.保険開始日DataGridViewTextBoxColumn.ReadOnly = True
        Me.保険開始日DataGridViewTextBoxColumn.Visible = False
        Me.保険開始日DataGridViewTextBoxColumn.Width = 90
        '
        '保険終了日の最大DataGridViewTextBoxColumn
        '
        Me.保険終了日の最大DataGridViewTextBoxColumn.DataPropertyName = "保険終了日の最大"
        Me.保険終了日の最大DataGridViewTextBoxColumn.HeaderText = "保険終了日"
        Me.保険終了日の最大DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険終了日の最大DataGridViewTextBoxColumn.Name = "保険終了日の最大DataGridViewTextBoxColumn"
        Me.保険終了日の最大DataGridViewTextBoxColumn.ReadOnly = True
        Me.保険終了日の最大DataGridViewTextBoxColumn.Width = 90
        '
        '前々月初日DataGridViewTextBoxColumn
        '
        Me.前々月初日DataGridViewTextBoxColumn.DataPropertyName = "前々月初日"
        DataGridViewCellStyle5.Format = "yyyy/MM/dd"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.前々月初日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.前々月初日DataGridViewTextBoxColumn.HeaderText = "前々月初日"
        Me.前々月初日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.前々月初日DataGridViewTextBoxColumn.Name = "前々月初日DataGridViewTextBoxColumn"
        Me.前々月初日DataGridViewTextBoxColumn.ReadOnly = True
        Me.前々月初日DataGridViewTextBoxColumn.Visible = False
        Me.前々月初日DataGridViewTextBoxColumn.Width = 90
        '
        '本日DataGridViewTextBoxColumn
        '
        Me.本日DataGridViewTextBoxColumn.DataPropertyName = "本日"
        DataGridViewCellStyle6.Format = "yyyy/MM/dd"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.本日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.本日DataGridViewTextBoxColumn.HeaderText = "本日"
        Me.本日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.本日DataGridViewTextBoxColumn.Name = "本日DataGridViewTextBoxColumn"
        Me.本日DataGridViewTextBoxColumn.ReadOnly = True
        Me.本日DataGridViewTextBoxColumn.Visible = False
        Me.本日DataGridViewTextBoxColumn.Width = 90
        '
        '前々月初日2DataGridViewTextBoxColumn
        '
        Me.前々月初日2DataGridViewTextBoxColumn.DataPropertyName = "前々月初日2"
        Me.前々月初日2DataGridViewTextBoxColumn.HeaderText = "前々月初日"
        Me.前々月初日2DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.前々月初日2DataGridViewTextBoxColumn.Name = "前々月初日2DataGridViewTextBoxColumn"
        Me.前々月初日2DataGridViewTextBoxColumn.ReadOnly = True
        Me.前々月初日2DataGridViewTextBoxColumn.Width = 90
        '
        '本日2DataGridViewTextBoxColumn
        '
        Me.本日2DataGridViewTextBoxColumn.DataPropertyName = "本日2"
        Me.本日2DataGridViewTextBoxColumn.HeaderText = "本日"
        Me.本日2DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.本日2DataGridViewTextBoxColumn.Name = "本日2DataGridViewTextBoxColumn"
        Me.本日2DataGridViewTextBoxColumn.ReadOnly = True
        Me.本日2DataGridViewTextBoxColumn.Width = 90
        '
        '入居有無DataGridViewTextBoxColumn
        '
        Me.入居有無DataGridViewTextBoxColumn.DataPropertyName = "入居有無"
        Me.入居有無DataGridViewTextBoxColumn.HeaderText = "入居有無"
        Me.入居有無DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入居有無DataGridViewTextBoxColumn.Name = "入居有無DataGridViewTextBoxColumn"
        Me.入居有無DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居有無DataGridViewTextBoxColumn.Width = 80
        '
        'Q損害保険管理３BindingSource
        '
        Me.Q損害保険管理３BindingSource.DataMember = "Q損害保険管理３"
        Me.Q損害保険管理３BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        '閉じるButton
        '
        Me.閉じるButton.Location = New System.Drawing.Point(12, 12)
        Me.閉じるButton.Name = "閉じるButton"
        Me.閉じるButton.Size = New System.Drawing.Size(90, 30)
        Me.閉じるButton.TabIndex = 806
        Me.閉じるButton.Text = "閉じる"
        Me.ToolTip1.SetToolTip(Me.閉じるButton, "閉じる")
        Me.閉じるButton.UseVisualStyleBackColor = True
        '
        '件数TextBox
        '
        Me.件数TextBox.Location = New System.Drawing.Point(90, 72)
        Me.件数TextBox.Name = "件数TextBox"
        Me.件数TextBox.Size = New System.Drawing.Size(61, 22)
        Me.件数TextBox.TabIndex = 846
        '
        '件Label
        '
        Me.件Label.AutoSize = True
        Me.件Label.Location = New System.Drawing.Point(157, 75)
        Me.件Label.Name = "件Label"
        Me.件Label.Size = New System.Drawing.Size(22, 15)
        Me.件Label.TabIndex = 845
        Me.件Label.Text = "件"
        '
        'Q損害保険管理BindingNavigator
        '
        Me.Q損害保険管理BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Q損害保険管理BindingNavigator.BindingSource = Me.Q損害保険管理３BindingSource
        Me.Q損害保険管理BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Q損害保険管理BindingNavigator.CountItemFormat = "/ {0}"
        Me.Q損害保険管理BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Q損害保険管理BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Q損害保険管理BindingNavigator.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Q損害保険管理BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.Q損害保険管理BindingNavigator.Location = New System.Drawing.Point(0, 826)
        Me.Q損害保険管理BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Q損害保険管理BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Q損害保険管理BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Q損害保険管理BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Q損害保険管理BindingNavigator.Name = "Q損害保険管理BindingNavigator"
        Me.Q損害保険管理BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Q損害保険管理BindingNavigator.Size = New System.Drawing.Size(1282, 27)
        Me.Q損害保険管理BindingNavigator.TabIndex = 847
        Me.Q損害保険管理BindingNavigator.Text = "BindingNavigator"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(29, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'Q損害保険管理２BindingSource
        '
        Me.Q損害保険管理２BindingSource.DataMember = "Q損害保険管理２"
        Me.Q損害保険管理２BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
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
        '損保更新管理印刷Button
        '
        Me.損保更新管理印刷Button.Location = New System.Drawing.Point(1088, 12)
        Me.損保更新管理印刷Button.Name = "損保更新管理印刷Button"
        Me.損保更新管理印刷Button.Size = New System.Drawing.Size(90, 30)
        Me.損保更新管理印刷Button.TabIndex = 848
        Me.損保更新管理印刷Button.Text = "印刷"
        Me.ToolTip1.SetToolTip(Me.損保更新管理印刷Button, "印刷")
        Me.損保更新管理印刷Button.UseVisualStyleBackColor = True
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(108, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 849
        Me.開くButton.Text = "開く"
        Me.ToolTip1.SetToolTip(Me.開くButton, "開く")
        Me.開くButton.UseVisualStyleBackColor = True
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
        'Q損害保険管理２TableAdapter
        '
        Me.Q損害保険管理２TableAdapter.ClearBeforeFill = True
        '
        'Q損害保険管理３TableAdapter
        '
        Me.Q損害保険管理３TableAdapter.ClearBeforeFill = True
        '
        '損保更新管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1282, 853)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.損保更新管理印刷Button)
        Me.Controls.Add(Me.Q損害保険管理BindingNavigator)
        Me.Controls.Add(Me.件数TextBox)
        Me.Controls.Add(Me.件Label)
        Me.Controls.Add(Me.閉じるButton)
        Me.Controls.Add(Me.Q損害保険管理DataGridView)
        Me.Name = "損保更新管理"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "損保更新管理"
        CType(Me.Q損害保険管理DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q損害保険管理３BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q損害保険管理BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Q損害保険管理BindingNavigator.ResumeLayout(False)
        Me.Q損害保険管理BindingNavigator.PerformLayout()
        CType(Me.Q損害保険管理２BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents __街の不動産屋さん_SQLDataSet As __街の不動産屋さん_SQLDataSet
    Friend WithEvents TableAdapterManager As __街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q損害保険管理DataGridView As DataGridView
    Friend WithEvents 閉じるButton As Button
    Friend WithEvents 件数TextBox As TextBox
    Friend WithEvents 件Label As Label
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents Q損害保険管理２BindingSource As BindingSource
    Friend WithEvents Q損害保険管理２TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q損害保険管理２TableAdapter
    Friend WithEvents Q損害保険管理BindingNavigator As BindingNavigator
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
    Friend WithEvents 損保更新管理印刷Button As Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents 開くButton As Button
    Friend WithEvents Q損害保険管理３BindingSource As BindingSource
    Friend WithEvents Q損害保険管理３TableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q損害保険管理３TableAdapter
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents コメントDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 物件名称DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 指定場所DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 種類DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 借主名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保険会社名DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保険契約日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保険開始日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 保険終了日の最大DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 前々月初日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 本日DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 前々月初日2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 本日2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents 入居有無DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents HelpProvider1 As HelpProvider
End Class
