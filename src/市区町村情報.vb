''' <summary>
''' Edits the T市区町村 table in a grid. 保存 writes it through T市区町村TableAdapter, the navigator's
''' save through TableAdapterManager.
''' </summary>
Public Class 市区町村情報

    Private Sub T市区町村BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T市区町村BindingNavigatorSaveItem.Click
        Me.Validate()
        Me.T市区町村DataGridView.EndEdit()
        Me.T市区町村BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 市区町村情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The prefecture list comes first, so that the grid's prefecture column can show each row's value.
        Me.Q都道府県コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q都道府県コンボボックス)
        Me.T市区町村TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T市区町村)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Validate()
        Me.T市区町村DataGridView.EndEdit()
        Me.T市区町村BindingSource.EndEdit()
        Me.T市区町村TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T市区町村)
        MsgBox("                     保存しました。    ")
    End Sub
End Class
