<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 支払管理情報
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
        Me.T支払BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T支払TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T支払TableAdapter()
        Me.T支払DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.費目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.相殺日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T支払BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.T支払BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.戻るButton = New System.Windows.Forms.Button()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T支払BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T支払DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T支払BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T支払BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T支払BindingSource
        '
        Me.T支払BindingSource.DataMember = "T支払"
        Me.T支払BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T支払TableAdapter
        '
        Me.T支払TableAdapter.ClearBeforeFill = True
        '
        'T支払DataGridView
        '
        Me.T支払DataGridView.AllowUserToAddRows = False
        Me.T支払DataGridView.AutoGenerateColumns = False
        Me.T支払DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T支払DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn, Me.日付DataGridViewTextBoxColumn, Me.費目DataGridViewTextBoxColumn, Me.金額DataGridViewTextBoxColumn, Me.相殺日DataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn})
        Me.T支払DataGridView.DataSource = Me.T支払BindingSource
        Me.T支払DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T支払DataGridView.Location = New System.Drawing.Point(0, 42)
        Me.T支払DataGridView.Name = "T支払DataGridView"
        Me.T支払DataGridView.RowHeadersWidth = 51
        Me.T支払DataGridView.RowTemplate.Height = 24
        Me.T支払DataGridView.Size = New System.Drawing.Size(1182, 584)
        Me.T支払DataGridView.TabIndex = 1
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
        '日付DataGridViewTextBoxColumn
        '
        Me.日付DataGridViewTextBoxColumn.DataPropertyName = "日付"
        DataGridViewCellStyle1.Format = "yyyy/MM/dd"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.日付DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.日付DataGridViewTextBoxColumn.HeaderText = "日付"
        Me.日付DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.日付DataGridViewTextBoxColumn.Name = "日付DataGridViewTextBoxColumn"
        Me.日付DataGridViewTextBoxColumn.Width = 100
        '
        '費目DataGridViewTextBoxColumn
        '
        Me.費目DataGridViewTextBoxColumn.DataPropertyName = "費目"
        Me.費目DataGridViewTextBoxColumn.HeaderText = "費目"
        Me.費目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.費目DataGridViewTextBoxColumn.Name = "費目DataGridViewTextBoxColumn"
        Me.費目DataGridViewTextBoxColumn.Width = 150
        '
        '金額DataGridViewTextBoxColumn
        '
        Me.金額DataGridViewTextBoxColumn.DataPropertyName = "金額"
        Me.金額DataGridViewTextBoxColumn.HeaderText = "金額"
        Me.金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.金額DataGridViewTextBoxColumn.Name = "金額DataGridViewTextBoxColumn"
        Me.金額DataGridViewTextBoxColumn.Width = 90
        '
        '相殺日DataGridViewTextBoxColumn
        '
        Me.相殺日DataGridViewTextBoxColumn.DataPropertyName = "相殺日"
        DataGridViewCellStyle2.Format = "yyyy/MM/dd"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.相殺日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.相殺日DataGridViewTextBoxColumn.HeaderText = "相殺日"
        Me.相殺日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.相殺日DataGridViewTextBoxColumn.Name = "相殺日DataGridViewTextBoxColumn"
        Me.相殺日DataGridViewTextBoxColumn.Width = 100
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        Me.備考DataGridViewTextBoxColumn.Width = 150
        '
        'T支払BindingNavigator
        '
        Me.T支払BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T支払BindingNavigator.BindingSource = Me.T支払BindingSource
        Me.T支払BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T支払BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T支払BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T支払BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T支払BindingNavigatorSaveItem})
        Me.T支払BindingNavigator.Location = New System.Drawing.Point(0, 626)
        Me.T支払BindingNavigator.MoveFirstItem = Nothing
        Me.T支払BindingNavigator.MoveLastItem = Nothing
        Me.T支払BindingNavigator.MoveNextItem = Nothing
        Me.T支払BindingNavigator.MovePreviousItem = Nothing
        Me.T支払BindingNavigator.Name = "T支払BindingNavigator"
        Me.T支払BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T支払BindingNavigator.Size = New System.Drawing.Size(1182, 27)
        Me.T支払BindingNavigator.TabIndex = 2
        Me.T支払BindingNavigator.Text = "BindingNavigator1"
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
        'T支払BindingNavigatorSaveItem
        '
        Me.T支払BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T支払BindingNavigatorSaveItem.Name = "T支払BindingNavigatorSaveItem"
        Me.T支払BindingNavigatorSaveItem.Size = New System.Drawing.Size(93, 24)
        Me.T支払BindingNavigatorSaveItem.Text = "データの保存"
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
        '支払管理情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 653)
        Me.Controls.Add(Me.T支払DataGridView)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T支払BindingNavigator)
        Me.Name = "支払管理情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "支払管理"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T支払BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T支払DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T支払BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T支払BindingNavigator.ResumeLayout(False)
        Me.T支払BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T支払BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T支払TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T支払TableAdapter
    Friend WithEvents T支払DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 明細コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 日付DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 費目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 金額DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 相殺日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 備考DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T支払BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T支払BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
End Class
