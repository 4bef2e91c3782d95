' Handles the input helpers, image viewers and shortcut links of the 物件情報 form. The date TextBoxes
' show their own MonthCalendar while focused, copy a picked date into themselves and hide the
' calendar on Leave, while the 整備予定 boxes take today's date on double-click. Two lookup handlers
' move an extraction grid's current cell to the row whose code matches a ComboBox, and they run on
' a button click and on every text change of that ComboBox. Thumbnails hand the path in their
' paired TextBox to a shared viewer form, links open fixed folders through the shell, and one
' label joins a prefix held on 会社情報 with the address.
Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' components is disposed only on an explicit Dispose call (disposing True); when
            ' called from a finalizer, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Hiding on Leave keeps MonthCalendar4 from covering other fields once focus moves on.
    ''' </summary>
    Private Sub 入居年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 入居年月日TextBox.Leave

        MonthCalendar4.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the calendar as soon as the box gains focus, by mouse or Tab, so a date can be picked
    ''' instead of typed.
    ''' </summary>
    Private Sub 更新年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 更新年月日TextBox.Enter

        MonthCalendar5.Visible = True

    End Sub

    ''' <summary>
    ''' SelectionStart is a Date assigned to a String property, so the text takes the current
    ''' culture's date format, and only the start of a multi-day range is kept.
    ''' </summary>
    Private Sub MonthCalendar5_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar5.DateSelected
        更新年月日TextBox.Text = MonthCalendar5.SelectionStart
    End Sub

    Private Sub 更新年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 更新年月日TextBox.Leave

        MonthCalendar5.Visible = False

    End Sub

    ''' <summary>
    ''' Same Enter, DateSelected and Leave trio as 更新年月日, bound to MonthCalendar6.
    ''' </summary>
    Private Sub 退去年月日TextBox_Enter(sender As Object, e As EventArgs) Handles 退去年月日TextBox.Enter

        MonthCalendar6.Visible = True

    End Sub

    Private Sub MonthCalendar6_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar6.DateSelected
        退去年月日TextBox.Text = MonthCalendar6.SelectionStart
    End Sub

    Private Sub 退去年月日TextBox_Leave(sender As Object, e As EventArgs) Handles 退去年月日TextBox.Leave

        MonthCalendar6.Visible = False

    End Sub

    ''' <summary>
    ''' Same trio again for 建築年 with MonthCalendar7, so the box receives a full date.
    ''' </summary>
    Private Sub 建築年TextBox_Enter(sender As Object, e As EventArgs) Handles 建築年TextBox.Enter

        MonthCalendar7.Visible = True

    End Sub

    Private Sub MonthCalendar7_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar7.DateSelected
        建築年TextBox.Text = MonthCalendar7.SelectionStart
    End Sub

    Private Sub 建築年TextBox_Leave(sender As Object, e As EventArgs) Handles 建築年TextBox.Leave

        MonthCalendar7.Visible = False

    End Sub

    ''' <summary>
    ''' Double-click overwrites any text with today's date; Today has a midnight time part, so the
    ''' converted text shows the date only.
    ''' </summary>
    Private Sub 飲用水整備予定TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 飲用水整備予定TextBox.DoubleClick
        飲用水整備予定TextBox.Text = Today()
    End Sub

    ''' <summary>
    ''' Same double-click shortcut as above for the remaining 整備予定 boxes.
    ''' </summary>
    Private Sub 電気整備予定TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 電気整備予定TextBox.DoubleClick
        電気整備予定TextBox.Text = Today()
    End Sub

    Private Sub ガス整備予定TextBox_DoubleClick(sender As Object, e As EventArgs) Handles ガス整備予定TextBox.DoubleClick
        ガス整備予定TextBox.Text = Today()
    End Sub

    Private Sub 排水整備予定TextBox_DoubleClick(sender As Object, e As EventArgs) Handles 排水整備予定TextBox.DoubleClick
        排水整備予定TextBox.Text = Today()
    End Sub

    ''' <summary>
    ''' Runs on the button click and on every text change of 駅コードComboBox, so the grid follows the
    ''' code as it is typed or chosen. Rows are scanned top to bottom on column
    ''' DataGridViewTextBoxColumn8, and the first equal string becomes the current cell, which also
    ''' scrolls it into view. If the text is "12" and rows 3 and 7 both hold "12", row 3 is
    ''' selected. With no match, or an empty grid, the selection stays where it was.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, 駅コードComboBox.TextChanged

        For i = 0 To 駅名抽出DataGridView.RowCount - 1
            If 駅コードComboBox.Text = 駅名抽出DataGridView.Rows(i).Cells("DataGridViewTextBoxColumn8").Value.ToString Then
                駅名抽出DataGridView.CurrentCell = 駅名抽出DataGridView("DataGridViewTextBoxColumn8", i)
                ' Exit For keeps the first match current; without it, a later duplicate code would
                ' win.
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Mirrors the station lookup for the 市区町村 grid, keyed on column DataGridViewTextBoxColumn1 and
    ''' also rerun on each ComboBox text change.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, 市区町村コードComboBox.TextChanged

        For i = 0 To 市区町村抽出DataGridView.RowCount - 1
            If 市区町村コードComboBox.Text = 市区町村抽出DataGridView.Rows(i).Cells("DataGridViewTextBoxColumn1").Value.ToString Then
                市区町村抽出DataGridView.CurrentCell = 市区町村抽出DataGridView("DataGridViewTextBoxColumn1", i)
                Exit For
            End If
        Next

    End Sub

    '═══==============================================================================================

    Private Sub 画像パス１PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス１PictureBox.Click

        ' The path is read from the paired TextBox at click time, so editing that box changes what
        ' the viewer loads. 拡大画像 is used through its default instance, so repeated clicks reuse
        ' one window and only replace its picture. Zoom fits the whole image while keeping its
        ' aspect ratio, and Activate brings the window to the front if it was already open behind
        ' this form.
        Dim Path1 As String = 画像パス１TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path1
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス２PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス２PictureBox.Click

        Dim Path2 As String = 画像パス２TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path2
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス３PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス３PictureBox.Click

        Dim Path3 As String = 画像パス３TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path3
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス４PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス４PictureBox.Click

        Dim Path4 As String = 画像パス４TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path4
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス５PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス５PictureBox.Click

        Dim Path5 As String = 画像パス５TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path5
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス６PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス６PictureBox.Click

        Dim Path6 As String = 画像パス６TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path6
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス７PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス７PictureBox.Click

        Dim Path7 As String = 画像パス７TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path7
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    Private Sub 画像パス８PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス８PictureBox.Click

        Dim Path8 As String = 画像パス８TextBox.Text

        拡大画像.Show()

        拡大画像.PictureBox1.ImageLocation = Path8
        拡大画像.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像.Activate()

    End Sub

    ''' <summary>
    ''' Thumbnails 9 to 11 use the second viewer 拡大画像２ instead, so one of them can stay open beside
    ''' an image from 1 to 8.
    ''' </summary>
    Private Sub 画像パス９PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス９PictureBox.Click

        Dim Path9 As String = 画像パス９TextBox.Text

        拡大画像２.Show()

        拡大画像２.PictureBox1.ImageLocation = Path9
        拡大画像２.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像２.Activate()

    End Sub

    Private Sub 画像パス１０PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス１０PictureBox.Click

        Dim Path10 As String = 画像パス１０TextBox.Text

        拡大画像２.Show()

        拡大画像２.PictureBox1.ImageLocation = Path10
        拡大画像２.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像２.Activate()

    End Sub

    Private Sub 画像パス１１PictureBox_Click(sender As Object, e As EventArgs) Handles 画像パス１１PictureBox.Click

        Dim Path11 As String = 画像パス１１TextBox.Text

        拡大画像２.Show()

        拡大画像２.PictureBox1.ImageLocation = Path11
        拡大画像２.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom

        拡大画像２.Activate()

    End Sub

    '═══==============================================================================================

    Private Sub フォルダを開くLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel.LinkClicked

        ' Process.Start with a folder path hands it to the shell, which opens it in a file browser
        ' window; the folder is fixed rather than taken from the record.
        System.Diagnostics.Process.Start("C:\Photos\Bukken")

    End Sub

    Private Sub フォルダを開くLinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel2.LinkClicked

        System.Diagnostics.Process.Start("C:\Photos\Mitorizu")

    End Sub

    Private Sub フォルダを開くLinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel3.LinkClicked

        System.Diagnostics.Process.Start("C:\Photos\Maps")

    End Sub

    Private Sub フォルダを開くLinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel4.LinkClicked

        System.Diagnostics.Process.Start("C:\Photos\License")

    End Sub

    ''' <summary>
    ''' Opens the same folder as LinkLabel4.
    ''' </summary>
    Private Sub フォルダを開くLinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles フォルダを開くLinkLabel5.LinkClicked

        System.Diagnostics.Process.Start("C:\Photos\License")

    End Sub

    Private Sub PDFフォルダを開くLinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PDFフォルダを開くLinkLabel6.LinkClicked

        System.Diagnostics.Process.Start("C:\Photos\PDF")

    End Sub

    Private Sub 契約書フォルダを開くLinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 契約書フォルダを開くLinkLabel.LinkClicked

        System.Diagnostics.Process.Start("C:\Photos\Documents")

    End Sub

    '═══==============================================================================================

    Private Sub GoogleMapで開くLabel1_Click(sender As Object, e As EventArgs) Handles GoogleMapで開くLabel1.Click

        ' The wait cursor covers the time spent showing 会社情報 and starting the external process.
        Me.Cursor = Cursors.WaitCursor

        会社情報.Show()

        Dim strCheckText As String

        Dim Address As String

        ' The address is appended to the prefix exactly as typed, with nothing inserted between
        ' them; for example, prefix P and address A give the string PA. Process.Start then hands
        ' the joined string to the shell, which opens it with whatever handler is registered for
        ' it.
        Address = 住居表示上の所在地TextBox35.Text

        ' The prefix is read from 会社情報's TextBox only after Show, which raises that form's Load;
        ' the form is closed again once the prefix has been used.
        strCheckText = 会社情報.ブラウザコードTextBox.Text

        'Googleへ遷移
        Process.Start(strCheckText & Address)

        ' The cursor is reset before 会社情報 is closed.
        Me.Cursor = Cursors.Default

        会社情報.Close()

    End Sub

End Class
