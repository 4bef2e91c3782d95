<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 借主一覧表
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
        Me.T借主BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T借主TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T借主TableAdapter()
        Me.T借主DataGridView = New System.Windows.Forms.DataGridView()
        Me.借主コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主郵便番号DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主住所１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主住所２DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主電話番号１DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主ＭａｉｌDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T借主BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T借主DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'T借主BindingSource
        '
        Me.T借主BindingSource.DataMember = "T借主"
        Me.T借主BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'T借主TableAdapter
        '
        Me.T借主TableAdapter.ClearBeforeFill = True
        '
        'T借主DataGridView
        '
        Me.T借主DataGridView.AllowUserToAddRows = False
        Me.T借主DataGridView.AllowUserToDeleteRows = False
        Me.T借主DataGridView.AutoGenerateColumns = False
        Me.T借主DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T借主DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.借主コードDataGridViewTextBoxColumn, Me.借主名DataGridViewTextBoxColumn, Me.借主フリガナDataGridViewTextBoxColumn, Me.借主郵便番号DataGridViewTextBoxColumn, Me.借主住所１DataGridViewTextBoxColumn, Me.借主住所２DataGridViewTextBoxColumn, Me.借主電話番号１DataGridViewTextBoxColumn, Me.借主ＭａｉｌDataGridViewTextBoxColumn})
        Me.T借主DataGridView.DataSource = Me.T借主BindingSource
        Me.T借主DataGridView.Location = New System.Drawing.Point(22, 56)
        Me.T借主DataGridView.Name = "T借主DataGridView"
        Me.T借主DataGridView.ReadOnly = True
        Me.T借主DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.T借主DataGridView.Size = New System.Drawing.Size(1239, 694)
        Me.T借主DataGridView.TabIndex = 3
        '
        '借主コードDataGridViewTextBoxColumn
        '
        Me.借主コードDataGridViewTextBoxColumn.DataPropertyName = "借主コード"
        Me.借主コードDataGridViewTextBoxColumn.HeaderText = "コード"
        Me.借主コードDataGridViewTextBoxColumn.Name = "借主コードDataGridViewTextBoxColumn"
        Me.借主コードDataGridViewTextBoxColumn.ReadOnly = True
        Me.借主コードDataGridViewTextBoxColumn.Width = 80
        '
        '借主名DataGridViewTextBoxColumn
        '
        Me.借主名DataGridViewTextBoxColumn.DataPropertyName = "借主名"
        Me.借主名DataGridViewTextBoxColumn.HeaderText = "名前"
        Me.借主名DataGridViewTextBoxColumn.Name = "借主名DataGridViewTextBoxColumn"
        Me.借主名DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主名DataGridViewTextBoxColumn.Width = 200
        '
        '借主フリガナDataGridViewTextBoxColumn
        '
        Me.借主フリガナDataGridViewTextBoxColumn.DataPropertyName = "借主フリガナ"
        Me.借主フリガナDataGridViewTextBoxColumn.HeaderText = "フリガナ"
        Me.借主フリガナDataGridViewTextBoxColumn.Name = "借主フリガナDataGridViewTextBoxColumn"
        Me.借主フリガナDataGridViewTextBoxColumn.ReadOnly = True
        Me.借主フリガナDataGridViewTextBoxColumn.Width = 200
        '
        '借主郵便番号DataGridViewTextBoxColumn
        '
        Me.借主郵便番号DataGridViewTextBoxColumn.DataPropertyName = "借主郵便番号"
        Me.借主郵便番号DataGridViewTextBoxColumn.HeaderText = "郵便番号"
        Me.借主郵便番号DataGridViewTextBoxColumn.Name = "借主郵便番号DataGridViewTextBoxColumn"
        Me.借主郵便番号DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主郵便番号DataGridViewTextBoxColumn.Width = 100
        '
        '借主住所１DataGridViewTextBoxColumn
        '
        Me.借主住所１DataGridViewTextBoxColumn.DataPropertyName = "借主住所１"
        Me.借主住所１DataGridViewTextBoxColumn.HeaderText = "住所１"
        Me.借主住所１DataGridViewTextBoxColumn.Name = "借主住所１DataGridViewTextBoxColumn"
        Me.借主住所１DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主住所１DataGridViewTextBoxColumn.Width = 240
        '
        '借主住所２DataGridViewTextBoxColumn
        '
        Me.借主住所２DataGridViewTextBoxColumn.DataPropertyName = "借主住所２"
        Me.借主住所２DataGridViewTextBoxColumn.HeaderText = "住所２"
        Me.借主住所２DataGridViewTextBoxColumn.Name = "借主住所２DataGridViewTextBoxColumn"
        Me.借主住所２DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主住所２DataGridViewTextBoxColumn.Width = 240
        '
        '借主電話番号１DataGridViewTextBoxColumn
        '
        Me.借主電話番号１DataGridViewTextBoxColumn.DataPropertyName = "借主電話番号１"
        Me.借主電話番号１DataGridViewTextBoxColumn.HeaderText = "電話番号"
        Me.借主電話番号１DataGridViewTextBoxColumn.Name = "借主電話番号１DataGridViewTextBoxColumn"
        Me.借主電話番号１DataGridViewTextBoxColumn.ReadOnly = True
        Me.借主電話番号１DataGridViewTextBoxColumn.Width = 125
        '
        '借主ＭａｉｌDataGridViewTextBoxColumn
        '
        Me.借主ＭａｉｌDataGridViewTextBoxColumn.DataPropertyName = "借主Ｍａｉｌ"
        Me.借主ＭａｉｌDataGridViewTextBoxColumn.HeaderText = "借主Ｍａｉｌ"
        Me.借主ＭａｉｌDataGridViewTextBoxColumn.Name = "借主ＭａｉｌDataGridViewTextBoxColumn"
        Me.借主ＭａｉｌDataGridViewTextBoxColumn.ReadOnly = True
        Me.借主ＭａｉｌDataGridViewTextBoxColumn.Width = 200
        '
        '借主一覧表
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 760)
        Me.Controls.Add(Me.T借主DataGridView)
        Me.Controls.Add(Me.開くButton)
        Me.Controls.Add(Me.戻るButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "借主一覧表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "借主一覧表"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T借主BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T借主DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 開くButton As System.Windows.Forms.Button
    Friend WithEvents 戻るButton As System.Windows.Forms.Button
    Friend WithEvents __街の不動産屋さん_SQLDataSet As RealEstateAgent.__街の不動産屋さん_SQLDataSet
    Friend WithEvents T借主BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T借主TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T借主TableAdapter
    Friend WithEvents T借主DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents 借主コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主フリガナDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主郵便番号DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主住所１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主住所２DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主電話番号１DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 借主ＭａｉｌDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
