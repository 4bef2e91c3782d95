''' <summary>
''' Edits the T市区町村 table in a grid. 保存 writes it through T市区町村TableAdapter, the navigator's
''' save through TableAdapterManager.
''' </summary>
Public Class 市区町村情報

    Private Sub T市区町村BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T市区町村BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T市区町村DataGridView.EndEdit() Then Exit Sub
        Me.T市区町村BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T市区町村TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T市区町村)
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 市区町村情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The prefecture list comes first, so that the grid's prefecture column can show each row's value.
        Me.Q都道府県コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q都道府県コンボボックス)
        Me.T市区町村TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T市区町村)
    End Sub

    Private Sub T市区町村DataGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles T市区町村DataGridView.CellFormatting
        ' Under Mono the prefecture column shows the code it holds: the cell shows that prefecture's name instead.
        If e.ColumnIndex <> Me.都道府県コードDataGridViewComboBoxColumn.Index Then Exit Sub
        Dim 位置 As Integer = Me.Q都道府県コンボボックスBindingSource.Find("都道府県コード", e.Value)
        If 位置 >= 0 Then e.Value = CType(Me.Q都道府県コンボボックスBindingSource(位置), DataRowView)("都道府県名")
    End Sub

    Private Sub T市区町村DataGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles T市区町村DataGridView.CellBeginEdit
        ' Under Mono the prefecture list opens on the list's shared position: that position is moved to the row's own prefecture first.
        If e.ColumnIndex = Me.都道府県コードDataGridViewComboBoxColumn.Index Then Me.Q都道府県コンボボックスBindingSource.Position = Me.Q都道府県コンボボックスBindingSource.Find("都道府県コード", Me.T市区町村DataGridView(e.ColumnIndex, e.RowIndex).Value)
    End Sub

    Private Sub T市区町村DataGridView_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles T市区町村DataGridView.CellEndEdit
        ' Under Mono the prefecture column hands back the name it shows; the row takes that prefecture's code.
        If e.ColumnIndex <> Me.都道府県コードDataGridViewComboBoxColumn.Index Then Exit Sub
        Dim 位置 As Integer = Me.Q都道府県コンボボックスBindingSource.Find("都道府県名", Me.T市区町村DataGridView(e.ColumnIndex, e.RowIndex).Value)
        If 位置 >= 0 Then Me.T市区町村DataGridView(e.ColumnIndex, e.RowIndex).Value = CType(Me.Q都道府県コンボボックスBindingSource(位置), DataRowView)("都道府県コード")
    End Sub

    Private Sub T市区町村BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T市区町村BindingSource.ListChanged
        入金管理情報.追加行へ移動(sender, e)
    End Sub

    Private Sub T市区町村DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T市区町村DataGridView.MouseClick
        入金管理情報.行見出しクリック(sender, e)
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Validate()
        If Not Me.T市区町村DataGridView.EndEdit() Then Exit Sub
        Me.T市区町村BindingSource.EndEdit()
        Me.T市区町村TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T市区町村)
        ' Reloading makes the grid show the saved rows (under Mono it keeps one row too many once an added row is saved).
        Me.T市区町村TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T市区町村)
        MsgBox("                     保存しました。    ")
    End Sub
End Class
