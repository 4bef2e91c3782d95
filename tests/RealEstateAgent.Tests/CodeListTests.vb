' The code box's drop-down on the person and staff screens follows a save and a delete, and still shows
' the code of the record on the screen.

Public Class CodeListTests

    <Fact>
    Public Sub A_record_added_is_listed_in_the_code_box_and_a_deleted_one_no_longer()
        ' Each of the five person and staff screens is tested in turn, created by name from the
        ' program's assembly, so each screen class must be RealEstateAgent.<role>情報.
        EnsureDatabase()
        OnUiThread(Sub()
                       For Each who In {"貸主", "借主", "入居者", "保証人", "担当者"}
                           ' The type name is built from the role word, e.g. 貸主 gives
                           ' RealEstateAgent.貸主情報; a name with no type makes GetType return
                           ' Nothing and CreateInstance throw.
                           Dim form = CType(Activator.CreateInstance(GetType(臨時メニュー).Assembly.GetType("RealEstateAgent." & who & "情報")), Form)
                           form.Show()
                           Pump()
                           Dim box = Find(Of ComboBox)(form, who & "コードComboBox")
                           Dim name = Find(Of TextBox)(form, who & "名TextBox")
                           ' A function rather than a list, so each call reads the drop-down's
                           ' display texts as they stand after the last click.
                           Dim listed = Function() box.Items.Cast(Of Object)().Select(Function(i) box.GetItemText(i)).ToList()
                           ' Two rounds of new record then change add two records, and the delete
                           ' removes the last one; the name is typed before every click so each
                           ' save has a value to write.
                           For Each button In {"新規登録Button", "変更Button", "新規登録Button", "変更Button", "削除Button"}
                               Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                                   ' Before the delete, the record on screen must be the newest
                                   ' one, the highest code listed, because the second change has
                                   ' just saved it.
                                   If button = "削除Button" Then Assert.Equal(listed().Max(), box.Text)
                                   name.Select()
                                   name.Text = who
                                   ' Selecting the button first moves the focus off the name box,
                                   ' as a mouse click would, so the typed name is validated before
                                   ' the click runs.
                                   Find(Of Button)(form, button).Select()
                                   Find(Of Button)(form, button).PerformClick()
                                   Pump()
                               End Using
                           Next
                           ' The drop-down must hold exactly the table's codes, compared as sorted
                           ' sequences, so a deleted code still listed or a new code not listed
                           ' fails.
                           Assert.Equal(Sql($"SELECT {who}コード FROM T{who} ORDER BY 1").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))), listed().OrderBy(Function(c) c))
                           form.Close()
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub Two_new_records_before_a_save_get_two_consecutive_codes()
        EnsureDatabase()
        OnUiThread(Sub()
                       ' 物件 is included here, with its own table name and its own required fields.
                       For Each who In {"物件", "貸主", "借主", "入居者", "保証人", "担当者"}
                           Dim form = CType(Activator.CreateInstance(GetType(臨時メニュー).Assembly.GetType("RealEstateAgent." & who & "情報")), Form)
                           form.Show()
                           Pump()
                           Dim codes As New List(Of String)
                           ' 新規登録 is pressed twice without a save in between, so the second code
                           ' has to be chosen while the first record is still unsaved.
                           For Each record In {1, 2}
                               Using New Dialogs(DialogResult.Yes)
                                   Find(Of Button)(form, "新規登録Button").PerformClick()
                                   Pump()
                               End Using
                               codes.Add(Find(Of ComboBox)(form, who & "コードComboBox").Text)
                               ' Fills what each screen needs before a save: for 物件 a name,
                               ' landlord 00001 and occupancy 無; for the others the name box gets
                               ' the role word.
                               For Each field In If(who = "物件", {"物件名称TextBox", "貸主コードComboBox", "入居有無ComboBox"}, {who & "名TextBox"})
                                   Find(Of Control)(form, field).Select()
                                   Find(Of Control)(form, field).Text = If(field.StartsWith("貸主"), "00001", If(field.StartsWith("入居"), "無", who))
                               Next
                               ' Moving the focus to 変更 validates the last field typed, as a click
                               ' there would.
                               Find(Of Button)(form, "変更Button").Select()
                           Next
                           ' One 変更 must save both new records.
                           Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                               Find(Of Button)(form, "変更Button").PerformClick()
                               Pump()
                           End Using
                           ' The codes are numeric strings, e.g. 00007 then 00008 passes, while
                           ' the same code twice or a gap fails.
                           Assert.Equal(CInt(codes(0)) + 1, CInt(codes(1)))
                           Dim table = If(who = "物件", "T物件情報", "T" & who)
                           ' Both codes must now be rows in the table, so a save that wrote only
                           ' the current record fails.
                           Assert.Equal(2, Sql($"SELECT COUNT(*) FROM {table} WHERE {who}コード IN (@p0, @p1)", codes(0), codes(1)).Rows(0)(0))
                           form.Close()
                       Next
                   End Sub)
    End Sub
End Class
