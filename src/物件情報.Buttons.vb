' Button handlers for a property record form that move the user to related screens and tabs, and
' copy the current property into the ledger table. Child forms are kept in fields and rebuilt only
' when missing or disposed. The ledger, income, payment, repair and insurance screens open
' modally, and all but the ledger call 抽出 once the dialog closes. The person buttons fill in the
' chosen code on the target form's default instance and press its search button through
' PerformClick.
Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Together with Equipment1 to Equipment10, these make up the thirty equipment boxes that
    ''' 設備クリアButton unchecks one by one; a new box also needs a line there.
    ''' </summary>
    Friend WithEvents Equipment11CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment12CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment13CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment14CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment15CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment16CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment17CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment18CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment19CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment20CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment21CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment22CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment23CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment24CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment25CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment26CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment27CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment28CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment29CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Equipment30CheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The 戻るButton2 and 戻るButton3 handlers return to page 0 of this control.
    ''' </summary>
    Friend WithEvents タブインデックス As System.Windows.Forms.TabControl

    'フォーム作成
    Dim _propertyListForm As 物件一覧表
    ''' <summary>
    ''' Each field holds at most one live child form. Closing a form disposes it, so the next click
    ''' sees IsDisposed and builds a new one, while a form that is still open is reused.
    ''' </summary>
    Dim _propertyLedgerForm As 物件台帳
    Dim _repairForm As 修理管理情報
    Dim _incomeForm As 入金管理情報
    Dim _paymentForm As 支払管理情報
    Dim frm_sonp As 損害保険管理
    Dim frm_combo As コンボボックス


    ''' <summary>
    ''' The 担当者情報 form is reached through its default instance, so every click targets the same
    ''' window. Its latest department, position and grade boxes are emptied and its extract grid is
    ''' hidden before the search is pressed twice.
    ''' </summary>
    Private Sub 担当者Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 担当者Button.Click
        担当者情報.Show()
        担当者情報.担当者コードComboBox.Text = 担当者コードComboBox.Text
        担当者情報.担当者部署最新TextBox.Text = ""
        担当者情報.担当者役職最新TextBox.Text = ""
        担当者情報.担当者等級最新TextBox.Text = ""
        担当者情報.担当者抽出DataGridView.Visible = False
        担当者情報.検索Button2.PerformClick()
        担当者情報.検索Button2.PerformClick()
    End Sub

    Private Sub 設備クリアButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設備クリアButton.Click

        ' The default button is Button2 (No), so pressing Enter keeps the equipment. No and Cancel
        ' both fall through and change nothing.
        Dim clear = MessageBox.Show("　　　　設備をクリアしますか？", "設備のクリア", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)

        If clear = DialogResult.Yes Then

            ' Only the check boxes are changed here. Nothing is saved until the form's own save
            ' path runs.
            Equipment1CheckBox.Checked = False
            Equipment2CheckBox.Checked = False
            Equipment3CheckBox.Checked = False
            Equipment4CheckBox.Checked = False
            Equipment5CheckBox.Checked = False
            Equipment6CheckBox.Checked = False
            Equipment7CheckBox.Checked = False
            Equipment8CheckBox.Checked = False
            Equipment9CheckBox.Checked = False
            Equipment10CheckBox.Checked = False
            Equipment11CheckBox.Checked = False
            Equipment12CheckBox.Checked = False
            Equipment13CheckBox.Checked = False
            Equipment14CheckBox.Checked = False
            Equipment15CheckBox.Checked = False
            Equipment16CheckBox.Checked = False
            Equipment17CheckBox.Checked = False
            Equipment18CheckBox.Checked = False
            Equipment19CheckBox.Checked = False
            Equipment20CheckBox.Checked = False
            Equipment21CheckBox.Checked = False
            Equipment22CheckBox.Checked = False
            Equipment23CheckBox.Checked = False
            Equipment24CheckBox.Checked = False
            Equipment25CheckBox.Checked = False
            Equipment26CheckBox.Checked = False
            Equipment27CheckBox.Checked = False
            Equipment28CheckBox.Checked = False
            Equipment29CheckBox.Checked = False
            Equipment30CheckBox.Checked = False
            MsgBox("　　　　設備をクリアしました。")

        End If
    End Sub

    Private Sub 戻るButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戻るButton.Click
        ' Me.Close returns before the cursor is reset, so the Default assignment runs on a form
        ' that has already closed.
        Me.Cursor = Cursors.WaitCursor
        Me.Close()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 戻るButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戻るButton2.Click

        タブインデックス.SelectedIndex = 0

    End Sub

    Private Sub 戻るButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戻るButton3.Click

        タブインデックス.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' The property list opens modelessly, so Show returns at once and this form then closes,
    ''' leaving only the list open.
    ''' </summary>
    Private Sub 一覧表Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一覧表Button.Click

        Me.Cursor = Cursors.WaitCursor
        If _propertyListForm Is Nothing OrElse _propertyListForm.IsDisposed Then
            _propertyListForm = New 物件一覧表()
        End If

        _propertyListForm.Show()
        Me.Close()
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' The ledger opens modally like the management screens, but no 抽出 follows when it closes.
    ''' </summary>
    Private Sub 物件台帳Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 物件台帳Button.Click
        Me.Cursor = Cursors.WaitCursor
        If _propertyLedgerForm Is Nothing OrElse _propertyLedgerForm.IsDisposed Then
            _propertyLedgerForm = New 物件台帳()
        End If

        _propertyLedgerForm.ShowDialog()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 入金管理Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入金管理Button.Click
        Me.Cursor = Cursors.WaitCursor
        If _incomeForm Is Nothing OrElse _incomeForm.IsDisposed Then
            _incomeForm = New 入金管理情報()
        End If

        ' ShowDialog blocks until the income screen closes, so 抽出 runs only after anything done
        ' there is finished.
        _incomeForm.ShowDialog()
        抽出()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 支払管理Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 支払管理Button.Click
        Me.Cursor = Cursors.WaitCursor
        If _paymentForm Is Nothing OrElse _paymentForm.IsDisposed Then
            _paymentForm = New 支払管理情報()
        End If

        ' The order is the same as for the income screen: the dialog first, then 抽出.
        _paymentForm.ShowDialog()
        抽出()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 修理管理Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修理管理Button.Click
        Me.Cursor = Cursors.WaitCursor
        If _repairForm Is Nothing OrElse _repairForm.IsDisposed Then
            _repairForm = New 修理管理情報()
        End If

        ' The order is the same as for the income screen: the dialog first, then 抽出.
        _repairForm.ShowDialog()
        抽出()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub 損保管理Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 損保管理Button.Click
        Me.Cursor = Cursors.WaitCursor
        If frm_sonp Is Nothing OrElse frm_sonp.IsDisposed Then
            frm_sonp = New 損害保険管理()
        End If

        ' The order is the same as for the income screen: the dialog first, then 抽出.
        frm_sonp.ShowDialog()
        抽出()
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' コンボ登録Button and コンボ登録Button2 share frm_combo, so either one brings up the same combo
    ''' registration window while it is open.
    ''' </summary>
    Private Sub コンボ登録Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コンボ登録Button.Click
        Me.Cursor = Cursors.WaitCursor
        If frm_combo Is Nothing OrElse frm_combo.IsDisposed Then
            frm_combo = New コンボボックス()
        End If

        frm_combo.Show()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub コンボ登録Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles コンボ登録Button2.Click
        Me.Cursor = Cursors.WaitCursor
        If frm_combo Is Nothing OrElse frm_combo.IsDisposed Then
            frm_combo = New コンボボックス()
        End If

        frm_combo.Show()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The lessor, tenant, resident and guarantor buttons open their screen on the code chosen here,
    ''' the way 担当者Button does.
    ''' </summary>
    Private Sub 貸主Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 貸主Button.Click
        貸主情報.Show()
        貸主情報.貸主コードComboBox.Text = 貸主コードComboBox.Text
        貸主情報.検索Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Unlike 担当者Button, these handlers leave the target's other boxes and grid as they are and
    ''' press its search only once.
    ''' </summary>
    Private Sub 借主Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 借主Button.Click
        借主情報.Show()
        借主情報.借主コードComboBox.Text = 借主コードComboBox.Text
        借主情報.検索Button2.PerformClick()
    End Sub

    Private Sub 入居者Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 入居者Button.Click
        入居者情報.Show()
        入居者情報.入居者コードComboBox.Text = 入居者コードComboBox.Text
        入居者情報.検索Button2.PerformClick()
    End Sub

    Private Sub 保証人Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保証人Button.Click
        保証人情報.Show()
        保証人情報.保証人コードComboBox.Text = 保証人コードComboBox.Text
        保証人情報.検索Button2.PerformClick()
    End Sub

    ''' <summary>
    ''' Copies the current property, column by column, into a new line of T物件台帳, which the tab then shows.
    ''' </summary>
    Private Sub 台帳に追加Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 台帳に追加Button.Click
        ' An empty or unpositioned binding source has no current row, so nothing is asked and
        ' nothing is added.
        If Me.T物件情報BindingSource.Current Is Nothing Then Exit Sub
        If MsgBox("　　　　物件台帳に追加しますか？", vbYesNo + vbDefaultButton2) = vbNo Then Exit Sub
        ' Validate commits edits still in a focused control, and EndEdit pushes them into the
        ' current DataRowView. Without these steps, the copy could miss text typed just before the
        ' click.
        Me.Validate()
        Me.T物件情報BindingSource.EndEdit()
        Dim 物件 As DataRowView = CType(Me.T物件情報BindingSource.Current, DataRowView)
        Dim 台帳 = Me.__街の不動産屋さん_SQLDataSet2.T物件台帳
        Dim 行 As DataRow = 台帳.NewRow()
        For Each 列 As DataColumn In 台帳.Columns
            ' Columns are matched by name, and auto-increment columns are skipped so the ledger
            ' generates its own key. For example, a column found in both tables is copied, while a
            ' ledger-only column keeps the default that NewRow gave it.
            If Not 列.AutoIncrement AndAlso 物件.Row.Table.Columns.Contains(列.ColumnName) Then 行(列) = 物件(列.ColumnName)
        Next
        台帳.Rows.Add(行)
        ' Update sends every pending change in T物件台帳, not just the new row. Nothing catches an
        ' exception here, so a failed save leaves the handler before 抽出 and the message, and the
        ' row stays in the table as Added.
        Me.T物件台帳TableAdapter.Update(台帳)
        抽出()
        MsgBox("　　　　物件台帳に追加しました。")
    End Sub

End Class
