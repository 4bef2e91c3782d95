' Lessees, residents and guarantors: 借主情報, 入居者情報 and 保証人情報, opened as the program opens
' them (臨時メニュー → 物件情報 → 借主Button, 入居者Button, 保証人Button), and their list forms,
' opened by each form's 一覧表Button. Results are read back from the test database.

Public Class TenantResidentGuarantorTests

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
        Sql("DELETE FROM T物件情報 WHERE 物件コード = @p0", code)
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 指定場所, 貸主コード, 借主コード, 入居者コード, 保証人コード, 入居有無) VALUES (@p0, @p1, '101', '00001', @p2, @p3, @p4, N'有')", code, name, lessee, resident, guarantor)
        Sql("UPDATE T物件情報 SET " & String.Join(", ", Amounts.Select(Function(c) c & " = 0")) & " WHERE 物件コード = @p0", code)
    End Sub

    ''' <summary>
    ''' The number fields of a property. Under Mono, 物件情報 will not close while one of them is
    ''' empty (its Close validates every field, and an empty text does not parse as a number).
    ''' </summary>
    Private Shared ReadOnly Amounts As String() = {"占有面積", "階建て", "賃料", "共益費の金額", "礼金の月数", "礼金の金額", "敷金の月数", "敷金の金額", "更新料の月数", "更新料の金額", "その他の金額", "駐車場の金額", "入居時費用１金額", "入居時費用２金額", "入居時費用３金額", "入居時費用４金額", "退去時費用１金額", "退去時費用２金額", "退去時費用３金額", "退去時費用４金額", "火災保険の金額", "駐車場月額", "駐輪場月額"}

    Private Function Value(table As String, column As String, key As String, code As String) As Object
        Dim rows = Sql($"SELECT {column} FROM {table} WHERE {key} = @p0", code)
        Return If(rows.Rows.Count = 0, Nothing, rows.Rows(0)(0))
    End Function

    ''' <summary>Opens 物件情報 from the menu, finds the property and presses one of its buttons.</summary>
    Private Function OpenFromProperty(Of T As Form)(propertyCode As String, button As String) As T
        Dim menu As New 臨時メニュー()
        menu.Show()
        Pump()
        Find(Of Button)(menu, "物件情報Button").PerformClick()
        Pump()
        Dim propertyForm = OpenForm(Of 物件情報)()
        Using answers As New Dialogs()
            Find(Of ComboBox)(propertyForm, "物件コードComboBox2").Text = propertyCode
            Find(Of Button)(propertyForm, "検索Button").PerformClick()
            Pump()
            Find(Of Button)(propertyForm, button).PerformClick()
            Pump()
        End Using
        Dim form = OpenForm(Of T)()
        Assert.NotNull(form)
        Return form
    End Function

    ''' <summary>Opens 借主情報 from a property let to the lessee.</summary>
    Private Function OpenLessee(code As String) As 借主情報
        PropertyOf("96" & code.Substring(2), "借主" & code & "の物件", code)
        Return OpenFromProperty(Of 借主情報)("96" & code.Substring(2), "借主Button")
    End Function

    Private Sub Search(form As 借主情報, code As String)
        Find(Of ComboBox)(form, "借主コードComboBox").Text = code
        Find(Of Button)(form, "検索Button2").PerformClick()
        Pump()
    End Sub

    Private Function MenuItem(form As Form, navigator As String, name As String) As ToolStripMenuItem
        Dim data = CType(Find(Of BindingNavigator)(form, navigator).Items("データDToolStripMenuItem"), ToolStripMenuItem)
        Return CType(data.DropDownItems(name), ToolStripMenuItem)
    End Function

    ''' <summary>Clicks a menu item as its shortcut key does, also where the item is not shown.</summary>
    Private Sub Click(item As ToolStripMenuItem)
        GetType(ToolStripItem).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {EventArgs.Empty})
        Pump(50)
    End Sub

    ''' <summary>Types into a field and leaves it, as a user tabs on to the next field.</summary>
    Private Sub Type(box As TextBox, text As String)
        box.Select()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
        Pump(50)
    End Sub

    Private Function PropertyCodes(form As Form, grid As String) As String()
        Return Find(Of DataGridView)(form, grid).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ' ---- the jobs ----

    <Fact>
    Public Sub Job1_a_lessee_opened_from_his_property_shows_his_record_and_properties()
        EnsureDatabase()
        Lessee("08111", "青木一郎", "aoki@example.jp")
        PropertyOf("96112", "青木ハイツ", "08111")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08111")
                       Assert.Equal("08111", Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Assert.Equal("青木一郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       Assert.Equal({"96111", "96112"}, PropertyCodes(form, "借主抽出DataGridView").OrderBy(Function(c) c).ToArray())
                   End Sub)
    End Sub

    <Fact>
    Public Sub Job1_new_save_move_and_delete_through_the_menu_items()
        EnsureDatabase()
        Lessee("08121", "石井一郎")
        Lessee("08122", "石井二郎")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08121")
                       Dim name = Find(Of TextBox)(form, "借主名TextBox")
                       Type(name, "石井一郎（変更）")
                       Using answers As New Dialogs(DialogResult.OK)
                           Click(MenuItem(form, "T借主BindingNavigator", "SaveMenuItem"))
                       End Using
                       Assert.Equal("石井一郎（変更）", Value("T借主", "借主名", "借主コード", "08121"))

                       Dim highest = CInt(Sql("SELECT MAX(借主コード) FROM T借主").Rows(0)(0))
                       Using answers As New Dialogs(DialogResult.Yes)
                           Click(MenuItem(form, "T借主BindingNavigator", "NewMenuItem"))
                       End Using
                       Dim newCode = (highest + 1).ToString("D5")
                       Assert.Equal(newCode, Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Assert.Equal("", name.Text)
                       Assert.Empty(PropertyCodes(form, "借主抽出DataGridView"))
                       Type(name, "新規借主")
                       Using answers As New Dialogs(DialogResult.OK)
                           Click(MenuItem(form, "T借主BindingNavigator", "SaveMenuItem"))
                       End Using
                       Assert.Equal("新規借主", Value("T借主", "借主名", "借主コード", newCode))

                       Click(MenuItem(form, "T借主BindingNavigator", "MoveFirstMenuItem"))
                       Dim first = Find(Of ComboBox)(form, "借主コードComboBox").Text
                       Click(MenuItem(form, "T借主BindingNavigator", "MoveNextMenuItem"))
                       Assert.NotEqual(first, Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Click(MenuItem(form, "T借主BindingNavigator", "MovePrevMenuItem"))
                       Assert.Equal(first, Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Click(MenuItem(form, "T借主BindingNavigator", "MoveLastMenuItem"))
                       Assert.Equal(newCode, Find(Of ComboBox)(form, "借主コードComboBox").Text)

                       Search(form, "08122")
                       Using answers As New Dialogs(DialogResult.No)
                           Click(MenuItem(form, "T借主BindingNavigator", "DeleteMenuItem"))
                           Assert.Contains(answers.Shown, Function(t) t.Contains("08122") AndAlso t.Contains("削除しますか"))
                       End Using
                       Assert.Equal("石井二郎", Value("T借主", "借主名", "借主コード", "08122"))
                       Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           Click(MenuItem(form, "T借主BindingNavigator", "DeleteMenuItem"))
                       End Using
                       Assert.Null(Value("T借主", "借主名", "借主コード", "08122"))
                       Sql("DELETE FROM T借主 WHERE 借主コード = @p0", newCode)

                       Click(MenuItem(form, "T借主BindingNavigator", "BackMenuItem"))
                       Pump()
                       Assert.True(form.IsDisposed OrElse Not form.Visible)
                   End Sub)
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

                       Dim menu = Application.OpenForms(0)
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
                           Find(Of BindingNavigator)(resident, "T入居者BindingNavigator").Items("T入居者BindingNavigatorSaveItem").PerformClick()
                       End Using
                       Assert.Equal("岡田花子（変更）", Value("T入居者", "入居者名", "入居者コード", "08201"))

                       Dim propertyForm = OpenForm(Of 物件情報)()
                       Find(Of Button)(propertyForm, "保証人Button").PerformClick()
                       Pump()
                       Dim guarantor = OpenForm(Of 保証人情報)()
                       Assert.Equal("岡田父", Find(Of TextBox)(guarantor, "保証人名TextBox").Text)
                       Assert.Equal({"96201"}, PropertyCodes(guarantor, "保証人抽出DataGridView"))
                       name = Find(Of TextBox)(guarantor, "保証人名TextBox")
                       Type(name, "岡田父（変更）")
                       Using answers As New Dialogs(DialogResult.OK)
                           Click(MenuItem(guarantor, "T保証人BindingNavigator", "SaveMenuItem"))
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
                       Find(Of Button)(propertyForm, "入居者Button").PerformClick()
                       Find(Of Button)(propertyForm, "保証人Button").PerformClick()
                       Pump()
                       For Each c In {
                           New With {.Form = CType(lessee, Form), .List = GetType(借主一覧表), .Table = "T借主", .Key = "借主コード", .Name = "借主名TextBox", .Wanted = "小川二郎", .Grid = "T借主DataGridView"},
                           New With {.Form = CType(OpenForm(Of 入居者情報)(), Form), .List = GetType(入居者一覧表), .Table = "T入居者", .Key = "入居者コード", .Name = "入居者名TextBox", .Wanted = "小川桃子", .Grid = "T入居者DataGridView"},
                           New With {.Form = CType(OpenForm(Of 保証人情報)(), Form), .List = GetType(保証人一覧表), .Table = "T保証人", .Key = "保証人コード", .Name = "保証人名TextBox", .Wanted = "小川母", .Grid = "T保証人DataGridView"}}
                           Find(Of Button)(c.Form, "一覧表Button").PerformClick()
                           Pump()
                           Dim list = Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType() Is c.List)
                           Dim grid = Find(Of DataGridView)(list, c.Grid)
                           Dim codes = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToList()
                           Dim all = Sql($"SELECT {c.Key} FROM {c.Table}").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).OrderBy(Function(x) x, StringComparer.Ordinal)
                           Assert.Equal(all, codes)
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
        Resident("08401", "森花子")
        Resident("08402", "森桃子")
        PropertyOf("96401", "森荘", "08401", "08401")
        OnUiThread(Sub()
                       Dim form = OpenLessee("08401")
                       Dim code = Find(Of ComboBox)(form, "借主コードComboBox")
                       code.Select()
                       code.Text = "08402"
                       form.Validate()
                       Find(Of Button)(form, "検索Button2").PerformClick()
                       Pump()
                       Assert.Equal("森二郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       Assert.Empty(PropertyCodes(form, "借主抽出DataGridView"))
                       Using answers As New Dialogs(DialogResult.OK)
                           Click(MenuItem(form, "T借主BindingNavigator", "SaveMenuItem"))
                       End Using
                       Assert.Equal("森一郎", Value("T借主", "借主名", "借主コード", "08401"))
                       Assert.Equal("森二郎", Value("T借主", "借主名", "借主コード", "08402"))
                       Using answers As New Dialogs(DialogResult.OK)
                           Search(form, "08409")
                           Assert.Contains(answers.Shown, Function(t) t.Contains("08409") AndAlso t.Contains("登録されていません"))
                       End Using
                       Assert.Equal("森二郎", Find(Of TextBox)(form, "借主名TextBox").Text)

                       Dim resident = OpenFromProperty(Of 入居者情報)("96401", "入居者Button")
                       Dim residentCode = Find(Of ComboBox)(resident, "入居者コードComboBox")
                       residentCode.Select()
                       residentCode.Text = "08402"
                       resident.Validate()
                       Find(Of Button)(resident, "検索Button2").PerformClick()
                       Pump()
                       Assert.Equal("森桃子", Find(Of TextBox)(resident, "入居者名TextBox").Text)
                       Using answers As New Dialogs(DialogResult.OK)
                           Click(MenuItem(resident, "T入居者BindingNavigator", "SaveMenuItem"))
                       End Using
                       Assert.Equal("森花子", Value("T入居者", "入居者名", "入居者コード", "08401"))
                       Assert.Equal("森桃子", Value("T入居者", "入居者名", "入居者コード", "08402"))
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
                       Assert.Equal({"96501"}, PropertyCodes(form, "借主抽出DataGridView"))
                       Click(MenuItem(form, "T借主BindingNavigator", "MoveNextMenuItem"))
                       Assert.Equal("08502", Find(Of ComboBox)(form, "借主コードComboBox").Text)
                       Assert.Equal({"96502"}, PropertyCodes(form, "借主抽出DataGridView"))

                       Find(Of TextBox)(form, "借主コードTextBox2").Text = "08501"
                       Find(Of Button)(form, "検索Button3").PerformClick()
                       Pump()
                       Assert.Equal("林一郎", Find(Of TextBox)(form, "借主名TextBox").Text)
                       Assert.Equal({"96501"}, PropertyCodes(form, "借主抽出DataGridView"))

                       Search(form, "08502")
                       Find(Of Button)(form, "開くButton").PerformClick()
                       Pump()
                       Assert.Equal("96502", Find(Of ComboBox)(OpenForm(Of 物件情報)(), "物件コードComboBox").Text)
                   End Sub)
    End Sub
End Class
