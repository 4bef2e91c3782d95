''' <summary>
''' Lists the insurance policies (T損害保険) of the property chosen in 物件情報 and lets them be added, changed,
''' deleted and saved. 物件情報 passes nothing: the property is read from its 物件コードComboBox.
''' </summary>
Public Class 損害保険管理

    Private Sub 損害保険管理_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim 物件コード As String = 物件情報.物件コードComboBox.Text
        ' New rows take the property's code, so they stay in the filter and are saved under it.
        Me.__街の不動産屋さん_SQLDataSet.T損害保険.物件コードColumn.DefaultValue = 物件コード
        Me.T損害保険BindingSource.Filter = "物件コード = '" & 物件コード.Replace("'", "''") & "'"
        Me.T損害保険TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T損害保険)
    End Sub

    Private Sub T損害保険BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T損害保険BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T損害保険DataGridView.EndEdit() Then Exit Sub
        Me.T損害保険BindingSource.EndEdit()
        Me.T損害保険TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T損害保険)
        ' Reloading gives added rows the 明細コード the database assigned.
        Me.T損害保険TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T損害保険)
    End Sub

    Private Sub T損害保険BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T損害保険BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T損害保険DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T損害保険DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        ' Closing writes nothing; unsaved edits are dropped.
        Me.Close()
    End Sub

End Class
