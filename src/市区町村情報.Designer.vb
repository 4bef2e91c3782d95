<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 市区町村情報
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
        Me.保存Button = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T市区町村BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T市区町村TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T市区町村TableAdapter()
        Me.Q都道府県コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q都道府県コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q都道府県コンボボックスTableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T市区町村BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.T市区町村BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T市区町村DataGridView = New System.Windows.Forms.DataGridView()
        Me.市区町村コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.市区町村名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.都道府県コードDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T市区町村BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q都道府県コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T市区町村BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T市区町村BindingNavigator.SuspendLayout()
        CType(Me.T市区町村DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '保存Button
        '
        Me.保存Button.Location = New System.Drawing.Point(22, 12)
        Me.保存Button.Name = "保存Button"
        Me.保存Button.Size = New System.Drawing.Size(90, 30)
        Me.保存Button.TabIndex = 1
        Me.保存Button.Text = "保存"
        Me.保存Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(118, 12)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(90, 30)
        Me.戻るButton.TabIndex = 2
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T市区町村BindingSource
        '
        Me.T市区町村BindingSource.DataMember = "T市区町村"
        Me.T市区町村BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T市区町村TableAdapter
        '
        Me.T市区町村TableAdapter.ClearBeforeFill = True
        '
        'Q都道府県コンボボックスBindingSource
        '
        Me.Q都道府県コンボボックスBindingSource.DataMember = "Q都道府県コンボボックス"
        Me.Q都道府県コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q都道府県コンボボックスTableAdapter
        '
        Me.Q都道府県コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T市区町村TableAdapter = Me.T市区町村TableAdapter
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T市区町村BindingNavigator
        '
        Me.T市区町村BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T市区町村BindingNavigator.BindingSource = Me.T市区町村BindingSource
        Me.T市区町村BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T市区町村BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T市区町村BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T市区町村BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T市区町村BindingNavigatorSaveItem})
        Me.T市区町村BindingNavigator.Location = New System.Drawing.Point(0, 673)
        Me.T市区町村BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T市区町村BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T市区町村BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T市区町村BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T市区町村BindingNavigator.Name = "T市区町村BindingNavigator"
        Me.T市区町村BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T市区町村BindingNavigator.Size = New System.Drawing.Size(960, 27)
        Me.T市区町村BindingNavigator.TabIndex = 3
        Me.T市区町村BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.Text = "|<"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "最初に移動"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.Text = "<"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "前に戻る"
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.Text = ">"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "次に移動"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.Text = ">|"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "最後に移動"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.Text = "新規"
        Me.BindingNavigatorAddNewItem.ToolTipText = "新規追加"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.Text = "削除"
        Me.BindingNavigatorDeleteItem.ToolTipText = "削除"
        '
        'T市区町村BindingNavigatorSaveItem
        '
        Me.T市区町村BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T市区町村BindingNavigatorSaveItem.Name = "T市区町村BindingNavigatorSaveItem"
        Me.T市区町村BindingNavigatorSaveItem.Text = "保存"
        Me.T市区町村BindingNavigatorSaveItem.ToolTipText = "データの保存"
        '
        'T市区町村DataGridView
        '
        Me.T市区町村DataGridView.AllowUserToAddRows = False
        Me.T市区町村DataGridView.AutoGenerateColumns = False
        Me.T市区町村DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T市区町村DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.市区町村コードDataGridViewTextBoxColumn, Me.市区町村名DataGridViewTextBoxColumn, Me.フリガナDataGridViewTextBoxColumn, Me.都道府県コードDataGridViewComboBoxColumn})
        Me.T市区町村DataGridView.DataSource = Me.T市区町村BindingSource
        Me.T市区町村DataGridView.Location = New System.Drawing.Point(22, 56)
        Me.T市区町村DataGridView.Name = "T市区町村DataGridView"
        Me.T市区町村DataGridView.Size = New System.Drawing.Size(916, 607)
        Me.T市区町村DataGridView.TabIndex = 4
        '
        '市区町村コードDataGridViewTextBoxColumn
        '
        Me.市区町村コードDataGridViewTextBoxColumn.DataPropertyName = "市区町村コード"
        Me.市区町村コードDataGridViewTextBoxColumn.HeaderText = "市区町村コード"
        Me.市区町村コードDataGridViewTextBoxColumn.Name = "市区町村コードDataGridViewTextBoxColumn"
        Me.市区町村コードDataGridViewTextBoxColumn.Width = 140
        '
        '市区町村名DataGridViewTextBoxColumn
        '
        Me.市区町村名DataGridViewTextBoxColumn.DataPropertyName = "市区町村名"
        Me.市区町村名DataGridViewTextBoxColumn.HeaderText = "市区町村名"
        Me.市区町村名DataGridViewTextBoxColumn.Name = "市区町村名DataGridViewTextBoxColumn"
        Me.市区町村名DataGridViewTextBoxColumn.Width = 240
        '
        'フリガナDataGridViewTextBoxColumn
        '
        Me.フリガナDataGridViewTextBoxColumn.DataPropertyName = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.フリガナDataGridViewTextBoxColumn.Name = "フリガナDataGridViewTextBoxColumn"
        Me.フリガナDataGridViewTextBoxColumn.Width = 240
        '
        '都道府県コードDataGridViewComboBoxColumn
        '
        Me.都道府県コードDataGridViewComboBoxColumn.DataPropertyName = "都道府県コード"
        Me.都道府県コードDataGridViewComboBoxColumn.DataSource = Me.Q都道府県コンボボックスBindingSource
        Me.都道府県コードDataGridViewComboBoxColumn.DisplayMember = "都道府県名"
        Me.都道府県コードDataGridViewComboBoxColumn.HeaderText = "都道府県"
        Me.都道府県コードDataGridViewComboBoxColumn.Name = "都道府県コードDataGridViewComboBoxColumn"
        Me.都道府県コードDataGridViewComboBoxColumn.ValueMember = "都道府県コード"
        Me.都道府県コードDataGridViewComboBoxColumn.Width = 160
        '
        '市区町村情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 700)
        Me.Controls.Add(Me.T市区町村DataGridView)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T市区町村BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "市区町村情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "市区町村情報"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T市区町村BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q都道府県コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T市区町村BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T市区町村BindingNavigator.ResumeLayout(False)
        Me.T市区町村BindingNavigator.PerformLayout()
        CType(Me.T市区町村DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T市区町村BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T市区町村TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T市区町村TableAdapter
    Friend WithEvents Q都道府県コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q都道府県コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q都道府県コンボボックスTableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T市区町村BindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T市区町村BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T市区町村DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 市区町村コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 市区町村名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 都道府県コードDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
