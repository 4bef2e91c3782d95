' Copies one property record into this form by using a second form as a loader. The code typed in
' 物件コードComboBox2 is passed to the default 物件情報２ instance, whose search button is clicked
' programmatically, and every field that form then shows is copied into the control of the same
' name here. Both forms step through tab pages 1 to 7 together, and each page's fields are copied
' only after that page is selected. Afterwards the second form is closed, this form returns to its
' first tab with the code box empty, and only 新規登録Button of the listed buttons stays enabled, so
' the copied values wait for a new registration.
Imports System.IO   'ファイル操作を行うために必要
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Reporting

Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

#Region "転記ボタンクリック"

    ''' <summary>
    ''' Handles a click on 物件転記Button. The order of steps matters: the second form must be shown
    ''' before its search is clicked, the search must run before any field is read, and each tab
    ''' must be selected on both forms before its fields are copied. When 変更Button is disabled, no
    ''' new row is added and the copied values simply overwrite what the controls currently hold.
    ''' </summary>
    Private Sub 物件転記Button_Click(sender As Object, e As EventArgs) Handles 物件転記Button.Click

        ' The wait cursor is restored only near the end, after the second form has been closed, so
        ' it stays on for every tab switch and copy below.
        Me.Cursor = Cursors.WaitCursor
        ' The copy goes into a new row, so the property shown keeps its own values; 新規登録 gives it its code.
        If 変更Button.Enabled Then Me.T物件情報BindingSource.Position = Me.T物件情報BindingSource.IndexOf(Me.T物件情報BindingSource.AddNew())

        ' Showing the form creates the default My.Forms instance if none exists and makes it
        ' visible. Button.PerformClick raises Click only when the button can be selected, which
        ' needs its form to be visible, so this must come before the search click below.
        My.Forms.物件情報２.Show()

        ' The source code is read from 物件コードComboBox2, not from 物件コードComboBox. The second box is
        ' overwritten a few lines later with whatever code the other form holds after its search.
        Dim コードText As String = 物件コードComboBox2.Text

        ' The code goes into the other form's code box, which its 検索Button2 looks up. Its search then runs exactly as if
        ' the user had typed the code there.
        My.Forms.物件情報２.物件コードComboBox.Text = コードText

        ' The prompt is written before the search is triggered. Whatever the search handler does
        ' to the caption afterwards decides what the other form finally shows.
        My.Forms.物件情報２.キャプションLabel.Text = "検索ボタンを押して下さい。"

        ' PerformClick runs the search handler synchronously, so the other form holds the
        ' looked-up record when the next line runs. If the search matches nothing, the lines below
        ' still copy whatever that form then shows, and no check is made here.
        My.Forms.物件情報２.検索Button2.PerformClick()

        物件コードComboBox.Text = My.Forms.物件情報２.物件コードComboBox.Text

        種類ComboBox.Text = My.Forms.物件情報２.種類ComboBox.Text
        物件名称TextBox.Text = My.Forms.物件情報２.物件名称TextBox.Text
        物件名称フリガナTextBox.Text = My.Forms.物件情報２.物件名称フリガナTextBox.Text
        指定場所TextBox.Text = My.Forms.物件情報２.指定場所TextBox.Text
        グループコードComboBox.Text = My.Forms.物件情報２.グループコードComboBox.Text
        グループ名TextBox.Text = My.Forms.物件情報２.グループ名TextBox.Text
        貸主コードComboBox.Text = My.Forms.物件情報２.貸主コードComboBox.Text
        借主コードComboBox.Text = My.Forms.物件情報２.借主コードComboBox.Text
        担当者コードComboBox.Text = My.Forms.物件情報２.担当者コードComboBox.Text
        郵便番号TextBox.Text = My.Forms.物件情報２.郵便番号TextBox.Text
        都道府県コードComboBox.Text = My.Forms.物件情報２.都道府県コードComboBox.Text
        市区町村コードComboBox.Text = My.Forms.物件情報２.市区町村コードComboBox.Text
        丁目TextBox.Text = My.Forms.物件情報２.丁目TextBox.Text
        番地TextBox.Text = My.Forms.物件情報２.番地TextBox.Text
        間取りコードComboBox.Text = My.Forms.物件情報２.間取りコードComboBox.Text
        構造コードComboBox.Text = My.Forms.物件情報２.構造コードComboBox.Text
        占有面積TextBox.Text = My.Forms.物件情報２.占有面積TextBox.Text
        方角ComboBox.Text = My.Forms.物件情報２.方角ComboBox.Text
        建築年TextBox.Text = My.Forms.物件情報２.建築年TextBox.Text
        階建てComboBox.Text = My.Forms.物件情報２.階建てComboBox.Text
        階TextBox.Text = My.Forms.物件情報２.階TextBox.Text
        住居種類ComboBox.Text = My.Forms.物件情報２.住居種類ComboBox.Text
        集合種類ComboBox.Text = My.Forms.物件情報２.集合種類ComboBox.Text
        摘要TextBox.Text = My.Forms.物件情報２.摘要TextBox.Text
        未定既定CheckBox.CheckState = My.Forms.物件情報２.未定既定CheckBox.CheckState
        鉄道コードComboBox.Text = My.Forms.物件情報２.鉄道コードComboBox.Text
        駅コードComboBox.Text = My.Forms.物件情報２.駅コードComboBox.Text
        バス所要時間ComboBox.Text = My.Forms.物件情報２.バス所要時間ComboBox.Text
        徒歩所要時間ComboBox.Text = My.Forms.物件情報２.徒歩所要時間ComboBox.Text
        賃料TextBox.Text = My.Forms.物件情報２.賃料TextBox.Text
        共益費の有無CheckBox.CheckState = My.Forms.物件情報２.共益費の有無CheckBox.CheckState
        共益費の金額TextBox.Text = My.Forms.物件情報２.共益費の金額TextBox.Text
        礼金の有無CheckBox.CheckState = My.Forms.物件情報２.礼金の有無CheckBox.CheckState
        礼金の月数ComboBox.Text = My.Forms.物件情報２.礼金の月数ComboBox.Text
        礼金の金額TextBox.Text = My.Forms.物件情報２.礼金の金額TextBox.Text
        敷金の有無CheckBox.CheckState = My.Forms.物件情報２.敷金の有無CheckBox.CheckState
        敷金の月数ComboBox.Text = My.Forms.物件情報２.敷金の月数ComboBox.Text
        敷金の金額TextBox.Text = My.Forms.物件情報２.敷金の金額TextBox.Text
        更新料の有無CheckBox.CheckState = My.Forms.物件情報２.更新料の有無CheckBox.CheckState
        更新料の月数ComboBox.Text = My.Forms.物件情報２.更新料の月数ComboBox.Text
        更新料の金額TextBox.Text = My.Forms.物件情報２.更新料の金額TextBox.Text
        その他の有無CheckBox.CheckState = My.Forms.物件情報２.その他の有無CheckBox.CheckState
        その他の金額TextBox.Text = My.Forms.物件情報２.その他の金額TextBox.Text
        その他項目TextBox.Text = My.Forms.物件情報２.その他項目TextBox.Text
        駐車場の有無CheckBox.CheckState = My.Forms.物件情報２.駐車場の有無CheckBox.CheckState
        駐車場の金額TextBox.Text = My.Forms.物件情報２.駐車場の金額TextBox.Text
        入居有無ComboBox.Text = My.Forms.物件情報２.入居有無ComboBox.Text
        即時入居CheckBox.CheckState = My.Forms.物件情報２.即時入居CheckBox.CheckState
        入居可能年月日TextBox.Text = My.Forms.物件情報２.入居可能年月日TextBox.Text
        法人個人ComboBox.Text = My.Forms.物件情報２.法人個人ComboBox.Text
        業者管理の有無CheckBox.CheckState = My.Forms.物件情報２.業者管理の有無CheckBox.CheckState
        駐車場床状態ComboBox.Text = My.Forms.物件情報２.駐車場床状態ComboBox.Text
        駐車場屋根の有無ComboBox.Text = My.Forms.物件情報２.駐車場屋根の有無ComboBox.Text
        車種TextBox.Text = My.Forms.物件情報２.車種TextBox.Text
        車両ナンバーTextBox.Text = My.Forms.物件情報２.車両ナンバーTextBox.Text
        入居者コードComboBox.Text = My.Forms.物件情報２.入居者コードComboBox.Text
        保証人コードComboBox.Text = My.Forms.物件情報２.保証人コードComboBox.Text

        画像パス１２TextBox.Text = My.Forms.物件情報２.画像パス１２TextBox.Text

        ' Each of the 30 pairs must keep the same number, or a checkmark lands on the wrong item.
        Equipment1CheckBox.CheckState = My.Forms.物件情報２.Equipment1CheckBox.CheckState
        ' CheckState is copied instead of Checked so that the Indeterminate third state carries
        ' over as well as checked and unchecked.
        Equipment2CheckBox.CheckState = My.Forms.物件情報２.Equipment2CheckBox.CheckState
        Equipment3CheckBox.CheckState = My.Forms.物件情報２.Equipment3CheckBox.CheckState
        Equipment4CheckBox.CheckState = My.Forms.物件情報２.Equipment4CheckBox.CheckState
        Equipment5CheckBox.CheckState = My.Forms.物件情報２.Equipment5CheckBox.CheckState
        Equipment6CheckBox.CheckState = My.Forms.物件情報２.Equipment6CheckBox.CheckState
        Equipment7CheckBox.CheckState = My.Forms.物件情報２.Equipment7CheckBox.CheckState
        Equipment8CheckBox.CheckState = My.Forms.物件情報２.Equipment8CheckBox.CheckState
        Equipment9CheckBox.CheckState = My.Forms.物件情報２.Equipment9CheckBox.CheckState
        Equipment10CheckBox.CheckState = My.Forms.物件情報２.Equipment10CheckBox.CheckState
        Equipment11CheckBox.CheckState = My.Forms.物件情報２.Equipment11CheckBox.CheckState
        Equipment12CheckBox.CheckState = My.Forms.物件情報２.Equipment12CheckBox.CheckState
        Equipment13CheckBox.CheckState = My.Forms.物件情報２.Equipment13CheckBox.CheckState
        Equipment14CheckBox.CheckState = My.Forms.物件情報２.Equipment14CheckBox.CheckState
        Equipment15CheckBox.CheckState = My.Forms.物件情報２.Equipment15CheckBox.CheckState
        Equipment16CheckBox.CheckState = My.Forms.物件情報２.Equipment16CheckBox.CheckState
        Equipment17CheckBox.CheckState = My.Forms.物件情報２.Equipment17CheckBox.CheckState
        Equipment18CheckBox.CheckState = My.Forms.物件情報２.Equipment18CheckBox.CheckState
        Equipment19CheckBox.CheckState = My.Forms.物件情報２.Equipment19CheckBox.CheckState
        Equipment20CheckBox.CheckState = My.Forms.物件情報２.Equipment20CheckBox.CheckState
        Equipment21CheckBox.CheckState = My.Forms.物件情報２.Equipment21CheckBox.CheckState
        Equipment22CheckBox.CheckState = My.Forms.物件情報２.Equipment22CheckBox.CheckState
        Equipment23CheckBox.CheckState = My.Forms.物件情報２.Equipment23CheckBox.CheckState
        Equipment24CheckBox.CheckState = My.Forms.物件情報２.Equipment24CheckBox.CheckState
        Equipment25CheckBox.CheckState = My.Forms.物件情報２.Equipment25CheckBox.CheckState
        Equipment26CheckBox.CheckState = My.Forms.物件情報２.Equipment26CheckBox.CheckState
        Equipment27CheckBox.CheckState = My.Forms.物件情報２.Equipment27CheckBox.CheckState
        Equipment28CheckBox.CheckState = My.Forms.物件情報２.Equipment28CheckBox.CheckState
        Equipment29CheckBox.CheckState = My.Forms.物件情報２.Equipment29CheckBox.CheckState
        ' This is the last field of the first tab page, index 0. All fields from 物件コード through the
        ' 30 equipment boxes, including 画像パス１２, are copied while both forms are still on that
        ' page.
        Equipment30CheckBox.CheckState = My.Forms.物件情報２.Equipment30CheckBox.CheckState

        ' The other form is moved to the same page first, so its controls on that page have been
        ' shown before they are read. Controls on a tab page that was never selected may not yet
        ' hold their bound values.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 1
        ' This form follows to the same index, so the receiving controls on the page are also
        ' shown before they are written. Both forms must keep the same page order for the index to
        ' mean the same page.
        Me.タブインデックス.SelectedIndex = 1

        画像パス１TextBox.Text = My.Forms.物件情報２.画像パス１TextBox.Text
        画像パス２TextBox.Text = My.Forms.物件情報２.画像パス２TextBox.Text
        画像パス３TextBox.Text = My.Forms.物件情報２.画像パス３TextBox.Text
        画像パス４TextBox.Text = My.Forms.物件情報２.画像パス４TextBox.Text
        画像パス５TextBox.Text = My.Forms.物件情報２.画像パス５TextBox.Text
        画像パス６TextBox.Text = My.Forms.物件情報２.画像パス６TextBox.Text
        画像パス７TextBox.Text = My.Forms.物件情報２.画像パス７TextBox.Text
        画像パス８TextBox.Text = My.Forms.物件情報２.画像パス８TextBox.Text

        ' Image paths 9 and 10 are on the third page, index 2, so both forms switch again before
        ' those two are copied.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 2
        ' Index 2 on this form must be the page that holds 画像パス９TextBox and 画像パス１０TextBox, as it
        ' is on the other form.
        Me.タブインデックス.SelectedIndex = 2

        画像パス９TextBox.Text = My.Forms.物件情報２.画像パス９TextBox.Text
        画像パス１０TextBox.Text = My.Forms.物件情報２.画像パス１０TextBox.Text

        ' Only 画像パス１１TextBox is copied on the fourth page, index 3.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 3
        ' This form keeps pace with the other form page by page. Copying a field before its page
        ' is selected on either side would break the rule followed throughout this method.
        Me.タブインデックス.SelectedIndex = 3
        画像パス１１TextBox.Text = My.Forms.物件情報２.画像パス１１TextBox.Text


        ' On the fifth page, index 4, 号室TextBox is the one field not read from the other form. It
        ' takes this form's 指定場所TextBox, which was filled on the first page, so that earlier copy
        ' must stay ahead of this page.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 4
        ' The registry, contract, fee, payment, insurance and management-contractor fields that
        ' follow are all copied while index 4 is selected on both forms.
        Me.タブインデックス.SelectedIndex = 4

        住居表示上の所在地TextBox.Text = My.Forms.物件情報２.住居表示上の所在地TextBox.Text
        号室TextBox.Text = 指定場所TextBox.Text

        登記簿上の所在地TextBox.Text = My.Forms.物件情報２.登記簿上の所在地TextBox.Text
        登記簿上の所有者氏名TextBox.Text = My.Forms.物件情報２.登記簿上の所有者氏名TextBox.Text
        貸主との関係TextBox.Text = My.Forms.物件情報２.貸主との関係TextBox.Text
        登記簿上の所有者住所TextBox.Text = My.Forms.物件情報２.登記簿上の所有者住所TextBox.Text
        宅地建物取引業保証協会の名称及び所在地TextBox.Text = My.Forms.物件情報２.宅地建物取引業保証協会の名称及び所在地TextBox.Text
        所属地方本部の名前及び所在地TextBox.Text = My.Forms.物件情報２.所属地方本部の名前及び所在地TextBox.Text
        弁済業務保証金の供託所及び所在地TextBox.Text = My.Forms.物件情報２.弁済業務保証金の供託所及び所在地TextBox.Text
        自TextBox.Text = My.Forms.物件情報２.自TextBox.Text
        至TextBox.Text = My.Forms.物件情報２.至TextBox.Text
        入居年月日TextBox.Text = My.Forms.物件情報２.入居年月日TextBox.Text
        更新年月日TextBox.Text = My.Forms.物件情報２.更新年月日TextBox.Text
        退去年月日TextBox.Text = My.Forms.物件情報２.退去年月日TextBox.Text
        契約内容ComboBox.Text = My.Forms.物件情報２.契約内容ComboBox.Text
        特約事項TextBox.Text = My.Forms.物件情報２.特約事項TextBox.Text
        入居時費用１ComboBox.Text = My.Forms.物件情報２.入居時費用１ComboBox.Text
        入居時費用２ComboBox.Text = My.Forms.物件情報２.入居時費用２ComboBox.Text
        入居時費用３ComboBox.Text = My.Forms.物件情報２.入居時費用３ComboBox.Text
        入居時費用４ComboBox.Text = My.Forms.物件情報２.入居時費用４ComboBox.Text
        入居時費用１金額TextBox.Text = My.Forms.物件情報２.入居時費用１金額TextBox.Text
        入居時費用２金額TextBox.Text = My.Forms.物件情報２.入居時費用２金額TextBox.Text
        入居時費用３金額TextBox.Text = My.Forms.物件情報２.入居時費用３金額TextBox.Text
        入居時費用４金額TextBox.Text = My.Forms.物件情報２.入居時費用４金額TextBox.Text
        退去時費用１ComboBox.Text = My.Forms.物件情報２.退去時費用１ComboBox.Text
        退去時費用２ComboBox.Text = My.Forms.物件情報２.退去時費用２ComboBox.Text
        退去時費用３ComboBox.Text = My.Forms.物件情報２.退去時費用３ComboBox.Text
        退去時費用４ComboBox.Text = My.Forms.物件情報２.退去時費用４ComboBox.Text
        退去時費用１金額TextBox.Text = My.Forms.物件情報２.退去時費用１金額TextBox.Text
        退去時費用２金額TextBox.Text = My.Forms.物件情報２.退去時費用２金額TextBox.Text
        退去時費用３金額TextBox.Text = My.Forms.物件情報２.退去時費用３金額TextBox.Text
        退去時費用４金額TextBox.Text = My.Forms.物件情報２.退去時費用４金額TextBox.Text
        持参振込別ComboBox.Text = My.Forms.物件情報２.持参振込別ComboBox.Text
        支払日ComboBox.Text = My.Forms.物件情報２.支払日ComboBox.Text
        前当翌ComboBox.Text = My.Forms.物件情報２.前当翌ComboBox.Text
        支払銀行名ComboBox.Text = My.Forms.物件情報２.支払銀行名ComboBox.Text
        支払銀行支店名ComboBox.Text = My.Forms.物件情報２.支払銀行支店名ComboBox.Text
        支払口座種別ComboBox.Text = My.Forms.物件情報２.支払口座種別ComboBox.Text
        支払口座番号ComboBox.Text = My.Forms.物件情報２.支払口座番号ComboBox.Text
        支払口座名義TextBox.Text = My.Forms.物件情報２.支払口座名義TextBox.Text
        支払口座名義フリガナTextBox.Text = My.Forms.物件情報２.支払口座名義フリガナTextBox.Text
        通常の入金者TextBox.Text = My.Forms.物件情報２.通常の入金者TextBox.Text
        持参先ComboBox.Text = My.Forms.物件情報２.持参先ComboBox.Text
        保険者ComboBox.Text = My.Forms.物件情報２.保険者ComboBox.Text
        火災保険の金額TextBox.Text = My.Forms.物件情報２.火災保険の金額TextBox.Text
        管理の委託先ComboBox.Text = My.Forms.物件情報２.管理の委託先ComboBox.Text
        管理の委託先郵便番号ComboBox.Text = My.Forms.物件情報２.管理の委託先郵便番号ComboBox.Text
        管理の委託先住所１ComboBox.Text = My.Forms.物件情報２.管理の委託先住所１ComboBox.Text
        管理の委託先住所２ComboBox.Text = My.Forms.物件情報２.管理の委託先住所２ComboBox.Text
        管理の委託先電話番号ComboBox.Text = My.Forms.物件情報２.管理の委託先電話番号ComboBox.Text
        全国賃貸不動産管理業協会会員番号TextBox.Text = My.Forms.物件情報２.全国賃貸不動産管理業協会会員番号TextBox.Text
        管理の委託先担当者氏名TextBox.Text = My.Forms.物件情報２.管理の委託先担当者氏名TextBox.Text
        賃貸住宅管理業者登録番号TextBox.Text = My.Forms.物件情報２.賃貸住宅管理業者登録番号TextBox.Text
        賃貸不動産管理士賃貸不動産経営管理士TextBox.Text = My.Forms.物件情報２.賃貸不動産管理士賃貸不動産経営管理士TextBox.Text


        ' Index 5 holds the register entries (甲区 and 乙区 with their checkboxes), the
        ' legal-restriction checkboxes, utilities, building details, the asbestos and
        ' earthquake-check fields and the two sets of usage restrictions.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 5
        ' The numbered twins such as 用途制限２ and ペットの飼育２ are separate controls, and each is copied
        ' from the control of the same name on the other form.
        Me.タブインデックス.SelectedIndex = 5
        所有権にかかる権利に関する事項甲区ComboBox.Text = My.Forms.物件情報２.所有権にかかる権利に関する事項甲区ComboBox.Text
        仮登記CheckBox.CheckState = My.Forms.物件情報２.仮登記CheckBox.CheckState
        仮差押CheckBox.CheckState = My.Forms.物件情報２.仮差押CheckBox.CheckState
        差押CheckBox.CheckState = My.Forms.物件情報２.差押CheckBox.CheckState
        所有権以外の権利乙区ComboBox.Text = My.Forms.物件情報２.所有権以外の権利乙区ComboBox.Text
        抵当権CheckBox.CheckState = My.Forms.物件情報２.抵当権CheckBox.CheckState
        根抵当権CheckBox.CheckState = My.Forms.物件情報２.根抵当権CheckBox.CheckState
        新住宅市街地開発法CheckBox.CheckState = My.Forms.物件情報２.新住宅市街地開発法CheckBox.CheckState
        新都市基盤整備法CheckBox.CheckState = My.Forms.物件情報２.新都市基盤整備法CheckBox.CheckState
        流通業務市街地整備法CheckBox.CheckState = My.Forms.物件情報２.流通業務市街地整備法CheckBox.CheckState
        農地法CheckBox.CheckState = My.Forms.物件情報２.農地法CheckBox.CheckState
        制限の概要TextBox.Text = My.Forms.物件情報２.制限の概要TextBox.Text

        飲用水ComboBox.Text = My.Forms.物件情報２.飲用水ComboBox.Text
        電力会社ComboBox.Text = My.Forms.物件情報２.電力会社ComboBox.Text
        ガスComboBox.Text = My.Forms.物件情報２.ガスComboBox.Text
        排水ComboBox.Text = My.Forms.物件情報２.排水ComboBox.Text
        浄化槽ComboBox.Text = My.Forms.物件情報２.浄化槽ComboBox.Text
        飲用水整備予定TextBox.Text = My.Forms.物件情報２.飲用水整備予定TextBox.Text
        電気整備予定TextBox.Text = My.Forms.物件情報２.電気整備予定TextBox.Text
        ガス整備予定TextBox.Text = My.Forms.物件情報２.ガス整備予定TextBox.Text
        排水整備予定TextBox.Text = My.Forms.物件情報２.排水整備予定TextBox.Text
        飲用水整備予定備考TextBox.Text = My.Forms.物件情報２.飲用水整備予定備考TextBox.Text
        飲用水２ComboBox.Text = My.Forms.物件情報２.飲用水２ComboBox.Text
        電気整備予定備考TextBox.Text = My.Forms.物件情報２.電気整備予定備考TextBox.Text
        ガス整備予定備考TextBox.Text = My.Forms.物件情報２.ガス整備予定備考TextBox.Text
        排水整備予定備考TextBox.Text = My.Forms.物件情報２.排水整備予定備考TextBox.Text
        建物の形状および構造TextBox.Text = My.Forms.物件情報２.建物の形状および構造TextBox.Text
        主要構造部内外装の仕上げTextBox.Text = My.Forms.物件情報２.主要構造部内外装の仕上げTextBox.Text
        設備の設置および構造TextBox.Text = My.Forms.物件情報２.設備の設置および構造TextBox.Text
        設備備考TextBox.Text = My.Forms.物件情報２.設備備考TextBox.Text
        保全措置を講ずるかどうかComboBox.Text = My.Forms.物件情報２.保全措置を講ずるかどうかComboBox.Text
        保全措置を行う機関TextBox.Text = My.Forms.物件情報２.保全措置を行う機関TextBox.Text
        金銭貸借のあっせんの有無ComboBox.Text = My.Forms.物件情報２.金銭貸借のあっせんの有無ComboBox.Text
        内容TextBox.Text = My.Forms.物件情報２.内容TextBox.Text
        金銭の貸借が成立しないときの措置TextBox.Text = My.Forms.物件情報２.金銭の貸借が成立しないときの措置TextBox.Text
        当該建物の存する区域ComboBox.Text = My.Forms.物件情報２.当該建物の存する区域ComboBox.Text
        アスベスト石綿使用調査の記録の有無ComboBox.Text = My.Forms.物件情報２.アスベスト石綿使用調査の記録の有無ComboBox.Text
        アスベスト石綿使用調査の内容等TextBox.Text = My.Forms.物件情報２.アスベスト石綿使用調査の内容等TextBox.Text
        耐震診断の有無ComboBox.Text = My.Forms.物件情報２.耐震診断の有無ComboBox.Text
        耐震診断の内容等TextBox.Text = My.Forms.物件情報２.耐震診断の内容等TextBox.Text
        用途制限TextBox.Text = My.Forms.物件情報２.用途制限TextBox.Text
        ペットの飼育ComboBox.Text = My.Forms.物件情報２.ペットの飼育ComboBox.Text
        ピアノ楽器等の演奏ComboBox.Text = My.Forms.物件情報２.ピアノ楽器等の演奏ComboBox.Text
        制限その他TextBox.Text = My.Forms.物件情報２.制限その他TextBox.Text
        制限その他ComboBox.Text = My.Forms.物件情報２.制限その他ComboBox.Text
        利用制限TextBox.Text = My.Forms.物件情報２.利用制限TextBox.Text
        用途制限２TextBox.Text = My.Forms.物件情報２.用途制限２TextBox.Text
        ペットの飼育２ComboBox.Text = My.Forms.物件情報２.ペットの飼育２ComboBox.Text
        ピアノ楽器等の演奏２ComboBox.Text = My.Forms.物件情報２.ピアノ楽器等の演奏２ComboBox.Text
        制限その他２TextBox.Text = My.Forms.物件情報２.制限その他２TextBox.Text
        制限その他２ComboBox.Text = My.Forms.物件情報２.制限その他２ComboBox.Text
        利用制限２TextBox.Text = My.Forms.物件情報２.利用制限２TextBox.Text


        ' Index 6 holds the equipment page: the electricity, gas, kitchen, toilet, bath,
        ' hot-water, heating, furniture, elevator, parking and bicycle fields, and one remarks box
        ' for each.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 6
        ' This page mixes ComboBox text and CheckBox state. Each line copies the same property
        ' type it reads, so a checkbox never receives text.
        Me.タブインデックス.SelectedIndex = 6
        電気３ComboBox.Text = My.Forms.物件情報２.電気３ComboBox.Text
        アンペアComboBox.Text = My.Forms.物件情報２.アンペアComboBox.Text
        電気メーターComboBox.Text = My.Forms.物件情報２.電気メーターComboBox.Text
        動力ComboBox.Text = My.Forms.物件情報２.動力ComboBox.Text
        ガス３ComboBox.Text = My.Forms.物件情報２.ガス３ComboBox.Text
        ガスメーターComboBox.Text = My.Forms.物件情報２.ガスメーターComboBox.Text
        コンロ３ComboBox.Text = My.Forms.物件情報２.コンロ３ComboBox.Text
        ガスチェックCheckBox.CheckState = My.Forms.物件情報２.ガスチェックCheckBox.CheckState
        電気チェックCheckBox.CheckState = My.Forms.物件情報２.電気チェックCheckBox.CheckState
        台所３ComboBox.Text = My.Forms.物件情報２.台所３ComboBox.Text
        流しチェックCheckBox.CheckState = My.Forms.物件情報２.流しチェックCheckBox.CheckState
        調理台チェックCheckBox.CheckState = My.Forms.物件情報２.調理台チェックCheckBox.CheckState
        オープンチェックCheckBox.CheckState = My.Forms.物件情報２.オープンチェックCheckBox.CheckState
        食器棚チェックCheckBox.CheckState = My.Forms.物件情報２.食器棚チェックCheckBox.CheckState
        換気扇チェックCheckBox.CheckState = My.Forms.物件情報２.換気扇チェックCheckBox.CheckState
        レンジフードチェックCheckBox.CheckState = My.Forms.物件情報２.レンジフードチェックCheckBox.CheckState
        トイレ３ComboBox.Text = My.Forms.物件情報２.トイレ３ComboBox.Text
        トイレ３の２ComboBox.Text = My.Forms.物件情報２.トイレ３の２ComboBox.Text
        トイレ３の３ComboBox.Text = My.Forms.物件情報２.トイレ３の３ComboBox.Text
        トイレ３の４ComboBox.Text = My.Forms.物件情報２.トイレ３の４ComboBox.Text
        浴室３ComboBox.Text = My.Forms.物件情報２.浴室３ComboBox.Text
        シャワーComboBox.Text = My.Forms.物件情報２.シャワーComboBox.Text
        洗面所３ComboBox.Text = My.Forms.物件情報２.洗面所３ComboBox.Text
        洗面器チェックCheckBox.CheckState = My.Forms.物件情報２.洗面器チェックCheckBox.CheckState
        鏡チェックCheckBox.CheckState = My.Forms.物件情報２.鏡チェックCheckBox.CheckState
        給湯３ComboBox.Text = My.Forms.物件情報２.給湯３ComboBox.Text
        厨房チェックCheckBox.CheckState = My.Forms.物件情報２.厨房チェックCheckBox.CheckState
        浴室チェックCheckBox.CheckState = My.Forms.物件情報２.浴室チェックCheckBox.CheckState
        洗面チェックCheckBox.CheckState = My.Forms.物件情報２.洗面チェックCheckBox.CheckState
        洗濯チェックCheckBox.CheckState = My.Forms.物件情報２.洗濯チェックCheckBox.CheckState
        その他給湯テキストTextBox.Text = My.Forms.物件情報２.その他給湯テキストTextBox.Text
        その他給湯チェックCheckBox.CheckState = My.Forms.物件情報２.その他給湯チェックCheckBox.CheckState
        電気チェック２CheckBox.CheckState = My.Forms.物件情報２.電気チェック２CheckBox.CheckState
        ガスチェック２CheckBox.CheckState = My.Forms.物件情報２.ガスチェック２CheckBox.CheckState
        冷暖房３ComboBox.Text = My.Forms.物件情報２.冷暖房３ComboBox.Text
        配管スリーブComboBox.Text = My.Forms.物件情報２.配管スリーブComboBox.Text
        エアコンComboBox.Text = My.Forms.物件情報２.エアコンComboBox.Text
        セントラルヒーティングComboBox.Text = My.Forms.物件情報２.セントラルヒーティングComboBox.Text
        照明３ComboBox.Text = My.Forms.物件情報２.照明３ComboBox.Text
        備付家具３ComboBox.Text = My.Forms.物件情報２.備付家具３ComboBox.Text
        その他備付家具テキストTextBox.Text = My.Forms.物件情報２.その他備付家具テキストTextBox.Text
        その他備付家具チェックCheckBox.CheckState = My.Forms.物件情報２.その他備付家具チェックCheckBox.CheckState
        下駄箱チェックCheckBox.CheckState = My.Forms.物件情報２.下駄箱チェックCheckBox.CheckState
        クローゼットチェックCheckBox.CheckState = My.Forms.物件情報２.クローゼットチェックCheckBox.CheckState
        冷蔵庫チェックCheckBox.CheckState = My.Forms.物件情報２.冷蔵庫チェックCheckBox.CheckState
        エレベータ３ComboBox.Text = My.Forms.物件情報２.エレベータ３ComboBox.Text
        人乗りComboBox.Text = My.Forms.物件情報２.人乗りComboBox.Text
        基ComboBox.Text = My.Forms.物件情報２.基ComboBox.Text
        電話設置３ComboBox.Text = My.Forms.物件情報２.電話設置３ComboBox.Text
        共聴設備３ComboBox.Text = My.Forms.物件情報２.共聴設備３ComboBox.Text
        駐車場３ComboBox.Text = My.Forms.物件情報２.駐車場３ComboBox.Text
        駐車場利用ComboBox.Text = My.Forms.物件情報２.駐車場利用ComboBox.Text
        駐車場月額TextBox.Text = My.Forms.物件情報２.駐車場月額TextBox.Text
        駐輪場３ComboBox.Text = My.Forms.物件情報２.駐輪場３ComboBox.Text
        駐輪場利用ComboBox.Text = My.Forms.物件情報２.駐輪場利用ComboBox.Text
        駐輪場月額TextBox.Text = My.Forms.物件情報２.駐輪場月額TextBox.Text
        設備その他１TextBox.Text = My.Forms.物件情報２.設備その他１TextBox.Text
        設備その他２TextBox.Text = My.Forms.物件情報２.設備その他２TextBox.Text
        設備その他３TextBox.Text = My.Forms.物件情報２.設備その他３TextBox.Text
        電気備考TextBox.Text = My.Forms.物件情報２.電気備考TextBox.Text
        ガス備考TextBox.Text = My.Forms.物件情報２.ガス備考TextBox.Text
        コンロ備考TextBox.Text = My.Forms.物件情報２.コンロ備考TextBox.Text
        台所備考TextBox.Text = My.Forms.物件情報２.台所備考TextBox.Text
        トイレ備考TextBox.Text = My.Forms.物件情報２.トイレ備考TextBox.Text
        浴室備考TextBox.Text = My.Forms.物件情報２.浴室備考TextBox.Text
        洗面所備考TextBox.Text = My.Forms.物件情報２.洗面所備考TextBox.Text
        給湯備考TextBox.Text = My.Forms.物件情報２.給湯備考TextBox.Text
        冷暖房備考TextBox.Text = My.Forms.物件情報２.冷暖房備考TextBox.Text
        照明備考TextBox.Text = My.Forms.物件情報２.照明備考TextBox.Text
        備付家具備考TextBox.Text = My.Forms.物件情報２.備付家具備考TextBox.Text
        エレベータ備考TextBox.Text = My.Forms.物件情報２.エレベータ備考TextBox.Text
        電話設置備考TextBox.Text = My.Forms.物件情報２.電話設置備考TextBox.Text
        共聴設備備考TextBox.Text = My.Forms.物件情報２.共聴設備備考TextBox.Text
        駐車場備考TextBox.Text = My.Forms.物件情報２.駐車場備考TextBox.Text
        駐輪場備考TextBox.Text = My.Forms.物件情報２.駐輪場備考TextBox.Text
        設備その他１備考TextBox.Text = My.Forms.物件情報２.設備その他１備考TextBox.Text
        設備その他２備考TextBox.Text = My.Forms.物件情報２.設備その他２備考TextBox.Text
        設備その他３備考TextBox.Text = My.Forms.物件情報２.設備その他３備考TextBox.Text

        ' Index 7 is the last page visited. It holds the ten attachment fields, lent items and the
        ' co-broker's license, office and guarantee-association details.
        My.Forms.物件情報２.タブインデックス.SelectedIndex = 7
        ' After this page, the tab control is reset to index 0 and the code box is emptied, so the
        ' copied record is shown on its first page with no code.
        Me.タブインデックス.SelectedIndex = 7
        添付資料１TextBox.Text = My.Forms.物件情報２.添付資料１TextBox.Text
        添付資料２TextBox.Text = My.Forms.物件情報２.添付資料２TextBox.Text
        添付資料３TextBox.Text = My.Forms.物件情報２.添付資料３TextBox.Text
        添付資料４TextBox.Text = My.Forms.物件情報２.添付資料４TextBox.Text
        添付資料５TextBox.Text = My.Forms.物件情報２.添付資料５TextBox.Text
        添付資料６TextBox.Text = My.Forms.物件情報２.添付資料６TextBox.Text
        添付資料７TextBox.Text = My.Forms.物件情報２.添付資料７TextBox.Text
        添付資料８TextBox.Text = My.Forms.物件情報２.添付資料８TextBox.Text
        添付資料９TextBox.Text = My.Forms.物件情報２.添付資料９TextBox.Text
        添付資料１０TextBox.Text = My.Forms.物件情報２.添付資料１０TextBox.Text
        添付資料備考TextBox.Text = My.Forms.物件情報２.添付資料備考TextBox.Text

        貸与品TextBox.Text = My.Forms.物件情報２.貸与品TextBox.Text
        共同仲介者県ComboBox.Text = My.Forms.物件情報２.共同仲介者県ComboBox.Text
        共同仲介者知事大臣ComboBox.Text = My.Forms.物件情報２.共同仲介者知事大臣ComboBox.Text
        共同仲介者免許回数TextBox.Text = My.Forms.物件情報２.共同仲介者免許回数TextBox.Text
        共同仲介者免許番号TextBox.Text = My.Forms.物件情報２.共同仲介者免許番号TextBox.Text
        共同仲介者免許年月日TextBox.Text = My.Forms.物件情報２.共同仲介者免許年月日TextBox.Text
        共同仲介者主たる事務所所在地TextBox.Text = My.Forms.物件情報２.共同仲介者主たる事務所所在地TextBox.Text
        共同仲介者商号ComboBox.Text = My.Forms.物件情報２.共同仲介者商号ComboBox.Text
        共同仲介者代表者氏名ComboBox.Text = My.Forms.物件情報２.共同仲介者代表者氏名ComboBox.Text
        共同仲介者宅建主任TextBox.Text = My.Forms.物件情報２.共同仲介者宅建主任TextBox.Text
        共同仲介者宅建主任県省庁ComboBox.Text = My.Forms.物件情報２.共同仲介者宅建主任県省庁ComboBox.Text
        共同仲介者宅建主任知事大臣ComboBox.Text = My.Forms.物件情報２.共同仲介者宅建主任知事大臣ComboBox.Text
        共同仲介者宅建主任登録番号TextBox.Text = My.Forms.物件情報２.共同仲介者宅建主任登録番号TextBox.Text
        共同仲介者電話番号ComboBox.Text = My.Forms.物件情報２.共同仲介者電話番号ComboBox.Text
        共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Text = My.Forms.物件情報２.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Text
        共同仲介者所属地方本部の名前及び所在地TextBox.Text = My.Forms.物件情報２.共同仲介者所属地方本部の名前及び所在地TextBox.Text
        共同仲介者弁済業務保証金の供託所及び所在地TextBox.Text = My.Forms.物件情報２.共同仲介者弁済業務保証金の供託所及び所在地TextBox.Text

        タブインデックス.SelectedIndex = 0
        物件コードComboBox.Text = ""
        ' Closing a form shown with Show disposes it, and the next use of My.Forms.物件情報２ creates a
        ' fresh instance. No value is read from the other form after this line.
        My.Forms.物件情報２.Close()

        ' The cursor goes back to normal before the message box, so the user does not see the wait
        ' cursor while the dialog is open.
        Cursor = Cursors.Default

        キャプションLabel.Text = "転記しました。"
        ' MsgBox blocks until the user dismisses it, so the button states below change only after
        ' that. They leave 新規登録Button as the only listed button enabled, which stops moving,
        ' searching, changing, deleting or clearing the copied values before a new registration.
        MsgBox("　　　　　 転記しました。")

        新規登録Button.Enabled = True
        変更Button.Enabled = False
        最初へButton.Enabled = False
        前へButton.Enabled = False
        次へButton.Enabled = False
        最後へButton.Enabled = False
        検索Button.Enabled = False
        検索Button2.Enabled = False
        削除Button.Enabled = False
        クリアButton.Enabled = False

    End Sub

#End Region


End Class
