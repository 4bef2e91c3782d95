''' <summary>
''' Lists staff records from the dataset, sorted by staff code, shows the record count and adds a
''' button column to each row. The open button and a double-click both show the default instance of
''' the staff detail form, pass the row's code padded to four digits, clear its latest department,
''' position and grade boxes, hide its extraction grid and click its search button twice. The row
''' button drafts an Outlook mail to that staff member. Other buttons close every open form except
''' the first, open the detail form modally, or preview a report in an Access file beside the
''' program.
''' </summary>
Public Class 担当者一覧表
    ''' <summary>
    ''' Held across clicks of 担当者情報Button so one dialog instance is reused until it is disposed.
    ''' </summary>
    Private frm_tsj As 担当者情報   'グローバル宣言

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        Dim コード As Integer
        ' If there is no current row or the cell is empty, the assignment is skipped and コード stays
        ' 0, so the detail form gets "0000". A cell value "12" converts to 12 and becomes "0012".
        On Error Resume Next
        コード = Me.T担当者DataGridView.CurrentRow.Cells(0).Value.ToString

        担当者情報.Show()
        担当者情報.担当者コードComboBox.Text = コード.ToString("D4")
        担当者情報.担当者部署最新TextBox.Text = ""
        担当者情報.担当者役職最新TextBox.Text = ""
        担当者情報.担当者等級最新TextBox.Text = ""
        担当者情報.担当者抽出DataGridView.Visible = False
        担当者情報.検索Button2.PerformClick()
        担当者情報.検索Button2.PerformClick()
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        Dim intResult As Integer
        Dim i As Integer
        Dim F As Form
        Dim cnt As Integer
        '確認メッセージ処理
        intResult = MsgBox("　　処理を中止します。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
        If intResult = MsgBoxResult.No Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' Index 0 is the first form opened and is never closed. Counting down keeps each remaining
        ' index valid while earlier forms close.
        cnt = Application.OpenForms.Count - 1
        For i = cnt To 1 Step -1
            F = System.Windows.Forms.Application.OpenForms.Item(i)
            F.Close()
        Next
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 担当者情報Button_Click(sender As Object, e As EventArgs) Handles 担当者情報Button.Click
        Me.Cursor = Cursors.WaitCursor
        ' A closed dialog is disposed, so a new instance is made here.
        If frm_tsj Is Nothing OrElse frm_tsj.IsDisposed Then
            frm_tsj = New 担当者情報()
        End If
        frm_tsj.ShowDialog()
        ' Runs only after the modal dialog returns.
        Me.Close()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 担当者一覧表_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myButtonColumn As New DataGridViewButtonColumn()

        Me.T抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T抽出)
        Me.T会社情報TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T会社情報)

        Me.T担当者TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T担当者)
        Me.T担当者BindingSource.Sort = "担当者コード ASC"
        ' The button column is added after the bound columns, and each row's button shows the same
        ' text.
        myButtonColumn.Name = ""
        myButtonColumn.UseColumnTextForButtonValue = True
        myButtonColumn.Text = "送信"
        myButtonColumn.Width = 50
        Me.T担当者DataGridView.Columns.Add(myButtonColumn)

        ' Keeps the text after "/" in the navigator count. For example, "/1234" gives "1234",
        ' which is formatted as "1,234". A count of 0 formats as an empty string.
        Me.件数TextBox.Text = Mid(Me.BindingNavigatorCountItem.Text, InStr(Me.BindingNavigatorCountItem.Text, "/") + 1)
        Me.件数TextBox.Text = String.Format("{0:##,###,###}", CLng(Me.件数TextBox.Text))

        会社情報.Show()
        ' The company form is shown only to read its full-screen setting, and is then closed.
        If 会社情報.全面表示CheckBox.Checked = True Then Me.WindowState = FormWindowState.Maximized
        会社情報.Close()

        ' Lets F1 on this form open the help page.
        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/index.html"
    End Sub

    Private Sub Q担当者一覧表DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles T担当者DataGridView.DoubleClick
        Dim コード As Integer

        担当者情報.Show()
        ' Errors from here on are skipped the same way as in the open button.
        On Error Resume Next
        コード = Me.T担当者DataGridView.CurrentRow.Cells(0).Value.ToString

        担当者情報.担当者コードComboBox.Text = コード.ToString("D4")
        担当者情報.担当者部署最新TextBox.Text = ""
        担当者情報.担当者役職最新TextBox.Text = ""
        担当者情報.担当者等級最新TextBox.Text = ""
        担当者情報.担当者抽出DataGridView.Visible = False
        担当者情報.検索Button2.PerformClick()
        担当者情報.検索Button2.PerformClick()
    End Sub

        Private Sub T担当者DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles T担当者DataGridView.CellContentClick
            Dim row As DataGridViewRow = T担当者DataGridView.CurrentRow

            ' A click on the text of a plain column only chooses the row; the 送信 button drafts the mail.
            If TypeOf T担当者DataGridView.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then Exit Sub

            ' Any later error, including a failure to start Outlook, is skipped without a message.
            On Error Resume Next
            担当者名TextBox.Text = Convert.ToString(row.Cells("担当者名DataGridViewTextBoxColumn").Value)
            担当者メールTextBox.Text = Convert.ToString(row.Cells("担当者MailDataGridViewTextBoxColumn").Value)

            メール署名TextBox2.Text = メール署名TextBox.Text

            Dim クライアント型 = New Microsoft.Office.Interop.Outlook.Application

            Dim 宛先氏名 As String = 担当者名TextBox.Text
            Dim 宛先敬称 As String = "殿"
            Dim 作成日付 As Date
            Dim 署名 As String = メール署名TextBox2.Text
            作成日付 = Today

            Dim 宛先メール As String = 担当者メールTextBox.Text

            Dim mailItem As Microsoft.Office.Interop.Outlook._MailItem = クライアント型.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
            mailItem.Subject = ""
            ' The body holds the name, the honorific, a spacer, the date, fifteen line breaks and
            ' then the signature. The subject is left empty.
            mailItem.Body = 宛先氏名 & "   " & 宛先敬称 & "                                                                                                          " & 作成日付 & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & 署名
            mailItem.To = 宛先メール
            ' Opens the draft for editing instead of sending it.
            mailItem.Display() '作成中のメール画面を表示
        End Sub

        Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
            Dim DBパス As String
            Dim rtn As Object
            DBパス = My.Application.Info.DirectoryPath & "\「街の不動産屋さん」印刷プロジェクト.accdb"
            Me.Cursor = Cursors.WaitCursor
            Try
                rtn = CreateObject("Access.Application")
                Call rtn.opencurrentdatabase(DBパス)
                ' Access must be visible for the report preview to be seen.
                rtn.visible = True                                             '印刷用Ａｃｃ

                rtn.DoCmd.OpenReport("R担当者一覧表", Microsoft.Office.Interop.Access.AcView.acViewPreview)

                rtn = Nothing
            Finally
                ' The cursor is reset even when opening Access fails, and the error is still
                ' passed on.
                Me.Cursor = Cursors.Default
            End Try
        End Sub
End Class
