<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 修理管理情報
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T修理BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T修理TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T修理TableAdapter()
        Me.T修理DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理依頼業者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理金額支払日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理箇所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理内容DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T修理BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.T修理BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.戻るButton = New System.Windows.Forms.Button()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T修理BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T修理DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T修理BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T修理BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T修理BindingSource
        '
        Me.T修理BindingSource.DataMember = "T修理"
        Me.T修理BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T修理TableAdapter
        '
        Me.T修理TableAdapter.ClearBeforeFill = True
        '
        'T修理DataGridView
        '
        Me.T修理DataGridView.AllowUserToAddRows = False
        Me.T修理DataGridView.AutoGenerateColumns = False
        Me.T修理DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T修理DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn, Me.修理日DataGridViewTextBoxColumn, Me.修理依頼業者名DataGridViewTextBoxColumn, Me.修理金額DataGridViewTextBoxColumn, Me.修理金額支払日DataGridViewTextBoxColumn, Me.修理箇所DataGridViewTextBoxColumn, Me.修理内容DataGridViewTextBoxColumn})
        Me.T修理DataGridView.DataSource = Me.T修理BindingSource
        Me.T修理DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T修理DataGridView.Location = New System.Drawing.Point(0, 42)
        Me.T修理DataGridView.Name = "T修理DataGridView"
        Me.T修理DataGridView.RowHeadersWidth = 51
        Me.T修理DataGridView.RowTemplate.Height = 24
        Me.T修理DataGridView.Size = New System.Drawing.Size(1182, 584)
        Me.T修理DataGridView.TabIndex = 1
        '
        '明細コードDataGridViewTextBoxColumn
        '
        Me.明細コードDataGridViewTextBoxColumn.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.明細コードDataGridViewTextBoxColumn.Name = "明細コードDataGridViewTextBoxColumn"
        Me.明細コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.明細コードDataGridViewTextBoxColumn.Width = 90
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
        '修理日DataGridViewTextBoxColumn
        '
        Me.修理日DataGridViewTextBoxColumn.DataPropertyName = "修理日"
        DataGridViewCellStyle1.Format = "yyyy/MM/dd"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.修理日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.修理日DataGridViewTextBoxColumn.HeaderText = "修理日"
        Me.修理日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理日DataGridViewTextBoxColumn.Name = "修理日DataGridViewTextBoxColumn"
        Me.修理日DataGridViewTextBoxColumn.Width = 100
        '
        '修理依頼業者名DataGridViewTextBoxColumn
        '
        Me.修理依頼業者名DataGridViewTextBoxColumn.DataPropertyName = "修理依頼業者名"
        Me.修理依頼業者名DataGridViewTextBoxColumn.HeaderText = "修理依頼業者名"
        Me.修理依頼業者名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理依頼業者名DataGridViewTextBoxColumn.Name = "修理依頼業者名DataGridViewTextBoxColumn"
        Me.修理依頼業者名DataGridViewTextBoxColumn.Width = 150
        '
        '修理金額DataGridViewTextBoxColumn
        '
        Me.修理金額DataGridViewTextBoxColumn.DataPropertyName = "修理金額"
        Me.修理金額DataGridViewTextBoxColumn.HeaderText = "修理金額"
        Me.修理金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理金額DataGridViewTextBoxColumn.Name = "修理金額DataGridViewTextBoxColumn"
        Me.修理金額DataGridViewTextBoxColumn.Width = 90
        '
        '修理金額支払日DataGridViewTextBoxColumn
        '
        Me.修理金額支払日DataGridViewTextBoxColumn.DataPropertyName = "修理金額支払日"
        DataGridViewCellStyle2.Format = "yyyy/MM/dd"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.修理金額支払日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.修理金額支払日DataGridViewTextBoxColumn.HeaderText = "修理金額支払日"
        Me.修理金額支払日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理金額支払日DataGridViewTextBoxColumn.Name = "修理金額支払日DataGridViewTextBoxColumn"
        Me.修理金額支払日DataGridViewTextBoxColumn.Width = 100
        '
        '修理箇所DataGridViewTextBoxColumn
        '
        Me.修理箇所DataGridViewTextBoxColumn.DataPropertyName = "修理箇所"
        Me.修理箇所DataGridViewTextBoxColumn.HeaderText = "修理箇所"
        Me.修理箇所DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理箇所DataGridViewTextBoxColumn.Name = "修理箇所DataGridViewTextBoxColumn"
        Me.修理箇所DataGridViewTextBoxColumn.Width = 150
        '
        '修理内容DataGridViewTextBoxColumn
        '
        Me.修理内容DataGridViewTextBoxColumn.DataPropertyName = "修理内容"
        Me.修理内容DataGridViewTextBoxColumn.HeaderText = "修理内容"
        Me.修理内容DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.修理内容DataGridViewTextBoxColumn.Name = "修理内容DataGridViewTextBoxColumn"
        Me.修理内容DataGridViewTextBoxColumn.Width = 150
        '
        'T修理BindingNavigator
        '
        Me.T修理BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T修理BindingNavigator.BindingSource = Me.T修理BindingSource
        Me.T修理BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T修理BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T修理BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T修理BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T修理BindingNavigatorSaveItem})
        Me.T修理BindingNavigator.Location = New System.Drawing.Point(0, 626)
        Me.T修理BindingNavigator.MoveFirstItem = Nothing
        Me.T修理BindingNavigator.MoveLastItem = Nothing
        Me.T修理BindingNavigator.MoveNextItem = Nothing
        Me.T修理BindingNavigator.MovePreviousItem = Nothing
        Me.T修理BindingNavigator.Name = "T修理BindingNavigator"
        Me.T修理BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T修理BindingNavigator.Size = New System.Drawing.Size(1182, 27)
        Me.T修理BindingNavigator.TabIndex = 2
        Me.T修理BindingNavigator.Text = "BindingNavigator1"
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
        'T修理BindingNavigatorSaveItem
        '
        Me.T修理BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T修理BindingNavigatorSaveItem.Name = "T修理BindingNavigatorSaveItem"
        Me.T修理BindingNavigatorSaveItem.Size = New System.Drawing.Size(93, 24)
        Me.T修理BindingNavigatorSaveItem.Text = "データの保存"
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
        '修理管理情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 653)
        Me.Controls.Add(Me.T修理DataGridView)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T修理BindingNavigator)
        Me.Name = "修理管理情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "修理管理"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T修理BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T修理DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T修理BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T修理BindingNavigator.ResumeLayout(False)
        Me.T修理BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T修理BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T修理TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T修理TableAdapter
    Friend WithEvents T修理DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 明細コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理依頼業者名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理金額DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理金額支払日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理箇所DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 修理内容DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T修理BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T修理BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
End Class
