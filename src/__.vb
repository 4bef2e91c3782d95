Public Class 印刷
    Private Sub TooLbar1_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs)

    End Sub

    Private Sub 印刷_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Renders the embedded 重要事項説明書2.rdlc report when the window opens.
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
