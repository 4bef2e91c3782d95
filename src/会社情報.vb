' Keeps the single company-profile record and serves as a hub for database upkeep. On load, the
' table adapter fills the dataset's company table. Both save handlers push edits back through the
' binding source and the adapter. The clear-all handler only blanks the bound controls, so the
' stored data changes only after a later save. Other buttons open related forms, export a query to
' CSV through SqlToCsv and SuroundDblQuotes, or run a backup stored procedure over the connection
' string typed on this form, and ProcessDialogKey makes Enter move focus like Tab.
Imports System.Data.SqlClient

Public Class 会社情報

    ''' <summary>
    ''' Validate commits the focused control's value to its binding, and EndEdit closes the pending
    ''' edit on the DataTable row. Only then does Update find the row changed and write it. If
    ''' EndEdit is skipped, the last typed value can be left out of the update.
    ''' </summary>
    Private Sub T会社情報BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T会社情報BindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor '砂時計の表示
        キャプションLabel.Text = "保存しました。"
        Me.Validate()
        Me.T会社情報BindingSource.EndEdit()
        Me.T会社情報TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T会社情報)
        MsgBox("                     保存しました。    ")
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 会社情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill runs before the checkbox is read, so the maximize choice comes from the loaded
        ' company row rather than from the designer default.
        Me.T会社情報TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T会社情報)

        If 全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        '=========================================================================
        '会社ロゴのロードの仕方
        Dim fname As String = "C:\Photos\Logos_Fudousan\Logo.bmp"
        '表示するイメージを指定する。
        会社ロゴPictureBox.ImageLocation = fname
        ' With help enabled for the form, pressing F1 opens the HelpNamespace page set on the next
        ' line.
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/manual/fudousan.net_manual/index.html"
    End Sub

    Private Sub 閉じるButton_Click(sender As Object, e As EventArgs) Handles 閉じるButton.Click
        Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor '砂時計の表示
        キャプションLabel.Text = "保存しました。"
        Me.Validate()
        Me.T会社情報BindingSource.EndEdit()
        Me.T会社情報TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T会社情報)
        MsgBox("                     保存しました。    ")
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 全削除Button_Click(sender As Object, e As EventArgs) Handles 全削除Button.Click
        Dim strAns1 As String
        ' The user must press OK in two prompts in a row. Cancel, or closing either box, leaves
        ' every control unchanged.
        strAns1 = MsgBox("     会社情報が削除されます。よろしいですか？　", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "データの削除")
        If strAns1 = MsgBoxResult.Ok Then
            Dim strAns2 As String
            strAns2 = MsgBox("　　削除したデータは元に戻せません。本当によろしいですか？　", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "データの削除の確認")
            If strAns2 = MsgBoxResult.Ok Then
                ' This clears the bound controls and writes them to the row. The row in SQL Server
                ' keeps its values until a save runs Update.
                Me.Cursor = Cursors.WaitCursor '砂時計の表示
                会社名TextBox.Text = ""
                代表者氏名TextBox.Text = ""
                郵便番号TextBox.Text = ""
                住所１TextBox.Text = ""
                住所２TextBox.Text = ""
                電話番号TextBox.Text = ""
                ＦＡＸTextBox.Text = ""
                Ｅ_ＭａｉｌTextBox.Text = ""
                都道府県ComboBox.Text = ""
                管轄ComboBox.Text = ""
                登録番号TextBox.Text = ""
                更新回数TextBox.Text = ""
                登録年月日DateTimePicker.Text = ""
                有効期限年月日DateTimePicker.Text = ""
                主たる事務所の所在地TextBox.Text = ""
                宅地建物取引業保証協会の名称及び所在地TextBox.Text = ""
                所属地方本部の名前及び所在地TextBox.Text = ""
                弁済業務保証金の供託所及び所在地TextBox.Text = ""
                全面表示CheckBox.Checked = 0

                銀行名TextBox.Text = ""
                銀行支店名TextBox.Text = ""
                口座種別TextBox.Text = ""
                口座番号TextBox.Text = ""
                口座名義TextBox.Text = ""
                口座名義フリガナTextBox.Text = ""
                メール署名TextBox.Text = ""
                ValidateChildren()     ' the blanked boxes write to the row (Mono's Validate does not)
                Me.Cursor = Cursors.Default
                MsgBox("                     削除しました。    ")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holds the one 市区町村情報 window this form opens, so repeated clicks reuse it instead of stacking
    ''' copies.
    ''' </summary>
    Dim frm_stst As 市区町村情報
    Private Sub 市区町村情報Button_Click(sender As Object, e As EventArgs) Handles 市区町村情報Button.Click
        Me.Cursor = Cursors.WaitCursor '砂時計の表示
        ' Closing a form shown with Show disposes it, so IsDisposed catches a window the user
        ' already closed, and a fresh instance replaces it.
        If frm_stst Is Nothing OrElse frm_stst.IsDisposed Then
            frm_stst = New 市区町村情報
        End If

        frm_stst.Show()
        Me.Cursor = Cursors.Default
    End Sub

    '================================================================================================
    'SQL ServerのデータをCSVファイルにエクスポートする。
    '================================================================================================
    Private Sub SqlToCsv(ByVal Database As String, _
                     ByVal DataSource As String, _
                     ByVal SQL As String, _
                     ByVal CsvFilePath As String, _
                     ByVal fHeader As Boolean)

        ' The writer opens with append False, so an existing file is overwritten. Text is encoded
        ' as Shift_JIS, and a relative path resolves against the current working directory.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim sw As New System.IO.StreamWriter(CsvFilePath, False, enc)
        Dim con_str As String = My.MySettings.Default._街の不動産屋さん_SQLConnectionString

        Dim db_con As New SqlClient.SqlConnection(con_str)
        Try
            db_con.Open()

            'SQL作成、コマンド作成
            Dim objCmd As New SqlClient.SqlCommand(SQL, db_con)
            Dim recSet As SqlClient.SqlDataReader = Nothing

            'クエリ実行、結果取得
            recSet = objCmd.ExecuteReader()

            ' If the query returns no rows, nothing is written, not even the header, and the file
            ' is left empty.
            If recSet.HasRows Then
                Dim runCount As Boolean = True
                While recSet.Read()
                    '初回のみ
                    If fHeader And runCount Then
                        runCount = False
                        Dim fieldName As String = ""
                        For i As Integer = 0 To recSet.FieldCount - 1
                            fieldName = SuroundDblQuotes(recSet.GetName(i))
                            sw.Write(fieldName)
                            If i < recSet.FieldCount - 1 Then
                                sw.Write(","c)
                            End If
                        Next
                        sw.Write(vbNewLine)
                    End If

                    '2回目以降または ヘッダー不要の場合
                    Dim CsvRec As String = ""
                    For i As Integer = 0 To recSet.FieldCount - 1
                        ' Every value is written as text in quotes. A DBNull becomes an empty
                        ' string through ToString and is written as "".
                        CsvRec = SuroundDblQuotes(recSet.GetValue(i).ToString)
                        sw.Write(CsvRec)
                        If i < recSet.FieldCount - 1 Then
                            sw.Write(","c)
                        End If
                    Next
                    sw.Write(vbNewLine)

                End While

            End If

            '終了処理
        Finally
            ' The Finally block closes the file and the connection even when the query throws, but
            ' the exception still reaches the caller.
            sw.Close()
            db_con.Close()
        End Try

    End Sub
    '
    Private Function SuroundDblQuotes(ByVal str As String) As String
        ' Embedded quotes are doubled before the value is wrapped; for example, ab"c becomes
        ' "ab""c", so a comma or quote inside a value stays in one CSV field.
        If str.IndexOf(Chr(34)) > -1 Then
            str = str.Replace(Chr(34), Chr(34) & Chr(34))
        End If
        Return Chr(34) & str & Chr(34)
    End Function

    Private Sub テーブル一括削除Button_Click(sender As Object, e As EventArgs) Handles テーブル一括削除Button.Click
        全テーブルデータ一括削除.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exports all of T物件情報, ordered by 物件コード and with a header row, to a relative file name, so
    ''' the file lands in the working directory that フォルダを開くLinkLabel2 opens. Errors from SqlToCsv
    ''' are not caught here.
    ''' </summary>
    Private Sub エクスポートButton_Click(sender As Object, e As EventArgs) Handles エクスポートButton.Click
        '呼び出し例

        SqlToCsv("T物件情報", ".\SQLEXPRESS", "SELECT * FROM T物件情報 ORDER BY 物件コード", "T物件情報.CSV", True)
    End Sub

    Private Sub インポートButton_Click(sender As Object, e As EventArgs) Handles インポートButton.Click

    End Sub

    ''' <summary>
    ''' Both bulk buttons, here and at 173, open their forms modally, so this form waits until the
    ''' dialog closes.
    ''' </summary>
    Private Sub 一括エクスポートButton_Click(sender As Object, e As EventArgs) Handles 一括エクスポートButton.Click
        '全テーブル情報をエクスポートする。
        一括エクスポート.ShowDialog()
    End Sub

    Private Sub 一括インポートButton_Click(sender As Object, e As EventArgs) Handles 一括インポートButton.Click

    End Sub

    Private Sub 接続文字列TextBox_TextChanged(sender As Object, e As EventArgs) Handles 接続文字列TextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Runs the backup stored procedure over the connection string typed on this form. Nothing
    ''' happens until that box is filled in and two confirmations are accepted.
    ''' </summary>
    Private Sub バックアップButton_Click(sender As Object, e As EventArgs) Handles バックアップButton.Click
        Dim MyConnection = New SqlConnection
        Dim MyCommand As New SqlCommand

        '他のフォームのテキストボックスの値を取得する。
        Dim str接続文字列 As String = String.Empty

        Try
            'データベースへの接続
            If 接続文字列TextBox.Text = "" Then
                MsgBox("　　まず最初に「接続文字列」を入力して保存して下さい。")

                接続文字列TextBox.Select()

            Else
                ' Scans every open 会社情報 form and takes the connection string from the first one
                ' whose box is not empty. Because this form's own box is non-empty here, the scan
                ' finds a value once it reaches this form.
                For Each frmItem As Form In Application.OpenForms
                    'Formを会社情報型にキャスト
                    Dim frmCompany As 会社情報 = TryCast(frmItem, 会社情報)

                    If frmCompany IsNot Nothing Then
                        'キャストに成功したら値を代入
                        str接続文字列 = frmCompany.接続文字列TextBox.Text
                        'Textがnullか空文字かどうか調べる
                        If Not String.IsNullOrEmpty(str接続文字列) Then
                            '値があったらループを抜ける
                            Exit For
                        End If
                    End If
                Next

                MyConnection.ConnectionString = str接続文字列
                ' The connection opens before either prompt, so a bad connection string fails into
                ' the Catch block before the user is asked anything.
                MyConnection.Open()

                Dim strAns1 As String
                strAns1 = MsgBox("　　　データベースのバックアップを行います。よろしいですか？　　　", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "バックアップ")
                If CInt(strAns1) = MsgBoxResult.Ok Then
                    Dim strAns2 As String
                    strAns2 = MsgBox("　　バックアップを始めます。　　", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "バックアップの確認")
                    If CInt(strAns2) = MsgBoxResult.Ok Then
                        Me.Cursor = Cursors.WaitCursor '砂時計の表示

                        ' The backup work itself, including where the file goes, lives in the
                        ' stored procedure Qバックアップ. This code only calls it and waits for it to
                        ' finish.
                        MyCommand.CommandType = CommandType.StoredProcedure
                        MyCommand.CommandText = "Qバックアップ"
                        MyCommand.Connection = MyConnection
                        MyCommand.ExecuteNonQuery()

                        MyConnection.Dispose()
                        MyConnection.Close()

                        ' Closing the form does not end this handler, so the message, the cursor
                        ' reset and the folder opening below still run.
                        Me.Close()

                        MsgBox(" 「C:\SQL_Backup」フォルダにバックアップファイルを作りました。", vbInformation)
                        Me.Cursor = Cursors.Default

                        '作成したバックアップファイルを開く。
                        Process.Start("C:\SQL_Backup")
                    End If
                End If
            End If

            '例外処理（エラーが発生したときの処理）
        Catch excp As Exception
            ' Any exception in the Try reaches here, including a failed Open or a failed procedure
            ' call, and all show this message followed by the error text.
            MsgBox("             C:ドライブにフォルダ「SQL_Backup」を作ってください。      " & vbCrLf & excp.Message, vbCritical)
            Me.Cursor = Cursors.Default

        Finally
            ' Also runs when the backup is declined or fails, so the connection is released on
            ' every path.
            MyConnection.Dispose()
        End Try
    End Sub

    Private Sub フォルダを開くLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel.LinkClicked
        ' Opens the logo folder that the Load handler reads Logo.bmp from.
        Process.Start("C:\Photos\Logos_Fudousan")
    End Sub

    Private Sub フォルダを開くLinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel2.LinkClicked
        'カレントディレクトリ（実行中のプログラムのあるフォルダ）を開く。
        Dim folderName As String = System.IO.Directory.GetCurrentDirectory()
        ' The current directory is also where the relative CSV export file is written.
        Process.Start(folderName)
    End Sub

    Private Sub SSMSLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SSMSLinkLabel.LinkClicked
        ' The path comes straight from the text box. Any exception from Process.Start, such as an
        ' empty or missing path, shows the same message.
        Dim fname As String = Me.SSMSパスTextBox.Text
        Try
            'アプリケーションを起動する
            Dim p As System.Diagnostics.Process =
                System.Diagnostics.Process.Start(fname)
        Catch ex As Exception
            MsgBox("アプリケーションが存在しません。", MsgBoxStyle.Critical)
        End Try
    End Sub


    'エンターキーでタブ移動。
    '================================================================
    <System.Security.Permissions.UIPermission( _
        System.Security.Permissions.SecurityAction.Demand, _
        Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)> _
    Protected Overrides Function ProcessDialogKey( _
        ByVal keyData As Keys) As Boolean
        ' Only Enter without Ctrl or Alt is handled here; Shift is allowed. For example,
        ' Enter|Shift passes both checks, and ProcessTabKey(False) moves focus backward, while
        ' plain Enter moves it forward.
        If (keyData And Keys.KeyCode) = Keys.Enter AndAlso _
            ((keyData And (Keys.Control Or Keys.Alt)) = 0) Then

            Me.ProcessTabKey(Not ((keyData And Keys.Shift) = Keys.Shift))
            ' Returning True consumes the key, so Enter does not also reach the form's default
            ' button or the focused control.
            Return True
        Else
            ' Any other key, including Ctrl+Enter and Alt+Enter, keeps the normal dialog-key
            ' handling.
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function
End Class
