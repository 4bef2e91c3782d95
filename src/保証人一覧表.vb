''' <summary>
''' Lists T保証人 by code. 開く or a double click opens the chosen row in 保証人情報.
''' </summary>
Public Class 保証人一覧表

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        On Error Resume Next

        ' As in 貸主一覧表: the code goes into 保証人情報's code box and its search button finds it.
        Dim ﾆｭｰｺｰﾄﾞ As Integer = Me.T保証人DataGridView.CurrentRow.Cells(0).Value.ToString
        保証人情報.Show()
        保証人情報.保証人コードComboBox.Text = ﾆｭｰｺｰﾄﾞ.ToString("D5")
        保証人情報.検索Button2.PerformClick()
    End Sub

    Private Sub T保証人DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles T保証人DataGridView.DoubleClick
        開くButton.PerformClick()
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保証人一覧表_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T保証人TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T保証人)
        Me.T保証人BindingSource.Sort = "保証人コード ASC"
    End Sub
End Class
