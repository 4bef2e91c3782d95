Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

    Private Sub 物件情報_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Today's date comes before the properties, so the age of the first building shown is counted from it.
        本日日付TextBox.Text = Format(Today, "yyyy/MM/dd")
        空欄は空値(Me.BindingContext(Me.T物件情報BindingSource).Bindings)
        Me.T抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.T抽出)
        Me.Q都道府県コンボボックスその２TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q都道府県コンボボックスその２)
        Me.Q鉄道コンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q鉄道コンボボックス)
        Me.Q物件グループコンボボックスTableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q物件グループコンボボックス)
        Me.Q物件グループコンボボックス２TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q物件グループコンボボックス２)
        Me.Qコンボ持参振込別TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ持参振込別)
        Me.Qコンボ取引銀行TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ取引銀行)
        Me.Qコンボ保険者TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ保険者)
        Me.Qコンボ管理の委託先TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ管理の委託先)
        Me.Qコンボ共同仲介者TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ共同仲介者)
        Me.Qコンボ入居時費用１TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ入居時費用１)
        Me.Qコンボ入居時費用２TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ入居時費用２)
        Me.Qコンボ入居時費用３TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ入居時費用３)
        Me.Qコンボ入居時費用４TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ入居時費用４)
        Me.Qコンボ退去時費用１TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ退去時費用１)
        Me.Qコンボ退去時費用２TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ退去時費用２)
        Me.Qコンボ退去時費用３TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ退去時費用３)
        Me.Qコンボ退去時費用４TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Qコンボ退去時費用４)
        For Each コードBox As ComboBox In New ComboBox() {貸主コードComboBox, 借主コードComboBox, 入居者コードComboBox, 保証人コードComboBox, 担当者コードComboBox, 構造コードComboBox, 間取りコードComboBox}
            コードComboBox_MouseDown(コードBox, Nothing)
        Next
        Me.T物件情報TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.T物件情報)
        抽出()
        キャプションLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Under Mono an empty date box would be written back as 0001/01/01 and an empty number box would keep the focus;
    ''' the boxes of these bindings leave the value empty instead. Each screen calls it in its Load.
    ''' </summary>
    Friend Shared Sub 空欄は空値(結合一覧 As BindingsCollection)
        For Each 結合 As Binding In 結合一覧
            AddHandler 結合.Parse, Sub(s, a) If a.DesiredType IsNot GetType(String) AndAlso a.Value.Equals("") Then a.Value = DBNull.Value
        Next
    End Sub

    ''' <summary>
    ''' The code after the highest one of the table's rows, e.g. 00042 after 00041, for a new property, landlord,
    ''' lessee, resident, guarantor or staff member (whose 担当者情報 makes it four digits).
    ''' </summary>
    Friend Shared Function 次のコード(表 As DataTable, 列 As String) As String
        Dim 最大 As Integer = 0
        For Each 行 As DataRow In 表.Rows
            If 行.RowState <> DataRowState.Deleted AndAlso Val(行(列).ToString) > 最大 Then 最大 = CInt(Val(行(列).ToString))
        Next
        Return (最大 + 1).ToString("D5")
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        本日日付TextBox.Text = Format(Today, "yyyy/MM/dd")
    End Sub

#Region "検索・移動・登録・変更・削除"

    ''' <summary>
    ''' 検索Button looks up the code typed in the search box 物件コードComboBox2; 検索Button2 looks up the
    ''' code in 物件コードComboBox, which is how the list forms and 損保更新管理 hand a property over.
    ''' </summary>
    Private Sub 検索Button_Click(sender As Object, e As EventArgs) Handles 検索Button.Click
        検索(物件コードComboBox2.Text)
    End Sub

    Private Sub 検索Button2_Click(sender As Object, e As EventArgs) Handles 検索Button2.Click
        検索(物件コードComboBox.Text)
    End Sub

    Private Sub 検索(ByVal コード As String)
        ' The code box is bound to the current row, so the typed code is dropped from that row
        ' before the row with the code is looked for.
        Me.T物件情報BindingSource.CancelEdit()
        For i = 0 To Me.T物件情報BindingSource.Count - 1
            If CType(Me.T物件情報BindingSource(i), DataRowView)("物件コード").ToString = コード Then
                Me.T物件情報BindingSource.Position = i
                抽出()
                キャプションLabel.Text = "検索しました。"
                Exit Sub
            End If
        Next
        MsgBox("　　　物件コード" & コード & "は登録されていません。")
    End Sub

    ''' <summary>
    ''' Fills the histories and the rent total of the current property. The ledger lines are read
    ''' through T抽出, the table the views and the print database take the chosen code from.
    ''' </summary>
    Private Sub 抽出()
        Dim コード As Integer = CInt(Val(物件コードComboBox.Text))
        Me.Q管理抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q管理抽出, コード)
        Me.Q支払抽出物件TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q支払抽出物件, コード)
        Me.Q修理抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q修理抽出, コード)
        Me.Q損害保険抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q損害保険抽出, コード)
        Me.Q更新管理抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q更新管理抽出, コード)
        Me.Q物件賃料共益費駐車場代金合計抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q物件賃料共益費駐車場代金合計抽出, コード)
        抽出コード(物件コードComboBox.Text)
        Me.Q物件台帳抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q物件台帳抽出)
    End Sub

    ''' <summary>
    ''' Writes the code into T抽出, from which Q物件抽出, Q物件台帳抽出, Q駅名抽出 and the print
    ''' database select.
    ''' </summary>
    Private Sub 抽出コード(ByVal コード As String)
        印刷プロジェクト.抽出コード(Me.T抽出TableAdapter, Me.__街の不動産屋さん_SQLDataSet2.T抽出, コード)
    End Sub

    Private Sub 最初へButton_Click(sender As Object, e As EventArgs) Handles 最初へButton.Click, MoveFirstMenuItem.Click
        If Me.CheckEditData() = False Then Exit Sub
        Me.T物件情報BindingSource.MoveFirst()
        抽出()
    End Sub

    Private Sub 前へButton_Click(sender As Object, e As EventArgs) Handles 前へButton.Click, MovePrevMenuItem.Click
        If Me.CheckEditData() = False Then Exit Sub
        Me.T物件情報BindingSource.MovePrevious()
        抽出()
    End Sub

    Private Sub 次へButton_Click(sender As Object, e As EventArgs) Handles 次へButton.Click, MoveNextMenuItem.Click
        If Me.CheckEditData() = False Then Exit Sub
        Me.T物件情報BindingSource.MoveNext()
        抽出()
    End Sub

    Private Sub 最後へButton_Click(sender As Object, e As EventArgs) Handles 最後へButton.Click, MoveLastMenuItem.Click
        If Me.CheckEditData() = False Then Exit Sub
        Me.T物件情報BindingSource.MoveLast()
        抽出()
    End Sub

    ''' <summary>
    ''' Adds an empty property under the code after the highest one, e.g. 00042 after 00041. It is
    ''' written to the database by 変更Button.
    ''' </summary>
    Private Sub 新規登録Button_Click(sender As Object, e As EventArgs) Handles 新規登録Button.Click, NewMenuItem.Click
        If MsgBox("　　　　新規登録しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        ' The shown property is checked and joins the table first, as on a move, so that the next code follows an unsaved
        ' new one too (after 物件転記 the new row is the copy, which takes the code below).
        If 変更Button.Enabled AndAlso Me.CheckEditData() = False Then Exit Sub
        Dim 新コード As String = 次のコード(Me.__街の不動産屋さん_SQLDataSet2.T物件情報, "物件コード")
        If Not 変更Button.Enabled Then
            ' After 物件転記, which leaves 変更 off, the copy already stands in a new row: it takes the code and can be saved.
            ' The copied values, its ticks too, reach the row, and through it the other box of a column bound twice (駅コード).
            物件コードComboBox.Text = 新コード
            For Each 結合 As Binding In Me.BindingContext(Me.T物件情報BindingSource).Bindings
                Try
                    If 結合.PropertyName <> "Text" OrElse 結合.Control.Text <> "" Then 結合.WriteValue()
                Catch ex As ArgumentException
                End Try
            Next
            Me.T物件情報BindingSource.ResetBindings(False)
            For Each ボタン As Button In New Button() {変更Button, 最初へButton, 前へButton, 次へButton, 最後へButton, 検索Button, 検索Button2, 削除Button, クリアButton}
                ボタン.Enabled = True
            Next
        Else
            Dim 新行 = CType(Me.T物件情報BindingSource.AddNew(), DataRowView)
            新行("物件コード") = 新コード
            ' The new row becomes the shown one, also where AddNew leaves the position on the old row.
            Me.T物件情報BindingSource.Position = Me.T物件情報BindingSource.IndexOf(新行)
            Me.T物件情報BindingSource.ResetBindings(False)
        End If
        タブインデックス.SelectedIndex = 0
        キャプションLabel.Text = "新規登録します。入力後、変更ボタンで保存して下さい。"
    End Sub

    Private Sub 変更Button_Click(sender As Object, e As EventArgs) Handles 変更Button.Click, SaveMenuItem.Click
        If MsgBox("　　　　保存しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        Me.Validate()
        If Me.CheckEditData() = False Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Try
            Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet2)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try
        抽出()
        キャプションLabel.Text = "保存しました。"
        Me.Cursor = Cursors.Default
        MsgBox("                     保存しました。    ")
    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click, DeleteMenuItem.Click
        If Me.T物件情報BindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("　　物件コード" & 物件コードComboBox.Text & "を削除しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        Me.T物件情報BindingSource.RemoveCurrent()
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet2)
        キャプションLabel.Text = "削除しました。"
        MsgBox("　　　　削除しました。")
    End Sub

    Private Sub BackMenuItem_Click(sender As Object, e As EventArgs) Handles BackMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Under Mono closing validates every box, and an empty number box would keep the screen open.
    ''' </summary>
    Private Sub 物件情報_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Returns False when the current record must not be left, so callers cancel navigation. With
    ''' no current record (an empty list) there is nothing to check and it returns True.
    ''' </summary>
    Private Function CheckEditData() As Boolean
        If Me.T物件情報BindingSource.Current Is Nothing Then
            Return True
        End If

        ' Required fields are checked in screen order. Only the first empty one is reported and
        ' focused. A field holding only spaces passes, since only "" is tested.
        For Each 必須 As Control In New Control() {物件コードComboBox, 物件名称TextBox, 貸主コードComboBox, 入居有無ComboBox}
            If 必須.Text = "" Then
                MsgBox("　　　" & 必須.Name.Replace("ComboBox", "").Replace("TextBox", "") & "を入力して下さい。")
                必須.Select()
                Return False
            End If
        Next

        ' Empty amount and month fields get "0" before EndEdit, so the zeros reach the row rather
        ' than empty text.
        For Each 金額 As Control In New Control() {賃料TextBox, 共益費の金額TextBox, 礼金の月数ComboBox, 礼金の金額TextBox, 敷金の月数ComboBox, 敷金の金額TextBox, 更新料の月数ComboBox, 更新料の金額TextBox, その他の金額TextBox, 駐車場の金額TextBox, 火災保険の金額TextBox, 駐車場月額TextBox, 駐輪場月額TextBox, 入居時費用１金額TextBox, 入居時費用２金額TextBox, 入居時費用３金額TextBox, 入居時費用４金額TextBox, 退去時費用１金額TextBox, 退去時費用２金額TextBox, 退去時費用３金額TextBox, 退去時費用４金額TextBox}
            If 金額.Text = "" Then 金額.Text = "0"
        Next

        ' The values shown are written to the current row, then EndEdit commits it. A code that
        ' is already in use makes it fail, other errors show their own message, and the user stays
        ' on the record.
        Try
            For Each 結合 As Binding In Me.BindingContext(Me.T物件情報BindingSource).Bindings
                ' An empty text over an empty column is left alone; text that is no value of its column
                ' leaves the row's value, as a formatting binding does.
                If 結合.PropertyName = "Text" AndAlso 結合.Control.Text = "" AndAlso IsDBNull(CType(Me.T物件情報BindingSource.Current, DataRowView)(結合.BindingMemberInfo.BindingField)) Then Continue For
                Try
                    結合.WriteValue()
                Catch ex As ArgumentException
                End Try
            Next
            Me.T物件情報BindingSource.EndEdit()
        Catch ex As ConstraintException
            MsgBox("　　物件コード" & 物件コードComboBox.Text & "は既に用いられています。")
            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

        Return True
    End Function

#End Region

#Region "項目の決まり"

    ''' <summary>
    ''' Key money, deposit and renewal fee are rent times their months, worked out again whenever
    ''' the rent or a month count changes. A month box left empty leaves its amount as it is.
    ''' </summary>
    Private Sub 賃料TextBox_TextChanged(sender As Object, e As EventArgs) Handles 賃料TextBox.TextChanged, 礼金の月数ComboBox.TextChanged, 敷金の月数ComboBox.TextChanged, 更新料の月数ComboBox.TextChanged
        If Not IsNumeric(賃料TextBox.Text) Then Exit Sub
        If IsNumeric(礼金の月数ComboBox.Text) Then 礼金の金額TextBox.Text = Val(CDbl(礼金の月数ComboBox.Text) * CDbl(賃料TextBox.Text))
        If IsNumeric(敷金の月数ComboBox.Text) Then 敷金の金額TextBox.Text = Val(CDbl(敷金の月数ComboBox.Text) * CDbl(賃料TextBox.Text))
        If IsNumeric(更新料の月数ComboBox.Text) Then 更新料の金額TextBox.Text = Val(CDbl(更新料の月数ComboBox.Text) * CDbl(賃料TextBox.Text))
    End Sub

    ''' <summary>
    ''' The amounts are whole numbers of yen. Text that is not a number is refused and cleared.
    ''' </summary>
    Private Sub 金額TextBox_TextChanged(sender As Object, e As EventArgs) Handles その他の金額TextBox.TextChanged, 共益費の金額TextBox.TextChanged, 礼金の金額TextBox.TextChanged, 敷金の金額TextBox.TextChanged, 更新料の金額TextBox.TextChanged, 火災保険の金額TextBox.TextChanged, 駐車場の金額TextBox.TextChanged, 駐車場月額TextBox.TextChanged, 駐輪場月額TextBox.TextChanged, 入居時費用１金額TextBox.TextChanged, 入居時費用２金額TextBox.TextChanged, 入居時費用３金額TextBox.TextChanged, 入居時費用４金額TextBox.TextChanged, 退去時費用１金額TextBox.TextChanged, 退去時費用２金額TextBox.TextChanged, 退去時費用３金額TextBox.TextChanged, 退去時費用４金額TextBox.TextChanged, 占有面積TextBox.TextChanged
        Dim 金額 = CType(sender, TextBox)
        If 金額.Text <> "" AndAlso Not IsNumeric(金額.Text) Then
            MsgBox("　　　数字で入力して下さい。")
            金額.Text = ""
        End If
    End Sub

    Private Sub 物件名称TextBox_TextChanged(sender As Object, e As EventArgs) Handles 物件名称TextBox.TextChanged
        Me.Text = "物件情報　" & 物件名称TextBox.Text
    End Sub

    ''' <summary>
    ''' Each date box shows its calendar while it has focus; a date picked there goes into the box,
    ''' and a double-click writes today's date.
    ''' </summary>
    Private Sub 入居可能年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 入居可能年月日TextBox.Enter
        MonthCalendar1.Visible = True
    End Sub

    Private Sub 入居可能年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 入居可能年月日TextBox.Leave
        MonthCalendar1.Visible = False
    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        入居可能年月日TextBox.Text = e.Start
    End Sub

    Private Sub 自TextBox_Enter(sender As Object, e As EventArgs) Handles 自TextBox.Enter
        MonthCalendar2.Visible = True
    End Sub

    Private Sub 自TextBox_Leave(sender As Object, e As EventArgs) Handles 自TextBox.Leave
        MonthCalendar2.Visible = False
    End Sub

    Private Sub MonthCalendar2_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar2.DateSelected
        自TextBox.Text = e.Start
    End Sub

    Private Sub 至TextBox_Enter(sender As Object, e As EventArgs) Handles 至TextBox.Enter
        MonthCalendar3.Visible = True
    End Sub

    Private Sub 至TextBox_Leave(sender As Object, e As EventArgs) Handles 至TextBox.Leave
        MonthCalendar3.Visible = False
    End Sub

    Private Sub MonthCalendar3_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar3.DateSelected
        至TextBox.Text = e.Start
    End Sub

    Private Sub 入居年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 入居年月日TextBox.Enter
        MonthCalendar4.Visible = True
    End Sub

    Private Sub MonthCalendar4_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar4.DateSelected
        入居年月日TextBox.Text = e.Start
    End Sub

    Private Sub 年月日TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 入居可能年月日TextBox.DoubleClick, 入居年月日TextBox.DoubleClick, 建築年TextBox.DoubleClick, 更新年月日TextBox.DoubleClick, 退去年月日TextBox.DoubleClick, 自TextBox.DoubleClick, 至TextBox.DoubleClick
        CType(sender, TextBox).Text = Today()
    End Sub

    ''' <summary>
    ''' The contract period must end after it starts.
    ''' </summary>
    Private Sub 期間TextBox_Validated(sender As Object, e As EventArgs) Handles 自TextBox.Validated, 至TextBox.Validated
        If IsDate(自TextBox.Text) AndAlso IsDate(至TextBox.Text) AndAlso CDate(至TextBox.Text) < CDate(自TextBox.Text) Then
            MsgBox("　　　契約期間の至には自より後の日付を入力して下さい。")
        End If
    End Sub

    Private Sub 郵便番号TextBox_Enter(sender As Object, e As EventArgs) Handles 郵便番号TextBox.Enter, 郵便番号TextBox.MouseDown
        郵便番号TextBox.ImeMode = ImeMode.Disable
    End Sub

    ''' <summary>
    ''' The city list follows the prefecture and the station list follows the railway. The chosen
    ''' city and station stay as they are while their list is read again.
    ''' </summary>
    Private Sub 都道府県コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 都道府県コードComboBox.TextChanged, 都道府県コードComboBox.Enter, 都道府県コードComboBox.MouseDown, 市区町村コードComboBox.Enter, 市区町村コードComboBox.MouseDown
        Dim 市区町村 As String = 市区町村コードComboBox.Text
        If IsNumeric(都道府県コードComboBox.Text) Then
            Me.Q市区町村抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q市区町村抽出, CInt(都道府県コードComboBox.Text))
        Else
            Me.__街の不動産屋さん_SQLDataSet2.Q市区町村抽出.Clear()
        End If
        コードを戻す(市区町村コードComboBox, 市区町村)
    End Sub

    Private Sub 鉄道コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 鉄道コードComboBox.TextChanged, 鉄道コードComboBox.MouseDown, 駅コードComboBox.Enter, 駅コードComboBox.MouseDown
        Dim 駅 As String = 駅コードComboBox.Text
        抽出コード(鉄道コードComboBox.Text)
        Me.Q駅名抽出TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet2.Q駅名抽出)
        コードを戻す(駅コードComboBox, 駅)
    End Sub

    ''' <summary>
    ''' Puts the code back into a box whose list was read again. Under Mono a list of one code keeps it selected behind
    ''' the text put back, and choosing it then changes nothing, so the selection is cleared first; the list then stays on
    ''' its first row, so the item with the code is selected, and the name box beside the box shows that code's name.
    ''' </summary>
    Private Sub コードを戻す(ByVal コードBox As ComboBox, ByVal コード As String)
        コードBox.SelectedIndex = -1
        コードBox.Text = コード
        Dim 位置 As Integer = コードBox.FindStringExact(コード)
        If 位置 > -1 Then コードBox.SelectedIndex = 位置
    End Sub

    ''' <summary>
    ''' Each picture box shows the file its 画像パス box names; a path with no file shows nothing.
    ''' </summary>
    Private Sub 画像パスTextBox_TextChanged(sender As Object, e As EventArgs) Handles 画像パス１TextBox.TextChanged, 画像パス２TextBox.TextChanged, 画像パス３TextBox.TextChanged, 画像パス４TextBox.TextChanged, 画像パス５TextBox.TextChanged, 画像パス６TextBox.TextChanged, 画像パス７TextBox.TextChanged, 画像パス８TextBox.TextChanged, 画像パス９TextBox.TextChanged, 画像パス１０TextBox.TextChanged, 画像パス１１TextBox.TextChanged, 画像パス１２TextBox.TextChanged
        Dim パス = CType(sender, TextBox)
        Dim 画像 = CType(Me.Controls.Find(パス.Name.Replace("TextBox", "PictureBox"), True)(0), PictureBox)
        画像.ImageLocation = If(IO.File.Exists(パス.Text), パス.Text, Nothing)
    End Sub

#End Region

#Region "印刷・リンク"

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        Me.Cursor = Cursors.WaitCursor
        印刷.Close()
        印刷.Show()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The history, ledger and statement prints are reports of the print database, which takes the
    ''' property from T抽出.
    ''' </summary>
    Private Sub 報告書印刷(ByVal 報告書 As String)
        Me.Cursor = Cursors.WaitCursor
        抽出コード(物件コードComboBox.Text)
        印刷プロジェクト.報告書印刷(報告書)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 入金履歴印刷Button_Click(sender As Object, e As EventArgs) Handles 入金履歴印刷Button.Click
        報告書印刷("R入金履歴")
    End Sub

    Private Sub 支払履歴印刷Button_Click(sender As Object, e As EventArgs) Handles 支払履歴印刷Button.Click
        報告書印刷("R支払履歴")
    End Sub

    Private Sub 修理履歴印刷Button_Click(sender As Object, e As EventArgs) Handles 修理履歴印刷Button.Click
        報告書印刷("R修理履歴")
    End Sub

    Private Sub 損害保険履歴印刷Button_Click(sender As Object, e As EventArgs) Handles 損害保険履歴印刷Button.Click
        報告書印刷("R損害保険履歴")
    End Sub

    Private Sub 更新履歴印刷Button_Click(sender As Object, e As EventArgs) Handles 更新履歴印刷Button.Click
        報告書印刷("R更新履歴")
    End Sub

    Private Sub 物件台帳印刷Button_Click(sender As Object, e As EventArgs) Handles 物件台帳印刷Button.Click
        報告書印刷("R物件台帳")
    End Sub

    Private Sub 計算書Button_Click(sender As Object, e As EventArgs) Handles 計算書Button.Click
        報告書印刷("R計算書")
    End Sub

    Private Sub 郵便番号LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 郵便番号LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.post.japanpost.jp/zipcode/")
    End Sub

    Private Sub 住所検索LinkLabel_Click(sender As Object, e As EventArgs) Handles 住所検索LinkLabel.Click
        System.Diagnostics.Process.Start("https://www.google.co.jp/maps/search/" & 都道府県名TextBox.Text & 市区町村名TextBox.Text & 丁目TextBox.Text & 番地TextBox.Text)
    End Sub

    Private Sub 鉄道一覧LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 鉄道一覧LinkLabel.LinkClicked, 鉄道一覧LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://ja.wikipedia.org/wiki/日本の鉄道路線一覧")
    End Sub

    Private Sub 市区町村情報LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 市区町村情報LinkLabel.LinkClicked
        市区町村情報.Show()
    End Sub

#End Region

End Class

''' <summary>
''' The second property screen that 物件転記Button reads an existing property from.
''' </summary>
Public Class 物件情報２
    Inherits 物件情報
End Class

''' <summary>
''' PropertyInfoForm is 物件情報 under its other name: the second property screen that 臨時メニュー opens, other than
''' the 物件情報２ that its 物件転記 reads from and closes.
''' </summary>
Public Class PropertyInfoForm
    Inherits 物件情報
End Class

''' <summary>
''' The windows that show a photo of 物件情報 enlarged: 拡大画像 for photos one to eight, 拡大画像２
''' for nine to eleven.
''' </summary>
Public Class 拡大画像
    Inherits System.Windows.Forms.Form
    Friend WithEvents PictureBox1 As New PictureBox With {.Dock = DockStyle.Fill}
    Public Sub New()
        Me.Text = "拡大画像"
        Me.Size = New Size(800, 600)
        Me.Controls.Add(PictureBox1)
    End Sub
End Class

Public Class 拡大画像２
    Inherits 拡大画像
End Class
