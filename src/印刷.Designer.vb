Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 印刷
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.__街の不動産屋さん_SQLDataSet = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.Q物件レポ_トBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件レポートTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件レポートTableAdapter()
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件レポ_トBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "RealEstateAgent.重要事項説明書2.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(10, 12)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(690, 920)
        Me.ReportViewer1.TabIndex = 0
        '
        '__街の不動産屋さん_SQLDataSet
        '
        Me.__街の不動産屋さん_SQLDataSet.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q物件レポ_トBindingSource
        '
        Me.Q物件レポ_トBindingSource.DataMember = "Q物件レポート"
        Me.Q物件レポ_トBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet
        '
        'Q物件レポートTableAdapter
        '
        Me.Q物件レポートTableAdapter.ClearBeforeFill = True
        '
        '印刷
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 953)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "印刷"
        Me.Text = "印刷"
        CType(Me.__街の不動産屋さん_SQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件レポ_トBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As ReportViewer
    Friend WithEvents Q物件レポ_トBindingSource As BindingSource
    Friend WithEvents __街の不動産屋さん_SQLDataSet As __街の不動産屋さん_SQLDataSet
    Friend WithEvents Q物件レポートTableAdapter As __街の不動産屋さん_SQLDataSetTableAdapters.Q物件レポートTableAdapter
End Class
