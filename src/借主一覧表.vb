''' <summary>
''' Lists T借主 by code. 開く or a double click opens the chosen row in 借主情報.
''' </summary>
Public Class 借主一覧表

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        On Error Resume Next

        ' As in 貸主一覧表: the code goes into 借主情報's code box and its search button finds it.
        Dim ﾆｭｰｺｰﾄﾞ As Integer = Me.T借主DataGridView.CurrentRow.Cells(0).Value.ToString
        借主情報.Show()
        借主情報.借主コードComboBox.Text = ﾆｭｰｺｰﾄﾞ.ToString("D5")
        借主情報.検索Button2.PerformClick()
    End Sub

    Private Sub T借主DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles T借主DataGridView.DoubleClick
        開くButton.PerformClick()
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 借主一覧表_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T借主TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T借主)
        Me.T借主BindingSource.Sort = "借主コード ASC"
    End Sub
End Class
