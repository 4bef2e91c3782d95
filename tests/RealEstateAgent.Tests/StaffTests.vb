' Staff: 担当者情報 and its list 担当者一覧表, opened and driven as the program does (the list is made
' with New as 担当者情報's 一覧表 makes it; its 開く and double click open the default 担当者情報).

Public Class StaffTests

    ' Departments, positions and grades the history lines name.
    Private Sub Masters()
        ' Each code is deleted before it is inserted, so Masters can run again on a database that
        ' already holds these rows and still leaves exactly two rows per table under the test
        ' codes.
        Sql("DELETE FROM T部署 WHERE 部署コード IN ('0901', '0902')")
        Sql("DELETE FROM T役職 WHERE 役職コード IN ('91', '92')")
        Sql("DELETE FROM T等級 WHERE 等級コード IN ('91', '92')")
        ' These names are what the latest boxes show; for example, a line with 0902, 92 and 92
        ' reads back as 管理部, 課長 and 二級.
        Sql("INSERT INTO T部署 (部署コード, 部署名) VALUES ('0901', '営業部'), ('0902', '管理部')")
        Sql("INSERT INTO T役職 (役職コード, 役職名) VALUES ('91', '主任'), ('92', '課長')")
        Sql("INSERT INTO T等級 (等級コード, 等級名) VALUES ('91', '三級'), ('92', '二級')")
    End Sub

    ' Two banks share the branch code 002, so a branch of the wrong bank shows.
    Private Sub Banks()
        ' Branches are removed before banks, and both deletes are limited to the two test bank
        ' codes.
        Sql("DELETE FROM SITEN WHERE shGinCode IN ('0905', '0909')")
        Sql("DELETE FROM GINKOU WHERE shGinCode IN ('0905', '0909')")
        Sql("INSERT INTO GINKOU (shGinCode, sGinName1, sGinName2) VALUES ('0905', 'ヒガシ', '東銀行'), ('0909', 'ニシ', '西銀行')")
        ' Bank 0905 has branches 001 and 002 and bank 0909 has only 002, so a 0905 staff member's
        ' bank tab lists two branches and a 0909 one lists one, and 002 alone names two different
        ' branches.
        Sql("INSERT INTO SITEN (shGinCode, shStnCode, sStnName1, sStnName2) VALUES ('0905', '001', 'ホンテン', '東本店'), ('0905', '002', 'エキマエ', '東駅前'), ('0909', '002', 'ミナト', '西港')")
    End Sub

    Private Sub Staff(code As String, name As String, Optional mail As String = Nothing, Optional bank As String = Nothing, Optional branch As String = Nothing)
        Sql("DELETE FROM T担当者履歴 WHERE 担当者コード = @p0", code)
        Sql("DELETE FROM T担当者 WHERE 担当者コード = @p0", code)
        Sql("INSERT INTO T担当者 (担当者コード, 担当者名, 担当者Mail, 担当者銀行コード, 担当者銀行支店コード) VALUES (@p0, @p1, @p2, @p3, @p4)", code, name, mail, bank, branch)
    End Sub

    ''' <summary>
    ''' Adds one line without deleting anything, so Staff must run first for the code, or lines from
    ''' an earlier run stay.
    ''' </summary>
    Private Sub History(code As String, day As Date, department As String, post As String, grade As String)
        Sql("INSERT INTO T担当者履歴 (担当者コード, 年月日, 部署コード, 役職コード, 等級コード) VALUES (@p0, @p1, @p2, @p3, @p4)", code, day, department, post, grade)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no row has the code, so Assert.Null can check a deletion; otherwise it
    ''' returns the stored name as it is.
    ''' </summary>
    Private Function StaffName(code As String) As Object
        Dim rows = Sql("SELECT 担当者名 FROM T担当者 WHERE 担当者コード = @p0", code)
        Return If(rows.Rows.Count = 0, Nothing, rows.Rows(0)(0))
    End Function

    ''' <summary>Opens the list as 担当者情報 does and opens the staff member of the code with its 開く.</summary>
    Private Function OpenStaff(code As String) As 担当者情報
        ' The list is shown and pumped before ChooseRow looks for the code among its rows.
        Dim list As New 担当者一覧表()
        list.Show()
        Pump()
        ' 開く acts on the row made current here; OpenForm then fetches the 担当者情報 it opened, and
        ' NotNull fails the test if nothing was opened.
        ChooseRow(list, code)
        Find(Of Button)(list, "開くButton").PerformClick()
        Pump()
        Dim form = OpenForm(Of 担当者情報)()
        Assert.NotNull(form)
        Return form
    End Function

    Private Sub ChooseRow(list As 担当者一覧表, code As String)
        Dim grid = Find(Of DataGridView)(list, "T担当者DataGridView")
        ' First throws when no row holds the code in its first cell, so the staff row must already
        ' be in the grid; the cell is compared as a string, for example "0912".
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = code)
        ' Moving CurrentCell moves the current row, which is the row the later 開く or double click
        ' uses in these tests.
        grid.CurrentCell = row.Cells(0)
    End Sub

    Private Sub Search(form As 担当者情報, code As String)
        ' Uses 検索Button2; the Searching test presses 検索Button instead, the button it calls the
        ' visible one.
        Find(Of ComboBox)(form, "担当者コードComboBox").Text = code
        Find(Of Button)(form, "検索Button2").PerformClick()
        Pump()
    End Sub

    Private Function Text(form As 担当者情報, name As String) As String
        Return Find(Of TextBox)(form, name).Text
    End Function

    Private Function Latest(form As 担当者情報) As String()
        ' The order is department, position, grade, the same order as every expected array.
        Return {Text(form, "担当者部署最新TextBox"), Text(form, "担当者役職最新TextBox"), Text(form, "担当者等級最新TextBox")}
    End Function

    Private Function NavigatorItem(form As 担当者情報, name As String) As ToolStripItem
        ' The items collection is indexed by item name, and a name it does not hold gives Nothing,
        ' so a wrong name fails at the PerformClick.
        Return Find(Of BindingNavigator)(form, "T担当者BindingNavigator").Items(name)
    End Function

    Private Function MenuItem(form As 担当者情報, name As String) As ToolStripMenuItem
        ' The move items sit in the drop-down of データDToolStripMenuItem on the navigator, not on
        ' the navigator itself, so the item is cast before its DropDownItems are read.
        Return CType(CType(NavigatorItem(form, "データDToolStripMenuItem"), ToolStripMenuItem).DropDownItems(name), ToolStripMenuItem)
    End Function

    ''' <summary>The code of the staff row after the given one, in the order the form holds them.</summary>
    Private Function NextCode(form As 担当者情報, code As String) As String
        ' Codes are read in the grid's row order, the same order the navigator moves through in
        ' these tests.
        Dim codes = Find(Of DataGridView)(form, "T担当者DataGridView").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
        ' With codes {"0921", "0922"} and "0921", IndexOf gives 0 and the result is "0922"; if the
        ' code is the last row, the index runs past the end and throws.
        Return codes(codes.IndexOf(code) + 1)
    End Function

    <Fact>
    Public Sub Job1_a_staff_member_found_by_code_shows_with_his_department_position_grade_and_history()
        ' 0912 is opened first, so the search has to replace a staff member already on screen with
        ' 0911.
        EnsureDatabase()
        Masters()
        Staff("0911", "田中一郎", "tanaka@example.jp")
        Staff("0912", "田中二郎")
        ' The 2023 line is the later one, so the latest boxes must show 0902/92/92, that is 管理部,
        ' 課長 and 二級, and not the 2020 values.
        History("0911", #4/1/2020#, "0901", "91", "91")
        History("0911", #4/1/2023#, "0902", "92", "92")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0912")
                       Search(form, "0911")
                       Assert.Equal("田中一郎", Text(form, "担当者名TextBox"))
                       Assert.Equal({"管理部", "課長", "二級"}, Latest(form))
                       Dim history = Find(Of DataGridView)(form, "担当者抽出DataGridView")
                       Assert.True(history.Visible)
                       ' Both lines of 0911 are in the history grid, not only the latest one.
                       Assert.Equal(2, history.Rows.Count)
                       Assert.Equal("検索しました。", Find(Of Label)(form, "キャプションLabel").Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job2_save_register_a_history_line_and_move_through_the_records()
        EnsureDatabase()
        Masters()
        Staff("0921", "中村一郎")
        Staff("0922", "中村二郎")
        History("0922", #4/1/2022#, "0901", "91", "91")
        OnUiThread(Sub()
                       ' The name is edited with the focus in its box, then 保存 is clicked while
                       ' tab 2 is shown instead of the tab the box is on.
                       Dim form = OpenStaff("0921")
                       Dim name = Find(Of TextBox)(form, "担当者名TextBox")
                       name.Select()
                       name.Text = "中村一郎（変更）"
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 2
                       Using dialogs As New Dialogs(DialogResult.OK)
                           Find(Of Button)(form, "保存Button").PerformClick()
                           Assert.Contains(dialogs.Shown, Function(t) t.Contains("保存しました"))
                       End Using
                       ' The name is read back from T担当者, so this checks the stored row and not
                       ' only the text box.
                       Assert.Equal("中村一郎（変更）", StaffName("0921"))

                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 0
                       name.Select()
                       name.Text = "中村一郎（再変更）"
                       ' Mono's Validate does nothing, so the box is left as a user leaves it.
                       Find(Of TextBox)(form, "担当者フリガナTextBox").Select()
                       Using dialogs As New Dialogs(DialogResult.OK)
                           ' The second edit is saved through the navigator's save item instead of
                           ' 保存Button, and is checked the same way.
                           NavigatorItem(form, "BindingNavigatorSaveItem").PerformClick()
                       End Using
                       Assert.Equal("中村一郎（再変更）", StaffName("0921"))

                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 2
                       ' The history fields are filled by hand: 2024/04/01, staff 0921, department
                       ' 0901, position 92 and grade 91.
                       Find(Of TextBox)(form, "年月日TextBox").Text = "2024/04/01"
                       Find(Of TextBox)(form, "担当者コードTextBox").Text = "0921"
                       Find(Of TextBox)(form, "部署コードTextBox").Text = "0901"
                       Find(Of TextBox)(form, "役職コードTextBox").Text = "92"
                       Find(Of TextBox)(form, "等級コードTextBox").Text = "91"
                       ' Dialogs is given Yes and then OK for the dialogs that 履歴登録 shows.
                       Using dialogs As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           Find(Of Button)(form, "履歴登録Button").PerformClick()
                       End Using
                       Dim lines = Sql("SELECT 部署コード, 役職コード, 等級コード, 年月日 FROM T担当者履歴 WHERE 担当者コード = '0921'")
                       ' Staff cleared 0921's lines, so exactly one line exists; its codes
                       ' 0901/92/91 show as 営業部, 課長 and 三級 in the latest boxes right after it is
                       ' registered.
                       Assert.Equal(1, lines.Rows.Count)
                       Assert.Equal({"0901", "92", "91"}, {lines.Rows(0)(0), lines.Rows(0)(1), lines.Rows(0)(2)})
                       Assert.Equal(#4/1/2024#, CDate(lines.Rows(0)(3)))
                       Assert.Equal({"営業部", "課長", "三級"}, Latest(form))

                       ' The next code is read from the grid before the move, so the check holds
                       ' whatever other staff rows the database holds.
                       Dim following = NextCode(form, "0921")
                       MenuItem(form, "MoveNextMenuItem").PerformClick()
                       Pump()
                       Assert.Equal(following, Find(Of ComboBox)(form, "担当者コードComboBox").Text)
                       MenuItem(form, "MovePrevMenuItem").PerformClick()
                       Pump()
                       Assert.Equal("0921", Find(Of ComboBox)(form, "担当者コードComboBox").Text)
                       ' Coming back to 0921 shows his own latest values again, not those of the
                       ' row just visited.
                       Assert.Equal({"営業部", "課長", "三級"}, Latest(form))
                       MenuItem(form, "MoveFirstMenuItem").PerformClick()
                       Pump()
                       ' After MoveFirst the code box holds the code in the grid's first row.
                       Assert.Equal(Find(Of DataGridView)(form, "T担当者DataGridView").Rows(0).Cells(0).Value, Find(Of ComboBox)(form, "担当者コードComboBox").Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job3_a_date_chosen_on_the_calendar_is_the_date_of_the_history_line()
        EnsureDatabase()
        Masters()
        Staff("0931", "小川一郎")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0931")
                       ' Tab 2 holds 年月日TextBox and MonthCalendar1.
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 2
                       Dim calendar = Find(Of MonthCalendar)(form, "MonthCalendar1")
                       calendar.Visible = True
                       ' SetDate only changes the calendar's date; DateSelected is raised
                       ' separately through OnDateSelected, with the same day as start and end, as
                       ' a user's click would give.
                       calendar.SetDate(#3/15/2024#)
                       Raise(calendar, "OnDateSelected", New DateRangeEventArgs(#3/15/2024#, #3/15/2024#))
                       ' The selection hides the calendar and writes the date into 年月日TextBox as
                       ' CStr gives it in the current culture.
                       Assert.False(calendar.Visible)
                       Assert.Equal(CStr(#3/15/2024#), Text(form, "年月日TextBox"))

                       ' Only the code and the department are filled; position and grade are left
                       ' as the form holds them.
                       Find(Of TextBox)(form, "担当者コードTextBox").Text = "0931"
                       Find(Of TextBox)(form, "部署コードTextBox").Text = "0902"
                       Using dialogs As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           Find(Of Button)(form, "履歴登録Button").PerformClick()
                       End Using
                       ' The stored 年月日 is the day picked on the calendar, and the new line at
                       ' once becomes the latest, 0902 showing as 管理部.
                       Assert.Equal(#3/15/2024#, CDate(Sql("SELECT 年月日 FROM T担当者履歴 WHERE 担当者コード = '0931'").Rows(0)(0)))
                       Assert.Equal("管理部", Text(form, "担当者部署最新TextBox"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job4_the_bank_tab_shows_his_bank_its_branches_and_his_branch()
        EnsureDatabase()
        Banks()
        ' Both staff members have branch 002, but at different banks, so the branch shown must be
        ' matched by bank as well as by code.
        Staff("0941", "森一郎", Nothing, "0905", "002")
        Staff("0942", "森二郎", Nothing, "0909", "002")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0941")
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 1
                       Pump()
                       Dim banks = Find(Of DataGridView)(form, "GINKOUコンボボックスDataGridView")
                       ' The bank grid lists bank 0905 among its rows.
                       Assert.Contains(banks.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(0).Value) = "0905")
                       Dim branches = Find(Of DataGridView)(form, "支店抽出DataGridView")
                       ' Only 0905's branches are listed, 001 and 002, sorted here because the
                       ' grid's order is not checked.
                       Assert.Equal({"001", "002"}, branches.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(c) c).ToArray())
                       ' The current branch row is his own, 002.
                       Assert.Equal("002", CStr(branches.CurrentRow.Cells(0).Value))
                       ' For 0905/002 the boxes show 東銀行 and 東駅前, never 西港, the 002 of 0909.
                       Assert.Equal({"0905", "東銀行", "002", "東駅前"}, {Text(form, "銀行コードTextBox"), Text(form, "銀行名TextBox2"), Text(form, "銀行支店コードTextBox"), Text(form, "銀行支店名TextBox2")})

                       ' 戻るButton2 returns to tab 0 instead of closing the form.
                       Find(Of Button)(form, "戻るButton2").PerformClick()
                       Assert.Equal(0, Find(Of TabControl)(form, "タブインデックス").SelectedIndex)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job5_the_list_opens_its_chosen_one_by_button_and_double_click_and_prints()
        EnsureDatabase()
        Staff("0951", "松本一郎")
        Staff("0952", "松本二郎")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0951")
                       Assert.Equal("松本一郎", Text(form, "担当者名TextBox"))
                       Find(Of Button)(form, "一覧表Button").PerformClick()
                       Pump()
                       ' Last takes the list this click opened, because the list OpenStaff made
                       ' may still be open.
                       Dim list = Application.OpenForms.OfType(Of 担当者一覧表)().Last()
                       Assert.True(list.Visible)
                       Dim grid = Find(Of DataGridView)(list, "T担当者DataGridView")
                       ChooseRow(list, "0952")
                       ' A double click on the chosen 0952 row makes the open 担当者情報 show 松本二郎, the
                       ' same as 開く would.
                       Raise(grid, "OnDoubleClick", EventArgs.Empty)
                       Pump()
                       Assert.Equal("松本二郎", Text(OpenForm(Of 担当者情報)(), "担当者名TextBox"))

                       ' Logged collects the log lines written while the click runs; the report
                       ' line ends with Access, OpenReport, R担当者一覧表 and acViewPreview, separated
                       ' by tabs.
                       Dim printed = Logged(Sub() Find(Of Button)(list, "印刷Button").PerformClick())
                       Assert.Contains(printed, Function(l) l.EndsWith("Access" & vbTab & "OpenReport" & vbTab & "R担当者一覧表" & vbTab & "acViewPreview"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job6_mail_links_and_today()
        EnsureDatabase()
        Staff("0961", "石井一郎", "ishii@example.jp")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0961")
                       ' The mail line must hold Outlook, Display and the address followed by a
                       ' tab, and the staff name somewhere in the line.
                       Dim mailed = Logged(Sub() Find(Of Button)(form, "送信Button").PerformClick())
                       Assert.Contains(mailed, Function(l) l.Contains("Outlook" & vbTab & "Display" & vbTab & "ishii@example.jp" & vbTab) AndAlso l.Contains("石井一郎"))

                       ' Under Debian's Mono, Process.Start of a web address fails before the shell is
                       ' reached; either way the link must have asked Process.Start for it.
                       For Each name In {"市外局番LinkLabel", "銀行一覧LinkLabel"}
                           Dim link = Find(Of LinkLabel)(form, name)
                           Dim failure As Exception = Nothing
                           ' Raise reports a handler's exception wrapped in
                           ' TargetInvocationException, so its InnerException is kept and checked
                           ' below.
                           Dim opened = Logged(Sub()
                                                   Try
                                                       Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                                                   Catch ex As TargetInvocationException
                                                       failure = ex.InnerException
                                                   End Try
                                               End Sub)
                           ' With no failure, the log must show an http address; with one, it must
                           ' be a Win32Exception thrown from inside Process.Start.
                           If failure Is Nothing Then
                               Assert.Contains(opened, Function(l) l.Contains("http"))
                           Else
                               Assert.IsType(Of ComponentModel.Win32Exception)(failure)
                               Assert.Contains("Process.Start", failure.StackTrace)
                           End If
                       Next

                       ' The today boxes are read only after Pump(500).
                       Pump(500)
                       ' The date must read in yyyy/MM/dd form, and the weekday as the full
                       ' Japanese name that ja-JP gives for dddd, such as 月曜日.
                       Assert.Equal(Format(Today, "yyyy/MM/dd"), Text(form, "本日日付TextBox"))
                       Assert.Equal(Today.ToString("dddd", Globalization.CultureInfo.GetCultureInfo("ja-JP")), Text(form, "本日曜日TextBox"))
                   End Sub)
    End Sub

    ''' <summary>
    ''' The department, position and grade shown are those of his latest line by date, also when an
    ''' older line is registered after it; the next staff member shown by the navigator or a second
    ''' opening of the same one shows his own, never the ones of the staff member before.
    ''' </summary>
    <Fact>
    Public Sub The_latest_line_shown_is_his_own_and_by_date()
        EnsureDatabase()
        Masters()
        Staff("0971", "山口一郎")
        Staff("0972", "山口二郎")
        ' The only line to start with is dated 2023 and shows 管理部, 課長 and 二級.
        History("0971", #4/1/2023#, "0902", "92", "92")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0971")
                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 2
                       ' A 2019 line is registered after the 2023 one, so the latest boxes must go
                       ' by date and not by the order of registration.
                       Find(Of TextBox)(form, "年月日TextBox").Text = "2019/04/01"
                       Find(Of TextBox)(form, "担当者コードTextBox").Text = "0971"
                       Find(Of TextBox)(form, "部署コードTextBox").Text = "0901"
                       Find(Of TextBox)(form, "役職コードTextBox").Text = "91"
                       Find(Of TextBox)(form, "等級コードTextBox").Text = "91"
                       Using dialogs As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           Find(Of Button)(form, "履歴登録Button").PerformClick()
                       End Using
                       ' Both lines exist, counted through their 明細コード.
                       Assert.Equal(2, Sql("SELECT 明細コード FROM T担当者履歴 WHERE 担当者コード = '0971'").Rows.Count)
                       Assert.Equal({"管理部", "課長", "二級"}, Latest(form))

                       ' 0972 has no history: nothing of 0971 may stay in the boxes.
                       Dim following = NextCode(form, "0971")
                       ' The navigator's own move-next item is used here instead of the data menu.
                       NavigatorItem(form, "BindingNavigatorMoveNextItem").PerformClick()
                       Pump()
                       Assert.Equal(following, Find(Of ComboBox)(form, "担当者コードComboBox").Text)
                       ' Empty boxes are checked only when 0972 is the next row; another staff
                       ' member between them may have history of his own.
                       If following = "0972" Then Assert.Equal({"", "", ""}, Latest(form))
                       NavigatorItem(form, "BindingNavigatorMovePreviousItem").PerformClick()
                       Pump()
                       Assert.Equal("0971", Find(Of ComboBox)(form, "担当者コードComboBox").Text)
                       ' Back on 0971, his 2023 values come back.
                       Assert.Equal({"管理部", "課長", "二級"}, Latest(form))

                       ' Opened again for the same code, as 物件情報 and the list do after clearing the boxes.
                       For Each box In {"担当者部署最新TextBox", "担当者役職最新TextBox", "担当者等級最新TextBox"}
                           ' The boxes are cleared first, so the check below proves the search
                           ' fills them again instead of leaving old text in place.
                           Find(Of TextBox)(form, box).Text = ""
                       Next
                       Search(form, "0971")
                       Assert.Equal({"管理部", "課長", "二級"}, Latest(form))
                   End Sub)
    End Sub

    ''' <summary>
    ''' A code typed over the shown staff member's code and looked up with the visible 検索 is a search,
    ''' not a change of his code, also when the focus moves on: saving afterwards keeps both as they
    ''' were. An unknown code is reported and the shown one stays.
    ''' </summary>
    <Fact>
    Public Sub Searching_leaves_the_shown_staff_member_as_he_was()
        EnsureDatabase()
        Staff("0981", "斎藤一郎")
        Staff("0982", "斎藤二郎")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0981")
                       Dim code = Find(Of ComboBox)(form, "担当者コードComboBox")
                       Dim search = Find(Of Button)(form, "検索Button")
                       ' 0982 exists and 0989 does not, so the first pass moves to 0982 and the
                       ' second must report 0989 and leave 0982 on screen.
                       For Each typed In {"0982", "0989"}
                           code.Select()
                           code.Text = typed
                           ' A click moves the focus to the button before it clicks; then the user goes on.
                           search.Select()
                           Using dialogs As New Dialogs(DialogResult.OK)
                               search.PerformClick()
                               Pump()
                               ' The message for an unknown code names the code and says
                               ' 登録されていません.
                               If typed = "0989" Then Assert.Contains(dialogs.Shown, Function(t) t.Contains("0989") AndAlso t.Contains("登録されていません"))
                           End Using
                           ' The focus leaves for the name box after each search, as a user moves
                           ' on.
                           Find(Of TextBox)(form, "担当者名TextBox").Select()
                       Next
                       ' After both searches the screen still shows 0982 and 斎藤二郎, so the unknown
                       ' code left the shown member as he was.
                       Assert.Equal({"0982", "斎藤二郎"}, {code.Text, Text(form, "担当者名TextBox")})
                       Using dialogs As New Dialogs(DialogResult.OK)
                           ' 変更 after the searches must store nothing under the typed codes: both
                           ' names stay on their own codes.
                           Find(Of Button)(form, "変更Button").PerformClick()
                       End Using
                       Assert.Equal("斎藤一郎", StaffName("0981"))
                       Assert.Equal("斎藤二郎", StaffName("0982"))
                   End Sub)
    End Sub

    ''' <summary>
    ''' The screen's visible buttons: 新規登録 under the code after the last one, 変更 saves, the four
    ''' moves, 削除 after confirmation, the links open the masters, the date box shows its calendar,
    ''' 戻る closes.
    ''' </summary>
    <Fact>
    Public Sub Job7_the_visible_buttons_add_move_delete_open_the_masters_and_close()
        EnsureDatabase()
        Staff("0994", "清水一郎")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0994")
                       Dim code = Find(Of ComboBox)(form, "担当者コードComboBox")
                       ' The expected new code is the highest code plus one in four digits; with
                       ' 0994 the highest, it is "0995".
                       Dim [next] = (CInt(Sql("SELECT MAX(担当者コード) FROM T担当者").Rows(0)(0)) + 1).ToString("D4")
                       ' 新規登録 is answered Yes once and must put the next code in the code box.
                       Using dialogs As New Dialogs(DialogResult.Yes)
                           Find(Of Button)(form, "新規登録Button").PerformClick()
                       End Using
                       Assert.Equal([next], code.Text)
                       Dim name = Find(Of TextBox)(form, "担当者名TextBox")
                       name.Select()
                       name.Text = "清水二郎"
                       ' Moving the focus to フリガナ takes it out of the name box before 変更 is
                       ' clicked.
                       Find(Of TextBox)(form, "担当者フリガナTextBox").Select()
                       Using dialogs As New Dialogs(DialogResult.OK)
                           Find(Of Button)(form, "変更Button").PerformClick()
                       End Using
                       Assert.Equal("清水二郎", StaffName([next]))

                       ' P reads the form's T担当者BindingSource, and the codes are listed in its
                       ' order.
                       Dim codes = CType(P(form, "T担当者BindingSource"), BindingSource).Cast(Of DataRowView)().Select(Function(r) CStr(r("担当者コード"))).ToList()
                       Dim moves = {"最初へ", "次へ", "最後へ", "前へ"}
                       ' Each expected code follows from one move: first gives codes(0), next
                       ' codes(1), last the final code and previous the one before it; 0994 and
                       ' the new row make at least two codes.
                       Dim expected = {codes(0), codes(1), codes.Last(), codes(codes.Count - 2)}
                       For i = 0 To 3
                           Find(Of Button)(form, moves(i) & "Button").PerformClick()
                           Assert.Equal(expected(i), code.Text)
                       Next

                       ' The new row is shown again before it is deleted, with Yes and then OK
                       ' given to Dialogs.
                       Search(form, [next])
                       Using dialogs As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           Find(Of Button)(form, "削除Button").PerformClick()
                           Assert.Contains(dialogs.Shown, Function(t) t.Contains("削除しました"))
                       End Using
                       Assert.Null(StaffName([next]))

                       ' Each link click opens one master form, so three such forms are open
                       ' afterwards.
                       For Each link In {"部署情報", "役職情報", "等級情報"}
                           Dim label = Find(Of LinkLabel)(form, link & "LinkLabel")
                           Raise(label, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(label.Links(0)))
                       Next
                       Assert.Equal(3, Application.OpenForms.Cast(Of Form)().Count(Function(f) TypeOf f Is 部署情報 OrElse TypeOf f Is 役職情報 OrElse TypeOf f Is 等級情報))

                       Find(Of TabControl)(form, "タブインデックス").SelectedIndex = 2
                       ' Focusing 年月日TextBox on tab 2 must show the calendar.
                       Find(Of TextBox)(form, "年月日TextBox").Select()
                       Assert.True(Find(Of MonthCalendar)(form, "MonthCalendar1").Visible)
                       ' 戻るButton closes the form and disposes it.
                       Find(Of Button)(form, "戻るButton").PerformClick()
                       Pump()
                       Assert.True(form.IsDisposed)
                   End Sub)
    End Sub

    ''' <summary>
    ''' Branch codes repeat from bank to bank: the branch chosen on the bank tab is the one of his own
    ''' bank, also for the next staff member with the same branch code at another bank.
    ''' </summary>
    <Fact>
    Public Sub The_branch_chosen_belongs_to_his_bank()
        EnsureDatabase()
        Banks()
        Staff("0991", "藤田一郎", Nothing, "0905", "002")
        Staff("0992", "藤田二郎", Nothing, "0909", "002")
        OnUiThread(Sub()
                       ' 0992 is opened first: bank 0909 has one branch, so the grid has one row
                       ' and the branch shows as 西港.
                       Dim form = OpenStaff("0992")
                       Assert.Equal({"0909", "西銀行", "002", "西港"}, {Text(form, "銀行コードTextBox"), Text(form, "銀行名TextBox2"), Text(form, "銀行支店コードTextBox"), Text(form, "銀行支店名TextBox2")})
                       Assert.Equal(1, Find(Of DataGridView)(form, "支店抽出DataGridView").Rows.Count)
                       ' Moving on to 0991 must switch to 東駅前 and 0905's two branches, not keep
                       ' the 002 row of 0909.
                       Search(form, "0991")
                       Assert.Equal("東駅前", Text(form, "銀行支店名TextBox2"))
                       Assert.Equal(2, Find(Of DataGridView)(form, "支店抽出DataGridView").Rows.Count)
                   End Sub)
    End Sub

    ''' <summary>
    ''' In the list, a click on a staff member's text only chooses him; only 送信 drafts a mail.
    ''' </summary>
    <Fact>
    Public Sub Choosing_a_staff_member_in_the_list_drafts_no_mail()
        EnsureDatabase()
        Staff("0993", "藤田三郎", "fujita@example.jp")
        Staff("0994", "宛先無し")
        OnUiThread(Sub()
                       Dim list As New 担当者一覧表()
                       list.Show()
                       Pump()
                       ChooseRow(list, "0993")
                       Dim grid = Find(Of DataGridView)(list, "T担当者DataGridView")
                       ' Column 1 is a plain text cell; clicking its content must log no Outlook
                       ' line.
                       Dim mailed = Logged(Sub() Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(1, grid.CurrentRow.Index)))
                       Assert.DoesNotContain(mailed, Function(l) l.Contains("Outlook"))
                       ' Single throws unless the grid has exactly one button column, the one used
                       ' to send.
                       Dim send = grid.Columns.OfType(Of DataGridViewButtonColumn)().Single()
                       mailed = Logged(Sub() Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(send.Index, grid.CurrentRow.Index)))
                       Assert.Contains(mailed, Function(l) l.Contains("Outlook" & vbTab & "Display" & vbTab & "fujita@example.jp" & vbTab) AndAlso l.Contains("藤田三郎"))
                       ' A staff member with no address gets a draft with none, not the one drafted before.
                       ChooseRow(list, "0994")
                       mailed = Logged(Sub() Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(send.Index, grid.CurrentRow.Index)))
                       ' With no address, Display is followed at once by a second tab, and the
                       ' name is 宛先無し's, so no earlier address carries over.
                       Assert.Contains(mailed, Function(l) l.Contains("Outlook" & vbTab & "Display" & vbTab & vbTab) AndAlso l.Contains("宛先無し"))
                   End Sub)
    End Sub

    ''' <summary>
    ''' 入力日 left empty after it has had the focus is saved as no date (Mono would write 0001/01/01 and the
    ''' save would end the program).
    ''' </summary>
    <Fact>
    Public Sub An_empty_入力日_that_had_the_focus_is_saved_as_no_date()
        EnsureDatabase()
        Staff("0995", "岡田一郎")
        OnUiThread(Sub()
                       Dim form = OpenStaff("0995")
                       ' The 入力日 box gets the focus and loses it while still empty, before 変更 is
                       ' clicked.
                       Find(Of TextBox)(form, "入力日TextBox").Select()
                       Find(Of TextBox)(form, "担当者名TextBox").Select()
                       Using dialogs As New Dialogs(DialogResult.OK)
                           Find(Of Button)(form, "変更Button").PerformClick()
                           Assert.Contains(dialogs.Shown, Function(t) t.Contains("保存しました"))
                       End Using
                   End Sub)
        ' Read after the UI work is done: the stored 入力日 is DBNull, not a date.
        Assert.Equal(DBNull.Value, Sql("SELECT 入力日 FROM T担当者 WHERE 担当者コード = '0995'").Rows(0)(0))
    End Sub
End Class
