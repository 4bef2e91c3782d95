' The company profile 会社情報 and the screens it opens (全テーブルデータ一括削除, 一括エクスポート, 市区町村情報),
' opened as the program opens them (臨時メニュー → 会社情報Button) and driven through their controls; results
' are read back from the test database, the exported file and the host stand-ins' log.

Public Class CompanyTests

    ''' <summary>
    ''' The password the configuration is given before each test; the password-dialog tests type it,
    ''' variants of it or something else.
    ''' </summary>
    Private Const Password As String = "tcq37mlch3027"

    ''' <summary>
    ''' Makes the profile one row as the form saves it (its date pickers always hold a date), with the program's
    ''' connection string typed in.
    ''' </summary>
    Private Shared Sub SetProfile(name As String, Optional fullScreen As Boolean = False)
        EnsureDatabase()
        SetSetting("パスワード", Password)
        ' Deleting first leaves exactly one row, which Profile requires.
        Sql("DELETE FROM T会社情報")
        ' The profile's 接続文字列 is set to the same connection string the tests themselves use.
        Sql("INSERT INTO T会社情報 (会社名, 住所１, 主たる事務所の所在地, 銀行名, 登録年月日, 有効期限年月日, 全面表示, 接続文字列) VALUES (@p0, N'千代田区一番町1', N'東京都千代田区一番町1', N'試験銀行', @p1, @p2, @p3, @p4)",
            name, #2020-04-01#, #2025-03-31#, fullScreen, ConnectionString)
    End Sub

    Private Shared Function Profile() As DataRow
        ' Fails unless the table holds exactly one row, so a save that inserted a second profile
        ' instead of updating is caught.
        Dim rows = Sql("SELECT * FROM T会社情報")
        Assert.Equal(1, rows.Rows.Count)
        Return rows.Rows(0)
    End Function

    Private Shared Function OpenCompany() As 会社情報
        ' The screen is opened through the menu's button and then fetched from the open forms, so
        ' whatever that button's handler does before showing it also happens here.
        Dim menu As New 臨時メニュー()
        menu.Show()
        Pump()
        Find(Of Button)(menu, "会社情報Button").PerformClick()
        Pump()
        Dim form = OpenForm(Of 会社情報)()
        Assert.NotNull(form)
        Return form
    End Function

    ''' <summary>Clicks a button as the mouse does: the focus moves to it first, which validates the field left.</summary>
    Private Shared Sub Click(form As Control, button As String)
        Find(Of Button)(form, button).Select()
        Find(Of Button)(form, button).PerformClick()
        Pump(50)
    End Sub

    ''' <summary>Types into a field as the user does: the field takes the focus first.</summary>
    Private Shared Sub Type(form As Control, box As String, text As String)
        Find(Of Control)(form, box).Select()
        Find(Of Control)(form, box).Text = text
    End Sub

    ''' <summary>Presses a key on a form as the user does (ProcessDialogKey sees Enter, Tab and the arrows).</summary>
    Private Shared Sub Press(form As Form, key As Keys)
        ' ProcessDialogKey is protected, so it is called by reflection; this reaches the form's
        ' own handling of Enter and Shift+Enter.
        form.GetType().GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {key})
    End Sub

    ''' <summary>Clicks a button that the designer hides (Visible = False): shown first, as no user can reach it otherwise.</summary>
    Private Shared Sub ClickHidden(form As Control, button As String)
        ' A hidden control cannot take the focus, so it is shown first and Click's Select then
        ' moves the focus and validates as usual.
        Find(Of Button)(form, button).Visible = True
        Click(form, button)
    End Sub

    ''' <summary>Clicks a link as the user does, wherever it sits (a link on a tab page not shown cannot be clicked otherwise).</summary>
    Private Shared Sub ClickLink(link As LinkLabel)
        ' OnLinkClicked is protected; calling it with the label's first link raises LinkClicked
        ' even when the label is not on screen.
        link.GetType().GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Pump(50)
    End Sub

    Private Shared Function HostLogLines() As String()
        Dim file = If(Environment.GetEnvironmentVariable("HOST_STANDINS_LOG"), HostLog)
        Return If(IO.File.Exists(file), IO.File.ReadAllLines(file), New String() {})
    End Function

    Private Shared Function Count(table As String, where As String, ParamArray values() As Object) As Integer
        ' The where text uses @p0, @p1 and so on for the values passed after it.
        Return CInt(Sql($"SELECT COUNT(*) FROM {table} WHERE {where}", values).Rows(0)(0))
    End Function

    ''' <summary>The fields of one CSV line written with every field quoted and inner quotes doubled.</summary>
    Private Shared Function Fields(line As String) As String()
        ' Each match is one quoted field, and the group is its inside with "" turned into ", e.g.
        ' "a","b""c" gives a and b"c; a field that is not quoted is not matched at all.
        Return RegularExpressions.Regex.Matches(line, """((?:[^""]|"""")*)""").Cast(Of RegularExpressions.Match)().
            Select(Function(m) m.Groups(1).Value.Replace("""""", """")).ToArray()
    End Function

    Private Shared Sub AddProperty(code As String, name As String, Optional note As String = Nothing)
        ' Deleting first leaves one row per code when a test runs again; the landlord is always
        ' 00001 and the rent 50000.
        Sql("DELETE FROM T物件情報 WHERE 物件コード = @p0", code)
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 貸主コード, 入居有無, 賃料, 指定場所) VALUES (@p0, @p1, '00001', N'無', 50000, @p2)", code, name, note)
    End Sub

    ''' <summary>Runs work on a database of its own, made from the schema on first use, as a new user's is.</summary>
    Private Shared Sub OnNewDatabase(work As Action)
        EnsureDatabase()
        Dim usual = ConnectionString
        ' The database name 「街の不動産屋さん」SQL is replaced by new- and a 32-digit GUID, so every call
        ' gets a database name not used before.
        SetConnectionString(usual.Replace("「街の不動産屋さん」SQL", "new-" & Guid.NewGuid().ToString("N")))
        Try
            work()
        Finally
            ' Restored in Finally, so a failing test does not leave later tests on the throwaway
            ' database.
            SetConnectionString(usual)
        End Try
    End Sub

    ' ---- 1. the company profile ----

    <Fact>
    Public Sub On_a_new_database_保存_saves_a_profile_that_reopens_with_every_value()
        ' Saving, closing and reopening on an empty database shows the screen can write the first
        ' profile row, not only update an existing one.
        OnNewDatabase(Sub()
                          OnUiThread(Sub()
                                         Dim form = OpenCompany()
                                         Type(form, "会社名TextBox", "新規不動産")
                                         Type(form, "住所１TextBox", "港区芝公園2")
                                         Using New Dialogs()
                                             Click(form, "保存Button")
                                         End Using
                                         form.Close()
                                         form = OpenCompany()
                                         Assert.Equal("新規不動産|港区芝公園2", Find(Of TextBox)(form, "会社名TextBox").Text & "|" & Find(Of TextBox)(form, "住所１TextBox").Text)
                                     End Sub)
                          ' Checked after the UI work, against the row the save wrote.
                          Assert.Equal("新規不動産", Profile()("会社名"))
                      End Sub)
    End Sub

    <Fact>
    Public Sub On_a_new_database_設備登録_saves_items_that_reopen()
        OnNewDatabase(Sub()
                          OnUiThread(Sub()
                                         Dim menu As New 臨時メニュー()
                                         menu.Show()
                                         Click(menu, "設備登録Button")
                                         Dim form As Form = OpenForm(Of 設備登録)()
                                         Find(Of CheckBox)(form, "ロック").Checked = False
                                         Type(form, "Equipment1TextBox", "エアコン")
                                         Type(form, "Equipment30TextBox", "宅配ボックス")
                                         Using New Dialogs()
                                             Click(form, "保存Button")
                                         End Using
                                         ' Leaving through 戻る and reopening from the menu makes
                                         ' the second read come from the database, not from the
                                         ' screen still in memory.
                                         Click(form, "戻るButton")
                                         Click(menu, "設備登録Button")
                                         form = OpenForm(Of 設備登録)()
                                         Assert.Equal("エアコン|宅配ボックス", Find(Of TextBox)(form, "Equipment1TextBox").Text & "|" & Find(Of TextBox)(form, "Equipment30TextBox").Text)
                                     End Sub)
                          ' The first row of T設備項目 must hold item 1 as typed.
                          Assert.Equal("エアコン", Sql("SELECT 設備１ FROM T設備項目").Rows(0)(0))
                      End Sub)
    End Sub

    <Fact>
    Public Sub Profile_opens_filled_and_保存_writes_it()
        SetProfile("試験不動産")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' The profile is shown as SetProfile wrote it before any field is changed.
                       Assert.Equal("試験不動産", Find(Of TextBox)(form, "会社名TextBox").Text)
                       Assert.Equal("千代田区一番町1", Find(Of TextBox)(form, "住所１TextBox").Text)
                       Type(form, "住所１TextBox", "港区芝公園2")
                       Type(form, "電話番号TextBox", "03-1234-5678")
                       Using answers As New Dialogs()
                           Click(form, "保存Button")
                           ' Exactly one message must appear for the save, and it must be the
                           ' saved notice.
                           Assert.Contains("保存しました", answers.Shown.Single())
                       End Using
                   End Sub)
        Assert.Equal("港区芝公園2", Profile()("住所１"))
        Assert.Equal("03-1234-5678", Profile()("電話番号"))
    End Sub

    <Fact>
    Public Sub The_navigators_save_writes_the_profile()
        SetProfile("試験不動産")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       Type(form, "代表者氏名TextBox", "山田太郎")
                       ' Enter leaves the name box through the form's key handling, so its edit is
                       ' committed; a tool-strip button click does not move the focus and would
                       ' not do that.
                       Press(form, Keys.Enter)
                       Using answers As New Dialogs()
                           CType(P(form, "T会社情報BindingNavigatorSaveItem"), ToolStripButton).PerformClick()
                           Pump(50)
                           ' The navigator's save must show exactly one message.
                           Assert.Single(answers.Shown)
                       End Using
                   End Sub)
        Assert.Equal("山田太郎", Profile()("代表者氏名"))
    End Sub

    <Fact>
    Public Sub 全削除_clears_the_fields_after_two_confirmations_and_the_following_保存_writes_them_empty()
        SetProfile("試験不動産")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' Three OKs: two confirmations and one further message, as the count
                       ' asserts.
                       Using answers As New Dialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK)
                           Click(form, "全削除Button")
                           Assert.Equal(3, answers.Shown.Count)
                       End Using
                       For Each box In {"会社名TextBox", "住所１TextBox", "主たる事務所の所在地TextBox", "銀行名TextBox"}
                           Assert.Equal("", Find(Of TextBox)(form, box).Text)
                       Next
                       ' Clearing only blanks the screen; the stored row keeps its values until
                       ' 保存.
                       Assert.Equal("試験不動産", Profile()("会社名"))
                       Using New Dialogs()
                           Click(form, "保存Button")
                       End Using
                   End Sub)
        ' All four fields stored empty, so the joined text is just the three separators.
        Assert.Equal("|||", $"{Profile()("会社名")}|{Profile()("住所１")}|{Profile()("主たる事務所の所在地")}|{Profile()("銀行名")}")
    End Sub

    <Fact>
    Public Sub 全面表示_is_read_from_the_profile_by_the_screens_that_maximise_on_it()
        ' The screens maximise when 会社情報.全面表示CheckBox is checked after 会社情報.Show(). Under Xvfb with no
        ' window manager, Mono keeps WindowState at Normal whatever is set, so the checkbox is what is checked here.
        For Each fullScreen In {True, False}
            SetProfile("試験不動産", fullScreen)
            OnUiThread(Sub()
                           Dim form = OpenCompany()
                           ' The checkbox follows the stored flag, and its caption is empty.
                           Assert.Equal(fullScreen, Find(Of CheckBox)(form, "全面表示CheckBox").Checked)
                           Assert.Equal("", Find(Of CheckBox)(form, "全面表示CheckBox").Text)
                           form.Close()
                           ' The menu is still open after 会社情報 closes; 設備登録 must open whichever
                           ' way the flag is set.
                           Click(OpenForm(Of 臨時メニュー)(), "設備登録Button")
                           Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType().Name = "設備登録")
                       End Sub)
        Next
    End Sub

    ' ---- 2. CSV export ----

    <Fact>
    Public Sub エクスポート_writes_the_properties_to_a_Shift_JIS_CSV_with_a_header()
        SetProfile("試験不動産")
        AddProperty("90501", "輸出物件")
        Dim csv = Path.Combine(Environment.CurrentDirectory, "T物件情報.CSV")
        ' An old file is deleted so that an export that writes nothing cannot pass on a leftover.
        If File.Exists(csv) Then File.Delete(csv)
        OnUiThread(Sub()
                       ClickHidden(OpenCompany(), "エクスポートButton")
                   End Sub)
        ' Read as Shift_JIS; reading it another way would garble the Japanese header and values.
        Dim lines = File.ReadAllLines(csv, Encoding.GetEncoding("Shift_JIS"))
        Dim header = Fields(lines(0))
        Assert.Equal("物件コード", header(0))
        ' Exactly one exported row has the code, and its name is found by the header's column
        ' position, not by a fixed index.
        Dim row = lines.Select(AddressOf Fields).Single(Function(f) f(0) = "90501")
        Assert.Equal("輸出物件", row(Array.IndexOf(header, "物件名称")))
    End Sub

    ' ---- 3. backup ----

    <Fact>
    Public Sub バックアップ_runs_Qバックアップ_with_the_typed_connection_string()
        SetProfile("試験不動産")
        ' Two seconds of slack before the click, so a backup written in the same second still
        ' counts despite file-time rounding.
        Dim started = DateTime.Now.AddSeconds(-2)
        Dim shown As List(Of String) = Nothing
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' Set directly, with four OKs given for the questions and messages of the
                       ' backup.
                       Find(Of TextBox)(form, "接続文字列TextBox").Text = ConnectionString
                       Using answers As New Dialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK)
                           Click(form, "バックアップButton")
                           shown = answers.Shown
                       End Using
                   End Sub)
        Assert.Contains(shown, Function(s) s.Contains("バックアップファイルを作りました"))
        ' The expected backup is C/SQL_Backup/「街の不動産屋さん」SQL.bak inside any realestate-tests-*
        ' folder in the temp folder, written after started.
        Dim backups = Directory.GetDirectories(Path.GetTempPath(), "realestate-tests-*").
            Select(Function(d) Path.Combine(d, "C", "SQL_Backup", "「街の不動産屋さん」SQL.bak"))
        Assert.Contains(backups, Function(f) File.Exists(f) AndAlso File.GetLastWriteTime(f) >= started)
    End Sub

    <Fact>
    Public Sub バックアップ_with_no_connection_string_says_so_first()
        SetProfile("試験不動産")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' With the string empty, the first message must name 接続文字列.
                       Find(Of TextBox)(form, "接続文字列TextBox").Text = ""
                       Using answers As New Dialogs()
                           Click(form, "バックアップButton")
                           Assert.Contains("接続文字列", answers.Shown.First())
                       End Using
                       ' The screen stays open, so that the string can be typed.
                       Assert.False(form.IsDisposed)
                   End Sub)
    End Sub

    ' ---- 4. delete all ----

    <Fact>
    Public Sub テーブル一括削除_refuses_a_wrong_password_and_with_the_right_one_deletes_all_and_blanks_the_profile()
        SetProfile("試験不動産")
        AddProperty("90601", "削除される物件")
        ' Deleted first so the insert does not add a second 9061 when the test runs again.
        Sql("DELETE FROM T担当者 WHERE 担当者コード = N'9061'")
        Sql("INSERT INTO T担当者 (担当者コード, 担当者名) VALUES (N'9061', N'削除担当')")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       Using driver As New PasswordDialogDriver("wrong")
                           Click(form, "テーブル一括削除Button")
                           ' The wrong password gives one message, and the count below shows
                           ' nothing was deleted.
                           Assert.Contains("パスワードが間違い", driver.Shown.Single())
                       End Using
                   End Sub)
        Assert.Equal(1, Count("T物件情報", "物件コード = @p0", "90601"))
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' Five OKs: three questions, then the deleted notice at index 3 and the
                       ' saved notice at index 4.
                       Using driver As New PasswordDialogDriver(Password, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK)
                           Click(form, "テーブル一括削除Button")
                           Assert.Equal(5, driver.Shown.Count)
                           Assert.Contains("削除しました", driver.Shown(3))
                           Assert.Contains("保存しました", driver.Shown(4))
                       End Using
                   End Sub)
        Assert.Equal(0, Count("T物件情報", "物件コード = @p0", "90601"))
        Assert.Equal(0, Count("T担当者", "担当者コード = @p0", "9061"))
        ' The profile row remains, but its name, address and bank are now empty.
        Assert.Equal("||", $"{Profile()("会社名")}|{Profile()("住所１")}|{Profile()("銀行名")}")
    End Sub

    ' ---- 5. bulk export ----

    <Fact>
    Public Sub 一括エクスポート_refuses_a_wrong_password_and_with_the_right_one_opens_Accesss_export_form()
        SetProfile("試験不動産")
        ' Lines already in the log are skipped later, so entries from earlier tests do not count.
        Dim before = HostLogLines().Length
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       Using driver As New PasswordDialogDriver("wrong")
                           Click(form, "一括エクスポートButton")
                           Assert.Contains("パスワードが間違い", driver.Shown.Single())
                       End Using
                       ' A refused password leaves the log unchanged, so nothing was opened.
                       Assert.Equal(before, HostLogLines().Length)
                       Using driver As New PasswordDialogDriver(Password)
                           Click(form, "一括エクスポートButton")
                           ' The right password shows no message box at all.
                           Assert.Empty(driver.Shown)
                       End Using
                       Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text.StartsWith("Access (stand-in)") AndAlso Not f.Modal)
                   End Sub)
        ' A new log line must end with the tab-separated Access, OpenForm and F一括エクスポート.
        Assert.Contains(HostLogLines().Skip(before), Function(l) l.EndsWith(vbTab & "Access" & vbTab & "OpenForm" & vbTab & "F一括エクスポート"))
    End Sub

    ' ---- 6. city master ----

    <Fact>
    Public Sub 市区町村情報_lists_adds_changes_and_saves_cities()
        SetProfile("試験不動産")
        ' Prefectures 97 and 98 and city 970001 are recreated so each run starts from the same
        ' rows.
        Sql("DELETE FROM T都道府県 WHERE 都道府県コード IN (N'97', N'98')")
        Sql("INSERT INTO T都道府県 (都道府県コード, 都道府県名) VALUES (N'97', N'試験県')")
        Sql("INSERT INTO T都道府県 (都道府県コード, 都道府県名) VALUES (N'98', N'別試験県')")
        Sql("DELETE FROM T市区町村 WHERE 市区町村コード IN (N'970001', N'970002')")
        Sql("INSERT INTO T市区町村 (市区町村コード, 市区町村名, フリガナ, 都道府県コード) VALUES (N'970001', N'試験市', N'シケンシ', N'97')")
        OnUiThread(Sub()
                       ClickHidden(OpenCompany(), "市区町村情報Button")
                       Dim cities = Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType().Name = "市区町村情報")
                       Dim grid = Find(Of DataGridView)(cities, "T市区町村DataGridView")
                       ' Column 0 is the city code, 1 the name and 3 the prefecture code, as the
                       ' asserts and edits below rely on.
                       Dim existing = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells(0).Value) = "970001")
                       Assert.Equal("試験市", existing.Cells(1).Value)
                       Assert.Equal("97", existing.Cells(3).Value)
                       existing.Cells(1).Value = "変更市"
                       existing.Cells(3).Value = "98"
                       ' The navigator's add button appends an empty row at the end of the binding
                       ' source, so Count - 1 is the new row, whose code must be empty.
                       CType(P(cities, "BindingNavigatorAddNewItem"), ToolStripButton).PerformClick()
                       Dim cityRows = CType(P(cities, "T市区町村BindingSource"), BindingSource)
                       Dim added = grid.Rows(cityRows.Count - 1)
                       Assert.Equal("", If(added.Cells(0).Value, "").ToString())
                       ' The new row is made current before it is filled.
                       grid.CurrentCell = added.Cells(0)
                       added.Cells(0).Value = "970002"
                       added.Cells(1).Value = "追加町"
                       added.Cells(3).Value = "97"
                       Using answers As New Dialogs()
                           Click(cities, "保存Button")
                           Assert.Contains("保存しました", answers.Shown.Single())
                       End Using
                   End Sub)
        Dim rows = Sql("SELECT 市区町村コード, 市区町村名, 都道府県コード FROM T市区町村 WHERE 市区町村コード IN (N'970001', N'970002') ORDER BY 市区町村コード")
        ' Ordered by code: 970001 renamed 変更市 and moved to 98, and 970002 added as 追加町 in 97.
        Assert.Equal({"970001|変更市|98", "970002|追加町|97"}, rows.Rows.Cast(Of DataRow)().Select(Function(r) $"{r(0)}|{r(1)}|{r(2)}"))
    End Sub

    ' ---- 7. links and the Enter key ----

    <Fact>
    Public Sub Enter_moves_to_the_next_field_and_Shift_Enter_back()
        SetProfile("試験不動産")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       Dim name = Find(Of TextBox)(form, "会社名TextBox")
                       ' Setting ActiveControl puts the focus on the name box without a click.
                       form.ActiveControl = name
                       Press(form, Keys.Enter)
                       ' Enter must move the focus somewhere else, and Shift+Enter must bring it
                       ' back to this exact box.
                       Assert.NotSame(name, form.ActiveControl)
                       Press(form, Keys.Enter Or Keys.Shift)
                       Assert.Same(name, form.ActiveControl)
                   End Sub)
    End Sub

    <Fact>
    Public Sub The_SSMS_link_says_so_when_the_program_is_missing()
        SetProfile("試験不動産")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' A path with no program behind it; the link must report this in exactly
                       ' one message.
                       Find(Of TextBox)(form, "SSMSパスTextBox").Text = "/no/such/Ssms.exe"
                       Using answers As New Dialogs()
                           ClickLink(Find(Of LinkLabel)(form, "SSMSLinkLabel"))
                           Assert.Contains("アプリケーションが存在しません", answers.Shown.Single())
                       End Using
                   End Sub)
    End Sub

    ' ---- the rules these jobs rest on ----

    <Fact>
    Public Sub The_CSV_quotes_every_field_doubles_inner_quotes_and_writes_NULL_as_empty()
        SetProfile("試験不動産")
        ' One name with inner quotes and a NULL 指定場所, and one with a comma and a 指定場所 value.
        AddProperty("90511", "引用""符""物件", note:=Nothing)
        AddProperty("90512", "カンマ,物件", note:="駅前")
        Dim csv = Path.Combine(Environment.CurrentDirectory, "T物件情報.CSV")
        OnUiThread(Sub() ClickHidden(OpenCompany(), "エクスポートButton"))
        Dim bytes = File.ReadAllBytes(csv)
        Dim text = Encoding.GetEncoding("Shift_JIS").GetString(bytes)
        ' Decoding and re-encoding give back the same bytes only if the whole file is valid
        ' Shift_JIS.
        Assert.Equal(bytes, Encoding.GetEncoding("Shift_JIS").GetBytes(text))
        Dim lines = text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Every line must be quoted fields joined by commas, with inner quotes doubled: "a","b""c"
        ' matches, a,"b" does not.
        Assert.All(lines, Sub(l) Assert.Matches("^""(?:[^""]|"""")*""(?:,""(?:[^""]|"""")*"")*$", l))
        Dim header = Fields(lines(0))
        Dim quoted = lines.Select(AddressOf Fields).Single(Function(f) f(0) = "90511")
        Dim comma = lines.Select(AddressOf Fields).Single(Function(f) f(0) = "90512")
        ' The same field count as the header shows that neither the comma nor the quotes split a
        ' field.
        Assert.Equal(header.Length, quoted.Length)
        Assert.Equal(header.Length, comma.Length)
        Assert.Equal("引用""符""物件", quoted(Array.IndexOf(header, "物件名称")))
        ' NULL is written as an empty quoted field.
        Assert.Equal("", quoted(Array.IndexOf(header, "指定場所")))
        Assert.Equal("カンマ,物件", comma(Array.IndexOf(header, "物件名称")))
        Assert.Equal("駅前", comma(Array.IndexOf(header, "指定場所")))
    End Sub

    <Fact>
    Public Sub Unchecking_全面表示_and_saving_stores_false()
        SetProfile("試験不動産", fullScreen:=True)
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' The focus goes to the checkbox before it is unchecked, as a user's click
                       ' would.
                       Find(Of CheckBox)(form, "全面表示CheckBox").Select()
                       Find(Of CheckBox)(form, "全面表示CheckBox").Checked = False
                       Using New Dialogs()
                           Click(form, "保存Button")
                       End Using
                   End Sub)
        Assert.False(CBool(Profile()("全面表示")))
    End Sub

    <Fact>
    Public Sub Any_Cancel_keeps_the_data_and_near_miss_passwords_are_refused()
        SetProfile("試験不動産")
        AddProperty("90621", "残る物件")
        OnUiThread(Sub()
                       Dim form = OpenCompany()
                       ' 全削除: Cancel at the first or the second question keeps the fields.
                       For Each answers In {New Dialogs(DialogResult.Cancel), New Dialogs(DialogResult.OK, DialogResult.Cancel)}
                           Using answers
                               Click(form, "全削除Button")
                           End Using
                           Assert.Equal("試験不動産", Find(Of TextBox)(form, "会社名TextBox").Text)
                       Next
                       ' 全テーブルデータ一括削除: Cancel at any of the three questions deletes nothing.
                       For cancelAt = 0 To 2
                           ' cancelAt 0, 1 and 2 give Cancel; OK, Cancel; and OK, OK, Cancel.
                           Dim replies = Enumerable.Repeat(DialogResult.OK, cancelAt).Concat({DialogResult.Cancel}).ToArray()
                           Using New PasswordDialogDriver(Password, replies)
                               Click(form, "テーブル一括削除Button")
                           End Using
                       Next
                       ' Empty, upper-cased, with a trailing space and with the first character
                       ' dropped: both buttons must refuse each, so the match is exact and
                       ' case-sensitive.
                       For Each wrong In {"", Password.ToUpper(), Password & " ", Password.Substring(1)}
                           Using driver As New PasswordDialogDriver(wrong)
                               Click(form, "テーブル一括削除Button")
                               Assert.Contains("パスワードが間違い", driver.Shown.Single())
                           End Using
                           Using driver As New PasswordDialogDriver(wrong)
                               Click(form, "一括エクスポートButton")
                               Assert.Contains("パスワードが間違い", driver.Shown.Single())
                           End Using
                       Next
                       ' The password is the configuration's: once it is changed there, the old one is refused and the new one taken.
                       SetSetting("パスワード", "新しい合言葉")
                       For Each button In {"テーブル一括削除Button", "一括エクスポートButton"}
                           Using driver As New PasswordDialogDriver(Password)
                               Click(form, button)
                               Assert.Contains("パスワードが間違い", driver.Shown.Single())
                           End Using
                       Next
                       ' With the new password and Cancel, the first question appears, which shows
                       ' the password was taken, and the cancel deletes nothing.
                       Using driver As New PasswordDialogDriver("新しい合言葉", DialogResult.Cancel)
                           Click(form, "テーブル一括削除Button")
                           Assert.Contains("全テーブルデータを削除します", driver.Shown.Single())
                       End Using
                   End Sub)
        ' After all the cancels and refusals, the property and the profile's name are still there.
        Assert.Equal(1, Count("T物件情報", "物件コード = @p0", "90621"))
        Assert.Equal("試験不動産", Profile()("会社名"))
    End Sub

    ''' <summary>
    ''' Drives the program's password dialogs (全テーブルデータ一括削除, 一括エクスポート) while they are shown: types the
    ''' password, clicks 実行 and closes the dialog if it is still open; answers the message boxes shown meanwhile
    ''' in order (OK when no answer is left) and records their texts.
    ''' </summary>
    Private Class PasswordDialogDriver
        Implements IDisposable

        ''' <summary>
        ''' Texts of the message boxes, in the order they were answered.
        ''' </summary>
        Public ReadOnly Shown As New List(Of String)
        Private ReadOnly password As String
        Private ReadOnly answers As Queue(Of DialogResult)
        ''' <summary>
        ''' Every open modal form is handled once, by reference; a dialog still open on a later tick
        ''' is skipped.
        ''' </summary>
        Private ReadOnly handled As New HashSet(Of Form)
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread, so it keeps firing while a modal dialog's
        ''' message loop runs and can work the dialog's controls.
        ''' </summary>
        Private WithEvents Timer As New System.Windows.Forms.Timer With {.Interval = 50}

        Public Sub New(password As String, ParamArray answers() As DialogResult)
            Me.password = password
            Me.answers = New Queue(Of DialogResult)(answers)
            ' Started here, so the driver must exist before the click that opens the dialog, and
            ' be disposed by a Using to stop it.
            Timer.Start()
        End Sub

        Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
            ' ToList copies the open forms first, because a click can close one and change the
            ' collection while the loop runs.
            For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                If Not handled.Add(dialog) Then Continue For
                ' A message box is told apart by its non-public msgbox_text field; the password
                ' dialog has no such field.
                Dim textField = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If textField IsNot Nothing Then
                    Shown.Add(CStr(textField.GetValue(dialog)))
                    Dim wanted = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                    Dim buttons = dialog.Controls.OfType(Of Button)().ToList()
                    ' Clicks the button whose DialogResult matches the wanted answer, or else the
                    ' first button; e.g. Cancel wanted on an OK-only box clicks OK.
                    Dim button = If(buttons.FirstOrDefault(Function(b) b.DialogResult = wanted), buttons.First())
                    button.PerformClick()
                Else
                    ' Clicked after this tick returns, so that the timer can answer the message boxes the click shows.
                    dialog.BeginInvoke(Sub()
                                           Find(Of TextBox)(dialog, "パスワードTextBox").Text = password
                                           Find(Of Button)(dialog, "実行Button").PerformClick()
                                           ' If the dialog is still open after 実行, it is closed,
                                           ' so that the click which opened it can return.
                                           If Not dialog.IsDisposed AndAlso dialog.Visible Then dialog.Close()
                                       End Sub)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stops the ticks; a dialog that is not yet handled stays open.
            Timer.Dispose()
        End Sub
    End Class
End Class
