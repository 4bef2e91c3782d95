<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 損害保険管理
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T損害保険BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T損害保険TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T損害保険TableAdapter()
        Me.T損害保険DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険会社名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険契約日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険開始日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険終了日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T損害保険BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.T損害保険BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.戻るButton = New System.Windows.Forms.Button()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T損害保険BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T損害保険DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T損害保険BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T損害保険BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T損害保険BindingSource
        '
        Me.T損害保険BindingSource.DataMember = "T損害保険"
        Me.T損害保険BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T損害保険TableAdapter
        '
        Me.T損害保険TableAdapter.ClearBeforeFill = True
        '
        'T損害保険DataGridView
        '
        Me.T損害保険DataGridView.AllowUserToAddRows = False
        Me.T損害保険DataGridView.AutoGenerateColumns = False
        Me.T損害保険DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T損害保険DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn, Me.保険会社名DataGridViewTextBoxColumn, Me.保険契約日DataGridViewTextBoxColumn, Me.保険開始日DataGridViewTextBoxColumn, Me.保険終了日DataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn})
        Me.T損害保険DataGridView.DataSource = Me.T損害保険BindingSource
        Me.T損害保険DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T損害保険DataGridView.Location = New System.Drawing.Point(0, 42)
        Me.T損害保険DataGridView.Name = "T損害保険DataGridView"
        Me.T損害保険DataGridView.RowHeadersWidth = 51
        Me.T損害保険DataGridView.RowTemplate.Height = 24
        Me.T損害保険DataGridView.Size = New System.Drawing.Size(1182, 584)
        Me.T損害保険DataGridView.TabIndex = 1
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
        '保険会社名DataGridViewTextBoxColumn
        '
        Me.保険会社名DataGridViewTextBoxColumn.DataPropertyName = "保険会社名"
        Me.保険会社名DataGridViewTextBoxColumn.HeaderText = "保険会社名"
        Me.保険会社名DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険会社名DataGridViewTextBoxColumn.Name = "保険会社名DataGridViewTextBoxColumn"
        Me.保険会社名DataGridViewTextBoxColumn.Width = 150
        '
        '保険契約日DataGridViewTextBoxColumn
        '
        Me.保険契約日DataGridViewTextBoxColumn.DataPropertyName = "保険契約日"
        DataGridViewCellStyle1.Format = "yyyy/MM/dd"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.保険契約日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.保険契約日DataGridViewTextBoxColumn.HeaderText = "保険契約日"
        Me.保険契約日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険契約日DataGridViewTextBoxColumn.Name = "保険契約日DataGridViewTextBoxColumn"
        Me.保険契約日DataGridViewTextBoxColumn.Width = 100
        '
        '保険開始日DataGridViewTextBoxColumn
        '
        Me.保険開始日DataGridViewTextBoxColumn.DataPropertyName = "保険開始日"
        DataGridViewCellStyle2.Format = "yyyy/MM/dd"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.保険開始日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.保険開始日DataGridViewTextBoxColumn.HeaderText = "保険開始日"
        Me.保険開始日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険開始日DataGridViewTextBoxColumn.Name = "保険開始日DataGridViewTextBoxColumn"
        Me.保険開始日DataGridViewTextBoxColumn.Width = 100
        '
        '保険終了日DataGridViewTextBoxColumn
        '
        Me.保険終了日DataGridViewTextBoxColumn.DataPropertyName = "保険終了日"
        DataGridViewCellStyle3.Format = "yyyy/MM/dd"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.保険終了日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.保険終了日DataGridViewTextBoxColumn.HeaderText = "保険終了日"
        Me.保険終了日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.保険終了日DataGridViewTextBoxColumn.Name = "保険終了日DataGridViewTextBoxColumn"
        Me.保険終了日DataGridViewTextBoxColumn.Width = 100
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        Me.備考DataGridViewTextBoxColumn.Width = 150
        '
        'T損害保険BindingNavigator
        '
        Me.T損害保険BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T損害保険BindingNavigator.BindingSource = Me.T損害保険BindingSource
        Me.T損害保険BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T損害保険BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T損害保険BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T損害保険BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T損害保険BindingNavigatorSaveItem})
        Me.T損害保険BindingNavigator.Location = New System.Drawing.Point(0, 626)
        Me.T損害保険BindingNavigator.MoveFirstItem = Nothing
        Me.T損害保険BindingNavigator.MoveLastItem = Nothing
        Me.T損害保険BindingNavigator.MoveNextItem = Nothing
        Me.T損害保険BindingNavigator.MovePreviousItem = Nothing
        Me.T損害保険BindingNavigator.Name = "T損害保険BindingNavigator"
        Me.T損害保険BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T損害保険BindingNavigator.Size = New System.Drawing.Size(1182, 27)
        Me.T損害保険BindingNavigator.TabIndex = 2
        Me.T損害保険BindingNavigator.Text = "BindingNavigator1"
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
        'T損害保険BindingNavigatorSaveItem
        '
        Me.T損害保険BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T損害保険BindingNavigatorSaveItem.Name = "T損害保険BindingNavigatorSaveItem"
        Me.T損害保険BindingNavigatorSaveItem.Size = New System.Drawing.Size(93, 24)
        Me.T損害保険BindingNavigatorSaveItem.Text = "データの保存"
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
        '損害保険管理
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 653)
        Me.Controls.Add(Me.T損害保険DataGridView)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T損害保険BindingNavigator)
        Me.Name = "損害保険管理"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "損害保険管理"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T損害保険BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T損害保険DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T損害保険BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T損害保険BindingNavigator.ResumeLayout(False)
        Me.T損害保険BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T損害保険BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T損害保険TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T損害保険TableAdapter
    Friend WithEvents T損害保険DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 明細コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保険会社名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保険契約日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保険開始日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保険終了日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 備考DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T損害保険BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T損害保険BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
End Class
