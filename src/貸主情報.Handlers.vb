Partial Public Class 貸主情報
    Inherits System.Windows.Forms.Form

    Private Sub 貸主情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The bank and branch lists are read before the landlords, so the first landlord's bank
        ' finds its branches.
        物件情報.空欄は空値(Me.BindingContext(Me.T貸主BindingSource).Bindings)
        Me.T会社情報TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T会社情報)
        Me.Q担当者コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q担当者コンボボックス)
        Me.QGINKOUコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.QGINKOUコンボボックス)
        Me.QSITENコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.QSITENコンボボックス)
        Me.T貸主TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T貸主)
        抽出()
        件数()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        本日日付TextBox.Text = Format(Today, "yyyy/MM/dd")
        本日曜日TextBox.Text = Today.ToString("dddd", Globalization.CultureInfo.GetCultureInfo("ja-JP"))
    End Sub

    Private Sub 件数()
        Me.Q貸主件数TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q貸主件数)
        Me.Q貸主最終コードTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q貸主最終コード)
        Me.Q貸主コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q貸主コンボボックス)
        ' Reading the code list again puts its first code into the box; the shown record's code is put back.
        貸主コードComboBox.DataBindings("Text").ReadValue()
    End Sub

#Region "検索・移動・登録・保存・削除"

    ''' <summary>
    ''' Looks up the code typed in 貸主コードComboBox (検索Button, the 検索 on top of 検索Button2, does not
    ''' take the focus from the box, so the typed code never reaches the shown landlord), and the code
    ''' that 貸主一覧表 and 物件情報 set there to hand a landlord over; shows his properties and payments.
    ''' </summary>
    Private Sub 検索Button2_Click(sender As Object, e As EventArgs) Handles 検索Button2.Click, 検索Button.Click
        Dim コード As String = 貸主コードComboBox.Text
        ' The code box is bound to the current row, so the typed code is dropped from that row
        ' before the row with the code is looked for.
        Me.T貸主BindingSource.CancelEdit()
        For i = 0 To Me.T貸主BindingSource.Count - 1
            If CType(Me.T貸主BindingSource(i), DataRowView)("貸主コード").ToString = コード Then
                Me.T貸主BindingSource.Position = i
                抽出()
                キャプションLabel.Text = "検索しました。"
                Exit Sub
            End If
        Next
        MsgBox("　　　貸主コード" & コード & "は登録されていません。")
    End Sub

    ''' <summary>
    ''' Shows the properties (Q貸主抽出), payments (Q支払抽出) and bank of the current landlord.
    ''' </summary>
    Private Sub 抽出()
        Dim コード As String = ""
        If Me.T貸主BindingSource.Current IsNot Nothing Then コード = CType(Me.T貸主BindingSource.Current, DataRowView)("貸主コード").ToString
        Me.Q貸主抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q貸主抽出, CInt(Val(コード)))
        Me.Q支払抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q支払抽出, CInt(Val(コード)))
        貸主コードTextBox2.Text = コード
        銀行コードComboBox_TextChanged(Nothing, Nothing)
    End Sub

    Private Sub 最初へButton_Click(sender As Object, e As EventArgs) Handles 最初へButton.Click, MoveFirstMenuItem.Click
        Me.T貸主BindingSource.MoveFirst()
        抽出()
    End Sub

    Private Sub 前へButton_Click(sender As Object, e As EventArgs) Handles 前へButton.Click, MovePrevMenuItem.Click
        Me.T貸主BindingSource.MovePrevious()
        抽出()
    End Sub

    Private Sub 次へButton_Click(sender As Object, e As EventArgs) Handles 次へButton.Click, MoveNextMenuItem.Click
        Me.T貸主BindingSource.MoveNext()
        抽出()
    End Sub

    Private Sub 最後へButton_Click(sender As Object, e As EventArgs) Handles 最後へButton.Click, MoveLastMenuItem.Click
        Me.T貸主BindingSource.MoveLast()
        抽出()
    End Sub

    ''' <summary>
    ''' Adds an empty landlord under the code after the highest one, e.g. 00042 after 00041. It is
    ''' written to the database by 変更Button.
    ''' </summary>
    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click, NewMenuItem.Click
        If MsgBox("　　　　新規登録しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        ' A new record not yet saved joins the table first, so that the next code follows its code too.
        Me.T貸主BindingSource.EndEdit()
        Dim 新コード As String = 物件情報.次のコード(Me.__街の不動産屋さん_SQLDataSet.T貸主, "貸主コード")
        Dim 新行 = CType(Me.T貸主BindingSource.AddNew(), DataRowView)
        ' Mono's AddNew leaves the position where it was, so the new row is made current here.
        Me.T貸主BindingSource.Position = Me.T貸主BindingSource.IndexOf(新行)
        新行("貸主コード") = 新コード
        貸主コードComboBox.Text = 新コード
        抽出()
        キャプションLabel.Text = "新規登録します。入力後、変更ボタンで保存して下さい。"
    End Sub

    Private Sub SaveMenuItem_Click(sender As Object, e As EventArgs) Handles SaveMenuItem.Click, 変更Button.Click
        Me.Cursor = Cursors.WaitCursor
        Me.Validate()
        Me.T貸主BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        件数()
        ' The code saved may not be the one the lists were read for (a code typed over a new landlord's).
        抽出()
        キャプションLabel.Text = "保存しました。"
        Me.Cursor = Cursors.Default
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub DeleteMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteMenuItem.Click, 削除Button.Click
        If Me.T貸主BindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("　　貸主コード" & 貸主コードComboBox.Text & "を削除しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        Me.T貸主BindingSource.RemoveCurrent()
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
    ''' Closes every open form but the first (the menu), after a confirmation.
    ''' </summary>
    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        If MsgBox("　　処理を中止します。よろしいですか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        For i = Application.OpenForms.Count - 1 To 1 Step -1
            Application.OpenForms(i).Close()
        Next
    End Sub

    Private Sub 戻るButton2_Click(sender As Object, e As EventArgs) Handles 戻るButton2.Click
        タブインデックス.SelectedIndex = 0
    End Sub

#End Region

#Region "一覧表・印刷"

    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        If LandlordListForm Is Nothing OrElse LandlordListForm.IsDisposed Then
            LandlordListForm = New 貸主一覧表()
        End If
        LandlordListForm.Show()
    End Sub

    ''' <summary>
    ''' Prints the landlord's sheet from the print database, which takes the landlord from T抽出, as
    ''' 借主情報 prints its lessee.
    ''' </summary>
    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Me.Cursor = Cursors.WaitCursor
        抽出コード(Me.T抽出TableAdapter, Me.__街の不動産屋さん_SQLDataSet.T抽出, 貸主コードComboBox.Text)
        報告書印刷("R貸主情報")
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "物件・銀行"

    ''' <summary>
    ''' Opens the chosen property of the landlord (貸主 tab) or of his payments (支払明細 tab) in
    ''' 物件情報, as the list forms open theirs.
    ''' </summary>
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click, 貸主抽出DataGridView.DoubleClick, 開くButton2.Click
        On Error Resume Next
        Dim 一覧 As DataGridView = If(sender Is 開くButton2, Q支払抽出DataGridView, 貸主抽出DataGridView)
        Dim CNum As Integer = 一覧.CurrentRow.Cells(0).Value.ToString

        物件情報.Show()
        物件情報.物件コードComboBox.Text = CNum.ToString("D5")
        物件情報.検索Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' The bank shown (銀行名TextBox) follows the bank code, typed or chosen. Branch codes repeat from
    ''' bank to bank, so the branch shown (支店名TextBox) is looked up by bank and branch code together,
    ''' as the branch code is typed or chosen, and again when the box's SelectedValue binding puts the
    ''' landlord's branch code back (it takes the first branch of that code in any bank); the branch
    ''' grid lists the bank's branches. Under Mono a box raises no TextChanged when the code typed is
    ''' the one it showed before (another landlord's), so a key typed into either box looks them up too.
    ''' </summary>
    Private Sub 銀行コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 銀行コードComboBox.TextChanged, 支店コードComboBox.Enter, 支店コードComboBox.TextChanged, 支店コードComboBox.SelectedIndexChanged, 銀行コードComboBox.KeyUp, 支店コードComboBox.KeyUp
        Dim 銀行 As Integer = Me.QGINKOUコンボボックスBindingSource.Find("shGinCode", 銀行コードComboBox.Text)
        If 銀行 >= 0 Then Me.QGINKOUコンボボックスBindingSource.Position = 銀行
        Dim 位置 As Integer = Me.QSITENコンボボックスBindingSource.Find("shGin+shStn", 銀行コードComboBox.Text & 支店コードComboBox.Text)
        If 位置 >= 0 Then Me.QSITENコンボボックスBindingSource.Position = 位置
        If IsNumeric(銀行コードComboBox.Text) Then
            Me.Q支店抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q支店抽出, CInt(銀行コードComboBox.Text))
        Else
            Me.__街の不動産屋さん_SQLDataSet.Q支店抽出.Clear()
        End If
    End Sub

    Private Sub 銀行コードComboBox_DrawItem(sender As Object, e As DrawItemEventArgs) Handles 銀行コードComboBox.DrawItem, 支店コードComboBox.DrawItem, 貸主コードComboBox.DrawItem, 貸主担当者コードComboBox.DrawItem
        コード描画(sender, e)
    End Sub

    ''' <summary>
    ''' The code boxes of the person and staff screens draw their own items (DrawMode OwnerDrawFixed): each
    ''' item shows its code, so that the drop-down can be read and an item chosen from it.
    ''' </summary>
    Friend Shared Sub コード描画(sender As Object, e As DrawItemEventArgs)
        e.DrawBackground()
        If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, sender.GetItemText(sender.Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
    End Sub

    ''' <summary>
    ''' Empties the bank list (GINKOU and SITEN) after two confirmations, before a new list is
    ''' imported.
    ''' </summary>
    Private Sub 一括削除Button_Click(sender As Object, e As EventArgs) Handles 一括削除Button.Click
        If MsgBox("     銀行・支店データが削除されます。よろしいですか？　", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "データの削除") <> MsgBoxResult.Ok Then Exit Sub
        If MsgBox("　　削除したデータは元に戻せません。本当によろしいですか？　", MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, "データの削除の確認") <> MsgBoxResult.Ok Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Using cn As New SqlClient.SqlConnection(My.Settings._街の不動産屋さん_SQLConnectionString), cmd As New SqlClient.SqlCommand("DELETE FROM dbo.SITEN; DELETE FROM dbo.GINKOU", cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Me.QGINKOUコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.QGINKOUコンボボックス)
        Me.QSITENコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.QSITENコンボボックス)
        Me.Cursor = Cursors.Default
        MsgBox("                     削除しました。    ")
    End Sub

    ''' <summary>
    ''' Reads GINKOU.CSV and SITEN.CSV as the program's CSV export writes them (Shift_JIS, quoted
    ''' fields, the column names on the first line) into the bank list. Each file goes to the table
    ''' its name gives.
    ''' </summary>
    Private Sub インポートButton_Click(sender As Object, e As EventArgs) Handles インポートButton.Click
        Dim 選択 As New OpenFileDialog With {.Filter = "CSV (GINKOU.CSV, SITEN.CSV)|*.csv;*.CSV", .Multiselect = True}
        If 選択.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Using cn As New SqlClient.SqlConnection(My.Settings._街の不動産屋さん_SQLConnectionString)
            cn.Open()
            For Each ファイル In 選択.FileNames
                Dim 表 As String = IO.Path.GetFileNameWithoutExtension(ファイル).ToUpper
                If 表 <> "GINKOU" And 表 <> "SITEN" Then Continue For
                Using csv As New FileIO.TextFieldParser(ファイル, System.Text.Encoding.GetEncoding("Shift_JIS"))
                    csv.SetDelimiters(",")
                    csv.HasFieldsEnclosedInQuotes = True
                    Dim 列() As String = csv.ReadFields()
                    Dim 値 = 列.Select(Function(c, i) "@p" & i)
                    Dim sql = "INSERT INTO dbo." & 表 & " (" & String.Join(", ", 列.Select(Function(c) "[" & c.Replace("]", "") & "]")) & ") VALUES (" & String.Join(", ", 値) & ")"
                    While Not csv.EndOfData
                        Dim 行() As String = csv.ReadFields()
                        Using cmd As New SqlClient.SqlCommand(sql, cn)
                            For i = 0 To 列.Length - 1
                                cmd.Parameters.AddWithValue("@p" & i, 行(i))
                            Next
                            cmd.ExecuteNonQuery()
                        End Using
                    End While
                End Using
            Next
        End Using
        Me.QGINKOUコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.QGINKOUコンボボックス)
        Me.QSITENコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.QSITENコンボボックス)
        Me.Cursor = Cursors.Default
        MsgBox("                     インポートしました。    ")
    End Sub

#End Region

#Region "メール・リンク"

    ''' <summary>
    ''' Drafts a mail to the landlord shown, as 貸主一覧表's 送信 does; Display only opens the draft.
    ''' </summary>
    Private Sub 送信Button_Click(sender As Object, e As EventArgs) Handles 送信Button.Click
        Dim oApp As New Microsoft.Office.Interop.Outlook.Application
        Dim Name = Me.貸主名TextBox.Text
        Dim Sama = "殿"
        Dim Sign = Me.メール署名TextBox.Text
        Dim TodayDate As Date = Today()

        Dim oMail As Microsoft.Office.Interop.Outlook._MailItem = oApp.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
        oMail.Subject = ""
        oMail.Body = Name & "   " & Sama & "                                                                                                          " & TodayDate &
            vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine &
            vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine &
            vbNewLine & Sign
        oMail.To = Me.貸主ＭａｉｌTextBox.Text
        oMail.Display()
    End Sub

    Private Sub 郵便番号LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 郵便番号LinkLabel.LinkClicked
        System.Diagnostics.Process.Start("https://www.post.japanpost.jp/zipcode/")
    End Sub

    Private Sub 市外局番LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 市外局番LinkLabel.LinkClicked
        System.Diagnostics.Process.Start("https://www.soumu.go.jp/main_sosiki/joho_tsusin/top/tel_number/shigai_list.html")
    End Sub

    Private Sub 銀行一覧LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 銀行一覧LinkLabel.LinkClicked
        System.Diagnostics.Process.Start("https://zengin.ajtw.net/")
    End Sub

    ''' <summary>
    ''' A double-click looks the address up on the map, whose address prefix 会社情報 holds, as
    ''' 物件情報 does.
    ''' </summary>
    Private Sub 貸主住所１TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 貸主住所１TextBox.DoubleClick
        Me.Cursor = Cursors.WaitCursor
        会社情報.Show()
        Dim strCheckText As String = 会社情報.ブラウザコードTextBox.Text
        Process.Start(strCheckText & 貸主住所１TextBox.Text & 貸主住所２TextBox.Text)
        Me.Cursor = Cursors.Default
        会社情報.Close()
    End Sub

#End Region

End Class
