' Decides which inputs on the property form can be used, and whether their labels are black or
' grey, from values already typed or picked on the form, with one TextChanged handler doing all
' the work. The handler first splits on the property type and then lets later blocks override
' earlier ones: the parking checkbox check, the move-in and move-out date checks, one block per
' facility combo and, last, one block per free-text facility name. No field keeps state between
' calls, so a run works only from current control values, and the order of the blocks decides
' which write wins. A few controls are set in only one type branch, so their state depends on an
' earlier run. Only Enabled and ForeColor are written, never Text or Checked.
Option Strict Off

Partial Public Class 物件情報
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wired to TextChanged of the property code combo, six facility combos (furniture, elevator,
    ''' telephone, shared antenna, parking, bicycle parking) and the three free-text facility names.
    ''' The handler also reads the type combo, the parking checkbox, the two date boxes and the
    ''' other ten facility combos, but those are not in this list. A change there shows only on a
    ''' later run started by a listed control. sender and e are not used, so every run does the same
    ''' full pass whatever raised it. Its own writes leave the text it reads unchanged, so it does
    ''' not start itself again through these events.
    ''' </summary>
    Private Sub 物件コードComboBox_TextChanged(sender As Object, e As EventArgs) Handles 物件コードComboBox.TextChanged, 備付家具３ComboBox.TextChanged, エレベータ３ComboBox.TextChanged, 電話設置３ComboBox.TextChanged, 共聴設備３ComboBox.TextChanged, 駐車場３ComboBox.TextChanged, 駐輪場３ComboBox.TextChanged, 設備その他１TextBox.TextChanged, 設備その他２TextBox.TextChanged, 設備その他３TextBox.TextChanged

        ' This is an exact string match, so any other text, including an empty type, takes the
        ' dwelling branch. The parking detail fields and 駐車場の金額TextBox set in both branches are
        ' decided again after End If by the 駐車場の有無 check, which runs later and wins, so keep that
        ' block after this one. That check also reads the type, so a tick left over from a
        ' dwelling does not count for a parking space. All nineteen remark boxes, their remark
        ' labels and the 設備その他 labels set in this branch are always set again by the per-facility
        ' blocks at the end, so changing them here alone has no lasting effect.
        If 種類ComboBox.Text = "駐車場" Then '駐車場の場合

            間取りコードComboBox.Enabled = False
            構造コードComboBox.Enabled = False
            方角ComboBox.Enabled = False
            建築年TextBox.Enabled = False
            階建てComboBox.Enabled = False
            住居種類ComboBox.Enabled = False
            階ComboBox.Enabled = False
            集合種類ComboBox.Enabled = False
            鉄道コードComboBox.Enabled = False
            駅コードComboBox.Enabled = False
            バス所要時間ComboBox.Enabled = False
            徒歩所要時間ComboBox.Enabled = False
            駐車場の有無CheckBox.Enabled = False
            駐車場の金額TextBox.Enabled = False

            駐車場床状態ComboBox.Enabled = True
            駐車場屋根の有無ComboBox.Enabled = True
            車種TextBox.Enabled = True
            車両ナンバーTextBox.Enabled = True
            画像パス１２TextBox.Enabled = True

            即時入居CheckBox.Enabled = True
            入居可能年月日TextBox.Enabled = False

            ' For the parking type all thirty equipment checkboxes are disabled, and the 設備Nチェック
            ' labels with the same numbers are greyed just after. Disabling does not clear
            ' Checked, so a tick made under a dwelling type survives the switch and is still there
            ' when the type changes back and this handler runs again. Nothing later in the handler
            ' touches these thirty boxes or their labels, so this branch and its mirror in the
            ' dwelling branch alone decide them.
            Equipment1CheckBox.Enabled = False
            Equipment2CheckBox.Enabled = False
            Equipment3CheckBox.Enabled = False
            Equipment4CheckBox.Enabled = False
            Equipment5CheckBox.Enabled = False
            Equipment6CheckBox.Enabled = False
            Equipment7CheckBox.Enabled = False
            Equipment8CheckBox.Enabled = False
            Equipment9CheckBox.Enabled = False
            Equipment10CheckBox.Enabled = False
            Equipment11CheckBox.Enabled = False
            Equipment12CheckBox.Enabled = False
            Equipment13CheckBox.Enabled = False
            Equipment14CheckBox.Enabled = False
            Equipment15CheckBox.Enabled = False
            Equipment16CheckBox.Enabled = False
            Equipment17CheckBox.Enabled = False
            Equipment18CheckBox.Enabled = False
            Equipment19CheckBox.Enabled = False
            Equipment20CheckBox.Enabled = False
            Equipment21CheckBox.Enabled = False
            Equipment22CheckBox.Enabled = False
            Equipment23CheckBox.Enabled = False
            Equipment24CheckBox.Enabled = False
            Equipment25CheckBox.Enabled = False
            Equipment26CheckBox.Enabled = False
            Equipment27CheckBox.Enabled = False
            Equipment28CheckBox.Enabled = False
            Equipment29CheckBox.Enabled = False
            ' Equipment30 is the last numbered box. A new box needs a False line here, a True line
            ' in the dwelling branch and, if it has a label, a Gray and a Black line in the two
            ' colour lists, because the two branches are kept as exact mirrors by hand.
            Equipment30CheckBox.Enabled = False

            設備１チェックLabel.ForeColor = Color.Gray
            設備２チェックLabel.ForeColor = Color.Gray
            設備３チェックLabel.ForeColor = Color.Gray
            設備４チェックLabel.ForeColor = Color.Gray
            設備５チェックLabel.ForeColor = Color.Gray
            設備６チェックLabel.ForeColor = Color.Gray
            設備７チェックLabel.ForeColor = Color.Gray
            設備８チェックLabel.ForeColor = Color.Gray
            設備９チェックLabel.ForeColor = Color.Gray
            設備１０チェックLabel.ForeColor = Color.Gray
            設備１１チェックLabel.ForeColor = Color.Gray
            設備１２チェックLabel.ForeColor = Color.Gray
            設備１３チェックLabel.ForeColor = Color.Gray
            設備１４チェックLabel.ForeColor = Color.Gray
            設備１５チェックLabel.ForeColor = Color.Gray
            設備１６チェックLabel.ForeColor = Color.Gray
            設備１７チェックLabel.ForeColor = Color.Gray
            設備１８チェックLabel.ForeColor = Color.Gray
            設備１９チェックLabel.ForeColor = Color.Gray
            設備２０チェックLabel.ForeColor = Color.Gray
            設備２１チェックLabel.ForeColor = Color.Gray
            設備２２チェックLabel.ForeColor = Color.Gray
            設備２３チェックLabel.ForeColor = Color.Gray
            設備２４チェックLabel.ForeColor = Color.Gray
            設備２５チェックLabel.ForeColor = Color.Gray
            設備２６チェックLabel.ForeColor = Color.Gray
            設備２７チェックLabel.ForeColor = Color.Gray
            設備２８チェックLabel.ForeColor = Color.Gray
            設備２９チェックLabel.ForeColor = Color.Gray
            設備３０チェックLabel.ForeColor = Color.Gray
            契約内容ComboBox.Enabled = False
            保険者ComboBox.Enabled = False
            火災保険の金額TextBox.Enabled = False
            所有権にかかる権利に関する事項甲区ComboBox.Enabled = False
            所有権以外の権利乙区ComboBox.Enabled = False
            新住宅市街地開発法CheckBox.Enabled = False
            新都市基盤整備法CheckBox.Enabled = False
            流通業務市街地整備法CheckBox.Enabled = False
            農地法CheckBox.Enabled = False
            制限の概要TextBox.Enabled = False
            飲用水ComboBox.Enabled = False
            電力会社ComboBox.Enabled = False
            ガスComboBox.Enabled = False
            排水ComboBox.Enabled = False
            浄化槽ComboBox.Enabled = False
            飲用水整備予定TextBox.Enabled = False
            電気整備予定TextBox.Enabled = False
            ガス整備予定TextBox.Enabled = False
            排水整備予定TextBox.Enabled = False
            飲用水整備予定備考TextBox.Enabled = False
            飲用水２ComboBox.Enabled = False
            電気整備予定備考TextBox.Enabled = False
            ガス整備予定備考TextBox.Enabled = False
            排水整備予定備考TextBox.Enabled = False
            建物の形状および構造TextBox.Enabled = False
            主要構造部内外装の仕上げTextBox.Enabled = False
            設備の設置および構造TextBox.Enabled = False
            設備備考TextBox.Enabled = False
            保全措置を講ずるかどうかComboBox.Enabled = False
            金銭貸借のあっせんの有無ComboBox.Enabled = False
            当該建物の存する区域ComboBox.Enabled = False
            アスベスト石綿使用調査の記録の有無ComboBox.Enabled = False
            耐震診断の有無ComboBox.Enabled = False

            用途制限TextBox.Enabled = False
            ペットの飼育ComboBox.Enabled = False
            ピアノ楽器等の演奏ComboBox.Enabled = False
            制限その他TextBox.Enabled = False
            制限その他ComboBox.Enabled = False
            利用制限TextBox.Enabled = False
            用途制限２TextBox.Enabled = False
            ペットの飼育２ComboBox.Enabled = False
            ピアノ楽器等の演奏２ComboBox.Enabled = False
            制限その他２TextBox.Enabled = False
            制限その他２ComboBox.Enabled = False
            利用制限２TextBox.Enabled = False
            電気３ComboBox.Enabled = False
            ガス３ComboBox.Enabled = False
            コンロ３ComboBox.Enabled = False
            台所３ComboBox.Enabled = False
            トイレ３ComboBox.Enabled = False
            浴室３ComboBox.Enabled = False
            洗面所３ComboBox.Enabled = False
            給湯３ComboBox.Enabled = False
            冷暖房３ComboBox.Enabled = False
            照明３ComboBox.Enabled = False
            備付家具３ComboBox.Enabled = False
            エレベータ３ComboBox.Enabled = False
            電話設置３ComboBox.Enabled = False
            共聴設備３ComboBox.Enabled = False
            駐車場３ComboBox.Enabled = False
            駐輪場３ComboBox.Enabled = False
            設備その他１TextBox.Enabled = False
            設備その他２TextBox.Enabled = False
            設備その他３TextBox.Enabled = False
            電気備考TextBox.Enabled = False
            ガス備考TextBox.Enabled = False
            コンロ備考TextBox.Enabled = False
            台所備考TextBox.Enabled = False
            トイレ備考TextBox.Enabled = False
            浴室備考TextBox.Enabled = False
            洗面所備考TextBox.Enabled = False
            給湯備考TextBox.Enabled = False
            冷暖房備考TextBox.Enabled = False
            照明備考TextBox.Enabled = False
            備付家具備考TextBox.Enabled = False
            エレベータ備考TextBox.Enabled = False
            電話設置備考TextBox.Enabled = False
            共聴設備備考TextBox.Enabled = False
            駐車場備考TextBox.Enabled = False
            駐輪場備考TextBox.Enabled = False
            設備その他１備考TextBox.Enabled = False
            設備その他２備考TextBox.Enabled = False
            設備その他３備考TextBox.Enabled = False

            電気３Label.ForeColor = Color.Gray
            ガス３Label.ForeColor = Color.Gray
            コンロ３Label.ForeColor = Color.Gray
            台所３Label.ForeColor = Color.Gray
            トイレ３の４Label.ForeColor = Color.Gray
            浴室３Label.ForeColor = Color.Gray
            洗面所３Label.ForeColor = Color.Gray
            給湯３Label.ForeColor = Color.Gray
            冷暖房３Label.ForeColor = Color.Gray
            照明３Label.ForeColor = Color.Gray
            備付家具３Label.ForeColor = Color.Gray
            エレベータ３Label.ForeColor = Color.Gray
            電話設置３Label.ForeColor = Color.Gray
            共聴設備３Label.ForeColor = Color.Gray
            駐車場３Label.ForeColor = Color.Gray
            駐輪場３Label.ForeColor = Color.Gray
            設備その他１Label.ForeColor = Color.Gray
            設備その他２Label.ForeColor = Color.Gray
            設備その他３Label.ForeColor = Color.Gray

            電気備考Label.ForeColor = Color.Gray
            ガス備考Label.ForeColor = Color.Gray
            コンロ備考Label.ForeColor = Color.Gray
            台所備考Label.ForeColor = Color.Gray
            トイレ備考Label.ForeColor = Color.Gray
            浴室備考Label.ForeColor = Color.Gray
            洗面所備考Label.ForeColor = Color.Gray
            給湯備考Label.ForeColor = Color.Gray
            冷暖房備考Label.ForeColor = Color.Gray
            照明備考Label.ForeColor = Color.Gray
            備付家具備考Label.ForeColor = Color.Gray
            エレベータ備考Label.ForeColor = Color.Gray
            電話設置備考Label.ForeColor = Color.Gray
            共聴設備備考Label.ForeColor = Color.Gray
            駐車場備考Label.ForeColor = Color.Gray
            駐輪場備考Label.ForeColor = Color.Gray
            設備その他１備考Label.ForeColor = Color.Gray
            設備その他２備考Label.ForeColor = Color.Gray
            設備その他３備考Label.ForeColor = Color.Gray
            設備その他１有Label.ForeColor = Color.Gray
            設備その他２有Label.ForeColor = Color.Gray
            設備その他３有Label.ForeColor = Color.Gray
            添付資料１TextBox.Enabled = False
            添付資料２TextBox.Enabled = False
            添付資料３TextBox.Enabled = False
            添付資料４TextBox.Enabled = False
            添付資料５TextBox.Enabled = False
            添付資料６TextBox.Enabled = False
            添付資料７TextBox.Enabled = False
            添付資料８TextBox.Enabled = False
            添付資料９TextBox.Enabled = False
            添付資料１０TextBox.Enabled = False
            添付資料備考TextBox.Enabled = False

            貸与品TextBox.Enabled = False
            共同仲介者県ComboBox.Enabled = False
            共同仲介者知事大臣ComboBox.Enabled = False
            共同仲介者免許回数TextBox.Enabled = False
            共同仲介者免許番号TextBox.Enabled = False
            共同仲介者免許年月日TextBox.Enabled = False
            共同仲介者主たる事務所所在地TextBox.Enabled = False
            共同仲介者商号ComboBox.Enabled = False
            共同仲介者代表者氏名ComboBox.Enabled = False
            共同仲介者宅建主任TextBox.Enabled = False
            共同仲介者宅建主任県省庁ComboBox.Enabled = False
            共同仲介者宅建主任知事大臣ComboBox.Enabled = False
            共同仲介者宅建主任登録番号TextBox.Enabled = False
            共同仲介者電話番号ComboBox.Enabled = False
            共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Enabled = False
            共同仲介者所属地方本部の名前及び所在地TextBox.Enabled = False
            共同仲介者弁済業務保証金の供託所及び所在地TextBox.Enabled = False


        Else '駐車場以外の場合
            駐車場床状態ComboBox.Enabled = False
            駐車場屋根の有無ComboBox.Enabled = False
            車種TextBox.Enabled = False
            車両ナンバーTextBox.Enabled = False
            画像パス１２TextBox.Enabled = False

            間取りコードComboBox.Enabled = True
            構造コードComboBox.Enabled = True
            占有面積TextBox.Enabled = True
            方角ComboBox.Enabled = True
            建築年TextBox.Enabled = True
            階建てComboBox.Enabled = True
            住居種類ComboBox.Enabled = True
            階ComboBox.Enabled = True
            集合種類ComboBox.Enabled = True
            鉄道コードComboBox.Enabled = True
            駅コードComboBox.Enabled = True
            バス所要時間ComboBox.Enabled = True
            徒歩所要時間ComboBox.Enabled = True
            駐車場の有無CheckBox.Enabled = True

            即時入居CheckBox.Enabled = True
            入居可能年月日TextBox.Enabled = True
            業者管理の有無CheckBox.Enabled = True

            ' 占有面積TextBox and 業者管理の有無CheckBox just above are set only in this branch, and the
            ' parking branch never disables them. After a switch to parking they keep the enabled
            ' state from the last dwelling run. Here every one of the thirty equipment boxes is
            ' enabled again, and the Checked state each box had before the parking type was chosen
            ' is still there. Example: tick Equipment3, pick the parking type, then another type.
            ' Once this handler next runs, Equipment3 is enabled and still ticked.
            Equipment1CheckBox.Enabled = True
            Equipment2CheckBox.Enabled = True
            Equipment3CheckBox.Enabled = True
            Equipment4CheckBox.Enabled = True
            Equipment5CheckBox.Enabled = True
            Equipment6CheckBox.Enabled = True
            Equipment7CheckBox.Enabled = True
            Equipment8CheckBox.Enabled = True
            Equipment9CheckBox.Enabled = True
            Equipment10CheckBox.Enabled = True
            Equipment11CheckBox.Enabled = True
            Equipment12CheckBox.Enabled = True
            Equipment13CheckBox.Enabled = True
            Equipment14CheckBox.Enabled = True
            Equipment15CheckBox.Enabled = True
            Equipment16CheckBox.Enabled = True
            Equipment17CheckBox.Enabled = True
            Equipment18CheckBox.Enabled = True
            Equipment19CheckBox.Enabled = True
            Equipment20CheckBox.Enabled = True
            Equipment21CheckBox.Enabled = True
            Equipment22CheckBox.Enabled = True
            Equipment23CheckBox.Enabled = True
            Equipment24CheckBox.Enabled = True
            Equipment25CheckBox.Enabled = True
            Equipment26CheckBox.Enabled = True
            Equipment27CheckBox.Enabled = True
            Equipment28CheckBox.Enabled = True
            Equipment29CheckBox.Enabled = True
            ' After this list the labels go black, undoing the Gray set by the parking branch. The
            ' thirty boxes have no other writer in this handler, so a box left out here would stay
            ' disabled after a switch back from parking. Below, 号室TextBox is also enabled only in
            ' this branch, and 階ComboBox is enabled a second time with the same value.
            Equipment30CheckBox.Enabled = True

            設備１チェックLabel.ForeColor = Color.Black
            設備２チェックLabel.ForeColor = Color.Black
            設備３チェックLabel.ForeColor = Color.Black
            設備４チェックLabel.ForeColor = Color.Black
            設備５チェックLabel.ForeColor = Color.Black
            設備６チェックLabel.ForeColor = Color.Black
            設備７チェックLabel.ForeColor = Color.Black
            設備８チェックLabel.ForeColor = Color.Black
            設備９チェックLabel.ForeColor = Color.Black
            設備１０チェックLabel.ForeColor = Color.Black
            設備１１チェックLabel.ForeColor = Color.Black
            設備１２チェックLabel.ForeColor = Color.Black
            設備１３チェックLabel.ForeColor = Color.Black
            設備１４チェックLabel.ForeColor = Color.Black
            設備１５チェックLabel.ForeColor = Color.Black
            設備１６チェックLabel.ForeColor = Color.Black
            設備１７チェックLabel.ForeColor = Color.Black
            設備１８チェックLabel.ForeColor = Color.Black
            設備１９チェックLabel.ForeColor = Color.Black
            設備２０チェックLabel.ForeColor = Color.Black
            設備２１チェックLabel.ForeColor = Color.Black
            設備２２チェックLabel.ForeColor = Color.Black
            設備２３チェックLabel.ForeColor = Color.Black
            設備２４チェックLabel.ForeColor = Color.Black
            設備２５チェックLabel.ForeColor = Color.Black
            設備２６チェックLabel.ForeColor = Color.Black
            設備２７チェックLabel.ForeColor = Color.Black
            設備２８チェックLabel.ForeColor = Color.Black
            設備２９チェックLabel.ForeColor = Color.Black
            設備３０チェックLabel.ForeColor = Color.Black

            '物件説明書/重要事項説明書
            階ComboBox.Enabled = True
            号室TextBox.Enabled = True
            契約内容ComboBox.Enabled = True
            保険者ComboBox.Enabled = True
            火災保険の金額TextBox.Enabled = True
            所有権にかかる権利に関する事項甲区ComboBox.Enabled = True
            所有権以外の権利乙区ComboBox.Enabled = True
            新住宅市街地開発法CheckBox.Enabled = True
            新都市基盤整備法CheckBox.Enabled = True
            流通業務市街地整備法CheckBox.Enabled = True
            農地法CheckBox.Enabled = True
            制限の概要TextBox.Enabled = True
            飲用水ComboBox.Enabled = True
            電力会社ComboBox.Enabled = True
            ガスComboBox.Enabled = True
            排水ComboBox.Enabled = True
            浄化槽ComboBox.Enabled = True
            飲用水整備予定TextBox.Enabled = True
            電気整備予定TextBox.Enabled = True
            ガス整備予定TextBox.Enabled = True
            排水整備予定TextBox.Enabled = True
            飲用水整備予定備考TextBox.Enabled = True
            飲用水２ComboBox.Enabled = True
            電気整備予定備考TextBox.Enabled = True
            ガス整備予定備考TextBox.Enabled = True
            排水整備予定備考TextBox.Enabled = True
            建物の形状および構造TextBox.Enabled = True
            主要構造部内外装の仕上げTextBox.Enabled = True
            設備の設置および構造TextBox.Enabled = True
            設備備考TextBox.Enabled = True
            保全措置を講ずるかどうかComboBox.Enabled = True
            金銭貸借のあっせんの有無ComboBox.Enabled = True
            当該建物の存する区域ComboBox.Enabled = True
            アスベスト石綿使用調査の記録の有無ComboBox.Enabled = True
            耐震診断の有無ComboBox.Enabled = True

            用途制限TextBox.Enabled = True
            ペットの飼育ComboBox.Enabled = True
            ピアノ楽器等の演奏ComboBox.Enabled = True
            制限その他TextBox.Enabled = True
            制限その他ComboBox.Enabled = True
            利用制限TextBox.Enabled = True
            用途制限２TextBox.Enabled = True
            ペットの飼育２ComboBox.Enabled = True
            ピアノ楽器等の演奏２ComboBox.Enabled = True
            制限その他２TextBox.Enabled = True
            制限その他２ComboBox.Enabled = True
            利用制限２TextBox.Enabled = True
            電気３ComboBox.Enabled = True
            ガス３ComboBox.Enabled = True
            コンロ３ComboBox.Enabled = True
            台所３ComboBox.Enabled = True
            トイレ３ComboBox.Enabled = True
            浴室３ComboBox.Enabled = True
            洗面所３ComboBox.Enabled = True
            給湯３ComboBox.Enabled = True
            冷暖房３ComboBox.Enabled = True
            照明３ComboBox.Enabled = True
            備付家具３ComboBox.Enabled = True
            エレベータ３ComboBox.Enabled = True
            電話設置３ComboBox.Enabled = True
            共聴設備３ComboBox.Enabled = True
            駐車場３ComboBox.Enabled = True
            駐輪場３ComboBox.Enabled = True
            設備その他１TextBox.Enabled = True
            設備その他２TextBox.Enabled = True
            設備その他３TextBox.Enabled = True
            電気備考TextBox.Enabled = True
            ガス備考TextBox.Enabled = True
            コンロ備考TextBox.Enabled = True
            台所備考TextBox.Enabled = True
            トイレ備考TextBox.Enabled = True
            浴室備考TextBox.Enabled = True
            洗面所備考TextBox.Enabled = True
            給湯備考TextBox.Enabled = True
            冷暖房備考TextBox.Enabled = True
            照明備考TextBox.Enabled = True
            備付家具備考TextBox.Enabled = True
            エレベータ備考TextBox.Enabled = True
            電話設置備考TextBox.Enabled = True
            共聴設備備考TextBox.Enabled = True
            駐車場備考TextBox.Enabled = True
            駐輪場備考TextBox.Enabled = True
            設備その他１備考TextBox.Enabled = True
            設備その他２備考TextBox.Enabled = True
            設備その他３備考TextBox.Enabled = True

            電気３Label.ForeColor = Color.Black
            ガス３Label.ForeColor = Color.Black
            コンロ３Label.ForeColor = Color.Black
            台所３Label.ForeColor = Color.Black
            トイレ３の４Label.ForeColor = Color.Black
            浴室３Label.ForeColor = Color.Black
            洗面所３Label.ForeColor = Color.Black
            給湯３Label.ForeColor = Color.Black
            冷暖房３Label.ForeColor = Color.Black
            照明３Label.ForeColor = Color.Black
            備付家具３Label.ForeColor = Color.Black
            エレベータ３Label.ForeColor = Color.Black
            電話設置３Label.ForeColor = Color.Black
            共聴設備３Label.ForeColor = Color.Black
            駐車場３Label.ForeColor = Color.Black
            駐輪場３Label.ForeColor = Color.Black
            設備その他１Label.ForeColor = Color.Black
            設備その他２Label.ForeColor = Color.Black
            設備その他３Label.ForeColor = Color.Black

            電気備考Label.ForeColor = Color.Black
            ガス備考Label.ForeColor = Color.Black
            コンロ備考Label.ForeColor = Color.Black
            台所備考Label.ForeColor = Color.Black
            トイレ備考Label.ForeColor = Color.Black
            浴室備考Label.ForeColor = Color.Black
            洗面所備考Label.ForeColor = Color.Black
            給湯備考Label.ForeColor = Color.Black
            冷暖房備考Label.ForeColor = Color.Black
            照明備考Label.ForeColor = Color.Black
            備付家具備考Label.ForeColor = Color.Black
            エレベータ備考Label.ForeColor = Color.Black
            電話設置備考Label.ForeColor = Color.Black
            共聴設備備考Label.ForeColor = Color.Black
            駐車場備考Label.ForeColor = Color.Black
            駐輪場備考Label.ForeColor = Color.Black
            設備その他１備考Label.ForeColor = Color.Black
            設備その他２備考Label.ForeColor = Color.Black
            設備その他３備考Label.ForeColor = Color.Black
            設備その他１有Label.ForeColor = Color.Black
            設備その他２有Label.ForeColor = Color.Black
            設備その他３有Label.ForeColor = Color.Black
            添付資料１TextBox.Enabled = True
            添付資料２TextBox.Enabled = True
            添付資料３TextBox.Enabled = True
            添付資料４TextBox.Enabled = True
            添付資料５TextBox.Enabled = True
            添付資料６TextBox.Enabled = True
            添付資料７TextBox.Enabled = True
            添付資料８TextBox.Enabled = True
            添付資料９TextBox.Enabled = True
            添付資料１０TextBox.Enabled = True
            添付資料備考TextBox.Enabled = True

            貸与品TextBox.Enabled = True
            共同仲介者県ComboBox.Enabled = True
            共同仲介者知事大臣ComboBox.Enabled = True
            共同仲介者免許回数TextBox.Enabled = True
            共同仲介者免許番号TextBox.Enabled = True
            共同仲介者免許年月日TextBox.Enabled = True
            共同仲介者主たる事務所所在地TextBox.Enabled = True
            共同仲介者商号ComboBox.Enabled = True
            共同仲介者代表者氏名ComboBox.Enabled = True
            共同仲介者宅建主任TextBox.Enabled = True
            共同仲介者宅建主任県省庁ComboBox.Enabled = True
            共同仲介者宅建主任知事大臣ComboBox.Enabled = True
            共同仲介者宅建主任登録番号TextBox.Enabled = True
            共同仲介者電話番号ComboBox.Enabled = True
            共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Enabled = True
            共同仲介者所属地方本部の名前及び所在地TextBox.Enabled = True
            共同仲介者弁済業務保証金の供託所及び所在地TextBox.Enabled = True
        End If


        '色んなON OFF----------------
        'Enabled判定

        If 駐車場の有無CheckBox.Checked = True AndAlso 種類ComboBox.Text <> "駐車場" Then '駐車場の有無にチェックがあれば
            駐車場の金額TextBox.Enabled = True

            駐車場床状態ComboBox.Enabled = True
            駐車場屋根の有無ComboBox.Enabled = True
            車種TextBox.Enabled = True
            車両ナンバーTextBox.Enabled = True
        ElseIf 種類ComboBox.Text = "駐車場" Then '駐車場の物件ならば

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

        '文字色変化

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

        ' As with the move-in costs just above, any non-empty move-out date, even a single space,
        ' enables the four move-out cost combos and amount boxes and turns their labels black. An
        ' empty box disables them and greys the labels. Neither date block looks at the property
        ' type, so a parking space with a date filled in still gets its cost fields. The date
        ' boxes are not event sources for this handler, so clearing a date leaves the cost rows
        ' enabled until one of the listed controls changes and the whole pass runs again.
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

        ' From here each facility block keys on its combo holding exactly "有". "無", an empty
        ' selection or any other text disables the sub-controls and greys their labels. These
        ' blocks run after the type branch and always set the remark box and remark label for
        ' their facility, so they decide those controls for both property types. For a parking
        ' space the facility combos are disabled but keep their text, so each block also checks
        ' the type and keeps its controls disabled.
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

        ' Gas has one detail control, the meter combo. Example: for a dwelling, ガス３ reading 有
        ' enables the meter combo and the gas remark. With the same value under the parking type
        ' the AndAlso fails, so both stay disabled and grey even though 有 is still shown in the
        ' disabled combo. ガス３ComboBox is not a listed event source, so picking 有 there takes
        ' effect only on the next run started by another control.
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

        ' The stove block toggles the gas and electric checkboxes together. Nothing here makes
        ' them exclusive, so both may be ticked at once. Their Checked values are not touched when
        ' disabled, so a choice made while the combo read 有 remains after it is switched to 無 and
        ' reappears when 有 is picked again.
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

        ' The kitchen block controls six checkboxes, each with a label recoloured next to it.
        ' AndAlso short-circuits, so the type is compared only when the combo reads exactly 有. The
        ' outcome is the same either way, because both tests must pass. Text such as 有 with a
        ' trailing space fails the exact match and sends the whole group to the Else branch.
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

        ' Three toilet combos are toggled, but only the labels for the second and third are
        ' recoloured here. トイレ３の４Label gets its colour solely from the type branch above. For a
        ' dwelling it stays black even when this block disables トイレ３の４ComboBox, and for the
        ' parking type it stays grey. Keep this in mind when adding or moving labels in this
        ' group.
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

        ' The bath block has a single detail, the shower combo. Example: for a dwelling with 浴室３
        ' at 無 the Else runs, so the shower combo and the bath remark box are disabled and their
        ' labels greyed. Only the exact text 有 with a non-parking type enables them.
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

        ' The washroom block toggles the basin and mirror checkboxes with their labels. Every
        ' facility block has the same shape: a True branch that enables controls and turns labels
        ' black, and an Else branch that mirrors it with False and Gray. A control added to only
        ' one branch would keep whatever state an earlier run left it in.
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

        ' Hot water drives eight controls: four place checkboxes, an other-use checkbox with its
        ' text box, and a second electric and gas pair that is separate from the stove pair. Only
        ' six labels are recoloured here. The other-use checkbox and text box get no label write
        ' in this handler.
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

        ' Heating and cooling enables three combos (pipe sleeve, air conditioner, central heating)
        ' with their labels. Example: with 冷暖房３ left empty the Else runs, and all three stay
        ' disabled with grey labels until 有 is picked and the handler runs again.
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

        ' Lighting has no detail controls, so only its remark label and box depend on its combo.
        ' 照明３Label itself is not recoloured here and keeps the colour set in the type branch.
        If 照明３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            照明備考Label.ForeColor = Color.Black
            照明備考TextBox.Enabled = True
        Else
            照明備考Label.ForeColor = Color.Gray
            照明備考TextBox.Enabled = False

        End If

        ' The fitted-furniture block toggles three item checkboxes plus an other-item checkbox and
        ' text box, but recolours only three item labels and the remark label. Its combo is a
        ' listed event source, so picking 有 there runs the whole handler at once.
        If 備付家具３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            下駄箱チェックCheckBox.Enabled = True
            クローゼットチェックCheckBox.Enabled = True
            冷蔵庫チェックCheckBox.Enabled = True
            その他備付家具テキストTextBox.Enabled = True
            その他備付家具チェックCheckBox.Enabled = True
            下駄箱チェックLabel.ForeColor = Color.Black
            クローゼットチェックLabel.ForeColor = Color.Black
            冷蔵庫チェックLabel.ForeColor = Color.Black
            備付家具備考Label.ForeColor = Color.Black
            備付家具備考TextBox.Enabled = True
        Else
            下駄箱チェックCheckBox.Enabled = False
            クローゼットチェックCheckBox.Enabled = False
            冷蔵庫チェックCheckBox.Enabled = False
            その他備付家具テキストTextBox.Enabled = False
            その他備付家具チェックCheckBox.Enabled = False
            下駄箱チェックLabel.ForeColor = Color.Gray
            クローゼットチェックLabel.ForeColor = Color.Gray
            冷蔵庫チェックLabel.ForeColor = Color.Gray
            備付家具備考Label.ForeColor = Color.Gray
            備付家具備考TextBox.Enabled = False
        End If

        ' The elevator block toggles the 人乗り and 基 combos and their labels. Their values are not
        ' checked here; this block only makes them editable. Its combo is also a listed event
        ' source, so changing it reruns the full pass.
        If エレベータ３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            人乗りComboBox.Enabled = True
            基ComboBox.Enabled = True
            人乗りLabel.ForeColor = Color.Black
            基Label.ForeColor = Color.Black
            エレベータ備考Label.ForeColor = Color.Black
            エレベータ備考TextBox.Enabled = True
        Else
            人乗りComboBox.Enabled = False
            基ComboBox.Enabled = False
            人乗りLabel.ForeColor = Color.Gray
            基Label.ForeColor = Color.Gray
            エレベータ備考Label.ForeColor = Color.Gray
            エレベータ備考TextBox.Enabled = False
        End If

        ' Unlike the other facility blocks, this one keys on 可, not 有. Example: 電話設置３ reading 有
        ' fails the test and disables the telephone remark, while 可 for a dwelling enables it.
        ' Only the remark label and box depend on this combo.
        If 電話設置３ComboBox.Text = "可" AndAlso 種類ComboBox.Text <> "駐車場" Then
            電話設置備考Label.ForeColor = Color.Black
            電話設置備考TextBox.Enabled = True
        Else
            電話設置備考Label.ForeColor = Color.Gray
            電話設置備考TextBox.Enabled = False
        End If

        ' The shared antenna block has no detail controls. Only the remark label and box follow
        ' its combo, which is a listed event source, so a change there is applied straight away.
        If 共聴設備３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            共聴設備備考Label.ForeColor = Color.Black
            共聴設備備考TextBox.Enabled = True
        Else
            共聴設備備考Label.ForeColor = Color.Gray
            共聴設備備考TextBox.Enabled = False
        End If

        ' This facility combo is separate from 駐車場の有無CheckBox used above. 有 here enables the usage
        ' combo and the monthly amount box, which are different controls from 駐車場の金額TextBox.
        ' Example: a dwelling with the checkbox ticked and this combo at 無 gets 駐車場の金額 enabled but
        ' 駐車場月額 disabled.
        If 駐車場３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            駐車場利用ComboBox.Enabled = True
            駐車場月額TextBox.Enabled = True
            駐車場利用Label.ForeColor = Color.Black
            駐車場月額Label.ForeColor = Color.Black
            駐車場備考Label.ForeColor = Color.Black
            駐車場備考TextBox.Enabled = True
        Else
            駐車場利用ComboBox.Enabled = False
            駐車場月額TextBox.Enabled = False
            駐車場利用Label.ForeColor = Color.Gray
            駐車場月額Label.ForeColor = Color.Gray
            駐車場備考Label.ForeColor = Color.Gray
            駐車場備考TextBox.Enabled = False
        End If

        ' The bicycle parking block has the same shape as the parking facility block, with its own
        ' usage combo, monthly amount box and labels. The amount text is not parsed here. Only its
        ' enabled state follows the combo and the type.
        If 駐輪場３ComboBox.Text = "有" AndAlso 種類ComboBox.Text <> "駐車場" Then
            駐輪場利用ComboBox.Enabled = True
            駐輪場月額TextBox.Enabled = True
            駐輪場利用Label.ForeColor = Color.Black
            駐輪場月額Label.ForeColor = Color.Black
            駐輪場備考Label.ForeColor = Color.Black
            駐輪場備考TextBox.Enabled = True
        Else
            駐輪場利用ComboBox.Enabled = False
            駐輪場月額TextBox.Enabled = False
            駐輪場利用Label.ForeColor = Color.Gray
            駐輪場月額Label.ForeColor = Color.Gray
            駐輪場備考Label.ForeColor = Color.Gray
            駐輪場備考TextBox.Enabled = False
        End If

        ' The free-text items key on their name box being non-empty instead of on a "有" combo, so
        ' whitespace-only text counts as filled. These are the last writes to 設備その他NLabel and
        ' 有Label, so they override the colours set in the type branch. The name box itself is
        ' enabled only by the type branch, so for a parking space it is disabled, and each block
        ' also checks the type so that earlier text leaves its labels grey and its remark disabled.
        If 設備その他１TextBox.Text <> "" AndAlso 種類ComboBox.Text <> "駐車場" Then
            設備その他１Label.ForeColor = Color.Black
            設備その他１有Label.ForeColor = Color.Black
            設備その他１備考Label.ForeColor = Color.Black
            設備その他１備考TextBox.Enabled = True
        Else
            設備その他１Label.ForeColor = Color.Gray
            設備その他１有Label.ForeColor = Color.Gray
            設備その他１備考Label.ForeColor = Color.Gray
            設備その他１備考TextBox.Enabled = False
        End If

        ' The second free-text facility follows the same rule as the first: any non-empty name
        ' enables its remark. Example: a single space typed for a dwelling turns 設備その他２Label and
        ' 設備その他２有Label black and enables the remark box. Clearing the name greys them again on the
        ' same keystroke, since this TextBox is a listed event source.
        If 設備その他２TextBox.Text <> "" AndAlso 種類ComboBox.Text <> "駐車場" Then
            設備その他２Label.ForeColor = Color.Black
            設備その他２有Label.ForeColor = Color.Black
            設備その他２備考Label.ForeColor = Color.Black
            設備その他２備考TextBox.Enabled = True
        Else
            設備その他２Label.ForeColor = Color.Gray
            設備その他２有Label.ForeColor = Color.Gray
            設備その他２備考Label.ForeColor = Color.Gray
            設備その他２備考TextBox.Enabled = False
        End If

        ' This is the third and last free-text facility, and its writes are the last in the
        ' handler, so nothing overrides them. A fourth item would need a name box and labels in
        ' both type branches, a block like this one, and the name box added to the Handles list so
        ' that typing in it runs the check.
        If 設備その他３TextBox.Text <> "" AndAlso 種類ComboBox.Text <> "駐車場" Then
            設備その他３Label.ForeColor = Color.Black
            設備その他３有Label.ForeColor = Color.Black
            設備その他３備考Label.ForeColor = Color.Black
            設備その他３備考TextBox.Enabled = True
        Else
            設備その他３Label.ForeColor = Color.Gray
            設備その他３有Label.ForeColor = Color.Gray
            設備その他３備考Label.ForeColor = Color.Gray
            設備その他３備考TextBox.Enabled = False
        End If

    End Sub


End Class
