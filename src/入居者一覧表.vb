''' <summary>
''' Lists T入居者 by code. 開く or a double click opens the chosen row in 入居者情報.
''' </summary>
Public Class 入居者一覧表

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        On Error Resume Next

        ' As in 貸主一覧表: the code goes into 入居者情報's code box and its search button finds it.
        Dim ﾆｭｰｺｰﾄﾞ As Integer = Me.T入居者DataGridView.CurrentRow.Cells(0).Value.ToString
        入居者情報.Show()
        入居者情報.入居者コードComboBox.Text = ﾆｭｰｺｰﾄﾞ.ToString("D5")
        入居者情報.検索Button2.PerformClick()
    End Sub

    Private Sub T入居者DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles T入居者DataGridView.DoubleClick
        開くButton.PerformClick()
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 入居者一覧表_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T入居者TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T入居者)
        Me.T入居者BindingSource.Sort = "入居者コード ASC"
    End Sub
End Class
