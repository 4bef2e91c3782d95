Partial Public Class 入居者情報
    Inherits System.Windows.Forms.Form

    Private Sub 入居者情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The code list is read before the residents, so the code box ends on the first resident's code.
        Me.Q入居者コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q入居者コンボボックス)
        Me.T入居者TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T入居者)
        件数()
    End Sub

    Private Sub 件数()
        Me.Q入居者件数TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q入居者件数)
        Me.Q入居者最終コードTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q入居者最終コード)
    End Sub

    ''' <summary>
    ''' Looks up the code in 入居者コードComboBox, which is how 物件情報 and 入居者一覧表 hand a resident
    ''' over, and shows his properties (Q入居者抽出).
    ''' </summary>
    Private Sub 検索Button2_Click(sender As Object, e As EventArgs) Handles 検索Button2.Click
        Dim コード As String = 入居者コードComboBox.Text
        ' The code box is bound to the current row, so the typed code is dropped from that row
        ' before the row with the code is looked for.
        Me.T入居者BindingSource.CancelEdit()
        For i = 0 To Me.T入居者BindingSource.Count - 1
            If CType(Me.T入居者BindingSource(i), DataRowView)("入居者コード").ToString = コード Then
                Me.T入居者BindingSource.Position = i
                Me.Q入居者抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q入居者抽出, CInt(Val(コード)))
                入居者コードTextBox2.Text = コード
                キャプションLabel.Text = "検索しました。"
                Exit Sub
            End If
        Next
        MsgBox("　　　入居者コード" & コード & "は登録されていません。")
    End Sub

    Private Sub T入居者BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T入居者BindingNavigatorSaveItem.Click, SaveMenuItem.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.T入居者BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        キャプションLabel.Text = "保存しました。"
        Me.Cursor = Cursors.Default
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        If frm_nkji Is Nothing OrElse frm_nkji.IsDisposed Then
            frm_nkji = New 入居者一覧表()
        End If
        frm_nkji.Show()
    End Sub

End Class
