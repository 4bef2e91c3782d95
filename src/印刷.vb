Public Class 印刷
    Private Sub TooLbar1_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs)

    End Sub

    Private Sub 印刷_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Renders the embedded 重要事項説明書2.rdlc report when the window opens, with the property shown in 物件情報.
        Me.Q物件レポートTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q物件レポート)
        Me.Q物件レポ_トBindingSource.Filter = "物件コード = '" & 物件情報.物件コードComboBox.Text & "'"
        Me.ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", Me.Q物件レポ_トBindingSource))
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
