<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入金管理情報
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
        Me.T管理BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T管理TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T管理TableAdapter()
        Me.T管理DataGridView = New System.Windows.Forms.DataGridView()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金者DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金方法DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金科目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.顛末DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.摘要DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T管理BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.T管理BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.戻るButton = New System.Windows.Forms.Button()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T管理BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T管理DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T管理BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T管理BindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T管理BindingSource
        '
        Me.T管理BindingSource.DataMember = "T管理"
        Me.T管理BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T管理TableAdapter
        '
        Me.T管理TableAdapter.ClearBeforeFill = True
        '
        'T管理DataGridView
        '
        Me.T管理DataGridView.AllowUserToAddRows = False
        Me.T管理DataGridView.AutoGenerateColumns = False
        Me.T管理DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T管理DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn, Me.借主コードDataGridViewTextBoxColumn, Me.入金日DataGridViewTextBoxColumn, Me.入金者DataGridViewTextBoxColumn, Me.入金額DataGridViewTextBoxColumn, Me.入金方法DataGridViewTextBoxColumn, Me.入金科目DataGridViewTextBoxColumn, Me.年月DataGridViewTextBoxColumn, Me.顛末DataGridViewTextBoxColumn, Me.摘要DataGridViewTextBoxColumn})
        Me.T管理DataGridView.DataSource = Me.T管理BindingSource
        Me.T管理DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T管理DataGridView.Location = New System.Drawing.Point(0, 42)
        Me.T管理DataGridView.Name = "T管理DataGridView"
        Me.T管理DataGridView.RowHeadersWidth = 51
        Me.T管理DataGridView.RowTemplate.Height = 24
        Me.T管理DataGridView.Size = New System.Drawing.Size(1182, 584)
        Me.T管理DataGridView.TabIndex = 1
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
        '借主コードDataGridViewTextBoxColumn
        '
        Me.借主コードDataGridViewTextBoxColumn.DataPropertyName = "借主コード"
        Me.借主コードDataGridViewTextBoxColumn.HeaderText = "借主コード"
        Me.借主コードDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.借主コードDataGridViewTextBoxColumn.Name = "借主コードDataGridViewTextBoxColumn"
        Me.借主コードDataGridViewTextBoxColumn.Width = 85
        '
        '入金日DataGridViewTextBoxColumn
        '
        Me.入金日DataGridViewTextBoxColumn.DataPropertyName = "入金日"
        DataGridViewCellStyle1.Format = "yyyy/MM/dd"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.入金日DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.入金日DataGridViewTextBoxColumn.HeaderText = "入金日"
        Me.入金日DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入金日DataGridViewTextBoxColumn.Name = "入金日DataGridViewTextBoxColumn"
        Me.入金日DataGridViewTextBoxColumn.Width = 100
        '
        '入金者DataGridViewTextBoxColumn
        '
        Me.入金者DataGridViewTextBoxColumn.DataPropertyName = "入金者"
        Me.入金者DataGridViewTextBoxColumn.HeaderText = "入金者"
        Me.入金者DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入金者DataGridViewTextBoxColumn.Name = "入金者DataGridViewTextBoxColumn"
        Me.入金者DataGridViewTextBoxColumn.Width = 150
        '
        '入金額DataGridViewTextBoxColumn
        '
        Me.入金額DataGridViewTextBoxColumn.DataPropertyName = "入金額"
        Me.入金額DataGridViewTextBoxColumn.HeaderText = "入金額"
        Me.入金額DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入金額DataGridViewTextBoxColumn.Name = "入金額DataGridViewTextBoxColumn"
        Me.入金額DataGridViewTextBoxColumn.Width = 90
        '
        '入金方法DataGridViewTextBoxColumn
        '
        Me.入金方法DataGridViewTextBoxColumn.DataPropertyName = "入金方法"
        Me.入金方法DataGridViewTextBoxColumn.HeaderText = "入金方法"
        Me.入金方法DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入金方法DataGridViewTextBoxColumn.Name = "入金方法DataGridViewTextBoxColumn"
        Me.入金方法DataGridViewTextBoxColumn.Width = 150
        '
        '入金科目DataGridViewTextBoxColumn
        '
        Me.入金科目DataGridViewTextBoxColumn.DataPropertyName = "入金科目"
        Me.入金科目DataGridViewTextBoxColumn.HeaderText = "入金科目"
        Me.入金科目DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.入金科目DataGridViewTextBoxColumn.Name = "入金科目DataGridViewTextBoxColumn"
        Me.入金科目DataGridViewTextBoxColumn.Width = 150
        '
        '年月DataGridViewTextBoxColumn
        '
        Me.年月DataGridViewTextBoxColumn.DataPropertyName = "年月"
        DataGridViewCellStyle2.Format = "yyyy/MM"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.年月DataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.年月DataGridViewTextBoxColumn.HeaderText = "年月"
        Me.年月DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.年月DataGridViewTextBoxColumn.Name = "年月DataGridViewTextBoxColumn"
        Me.年月DataGridViewTextBoxColumn.Width = 80
        '
        '顛末DataGridViewTextBoxColumn
        '
        Me.顛末DataGridViewTextBoxColumn.DataPropertyName = "顛末"
        Me.顛末DataGridViewTextBoxColumn.HeaderText = "顛末"
        Me.顛末DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.顛末DataGridViewTextBoxColumn.Name = "顛末DataGridViewTextBoxColumn"
        Me.顛末DataGridViewTextBoxColumn.Width = 150
        '
        '摘要DataGridViewTextBoxColumn
        '
        Me.摘要DataGridViewTextBoxColumn.DataPropertyName = "摘要"
        Me.摘要DataGridViewTextBoxColumn.HeaderText = "摘要"
        Me.摘要DataGridViewTextBoxColumn.MinimumWidth = 6
        Me.摘要DataGridViewTextBoxColumn.Name = "摘要DataGridViewTextBoxColumn"
        Me.摘要DataGridViewTextBoxColumn.Width = 150
        '
        'T管理BindingNavigator
        '
        Me.T管理BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T管理BindingNavigator.BindingSource = Me.T管理BindingSource
        Me.T管理BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T管理BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T管理BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T管理BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T管理BindingNavigatorSaveItem})
        Me.T管理BindingNavigator.Location = New System.Drawing.Point(0, 626)
        Me.T管理BindingNavigator.MoveFirstItem = Nothing
        Me.T管理BindingNavigator.MoveLastItem = Nothing
        Me.T管理BindingNavigator.MoveNextItem = Nothing
        Me.T管理BindingNavigator.MovePreviousItem = Nothing
        Me.T管理BindingNavigator.Name = "T管理BindingNavigator"
        Me.T管理BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T管理BindingNavigator.Size = New System.Drawing.Size(1182, 27)
        Me.T管理BindingNavigator.TabIndex = 2
        Me.T管理BindingNavigator.Text = "BindingNavigator1"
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
        'T管理BindingNavigatorSaveItem
        '
        Me.T管理BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T管理BindingNavigatorSaveItem.Name = "T管理BindingNavigatorSaveItem"
        Me.T管理BindingNavigatorSaveItem.Size = New System.Drawing.Size(93, 24)
        Me.T管理BindingNavigatorSaveItem.Text = "データの保存"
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
        '入金管理情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1182, 653)
        Me.Controls.Add(Me.T管理DataGridView)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T管理BindingNavigator)
        Me.Name = "入金管理情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入金管理"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T管理BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T管理DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T管理BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T管理BindingNavigator.ResumeLayout(False)
        Me.T管理BindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T管理BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T管理TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T管理TableAdapter
    Friend WithEvents T管理DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 明細コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 物件コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入金日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入金者DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入金額DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入金方法DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入金科目DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 年月DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 顛末DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 摘要DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents T管理BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T管理BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
End Class
