' Edits property records bound through T物件情報BindingSource to a typed DataSet, and opens related
' forms from buttons. Menu navigation and save items are routed to the BindingNavigator buttons by
' PerformClick, so menu and toolbar share one code path. Moving to the first or last record first
' runs CheckEditData, which requires four fields, sets blank amount fields to 0 and commits the
' row with EndEdit; a False result keeps the user on the record. Saving validates, commits and
' writes every change through TableAdapterManager.UpdateAll, with a caption set before the write
' and cleared on either outcome. Child forms are kept in fields and created again only once the
' old instance is gone or disposed.
Partial Public Class PropertyInfoForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each child form is held here so a click reuses one instance; a new one is made only when the
    ''' field is Nothing or the form has been disposed, as happens after the user closes a modeless
    ''' window.
    ''' </summary>
    Dim frm_bji As 物件一覧表
    Dim frm_nkk As 入金管理情報
    Dim frm_combo As コンボボックス

    Private WithEvents IME変換 As Imecomp

    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents __街の不動産屋さん_SQLDataSet As Global.RealEstateAgent.__街の不動産屋さん_SQLDataSet
    ''' <summary>
    ''' Source of the current row: CheckEditData treats a Nothing Current as nothing to check, and
    ''' both EndEdit calls commit through it.
    ''' </summary>
    Friend WithEvents T物件情報BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Writes every changed table of the DataSet to the database in the single UpdateAll call made
    ''' when saving.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Global.RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents 入居有無ComboBox As System.Windows.Forms.ComboBox


    Private Sub 設備クリアButton_Click(sender As Object, e As EventArgs) Handles 設備クリアButton.Click
        ' The default is the second button (No), so pressing Enter leaves the checkboxes
        ' unchanged; only Yes clears them, while No and Cancel both return with nothing done.
        Dim result As DialogResult = MessageBox.Show("　　　　設備をクリアしますか？", "設備のクリア", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

        '何が選択されたか調べる   
        If result = DialogResult.Yes Then
            設備１チェックCheckBox.Checked = False
            設備２チェックCheckBox.Checked = False
            設備３チェックCheckBox.Checked = False
            設備４チェックCheckBox.Checked = False
            設備５チェックCheckBox.Checked = False
            設備６チェックCheckBox.Checked = False
            設備７チェックCheckBox.Checked = False
            設備８チェックCheckBox.Checked = False
            設備９チェックCheckBox.Checked = False
            設備１０チェックCheckBox.Checked = False
            設備１１チェックCheckBox.Checked = False
            設備１２チェックCheckBox.Checked = False
            設備１３チェックCheckBox.Checked = False
            設備１４チェックCheckBox.Checked = False
            設備１５チェックCheckBox.Checked = False
            設備１６チェックCheckBox.Checked = False
            設備１７チェックCheckBox.Checked = False
            設備１８チェックCheckBox.Checked = False
            設備１９チェックCheckBox.Checked = False
            設備２０チェックCheckBox.Checked = False
            設備２１チェックCheckBox.Checked = False
            設備２２チェックCheckBox.Checked = False
            設備２３チェックCheckBox.Checked = False
            設備２４チェックCheckBox.Checked = False
            設備２５チェックCheckBox.Checked = False
            設備２６チェックCheckBox.Checked = False
            設備２７チェックCheckBox.Checked = False
            設備２８チェックCheckBox.Checked = False
            設備２９チェックCheckBox.Checked = False
            設備３０チェックCheckBox.Checked = False

            ' Shown only in the Yes branch, after all thirty boxes have been unchecked.
            MsgBox("　　　　設備をクリアしました。")

        End If

    End Sub


    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        Me.Cursor = Cursors.WaitCursor

        Me.Close()

        Me.Cursor = Cursors.Default
    End Sub


    Private Sub 一覧表Button_Click(sender As Object, e As EventArgs) Handles 一覧表Button.Click
        Me.Cursor = Cursors.WaitCursor

        ' Show is modeless and returns at once, so a second click re-shows the same open instance
        ' instead of making another.
        If frm_bji Is Nothing OrElse frm_bji.IsDisposed Then
            frm_bji = New 物件一覧表
        End If
        frm_bji.Show()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 入金管理Button_Click(sender As Object, e As EventArgs) Handles 入金管理Button.Click
        Me.Cursor = Cursors.WaitCursor

        ' ShowDialog blocks until 入金管理情報 is closed, so this form keeps the wait cursor the whole
        ' time and the default comes back only afterwards.
        If frm_nkk Is Nothing OrElse frm_nkk.IsDisposed Then
            frm_nkk = New 入金管理情報
        End If
        frm_nkk.ShowDialog()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Both combo buttons share frm_combo, so either one brings up the same コンボボックス instance.
    ''' </summary>
    Private Sub コンボ登録Button_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor

        If frm_combo Is Nothing OrElse frm_combo.IsDisposed Then
            frm_combo = New コンボボックス
        End If
        frm_combo.Show()

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub コンボ登録Button2_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor

        If frm_combo Is Nothing OrElse frm_combo.IsDisposed Then
            frm_combo = New コンボボックス
        End If
        frm_combo.Show()

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Returns False when the user must stay on the current record, and True when there is no
    ''' current row or the row was committed. Checks run top to bottom and stop at the first empty
    ''' required field, after a message and moving focus to that control.
    ''' </summary>
    Private Function CheckEditData() As Boolean
        If Me.T物件情報BindingSource.Current Is Nothing Then
            Return True
        End If

        With 物件コードComboBox
            If .Text = "" Then
                MsgBox("　　　物件コードを入力して下さい。")
                .Select()
                Return False
            End If
        End With

        With 物件名称TextBox
            If .Text = "" Then
                MsgBox("　　　物件名称を入力して下さい。")
                .Select()
                Return False
            End If
        End With

        With 貸主コードComboBox
            If .Text = "" Then
                MsgBox("　　　貸主コードを入力して下さい。")
                .Select()
                Return False
            End If
        End With

        With 入居有無ComboBox
            If .Text = "" Then
                MsgBox("　　　入居有無を入力して下さい。")
                .Select()
                Return False
            End If
        End With

        ' Blank amount and month fields are set to "0" so EndEdit writes 0 rather than empty text;
        ' this only happens once all four required fields are filled, since any earlier failure
        ' returns first.
        With 賃料TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 共益費の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 礼金の月数ComboBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 礼金の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 敷金の月数ComboBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 敷金の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 更新料の月数ComboBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 更新料の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With その他の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 駐車場の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 火災保険の金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 駐車場月額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 駐輪場月額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 入居時費用１金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 入居時費用２金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 入居時費用３金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 入居時費用４金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 退去時費用１金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 退去時費用２金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 退去時費用３金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        With 退去時費用４金額TextBox
            If .Text = "" Then
                .Text = "0"
            End If
        End With

        ' EndEdit commits the control values to the current row. A constraint violation raised here
        ' is reported as a duplicate property code, other errors show their own message, and the
        ' user stays on the record.
        Try
            Me.T物件情報BindingSource.EndEdit()
        Catch ex As System.Data.ConstraintException
            MsgBox("　　物件コード" & 物件コードComboBox.Text & "は既に用いられています。")
            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

        ' Reached only after every required field is filled and EndEdit succeeded.
        Return True
    End Function

    ''' <summary>
    ''' Each menu handler clicks the matching navigator button, so a menu choice runs exactly what
    ''' the toolbar button runs.
    ''' </summary>
    Private Sub MoveFirstMenuItem_Click(sender As Object, e As EventArgs)
        Me.BindingNavigatorMoveFirstItem.PerformClick()
    End Sub

    Private Sub MovePrevMenuItem_Click(sender As Object, e As EventArgs)
        Me.BindingNavigatorMovePreviousItem.PerformClick()
    End Sub

    Private Sub MoveNextMenuItem_Click(sender As Object, e As EventArgs)
        Me.BindingNavigatorMoveNextItem.PerformClick()
    End Sub

    Private Sub MoveLastMenuItem_Click(sender As Object, e As EventArgs) Handles MoveLastMenuItem.Click
        Me.BindingNavigatorMoveLastItem.PerformClick()
    End Sub

    Private Sub NewMenuItem_Click(sender As Object, e As EventArgs) Handles NewMenuItem.Click
        Me.BindingNavigatorAddNewItem.PerformClick()
    End Sub

    Private Sub DeleteMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteMenuItem.Click
        Me.BindingNavigatorDeleteItem.PerformClick()
    End Sub

    Private Sub SaveMenuItem_Click(sender As Object, e As EventArgs) Handles SaveMenuItem.Click
        Me.BindingNavigatorSaveItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Closes directly, without the wait cursor that 戻るButton_Click sets around Close.
    ''' </summary>
    Private Sub BackMenuItem_Click(sender As Object, e As EventArgs) Handles BackMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validation runs before moving; on failure the position stays put, so the user can correct
    ''' the field that received focus.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(sender As Object, e As EventArgs)
        If Me.CheckEditData() = False Then
            Exit Sub
        End If
        Me.T物件情報BindingSource.MoveFirst()
    End Sub


    Private Sub BindingNavigatorMoveLastItem_Click(sender As Object, e As EventArgs)
        If Me.CheckEditData() = False Then
            Exit Sub
        End If
        Me.T物件情報BindingSource.MoveLast()
    End Sub


    ''' <summary>
    ''' Validate pushes pending control edits to the binding, EndEdit commits the current row to the
    ''' DataSet, and UpdateAll then writes the changes; in any other order the edit in progress
    ''' would be left out of the write. CheckEditData is not called here, so blank fields are not
    ''' set to 0 before saving.
    ''' </summary>
    Private Sub BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Cursor = Cursors.WaitCursor

        ' The caption is set before the work and cleared on both the success and the error path.
        Me.キャプションLabel.Text = "保存しました。"

        Try
            Me.Validate()
            Me.T物件情報BindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        Catch ex As Exception
            Me.キャプションLabel.Text = ""
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Exit Sub
        End Try

        MsgBox("                     保存しました。    ")

        Me.キャプションLabel.Text = ""

        Me.Cursor = Cursors.Default
    End Sub

End Class
