''' <summary>
''' Temporary menu: two buttons each open one property information screen, and one button each opens
''' the screens that no other screen opens (会社情報, 設備登録, 損保更新管理).
''' </summary>
Public Class 臨時メニュー

    Private Sub 物件情報Button_Click(sender As Object, e As EventArgs) Handles 物件情報Button.Click
        物件情報.Show()
    End Sub

    Private Sub 物件情報2Button_Click(sender As Object, e As EventArgs) Handles 物件情報2Button.Click
        PropertyInfoForm.Show()
    End Sub

    Private Sub 会社情報Button_Click(sender As Object, e As EventArgs) Handles 会社情報Button.Click
        会社情報.Show()
    End Sub

    Private Sub 設備登録Button_Click(sender As Object, e As EventArgs) Handles 設備登録Button.Click
        設備登録.Show()
    End Sub

    Private Sub 損保更新管理Button_Click(sender As Object, e As EventArgs) Handles 損保更新管理Button.Click
        損保更新管理.Show()
    End Sub
End Class
