<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 部署情報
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
        Me.T部署BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T部署TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T部署TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.T部署BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T部署BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.T部署DataGridView = New System.Windows.Forms.DataGridView()
        Me.部署コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署住所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.部署電話番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T部署BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T部署BindingNavigator.SuspendLayout()
        CType(Me.T部署DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'T部署BindingSource
        '
        Me.T部署BindingSource.DataMember = "T部署"
        Me.T部署BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T部署TableAdapter
        '
        Me.T部署TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T部署TableAdapter = Me.T部署TableAdapter
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T部署BindingNavigator
        '
        Me.T部署BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T部署BindingNavigator.BindingSource = Me.T部署BindingSource
        Me.T部署BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T部署BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T部署BindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T部署BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T部署BindingNavigatorSaveItem})
        Me.T部署BindingNavigator.Location = New System.Drawing.Point(0, 673)
        Me.T部署BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T部署BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T部署BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T部署BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T部署BindingNavigator.Name = "T部署BindingNavigator"
        Me.T部署BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T部署BindingNavigator.Size = New System.Drawing.Size(960, 27)
        Me.T部署BindingNavigator.TabIndex = 3
        Me.T部署BindingNavigator.Text = "BindingNavigator1"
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
        'T部署BindingNavigatorSaveItem
        '
        Me.T部署BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T部署BindingNavigatorSaveItem.Name = "T部署BindingNavigatorSaveItem"
        Me.T部署BindingNavigatorSaveItem.Text = "保存"
        Me.T部署BindingNavigatorSaveItem.ToolTipText = "データの保存"
        '
        'T部署DataGridView
        '
        Me.T部署DataGridView.AllowUserToAddRows = False
        Me.T部署DataGridView.AutoGenerateColumns = False
        Me.T部署DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T部署DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.部署コードDataGridViewTextBoxColumn, Me.部署名DataGridViewTextBoxColumn, Me.郵便番号DataGridViewTextBoxColumn, Me.部署住所DataGridViewTextBoxColumn, Me.部署電話番号DataGridViewTextBoxColumn})
        Me.T部署DataGridView.DataSource = Me.T部署BindingSource
        Me.T部署DataGridView.Location = New System.Drawing.Point(22, 56)
        Me.T部署DataGridView.Name = "T部署DataGridView"
        Me.T部署DataGridView.Size = New System.Drawing.Size(916, 607)
        Me.T部署DataGridView.TabIndex = 4
        '
        '部署コードDataGridViewTextBoxColumn
        '
        Me.部署コードDataGridViewTextBoxColumn.DataPropertyName = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.HeaderText = "部署コード"
        Me.部署コードDataGridViewTextBoxColumn.Name = "部署コードDataGridViewTextBoxColumn"
        Me.部署コードDataGridViewTextBoxColumn.Width = 120
        '
        '部署名DataGridViewTextBoxColumn
        '
        Me.部署名DataGridViewTextBoxColumn.DataPropertyName = "部署名"
        Me.部署名DataGridViewTextBoxColumn.HeaderText = "部署名"
        Me.部署名DataGridViewTextBoxColumn.Name = "部署名DataGridViewTextBoxColumn"
        Me.部署名DataGridViewTextBoxColumn.Width = 200
        '
        '郵便番号DataGridViewTextBoxColumn
        '
        Me.郵便番号DataGridViewTextBoxColumn.DataPropertyName = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn.HeaderText = "郵便番号"
        Me.郵便番号DataGridViewTextBoxColumn.Name = "郵便番号DataGridViewTextBoxColumn"
        Me.郵便番号DataGridViewTextBoxColumn.Width = 100
        '
        '部署住所DataGridViewTextBoxColumn
        '
        Me.部署住所DataGridViewTextBoxColumn.DataPropertyName = "部署住所"
        Me.部署住所DataGridViewTextBoxColumn.HeaderText = "部署住所"
        Me.部署住所DataGridViewTextBoxColumn.Name = "部署住所DataGridViewTextBoxColumn"
        Me.部署住所DataGridViewTextBoxColumn.Width = 260
        '
        '部署電話番号DataGridViewTextBoxColumn
        '
        Me.部署電話番号DataGridViewTextBoxColumn.DataPropertyName = "部署電話番号"
        Me.部署電話番号DataGridViewTextBoxColumn.HeaderText = "部署電話番号"
        Me.部署電話番号DataGridViewTextBoxColumn.Name = "部署電話番号DataGridViewTextBoxColumn"
        Me.部署電話番号DataGridViewTextBoxColumn.Width = 140
        '
        '部署情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 700)
        Me.Controls.Add(Me.T部署DataGridView)
        Me.Controls.Add(Me.保存Button)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.T部署BindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "部署情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "部署情報"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T部署BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T部署BindingNavigator.ResumeLayout(False)
        Me.T部署BindingNavigator.PerformLayout()
        CType(Me.T部署DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 保存Button As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T部署BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T部署TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T部署TableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T部署BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T部署BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents T部署DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 部署コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 郵便番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署住所DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 部署電話番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
