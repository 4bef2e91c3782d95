' The property screen 物件情報, opened as the program opens it (臨時メニュー → 物件情報Button), driven
' through its controls; results are read back from the test database.

Public Class PropertyInfoTests

    Private Shared Sub AddProperty(code As String, name As String, Optional rent As Integer = 50000)
        ' Deletes any row with this code before inserting, so a rerun or an earlier test that left
        ' the same code cannot trip the insert. Every related code is fixed at '00001', except the
        ' staff code at '0001', and the row starts with 入居有無 set to 無. The rent defaults to 50000
        ' unless a test passes its own.
        Sql("DELETE FROM T物件情報 WHERE 物件コード = @p0", code)
        Sql("INSERT INTO T物件情報 (物件コード, 物件名称, 貸主コード, 借主コード, 入居者コード, 保証人コード, 担当者コード, 入居有無, 賃料) VALUES (@p0, @p1, '00001', '00001', '00001', '00001', '0001', N'無', @p2)", code, name, rent)
    End Sub

    ''' <summary>
    ''' Opens the screen the way a user does, from 臨時メニュー. The form is then looked up by its type
    ''' name among the open forms, because the button click is what creates it. FirstOrDefault
    ''' returns the first match, and the assert fails the test when the click opened nothing.
    ''' </summary>
    Private Shared Function OpenPropertyForm() As Form
        Dim menu As New 臨時メニュー()
        menu.Show()
        Pump()
        Find(Of Button)(menu, "物件情報Button").PerformClick()
        Pump()
        Dim form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "物件情報")
        Assert.NotNull(form)
        Return form
    End Function

    Private Shared Sub Search(form As Form, code As String)
        ' The code goes into 物件コードComboBox2, which feeds 検索Button. The shown record's own code box
        ' is 物件コードComboBox, and the first test checks both boxes.
        P(form, "物件コードComboBox2").Text = code
        P(form, "検索Button").PerformClick()
        Pump()
    End Sub

    Private Shared Function IsOpen(name As String) As Boolean
        Return Application.OpenForms.Cast(Of Form)().Any(Function(f) f.GetType().Name = name)
    End Function

    ''' <summary>
    ''' Returns Nothing when no row has the code. This is how the delete and refusal tests tell a
    ''' missing row from one that holds a name.
    ''' </summary>
    Private Shared Function Name(code As String) As Object
        Dim rows = Sql("SELECT 物件名称 FROM T物件情報 WHERE 物件コード = @p0", code)
        Return If(rows.Rows.Count = 0, Nothing, rows.Rows(0)(0))
    End Function

    Private Shared Sub UseHostStandins()
        ' Both variables are set for the whole process, so they carry over to every program it
        ' starts afterwards. Putting RepoRoot/stubs/shell in front of PATH means programs in that
        ' folder are found before any of the same name elsewhere.
        Environment.SetEnvironmentVariable("HOST_STANDINS_LOG", HostLog)
        Environment.SetEnvironmentVariable("PATH", Path.Combine(RepoRoot, "stubs", "shell") & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    <Fact>
    Public Sub Finds_a_property_by_code_with_either_search_button()
        AddProperty("90001", "検索物件一")
        AddProperty("90002", "検索物件二")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90002")
                       ' 検索Button copies the searched code into the main code box as well as
                       ' loading the record, so both the code and the name are checked.
                       Assert.Equal("90002", P(form, "物件コードComboBox").Text)
                       Assert.Equal("検索物件二", P(form, "物件名称TextBox").Text)
                       ' The second search path types straight into the main code box and uses
                       ' 検索Button2 instead of the separate search box.
                       P(form, "物件コードComboBox").Text = "90001"
                       P(form, "検索Button2").PerformClick()
                       Pump()
                       Assert.Equal("検索物件一", P(form, "物件名称TextBox").Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Moves_first_next_previous_and_last()
        ' Only this test's properties: a sparse one left by another test would hold the move under Mono
        Sql("DELETE FROM T物件情報")
        ' With only these two rows in the table, first and last differ, and the expected last
        ' position is easy to derive.
        AddProperty("90011", "移動物件一")
        AddProperty("90012", "移動物件二")
        ' The codes are read before the form opens, so the position check compares against the row
        ' count the form loaded. For example, two rows give an expected last Position of 1.
        Dim codes = Sql("SELECT 物件コード FROM T物件情報").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToList()
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Using New Dialogs()
                           ' A Dialogs scope with no answers is open around the moves, so any
                           ' message box a move raises cannot block the UI thread.
                           P(form, "最初へButton").PerformClick()
                           Dim first As String = P(form, "物件コードComboBox").Text
                           P(form, "次へButton").PerformClick()
                           Dim second As String = P(form, "物件コードComboBox").Text
                           Assert.NotEqual(first, second)
                           P(form, "前へButton").PerformClick()
                           Assert.Equal(first, P(form, "物件コードComboBox").Text)
                           P(form, "MoveLastMenuItem").PerformClick()
                           Dim last As String = P(form, "物件コードComboBox").Text
                           ' 次へ on the last record must leave it shown and the BindingSource must
                           ' stay at Count - 1, not wrap or run past the end.
                           P(form, "次へButton").PerformClick()
                           Assert.Equal(last, P(form, "物件コードComboBox").Text)
                           Assert.Equal(codes.Count - 1, CType(P(form, "T物件情報BindingSource"), BindingSource).Position)
                           Assert.Contains(first, codes)
                           Assert.Contains(last, codes)
                       End Using
                   End Sub)
    End Sub

    <Fact>
    Public Sub Registers_a_new_property_under_the_next_code()
        ' On an empty table the next code starts at 00001, and the second registration must take
        ' 00002. That shows the code is the highest existing one plus one, padded to five digits.
        Sql("DELETE FROM T物件情報")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       For Each code In {"00001", "00002"}
                           ' Yes answers the confirmation that 新規登録Button raises before it sets up
                           ' the new record.
                           Using New Dialogs(DialogResult.Yes)
                               P(form, "新規登録Button").PerformClick()
                           End Using
                           Assert.Equal(code, P(form, "物件コードComboBox").Text)
                           P(form, "物件名称TextBox").Text = "新規物件" & code
                           P(form, "貸主コードComboBox").Text = "00001"
                           P(form, "入居有無ComboBox").Text = "無"
                           ' The save takes two answers: Yes for the confirmation, then OK for the
                           ' message that follows.
                           Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                               P(form, "変更Button").PerformClick()
                           End Using
                       Next
                   End Sub)
        ' Only the second registration is read back, and it is read after the UI work has
        ' finished.
        Assert.Equal("新規物件00002", Name("00002"))
    End Sub

    <Fact>
    Public Sub Changes_and_saves_a_property_from_the_button_and_the_menu()
        AddProperty("90031", "変更前")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90031")
                       P(form, "物件名称TextBox").Text = "変更後"
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                       Assert.Equal("変更後", Name("90031"))
                       P(form, "物件名称TextBox").Text = "メニューで変更"
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "SaveMenuItem").PerformClick()
                       End Using
                   End Sub)
        Assert.Equal("メニューで変更", Name("90031"))
    End Sub

    <Fact>
    Public Sub Deletes_a_property_only_after_yes()
        AddProperty("90041", "削除物件")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90041")
                       ' Mono's message box gives its No button DialogResult Cancel.
                       Using New Dialogs(DialogResult.Cancel)
                           P(form, "削除Button").PerformClick()
                       End Using
                       ' The answer other than Yes must leave the row in the table.
                       Assert.Equal("削除物件", Name("90041"))
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "削除Button").PerformClick()
                       End Using
                   End Sub)
        ' Name returns Nothing once the row is gone.
        Assert.Null(Name("90041"))
    End Sub

    <Fact>
    Public Sub Field_rules_amounts_dates_lists_equipment_and_pictures()
        AddProperty("90051", "項目物件")
        ' A second prefecture and railway come first in their lists, so choosing the test's one changes the selection.
        Sql("DELETE FROM T都道府県 WHERE 都道府県コード IN ('97', '98')")
        ' Prefecture 97 and railway 9701 exist only to sit ahead of the test's own entries.
        ' Without them, choosing 98 or 9801 might leave the selection where it already was, and no
        ' change event would fire.
        Sql("INSERT INTO T都道府県 (都道府県コード, 都道府県名) VALUES ('97', N'前県'), ('98', N'試験県')")
        Sql("DELETE FROM T市区町村 WHERE 市区町村コード = '980001'")
        Sql("INSERT INTO T市区町村 (市区町村コード, 市区町村名, 都道府県コード) VALUES ('980001', N'試験市', '98')")
        Sql("DELETE FROM T鉄道 WHERE 鉄道コード IN ('9701', '9801')")
        Sql("INSERT INTO T鉄道 (鉄道コード, 鉄道名) VALUES ('9701', N'前線'), ('9801', N'試験線')")
        Sql("DELETE FROM T駅名 WHERE 駅コード = '980101'")
        Sql("INSERT INTO T駅名 (駅コード, 駅名, 鉄道コード) VALUES ('980101', N'試験駅', '9801')")
        ' A 4×4 PNG is written to the temp folder so the picture box has a real file to load.
        Dim picture = Path.Combine(Path.GetTempPath(), "property-test.png")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90051")
                       ' answers stays open to absorb stray message boxes. It is disposed before
                       ' the scoped Dialogs for the equipment clear and recreated after it, so two
                       ' scopes are never open at once.
                       Dim answers As New Dialogs()
                       ' Amounts: rent times months.
                       P(form, "礼金の有無CheckBox").Checked = True
                       P(form, "敷金の有無CheckBox").Checked = True
                       P(form, "賃料TextBox").Text = "85000"
                       P(form, "礼金の月数ComboBox").Text = "2"
                       P(form, "敷金の月数ComboBox").Text = "1"
                       ' The amounts are rent times months: 85000 × 2 = 170000 for 礼金, and 85000 ×
                       ' 1 = 85000 for 敷金.
                       Assert.Equal("170000", P(form, "礼金の金額TextBox").Text)
                       Assert.Equal("85000", P(form, "敷金の金額TextBox").Text)
                       ' Dates picked on a calendar go into their box.
                       Dim day As New Date(2024, 4, 1)
                       P(form, "MonthCalendar4").SetDate(day)
                       ' The event is raised by name with the chosen range, as the calendar would
                       ' raise it when a day is picked.
                       Raise(P(form, "MonthCalendar4"), "OnDateSelected", New DateRangeEventArgs(day, day))
                       Assert.Equal(day, CDate(P(form, "入居年月日TextBox").Text))
                       ' MonthCalendar1 gets only the event, without SetDate. Its box must still
                       ' show the date from the event arguments.
                       Raise(P(form, "MonthCalendar1"), "OnDateSelected", New DateRangeEventArgs(day, day))
                       Assert.Equal(day, CDate(P(form, "入居可能年月日TextBox").Text))
                       ' Prefecture → city, railway → station.
                       P(form, "都道府県コードComboBox").Text = "98"
                       Pump()
                       ' After prefecture 98 is chosen, the filtered city source must list 980001,
                       ' the city inserted above under 98.
                       Assert.Contains("980001", CType(P(form, "Q市区町村抽出BindingSource"), BindingSource).Cast(Of DataRowView)().Select(Function(r) r("市区町村コード").ToString()))
                       P(form, "鉄道コードComboBox").Text = "9801"
                       Pump()
                       Assert.Contains("試験駅", CType(P(form, "Q駅名抽出BindingSource"), BindingSource).Cast(Of DataRowView)().Select(Function(r) r("駅名").ToString()))
                       ' The equipment clear.
                       P(form, "Equipment1CheckBox").Checked = True
                       P(form, "Equipment30CheckBox").Checked = True
                       ' answers is closed before the clear, whose confirmation needs its own Yes
                       ' and OK answers.
                       answers.Dispose()
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "設備クリアButton").PerformClick()
                       End Using
                       answers = New Dialogs()
                       ' The first and last equipment boxes both end up unticked after the clear.
                       Assert.False(P(form, "Equipment1CheckBox").Checked)
                       Assert.False(P(form, "Equipment30CheckBox").Checked)
                       ' Pictures.
                       P(form, "画像パス１TextBox").Text = picture
                       ' Typing a path into the text box must set the picture box's ImageLocation
                       ' to the same path.
                       Assert.Equal(picture, P(form, "画像パス１PictureBox").ImageLocation)
                       ' No message box may have appeared while the picture loaded.
                       Assert.Empty(answers.Shown)
                       answers.Dispose()
                   End Sub)
    End Sub

    <Fact>
    Public Sub Opens_the_related_screens_on_the_current_property()
        AddProperty("90061", "関連物件")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90061")
                       ' This scope absorbs any message box while the related screens open, and it
                       ' is disposed before the dialog loop below opens scopes of its own.
                       Dim answers As New Dialogs()
                       P(form, "貸主Button").PerformClick()
                       Assert.True(IsOpen("貸主情報"), "貸主情報 is not open")
                       P(form, "借主Button").PerformClick()
                       Assert.True(IsOpen("借主情報"), "借主情報 is not open")
                       P(form, "入居者Button").PerformClick()
                       Assert.True(IsOpen("入居者情報"), "入居者情報 is not open")
                       P(form, "保証人Button").PerformClick()
                       Assert.True(IsOpen("保証人情報"), "保証人情報 is not open")
                       P(form, "担当者Button").PerformClick()
                       Assert.True(IsOpen("担当者情報"), "担当者情報 is not open")
                       ' The click is raised with the label's first link, so the handler receives
                       ' a link argument as it would from a real click.
                       Raise(P(form, "市区町村情報LinkLabel"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(P(form, "市区町村情報LinkLabel").Links(0)))
                       Assert.True(IsOpen("市区町村情報"), "市区町村情報 is not open")
                       P(form, "コンボ登録Button").PerformClick()
                       Assert.True(IsOpen("コンボボックス"), "コンボボックス is not open")
                       answers.Dispose()
                       ' The management screens open as dialogs, closed here by the test.
                       For Each button In {"物件台帳Button", "入金管理Button", "支払管理Button", "修理管理Button", "損保管理Button"}
                           ' Buttons that sit on a tab page need their page selected first. For
                           ' any other parent TryCast gives Nothing and the tab is left as it is.
                           Dim page = TryCast(P(form, button).Parent, TabPage)
                           If page IsNot Nothing Then P(form, "タブインデックス").SelectedTab = page
                           Pump(50)
                           Using d As New Dialogs()
                               P(form, button).PerformClick()
                               ' Each management button must raise exactly one dialog, and that
                               ' dialog is closed when this scope ends.
                               Assert.True(d.Shown.Count = 1, button & " showed no dialog")
                           End Using
                       Next
                       P(form, "タブインデックス").SelectedTab = P(form, "物件台帳")
                       Pump(50)
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           ' 台帳に追加Button copies the current property into T物件台帳, which is checked
                           ' once the UI work has ended.
                           P(form, "台帳に追加Button").PerformClick()
                       End Using
                       answers = New Dialogs()
                       P(form, "一覧表Button").PerformClick()
                       Pump()
                       answers.Dispose()
                       Assert.True(IsOpen("物件一覧表"), "物件一覧表 is not open")
                   End Sub)
        ' The first T物件台帳 row for 90061 must carry the property's name.
        Assert.Equal("関連物件", Sql("SELECT 物件名称 FROM T物件台帳 WHERE 物件コード = '90061'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Prints_the_property_report_and_the_histories()
        AddProperty("90071", "印刷物件")
        UseHostStandins()
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90071")
                       P(form, "印刷Button").PerformClick()
                       Pump()
                       Assert.True(IsOpen("印刷"), "印刷 is not open")
                       Dim report = Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType().Name = "印刷")
                       ' The report form holds a DataGridView inside ReportViewer1, and its
                       ' DataTable is read directly. Exactly one row, 印刷物件, shows that the report
                       ' covers only the searched property.
                       Dim shown = CType(report.Controls.Find("ReportViewer1", True).First().Controls.OfType(Of DataGridView)().First().DataSource, DataTable)
                       Assert.Equal({"印刷物件"}, shown.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("物件名称"))).ToArray())
                       For Each button In {P(form, "入金履歴印刷Button"), P(form, "支払履歴印刷Button"), P(form, "修理履歴印刷Button"), P(form, "損害保険履歴印刷Button"), P(form, "更新履歴印刷Button"), P(form, "物件台帳印刷Button")}
                           ' CType fails if a history button is not directly on a TabPage, so each
                           ' button's parent page is selected before the click.
                           P(form, "タブインデックス").SelectedTab = CType(button.Parent, TabPage)
                           Pump(50)
                           button.PerformClick()
                       Next
                   End Sub)
        Dim log = HostLogText()
        ' Each history and ledger report name must appear in the text read from the log file set
        ' up by UseHostStandins.
        For Each report In {"R入金履歴", "R支払履歴", "R修理履歴", "R損害保険履歴", "R更新履歴", "R物件台帳"}
            Assert.Contains(report, log)
        Next
        ' After printing, T抽出's first row must hold the code of the property that was printed.
        Assert.Equal("90071", Sql("SELECT コード抽出 FROM T抽出").Rows(0)(0))
    End Sub

    ''' <summary>
    ''' Raises a link. Mono 6.8's Process.Start of a web address throws Win32Exception before any opener
    ''' runs, so then only that the handler reached Process.Start can be seen, not the address.
    ''' </summary>
    Private Shared Function ReachesShell(control As Object, method As String, args As EventArgs) As Boolean
        Try
            Raise(control, method, args)
            Return True
        Catch ex As TargetInvocationException When TypeOf ex.InnerException Is ComponentModel.Win32Exception
            ' Checking the inner stack trace confirms the handler reached Process.Start and did
            ' not fail earlier.
            Assert.Contains("Process.Start", ex.InnerException.StackTrace)
            Return False
        End Try
    End Function

    <Fact>
    Public Sub Links_reach_the_shell_and_the_timer_shows_today()
        AddProperty("90081", "リンク物件")
        UseHostStandins()
        Dim logged = True
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90081")
                       ' And, unlike AndAlso, evaluates both operands, so every link is raised
                       ' even after an earlier one returned False. Any False clears logged.
                       logged = ReachesShell(P(form, "郵便番号LinkLabel1"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(P(form, "郵便番号LinkLabel1").Links(0))) And logged
                       logged = ReachesShell(P(form, "鉄道一覧LinkLabel"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(P(form, "鉄道一覧LinkLabel").Links(0))) And logged
                       logged = ReachesShell(P(form, "住所検索LinkLabel"), "OnClick", EventArgs.Empty) And logged
                       ' The date box is emptied so that only the timer can refill it.
                       P(form, "本日日付TextBox").Text = ""
                       ' The wait gives the form's timer a chance to tick and write today's date
                       ' back into the box.
                       Pump(1500)
                       Assert.Equal(Format(Today, "yyyy/MM/dd"), P(form, "本日日付TextBox").Text)
                   End Sub)
        ' When any link ended in the Win32Exception, no shell program ran, so there is no log to
        ' check.
        If Not logged Then Return
        ' The pause gives the program started on PATH time to write its log before it is read.
        Pump(1000)
        Dim log = HostLogText()
        ' The zip code link and the address search must have passed their addresses, which the log
        ' is checked for by these substrings.
        Assert.Contains("japanpost", log)
        Assert.Contains("maps/search", log)
    End Sub

    ' Faults in the rules the jobs rest on.

    <Fact>
    Public Sub Searching_by_a_typed_code_leaves_the_shown_record_as_it_was()
        AddProperty("90091", "元の物件")
        AddProperty("90092", "探す物件")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       ' The screen first shows 90091, which is the record that must not be
                       ' overwritten.
                       Search(form, "90091")
                       P(form, "物件コードComboBox").Focus()
                       P(form, "物件コードComboBox").Text = "90092"
                       ' A click moves the focus to the button first.
                       Assert.True(P(form, "検索Button2").Focus(), "the focus stays in the code box")
                       P(form, "検索Button2").PerformClick()
                       Pump()
                       ' 検索Button2 must load the typed code's record into the screen, not edit the
                       ' record that was shown.
                       Assert.Equal("探す物件", P(form, "物件名称TextBox").Text)
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                   End Sub)
        ' After saving, 90091 keeps its name and 90092 keeps its own. A search therefore must not
        ' write the typed code onto the previously shown record.
        Assert.Equal("元の物件", Name("90091"))
        Assert.Equal("探す物件", Name("90092"))
    End Sub

    <Fact>
    Public Sub A_new_property_without_its_required_fields_is_not_saved()
        AddProperty("90101", "必須物件")
        ' The expected new code is the highest existing code plus one, padded to five digits. For
        ' example, a highest code of 90101 gives "90102". CInt throws if any existing code is not
        ' numeric.
        Dim expected = (Sql("SELECT 物件コード FROM T物件情報").Rows.Cast(Of DataRow)().Max(Function(r) CInt(r(0))) + 1).ToString("D5")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Using New Dialogs(DialogResult.Yes)
                           P(form, "新規登録Button").PerformClick()
                       End Using
                       Using d As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           ' Saving with the name left empty must raise the "物件名称を入力して下さい。"
                           ' message.
                           P(form, "変更Button").PerformClick()
                           Assert.Contains(d.Shown, Function(s) s.Contains("物件名称を入力して下さい。"))
                       End Using
                   End Sub)
        ' No row may exist under the code the new record would have taken.
        Assert.Null(Name(expected))
    End Sub

    ''' <summary>
    ''' A new property whose code another screen has saved meanwhile is not saved: the database's refusal is
    ''' shown, the cursor comes back and the screen stays on the record.
    ''' </summary>
    <Fact>
    Public Sub A_new_property_under_a_code_saved_meanwhile_shows_the_refusal()
        AddProperty("90161", "先の物件")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Using New Dialogs(DialogResult.Yes)
                           P(form, "新規登録Button").PerformClick()
                       End Using
                       ' The code is taken from the screen, then inserted straight into the table
                       ' under that code before the screen saves. This stands in for another
                       ' screen saving first.
                       Dim code = P(form, "物件コードComboBox").Text
                       AddProperty(code, "別の画面の物件")
                       P(form, "物件名称TextBox").Text = "後の物件"
                       P(form, "貸主コードComboBox").Text = "00001"
                       P(form, "入居有無ComboBox").Text = "無"
                       Using d As New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                           ' Exactly two message boxes are expected: the confirmation and the
                           ' database's refusal. Neither may say 保存しました.
                           Assert.Equal(2, d.Shown.Count)
                           Assert.DoesNotContain(d.Shown, Function(s) s.Contains("保存しました"))
                       End Using
                       ' The cursor must be back to the default after the refusal, and the screen
                       ' must still show the new code.
                       Assert.Equal(Cursors.Default, form.Cursor)
                       Assert.Equal(code, P(form, "物件コードComboBox").Text)
                       ' The row saved first keeps its name, because the refused save wrote
                       ' nothing over it.
                       Assert.Equal("別の画面の物件", Name(code))
                   End Sub)
    End Sub

    ''' <summary>
    ''' A parking space keeps disabled what its type disables, also when its row still holds a dwelling's
    ''' parking tick, a facility of 有 or an other facility's name.
    ''' </summary>
    <Fact>
    Public Sub A_parking_space_leaves_the_parking_fee_facility_details_and_remarks_disabled()
        AddProperty("90171", "駐車場物件")
        ' 種類 is set to 駐車場 on a row that also keeps a parking tick, 電気３ set to 有 and a named other
        ' facility. Those are the values that would otherwise enable the boxes checked below.
        Sql("UPDATE T物件情報 SET 種類 = N'駐車場', 駐車場の有無 = 1, 電気３ = N'有', 設備その他１テキスト = N'物置' WHERE 物件コード = '90171'")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90171")
                       Assert.Equal("駐車場", P(form, "種類ComboBox").Text)
                       For Each box In {"駐車場の金額TextBox", "アンペアComboBox", "電気備考TextBox", "設備その他１備考TextBox"}
                           ' The box name is passed as the message, so a failure says which box
                           ' was enabled.
                           Assert.False(P(form, box).Enabled, box)
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub Amounts_follow_a_later_change_of_rent_and_an_empty_month_leaves_its_amount()
        AddProperty("90111", "金額物件")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90111")
                       P(form, "更新料の有無CheckBox").Checked = True
                       P(form, "敷金の有無CheckBox").Checked = True
                       P(form, "更新料の月数ComboBox").Text = "1"
                       ' 敷金 has no months but a typed amount. Rent changes must leave that amount
                       ' alone.
                       P(form, "敷金の月数ComboBox").Text = ""
                       P(form, "敷金の金額TextBox").Text = "12345"
                       P(form, "賃料TextBox").Text = "60000"
                       ' One month of 更新料 follows each rent change: 60000, then 70000.
                       Assert.Equal("60000", P(form, "更新料の金額TextBox").Text)
                       P(form, "賃料TextBox").Text = "70000"
                       Assert.Equal("70000", P(form, "更新料の金額TextBox").Text)
                       Assert.Equal("12345", P(form, "敷金の金額TextBox").Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub A_click_into_an_amount_with_no_months_shows_the_hint_and_then_lets_the_months_be_chosen()
        ' The rent of 100000 makes the expected amount easy to check: two months give 200000.
        AddProperty("90112", "月数物件", 100000)
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90112")
                       For Each item In {"礼金", "敷金", "更新料"}
                           P(form, item & "の有無CheckBox").Checked = True
                           Dim amount As TextBox = P(form, item & "の金額TextBox")
                           Using d As New Dialogs()
                               ' The button-down of a click, as Mono hands it to the box; the message box takes the button-up.
                               GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(amount, {Message.Create(amount.Handle, &H201, New IntPtr(1), New IntPtr(&H50005))})
                               Pump()
                               ' The hint may appear once or twice per box, but every box shown
                               ' must be that item's months hint.
                               Assert.InRange(d.Shown.Count, 1, 2)
                               Assert.All(d.Shown, Sub(s) Assert.Contains(item & "の月数を入力してください。", s))
                               ' Holding the mouse, the amount box would take the next click (into the months box) and show the hint again.
                               Assert.False(amount.Capture, item & "の金額TextBox holds the mouse")
                               P(form, item & "の月数ComboBox").Text = "2"
                               ' Focusing the amount box after the months are chosen must fill in
                               ' rent × months, which is 100000 × 2 = 200000.
                               amount.Focus()
                               Assert.Equal("200000", amount.Text)
                               ' The count stays within the same range, so choosing the months
                               ' must not bring the hint back.
                               Assert.InRange(d.Shown.Count, 1, 2)
                           End Using
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub Back_closes_the_screen_while_a_property_with_empty_number_boxes_is_shown()
        ' The row is inserted without the numeric columns the test name refers to, so the screen
        ' shows a record with empty number boxes when 戻る is pressed.
        AddProperty("90121", "閉じる物件")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90121")
                       P(form, "戻るButton").PerformClick()
                       Pump()
                       ' The screen is found by type name. Any 物件情報 still open fails the test.
                       Assert.False(IsOpen("物件情報"), "物件情報 is still open")
                   End Sub)
    End Sub

    <Fact>
    Public Sub Emptied_date_and_number_boxes_are_left_and_saved_as_no_value()
        AddProperty("90131", "日付物件")
        ' The move-in date and 占有面積 start with values, so emptying them is a real change that must
        ' reach the table.
        Sql("UPDATE T物件情報 SET 入居年月日 = '2020-04-01', 占有面積 = 50 WHERE 物件コード = '90131'")
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90131")
                       P(form, "占有面積TextBox").Focus()
                       P(form, "占有面積TextBox").Text = ""
                       ' The emptied number box must let the focus go, not hold it with a
                       ' validation error.
                       Assert.True(P(form, "変更Button").Focus(), "the focus stays in the emptied number box")
                       ' The date box sits on a tab page, which is selected so the box is on the
                       ' shown page before it is emptied.
                       P(form, "タブインデックス").SelectedTab = P(form, "入居年月日TextBox").Parent
                       Pump()
                       P(form, "入居年月日TextBox").Text = ""
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                   End Sub)
        ' Both emptied boxes must be saved as DBNull, not as 0 or an empty string.
        Assert.True(IsDBNull(Sql("SELECT 入居年月日 FROM T物件情報 WHERE 物件コード = '90131'").Rows(0)(0)))
        Assert.True(IsDBNull(Sql("SELECT 占有面積 FROM T物件情報 WHERE 物件コード = '90131'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub A_building_of_this_year_is_0_years_old_when_the_screen_opens()
        ' With the table emptied, the new row is the only one, so the screen opens on it.
        Sql("DELETE FROM T物件情報")
        AddProperty("90141", "新築物件")
        ' 建築年 is set to today, so the age the screen works out on opening must be "0".
        Sql("UPDATE T物件情報 SET 建築年 = @p0 WHERE 物件コード = '90141'", Today)
        OnUiThread(Sub() Assert.Equal("0", P(OpenPropertyForm(), "築年数TextBox").Text))
    End Sub

    <Fact>
    Public Sub City_and_station_names_follow_the_shown_property()
        Sql("DELETE FROM T物件情報")
        For Each i In {5, 6}
            ' Each property's city and station come second in their lists.
            Sql("DELETE FROM T市区町村 WHERE 都道府県コード = @p0", "9" & i)
            Sql("DELETE FROM T駅名 WHERE 鉄道コード = @p0", "9" & i & "01")
            ' For i = 6, prefecture 96 gets 960001 前市 and 960002 名6市. The property's city is the
            ' second, 960002.
            Sql("INSERT INTO T市区町村 (市区町村コード, 市区町村名, 都道府県コード) VALUES (@p1, N'前市', @p0), (@p2, @p3, @p0)", "9" & i, "9" & i & "0001", "9" & i & "0002", "名" & i & "市")
            ' For i = 6, railway 9601 gets station 961 前駅 and station 962 名6駅. The property's
            ' station is the second, 962.
            Sql("INSERT INTO T駅名 (駅コード, 駅名, 鉄道コード) VALUES (@p1, N'前駅', @p0), (@p2, @p3, @p0)", "9" & i & "01", "9" & i & "1", "9" & i & "2", "名" & i & "駅")
            ' The codes become 90155 and 90156, one for each prefecture.
            AddProperty("9015" & i, "名前物件")
            Sql("UPDATE T物件情報 SET 都道府県コード = @p1, 市区町村コード = @p2, 鉄道コード = @p3, 駅コード = @p4 WHERE 物件コード = @p0", "9015" & i, "9" & i, "9" & i & "0002", "9" & i & "01", "9" & i & "2")
        Next
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       ' One 次へ must land on 90156, and its city and station names must be shown.
                       P(form, "次へButton").PerformClick()
                       Pump()
                       Assert.Equal("名6市", P(form, "市区町村名TextBox").Text)
                       Assert.Equal("名6駅", P(form, "駅名TextBox").Text)
                       ' Typed codes: the text goes into the box's own text field, as a key press puts it.
                       For Each box In {"市区町村コードComboBox", "駅コードComboBox"}
                           ' The codes are those of the first entry in each list, 960001 and 961.
                           ' The name boxes must then follow the typed codes to 前市 and 前駅.
                           GetType(ComboBox).GetField("textbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(P(form, box)).Text = If(box.StartsWith("駅"), "961", "960001")
                       Next
                       Assert.Equal("前市", P(form, "市区町村名TextBox").Text)
                       Assert.Equal("前駅", P(form, "駅名TextBox").Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Code_boxes_list_the_codes_added_since_the_screen_opened_and_keep_the_one_chosen()
        AddProperty("90161", "一覧物件")
        ' Each key names both a table and its code column. 担当者 takes a four-digit code and 構造 and
        ' 間取り take two digits, while the others share the property's code.
        Dim codes As New Dictionary(Of String, String) From {{"貸主", "90161"}, {"借主", "90161"}, {"入居者", "90161"}, {"保証人", "90161"}, {"担当者", "9161"}, {"構造", "96"}, {"間取り", "96"}}
        For Each item In codes
            ' Only the fixed keys are put into the SQL text. The code value goes in as a
            ' parameter.
            Sql($"DELETE FROM T{item.Key} WHERE {item.Key}コード = @p0", item.Value)
        Next
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90161")
                       For Each item In codes
                           ' Added as on its own screen while 物件情報 is open; pressing the box reads it into the list.
                           Sql($"INSERT INTO T{item.Key} ({item.Key}コード, {item.Key}名) VALUES (@p0, @p1)", item.Value, item.Key & "一覧")
                           Dim box As ComboBox = P(form, item.Key & "コードComboBox")
                           Raise(box, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                           ' If the list was not reloaded, FindStringExact returns -1 and the
                           ' selection is cleared, so the name check fails.
                           box.SelectedIndex = box.FindStringExact(item.Value)
                           Assert.Equal(item.Key & "一覧", P(form, item.Key & "名TextBox").Text)
                       Next
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                   End Sub)
        Dim saved = Sql("SELECT * FROM T物件情報 WHERE 物件コード = '90161'").Rows(0)
        For Each item In codes
            ' Each saved code column must hold the chosen code, so every pick must have reached
            ' the record before the save.
            Assert.Equal(item.Value, saved(item.Key & "コード"))
        Next
    End Sub

    <Fact>
    Public Sub A_new_property_keeps_the_railway_station_and_group_of_the_one_shown_before_when_chosen_from_their_lists()
        ' A railway with one station, and a group, held by the property shown before the new one.
        Sql("DELETE FROM T鉄道 WHERE 鉄道コード = '9171'")
        Sql("DELETE FROM T駅名 WHERE 鉄道コード = '9171'")
        Sql("INSERT INTO T鉄道 (鉄道コード, 鉄道名) VALUES ('9171', N'一駅線')")
        ' The railway and station share the code 9171, and the group uses 917.
        Sql("INSERT INTO T駅名 (駅コード, 駅名, 鉄道コード) VALUES ('9171', N'一駅', '9171')")
        AddProperty("90171", "前の物件")
        Sql("UPDATE T物件情報 SET 鉄道コード = '9171', 駅コード = '9171', グループコード = '917' WHERE 物件コード = '90171'")
        Dim code As String = Nothing
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Search(form, "90171")
                       Using New Dialogs(DialogResult.Yes)
                           P(form, "新規登録Button").PerformClick()
                       End Using
                       ' The new record's code is kept so the saved row can be read back after the
                       ' UI work.
                       code = P(form, "物件コードComboBox").Text
                       For Each item In {"鉄道コード", "駅コード", "グループコード"}
                           ' Pressed, then the item clicked in its list, as Mono's list does it.
                           Dim box As ComboBox = P(form, item & "ComboBox")
                           Raise(box, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                           ' The group list holds 917, while the railway and station lists hold
                           ' 9171.
                           box.SelectedIndex = box.FindStringExact(If(item.StartsWith("グループ"), "917", "9171"))
                           ' The commit event follows the selection, as after a click in the list.
                           ' The values were already on the property shown before, so the new
                           ' record must still save them.
                           Raise(box, "OnSelectionChangeCommitted", EventArgs.Empty)
                       Next
                       P(form, "物件名称TextBox").Text = "次の物件"
                       P(form, "貸主コードComboBox").Text = "00001"
                       P(form, "入居有無ComboBox").Text = "無"
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                   End Sub)
        Dim saved = Sql("SELECT 鉄道コード, 駅コード, グループコード FROM T物件情報 WHERE 物件コード = @p0", code).Rows(0)
        ' All three columns are compared as strings, in the order of the SELECT.
        Assert.Equal({"9171", "9171", "917"}, saved.ItemArray.Select(Function(v) v.ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub A_new_property_keeps_all_its_equipment_ticks_and_a_tick_taken_off_stays_off()
        EnsureDatabase()
        Dim code As String = Nothing
        ' The lambda reads code when it is called, not when it is defined, so it only works after
        ' code has been set on the UI thread.
        Dim ticks = Function() Sql("SELECT 設備１チェック, 設備２チェック, 設備３チェック FROM T物件情報 WHERE 物件コード = @p0", code).Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray()
        OnUiThread(Sub()
                       Dim form As Object = OpenPropertyForm()
                       Using New Dialogs(DialogResult.Yes)
                           P(form, "新規登録Button").PerformClick()
                       End Using
                       code = P(form, "物件コードComboBox").Text
                       P(form, "物件名称TextBox").Text = "設備物件"
                       P(form, "貸主コードComboBox").Text = "00001"
                       P(form, "入居有無ComboBox").Text = "無"
                       For Each i In {1, 2, 3}
                           P(form, "Equipment" & i & "CheckBox").Checked = True
                       Next
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                       ' Right after the first save, all three ticks must be stored as True.
                       Assert.Equal({"True", "True", "True"}, ticks())
                       P(form, "Equipment2CheckBox").Checked = False
                       Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                           P(form, "変更Button").PerformClick()
                       End Using
                   End Sub)
        ' Unticking 設備２ and saving again must store False for that tick alone, while the other two
        ' stay True.
        Assert.Equal({"True", "False", "True"}, ticks())
    End Sub
End Class
