<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 入居者一覧表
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
        Me.T入居者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T入居者TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T入居者TableAdapter()
        Me.T入居者DataGridView = New System.Windows.Forms.DataGridView()
        Me.入居者コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者住所１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者住所２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居者電話番号１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入居者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T入居者DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'T入居者BindingSource
        '
        Me.T入居者BindingSource.DataMember = "T入居者"
        Me.T入居者BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T入居者TableAdapter
        '
        Me.T入居者TableAdapter.ClearBeforeFill = True
        '
        'T入居者DataGridView
        '
        Me.T入居者DataGridView.AllowUserToAddRows = False
        Me.T入居者DataGridView.AllowUserToDeleteRows = False
        Me.T入居者DataGridView.AutoGenerateColumns = False
        Me.T入居者DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T入居者DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.入居者コードDataGridViewTextBoxColumn, Me.入居者名DataGridViewTextBoxColumn, Me.入居者フリガナDataGridViewTextBoxColumn, Me.入居者郵便番号DataGridViewTextBoxColumn, Me.入居者住所１DataGridViewTextBoxColumn, Me.入居者住所２DataGridViewTextBoxColumn, Me.入居者電話番号１DataGridViewTextBoxColumn})
        Me.T入居者DataGridView.DataSource = Me.T入居者BindingSource
        Me.T入居者DataGridView.Location = New System.Drawing.Point(22, 56)
        Me.T入居者DataGridView.Name = "T入居者DataGridView"
        Me.T入居者DataGridView.ReadOnly = True
        Me.T入居者DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T入居者DataGridView.Size = New System.Drawing.Size(1239, 694)
        Me.T入居者DataGridView.TabIndex = 3
        '
        '入居者コードDataGridViewTextBoxColumn
        '
        Me.入居者コードDataGridViewTextBoxColumn.DataPropertyName = "入居者コード"
        Me.入居者コードDataGridViewTextBoxColumn.HeaderText = "コード"
        Me.入居者コードDataGridViewTextBoxColumn.Name = "入居者コードDataGridViewTextBoxColumn"
        Me.入居者コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者コードDataGridViewTextBoxColumn.Width = 80
        '
        '入居者名DataGridViewTextBoxColumn
        '
        Me.入居者名DataGridViewTextBoxColumn.DataPropertyName = "入居者名"
        Me.入居者名DataGridViewTextBoxColumn.HeaderText = "名前"
        Me.入居者名DataGridViewTextBoxColumn.Name = "入居者名DataGridViewTextBoxColumn"
        Me.入居者名DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者名DataGridViewTextBoxColumn.Width = 200
        '
        '入居者フリガナDataGridViewTextBoxColumn
        '
        Me.入居者フリガナDataGridViewTextBoxColumn.DataPropertyName = "入居者フリガナ"
        Me.入居者フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.入居者フリガナDataGridViewTextBoxColumn.Name = "入居者フリガナDataGridViewTextBoxColumn"
        Me.入居者フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者フリガナDataGridViewTextBoxColumn.Width = 200
        '
        '入居者郵便番号DataGridViewTextBoxColumn
        '
        Me.入居者郵便番号DataGridViewTextBoxColumn.DataPropertyName = "入居者郵便番号"
        Me.入居者郵便番号DataGridViewTextBoxColumn.HeaderText = "郵便番号"
        Me.入居者郵便番号DataGridViewTextBoxColumn.Name = "入居者郵便番号DataGridViewTextBoxColumn"
        Me.入居者郵便番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者郵便番号DataGridViewTextBoxColumn.Width = 100
        '
        '入居者住所１DataGridViewTextBoxColumn
        '
        Me.入居者住所１DataGridViewTextBoxColumn.DataPropertyName = "入居者住所１"
        Me.入居者住所１DataGridViewTextBoxColumn.HeaderText = "住所１"
        Me.入居者住所１DataGridViewTextBoxColumn.Name = "入居者住所１DataGridViewTextBoxColumn"
        Me.入居者住所１DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者住所１DataGridViewTextBoxColumn.Width = 240
        '
        '入居者住所２DataGridViewTextBoxColumn
        '
        Me.入居者住所２DataGridViewTextBoxColumn.DataPropertyName = "入居者住所２"
        Me.入居者住所２DataGridViewTextBoxColumn.HeaderText = "住所２"
        Me.入居者住所２DataGridViewTextBoxColumn.Name = "入居者住所２DataGridViewTextBoxColumn"
        Me.入居者住所２DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者住所２DataGridViewTextBoxColumn.Width = 240
        '
        '入居者電話番号１DataGridViewTextBoxColumn
        '
        Me.入居者電話番号１DataGridViewTextBoxColumn.DataPropertyName = "入居者電話番号１"
        Me.入居者電話番号１DataGridViewTextBoxColumn.HeaderText = "電話番号"
        Me.入居者電話番号１DataGridViewTextBoxColumn.Name = "入居者電話番号１DataGridViewTextBoxColumn"
        Me.入居者電話番号１DataGridViewTextBoxColumn.ReadOnly = True
        Me.入居者電話番号１DataGridViewTextBoxColumn.Width = 125
        '
        '入居者一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 760)
        Me.Controls.Add(Me.T入居者DataGridView)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.戻るButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "入居者一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入居者一覧表"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入居者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T入居者DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T入居者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T入居者TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T入居者TableAdapter
    Friend WithEvents T入居者DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 入居者コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者郵便番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者住所１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者住所２DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 入居者電話番号１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
