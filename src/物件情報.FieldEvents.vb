' Keeps the property form's dependent inputs in step with the boxes that control them: a check
' box, or the exact text of a combo box, enables or disables its detail controls and turns their
' labels black or grey, and some handlers also clear values. A few handlers derive values: the
' building age from two year boxes, and the key money, deposit and renewal fee as months times
' rent when their amount box is entered. The seven code combo boxes are refilled from their table
' adapters into __街の不動産屋さん_SQLDataSet2 on press, Enter and Leave, bound on first use, and then
' given back their code through コードを戻す. The handlers share no state but the controls, and several
' read a box they do not watch (種類ComboBox, 賃料TextBox, 本日日付TextBox), so a change there shows only
' when the handler's own control next raises its event. Two handlers can set the same control, and
' the one that ran last decides it.
Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads only the leading number of each box, so "45" and "12" give 33 and "1990年" counts
    ''' as 1990; an empty build year counts as 0, which leaves the age equal to the first box.
    ''' 本日日付TextBox is not watched, so entering this box is what picks up a change made there.
    ''' </summary>
    Private Sub 築年数TextBox_Enter(sender As Object, e As EventArgs) Handles 築年数TextBox.Enter
        築年数TextBox.Text = Val(本日日付TextBox.Text) - Val(建築年TextBox.Text)

    End Sub

    ''' <summary>
    ''' Recomputes on each keystroke, so while a year is being typed the age shows the interim
    ''' values: typing "7" and then "70" against "100" shows 93 and then 30.
    ''' </summary>
    Private Sub 建築年TextBox_TextChanged(sender As Object, e As EventArgs) Handles 建築年TextBox.TextChanged
        築年数TextBox.Text = Val(本日日付TextBox.Text) - Val(建築年TextBox.Text)
    End Sub

    ''' <summary>
    ''' Only the date box follows the check. Its text is kept, and the check box itself is neither
    ''' cleared nor disabled here.
    ''' </summary>
    Private Sub 即時入居CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 即時入居CheckBox.CheckedChanged
        If 即時入居CheckBox.Checked = True Then
            '有であれば
            入居可能年月日TextBox.Enabled = False
        Else
            '無であれば
            入居可能年月日TextBox.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Only the exact text "有" disables; any other text, empty included, enables both controls.
    ''' This handler and 即時入居CheckBox_CheckedChanged both set 入居可能年月日TextBox.Enabled, so leaving "有"
    ''' enables the date box even while 即時入居CheckBox is still checked.
    ''' </summary>
    Private Sub 入居有無ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 入居有無ComboBox.TextChanged
        If 入居有無ComboBox.Text = "有" Then
            即時入居CheckBox.Enabled = False
            入居可能年月日TextBox.Enabled = False
        Else
            即時入居CheckBox.Enabled = True
            入居可能年月日TextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Nine controls follow the check. Turning it off only disables them and keeps what was
    ''' entered, whereas the fee check boxes below clear their values.
    ''' </summary>
    Private Sub 業者管理の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 業者管理の有無CheckBox.CheckedChanged
        If 業者管理の有無CheckBox.Checked = True Then
            '有であれば、ONを押した時の処理
            管理の委託先ComboBox.Enabled = True
            管理の委託先郵便番号ComboBox.Enabled = True
            管理の委託先住所１ComboBox.Enabled = True
            管理の委託先住所２ComboBox.Enabled = True
            管理の委託先電話番号ComboBox.Enabled = True
            管理の委託先担当者氏名TextBox.Enabled = True
            賃貸住宅管理業者登録番号TextBox.Enabled = True
            賃貸不動産管理士賃貸不動産経営管理士TextBox.Enabled = True
            全国賃貸不動産管理業協会会員番号TextBox.Enabled = True
        Else
            '無であれば、OFFを押した時の処理
            管理の委託先ComboBox.Enabled = False
            管理の委託先郵便番号ComboBox.Enabled = False
            管理の委託先住所１ComboBox.Enabled = False
            管理の委託先住所２ComboBox.Enabled = False
            管理の委託先電話番号ComboBox.Enabled = False
            管理の委託先担当者氏名TextBox.Enabled = False
            賃貸住宅管理業者登録番号TextBox.Enabled = False
            賃貸不動産管理士賃貸不動産経営管理士TextBox.Enabled = False
            全国賃貸不動産管理業協会会員番号TextBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The amount is cleared before the box is disabled, so a disabled amount box always reads
    ''' empty, and checking the box again does not bring the old amount back.
    ''' </summary>
    Private Sub 共益費の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 共益費の有無CheckBox.CheckedChanged
        If 共益費の有無CheckBox.Checked = False Then
            'チェックが無ければ
            共益費の金額TextBox.Text = ""
            共益費の金額TextBox.Enabled = False
        Else
            'チェックがあれば
            共益費の金額TextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clearing both months and amount means that re-checking starts from empty boxes. Only the
    ''' months label is greyed; the amount box has no label handled here.
    ''' </summary>
    Private Sub 礼金の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 礼金の有無CheckBox.CheckedChanged
        If 礼金の有無CheckBox.Checked = False Then
            礼金の月数ComboBox.Text = ""
            礼金の金額TextBox.Text = ""
            礼金の月数ComboBox.Enabled = False
            礼金の金額TextBox.Enabled = False
            礼金の月数Label.ForeColor = Color.Gray
        Else
            礼金の月数ComboBox.Enabled = True
            礼金の金額TextBox.Enabled = True
            礼金の月数Label.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Runs on every entry into the amount box, so while rent and months are both set, a hand-typed
    ''' amount is overwritten each time the box is entered: months "2" and rent "80000" give
    ''' "160000". CType converts the text with the current culture, so "1.5" months of "60000" gives
    ''' "90000".
    ''' </summary>
    Private Sub 礼金の金額TextBox_Enter(sender As Object, e As EventArgs) Handles 礼金の金額TextBox.Enter

        ' With no rent there is nothing to multiply, so the amount is left as typed and no message
        ' is shown.
        If 賃料TextBox.Text = "" Then
            Exit Sub
        ElseIf 礼金の月数ComboBox.Text <> "" Then
            '礼金の金額=賃料×月数
            礼金の金額TextBox.Text = Val(CType(礼金の月数ComboBox.Text, Double) * CType(賃料TextBox.Text, Double))
        Else
            ' Select moves the focus to the months box, so the amount box is left at once and its
            ' Enter runs again on the next visit; 金額TextBox_MouseDown handles the click that
            ' caused this Enter.
            MsgBox("　　　礼金の月数を入力してください。")
            礼金の月数ComboBox.Select()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the key money check box: unchecking clears and disables the months and
    ''' amount boxes and greys the months label.
    ''' </summary>
    Private Sub 敷金の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 敷金の有無CheckBox.CheckedChanged
        If 敷金の有無CheckBox.Checked = False Then
            敷金の月数ComboBox.Text = ""
            敷金の金額TextBox.Text = ""
            敷金の月数ComboBox.Enabled = False
            敷金の金額TextBox.Enabled = False
            敷金の月数Label.ForeColor = Color.Gray
        Else
            敷金の月数ComboBox.Enabled = True
            敷金の金額TextBox.Enabled = True
            敷金の月数Label.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Deposit counterpart of 礼金の金額TextBox_Enter: with rent set and months "0.5", a rent of "60000"
    ''' gives a deposit of "30000".
    ''' </summary>
    Private Sub 敷金の金額TextBox_Enter(sender As Object, e As EventArgs) Handles 敷金の金額TextBox.Enter
        If 賃料TextBox.Text = "" Then
            Exit Sub
        ElseIf 敷金の月数ComboBox.Text <> "" Then
            敷金の金額TextBox.Text = Val(CType(敷金の月数ComboBox.Text, Double) * CType(賃料TextBox.Text, Double))
        Else
            ' As for key money, focus goes back to the months box after the message.
            MsgBox("　　　敷金の月数を入力してください。")
            敷金の月数ComboBox.Select()
        End If
    End Sub

    ''' <summary>
    ''' Renewal fee counterpart of the key money and deposit check boxes, with the same
    ''' clear-then-disable order.
    ''' </summary>
    Private Sub 更新料の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 更新料の有無CheckBox.CheckedChanged
        If 更新料の有無CheckBox.Checked = False Then
            更新料の月数ComboBox.Text = ""
            更新料の金額TextBox.Text = ""
            更新料の月数ComboBox.Enabled = False
            更新料の金額TextBox.Enabled = False
            更新料の月数Label.ForeColor = Color.Gray
        Else
            更新料の月数ComboBox.Enabled = True
            更新料の金額TextBox.Enabled = True
            更新料の月数Label.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Renewal fee counterpart: months "1" and rent "70000" write "70000" each time the box is
    ''' entered.
    ''' </summary>
    Private Sub 更新料の金額TextBox_Enter(sender As Object, e As EventArgs) Handles 更新料の金額TextBox.Enter
        If 賃料TextBox.Text = "" Then
            Exit Sub
        ElseIf 更新料の月数ComboBox.Text <> "" Then
            更新料の金額TextBox.Text = Val(CType(更新料の月数ComboBox.Text, Double) * CType(賃料TextBox.Text, Double))
        Else
            ' Focus goes back to the months box, as for the other two fees.
            MsgBox("　　　更新料の月数を入力してください。")
            更新料の月数ComboBox.Select()
        End If
    End Sub

    ''' <summary>
    ''' Under Mono a click into an amount box gives the box the mouse only after its Enter has shown the message and
    ''' put the focus in the months box, so the next click anywhere would go to the amount box and enter it again:
    ''' the box lets the mouse go when the focus has moved on.
    ''' </summary>
    Private Sub 金額TextBox_MouseDown(sender As Object, e As MouseEventArgs) Handles 礼金の金額TextBox.MouseDown, 敷金の金額TextBox.MouseDown, 更新料の金額TextBox.MouseDown
        ' ActiveControl differs from sender only when the Enter handler has moved the focus
        ' elsewhere, such as to the months box after the message. When the amount was computed and
        ' the focus stayed, capture is left alone and the click behaves normally.
        If ActiveControl IsNot sender Then CType(sender, Control).Capture = False
    End Sub

    ''' <summary>
    ''' Unchecking clears both the item name and its amount; only the item label is greyed, the
    ''' amount box has no label handled here.
    ''' </summary>
    Private Sub その他の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles その他の有無CheckBox.CheckedChanged
        If その他の有無CheckBox.Checked = False Then
            その他項目TextBox.Text = ""
            その他の金額TextBox.Text = ""
            その他の金額TextBox.Enabled = False
            その他項目TextBox.Enabled = False
            その他項目Label.ForeColor = Color.Gray
        Else
            その他の金額TextBox.Enabled = True
            その他項目TextBox.Enabled = True
            その他項目Label.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' There are three cases. When checked on a property that is not a parking space, every parking
    ''' field is on. When 種類ComboBox is "駐車場", the detail fields stay on and only the parking fee
    ''' is off. Otherwise all are off. 種類ComboBox is read only when this check box changes, so
    ''' changing it alone does not run this again.
    ''' </summary>
    Private Sub 駐車場の有無CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles 駐車場の有無CheckBox.CheckedChanged
        ' AndAlso makes the first branch need both the check and a type other than "駐車場"; the
        ' second branch does not look at the check at all, so with type "駐車場" the detail fields
        ' are on even when the box is unchecked.
        If 駐車場の有無CheckBox.Checked = True AndAlso 種類ComboBox.Text <> "駐車場" Then
            駐車場の金額TextBox.Enabled = True
            駐車場床状態ComboBox.Enabled = True
            駐車場屋根の有無ComboBox.Enabled = True
            車種TextBox.Enabled = True
            車両ナンバーTextBox.Enabled = True
        ElseIf 種類ComboBox.Text = "駐車場" Then
            駐車場の金額TextBox.Enabled = False
            駐車場床状態ComboBox.Enabled = True
            駐車場屋根の有無ComboBox.Enabled = True
            車種TextBox.Enabled = True
            車両ナンバーTextBox.Enabled = True
        Else
            駐車場の金額TextBox.Enabled = False
            駐車場床状態ComboBox.Enabled = False
            駐車場屋根の有無ComboBox.Enabled = False
            車種TextBox.Enabled = False
            車両ナンバーTextBox.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Has no body: pressing the property code box does nothing here and does not reread its list,
    ''' unlike the boxes listed in コードComboBox_MouseDown.
    ''' </summary>
    Private Sub 物件コードComboBox_MouseDown(sender As Object, e As MouseEventArgs) Handles 物件コードComboBox.MouseDown
    End Sub

    ''' <summary>
    ''' Has no body either; the group box is handled by the SelectionChangeCommitted and Leave
    ''' handlers below.
    ''' </summary>
    Private Sub グループコードComboBox_MouseDown(sender As Object, e As MouseEventArgs) Handles グループコードComboBox.MouseDown
    End Sub

    ''' <summary>
    ''' A code box's list is read again from its table each time the box is pressed (物件情報_Load reads it first),
    ''' so that a landlord, lessee, resident, guarantor or staff member added on its own screen is in it. Mono opens
    ''' the list before the MouseDown handlers run, so a list still empty would not open: it is read on Enter too.
    ''' The box keeps the code it shows, and the name box beside it shows the name of that code, also of a code typed
    ''' (read on Leave: under Mono a key typed leaves the list on the item it was on).
    ''' </summary>
    Private Sub コードComboBox_MouseDown(sender As Object, e As EventArgs) Handles 貸主コードComboBox.MouseDown, 借主コードComboBox.MouseDown, 入居者コードComboBox.MouseDown, 保証人コードComboBox.MouseDown, 担当者コードComboBox.MouseDown, 構造コードComboBox.MouseDown, 間取りコードComboBox.MouseDown, 貸主コードComboBox.Enter, 借主コードComboBox.Enter, 入居者コードComboBox.Enter, 保証人コードComboBox.Enter, 担当者コードComboBox.Enter, 構造コードComboBox.Enter, 間取りコードComboBox.Enter, 貸主コードComboBox.Leave, 借主コードComboBox.Leave, 入居者コードComboBox.Leave, 保証人コードComboBox.Leave, 担当者コードComboBox.Leave, 構造コードComboBox.Leave, 間取りコードComboBox.Leave
        ' sender is always one of the seven ComboBoxes named in the Handles clause, for MouseDown,
        ' Enter and Leave alike.
        Dim コードBox As ComboBox = CType(sender, ComboBox)
        ' The item key drives everything below: "貸主コードComboBox" gives "貸主", which picks the
        ' adapter, the display column "貸主コード", the table "Q貸主コンボボックス", the name box "貸主名TextBox"
        ' and its column "貸主名". Renaming any of these controls or columns breaks the match.
        Dim 項目 As String = コードBox.Name.Replace("コードComboBox", "")
        ' The shown code is read before Fill, because refilling the bound table can move the box's
        ' selection; it is handed to コードを戻す afterwards.
        Dim コード As String = コードBox.Text
        ' A key that matches no case fills nothing, and the binding below then uses whatever the
        ' table already holds.
        Select Case 項目
            ' Each case builds a new adapter and runs its query, so every press, Enter and Leave
            ' on a code box costs one database round trip.
            Case "貸主" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q貸主コンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q貸主コンボボックス)
            Case "借主" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q借主コンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q借主コンボボックス)
            Case "入居者" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q入居者コンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q入居者コンボボックス)
            Case "保証人" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q保証人コンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q保証人コンボボックス)
            Case "担当者" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q担当者コンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q担当者コンボボックス)
            Case "構造" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q構造コンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q構造コンボボックス)
            Case "間取り" : Call New __街の不動産屋さん_SQLDataSetTableAdapters.Q間取りコンボボックスTableAdapter().Fill(Me.__街の不動産屋さん_SQLDataSet2.Q間取りコンボボックス)
        End Select
        ' 借主コードComboBox and its name box are bound to their list in the designer; the other boxes get theirs here once.
        If コードBox.DataSource Is Nothing Then
            コードBox.DisplayMember = 項目 & "コード"
            コードBox.DataSource = Me.__街の不動産屋さん_SQLDataSet2.Tables("Q" & 項目 & "コンボボックス")
            ' Expects a TextBox named from the key to exist somewhere on the form (Find searches
            ' nested containers); with no match, Find returns an empty array and indexing it
            ' throws. The name box binds to the same DataSource as the code box, so both share one
            ' position and the name follows the chosen code. The DataSource check means the
            ' binding is added only once; a second Add for Text on the same box would throw.
            CType(Me.Controls.Find(項目 & "名TextBox", True)(0), TextBox).DataBindings.Add("Text", コードBox.DataSource, 項目 & "名")
        End If
        コードを戻す(コードBox, コード)
    End Sub

    ''' <summary>
    ''' Under Mono the prefecture, railway and group boxes keep the code of the property shown before as their selection when a new property
    ''' empties their text, and choosing that code from the list again changes nothing: the choice is put into the box.
    ''' </summary>
    Private Sub 都道府県コードComboBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles 都道府県コードComboBox.SelectionChangeCommitted, 鉄道コードComboBox.SelectionChangeCommitted, グループコードComboBox.SelectionChangeCommitted
        ' GetItemText returns the DisplayMember value of the chosen row, so the box's text becomes
        ' the code itself; with no selected item it returns an empty string.
        Dim コードBox As ComboBox = CType(sender, ComboBox)
        コードBox.Text = コードBox.GetItemText(コードBox.SelectedItem)
    End Sub

    ''' <summary>
    ''' A code typed into the prefecture or railway box shows that code's name, as in the code boxes.
    ''' </summary>
    Private Sub 都道府県コードComboBox_Leave(sender As Object, e As EventArgs) Handles 都道府県コードComboBox.Leave, 鉄道コードComboBox.Leave
        コードを戻す(CType(sender, ComboBox), CType(sender, ComboBox).Text)
    End Sub

    ''' <summary>
    ''' Copies the second group name box into the first; unlike the prefecture and railway boxes,
    ''' the group box gets no コードを戻す call on Leave.
    ''' </summary>
    Private Sub グループコードComboBox_Leave(sender As Object, e As EventArgs) Handles グループコードComboBox.Leave
        グループ名TextBox.Text = グループ名TextBox2.Text

    End Sub

    ''' <summary>
    ''' Any non-empty text, even a single space, enables the four move-in cost rows; clearing the
    ''' date only disables and greys them and keeps their values.
    ''' </summary>
    Private Sub 入居年月日TextBox_TextChanged(sender As Object, e As EventArgs) Handles 入居年月日TextBox.TextChanged
        If 入居年月日TextBox.Text <> "" Then
            入居時費用１ComboBox.Enabled = True
            入居時費用２ComboBox.Enabled = True
            入居時費用３ComboBox.Enabled = True
            入居時費用４ComboBox.Enabled = True
            入居時費用１金額TextBox.Enabled = True
            入居時費用２金額TextBox.Enabled = True
            入居時費用３金額TextBox.Enabled = True
            入居時費用４金額TextBox.Enabled = True
            入居時費用１金額Label.ForeColor = Color.Black
            入居時費用２金額Label.ForeColor = Color.Black
            入居時費用３金額Label.ForeColor = Color.Black
            入居時費用４金額Label.ForeColor = Color.Black
            入居時費用Label.ForeColor = Color.Black
        Else
            入居時費用１ComboBox.Enabled = False
            入居時費用２ComboBox.Enabled = False
            入居時費用３ComboBox.Enabled = False
            入居時費用４ComboBox.Enabled = False
            入居時費用１金額TextBox.Enabled = False
            入居時費用２金額TextBox.Enabled = False
            入居時費用３金額TextBox.Enabled = False
            入居時費用４金額TextBox.Enabled = False
            入居時費用１金額Label.ForeColor = Color.Gray
            入居時費用２金額Label.ForeColor = Color.Gray
            入居時費用３金額Label.ForeColor = Color.Gray
            入居時費用４金額Label.ForeColor = Color.Gray
            入居時費用Label.ForeColor = Color.Gray
        End If

    End Sub

    ''' <summary>
    ''' Move-out counterpart of the move-in date handler: any non-empty text enables the four cost
    ''' rows, and empty text disables them without clearing.
    ''' </summary>
    Private Sub 退去年月日TextBox_TextChanged(sender As Object, e As EventArgs) Handles 退去年月日TextBox.TextChanged
        If 退去年月日TextBox.Text <> "" Then
            退去時費用１ComboBox.Enabled = True
            退去時費用２ComboBox.Enabled = True
            退去時費用３ComboBox.Enabled = True
            退去時費用４ComboBox.Enabled = True
            退去時費用１金額TextBox.Enabled = True
            退去時費用２金額TextBox.Enabled = True
            退去時費用３金額TextBox.Enabled = True
            退去時費用４金額TextBox.Enabled = True
            退去時費用１金額Label.ForeColor = Color.Black
            退去時費用２金額Label.ForeColor = Color.Black
            退去時費用３金額Label.ForeColor = Color.Black
            退去時費用４金額Label.ForeColor = Color.Black
            退去時費用Label.ForeColor = Color.Black
        Else
            退去時費用１ComboBox.Enabled = False
            退去時費用２ComboBox.Enabled = False
            退去時費用３ComboBox.Enabled = False
            退去時費用４ComboBox.Enabled = False
            退去時費用１金額TextBox.Enabled = False
            退去時費用２金額TextBox.Enabled = False
            退去時費用３金額TextBox.Enabled = False
            退去時費用４金額TextBox.Enabled = False
            退去時費用１金額Label.ForeColor = Color.Gray
            退去時費用２金額Label.ForeColor = Color.Gray
            退去時費用３金額Label.ForeColor = Color.Gray
            退去時費用４金額Label.ForeColor = Color.Gray
            退去時費用Label.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Three cases: exactly "持参" enables the bring-to box and the payer and disables the bank
    ''' fields; empty text disables all of them; any other text enables the bank fields and the
    ''' payer and disables the bring-to box. The payer box is therefore on in two of the three
    ''' cases.
    ''' </summary>
    Private Sub 持参振込別ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 持参振込別ComboBox.TextChanged
        If 持参振込別ComboBox.Text = "持参" Then
            持参先ComboBox.Enabled = True
            持参先Label.ForeColor = Color.Black
            支払銀行名ComboBox.Enabled = False
            支払銀行支店名ComboBox.Enabled = False
            支払口座種別ComboBox.Enabled = False
            支払口座番号ComboBox.Enabled = False
            支払口座名義ComboBox.Enabled = False
            支払口座名義フリガナComboBox.Enabled = False
            通常の入金者TextBox.Enabled = True
        ElseIf 持参振込別ComboBox.Text = "" Then
            持参先ComboBox.Enabled = False
            持参先Label.ForeColor = Color.Gray
            支払銀行名ComboBox.Enabled = False
            支払銀行支店名ComboBox.Enabled = False
            支払口座種別ComboBox.Enabled = False
            支払口座番号ComboBox.Enabled = False
            支払口座名義ComboBox.Enabled = False
            支払口座名義フリガナComboBox.Enabled = False
            通常の入金者TextBox.Enabled = False
        Else
            持参先ComboBox.Enabled = False
            持参先Label.ForeColor = Color.Gray
            支払銀行名ComboBox.Enabled = True
            支払銀行支店名ComboBox.Enabled = True
            支払口座種別ComboBox.Enabled = True
            支払口座番号ComboBox.Enabled = True
            支払口座名義ComboBox.Enabled = True
            支払口座名義フリガナComboBox.Enabled = True
            通常の入金者TextBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only the exact text "翌" enables the statement button; any other text, empty included,
    ''' disables it.
    ''' </summary>
    Private Sub 前当翌ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 前当翌ComboBox.TextChanged
        If 前当翌ComboBox.Text = "翌" Then
            計算書Button.Enabled = True
        Else
            計算書Button.Enabled = False
        End If
    End Sub

    Private Sub 所有権にかかる権利に関する事項甲区ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 所有権にかかる権利に関する事項甲区ComboBox.TextChanged

        ' Only the exact text "有" enables the three check boxes; otherwise they are disabled with
        ' their check marks kept.
        If 所有権にかかる権利に関する事項甲区ComboBox.Text = "有" Then
            仮登記CheckBox.Enabled = True
            仮差押CheckBox.Enabled = True
            差押CheckBox.Enabled = True
            仮登記Label.ForeColor = Color.Black
            仮差押Label.ForeColor = Color.Black
            差押Label.ForeColor = Color.Black
        Else
            仮登記CheckBox.Enabled = False
            仮差押CheckBox.Enabled = False
            差押CheckBox.Enabled = False
            仮登記Label.ForeColor = Color.Gray
            仮差押Label.ForeColor = Color.Gray
            差押Label.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub 所有権以外の権利乙区ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 所有権以外の権利乙区ComboBox.TextChanged
        ' Same rule for the mortgage check boxes: exactly "有" enables, anything else disables them
        ' and keeps their check marks.
        If 所有権以外の権利乙区ComboBox.Text = "有" Then
            抵当権CheckBox.Enabled = True
            根抵当権CheckBox.Enabled = True
            抵当権Label.ForeColor = Color.Black
            根抵当権Label.ForeColor = Color.Black
        Else
            抵当権CheckBox.Enabled = False
            根抵当権CheckBox.Enabled = False
            抵当権Label.ForeColor = Color.Gray
            根抵当権Label.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub 保全措置を講ずるかどうかComboBox_TextChanged(sender As Object, e As EventArgs) Handles 保全措置を講ずるかどうかComboBox.TextChanged
        ' The trigger is the exact text "講じる", not "有"; any other text disables the institution
        ' box and keeps its text.
        If 保全措置を講ずるかどうかComboBox.Text = "講じる" Then
            保全措置を行う機関TextBox.Enabled = True
            保全措置を行う機関Label.ForeColor = Color.Black
        Else
            保全措置を行う機関TextBox.Enabled = False
            保全措置を行う機関Label.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub 金銭貸借のあっせんの有無ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 金銭貸借のあっせんの有無ComboBox.TextChanged
        ' Exactly "有" enables both the measure and content boxes; otherwise both are disabled with
        ' their text kept.
        If 金銭貸借のあっせんの有無ComboBox.Text = "有" Then
            金銭の貸借が成立しないときの措置TextBox.Enabled = True
            内容TextBox.Enabled = True
            金銭の貸借が成立しないときの措置Label.ForeColor = Color.Black
            内容Label.ForeColor = Color.Black
        Else
            金銭の貸借が成立しないときの措置TextBox.Enabled = False
            内容TextBox.Enabled = False
            金銭の貸借が成立しないときの措置Label.ForeColor = Color.Gray
            内容Label.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub アスベスト石綿使用調査の記録の有無ComboBox_TextChanged(sender As Object, e As EventArgs) Handles アスベスト石綿使用調査の記録の有無ComboBox.TextChanged
        ' Exactly "有" enables the survey details box; otherwise it is disabled with its text kept.
        If アスベスト石綿使用調査の記録の有無ComboBox.Text = "有" Then
            アスベスト石綿使用調査の内容等TextBox.Enabled = True
            アスベスト石綿使用調査の内容等Label.ForeColor = Color.Black
        Else
            アスベスト石綿使用調査の内容等TextBox.Enabled = False
            アスベスト石綿使用調査の内容等Label.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub 耐震診断の有無ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 耐震診断の有無ComboBox.TextChanged
        ' Exactly "有" enables the seismic details box; otherwise it is disabled with its text
        ' kept.
        If 耐震診断の有無ComboBox.Text = "有" Then
            耐震診断の内容等TextBox.Enabled = True
            耐震診断の内容等Label.ForeColor = Color.Black
        Else
            耐震診断の内容等TextBox.Enabled = False
            耐震診断の内容等Label.ForeColor = Color.Gray
        End If
    End Sub

    ''' <summary>
    ''' Equipment rows follow one pattern. An exact "有", on a property that is not a parking space,
    ''' enables the detail controls and notes and sets the labels black. Anything else disables and
    ''' greys them, keeping entered values and check marks.
    ''' </summary>
    Private Sub 電気３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 電気３ComboBox.TextChanged
        ' 種類ComboBox is only read here, so switching the type to "駐車場" afterwards leaves this row
        ' as it was until 電気３ComboBox's own text changes again; the same holds for every equipment
        ' row below.
        If 電気３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            アンペアComboBox.Enabled = True
            電気メーターComboBox.Enabled = True
            動力ComboBox.Enabled = True
            アンペアLabel.ForeColor = Color.Black
            電気メーターLabel.ForeColor = Color.Black
            動力Label.ForeColor = Color.Black
            電気備考Label.ForeColor = Color.Black
            電気備考TextBox.Enabled = True
        Else
            アンペアComboBox.Enabled = False
            電気メーターComboBox.Enabled = False
            動力ComboBox.Enabled = False
            アンペアLabel.ForeColor = Color.Gray
            電気メーターLabel.ForeColor = Color.Gray
            動力Label.ForeColor = Color.Gray
            電気備考Label.ForeColor = Color.Gray
            電気備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub ガス３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles ガス３ComboBox.TextChanged
        ' Gas row: only the meter box and the notes follow the rule.
        If ガス３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            ガスメーターComboBox.Enabled = True
            ガスメーターLabel.ForeColor = Color.Black
            ガス備考Label.ForeColor = Color.Black
            ガス備考TextBox.Enabled = True
        Else
            ガスメーターComboBox.Enabled = False
            ガスメーターLabel.ForeColor = Color.Gray
            ガス備考Label.ForeColor = Color.Gray
            ガス備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub コンロ３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles コンロ３ComboBox.TextChanged
        ' Stove row: the gas and electric check boxes and the notes follow the rule.
        If コンロ３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            ガスチェックCheckBox.Enabled = True
            電気チェックCheckBox.Enabled = True
            ガスチェックLabel.ForeColor = Color.Black
            電気チェックLabel.ForeColor = Color.Black
            コンロ備考Label.ForeColor = Color.Black
            コンロ備考TextBox.Enabled = True
        Else
            ガスチェックCheckBox.Enabled = False
            電気チェックCheckBox.Enabled = False
            ガスチェックLabel.ForeColor = Color.Gray
            電気チェックLabel.ForeColor = Color.Gray
            コンロ備考Label.ForeColor = Color.Gray
            コンロ備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub 台所３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 台所３ComboBox.TextChanged
        ' Kitchen row: six check boxes, their labels and the notes follow the rule together.
        If 台所３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            流しチェックCheckBox.Enabled = True
            調理台チェックCheckBox.Enabled = True
            オープンチェックCheckBox.Enabled = True
            食器棚チェックCheckBox.Enabled = True
            換気扇チェックCheckBox.Enabled = True
            レンジフードチェックCheckBox.Enabled = True
            流しチェックLabel.ForeColor = Color.Black
            調理台チェックLabel.ForeColor = Color.Black
            オープンチェックLabel.ForeColor = Color.Black
            食器棚チェックLabel.ForeColor = Color.Black
            換気扇チェックLabel.ForeColor = Color.Black
            レンジフードチェックLabel.ForeColor = Color.Black
            台所備考Label.ForeColor = Color.Black
            台所備考TextBox.Enabled = True
        Else
            流しチェックCheckBox.Enabled = False
            調理台チェックCheckBox.Enabled = False
            オープンチェックCheckBox.Enabled = False
            食器棚チェックCheckBox.Enabled = False
            換気扇チェックCheckBox.Enabled = False
            レンジフードチェックCheckBox.Enabled = False
            流しチェックLabel.ForeColor = Color.Gray
            調理台チェックLabel.ForeColor = Color.Gray
            オープンチェックLabel.ForeColor = Color.Gray
            食器棚チェックLabel.ForeColor = Color.Gray
            換気扇チェックLabel.ForeColor = Color.Gray
            レンジフードチェックLabel.ForeColor = Color.Gray
            台所備考Label.ForeColor = Color.Gray
            台所備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub トイレ３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles トイレ３ComboBox.TextChanged
        ' Three combo boxes follow the rule but only two of their labels change colour; the label
        ' of トイレ３の４ComboBox is not touched here.
        If トイレ３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            トイレ３の２ComboBox.Enabled = True
            トイレ３の３ComboBox.Enabled = True
            トイレ３の４ComboBox.Enabled = True
            トイレ３の２Label.ForeColor = Color.Black
            トイレ３の３Label.ForeColor = Color.Black
            トイレ備考Label.ForeColor = Color.Black
            トイレ備考TextBox.Enabled = True
        Else
            トイレ３の２ComboBox.Enabled = False
            トイレ３の３ComboBox.Enabled = False
            トイレ３の４ComboBox.Enabled = False
            トイレ３の２Label.ForeColor = Color.Gray
            トイレ３の３Label.ForeColor = Color.Gray
            トイレ備考Label.ForeColor = Color.Gray
            トイレ備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub 浴室３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 浴室３ComboBox.TextChanged
        ' Bath row: the shower box and the notes follow the rule.
        If 浴室３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            シャワーComboBox.Enabled = True
            シャワーLabel.ForeColor = Color.Black
            浴室備考Label.ForeColor = Color.Black
            浴室備考TextBox.Enabled = True
        Else
            シャワーComboBox.Enabled = False
            シャワーLabel.ForeColor = Color.Gray
            浴室備考Label.ForeColor = Color.Gray
            浴室備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub 洗面所３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 洗面所３ComboBox.TextChanged
        ' Washroom row: the basin and mirror check boxes and the notes follow the rule.
        If 洗面所３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            洗面器チェックCheckBox.Enabled = True
            鏡チェックCheckBox.Enabled = True
            洗面器チェックLabel.ForeColor = Color.Black
            鏡チェックLabel.ForeColor = Color.Black
            洗面所備考Label.ForeColor = Color.Black
            洗面所備考TextBox.Enabled = True
        Else
            洗面器チェックCheckBox.Enabled = False
            鏡チェックCheckBox.Enabled = False
            洗面器チェックLabel.ForeColor = Color.Gray
            鏡チェックLabel.ForeColor = Color.Gray
            洗面所備考Label.ForeColor = Color.Gray
            洗面所備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub 給湯３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 給湯３ComboBox.TextChanged
        ' Hot water row: eight controls and the notes follow the rule, but the "other" text box
        ' and check box have no label changed here, so six labels and the notes label change
        ' colour.
        If 給湯３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            厨房チェックCheckBox.Enabled = True
            浴室チェックCheckBox.Enabled = True
            洗面チェックCheckBox.Enabled = True
            洗濯チェックCheckBox.Enabled = True
            その他給湯テキストTextBox.Enabled = True
            その他給湯チェックCheckBox.Enabled = True
            電気チェック２CheckBox.Enabled = True
            ガスチェック２CheckBox.Enabled = True
            厨房チェックLabel.ForeColor = Color.Black
            浴室チェックLabel.ForeColor = Color.Black
            洗面チェックLabel.ForeColor = Color.Black
            洗濯チェックLabel.ForeColor = Color.Black
            電気チェック２Label.ForeColor = Color.Black
            ガスチェック２Label.ForeColor = Color.Black
            給湯備考Label.ForeColor = Color.Black
            給湯備考TextBox.Enabled = True
        Else
            厨房チェックCheckBox.Enabled = False
            浴室チェックCheckBox.Enabled = False
            洗面チェックCheckBox.Enabled = False
            洗濯チェックCheckBox.Enabled = False
            その他給湯テキストTextBox.Enabled = False
            その他給湯チェックCheckBox.Enabled = False
            電気チェック２CheckBox.Enabled = False
            ガスチェック２CheckBox.Enabled = False
            厨房チェックLabel.ForeColor = Color.Gray
            浴室チェックLabel.ForeColor = Color.Gray
            洗面チェックLabel.ForeColor = Color.Gray
            洗濯チェックLabel.ForeColor = Color.Gray
            電気チェック２Label.ForeColor = Color.Gray
            ガスチェック２Label.ForeColor = Color.Gray
            給湯備考Label.ForeColor = Color.Gray
            給湯備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub 冷暖房３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 冷暖房３ComboBox.TextChanged
        ' Heating and cooling row: three combo boxes with their labels and the notes follow the
        ' rule.
        If 冷暖房３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            配管スリーブComboBox.Enabled = True
            エアコンComboBox.Enabled = True
            セントラルヒーティングComboBox.Enabled = True
            配管スリーブLabel.ForeColor = Color.Black
            エアコンLabel.ForeColor = Color.Black
            セントラルヒーティングLabel.ForeColor = Color.Black
            冷暖房備考Label.ForeColor = Color.Black
            冷暖房備考TextBox.Enabled = True
        Else
            配管スリーブComboBox.Enabled = False
            エアコンComboBox.Enabled = False
            セントラルヒーティングComboBox.Enabled = False
            配管スリーブLabel.ForeColor = Color.Gray
            エアコンLabel.ForeColor = Color.Gray
            セントラルヒーティングLabel.ForeColor = Color.Gray
            冷暖房備考Label.ForeColor = Color.Gray
            冷暖房備考TextBox.Enabled = False
        End If
    End Sub

    Private Sub 照明３ComboBox_TextChanged(sender As Object, e As EventArgs) Handles 照明３ComboBox.TextChanged
        ' Lighting row has no detail controls, so only the notes box and its label follow the
        ' rule.
        If 照明３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            照明備考Label.ForeColor = Color.Black
            照明備考TextBox.Enabled = True
        Else
            照明備考Label.ForeColor = Color.Gray
            照明備考TextBox.Enabled = False
        End If
    End Sub

End Class
