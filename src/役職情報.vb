''' <summary>
''' Edits the T役職 table in a grid. 保存 writes it through T役職TableAdapter, the navigator's
''' save through TableAdapterManager.
''' </summary>
Public Class 役職情報

    Private Sub T役職BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T役職BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T役職DataGridView.EndEdit() Then Exit Sub
        Me.T役職BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T役職TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T役職)
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 役職情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T役職TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T役職)
    End Sub

    Private Sub T役職BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T役職BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T役職DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T役職DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Validate()
        If Not Me.T役職DataGridView.EndEdit() Then Exit Sub
        Me.T役職BindingSource.EndEdit()
        Me.T役職TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T役職)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T役職TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T役職)
        MsgBox("                     保存しました。    ")
    End Sub
End Class
