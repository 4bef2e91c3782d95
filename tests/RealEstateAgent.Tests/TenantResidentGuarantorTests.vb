' Lessees, residents and guarantors: 借主情報, 入居者情報 and 保証人情報, opened as the program opens
' them (臨時メニュー → 物件情報 → 借主Button, 入居者Button, 保証人Button), and their list forms,
' opened by each form's 一覧表Button. Results are read back from the test database.

Public Class TenantResidentGuarantorTests

    ''' <summary>
    ''' The lessee is deleted before being inserted, so each run leaves one row per code; mail is
    ''' optional and goes to the full-width column 借主Ｍａｉｌ.
    ''' </summary>
    Private Sub Lessee(code As String, name As String, Optional mail As String = Nothing)
        Sql("DELETE FROM T借主 WHERE 借主コード = @p0", code)
        Sql("INSERT INTO T借主 (借主コード, 借主名, 借主Ｍａｉｌ) VALUES (@p0, @p1, @p2)", code, name, mail)
    End Sub

    Private Sub Resident(code As String, name As String)
        Sql("DELETE FROM T入居者 WHERE 入居者コード = @p0", code)
        Sql("INSERT INTO T入居者 (入居者コード, 入居者名) VALUES (@p0, @p1)", code, name)
    End Sub

    Private Sub Guarantor(code As String, name As String)
        Sql("DELETE FROM T保証人 WHERE 保証人コード = @p0", code)
        Sql("INSERT INTO T保証人 (保証人コード, 保証人名) VALUES (@p0, @p1)", code, name)
    End Sub

    ''' <summary>A property let to the lessee, lived in by the resident, with the guarantor.</summary>
    Private Sub PropertyOf(code As String, name As String, lessee As String, Optional resident As String = Nothing, Optional guarantor As String = Nothing)
        ' The property gets fixed values for 指定場所, 貸主コード and 入居有無; resident and guarantor stay
        ' Nothing unless given.
        Sql("DELETE FROM T物件情報 WHERE 物件コード = @p0", code)
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 指定場所, 貸主コード, 借主コード, 入居者コード, 保証人コード, 入居有無) VALUES (@p0, @p1, '101', '00001', @p2, @p3, @p4, N'有')", code, name, lessee, resident, guarantor)
        ' One UPDATE sets every column in Amounts to 0, built as "占有面積 = 0, 階建て = 0, …", so 物件情報
        ' can close later.
        Sql("UPDATE T物件情報 SET " & String.Join(", ", Amounts.Select(Function(c) c & " = 0")) & " WHERE 物件コード = @p0", code)
    End Sub

    ''' <summary>
    ''' The number fields of a property. Under Mono, 物件情報 will not close while one of them is
    ''' empty (its Close validates every field, and an empty text does not parse as a number).
    ''' </summary>
    Private Shared ReadOnly Amounts As String() = {"占有面積", "階建て", "賃料", "共益費の金額", "礼金の月数", "礼金の金額", "敷金の月数", "敷金の金額", "更新料の月数", "更新料の金額", "その他の金額", "駐車場の金額", "入居時費用１金額", "入居時費用２金額", "入居時費用３金額", "入居時費用４金額", "退去時費用１金額", "退去時費用２金額", "退去時費用３金額", "退去時費用４金額", "火災保険の金額", "駐車場月額", "駐輪場月額"}

    Private Function Value(table As String, column As String, key As String, code As String) As Object
        ' Table, column and key are placed into the SQL text and only the code is a parameter; no
        ' row gives Nothing, which lets Assert.Null check a deletion.
        Dim rows = Sql($"SELECT {column} FROM {table} WHERE {key} = @p0", code)
        Return If(rows.Rows.Count = 0, Nothing, rows.Rows(0)(0))
    End Function

    ''' <summary>Opens 物件情報 from the menu, finds the property and presses one of its buttons.</summary>
    Private Function OpenFromProperty(Of T As Form)(propertyCode As String, button As String) As T
        ' The menu is shown first and 物件情報 is reached through its button, as the program opens it.
        Dim menu As New 臨時メニュー()
        menu.Show()
        Pump()
        Find(Of Button)(menu, "物件情報Button").PerformClick()
        Pump()
        Dim propertyForm = OpenForm(Of 物件情報)()
        ' Dialogs is created with no answers around the property search and the button press.
        Using answers As New Dialogs()
            Find(Of ComboBox)(propertyForm, "物件コードComboBox2").Text = propertyCode
            Find(Of Button)(propertyForm, "検索Button").PerformClick()
            Pump()
            Find(Of Button)(propertyForm, button).PerformClick()
            Pump()
        End Using
        ' OpenForm fetches the form of type T that the pressed button opened, and NotNull fails
        ' the test if none was opened.
        Dim form = OpenForm(Of T)()
        Assert.NotNull(form)
        Return form
    End Function

    ''' <summary>Opens 借主情報 from a property let to the lessee.</summary>
    Private Function OpenLessee(code As String) As 借主情報
        ' The property code is 96 followed by the lessee code without its first two characters;
        ' 08111 gives 96111.
        PropertyOf("96" & code.Substring(2), "借主" & code & "の物件", code)
        Return OpenFromProperty(Of 借主情報)("96" & code.Substring(2), "借主Button")
    End Function

    ''' <summary>Types into a field and leaves it, as a user tabs on to the next field.</summary>
    Private Sub Type(box As TextBox, text As String)
        box.Select()
        box.Text = text
        ' Moving forward to the next tab stop, wrapping at the end, leaves the box as the Tab key
        ' does, so the box's own leaving steps run before the next action.
        box.FindForm().SelectNextControl(box, True, True, True, True)
        Pump(50)
    End Sub

    ''' <summary>
    ''' Clicks a button as the mouse does: the focus moves to it first, and the click is lost where
    ''' the box the focus leaves will not let it go.
    ''' </summary>
    Private Sub Press(form As Form, button As String)
        Dim b = Find(Of Button)(form, button)
        b.Select()
        ' When the box being left keeps the focus, ActiveControl is not the button and the click
        ' is skipped, as a mouse click would be lost.
        If form.ActiveControl Is b Then b.PerformClick()
        Pump(50)
    End Sub

    ''' <summary>Types a code into the screen's code box and presses the visible 検索.</summary>
    Private Sub TypeAndSearch(form As Form, who As String, code As String)
        ' The box name comes from who, so 借主 gives 借主コードComboBox.
        Dim box = Find(Of ComboBox)(form, who & "コードComboBox")
        box.Select()
        box.Text = code
        Press(form, "検索Button2")
    End Sub

    ''' <summary>
    ''' On the screen opened from a property, through its visible buttons only: adds two records,
    ''' finds the first by typing its code over the second's, moves, prints and deletes the second.
    ''' </summary>
    Private Function AddFindMovePrintDelete(Of T As Form)(who As String, report As String) As T
        ' Property 96601 gives each screen a place to be opened from.
        PropertyOf("96601", "ボタン荘", "08601")
        Dim form = OpenFromProperty(Of T)("96601", who & "Button")
        Dim table = "T" & who, key = who & "コード", column = who & "名"
        ' The first new code is the highest code plus one in five digits; with MAX 08602 it is
        ' 08603 and the second is 08604. An empty table gives DBNull, whose ToString is empty and
        ' Val of that is 0, so the code is 00001.
        Dim first = (CInt(Val(Sql($"SELECT MAX({key}) FROM {table}").Rows(0)(0).ToString)) + 1).ToString("D5")
        Dim second = (CInt(first) + 1).ToString("D5")
        Dim code = Find(Of ComboBox)(form, key & "ComboBox")
        Dim name = Find(Of TextBox)(form, column & "TextBox")
        ' Each round adds one record: 新規登録 answered Yes, the name typed, then 変更 answered OK.
        For Each n In {"一", "二"}
            Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                Press(form, "新規登録Button")
                Type(name, who & n)
                Press(form, "変更Button")
            End Using
        Next
        Assert.Equal(who & "一", Value(table, column, key, first))
        Assert.Equal(who & "二", Value(table, column, key, second))

        ' The first code is typed over the second's, which is then shown, so this is a search and
        ' not a change of code.
        TypeAndSearch(form, who, first)
        Assert.Equal(who & "一", name.Text)
        Press(form, "次へButton")
        Assert.Equal(second, code.Text)
        Press(form, "前へButton")
        Assert.Equal(first, code.Text)
        ' First then last must end on the second record, the highest code.
        Press(form, "最初へButton")
        Press(form, "最後へButton")
        Assert.Equal(who & "二", name.Text)

        Dim printed = Logged(Sub() Press(form, "印刷Button"))
        Assert.Contains(printed, Function(l) l.EndsWith("Access" & vbTab & "OpenReport" & vbTab & report & vbTab & "acViewPreview"))
        ' At print time the second record is shown, and its code is the first row of T抽出.
        Assert.Equal(second, Sql("SELECT コード抽出 FROM T抽出").Rows(0)(0))
        Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
            Press(form, "削除Button")
        End Using
        ' Only the second record is deleted; the first stays with its name.
        Assert.Null(Value(table, column, key, second))
        Assert.Equal(who & "一", Value(table, column, key, first))
        Return form
    End Function

    Private Sub PressBackCloses(form As Form)
        Press(form, "戻るButton")
        Pump()
        ' Either a disposed form or a hidden one counts as closed.
        Assert.True(form.IsDisposed OrElse Not form.Visible)
    End Sub

    Private Function PropertyCodes(form As Form, grid As String) As String()
        ' Reads the first cell of each row as a string, in the grid's order.
        Return Find(Of DataGridView)(form, grid).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ' ---- the jobs ----

    <Fact>
    Public Sub Job1_a_lessee_opened_from_his_property_shows_his_record_and_properties()
        EnsureDatabase()
        Lessee("08111", "青木一郎", "aoki@example.jp")
        ' OpenLessee adds 96111, so the lessee has two properties, compared after sorting.
        PropertyOf("96112", "青木ハイツ", "08111")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08111")
                       Assert.Equal("08111", Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Assert.Equal("青木一郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       Assert.Equal({"96111", "96112"}, PropertyCodes(form, "借主抽出DataGridView").OrderBy(Function(c) c).ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job1_the_lessee_screens_buttons_add_find_move_print_delete_and_close()
        EnsureDatabase()
        OnUiThread(Sub() PressBackCloses(AddFindMovePrintDelete(Of 借主情報)("借主", "R借主情報")))
    End Sub

    <Fact>
    Public Sub Job2_the_resident_screens_buttons_add_find_move_print_delete_copy_the_lessee_and_close()
        EnsureDatabase()
        Lessee("08611", "転記一郎")
        ' フリガナ is set directly, since Lessee only stores code, name and mail.
        Sql("UPDATE T借主 SET 借主フリガナ = N'テンキイチロウ' WHERE 借主コード = '08611'")
        OnUiThread(Sub()
                       Dim form = AddFindMovePrintDelete(Of 入居者情報)("入居者", "R入居者情報")
                       ' The lessee code is typed into the resident screen, and 借主転記 must copy his
                       ' name into 入居者名.
                       Find(Of ComboBox)(form, "借主コードComboBox").Text = "08611"
                       Press(form, "借主転記Button")
                       Assert.Equal("転記一郎", Find(Of TextBox)(form, "入居者名TextBox").Text)
                       Using answers As New Dialogs(DialogResult.OK)
                           Press(form, "変更Button")
                       End Using
                       ' After 変更, the copied フリガナ is stored for the shown resident code.
                       Assert.Equal("テンキイチロウ", Value("T入居者", "入居者フリガナ", "入居者コード", Find(Of ComboBox)(form, "入居者コードComboBox").Text))
                       PressBackCloses(form)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job2_the_guarantor_screens_buttons_add_find_move_print_delete_and_close()
        EnsureDatabase()
        OnUiThread(Sub() PressBackCloses(AddFindMovePrintDelete(Of 保証人情報)("保証人", "R保証人情報")))
    End Sub

    <Fact>
    Public Sub Job1_mail_print_and_the_area_code_link()
        EnsureDatabase()
        Lessee("08131", "上田三郎", "ueda@example.jp")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08131")
                       Dim mailed = Logged(Sub() Find(Of Button)(form, "送信Button").PerformClick())
                       Assert.Contains(mailed, Function(l) l.Contains("Outlook" & vbTab & "Display" & vbTab & "ueda@example.jp" & vbTab) AndAlso l.Contains("上田三郎"))

                       Dim printed = Logged(Sub() Find(Of Button)(form, "印刷Button").PerformClick())
                       Assert.Contains(printed, Function(l) l.EndsWith("Access" & vbTab & "OpenReport" & vbTab & "R借主情報" & vbTab & "acViewPreview"))
                       ' Distinct collapses repeated rows, so T抽出 must hold 08131 and no other
                       ' code.
                       Assert.Equal({"08131"}, Sql("SELECT コード抽出 FROM T抽出").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).Distinct().ToArray())

                       ' Under Debian's Mono, Process.Start of a web address fails before the shell is
                       ' reached; either way the link must have asked Process.Start for it.
                       Dim link = Find(Of LinkLabel)(form, "市外局番LinkLabel")
                       Dim failure As Exception = Nothing
                       Dim opened = Logged(Sub()
                                               Try
                                                   Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                                               Catch ex As TargetInvocationException
                                                   failure = ex.InnerException
                                               End Try
                                           End Sub)
                       If failure Is Nothing Then
                           Assert.Contains(opened, Function(l) l.Contains("http"))
                       Else
                           Assert.IsType(Of ComponentModel.Win32Exception)(failure)
                           Assert.Contains("Process.Start", failure.StackTrace)
                       End If
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job1_today_shows_and_menu_closes_all_but_the_menu()
        EnsureDatabase()
        Lessee("08141", "内田四郎")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08141")
                       Pump(500)
                       Assert.Equal(Format(Today, "yyyy/MM/dd"), Find(Of TextBox)(form, "本日日付TextBox").Text)
                       Assert.Equal(Today.ToString("dddd", Globalization.CultureInfo.GetCultureInfo("ja-JP")), Find(Of TextBox)(form, "本日曜日TextBox").Text)

                       ' The first open form is the menu that OpenFromProperty showed.
                       Dim menu = Application.OpenForms(0)
                       ' Answering No keeps the form open; answering Yes must close every form but
                       ' the menu.
                       Using answers As New Dialogs(DialogResult.No)
                           Find(Of Button)(form, "メニューButton").PerformClick()
                       End Using
                       Assert.False(form.IsDisposed)
                       Using answers As New Dialogs(DialogResult.Yes)
                           Find(Of Button)(form, "メニューButton").PerformClick()
                       End Using
                       Pump()
                       Assert.Equal({menu}, Application.OpenForms.Cast(Of Form)().ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job2_the_resident_and_the_guarantor_open_on_the_property_and_save()
        EnsureDatabase()
        Lessee("08201", "岡田一郎")
        Resident("08201", "岡田花子")
        Guarantor("08201", "岡田父")
        PropertyOf("96201", "岡田荘", "08201", "08201", "08201")
        OnUiThread(Sub()
                       Dim resident = OpenFromProperty(Of 入居者情報)("96201", "入居者Button")
                       Assert.Equal("岡田花子", Find(Of TextBox)(resident, "入居者名TextBox").Text)
                       Assert.Equal({"96201"}, PropertyCodes(resident, "入居者抽出DataGridView"))
                       Dim name = Find(Of TextBox)(resident, "入居者名TextBox")
                       Type(name, "岡田花子（変更）")
                       Using answers As New Dialogs(DialogResult.OK)
                           Press(resident, "変更Button")
                       End Using
                       Assert.Equal("岡田花子（変更）", Value("T入居者", "入居者名", "入居者コード", "08201"))

                       ' 物件情報 stays open after the resident screen, so the guarantor is reached
                       ' from the same property.
                       Dim propertyForm = OpenForm(Of 物件情報)()
                       Find(Of Button)(propertyForm, "保証人Button").PerformClick()
                       Pump()
                       Dim guarantor = OpenForm(Of 保証人情報)()
                       Assert.Equal("岡田父", Find(Of TextBox)(guarantor, "保証人名TextBox").Text)
                       Assert.Equal({"96201"}, PropertyCodes(guarantor, "保証人抽出DataGridView"))
                       name = Find(Of TextBox)(guarantor, "保証人名TextBox")
                       Type(name, "岡田父（変更）")
                       Using answers As New Dialogs(DialogResult.OK)
                           Press(guarantor, "変更Button")
                       End Using
                       Assert.Equal("岡田父（変更）", Value("T保証人", "保証人名", "保証人コード", "08201"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job3_each_list_lists_its_table_and_opens_the_chosen_row()
        EnsureDatabase()
        Lessee("08301", "小川一郎")
        Lessee("08302", "小川二郎")
        Resident("08301", "小川花子")
        Resident("08302", "小川桃子")
        Guarantor("08301", "小川父")
        Guarantor("08302", "小川母")
        PropertyOf("96301", "小川荘", "08301", "08301", "08301")
        OnUiThread(Sub()
                       Dim lessee = OpenFromProperty(Of 借主情報)("96301", "借主Button")
                       Dim propertyForm = OpenForm(Of 物件情報)()
                       ' The resident and guarantor screens are opened from the same property, so
                       ' all three forms are open for the loop.
                       Find(Of Button)(propertyForm, "入居者Button").PerformClick()
                       Find(Of Button)(propertyForm, "保証人Button").PerformClick()
                       Pump()
                       ' Each anonymous record ties a form to its list type, table, key, name box,
                       ' expected name and grid.
                       For Each c In {
                           New With {.Form = CType(lessee, Form), .List = GetType(借主一覧表), .Table = "T借主", .Key = "借主コード", .Name = "借主名TextBox", .Wanted = "小川二郎", .Grid = "T借主DataGridView"},
                           New With {.Form = CType(OpenForm(Of 入居者情報)(), Form), .List = GetType(入居者一覧表), .Table = "T入居者", .Key = "入居者コード", .Name = "入居者名TextBox", .Wanted = "小川桃子", .Grid = "T入居者DataGridView"},
                           New With {.Form = CType(OpenForm(Of 保証人情報)(), Form), .List = GetType(保証人一覧表), .Table = "T保証人", .Key = "保証人コード", .Name = "保証人名TextBox", .Wanted = "小川母", .Grid = "T保証人DataGridView"}}
                           Find(Of Button)(c.Form, "一覧表Button").PerformClick()
                           Pump()
                           ' First takes the open list of this record's type.
                           Dim list = Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType() Is c.List)
                           Dim grid = Find(Of DataGridView)(list, c.Grid)
                           Dim codes = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                           ' The list must hold every code of the table, in ordinal order.
                           Dim all = Sql($"SELECT {c.Key} FROM {c.Table}").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).OrderBy(Function(x) x, StringComparer.Ordinal)
                           Assert.Equal(all, codes)
                           ' Row 08302 is chosen, so 開く must bring that record's name into the
                           ' form.
                           grid.CurrentCell = grid.Rows(codes.IndexOf("08302")).Cells(0)
                           Find(Of Button)(list, "開くButton").PerformClick()
                           Pump()
                           Assert.Equal(c.Wanted, Find(Of TextBox)(c.Form, c.Name).Text)
                       Next
                   End Sub)
    End Sub

    ' ---- the rules these jobs rest on ----

    ''' <summary>
    ''' A code typed over the shown record's code is a search, not a change of his code: saving
    ''' afterwards keeps both records as they were. An unknown code is reported and the shown record
    ''' stays.
    ''' </summary>
    <Fact>
    Public Sub Searching_leaves_the_shown_record_as_it_was()
        EnsureDatabase()
        Lessee("08401", "森一郎")
        Lessee("08402", "森二郎")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08401")
                       TypeAndSearch(form, "借主", "08402")
                       Assert.Equal("森二郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       ' 08402 has no property, so the grid must be empty rather than keep 08401's
                       ' property.
                       Assert.Empty(PropertyCodes(form, "借主抽出DataGridView"))
                       ' Two OKs: one for the unknown-code message and one for 変更.
                       Using answers As New Dialogs(DialogResult.OK, DialogResult.OK)
                           TypeAndSearch(form, "借主", "08409")
                           Assert.Contains(answers.Shown, Function(t) t.Contains("08409") AndAlso t.Contains("登録されていません"))
                           Press(form, "変更Button")
                       End Using
                       ' 08409 was not found, so the screen keeps 森二郎 and 変更 stores no row under
                       ' 08409.
                       Assert.Equal("森二郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       Assert.Equal("森一郎", Value("T借主", "借主名", "借主コード", "08401"))
                       Assert.Equal("森二郎", Value("T借主", "借主名", "借主コード", "08402"))
                       Assert.Null(Value("T借主", "借主名", "借主コード", "08409"))
                   End Sub)
    End Sub

    ''' <summary>
    ''' The properties shown are always the current lessee's: after a move, after 検索Button3 finds
    ''' the lessee last extracted, and in 開く, which opens the chosen one in 物件情報.
    ''' </summary>
    <Fact>
    Public Sub The_properties_shown_follow_the_current_lessee()
        EnsureDatabase()
        Lessee("08501", "林一郎")
        Lessee("08502", "林二郎")
        PropertyOf("96502", "林ハイツ", "08502")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08501")
                       ' OpenLessee made 96501 for 08501, and 96502 belongs to 08502.
                       Assert.Equal({"96501"}, PropertyCodes(form, "借主抽出DataGridView"))
                       ' The move is expected to reach 08502, the next lessee in the form's order,
                       ' and his properties must replace the first lessee's.
                       Press(form, "次へButton")
                       Assert.Equal("08502", Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Assert.Equal({"96502"}, PropertyCodes(form, "借主抽出DataGridView"))

                       ' 検索Button3 reads its code from 借主コードTextBox2, not from the combo box.
                       Find(Of TextBox)(form, "借主コードTextBox2").Text = "08501"
                       Find(Of Button)(form, "検索Button3").PerformClick()
                       Pump()
                       Assert.Equal("林一郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       Assert.Equal({"96501"}, PropertyCodes(form, "借主抽出DataGridView"))

                       TypeAndSearch(form, "借主", "08502")
                       ' 開く must open the lessee's property 96502 in 物件情報.
                       Find(Of Button)(form, "開くButton").PerformClick()
                       Pump()
                       Assert.Equal("96502", Find(Of ComboBox)(OpenForm(Of 物件情報)(), "物件コードComboBox").Text)
                   End Sub)
    End Sub

    ''' <summary>
    ''' A guarantor added with the 入力日 box left empty, after the box has had the focus as a user
    ''' tabbing through the fields gives it: 変更 saves him, with no 入力日.
    ''' </summary>
    <Fact>
    Public Sub An_empty_date_box_that_had_the_focus_is_saved_as_no_date()
        EnsureDatabase()
        PropertyOf("96901", "入力日荘", "08901")
        OnUiThread(Sub()
                       Dim form = OpenFromProperty(Of 保証人情報)("96901", "保証人Button")
                       Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           Press(form, "新規登録Button")
                           ' The code is read right after 新規登録, before the name is typed.
                           Dim code = Find(Of ComboBox)(form, "保証人コードComboBox").Text
                           Type(Find(Of TextBox)(form, "保証人名TextBox"), "日付空欄")
                           ' Type with an empty text gives the date box the focus and then leaves
                           ' it empty, as tabbing through the fields would.
                           Type(Find(Of TextBox)(form, "入力日TextBox"), "")
                           Press(form, "変更Button")
                           Assert.Equal("日付空欄", Value("T保証人", "保証人名", "保証人コード", code))
                           ' The saved guarantor has DBNull for 入力日, not a date.
                           Assert.Equal(DBNull.Value, Value("T保証人", "入力日", "保証人コード", code))
                       End Using
                   End Sub)
    End Sub
End Class
