Partial Public Class 保証人情報
    Inherits System.Windows.Forms.Form

    Private Sub 保証人情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        物件情報.空欄は空値(Me.BindingContext(Me.T保証人BindingSource).Bindings)
        Me.T保証人TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T保証人)
        件数()
    End Sub

    Private Sub 件数()
        Me.Q保証人件数TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人件数)
        Me.Q保証人最終コードTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人最終コード)
        Me.Q保証人コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人コンボボックス)
        ' Reading the code list again puts its first code into the box; the shown record's code is put back.
        保証人コードComboBox.DataBindings("Text").ReadValue()
    End Sub

    Private Sub コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 保証人コードComboBox.DrawItem
        貸主情報.コード描画(sender, e)
    End Sub

#Region "検索・移動・登録・保存・削除"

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
                抽出()
                キャプションLabel.Text = "検索しました。"
                Exit Sub
            End If
        Next
        MsgBox("　　　保証人コード" & コード & "は登録されていません。")
    End Sub

    ''' <summary>
    ''' Shows the properties of the current guarantor (Q保証人抽出) and keeps his code in 保証人コードTextBox2.
    ''' </summary>
    Private Sub 抽出()
        Dim コード As String = ""
        If Me.T保証人BindingSource.Current IsNot Nothing Then コード = CType(Me.T保証人BindingSource.Current, DataRowView)("保証人コード").ToString
        Me.Q保証人抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q保証人抽出, CInt(Val(コード)))
        保証人コードTextBox2.Text = コード
    End Sub

    Private Sub MoveFirstMenuItem_Click(sender As Object, e As EventArgs) Handles MoveFirstMenuItem.Click, 最初へButton.Click
        Me.T保証人BindingSource.MoveFirst()
        抽出()
    End Sub

    Private Sub MovePrevMenuItem_Click(sender As Object, e As EventArgs) Handles MovePrevMenuItem.Click, 前へButton.Click
        Me.T保証人BindingSource.MovePrevious()
        抽出()
    End Sub

    Private Sub MoveNextMenuItem_Click(sender As Object, e As EventArgs) Handles MoveNextMenuItem.Click, 次へButton.Click
        Me.T保証人BindingSource.MoveNext()
        抽出()
    End Sub

    Private Sub MoveLastMenuItem_Click(sender As Object, e As EventArgs) Handles MoveLastMenuItem.Click, 最後へButton.Click
        Me.T保証人BindingSource.MoveLast()
        抽出()
    End Sub

    ''' <summary>
    ''' Adds an empty guarantor under the code after the highest one, e.g. 00042 after 00041. It is
    ''' written to the database by 変更Button.
    ''' </summary>
    Private Sub NewMenuItem_Click(sender As Object, e As EventArgs) Handles NewMenuItem.Click, 新規登録Button.Click
        If MsgBox("　　　　新規登録しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        ' A new record not yet saved joins the table first, so that the next code follows its code too.
        Me.T保証人BindingSource.EndEdit()
        Dim 新コード As String = 物件情報.次のコード(Me.__街の不動産屋さん_SQLDataSet.T保証人, "保証人コード")
        Dim 新行 = CType(Me.T保証人BindingSource.AddNew(), DataRowView)
        ' Mono's AddNew leaves the position where it was, so the new row is made current here.
        Me.T保証人BindingSource.Position = Me.T保証人BindingSource.IndexOf(新行)
        新行("保証人コード") = 新コード
        保証人コードComboBox.Text = 新コード
        抽出()
        キャプションLabel.Text = "新規登録します。入力後、保存して下さい。"
    End Sub

    Private Sub T保証人BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T保証人BindingNavigatorSaveItem.Click, SaveMenuItem.Click, 変更Button.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.T保証人BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        キャプションLabel.Text = "保存しました。"
        Me.Cursor = Cursors.Default
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub DeleteMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteMenuItem.Click, 削除Button.Click
        If Me.T保証人BindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("　　保証人コード" & 保証人コードComboBox.Text & "を削除しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        Me.T保証人BindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        抽出()
        キャプションLabel.Text = "削除しました。"
        MsgBox("　　　　削除しました。")
    End Sub

    Private Sub BackMenuItem_Click(sender As Object, e As EventArgs) Handles BackMenuItem.Click, 戻るButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks before abandoning the work, then closes every open form but the first, as 借主情報's
    ''' メニュー does.
    ''' </summary>
    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        If MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = vbNo Then Exit Sub
        For i As Integer = System.Windows.Forms.Application.OpenForms.Count - 1 To 1 Step -1
            System.Windows.Forms.Application.OpenForms(i).Close()
        Next
    End Sub

#End Region

#Region "物件・一覧表・印刷"

    ''' <summary>
    ''' Opens the chosen property of the guarantor in 物件情報, as 借主情報 opens his.
    ''' </summary>
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click, 保証人抽出DataGridView.DoubleClick
        If 保証人抽出DataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim CNum As Integer = Val(保証人抽出DataGridView.CurrentRow.Cells(0).Value.ToString)

        物件情報.Show()
        物件情報.物件コードComboBox.Text = CNum.ToString("D5")
        物件情報.検索Button2.PerformClick()
    End Sub

    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        If _guarantorListForm Is Nothing OrElse _guarantorListForm.IsDisposed Then
            _guarantorListForm = New 保証人一覧表()
        End If
        _guarantorListForm.Show()
    End Sub

    ''' <summary>
    ''' Prints the guarantor's sheet from the print database, which takes the guarantor from T抽出,
    ''' as 借主情報 prints the lessee's.
    ''' </summary>
    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Me.Cursor = Cursors.WaitCursor
        抽出コード(Me.T抽出TableAdapter, Me.__街の不動産屋さん_SQLDataSet.T抽出, 保証人コードComboBox.Text)
        報告書印刷("R保証人情報")
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "リンク"

    Private Sub 郵便番号LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 郵便番号LinkLabel.LinkClicked, 郵便番号LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://www.post.japanpost.jp/zipcode/")
    End Sub

    Private Sub 市外局番LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 市外局番LinkLabel.LinkClicked
        System.Diagnostics.Process.Start("https://www.soumu.go.jp/main_sosiki/joho_tsusin/top/tel_number/shigai_list.html")
    End Sub

#End Region

End Class
