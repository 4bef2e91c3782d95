''' <summary>
''' Edits the entries of the screens' drop-down lists (Tその他コンボ). 物件情報 reads them through
''' its Qコンボ… views when it loads.
''' </summary>
Public Class コンボボックス

    Private Sub コンボボックス_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Tその他コンボTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Tその他コンボ)
    End Sub

    Private Sub Tその他コンボBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Tその他コンボBindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.Tその他コンボDataGridView.EndEdit() Then Exit Sub
        Me.Tその他コンボBindingSource.EndEdit()
        Me.Tその他コンボTableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.Tその他コンボ)
        ' Reloading gives added rows the 連番 the database assigned.
        Me.Tその他コンボTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Tその他コンボ)
    End Sub

    Private Sub Tその他コンボBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles Tその他コンボBindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub Tその他コンボDataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles Tその他コンボDataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        ' Closing writes nothing; unsaved edits are dropped.
        Me.Close()
    End Sub

End Class
