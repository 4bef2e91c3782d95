' Landlords: 貸主情報 and its list 貸主一覧表, opened and driven as the program does (the list is made
' with New as 物件情報 makes it; its 開く and double click open the default 貸主情報).

Public Class LandlordTests

    ' Two banks share the branch code 002, so a branch shown under the wrong bank shows.
    Private Sub Banks()
        ' Rows of both banks are deleted before inserting, so every run starts with the same two
        ' banks and three branches.
        Sql("DELETE FROM SITEN WHERE shGinCode IN ('0705', '0709')")
        Sql("DELETE FROM GINKOU WHERE shGinCode IN ('0705', '0709')")
        Sql("INSERT INTO GINKOU (shGinCode, sGinName1, sGinName2) VALUES ('0705', 'ミナミ', '南銀行'), ('0709', 'キタ', '北銀行')")
        ' Branch 002 exists under both 0705 (南駅前) and 0709 (北港), while 001 exists only under 0705.
        Sql("INSERT INTO SITEN (shGinCode, shStnCode, sStnName1, sStnName2) VALUES ('0709', '002', 'ミナト', '北港'), ('0705', '001', 'ホンテン', '南本店'), ('0705', '002', 'エキマエ', '南駅前')")
    End Sub

    ''' <summary>
    ''' Deleting and then inserting leaves exactly the row given by the arguments, whatever an
    ''' earlier run left; omitted mail, bank and branch are written as Nothing.
    ''' </summary>
    Private Sub Landlord(code As String, name As String, Optional mail As String = Nothing, Optional bank As String = Nothing, Optional branch As String = Nothing)
        Sql("DELETE FROM T貸主 WHERE 貸主コード = @p0", code)
        Sql("INSERT INTO T貸主 (貸主コード, 貸主名, 貸主Ｍａｉｌ, 貸主銀行コード, 貸主銀行支店コード) VALUES (@p0, @p1, @p2, @p3, @p4)", code, name, mail, bank, branch)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no row has the code, which the tests use to check that a delete took
    ''' effect.
    ''' </summary>
    Private Function LandlordName(code As String) As Object
        Dim rows = Sql("SELECT 貸主名 FROM T貸主 WHERE 貸主コード = @p0", code)
        Return If(rows.Rows.Count = 0, Nothing, rows.Rows(0)(0))
    End Function

    ''' <summary>Opens the list as 物件情報 does and opens the landlord of the code with its 開く.</summary>
    Private Function OpenLandlord(code As String) As 貸主情報
        ' The list is shown and the queue pumped before a row is chosen, so the grid holds the
        ' landlords when ChooseRow searches it.
        Dim list As New 貸主一覧表()
        list.Show()
        Pump()
        ChooseRow(list, code)
        Find(Of Button)(list, "開くButton").PerformClick()
        Pump()
        ' The NotNull check fails the test here if 開く opened no 貸主情報.
        Dim form = OpenForm(Of 貸主情報)()
        Assert.NotNull(form)
        Return form
    End Function

    Private Sub ChooseRow(list As 貸主一覧表, code As String)
        Dim grid = Find(Of DataGridView)(list, "T貸主DataGridView")
        ' First throws when no row's first cell holds the code, so a landlord missing from the
        ' list fails the test at this point.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = code)
        ' Setting CurrentCell moves the grid's current row, the row that 開く, the double click and
        ' the mail button then act on.
        grid.CurrentCell = row.Cells(0)
    End Sub

    Private Sub Search(form As 貸主情報, code As String)
        Find(Of ComboBox)(form, "貸主コードComboBox").Text = code
        Find(Of Button)(form, "検索Button2").PerformClick()
        Pump()
    End Sub

    Private Sub Click(form As Form, name As String, ParamArray answers() As Object)
        ' The answers follow the order of the dialogs the click raises, as Yes for 削除's question
        ' and then OK for the message after it.
        Using dialogs As New Dialogs(answers)
            Find(Of Button)(form, name).PerformClick()
            Pump()
        End Using
    End Sub

    ''' <summary>
    ''' From 物件情報's 貸主, with the buttons the screen shows: two landlords added, each found by
    ''' typing his code and pressing 検索 (which leaves the shown one as he was), moved between,
    ''' one deleted, one printed, the list opened and a mail drafted from it, and back.
    ''' </summary>
    <Fact>
    Public Sub Job0_the_visible_buttons_add_find_move_delete_print_list_and_go_back()
        EnsureDatabase()
        OnUiThread(Sub()
                       Dim menu As New 臨時メニュー()
                       menu.Show()
                       Pump()
                       Find(Of Button)(menu, "物件情報Button").PerformClick()
                       Pump()
                       ' 貸主Button on 物件情報 opens 貸主情報, and OK answers the dialog that click raises.
                       Click(OpenForm(Of 物件情報)(), "貸主Button", DialogResult.OK)
                       Dim form = OpenForm(Of 貸主情報)()
                       Dim code = Find(Of ComboBox)(form, "貸主コードComboBox")
                       Dim name = Find(Of TextBox)(form, "貸主名TextBox")
                       Dim codes As New List(Of String)
                       For Each person In {"新井一郎", "新井二郎"}
                           ' Each pass presses 新規登録 with Yes, records the code the combo then
                           ' shows, and fills name and mail before 変更 saves with OK.
                           Click(form, "新規登録Button", DialogResult.Yes)
                           codes.Add(code.Text)
                           ' Each box is selected before its text is set, and the next control
                           ' after, so focus leaves it as it would after typing.
                           name.Select()
                           name.Text = person
                           Find(Of TextBox)(form, "貸主ＭａｉｌTextBox").Select()
                           Find(Of TextBox)(form, "貸主ＭａｉｌTextBox").Text = "arai@example.jp"
                           Find(Of Button)(form, "変更Button").Select()
                           Click(form, "変更Button", DialogResult.OK)
                       Next
                       ' The second save is stored under the second recorded code.
                       Assert.Equal("新井二郎", LandlordName(codes(1)))

                       code.Select()
                       ' The first code is typed over the second landlord's code; after 検索 and 変更,
                       ' both rows must keep their own names, so the typed code acted as a search
                       ' and not as a rename.
                       code.Text = codes(0)
                       ' A click reaches 検索 only when the focus can leave the code box for it.
                       Find(Of Button)(form, "検索Button").Select()
                       Assert.Same(Find(Of Button)(form, "検索Button"), form.ActiveControl)
                       Click(form, "検索Button")
                       Assert.Equal("新井一郎", name.Text)
                       Click(form, "変更Button", DialogResult.OK)
                       Assert.Equal("新井一郎", LandlordName(codes(0)))
                       Assert.Equal("新井二郎", LandlordName(codes(1)))

                       ' 最後へ shows 新井二郎, the second added, and 前へ goes back to 新井一郎; 次へ then
                       ' returns to 新井二郎, the one deleted next.
                       Click(form, "最後へButton")
                       Assert.Equal("新井二郎", name.Text)
                       Click(form, "前へButton")
                       Assert.Equal("新井一郎", name.Text)
                       Click(form, "次へButton")
                       ' Yes confirms the deletion and OK answers the message after it;
                       ' LandlordName returning Nothing shows the row is gone.
                       Click(form, "削除Button", DialogResult.Yes, DialogResult.OK)
                       Assert.Null(LandlordName(codes(1)))

                       ' Printing is checked from the logged lines: an OpenReport of R貸主情報 in
                       ' preview, with T抽出's コード抽出 holding the code the form shows.
                       Dim printed = Logged(Sub() Click(form, "印刷Button"))
                       Assert.Contains(printed, Function(l) l.EndsWith("OpenReport" & vbTab & "R貸主情報" & vbTab & "acViewPreview"))
                       Assert.Equal(code.Text, Sql("SELECT コード抽出 FROM T抽出").Rows(0)(0))

                       Click(form, "一覧表Button")
                       Dim list = OpenForm(Of 貸主一覧表)()
                       ChooseRow(list, codes(0))
                       Dim grid = Find(Of DataGridView)(list, "T貸主DataGridView")
                       ' The grid has one button column; a content click raised in it on the
                       ' current row is the mail button, and the logged Display line must hold
                       ' both the address and the name.
                       Dim send = grid.Columns.OfType(Of DataGridViewButtonColumn)().Single()
                       Dim mailed = Logged(Sub() Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(send.Index, grid.CurrentRow.Index)))
                       Assert.Contains(mailed, Function(l) l.Contains("Display" & vbTab & "arai@example.jp") AndAlso l.Contains("新井一郎"))
                       list.Close()

                       ' 戻る must leave 貸主情報 closed and disposed.
                       Click(form, "戻るButton")
                       Assert.True(form.IsDisposed)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job1_a_landlord_found_by_code_shows_his_record_properties_and_bank()
        EnsureDatabase()
        Banks()
        ' 00711 banks at 0705 branch 002, so 南駅前 is expected, not 北港, which has the same branch
        ' code under 0709.
        Landlord("00711", "山田太郎", "yamada@example.jp", "0705", "002")
        Landlord("00712", "川村花子")
        ' One property owned by 00711 is inserted, the only code expected in 貸主抽出DataGridView.
        Sql("DELETE FROM T物件情報 WHERE 物件コード = '00711'")
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 指定場所, 貸主コード, 入居有無) VALUES ('00711', 'メゾン山田', '101号室', '00711', N'無')")
        OnUiThread(Sub()
                       ' The form opens on 00712, so the values checked below can come only from
                       ' the search for 00711.
                       Dim form = OpenLandlord("00712")
                       Search(form, "00711")
                       Assert.Equal("山田太郎", Find(Of TextBox)(form, "貸主名TextBox").Text)
                       Dim properties = Find(Of DataGridView)(form, "貸主抽出DataGridView")
                       Assert.Equal({"00711"}, properties.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                       Assert.Equal("南銀行", Find(Of TextBox)(form, "銀行名TextBox").Text)
                       Assert.Equal("南駅前", Find(Of TextBox)(form, "支店名TextBox").Text)
                       ' Tab 1 shows the branch grid, which must list the two branches of 0705,
                       ' 001 and 002.
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 1
                       Pump()
                       Dim branches = Find(Of DataGridView)(form, "支店抽出DataGridView")
                       Assert.Equal(2, branches.Rows.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job2_a_change_is_saved_and_a_delete_answered_no_keeps_the_landlord()
        EnsureDatabase()
        Landlord("00721", "佐藤一郎")
        Landlord("00722", "佐藤二郎")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00721")
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 0
                       Dim name = Find(Of TextBox)(form, "貸主名TextBox")
                       name.Select()
                       name.Text = "佐藤一郎（変更）"
                       ' Selecting 貸主フリガナ moves focus off the name box before 変更 is pressed.
                       Find(Of TextBox)(form, "貸主フリガナTextBox").Select()
                       Click(form, "変更Button", DialogResult.OK)
                       Assert.Equal("佐藤一郎（変更）", LandlordName("00721"))

                       Search(form, "00722")
                       ' The question must name 00722 and ask 削除しますか; answering No must leave the
                       ' row in the table.
                       Using dialogs As New Dialogs(DialogResult.No)
                           Find(Of Button)(form, "削除Button").PerformClick()
                           Assert.Contains(dialogs.Shown, Function(t) t.Contains("00722") AndAlso t.Contains("削除しますか"))
                       End Using
                       Assert.Equal("佐藤二郎", LandlordName("00722"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job3_the_list_sorts_by_code_opens_prints_mails_and_returns_to_the_menu()
        EnsureDatabase()
        ' The codes are inserted out of order, 00733 first.
        Landlord("00733", "鈴木三郎", "suzuki@example.jp")
        Landlord("00731", "鈴木一郎")
        Landlord("00732", "鈴木二郎")
        OnUiThread(Sub()
                       ' The menu is shown first so that, after メニュー, it can be checked as the
                       ' only form left open.
                       Dim menu As New 臨時メニュー()
                       menu.Show()
                       Dim list As New 貸主一覧表()
                       list.Show()
                       Pump()
                       Dim grid = Find(Of DataGridView)(list, "T貸主DataGridView")
                       Dim codes = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                       ' Ordinal order compares the codes character by character, so the grid must
                       ' run 00731, 00732, 00733 wherever they fall among other landlords.
                       Assert.Equal(codes.OrderBy(Function(c) c, StringComparer.Ordinal), codes)
                       Assert.Contains("00731", codes)

                       ChooseRow(list, "00732")
                       Find(Of Button)(list, "開くButton").PerformClick()
                       Pump()
                       Assert.Equal("鈴木二郎", Find(Of TextBox)(OpenForm(Of 貸主情報)(), "貸主名TextBox").Text)

                       ChooseRow(list, "00731")
                       ' The double click is raised on the grid directly, after 00731 is chosen,
                       ' and must open 貸主情報 on that landlord as 開く did for 00732.
                       Raise(grid, "OnDoubleClick", EventArgs.Empty)
                       Pump()
                       Assert.Equal("鈴木一郎", Find(Of TextBox)(OpenForm(Of 貸主情報)(), "貸主名TextBox").Text)

                       Dim printed = Logged(Sub() Find(Of Button)(list, "印刷Button").PerformClick())
                       Assert.Contains(printed, Function(l) l.EndsWith("Access" & vbTab & "OpenReport" & vbTab & "R貸主一覧表" & vbTab & "acViewPreview"))

                       ChooseRow(list, "00733")
                       Dim send = grid.Columns.OfType(Of DataGridViewButtonColumn)().Single()
                       Dim mailed = Logged(Sub() Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(send.Index, grid.CurrentRow.Index)))
                       Assert.Contains(mailed, Function(l) l.Contains("Outlook" & vbTab & "Display" & vbTab & "suzuki@example.jp" & vbTab) AndAlso l.Contains("鈴木三郎"))

                       ' メニュー's question is answered Yes; afterwards the menu must be the only
                       ' open form, so the list and each 貸主情報 opened from it are closed.
                       Using dialogs As New Dialogs(DialogResult.Yes)
                           Find(Of Button)(list, "メニューButton").PerformClick()
                       End Using
                       Pump()
                       Assert.Equal({CType(menu, Form)}, Application.OpenForms.Cast(Of Form)().ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job4_mail_payment_print_and_links()
        EnsureDatabase()
        Landlord("00741", "高橋四郎", "takahashi@example.jp")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00741")
                       ' 送信 on the form must log an Outlook Display whose address is followed by a
                       ' tab, on a line that also holds the name.
                       Dim mailed = Logged(Sub() Find(Of Button)(form, "送信Button").PerformClick())
                       Assert.Contains(mailed, Function(l) l.Contains("Outlook" & vbTab & "Display" & vbTab & "takahashi@example.jp" & vbTab) AndAlso l.Contains("高橋四郎"))

                       ' Tab 2 shows 支払明細印刷, whose click must log an Access OpenForm of F支払.
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 2
                       Pump()
                       Dim printed = Logged(Sub() Find(Of Button)(form, "支払明細印刷Button").PerformClick())
                       Assert.Contains(printed, Function(l) l.EndsWith("Access" & vbTab & "OpenForm" & vbTab & "F支払"))

                       ' Under Debian's Mono, Process.Start of a web address fails before the shell is
                       ' reached; either way the link must have asked Process.Start for it.
                       For Each name In {"郵便番号LinkLabel", "市外局番LinkLabel", "銀行一覧LinkLabel"}
                           Dim link = Find(Of LinkLabel)(form, name)
                           Dim failure As Exception = Nothing
                           Dim opened = Logged(Sub()
                                                   Try
                                                       ' The handler's exception is caught as
                                                       ' TargetInvocationException, and its InnerException
                                                       ' is kept for the checks below.
                                                       Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                                                   Catch ex As TargetInvocationException
                                                       failure = ex.InnerException
                                                   End Try
                                               End Sub)
                           ' Without a failure, a logged line holding http shows an address was
                           ' opened; with one, it must be a Win32Exception raised from within
                           ' Process.Start.
                           If failure Is Nothing Then
                               Assert.Contains(opened, Function(l) l.Contains("http"))
                           Else
                               Assert.IsType(Of ComponentModel.Win32Exception)(failure)
                               Assert.Contains("Process.Start", failure.StackTrace)
                           End If
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job5_today_and_its_weekday_show()
        EnsureDatabase()
        Landlord("00751", "伊藤五郎")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00751")
                       ' After 500 ms of pumping, the date must read as yyyy/MM/dd and the weekday
                       ' as the full ja-JP name, such as 月曜日.
                       Pump(500)
                       Assert.Equal(Format(Today, "yyyy/MM/dd"), Find(Of TextBox)(form, "本日日付TextBox").Text)
                       Assert.Equal(Today.ToString("dddd", Globalization.CultureInfo.GetCultureInfo("ja-JP")), Find(Of TextBox)(form, "本日曜日TextBox").Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' A code typed over the shown landlord's code is a search, not a change of his code: saving
    ''' afterwards keeps both landlords as they were. An unknown code is reported and the shown
    ''' landlord stays.
    ''' </summary>
    <Fact>
    Public Sub Searching_leaves_the_shown_landlord_as_he_was()
        EnsureDatabase()
        Landlord("00761", "渡辺六郎")
        Landlord("00762", "渡辺七郎")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00761")
                       Dim code = Find(Of ComboBox)(form, "貸主コードComboBox")
                       code.Select()
                       code.Text = "00762"
                       ' Leaving the box writes the code into the shown row; Mono's DataRowView may
                       ' refuse a code in use there and then, which leaves the row as it was.
                       Try
                           code.DataBindings("Text").WriteValue()
                       Catch ex As ConstraintException
                       End Try
                       ' 検索Button2 must then show 渡辺七郎, and saving with 変更 leaves 00761 as 渡辺六郎
                       ' and 00762 as 渡辺七郎.
                       Find(Of Button)(form, "検索Button2").PerformClick()
                       Pump()
                       Assert.Equal("渡辺七郎", Find(Of TextBox)(form, "貸主名TextBox").Text)
                       Click(form, "変更Button", DialogResult.OK)
                       Assert.Equal("渡辺六郎", LandlordName("00761"))
                       Assert.Equal("渡辺七郎", LandlordName("00762"))

                       Using dialogs As New Dialogs(DialogResult.OK)
                           ' Nothing in these tests inserts 00769, so the search must report it as
                           ' 登録されていません, and the form keeps showing 渡辺七郎.
                           Search(form, "00769")
                           Assert.Contains(dialogs.Shown, Function(t) t.Contains("00769") AndAlso t.Contains("登録されていません"))
                       End Using
                       Assert.Equal("渡辺七郎", Find(Of TextBox)(form, "貸主名TextBox").Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Branch codes repeat from bank to bank: the branch shown is the one of the landlord's own
    ''' bank, whether the next landlord changes the bank or only the branch.
    ''' </summary>
    <Fact>
    Public Sub The_branch_shown_belongs_to_the_landlords_bank()
        EnsureDatabase()
        Banks()
        ' The searches go from 00771 to 00774 with only the branch changed, from 00774 to 00772
        ' with only the bank changed, and back to 00771 with both changed.
        Landlord("00771", "小林八郎", Nothing, "0705", "001")
        Landlord("00772", "小林九郎", Nothing, "0709", "002")
        Landlord("00774", "小林十郎", Nothing, "0705", "002")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00771")
                       Assert.Equal("南本店", Find(Of TextBox)(form, "支店名TextBox").Text)
                       Search(form, "00774")
                       Assert.Equal("南駅前", Find(Of TextBox)(form, "支店名TextBox").Text)
                       Search(form, "00772")
                       Assert.Equal("北銀行", Find(Of TextBox)(form, "銀行名TextBox").Text)
                       Assert.Equal("北港", Find(Of TextBox)(form, "支店名TextBox").Text)
                       Search(form, "00771")
                       Assert.Equal("南銀行", Find(Of TextBox)(form, "銀行名TextBox").Text)
                       Assert.Equal("南本店", Find(Of TextBox)(form, "支店名TextBox").Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' In the list, a click on a landlord's text only chooses him; only 送信 drafts a mail.
    ''' </summary>
    <Fact>
    Public Sub Choosing_a_landlord_in_the_list_drafts_no_mail()
        EnsureDatabase()
        Landlord("00781", "加藤十郎", "kato@example.jp")
        OnUiThread(Sub()
                       Dim list As New 貸主一覧表()
                       list.Show()
                       Pump()
                       ChooseRow(list, "00781")
                       Dim grid = Find(Of DataGridView)(list, "T貸主DataGridView")
                       ' Column 1 is clicked, not the button column, and no logged line may
                       ' mention Outlook.
                       Dim mailed = Logged(Sub() Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(1, grid.CurrentRow.Index)))
                       Assert.DoesNotContain(mailed, Function(l) l.Contains("Outlook"))
                   End Sub)
    End Sub

    ''' <summary>
    ''' A bank code typed into the bank box shows that bank's name, its branch of the landlord's
    ''' branch code and its branches, for one bank and then another.
    ''' </summary>
    <Fact>
    Public Sub A_typed_bank_code_shows_the_banks_name_and_branches()
        EnsureDatabase()
        Banks()
        Landlord("00791", "中村一郎", Nothing, "0705", "002")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00791")
                       Dim bank = Find(Of ComboBox)(form, "銀行コードComboBox")
                       ' Each case gives the typed code, the expected bank name, the name of that
                       ' bank's branch 002 and its branch names in ordinal order: 0709 has only
                       ' 北港, and 0705 has 南本店 and 南駅前.
                       For Each typed In {({"0709", "北銀行", "北港", "北港"}), ({"0705", "南銀行", "南駅前", "南本店 南駅前"})}
                           ' The code goes into the box's own text field, as a key press puts it.
                           GetType(ComboBox).GetField("textbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(bank).Text = typed(0)
                           Pump(50)
                           Assert.Equal(typed(1), Find(Of TextBox)(form, "銀行名TextBox").Text)
                           Assert.Equal(typed(2), Find(Of TextBox)(form, "支店名TextBox").Text)
                           ' The branches are read from the form's Q支店抽出BindingSource, using the
                           ' sStnName2 column that holds the long names such as 南駅前.
                           Dim branches = CType(P(form, "Q支店抽出BindingSource"), BindingSource).Cast(Of DataRowView)().Select(Function(r) CStr(r("sStnName2")))
                           Assert.Equal(typed(3), String.Join(" ", branches.OrderBy(Function(b) b, StringComparer.Ordinal)))
                       Next
                   End Sub)
    End Sub

    ''' <summary>
    ''' On a new landlord, a branch code typed into the branch box shows the bank's branch of that
    ''' code at once, and still after the save, though another bank's branch of that code comes first
    ''' in the list; the drop-down draws its codes.
    ''' </summary>
    <Fact>
    Public Sub A_typed_branch_code_shows_the_banks_branch_before_and_after_the_save()
        EnsureDatabase()
        Banks()
        Landlord("00793", "中村三郎")
        OnUiThread(Sub()
                       Dim form = OpenLandlord("00793")
                       ' 新規登録 with Yes starts a new landlord; his code is kept so the saved row
                       ' can be read back.
                       Click(form, "新規登録Button", DialogResult.Yes)
                       Dim code = Find(Of ComboBox)(form, "貸主コードComboBox").Text
                       Dim name = Find(Of TextBox)(form, "支店名TextBox")
                       ' Bank 0705 is typed before branch 002; Banks inserts 0709's branch 002
                       ' first, yet 南駅前 must show.
                       For Each typed In {({"銀行コードComboBox", "0705"}), ({"支店コードComboBox", "002"})}
                           Find(Of ComboBox)(form, typed(0)).Select()
                           GetType(ComboBox).GetField("textbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Find(Of ComboBox)(form, typed(0))).Text = typed(1)
                           ' as a key typed into the box: its KeyUp follows the text
                           Raise(Find(Of ComboBox)(form, typed(0)), "OnKeyUp", New KeyEventArgs(Keys.D2))
                           Pump(50)
                       Next
                       Assert.Equal("南駅前", name.Text)
                       Find(Of TextBox)(form, "貸主名TextBox").Select()
                       Click(form, "変更Button", DialogResult.OK)
                       ' The stored branch code must be 002, and the name box must still show 南駅前
                       ' after the save.
                       Assert.Equal("002", Sql("SELECT 貸主銀行支店コード FROM T貸主 WHERE 貸主コード = @p0", code).Rows(0)(0))
                       Assert.Equal("南駅前", name.Text)
                       Dim branch = Find(Of ComboBox)(form, "支店コードComboBox")
                       ' Item 0 is drawn in black on a white 100 by 20 bitmap; i runs over all
                       ' 2000 pixels, with i Mod 100 as x and i \ 100 as y from 0 to 19, and any
                       ' red value under 128 shows something was drawn.
                       Using picture As New Drawing.Bitmap(100, 20), g = Drawing.Graphics.FromImage(picture)
                           g.Clear(Drawing.Color.White)
                           Raise(branch, "OnDrawItem", New DrawItemEventArgs(g, branch.Font, New Drawing.Rectangle(0, 0, 100, 20), 0, DrawItemState.None, Drawing.Color.Black, Drawing.Color.White))
                           Assert.Contains(Enumerable.Range(0, 2000), Function(i) picture.GetPixel(i Mod 100, i \ 100).R < 128)
                       End Using
                   End Sub)
    End Sub

    ''' <summary>
    ''' 貸主一覧表's 貸主情報 opens 貸主情報 on the first landlord with his properties and bank shown.
    ''' </summary>
    <Fact>
    Public Sub The_list_opens_the_landlord_screen_on_the_first_landlords_properties_and_bank()
        EnsureDatabase()
        Banks()
        Landlord("00792", "中村二郎")
        ' The landlord read first, whoever he is, is given the bank and a property.
        Dim first = CStr(Sql("SELECT * FROM T貸主").Rows(0)("貸主コード"))
        ' That landlord gets bank 0709 and branch 002, so 北銀行 and 北港 are expected rather than 南駅前.
        Sql("UPDATE T貸主 SET 貸主銀行コード = '0709', 貸主銀行支店コード = '002' WHERE 貸主コード = @p0", first)
        Sql("DELETE FROM T物件情報 WHERE 物件コード = '00792'")
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 指定場所, 貸主コード, 入居有無) VALUES ('00792', 'コーポ一番', '201号室', @p0, N'無')", first)
        ' The property codes are read and sorted before the form opens, and the grid's codes are
        ' sorted the same way, so row order does not matter.
        Dim properties = Sql("SELECT 物件コード FROM T物件情報 WHERE 貸主コード = @p0", first).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).OrderBy(Function(c) c).ToArray()
        OnUiThread(Sub()
                       Dim list As New 貸主一覧表()
                       list.Show()
                       Pump()
                       Dim failure As Exception = Nothing
                       ' The form is looked for as a modal one, so the checks run in timer ticks
                       ' every 300 ms, which keep arriving while PerformClick waits on the modal
                       ' form.
                       Dim timer As New System.Windows.Forms.Timer With {.Interval = 300}
                       AddHandler timer.Tick, Sub()
                                                  Dim form = Application.OpenForms.OfType(Of 貸主情報)().FirstOrDefault(Function(f) f.Modal)
                                                  If form Is Nothing Then Return
                                                  ' Stopping the timer first keeps the checks from
                                                  ' running a second time on the same form.
                                                  timer.Stop()
                                                  Try
                                                      Assert.Equal(first, Find(Of ComboBox)(form, "貸主コードComboBox").Text)
                                                      Assert.Equal(properties, Find(Of DataGridView)(form, "貸主抽出DataGridView").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(c) c).ToArray())
                                                      Assert.Equal("北銀行", Find(Of TextBox)(form, "銀行名TextBox").Text)
                                                      Assert.Equal("北港", Find(Of TextBox)(form, "支店名TextBox").Text)
                                                  Catch ex As Exception
                                                      failure = ex
                                                  End Try
                                                  ' Closing the form lets PerformClick return, whether
                                                  ' or not the checks passed.
                                                  form.Close()
                                              End Sub
                       timer.Start()
                       Find(Of Button)(list, "貸主情報Button").PerformClick()
                       timer.Dispose()
                       ' A failure stored in the tick is thrown here, on the test's own path, so
                       ' the test fails.
                       If failure IsNot Nothing Then Throw failure
                   End Sub)
    End Sub
End Class
