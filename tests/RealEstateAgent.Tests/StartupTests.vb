''' <summary>
''' Shows 臨時メニュー on the UI thread and checks that it is visible and that its direct child buttons
''' carry exactly the five captions, sorted first so their order does not matter.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub The_menu_opens_with_its_buttons()
        OnUiThread(Sub()
                       Dim menu As New 臨時メニュー()
                       menu.Show()
                       Pump()
                       Assert.True(menu.Visible)
                       Dim buttons = menu.Controls.OfType(Of Button)().Select(Function(b) b.Text).ToList()
                       Assert.Equal({"物件情報", "物件情報２", "会社情報", "設備登録", "損保更新管理"}.OrderBy(Function(s) s), buttons.OrderBy(Function(s) s))
                   End Sub)
    End Sub
End Class
