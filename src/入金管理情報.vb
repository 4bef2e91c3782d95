''' <summary>
''' Lists the payments received (T管理) of the property chosen in 物件情報 and lets them be added, changed,
''' deleted and saved. 物件情報 passes nothing: the property is read from its 物件コードComboBox.
''' </summary>
Public Class 入金管理情報

    Private Sub 入金管理情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim 物件コード As String = 物件情報.物件コードComboBox.Text
        ' New rows take the property's code, so they stay in the filter and are saved under it.
        Me.__街の不動産屋さん_SQLDataSet.T管理.物件コードColumn.DefaultValue = 物件コード
        Me.T管理BindingSource.Filter = "物件コード = '" & 物件コード.Replace("'", "''") & "'"
        Me.T管理TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T管理)
    End Sub

    Private Sub T管理BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T管理BindingNavigatorSaveItem.Click
        Me.Validate()
        If Not Me.T管理DataGridView.EndEdit() Then Exit Sub
        Me.T管理BindingSource.EndEdit()
        Me.T管理TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T管理)
        ' Reloading gives added rows the 明細コード the database assigned.
        Me.T管理TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T管理)
    End Sub

    Private Sub T管理BindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles T管理BindingSource.ListChanged
        追加行へ移動(sender, e)
    End Sub

    ''' <summary>
    ''' On the grid screens the row the navigator adds becomes the current one of its BindingSource (Mono's AddNew
    ''' leaves the position where it was).
    ''' </summary>
    Friend Shared Sub 追加行へ移動(sender As Object, e As System.ComponentModel.ListChangedEventArgs)
        Dim 一覧 As BindingSource = CType(sender, BindingSource)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(一覧(e.NewIndex), DataRowView).IsNew Then
            一覧.Position = e.NewIndex
        End If
    End Sub

    Private Sub T管理DataGridView_MouseClick(sender As Object, e As MouseEventArgs) Handles T管理DataGridView.MouseClick
        行見出しクリック(sender, e)
    End Sub

    ''' <summary>
    ''' Mono raises no RowHeaderMouseClick and leaves the current row where it was: on the grid screens a click on a
    ''' row header makes that row the current one of the grid's BindingSource.
    ''' </summary>
    Friend Shared Sub 行見出しクリック(sender As Object, e As MouseEventArgs)
        Dim 表 As DataGridView = CType(sender, DataGridView)
        Dim 位置 As DataGridView.HitTestInfo = 表.HitTest(e.X, e.Y)
        If 位置.Type = DataGridViewHitTestType.RowHeader Then CType(表.DataSource, BindingSource).Position = 位置.RowIndex
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        ' Closing writes nothing; unsaved edits are dropped.
        Me.Close()
    End Sub

End Class
