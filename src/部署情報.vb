''' <summary>
''' Edits the T部署 table in a grid. 保存 writes it through T部署TableAdapter, the navigator's
''' save through TableAdapterManager.
''' </summary>
Public Class 部署情報

    Private Sub T部署BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T部署BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T部署DataGridView.EndEdit() Then Exit Sub
        Me.T部署BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T部署TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T部署)
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 部署情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T部署TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T部署)
    End Sub

    Private Sub T部署BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T部署BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T部署DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T部署DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Validate()
        If Not Me.T部署DataGridView.EndEdit() Then Exit Sub
        Me.T部署BindingSource.EndEdit()
        Me.T部署TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T部署)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T部署TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T部署)
        MsgBox("                     保存しました。    ")
    End Sub
End Class
