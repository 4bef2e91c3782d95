''' <summary>
''' Temporary menu whose two buttons each open one property information screen.
''' </summary>
Public Class 臨時メニュー

    Private Sub 物件情報Button_Click(sender As Object, e As EventArgs) Handles 物件情報Button.Click
        物件情報.Show()
    End Sub

    Private Sub 物件情報2Button_Click(sender As Object, e As EventArgs) Handles 物件情報2Button.Click
        PropertyInfoForm.Show()
    End Sub
End Class
