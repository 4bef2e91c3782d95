''' <summary>
''' Form that checks a password against the saved setting, then starts Access, opens the bundled
''' print database and shows its bulk export form.
''' </summary>
Public Class 一括エクスポート

    Private Sub 実行Button_Click(sender As Object, e As EventArgs) Handles 実行Button.Click
        ' 印刷用Accessデータベース名宣言
        Dim PrintAccdbName As String = My.Application.Info.DirectoryPath & "\" & "「街の不動産屋さん」印刷プロジェクト.accdb"
        ' アクセスオブジェクト作成
        Dim myAccess As Object = CreateObject("Access.Application")
        ' String.Equals compares ordinally and case-sensitively, so the entry must match the saved
        ' password exactly.
        If String.Equals(パスワードTextBox.Text, My.Settings.パスワード) Then
            Me.Cursor = Cursors.WaitCursor
            Try
                With myAccess
                    ' Late-bound COM call; the database must sit beside the executable.
                    Call .OpenCurrentDataBase(PrintAccdbName)
                    Call .DoCmd.OpenForm("F一括エクスポート")
                End With
                myAccess = Nothing
            Finally
                ' Finally restores the cursor even if opening the database or form throws.
                Me.Cursor = Cursors.Default
            End Try
        Else
            MsgBox("パスワードが間違いです、再度入力してください。", vbCritical)
            パスワードTextBox.Select()
        End If

    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Me.Close()
    End Sub
End Class
