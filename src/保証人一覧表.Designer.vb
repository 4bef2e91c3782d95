<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 保証人一覧表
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
        Me.開くButton = New System.Windows.Forms.Button()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.T保証人BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T保証人TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T保証人TableAdapter()
        Me.T保証人DataGridView = New System.Windows.Forms.DataGridView()
        Me.保証人コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人住所１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人住所２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保証人電話番号１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T保証人BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T保証人DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '開くButton
        '
        Me.開くButton.Location = New System.Drawing.Point(22, 12)
        Me.開くButton.Name = "開くButton"
        Me.開くButton.Size = New System.Drawing.Size(90, 30)
        Me.開くButton.TabIndex = 1
        Me.開くButton.Text = "開く"
        Me.開くButton.UseVisualStyleBackColor = True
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
        'T保証人BindingSource
        '
        Me.T保証人BindingSource.DataMember = "T保証人"
        Me.T保証人BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T保証人TableAdapter
        '
        Me.T保証人TableAdapter.ClearBeforeFill = True
        '
        'T保証人DataGridView
        '
        Me.T保証人DataGridView.AllowUserToAddRows = False
        Me.T保証人DataGridView.AllowUserToDeleteRows = False
        Me.T保証人DataGridView.AutoGenerateColumns = False
        Me.T保証人DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T保証人DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.保証人コードDataGridViewTextBoxColumn, Me.保証人名DataGridViewTextBoxColumn, Me.保証人フリガナDataGridViewTextBoxColumn, Me.保証人郵便番号DataGridViewTextBoxColumn, Me.保証人住所１DataGridViewTextBoxColumn, Me.保証人住所２DataGridViewTextBoxColumn, Me.保証人電話番号１DataGridViewTextBoxColumn})
        Me.T保証人DataGridView.DataSource = Me.T保証人BindingSource
        Me.T保証人DataGridView.Location = New System.Drawing.Point(22, 56)
        Me.T保証人DataGridView.Name = "T保証人DataGridView"
        Me.T保証人DataGridView.ReadOnly = True
        Me.T保証人DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T保証人DataGridView.Size = New System.Drawing.Size(1239, 694)
        Me.T保証人DataGridView.TabIndex = 3
        '
        '保証人コードDataGridViewTextBoxColumn
        '
        Me.保証人コードDataGridViewTextBoxColumn.DataPropertyName = "保証人コード"
        Me.保証人コードDataGridViewTextBoxColumn.HeaderText = "コード"
        Me.保証人コードDataGridViewTextBoxColumn.Name = "保証人コードDataGridViewTextBoxColumn"
        Me.保証人コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人コードDataGridViewTextBoxColumn.Width = 80
        '
        '保証人名DataGridViewTextBoxColumn
        '
        Me.保証人名DataGridViewTextBoxColumn.DataPropertyName = "保証人名"
        Me.保証人名DataGridViewTextBoxColumn.HeaderText = "名前"
        Me.保証人名DataGridViewTextBoxColumn.Name = "保証人名DataGridViewTextBoxColumn"
        Me.保証人名DataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人名DataGridViewTextBoxColumn.Width = 200
        '
        '保証人フリガナDataGridViewTextBoxColumn
        '
        Me.保証人フリガナDataGridViewTextBoxColumn.DataPropertyName = "保証人フリガナ"
        Me.保証人フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.保証人フリガナDataGridViewTextBoxColumn.Name = "保証人フリガナDataGridViewTextBoxColumn"
        Me.保証人フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人フリガナDataGridViewTextBoxColumn.Width = 200
        '
        '保証人郵便番号DataGridViewTextBoxColumn
        '
        Me.保証人郵便番号DataGridViewTextBoxColumn.DataPropertyName = "保証人郵便番号"
        Me.保証人郵便番号DataGridViewTextBoxColumn.HeaderText = "郵便番号"
        Me.保証人郵便番号DataGridViewTextBoxColumn.Name = "保証人郵便番号DataGridViewTextBoxColumn"
        Me.保証人郵便番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人郵便番号DataGridViewTextBoxColumn.Width = 100
        '
        '保証人住所１DataGridViewTextBoxColumn
        '
        Me.保証人住所１DataGridViewTextBoxColumn.DataPropertyName = "保証人住所１"
        Me.保証人住所１DataGridViewTextBoxColumn.HeaderText = "住所１"
        Me.保証人住所１DataGridViewTextBoxColumn.Name = "保証人住所１DataGridViewTextBoxColumn"
        Me.保証人住所１DataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人住所１DataGridViewTextBoxColumn.Width = 240
        '
        '保証人住所２DataGridViewTextBoxColumn
        '
        Me.保証人住所２DataGridViewTextBoxColumn.DataPropertyName = "保証人住所２"
        Me.保証人住所２DataGridViewTextBoxColumn.HeaderText = "住所２"
        Me.保証人住所２DataGridViewTextBoxColumn.Name = "保証人住所２DataGridViewTextBoxColumn"
        Me.保証人住所２DataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人住所２DataGridViewTextBoxColumn.Width = 240
        '
        '保証人電話番号１DataGridViewTextBoxColumn
        '
        Me.保証人電話番号１DataGridViewTextBoxColumn.DataPropertyName = "保証人電話番号１"
        Me.保証人電話番号１DataGridViewTextBoxColumn.HeaderText = "電話番号"
        Me.保証人電話番号１DataGridViewTextBoxColumn.Name = "保証人電話番号１DataGridViewTextBoxColumn"
        Me.保証人電話番号１DataGridViewTextBoxColumn.ReadOnly = True
        Me.保証人電話番号１DataGridViewTextBoxColumn.Width = 125
        '
        '保証人一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 760)
        Me.Controls.Add(Me.T保証人DataGridView)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.戻るButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "保証人一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "保証人一覧表"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T保証人BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T保証人DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T保証人BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T保証人TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T保証人TableAdapter
    Friend WithEvents T保証人DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 保証人コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人郵便番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人住所１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人住所２DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 保証人電話番号１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
