<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 役職情報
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
        Me.T役職BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T役職TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T役職TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T役職BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T役職BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T役職DataGridView = New System.Windows.Forms.DataGridView()
        Me.役職コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.役職名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T役職BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T役職BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T役職BindingNavigator.SuspendLayout()
        CType(Me.T役職DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'T役職BindingSource
        '
        Me.T役職BindingSource.DataMember = "T役職"
        Me.T役職BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T役職TableAdapter
        '
        Me.T役職TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T役職TableAdapter = Me.T役職TableAdapter
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T役職BindingNavigator
        '
        Me.T役職BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T役職BindingNavigator.BindingSource = Me.T役職BindingSource
        Me.T役職BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T役職BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T役職BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T役職BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T役職BindingNavigatorSaveItem})
        Me.T役職BindingNavigator.Location = New System.Drawing.Point(0, 573)
        Me.T役職BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T役職BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T役職BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T役職BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T役職BindingNavigator.Name = "T役職BindingNavigator"
        Me.T役職BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T役職BindingNavigator.Size = New System.Drawing.Size(640, 27)
        Me.T役職BindingNavigator.TabIndex = 3
        Me.T役職BindingNavigator.Text = "BindingNavigator1"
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
        'T役職BindingNavigatorSaveItem
        '
        Me.T役職BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T役職BindingNavigatorSaveItem.Name = "T役職BindingNavigatorSaveItem"
        Me.T役職BindingNavigatorSaveItem.Text = "保存"
        Me.T役職BindingNavigatorSaveItem.ToolTipText = "データの保存"
        '
        'T役職DataGridView
        '
        Me.T役職DataGridView.AllowUserToAddRows = False
        Me.T役職DataGridView.AutoGenerateColumns = False
        Me.T役職DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T役職DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.役職コードDataGridViewTextBoxColumn, Me.役職名DataGridViewTextBoxColumn})
        Me.T役職DataGridView.DataSource = Me.T役職BindingSource
        Me.T役職DataGridView.Location = New System.Drawing.Point(22, 56)
        Me.T役職DataGridView.Name = "T役職DataGridView"
        Me.T役職DataGridView.Size = New System.Drawing.Size(596, 507)
        Me.T役職DataGridView.TabIndex = 4
        '
        '役職コードDataGridViewTextBoxColumn
        '
        Me.役職コードDataGridViewTextBoxColumn.DataPropertyName = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn.HeaderText = "役職コード"
        Me.役職コードDataGridViewTextBoxColumn.Name = "役職コードDataGridViewTextBoxColumn"
        Me.役職コードDataGridViewTextBoxColumn.Width = 120
        '
        '役職名DataGridViewTextBoxColumn
        '
        Me.役職名DataGridViewTextBoxColumn.DataPropertyName = "役職名"
        Me.役職名DataGridViewTextBoxColumn.HeaderText = "役職名"
        Me.役職名DataGridViewTextBoxColumn.Name = "役職名DataGridViewTextBoxColumn"
        Me.役職名DataGridViewTextBoxColumn.Width = 240
        '
        '役職情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 600)
        Me.Controls.Add(Me.T役職DataGridView)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T役職BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "役職情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "役職情報"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T役職BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T役職BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T役職BindingNavigator.ResumeLayout(False)
        Me.T役職BindingNavigator.PerformLayout()
        CType(Me.T役職DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T役職BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T役職TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T役職TableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T役職BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T役職BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T役職DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 役職コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 役職名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
