Public Class 損保更新管理
    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()

    End Sub

    Private Sub 損保更新管理_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid and the navigator are bound to this table, and the count box is parsed from the
        ' navigator's "/ n" text, so this fill must come first. Zero rows shows a blank count.
        Call Q損害保険管理３TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q損害保険管理３)
        Call Q損害保険管理２TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q損害保険管理２)


        '各列の列固定
        ''物件コード
        物件コードDataGridViewTextBoxColumn.Frozen = True
        ''保険終了日
        保険終了日の最大DataGridViewTextBoxColumn.DefaultCellStyle.Format = "yyyy/MM/dd"
        ''前々月初日
        前々月初日DataGridViewTextBoxColumn.DefaultCellStyle.Format = "yyyy/MM/dd"
        ''本日
        本日DataGridViewTextBoxColumn.DefaultCellStyle.Format = "yyyy/MM/dd"


        件数TextBox.Text = Mid(BindingNavigatorCountItem.Text, InStr(BindingNavigatorCountItem.Text, "/") + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))


        '読み込み時間短縮のため、会社情報を読み込む。全面表示（WindowState）の判定もしておく
        会社情報.Show()

        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/index.html"
    End Sub

    Private Sub 損保更新管理印刷Button_Click(sender As Object, e As EventArgs) Handles 損保更新管理印刷Button.Click
        '相対パスのファイル名作成

        Dim accdbFileName As String
        Dim objAccessApp As Object

        ' The print database must sit beside the executable.
        accdbFileName = My.Application.Info.DirectoryPath & "\" & "「街の不動産屋さん」印刷プロジェクト.accdb"

        objAccessApp = CreateObject("Access.Application")

        Me.Cursor = Cursors.WaitCursor

        Try
            With objAccessApp
                .OpenCurrentDataBase(accdbFileName)
                ' Printing continues inside Access, and this method neither waits for it nor quits it.
                .DoCmd.OpenForm("F損害保険管理")

            End With
            '処理終了後の手当

            objAccessApp = Nothing

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        On Error Resume Next
        Dim CNum As Integer

        ' Under On Error Resume Next, no selected row or a non-numeric code sets Err, and nothing
        ' opens. The code is padded to five digits, so 42 becomes "00042".
        CNum = Q損害保険管理DataGridView.CurrentRow.Cells(0).Value.ToString
        If Err.Number <> 0 Then Exit Sub

        物件情報.Show()
        物件情報.タブインデックス.SelectedIndex = 0
        物件情報.物件コードComboBox.Text = CNum.ToString("D5")
        物件情報.検索Button2.PerformClick()
        物件情報.タブインデックス.SelectedIndex = 10
    End Sub
End Class
