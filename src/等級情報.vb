''' <summary>
''' Edits the T等級 table in a grid. 保存 writes it through T等級TableAdapter, the navigator's
''' save through TableAdapterManager.
''' </summary>
Public Class 等級情報

    Private Sub T等級BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T等級BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T等級DataGridView.EndEdit() Then Exit Sub
        Me.T等級BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T等級TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T等級)
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 等級情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.T等級TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T等級)
    End Sub

    Private Sub T等級BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T等級BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T等級DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T等級DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Validate()
        If Not Me.T等級DataGridView.EndEdit() Then Exit Sub
        Me.T等級BindingSource.EndEdit()
        Me.T等級TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T等級)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T等級TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T等級)
        MsgBox("                     保存しました。    ")
    End Sub
End Class
