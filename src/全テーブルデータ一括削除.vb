' Wipes every table's data after a password check and three confirmations, then blanks the
' company-info form. The run handler takes the connection string from the first open 会社情報 form
' whose connection-string box is non-empty. It compares the entered password with
' My.Settings.パスワード. Only after OK on all three dialogs does it run the stored procedure
' Q全テーブルデータ一括削除. It then closes this form, clears the 会社情報 fields and saves them through that
' form's own save button.
Imports System.Data.SqlClient

Public Class 全テーブルデータ一括削除
    Private Sub 実行Button_Click(sender As Object, e As EventArgs) Handles 実行Button.Click
        Dim sqlCnn As New SqlConnection
        Dim sqlCmd As New SqlCommand
        Dim 接続文字列 As String = String.Empty
        Dim f1 As String
        Dim f2 As String
        Dim f3 As String

        ' 会社情報の接続文字列テキストボックスに値が入っているフォームを探す
        For Each frm As Form In Application.OpenForms
            ' TryCast yields Nothing for any open form that is not a 会社情報, so those forms are
            ' skipped.
            Dim 会社情報 As 会社情報 = TryCast(frm, 会社情報)
            If 会社情報 IsNot Nothing Then
                接続文字列 = 会社情報.接続文字列TextBox.Text
                ' The first non-empty value wins; if none is found, the connection string stays
                ' empty and the later Open cannot connect.
                If Not String.IsNullOrEmpty(接続文字列) Then
                    Exit For ' 値が設定されている場合はループを終了
                End If
            End If
        Next

        ' データベースに接続
        sqlCnn.ConnectionString = 接続文字列

        'ログインパスワードOK?
        If String.Equals(パスワードTextBox.Text, My.Settings.パスワード) Then   'パスワードである

        Else
            ' A wrong password returns before any dialog appears, so nothing is deleted.
            ' String.Equals here is an ordinal, case-sensitive comparison.
            MsgBox("パスワードが間違いです、再度入力してください。", MsgBoxStyle.Critical)
            パスワードTextBox.Select()
            Return
        End If


        'クエリ１を実行
        f1 = MsgBox("　　全テーブルデータを削除します。      ", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical,
             "全テーブルデータ削除")
        ' Cancel on any of the three dialogs ends the handler with nothing deleted, whether by
        ' falling through, Exit Sub or Return.
        If f1 = MsgBoxResult.Ok Then     '＜＜OK?清掃をクリックした？
            f2 = MsgBox("　　すべてのテーブルを白紙に戻します。よろしいですか？　　　", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical,
                 "全テーブル白紙化")
            If f2 = MsgBoxResult.Ok Then

                f3 = MsgBox("　　結果は元には戻せません。実行してよろしいですか？　　　", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.Critical,
                      "全テーブル白紙化の確認")
                If f3 = MsgBoxResult.Ok Then     '＜＜OK?清掃をクリックした？

                    ' The Finally block below restores this cursor even if the procedure throws.
                    ' The exception then propagates, so the form stays open and no fields are
                    ' cleared.
                    Me.Cursor = Cursors.WaitCursor

                    sqlCmd.CommandType = CommandType.StoredProcedure
                    sqlCmd.CommandText = "Q全テーブルデータ一括削除"
                    sqlCmd.Connection = sqlCnn
                    Try
                        sqlCnn.Open()
                        sqlCmd.ExecuteNonQuery()
                    Finally
                        sqlCnn.Dispose()
                        sqlCnn.Close()
                        Me.Cursor = Cursors.Default      'マウスカーソルを元に戻す
                    End Try

                    ' Closing does not stop this handler, so the remaining lines still run on the
                    ' 会社情報 form.
                    Me.Close()
                    会社情報.会社名TextBox.Text = ""
                    会社情報.代表者氏名TextBox.Text = ""
                    会社情報.郵便番号TextBox.Text = ""
                    会社情報.住所１TextBox.Text = ""
                    会社情報.住所２TextBox.Text = ""
                    会社情報.電話番号TextBox.Text = ""
                    会社情報.ＦＡＸTextBox.Text = ""
                    会社情報.Ｅ_ＭａｉｌTextBox.Text = ""
                    会社情報.都道府県ComboBox.Text = ""
                    会社情報.管轄ComboBox.Text = ""
                    会社情報.登録番号TextBox.Text = ""
                    会社情報.更新回数TextBox.Text = ""
                    会社情報.登録年月日DateTimePicker.Text = ""
                    会社情報.有効期限年月日DateTimePicker.Text = ""
                    会社情報.主たる事務所の所在地TextBox.Text = ""
                    会社情報.宅地建物取引業保証協会の名称及び所在地TextBox.Text = ""
                    会社情報.所属地方本部の名前及び所在地TextBox.Text = ""
                    会社情報.弁済業務保証金の供託所及び所在地TextBox.Text = ""
                    会社情報.全面表示CheckBox.Checked = False

                    会社情報.銀行名TextBox.Text = ""
                    会社情報.銀行支店名TextBox.Text = ""
                    会社情報.口座種別TextBox.Text = ""
                    会社情報.口座番号TextBox.Text = ""
                    会社情報.口座名義TextBox.Text = ""
                    会社情報.口座名義フリガナTextBox.Text = ""
                    会社情報.メール署名TextBox.Text = ""

                    ' After this message, the blanked boxes are validated into the bound row,
                    ' saved through 保存Button, and 会社情報 is closed and reopened.
                    MsgBox("                     削除しました。    ")

                    会社情報.ValidateChildren()     ' the blanked boxes write to the row (Mono's Validate does not)
                    会社情報.保存Button.PerformClick()     '保存ボタンをクリックする。
                    会社情報.Close()
                    会社情報.Show()

                Else
                    Return           'なにもしない
                End If

            Else
                Exit Sub
            End If
        End If

    End Sub


    ''' <summary>
    ''' Closes the form without touching the database.
    ''' </summary>
    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub
End Class
