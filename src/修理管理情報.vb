''' <summary>
''' Lists the repairs (T修理) of the property chosen in 物件情報 and lets them be added, changed,
''' deleted and saved. 物件情報 passes nothing: the property is read from its 物件コードComboBox.
''' </summary>
Public Class 修理管理情報

    Private Sub 修理管理情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim 物件コード As String = 物件情報.物件コードComboBox.Text
        ' New rows take the property's code, so they stay in the filter and are saved under it.
        Me.__街の不動産屋さん_SQLDataSet.T修理.物件コードColumn.DefaultValue = 物件コード
        Me.T修理BindingSource.Filter = "物件コード = '" & 物件コード.Replace("'", "''") & "'"
        Me.T修理TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T修理)
    End Sub

    Private Sub T修理BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T修理BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T修理DataGridView.EndEdit() Then Exit Sub
        Me.T修理BindingSource.EndEdit()
        Me.T修理TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T修理)
        ' Reloading gives added rows the 明細コード the database assigned.
        Me.T修理TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T修理)
    End Sub

    Private Sub T修理BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T修理BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T修理DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T修理DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        ' Closing writes nothing; unsaved edits are dropped.
        Me.Close()
    End Sub

End Class
