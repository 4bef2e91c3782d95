Partial Public Class 保証人情報
    Inherits System.Windows.Forms.Form

    Private Sub 保証人情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The code list is read before the guarantors, so the code box ends on the first guarantor's code.
        Me.Q保証人コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人コンボボックス)
        Me.T保証人TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T保証人)
        件数()
    End Sub

    Private Sub 件数()
        Me.Q保証人件数TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人件数)
        Me.Q保証人最終コードTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人最終コード)
    End Sub

    ''' <summary>
    ''' Looks up the code in 保証人コードComboBox, which is how 物件情報 and 保証人一覧表 hand a guarantor
    ''' over, and shows his properties (Q保証人抽出).
    ''' </summary>
    Private Sub 検索Button2_Click(sender As Object, e As EventArgs) Handles 検索Button2.Click
        Dim コード As String = 保証人コードComboBox.Text
        ' The code box is bound to the current row, so the typed code is dropped from that row
        ' before the row with the code is looked for.
        Me.T保証人BindingSource.CancelEdit()
        For i = 0 To Me.T保証人BindingSource.Count - 1
            If CType(Me.T保証人BindingSource(i), DataRowView)("保証人コード").ToString = コード Then
                Me.T保証人BindingSource.Position = i
                Me.Q保証人抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人抽出, CInt(Val(コード)))
                保証人コードTextBox2.Text = コード
                キャプションLabel.Text = "検索しました。"
                Exit Sub
            End If
        Next
        MsgBox("　　　保証人コード" & コード & "は登録されていません。")
    End Sub

    Private Sub T保証人BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T保証人BindingNavigatorSaveItem.Click, SaveMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.T保証人BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        キャプションLabel.Text = "保存しました。"
        Me.Cursor = Cursors.Default
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        If _guarantorListForm Is Nothing OrElse _guarantorListForm.IsDisposed Then
            _guarantorListForm = New 保証人一覧表()
        End If
        _guarantorListForm.Show()
    End Sub

End Class
