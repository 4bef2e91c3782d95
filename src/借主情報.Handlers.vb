Partial Public Class 借主情報
    Inherits System.Windows.Forms.Form

    Private Sub 借主情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        物件情報.空欄は空値(Me.BindingContext(Me.T借主BindingSource).Bindings)
        Me.T会社情報TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T会社情報)
        Me.Q担当者コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q担当者コンボボックス)
        Me.T借主TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T借主)
        件数()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        本日日付TextBox.Text = Format(Today, "yyyy/MM/dd")
        本日曜日TextBox.Text = Today.ToString("dddd", Globalization.CultureInfo.GetCultureInfo("ja-JP"))
    End Sub

    Private Sub 件数()
        Me.Q借主件数TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q借主件数)
        Me.Q借主最終コードTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q借主最終コード)
        Me.Q借主コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q借主コンボボックス)
        ' Reading the code list again puts its first code into the box; the shown record's code is put back.
        借主コードComboBox.DataBindings("Text").ReadValue()
    End Sub

    Private Sub コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 借主コードComboBox.DrawItem, 借主担当者コードComboBox.DrawItem
        貸主情報.コード描画(sender, e)
    End Sub

#Region "検索・移動・登録・保存・削除"

    ''' <summary>
    ''' 検索Button2 looks up the code in 借主コードComboBox, which is how 物件情報 and 借主一覧表 hand a
    ''' lessee over; 検索Button3 looks up the code last extracted, held in 借主コードTextBox2.
    ''' </summary>
    Private Sub 検索Button2_Click(sender As Object, e As EventArgs) Handles 検索Button2.Click
        検索(借主コードComboBox.Text)
    End Sub

    Private Sub 検索Button3_Click(sender As Object, e As EventArgs) Handles 検索Button3.Click
        検索(借主コードTextBox2.Text)
    End Sub

    Private Sub 検索(ByVal コード As String)
        ' The code box is bound to the current row, so the typed code is dropped from that row
        ' before the row with the code is looked for.
        Me.T借主BindingSource.CancelEdit()
        For i = 0 To Me.T借主BindingSource.Count - 1
            If CType(Me.T借主BindingSource(i), DataRowView)("借主コード").ToString = コード Then
                Me.T借主BindingSource.Position = i
                抽出()
                キャプションLabel.Text = "検索しました。"
                Exit Sub
            End If
        Next
        MsgBox("　　　借主コード" & コード & "は登録されていません。")
    End Sub

    ''' <summary>
    ''' Shows the properties of the current lessee (Q借主抽出) and keeps his code in 借主コードTextBox2.
    ''' </summary>
    Private Sub 抽出()
        Dim コード As String = ""
        If Me.T借主BindingSource.Current IsNot Nothing Then コード = CType(Me.T借主BindingSource.Current, DataRowView)("借主コード").ToString
        Me.Q借主抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q借主抽出, CInt(Val(コード)))
        借主コードTextBox2.Text = コード
    End Sub

    Private Sub MoveFirstMenuItem_Click(sender As Object, e As EventArgs) Handles MoveFirstMenuItem.Click, 最初へButton.Click
        Me.T借主BindingSource.MoveFirst()
        抽出()
    End Sub

    Private Sub MovePrevMenuItem_Click(sender As Object, e As EventArgs) Handles MovePrevMenuItem.Click, 前へButton.Click
        Me.T借主BindingSource.MovePrevious()
        抽出()
    End Sub

    Private Sub MoveNextMenuItem_Click(sender As Object, e As EventArgs) Handles MoveNextMenuItem.Click, 次へButton.Click
        Me.T借主BindingSource.MoveNext()
        抽出()
    End Sub

    Private Sub MoveLastMenuItem_Click(sender As Object, e As EventArgs) Handles MoveLastMenuItem.Click, 最後へButton.Click
        Me.T借主BindingSource.MoveLast()
        抽出()
    End Sub

    ''' <summary>
    ''' Adds an empty lessee under the code after the highest one, e.g. 00042 after 00041. It is
    ''' written to the database by SaveMenuItem.
    ''' </summary>
    Private Sub NewMenuItem_Click(sender As Object, e As EventArgs) Handles NewMenuItem.Click, 新規登録Button.Click
        If MsgBox("　　　　新規登録しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        ' A new record not yet saved joins the table first, so that the next code follows its code too.
        Me.T借主BindingSource.EndEdit()
        Dim 新コード As String = 物件情報.次のコード(Me.__街の不動産屋さん_SQLDataSet.T借主, "借主コード")
        Dim 新行 = CType(Me.T借主BindingSource.AddNew(), DataRowView)
        ' Mono's AddNew leaves the position where it was, so the new row is made current here.
        Me.T借主BindingSource.Position = Me.T借主BindingSource.IndexOf(新行)
        新行("借主コード") = 新コード
        借主コードComboBox.Text = 新コード
        抽出()
        キャプションLabel.Text = "新規登録します。入力後、保存して下さい。"
    End Sub

    Private Sub SaveMenuItem_Click(sender As Object, e As EventArgs) Handles SaveMenuItem.Click, 変更Button.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.T借主BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        キャプションLabel.Text = "保存しました。"
        Me.Cursor = Cursors.Default
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub DeleteMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteMenuItem.Click, 削除Button.Click
        If Me.T借主BindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("　　借主コード" & 借主コードComboBox.Text & "を削除しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        Me.T借主BindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        抽出()
        キャプションLabel.Text = "削除しました。"
        MsgBox("　　　　削除しました。")
    End Sub

    Private Sub BackMenuItem_Click(sender As Object, e As EventArgs) Handles BackMenuItem.Click, 戻るButton.Click
        Me.Close()
    End Sub

#End Region

#Region "物件・一覧表・印刷"

    ''' <summary>
    ''' Opens the chosen property of the lessee in 物件情報, as the list forms open theirs.
    ''' </summary>
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click, 借主抽出DataGridView.DoubleClick
        If 借主抽出DataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim CNum As Integer = Val(借主抽出DataGridView.CurrentRow.Cells(0).Value.ToString)

        物件情報.Show()
        物件情報.物件コードComboBox.Text = CNum.ToString("D5")
        物件情報.検索Button2.PerformClick()
    End Sub

    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        If _borrowerListForm Is Nothing OrElse _borrowerListForm.IsDisposed Then
            _borrowerListForm = New 借主一覧表()
        End If
        _borrowerListForm.Show()
    End Sub

    ''' <summary>
    ''' Prints the lessee's sheet from the print database, which takes the lessee from T抽出, as
    ''' 物件情報 prints its reports.
    ''' </summary>
    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Me.Cursor = Cursors.WaitCursor
        抽出コード(Me.T抽出TableAdapter, Me.__街の不動産屋さん_SQLDataSet.T抽出, 借主コードComboBox.Text)
        報告書印刷("R借主情報")
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "メール・リンク"

    ''' <summary>
    ''' Drafts a mail to the lessee shown, as 貸主情報's 送信 does; Display only opens the draft.
    ''' </summary>
    Private Sub 送信Button_Click(sender As Object, e As EventArgs) Handles 送信Button.Click
        Dim oApp As New Microsoft.Office.Interop.Outlook.Application
        Dim Name = Me.借主名TextBox.Text
        Dim Sama = "殿"
        Dim Sign = Me.メール署名TextBox.Text
        Dim TodayDate As Date = Today()

        Dim oMail As Microsoft.Office.Interop.Outlook._MailItem = oApp.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
        oMail.Subject = ""
        oMail.Body = Name & "   " & Sama & "                                                                                                          " & TodayDate &
            vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine &
            vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine &
            vbNewLine & Sign
        oMail.To = Me.借主ＭａｉｌTextBox.Text
        oMail.Display()
    End Sub

    Private Sub 郵便番号LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 郵便番号LinkLabel.LinkClicked
        System.Diagnostics.Process.Start("https://www.post.japanpost.jp/zipcode/")
    End Sub

    Private Sub 市外局番LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 市外局番LinkLabel.LinkClicked
        System.Diagnostics.Process.Start("https://www.soumu.go.jp/main_sosiki/joho_tsusin/top/tel_number/shigai_list.html")
    End Sub

#End Region

End Class
