''' <summary>
''' Lets the user view and edit T設備項目 rows through thirty bound text boxes, guarded by the ロック check
''' box. Load fills the table, starts in the locked state with the delete button and every text box
''' disabled, and maximizes the window when 会社情報's 全面表示CheckBox is checked. The user can change the
''' editors' state only by toggling ロック, so the locked state set in Load must match the True branch
''' of that handler. Both save paths run Validate, then EndEdit, then a database update.
''' </summary>
Public Class 設備登録


    Private Sub T設備項目BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles T設備項目BindingNavigatorSaveItem.Click
        Me.Cursor = Cursors.WaitCursor
        キャプションLabel.Text = "保存しました。"
        '--------------------------------------------------------------
        Me.Validate()
        Me.T設備項目BindingSource.EndEdit()
        ' UpdateAll writes every table the manager has an adapter for. Validate must come first so
        ' the focused control pushes its value to the binding source, and EndEdit next so the
        ' current row's edit reaches the DataTable before it is written.
        Me.TableAdapterManager.UpdateAll(Me.__街の不動産屋さん_SQLDataSet)
        ' MsgBox is modal, so the caption is cleared and the cursor restored only after the user
        ' dismisses it.
        MsgBox("                     保存しました。    ")
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
        '--------------------------------------------------------------

    End Sub

    Private Sub 設備登録_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Checked to True raises CheckedChanged only if it was False, so the locked state
        ' is set directly below rather than left to that handler.
        Me.T設備項目TableAdapter.Fill(Me.__街の不動産屋さん_SQLDataSet.T設備項目)
        ロック.Text = "ロック解除"
        ロック.ForeColor = System.Drawing.Color.Red
        ロック.Checked = True
        削除Button.Enabled = False
        ' This list of thirty fields appears again in both branches of ロック_CheckedChanged; a new
        ' field must be added in all three places.
        Equipment1TextBox.Enabled = False
        Equipment2TextBox.Enabled = False
        Equipment3TextBox.Enabled = False
        Equipment4TextBox.Enabled = False
        Equipment5TextBox.Enabled = False
        Equipment6TextBox.Enabled = False
        Equipment7TextBox.Enabled = False
        Equipment8TextBox.Enabled = False
        Equipment9TextBox.Enabled = False
        Equipment10TextBox.Enabled = False
        Equipment11TextBox.Enabled = False
        Equipment12TextBox.Enabled = False
        Equipment13TextBox.Enabled = False
        Equipment14TextBox.Enabled = False
        Equipment15TextBox.Enabled = False
        Equipment16TextBox.Enabled = False
        Equipment17TextBox.Enabled = False
        Equipment18TextBox.Enabled = False
        Equipment19TextBox.Enabled = False
        Equipment20TextBox.Enabled = False
        Equipment21TextBox.Enabled = False
        Equipment22TextBox.Enabled = False
        Equipment23TextBox.Enabled = False
        Equipment24TextBox.Enabled = False
        Equipment25TextBox.Enabled = False
        Equipment26TextBox.Enabled = False
        Equipment27TextBox.Enabled = False
        Equipment28TextBox.Enabled = False
        Equipment29TextBox.Enabled = False
        Equipment30TextBox.Enabled = False
        キャプションLabel.Text = ""
        '--------------------------------------------------------------
        会社情報.Show()
        ' 会社情報 is shown only long enough to read this check box and is closed right after.
        If 会社情報.全面表示CheckBox.Checked Then
            Me.WindowState = FormWindowState.Maximized
        End If
        会社情報.Close()
        '---------------------------------------------------------------
        HelpProvider1.SetShowHelp(Me, True)
        ' With SetShowHelp on, pressing F1 on this form opens the page named by HelpNamespace.
        HelpProvider1.HelpNamespace = "http://rentevio.net/manual/fudousan.net_manual/index.html"
        '---------------------------------------------------------------
    End Sub

    Private Sub 戻るButton_Click(sender As Object, e As EventArgs) Handles 戻るButton.Click
        ' Closing does not save, so edits not yet saved are not written to the database.
        Me.Close()
    End Sub

    Private Sub 保存Button_Click(sender As Object, e As EventArgs) Handles 保存Button.Click
        Me.Cursor = Cursors.WaitCursor
        キャプションLabel.Text = "保存しました。"
        '---------------------------------------------
        Me.Validate()
        Me.T設備項目BindingSource.EndEdit()
        ' Only the T設備項目 adapter runs here. Pending changes in any other table of the dataset stay
        ' unsaved, unlike with the navigator's save, which calls UpdateAll.
        Me.T設備項目TableAdapter.Update(Me.__街の不動産屋さん_SQLDataSet.T設備項目)
        MsgBox("                     保存しました。    ")
        キャプションLabel.Text = ""
        Me.Cursor = Cursors.Default
        '--------------------------------------------------------------
    End Sub

    Private Sub 削除Button_Click(sender As Object, e As EventArgs) Handles 削除Button.Click

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub

    Private Sub ロック_CheckedChanged(sender As Object, e As EventArgs) Handles ロック.CheckedChanged
        ' Unchecked means unlocked. The False case enables the delete button and all thirty text
        ' boxes and shows an editing prompt. True reverses each of these changes.
        Select Case ロック.Checked
            Case False
                ロック.Text = "ロック"
                ロック.ForeColor = System.Drawing.Color.Red
                削除Button.Enabled = True
                Equipment1TextBox.Enabled = True
                Equipment2TextBox.Enabled = True
                Equipment3TextBox.Enabled = True
                Equipment4TextBox.Enabled = True
                Equipment5TextBox.Enabled = True
                Equipment6TextBox.Enabled = True
                Equipment7TextBox.Enabled = True
                Equipment8TextBox.Enabled = True
                Equipment9TextBox.Enabled = True
                Equipment10TextBox.Enabled = True
                Equipment11TextBox.Enabled = True
                Equipment12TextBox.Enabled = True
                Equipment13TextBox.Enabled = True
                Equipment14TextBox.Enabled = True
                Equipment15TextBox.Enabled = True
                Equipment16TextBox.Enabled = True
                Equipment17TextBox.Enabled = True
                Equipment18TextBox.Enabled = True
                Equipment19TextBox.Enabled = True
                Equipment20TextBox.Enabled = True
                Equipment21TextBox.Enabled = True
                Equipment22TextBox.Enabled = True
                Equipment23TextBox.Enabled = True
                Equipment24TextBox.Enabled = True
                Equipment25TextBox.Enabled = True
                Equipment26TextBox.Enabled = True
                Equipment27TextBox.Enabled = True
                Equipment28TextBox.Enabled = True
                Equipment29TextBox.Enabled = True
                Equipment30TextBox.Enabled = True
                キャプションLabel.Text = "編集できます。"
            Case True
                ロック.Text = "ロック解除"
                ロック.ForeColor = System.Drawing.Color.Red
                削除Button.Enabled = False
                Equipment1TextBox.Enabled = False
                Equipment2TextBox.Enabled = False
                Equipment3TextBox.Enabled = False
                Equipment4TextBox.Enabled = False
                Equipment5TextBox.Enabled = False
                Equipment6TextBox.Enabled = False
                Equipment7TextBox.Enabled = False
                Equipment8TextBox.Enabled = False
                Equipment9TextBox.Enabled = False
                Equipment10TextBox.Enabled = False
                Equipment11TextBox.Enabled = False
                Equipment12TextBox.Enabled = False
                Equipment13TextBox.Enabled = False
                Equipment14TextBox.Enabled = False
                Equipment15TextBox.Enabled = False
                Equipment16TextBox.Enabled = False
                Equipment17TextBox.Enabled = False
                Equipment18TextBox.Enabled = False
                Equipment19TextBox.Enabled = False
                Equipment20TextBox.Enabled = False
                Equipment21TextBox.Enabled = False
                Equipment22TextBox.Enabled = False
                Equipment23TextBox.Enabled = False
                Equipment24TextBox.Enabled = False
                Equipment25TextBox.Enabled = False
                Equipment26TextBox.Enabled = False
                Equipment27TextBox.Enabled = False
                Equipment28TextBox.Enabled = False
                Equipment29TextBox.Enabled = False
                Equipment30TextBox.Enabled = False
                キャプションLabel.Text = ""

        End Select
    End Sub

    Private Sub 注意事項LinkLabel_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles 注意事項LinkLabel.LinkClicked
        ' Shows a fixed notice. It says equipment items cannot be deleted or changed once
        ' bookkeeping for a property has started, and that at least one item must be registered.
        MsgBox("※設備登録は物件の記帳開始後、削除・変更ができませんので、はじめによく吟味をして必要最低限の項目を設定するようにしてください。あとから項目の追加は可能です。なお、設備項目を全てブランクにしますと、パンフレット印刷の際、写真が表示されないことが分かっております。最低でも必ず１項目登録してください。")
    End Sub
End Class
