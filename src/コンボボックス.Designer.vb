<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class コンボボックス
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
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.Tその他コンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tその他コンボTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Tその他コンボTableAdapter()
        Me.Tその他コンボDataGridView = New System.Windows.Forms.DataGridView()
        Me.連番DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.持参振込別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金科目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.顛末DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.銀行名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支店名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.口座名義DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.口座種別DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.口座番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険者DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理業者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.管理の委託先DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.管理の委託先郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.管理の委託先住所１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.管理の委託先住所２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.管理の委託先電話番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.共同仲介者商号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.共同仲介者代表者氏名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.共同仲介者電話番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入退去時費用DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支払費目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tその他コンボBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Tその他コンボBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.戻るButton = New System.Windows.Forms.Button()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tその他コンボBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tその他コンボBindingSource
        '
        Me.Tその他コンボBindingSource.DataMember = "Tその他コンボ"
        Me.Tその他コンボBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Tその他コンボTableAdapter
        '
        Me.Tその他コンボTableAdapter.ClearBeforeFill = True
        '
        'Tその他コンボDataGridView
        '
        Me.Tその他コンボDataGridView.AllowUserToAddRows = False
        Me.Tその他コンボDataGridView.AutoGenerateColumns = False
        Me.Tその他コンボDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tその他コンボDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.連番DataGridViewTextBoxColumn, Me.持参振込別DataGridViewTextBoxColumn, Me.入金科目DataGridViewTextBoxColumn, Me.顛末DataGridViewTextBoxColumn, Me.銀行名DataGridViewTextBoxColumn, Me.支店名DataGridViewTextBoxColumn, Me.口座名義DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn, Me.口座種別DataGridViewTextBoxColumn, Me.口座番号DataGridViewTextBoxColumn, Me.保険者DataGridViewTextBoxColumn, Me.修理業者名DataGridViewTextBoxColumn, Me.管理の委託先DataGridViewTextBoxColumn, Me.管理の委託先郵便番号DataGridViewTextBoxColumn, Me.管理の委託先住所１DataGridViewTextBoxColumn, Me.管理の委託先住所２DataGridViewTextBoxColumn, Me.管理の委託先電話番号DataGridViewTextBoxColumn, Me.共同仲介者商号DataGridViewTextBoxColumn, Me.共同仲介者代表者氏名DataGridViewTextBoxColumn, Me.共同仲介者電話番号DataGridViewTextBoxColumn, Me.入退去時費用DataGridViewTextBoxColumn, Me.支払費目DataGridViewTextBoxColumn})
        Me.Tその他コンボDataGridView.DataSource = Me.Tその他コンボBindingSource
        Me.Tその他コンボDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tその他コンボDataGridView.Location = New System.Drawing.Point(0, 42)
        Me.Tその他コンボDataGridView.Name = "Tその他コンボDataGridView"
        Me.Tその他コンボDataGridView.RowHeadersWidth = 51
        Me.Tその他コンボDataGridView.RowTemplate.Height = 24
        Me.Tその他コンボDataGridView.Size = New System.Drawing.Size(1182, 584)
        Me.Tその他コンボDataGridView.TabIndex = 1
        '
        '連番DataGridViewTextBoxColumn
        '
        Me.連番DataGridViewTextBoxColumn.DataPropertyName = "連番"
        Me.連番DataGridViewTextBoxColumn.HeaderText = "連番"
        Me.連番DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.連番DataGridViewTextBoxColumn.Name = "連番DataGridViewTextBoxColumn"
        Me.連番DataGridViewTextBoxColumn.ReadOnly = True
        Me.連番DataGridViewTextBoxColumn.Width = 90
        '
        '持参振込別DataGridViewTextBoxColumn
        '
        Me.持参振込別DataGridViewTextBoxColumn.DataPropertyName = "持参振込別"
        Me.持参振込別DataGridViewTextBoxColumn.HeaderText = "持参振込別"
        Me.持参振込別DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.持参振込別DataGridViewTextBoxColumn.Name = "持参振込別DataGridViewTextBoxColumn"
        Me.持参振込別DataGridViewTextBoxColumn.Width = 150
        '
        '入金科目DataGridViewTextBoxColumn
        '
        Me.入金科目DataGridViewTextBoxColumn.DataPropertyName = "入金科目"
        Me.入金科目DataGridViewTextBoxColumn.HeaderText = "入金科目"
        Me.入金科目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入金科目DataGridViewTextBoxColumn.Name = "入金科目DataGridViewTextBoxColumn"
        Me.入金科目DataGridViewTextBoxColumn.Width = 150
        '
        '顛末DataGridViewTextBoxColumn
        '
        Me.顛末DataGridViewTextBoxColumn.DataPropertyName = "顛末"
        Me.顛末DataGridViewTextBoxColumn.HeaderText = "顛末"
        Me.顛末DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.顛末DataGridViewTextBoxColumn.Name = "顛末DataGridViewTextBoxColumn"
        Me.顛末DataGridViewTextBoxColumn.Width = 150
        '
        '銀行名DataGridViewTextBoxColumn
        '
        Me.銀行名DataGridViewTextBoxColumn.DataPropertyName = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.HeaderText = "銀行名"
        Me.銀行名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.銀行名DataGridViewTextBoxColumn.Name = "銀行名DataGridViewTextBoxColumn"
        Me.銀行名DataGridViewTextBoxColumn.Width = 150
        '
        '支店名DataGridViewTextBoxColumn
        '
        Me.支店名DataGridViewTextBoxColumn.DataPropertyName = "支店名"
        Me.支店名DataGridViewTextBoxColumn.HeaderText = "支店名"
        Me.支店名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支店名DataGridViewTextBoxColumn.Name = "支店名DataGridViewTextBoxColumn"
        Me.支店名DataGridViewTextBoxColumn.Width = 150
        '
        '口座名義DataGridViewTextBoxColumn
        '
        Me.口座名義DataGridViewTextBoxColumn.DataPropertyName = "口座名義"
        Me.口座名義DataGridViewTextBoxColumn.HeaderText = "口座名義"
        Me.口座名義DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.口座名義DataGridViewTextBoxColumn.Name = "口座名義DataGridViewTextBoxColumn"
        Me.口座名義DataGridViewTextBoxColumn.Width = 150
        '
        'フリガナDataGridViewTextBoxColumn
        '
        Me.フリガナDataGridViewTextBoxColumn.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.フリガナDataGridViewTextBoxColumn.Name = "フリガナDataGridViewTextBoxColumn"
        Me.フリガナDataGridViewTextBoxColumn.Width = 150
        '
        '口座種別DataGridViewTextBoxColumn
        '
        Me.口座種別DataGridViewTextBoxColumn.DataPropertyName = "口座種別"
        Me.口座種別DataGridViewTextBoxColumn.HeaderText = "口座種別"
        Me.口座種別DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.口座種別DataGridViewTextBoxColumn.Name = "口座種別DataGridViewTextBoxColumn"
        Me.口座種別DataGridViewTextBoxColumn.Width = 150
        '
        '口座番号DataGridViewTextBoxColumn
        '
        Me.口座番号DataGridViewTextBoxColumn.DataPropertyName = "口座番号"
        Me.口座番号DataGridViewTextBoxColumn.HeaderText = "口座番号"
        Me.口座番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.口座番号DataGridViewTextBoxColumn.Name = "口座番号DataGridViewTextBoxColumn"
        Me.口座番号DataGridViewTextBoxColumn.Width = 150
        '
        '保険者DataGridViewTextBoxColumn
        '
        Me.保険者DataGridViewTextBoxColumn.DataPropertyName = "保険者"
        Me.保険者DataGridViewTextBoxColumn.HeaderText = "保険者"
        Me.保険者DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険者DataGridViewTextBoxColumn.Name = "保険者DataGridViewTextBoxColumn"
        Me.保険者DataGridViewTextBoxColumn.Width = 150
        '
        '修理業者名DataGridViewTextBoxColumn
        '
        Me.修理業者名DataGridViewTextBoxColumn.DataPropertyName = "修理業者名"
        Me.修理業者名DataGridViewTextBoxColumn.HeaderText = "修理業者名"
        Me.修理業者名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理業者名DataGridViewTextBoxColumn.Name = "修理業者名DataGridViewTextBoxColumn"
        Me.修理業者名DataGridViewTextBoxColumn.Width = 150
        '
        '管理の委託先DataGridViewTextBoxColumn
        '
        Me.管理の委託先DataGridViewTextBoxColumn.DataPropertyName = "管理の委託先"
        Me.管理の委託先DataGridViewTextBoxColumn.HeaderText = "管理の委託先"
        Me.管理の委託先DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.管理の委託先DataGridViewTextBoxColumn.Name = "管理の委託先DataGridViewTextBoxColumn"
        Me.管理の委託先DataGridViewTextBoxColumn.Width = 150
        '
        '管理の委託先郵便番号DataGridViewTextBoxColumn
        '
        Me.管理の委託先郵便番号DataGridViewTextBoxColumn.DataPropertyName = "管理の委託先郵便番号"
        Me.管理の委託先郵便番号DataGridViewTextBoxColumn.HeaderText = "管理の委託先郵便番号"
        Me.管理の委託先郵便番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.管理の委託先郵便番号DataGridViewTextBoxColumn.Name = "管理の委託先郵便番号DataGridViewTextBoxColumn"
        Me.管理の委託先郵便番号DataGridViewTextBoxColumn.Width = 150
        '
        '管理の委託先住所１DataGridViewTextBoxColumn
        '
        Me.管理の委託先住所１DataGridViewTextBoxColumn.DataPropertyName = "管理の委託先住所１"
        Me.管理の委託先住所１DataGridViewTextBoxColumn.HeaderText = "管理の委託先住所１"
        Me.管理の委託先住所１DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.管理の委託先住所１DataGridViewTextBoxColumn.Name = "管理の委託先住所１DataGridViewTextBoxColumn"
        Me.管理の委託先住所１DataGridViewTextBoxColumn.Width = 150
        '
        '管理の委託先住所２DataGridViewTextBoxColumn
        '
        Me.管理の委託先住所２DataGridViewTextBoxColumn.DataPropertyName = "管理の委託先住所２"
        Me.管理の委託先住所２DataGridViewTextBoxColumn.HeaderText = "管理の委託先住所２"
        Me.管理の委託先住所２DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.管理の委託先住所２DataGridViewTextBoxColumn.Name = "管理の委託先住所２DataGridViewTextBoxColumn"
        Me.管理の委託先住所２DataGridViewTextBoxColumn.Width = 150
        '
        '管理の委託先電話番号DataGridViewTextBoxColumn
        '
        Me.管理の委託先電話番号DataGridViewTextBoxColumn.DataPropertyName = "管理の委託先電話番号"
        Me.管理の委託先電話番号DataGridViewTextBoxColumn.HeaderText = "管理の委託先電話番号"
        Me.管理の委託先電話番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.管理の委託先電話番号DataGridViewTextBoxColumn.Name = "管理の委託先電話番号DataGridViewTextBoxColumn"
        Me.管理の委託先電話番号DataGridViewTextBoxColumn.Width = 150
        '
        '共同仲介者商号DataGridViewTextBoxColumn
        '
        Me.共同仲介者商号DataGridViewTextBoxColumn.DataPropertyName = "共同仲介者商号"
        Me.共同仲介者商号DataGridViewTextBoxColumn.HeaderText = "共同仲介者商号"
        Me.共同仲介者商号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.共同仲介者商号DataGridViewTextBoxColumn.Name = "共同仲介者商号DataGridViewTextBoxColumn"
        Me.共同仲介者商号DataGridViewTextBoxColumn.Width = 150
        '
        '共同仲介者代表者氏名DataGridViewTextBoxColumn
        '
        Me.共同仲介者代表者氏名DataGridViewTextBoxColumn.DataPropertyName = "共同仲介者代表者氏名"
        Me.共同仲介者代表者氏名DataGridViewTextBoxColumn.HeaderText = "共同仲介者代表者氏名"
        Me.共同仲介者代表者氏名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.共同仲介者代表者氏名DataGridViewTextBoxColumn.Name = "共同仲介者代表者氏名DataGridViewTextBoxColumn"
        Me.共同仲介者代表者氏名DataGridViewTextBoxColumn.Width = 150
        '
        '共同仲介者電話番号DataGridViewTextBoxColumn
        '
        Me.共同仲介者電話番号DataGridViewTextBoxColumn.DataPropertyName = "共同仲介者電話番号"
        Me.共同仲介者電話番号DataGridViewTextBoxColumn.HeaderText = "共同仲介者電話番号"
        Me.共同仲介者電話番号DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.共同仲介者電話番号DataGridViewTextBoxColumn.Name = "共同仲介者電話番号DataGridViewTextBoxColumn"
        Me.共同仲介者電話番号DataGridViewTextBoxColumn.Width = 150
        '
        '入退去時費用DataGridViewTextBoxColumn
        '
        Me.入退去時費用DataGridViewTextBoxColumn.DataPropertyName = "入退去時費用"
        Me.入退去時費用DataGridViewTextBoxColumn.HeaderText = "入退去時費用"
        Me.入退去時費用DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入退去時費用DataGridViewTextBoxColumn.Name = "入退去時費用DataGridViewTextBoxColumn"
        Me.入退去時費用DataGridViewTextBoxColumn.Width = 150
        '
        '支払費目DataGridViewTextBoxColumn
        '
        Me.支払費目DataGridViewTextBoxColumn.DataPropertyName = "支払費目"
        Me.支払費目DataGridViewTextBoxColumn.HeaderText = "支払費目"
        Me.支払費目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.支払費目DataGridViewTextBoxColumn.Name = "支払費目DataGridViewTextBoxColumn"
        Me.支払費目DataGridViewTextBoxColumn.Width = 150
        '
        'Tその他コンボBindingNavigator
        '
        Me.Tその他コンボBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tその他コンボBindingNavigator.BindingSource = Me.Tその他コンボBindingSource
        Me.Tその他コンボBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tその他コンボBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tその他コンボBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tその他コンボBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Tその他コンボBindingNavigatorSaveItem})
        Me.Tその他コンボBindingNavigator.Location = New System.Drawing.Point(0, 626)
        Me.Tその他コンボBindingNavigator.MoveFirstItem = Nothing
        Me.Tその他コンボBindingNavigator.MoveLastItem = Nothing
        Me.Tその他コンボBindingNavigator.MoveNextItem = Nothing
        Me.Tその他コンボBindingNavigator.MovePreviousItem = Nothing
        Me.Tその他コンボBindingNavigator.Name = "Tその他コンボBindingNavigator"
        Me.Tその他コンボBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tその他コンボBindingNavigator.Size = New System.Drawing.Size(1182, 27)
        Me.Tその他コンボBindingNavigator.TabIndex = 2
        Me.Tその他コンボBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "現在の場所"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "/ {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目の総数"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(73, 24)
        Me.BindingNavigatorAddNewItem.Text = "新規追加"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(43, 24)
        Me.BindingNavigatorDeleteItem.Text = "削除"
        '
        'Tその他コンボBindingNavigatorSaveItem
        '
        Me.Tその他コンボBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Tその他コンボBindingNavigatorSaveItem.Name = "Tその他コンボBindingNavigatorSaveItem"
        Me.Tその他コンボBindingNavigatorSaveItem.Size = New System.Drawing.Size(93, 24)
        Me.Tその他コンボBindingNavigatorSaveItem.Text = "データの保存"
        '
        '戻るButton
        '
        Me.戻るButton.Dock = System.Windows.Forms.DockStyle.Top
        Me.戻るButton.Location = New System.Drawing.Point(0, 0)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(1182, 42)
        Me.戻るButton.TabIndex = 0
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        'コンボボックス
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 653)
        Me.Controls.Add(Me.Tその他コンボDataGridView)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.Tその他コンボBindingNavigator)
        Me.Name = "コンボボックス"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンボボックス登録"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tその他コンボBindingNavigator.ResumeLayout(False)
        Me.Tその他コンボBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents Tその他コンボBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tその他コンボTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Tその他コンボTableAdapter
    Friend WithEvents Tその他コンボDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 連番DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 持参振込別DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入金科目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 顛末DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 銀行名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支店名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 口座名義DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 口座種別DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 口座番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保険者DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理業者名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 管理の委託先DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 管理の委託先郵便番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 管理の委託先住所１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 管理の委託先住所２DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 管理の委託先電話番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 共同仲介者商号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 共同仲介者代表者氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 共同仲介者電話番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入退去時費用DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 支払費目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tその他コンボBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tその他コンボBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
End Class
