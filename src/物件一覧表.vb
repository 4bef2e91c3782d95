Public Class 物件一覧表

    Private Sub 物件一覧表_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Q物件一覧表TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.Q物件一覧表)
        Me.Q物件一覧表BindingSource.Sort = "物件コード ASC"
        件数表示()
        キャプションLabel.Text = ""

        会社情報.Show()
        ' 会社情報 is opened only to read its full-screen setting.
        If 会社情報.全面表示CheckBox.Checked = True Then Me.WindowState = FormWindowState.Maximized
        会社情報.Close()

        HelpProvider1.SetShowHelp(Me, True)
        HelpProvider1.HelpNamespace = "http://help.example/manual/index.html"
    End Sub

    ''' <summary>
    ''' The count of the rows the list shows, so it follows the list's filter.
    ''' </summary>
    Private Sub 件数表示()
        件数TextBox.Text = String.Format("{0:##,###,###}", Me.Q物件一覧表BindingSource.Count)
    End Sub

    ''' <summary>
    ''' 開く, 物件情報 and a double click open the chosen property in 物件情報 by its code.
    ''' </summary>
    Private Sub 開くButton_Click(sender As Object, e As EventArgs) Handles 開くButton.Click, 物件情報Button.Click, Q物件一覧表DataGridView.DoubleClick
        物件を開く(Me.Q物件一覧表DataGridView, 0)
    End Sub

    ''' <summary>
    ''' Opens the property of the grid's current row, whose code is in column 列, in 物件情報 (物件台帳 opens its lines so too).
    ''' </summary>
    Friend Shared Sub 物件を開く(表 As DataGridView, 列 As Integer)
        Dim コード As Integer
        ' With no current row, コード stays 0 and the box gets "00000"; 42 becomes "00042".
        On Error Resume Next
        コード = 表.CurrentRow.Cells(列).Value.ToString

        物件情報.Show()
        物件情報.物件コードComboBox.Text = コード.ToString("D5")
        物件情報.検索Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' The 30 設備 boxes, the n-th for the list's 設備ｎチェック.
    ''' </summary>
    Private Function 設備チェック() As CheckBox()
        Return New CheckBox() {EquipmentCheckBox1, EquipmentCheckBox2, EquipmentCheckBox3, EquipmentCheckBox4, EquipmentCheckBox5, EquipmentCheckBox6, EquipmentCheckBox7, EquipmentCheckBox8, EquipmentCheckBox9, EquipmentCheckBox10,
                                 EquipmentCheckBox11, EquipmentCheckBox12, EquipmentCheckBox13, EquipmentCheckBox14, EquipmentCheckBox15, EquipmentCheckBox16, EquipmentCheckBox17, EquipmentCheckBox18, EquipmentCheckBox19, EquipmentCheckBox20,
                                 EquipmentCheckBox21, EquipmentCheckBox22, 設備２３チェックCheckBox, 設備２４チェックCheckBox, 設備２５チェックCheckBox, 設備２６チェックCheckBox, 設備２７チェックCheckBox, 設備２８チェックCheckBox, 設備２９チェックCheckBox, 設備３０チェックCheckBox}
    End Function

    ''' <summary>
    ''' The ticked 設備, 住居 or 駐車場 (told apart as 物件情報 does: 駐車場 or not) and 入居有無 narrow the list together.
    ''' Under Mono choosing the 入居有無 that the box held before it was emptied raises no TextChanged, only SelectionChangeCommitted.
    ''' </summary>
    Private Sub 絞り込み(sender As Object, e As EventArgs) Handles EquipmentCheckBox1.CheckedChanged, EquipmentCheckBox2.CheckedChanged, EquipmentCheckBox3.CheckedChanged, EquipmentCheckBox4.CheckedChanged, EquipmentCheckBox5.CheckedChanged, EquipmentCheckBox6.CheckedChanged,
                                                                             EquipmentCheckBox7.CheckedChanged, EquipmentCheckBox8.CheckedChanged, EquipmentCheckBox9.CheckedChanged, EquipmentCheckBox10.CheckedChanged, EquipmentCheckBox11.CheckedChanged, EquipmentCheckBox12.CheckedChanged,
                                                                             EquipmentCheckBox13.CheckedChanged, EquipmentCheckBox14.CheckedChanged, EquipmentCheckBox15.CheckedChanged, EquipmentCheckBox16.CheckedChanged, EquipmentCheckBox17.CheckedChanged, EquipmentCheckBox18.CheckedChanged,
                                                                             EquipmentCheckBox19.CheckedChanged, EquipmentCheckBox20.CheckedChanged, EquipmentCheckBox21.CheckedChanged, EquipmentCheckBox22.CheckedChanged, 設備２３チェックCheckBox.CheckedChanged, 設備２４チェックCheckBox.CheckedChanged,
                                                                             設備２５チェックCheckBox.CheckedChanged, 設備２６チェックCheckBox.CheckedChanged, 設備２７チェックCheckBox.CheckedChanged, 設備２８チェックCheckBox.CheckedChanged, 設備２９チェックCheckBox.CheckedChanged, 設備３０チェックCheckBox.CheckedChanged,
                                                                             全てRadioButton.CheckedChanged, 住居RadioButton.CheckedChanged, 駐車場RadioButton.CheckedChanged, 入居有無ComboBox.TextChanged, 入居有無ComboBox.SelectionChangeCommitted
        Dim 条件 As New List(Of String)
        Dim 設備() As CheckBox = 設備チェック()
        For I As Integer = 0 To 29
            If 設備(I).Checked Then 条件.Add("[設備" & StrConv(I + 1, VbStrConv.Wide) & "チェック] = True")
        Next I
        If 住居RadioButton.Checked Then 条件.Add("ISNULL([種類], '') <> '駐車場'")
        If 駐車場RadioButton.Checked Then 条件.Add("[種類] = '駐車場'")
        If 入居有無ComboBox.Text <> "" Then 条件.Add("[入居有無] = '" & 入居有無ComboBox.Text & "'")
        Me.Q物件一覧表BindingSource.Filter = String.Join(" AND ", 条件)
        件数表示()
    End Sub

    Private Sub 設備クリアButton_Click(sender As Object, e As EventArgs) Handles 設備クリアButton.Click
        For Each 設備 As CheckBox In 設備チェック()
            設備.Checked = False
        Next
        Me.Q物件一覧表BindingSource.RemoveFilter()
        件数表示()
    End Sub

    Private Sub 金額クリアButton_Click(sender As Object, e As EventArgs) Handles 金額クリアButton.Click
        Me.Q物件一覧表BindingSource.RemoveFilter()
        件数表示()
    End Sub

    Private Sub メニューButton_Click(sender As Object, e As EventArgs) Handles メニューButton.Click
        メニューへ戻る(Me)
    End Sub

    ''' <summary>
    ''' Asks, then closes every form but the menu (物件台帳's メニュー too); 画面 shows the wait cursor.
    ''' </summary>
    Friend Shared Sub メニューへ戻る(画面 As Form)
        If MsgBox("　　処理を中止します。よろしいですか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        画面.Cursor = Cursors.WaitCursor
        ' Closes every open form except index 0, the menu, counting down because each Close
        ' removes a form from OpenForms.
        For I As Integer = Application.OpenForms.Count - 1 To 1 Step -1
            Application.OpenForms(I).Close()
        Next I
        画面.Cursor = Cursors.Default
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Close()
    End Sub

    Private Sub 印刷Button_Click(sender As Object, e As EventArgs) Handles 印刷Button.Click
        ' The report database must sit beside the executable.
        Dim FileName As String = My.Application.Info.DirectoryPath & "\「街の不動産屋さん」印刷プロジェクト.accdb"
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim appAccess As Object = CreateObject("Access.Application")
            appAccess.opencurrentdatabase(FileName)
            appAccess.visible = True
            appAccess.DoCmd.OpenReport("R物件一覧表", Microsoft.Office.Interop.Access.AcView.acViewPreview)
            appAccess = Nothing
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
