''' <summary>
''' Lists the T貸主 rows in a grid sorted by 貸主コード and acts on the selected row. On load it fills the
''' dataset, adds a 送信 button column and shows the row count. It also maximizes the form if the 全面表示
''' box on 会社情報 is checked. From the grid it can open 貸主情報 for the current row's code or draft an
''' Outlook mail. Other buttons print an Access report, close every form but the first, or close
''' this form.
''' </summary>
Public Class 貸主一覧表

    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click
        On Error Resume Next

        ' The first cell's value goes through a string into an Integer. It is then padded to five
        ' digits, so 42 becomes "00042" in the 貸主情報 combo box.
        Dim ﾆｭｰｺｰﾄﾞ As Integer = Me.T貸主DataGridView.CurrentRow.Cells(0).Value.ToString
        貸主情報.Show()
        貸主情報.貸主コードComboBox.Text = ﾆｭｰｺｰﾄﾞ.ToString("D5")
        貸主情報.検索Button2.PerformClick()
        貸主情報.検索Button2.PerformClick()
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        If MsgBox("　　処理を中止します。よろしいですか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Dim I As Integer
        ' This counts down and stops at index 1, so the first form in OpenForms stays open. Going
        ' backwards keeps the remaining indexes valid as each closed form leaves the collection.
        For I = Application.OpenForms.Count - 1 To 1 Step -1
            Dim F As Form = Application.OpenForms(I)
            F.Close()
        Next I
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 貸主情報Button_Click(sender As Object, e As EventArgs) Handles 貸主情報Button.Click
        Me.Cursor = Cursors.WaitCursor

        ' The cached instance is reused unless it was never made or has been disposed. ShowDialog
        ' blocks until that form closes, and only then does this form close.
        If frm_ksnj Is Nothing OrElse frm_ksnj.IsDisposed Then
            frm_ksnj = New 貸主情報()
        End If
        frm_ksnj.ShowDialog()

        Me.Close()
        Me.Cursor = Cursors.Default
    End Sub

    Private frm_ksnj As 貸主情報

    Private Sub 貸主一覧表_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Me.T会社情報TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T会社情報)
        Me.T貸主TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T貸主)

        Me.T貸主BindingSource.Sort = "貸主コード ASC"

        Dim button As DataGridViewButtonColumn = New DataGridViewButtonColumn()
        button.Name = ""
        button.UseColumnTextForButtonValue = True
        button.Text = "送信"
        button.Width = 50

        Me.T貸主DataGridView.Columns.Add(button)

        件数TextBox.Text = Mid(Me.BindingNavigatorCountItem1.Text, InStr(Me.BindingNavigatorCountItem1.Text, "/") + 1)
        件数TextBox.Text = String.Format("{0:##,###,###}", CLng(件数TextBox.Text))

        会社情報.Show()
        ' 会社情報 is shown only long enough to read its check box, then closed.
        If 会社情報.全面表示CheckBox.Checked = True Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://manual.example/help/index.html"
    End Sub

    Private Sub T貸主DataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles T貸主DataGridView.CellContentClick
        Dim Row As DataGridViewRow = Me.T貸主DataGridView.CurrentRow

        ' A click on the text of a plain column only chooses the row; the 送信 button drafts the mail.
        If TypeOf Me.T貸主DataGridView.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then Exit Sub
        On Error Resume Next
        Me.貸主名TextBox.Text = Row.Cells("貸主名DataGridViewTextBoxColumn").Value
        Me.貸主メールTextBox.Text = Row.Cells("貸主MailDataGridViewTextBoxColumn").Value
        Me.メール署名TextBox2.Text = Me.メール署名TextBox.Text

        Dim oApp As New Microsoft.Office.Interop.Outlook.Application
        Dim Name = Me.貸主名TextBox.Text
        Dim Sama = "殿"
        Dim Sign = Me.メール署名TextBox2.Text
        Dim TodayDate As Date = Today()
        Dim Mail = Me.貸主メールTextBox.Text

        ' The body is the name, 殿, a run of spaces and today's date, then fifteen line breaks and
        ' the signature. Display opens the draft for editing without sending it.
        Dim oMail As Microsoft.Office.Interop.Outlook._MailItem = oApp.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem) 'メールを作成

        oMail.Subject = ""                    '件名
        oMail.Body = Name & "   " & Sama & "                                                                                                          " & TodayDate & _
            vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & _
            vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & _
            vbNewLine & Sign    '本文
        oMail.To = Mail 'メールアドレス
        oMail.Display()
    End Sub

    Private Sub Q貸主一覧表DataGridView_DoubleClick(sender As Object, e As EventArgs) Handles T貸主DataGridView.DoubleClick
        貸主情報.Show()

        On Error Resume Next
        ' This works like the open button: a missing row or a non-numeric code makes the following
        ' lines run on with errors skipped.
        Dim ﾆｭｰｺｰﾄﾞ As Integer = Me.T貸主DataGridView.CurrentRow.Cells(0).Value.ToString
        貸主情報.貸主コードComboBox.Text = ﾆｭｰｺｰﾄﾞ.ToString("D5")
        貸主情報.検索Button2.PerformClick()
        貸主情報.検索Button2.PerformClick()
    End Sub

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Dim FileName As String = My.Application.Info.DirectoryPath & "\「街の不動産屋さん」印刷プロジェクト.accdb"
        Me.Cursor = Cursors.WaitCursor


        Try
            ' Access is late-bound here, so its members resolve at run time. The report opens in
            ' preview from the .accdb in the program's folder. Finally restores the cursor even if
            ' any of these calls throws.
            Dim appAccess As Object = CreateObject("Access.Application")


            appAccess.opencurrentdatabase(FileName)
            appAccess.visible = True

            appAccess.DoCmd.OpenReport("R貸主一覧表", Microsoft.Office.Interop.Access.AcView.acViewPreview)
            appAccess = Nothing
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
