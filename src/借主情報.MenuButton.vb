' After a Yes/No confirmation, closes every open form except the first one in the application's
' open-form list.
Partial Public Class 借主情報
    Inherits System.Windows.Forms.Form

    'メニューへ戻る
    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Dim Ans2 As DialogResult
        Ans2 = MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2)
        If Ans2 <> vbNo Then
            'Cursorの設定
            Cursor = Cursors.WaitCursor
            Dim sCnt As Integer
            sCnt = System.Windows.Forms.Application.OpenForms.Count - 1
            ' Counting down keeps the unvisited indices valid as each Close removes a form from
            ' OpenForms, and stopping at 1 leaves index 0 open.
            For i As Integer = sCnt To 1 Step -1
                Dim f As Form = System.Windows.Forms.Application.OpenForms(i)
                f.Close()
            Next

            'Cursorを元に戻す
            Cursor = Cursors.Default
        End If
    End Sub
End Class
