''' <summary>
''' Lists the payments made (T支払) of the property chosen in 物件情報 and lets them be added, changed,
''' deleted and saved. 物件情報 passes nothing: the property is read from its 物件コードComboBox.
''' </summary>
Public Class 支払管理情報

    Private Sub 支払管理情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim 物件コード As String = 物件情報.物件コードComboBox.Text
        ' New rows take the property's code, so they stay in the filter and are saved under it.
        Me.__街の不動産屋さん_SQLDataSet.T支払.物件コードColumn.DefaultValue = 物件コード
        Me.T支払BindingSource.Filter = "物件コード = '" & 物件コード.Replace("'", "''") & "'"
        Me.T支払TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T支払)
    End Sub

    Private Sub T支払BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T支払BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T支払DataGridView.EndEdit() Then Exit Sub
        Me.T支払BindingSource.EndEdit()
        Me.T支払TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T支払)
        ' Reloading gives added rows the 明細コード the database assigned.
        Me.T支払TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T支払)
    End Sub

    Private Sub T支払BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T支払BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T支払DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T支払DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        ' Closing writes nothing; unsaved edits are dropped.
        Me.Close()
    End Sub

End Class
