<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 物件情報
    Inherits System.Windows.Forms.Form

    Friend WithEvents T物件情報BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T物件情報TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T物件情報TableAdapter
    Friend WithEvents TableAdapterManager As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Q鉄道コンボボックスBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q鉄道コンボボックスTableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q鉄道コンボボックスTableAdapter
    Friend WithEvents Q市区町村抽出BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Q市区町村抽出TableAdapter As RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q市区町村抽出TableAdapter
    Friend WithEvents キャプションLabel As System.Windows.Forms.Label
    Friend WithEvents 本日日付TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 入居有無ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 前へButton As System.Windows.Forms.Button
    Friend WithEvents 次へButton As System.Windows.Forms.Button
    Friend WithEvents 最後へButton As System.Windows.Forms.Button
    Friend WithEvents クリアButton As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim 階Label As System.Windows.Forms.Label
        Dim グループ名Label As System.Windows.Forms.Label
        Dim 入力日Label As System.Windows.Forms.Label
        Dim 駅名Label As System.Windows.Forms.Label
        Dim 鉄道名Label As System.Windows.Forms.Label
        Dim 市区町村名Label As System.Windows.Forms.Label
        Dim 都道府県名Label As System.Windows.Forms.Label
        Dim 借主名Label As System.Windows.Forms.Label
        Dim 物件名称Label As System.Windows.Forms.Label
        Dim 物件名称フリガナLabel As System.Windows.Forms.Label
        Dim 郵便番号Label As System.Windows.Forms.Label
        Dim 丁目Label As System.Windows.Forms.Label
        Dim 番地Label As System.Windows.Forms.Label
        Dim 占有面積Label As System.Windows.Forms.Label
        Dim 建築年Label As System.Windows.Forms.Label
        Dim 摘要Label As System.Windows.Forms.Label
        Dim 賃料Label As System.Windows.Forms.Label
        Dim 共益費の金額Label As System.Windows.Forms.Label
        Dim 礼金の金額Label As System.Windows.Forms.Label
        Dim 敷金の金額Label As System.Windows.Forms.Label
        Dim 更新料の金額Label As System.Windows.Forms.Label
        Dim その他の金額Label As System.Windows.Forms.Label
        Dim 駐車場の金額Label As System.Windows.Forms.Label
        Dim 入居可能年月日Label As System.Windows.Forms.Label
        Dim 画像パス１２Label As System.Windows.Forms.Label
        Dim 車種Label As System.Windows.Forms.Label
        Dim 車両ナンバーLabel As System.Windows.Forms.Label
        Dim 指定場所Label As System.Windows.Forms.Label
        Dim グループ名Label2 As System.Windows.Forms.Label
        Dim グループコードLabel As System.Windows.Forms.Label
        Dim 借主コードLabel As System.Windows.Forms.Label
        Dim 種類Label As System.Windows.Forms.Label
        Dim 集合種類Label As System.Windows.Forms.Label
        Dim 住居種類Label As System.Windows.Forms.Label
        Dim 階建てLabel As System.Windows.Forms.Label
        Dim 方角Label As System.Windows.Forms.Label
        Dim 駐車場屋根の有無Label As System.Windows.Forms.Label
        Dim 駐車場床状態Label As System.Windows.Forms.Label
        Dim 法人個人Label As System.Windows.Forms.Label
        Dim 徒歩所要時間Label As System.Windows.Forms.Label
        Dim バス所要時間Label As System.Windows.Forms.Label
        Dim 鉄道コードLabel As System.Windows.Forms.Label
        Dim 駅コードLabel As System.Windows.Forms.Label
        Dim 構造コードLabel As System.Windows.Forms.Label
        Dim 間取りコードLabel As System.Windows.Forms.Label
        Dim 市区町村コードLabel As System.Windows.Forms.Label
        Dim 都道府県コードLabel As System.Windows.Forms.Label
        Dim 保証人コードLabel As System.Windows.Forms.Label
        Dim 入居者コードLabel As System.Windows.Forms.Label
        Dim 担当者コードLabel As System.Windows.Forms.Label
        Dim 貸主コードLabel As System.Windows.Forms.Label
        Dim 物件コードLabel As System.Windows.Forms.Label
        Dim 入居有無Label As System.Windows.Forms.Label
        Dim 画像パス１Label As System.Windows.Forms.Label
        Dim 画像パス２Label As System.Windows.Forms.Label
        Dim 画像パス３Label As System.Windows.Forms.Label
        Dim 画像パス４Label As System.Windows.Forms.Label
        Dim 画像パス５Label As System.Windows.Forms.Label
        Dim 画像パス６Label As System.Windows.Forms.Label
        Dim 画像パス７Label As System.Windows.Forms.Label
        Dim 画像パス８Label As System.Windows.Forms.Label
        Dim 画像パス９Label As System.Windows.Forms.Label
        Dim 画像パス１０Label As System.Windows.Forms.Label
        Dim 画像パス１１Label As System.Windows.Forms.Label
        Dim 支払口座名義Label As System.Windows.Forms.Label
        Dim 支払口座名義フリガナLabel As System.Windows.Forms.Label
        Dim 自Label As System.Windows.Forms.Label
        Dim 至Label As System.Windows.Forms.Label
        Dim 入居年月日Label As System.Windows.Forms.Label
        Dim 更新年月日Label As System.Windows.Forms.Label
        Dim 退去年月日Label As System.Windows.Forms.Label
        Dim 住居表示上の所在地Label As System.Windows.Forms.Label
        Dim 号室Label As System.Windows.Forms.Label
        Dim 登記簿上の所在地Label As System.Windows.Forms.Label
        Dim 登記簿上の所有者氏名Label As System.Windows.Forms.Label
        Dim 貸主との関係Label As System.Windows.Forms.Label
        Dim 登記簿上の所有者住所Label As System.Windows.Forms.Label
        Dim 宅地建物取引業保証協会の名称及び所在地Label As System.Windows.Forms.Label
        Dim 所属地方本部の名前及び所在地Label As System.Windows.Forms.Label
        Dim 弁済業務保証金の供託所及び所在地Label As System.Windows.Forms.Label
        Dim 特約事項Label As System.Windows.Forms.Label
        Dim 入居時費用２Label As System.Windows.Forms.Label
        Dim 入居時費用３Label As System.Windows.Forms.Label
        Dim 入居時費用４Label As System.Windows.Forms.Label
        Dim 退去時費用１Label As System.Windows.Forms.Label
        Dim 退去時費用２Label As System.Windows.Forms.Label
        Dim 退去時費用３Label As System.Windows.Forms.Label
        Dim 退去時費用４Label As System.Windows.Forms.Label
        Dim 入居時費用１Label As System.Windows.Forms.Label
        Dim 支払口座番号Label As System.Windows.Forms.Label
        Dim 支払口座種別Label As System.Windows.Forms.Label
        Dim 支払銀行支店名Label As System.Windows.Forms.Label
        Dim 支払銀行名Label As System.Windows.Forms.Label
        Dim 前当翌Label As System.Windows.Forms.Label
        Dim 支払日Label As System.Windows.Forms.Label
        Dim 持参振込別Label As System.Windows.Forms.Label
        Dim 通常の入金者Label As System.Windows.Forms.Label
        Dim 管理の委託先電話番号Label As System.Windows.Forms.Label
        Dim 管理の委託先Label As System.Windows.Forms.Label
        Dim 管理の委託先郵便番号Label As System.Windows.Forms.Label
        Dim 管理の委託先住所１Label As System.Windows.Forms.Label
        Dim 管理の委託先住所２Label As System.Windows.Forms.Label
        Dim 全国賃貸不動産管理業協会会員番号Label As System.Windows.Forms.Label
        Dim 管理の委託先担当者氏名Label As System.Windows.Forms.Label
        Dim 賃貸住宅管理業者登録番号Label As System.Windows.Forms.Label
        Dim 賃貸不動産管理士賃貸不動産経営管理士Label As System.Windows.Forms.Label
        Dim 保険者Label As System.Windows.Forms.Label
        Dim 火災保険の金額Label As System.Windows.Forms.Label
        Dim 契約内容Label As System.Windows.Forms.Label
        Dim 住居表示上の所在地Label35 As System.Windows.Forms.Label
        Dim 建物の形状および構造Label As System.Windows.Forms.Label
        Dim 主要構造部内外装の仕上げLabel As System.Windows.Forms.Label
        Dim 設備の設置および構造Label As System.Windows.Forms.Label
        Dim 設備備考Label As System.Windows.Forms.Label
        Dim 飲用水整備予定Label As System.Windows.Forms.Label
        Dim 電気整備予定Label As System.Windows.Forms.Label
        Dim ガス整備予定Label As System.Windows.Forms.Label
        Dim 排水整備予定Label As System.Windows.Forms.Label
        Dim 飲用水２Label As System.Windows.Forms.Label
        Dim 浄化槽Label As System.Windows.Forms.Label
        Dim 排水Label As System.Windows.Forms.Label
        Dim ガスLabel As System.Windows.Forms.Label
        Dim 電力会社Label As System.Windows.Forms.Label
        Dim 飲用水Label As System.Windows.Forms.Label
        Dim 飲用水整備予定備考Label As System.Windows.Forms.Label
        Dim 電気整備予定備考Label As System.Windows.Forms.Label
        Dim ガス整備予定備考Label As System.Windows.Forms.Label
        Dim 排水整備予定備考Label As System.Windows.Forms.Label
        Dim 制限の概要Label As System.Windows.Forms.Label
        Dim アスベスト石綿使用調査の記録の有無Label As System.Windows.Forms.Label
        Dim 当該建物の存する区域Label As System.Windows.Forms.Label
        Dim 耐震診断の有無Label As System.Windows.Forms.Label
        Dim 金銭貸借のあっせんの有無Label As System.Windows.Forms.Label
        Dim 保全措置を講ずるかどうかLabel As System.Windows.Forms.Label
        Dim 所有権以外の権利乙区Label As System.Windows.Forms.Label
        Dim 所有権にかかる権利に関する事項甲区Label As System.Windows.Forms.Label
        Dim ピアノ楽器等の演奏Label As System.Windows.Forms.Label
        Dim ペットの飼育Label As System.Windows.Forms.Label
        Dim 制限その他Label As System.Windows.Forms.Label
        Dim 用途制限Label As System.Windows.Forms.Label
        Dim 利用制限Label As System.Windows.Forms.Label
        Dim ピアノ楽器等の演奏２Label As System.Windows.Forms.Label
        Dim ペットの飼育２Label As System.Windows.Forms.Label
        Dim 用途制限２Label As System.Windows.Forms.Label
        Dim 制限その他２Label As System.Windows.Forms.Label
        Dim 利用制限２Label As System.Windows.Forms.Label
        Dim その他備付家具テキストLabel As System.Windows.Forms.Label
        Dim その他給湯テキストLabel As System.Windows.Forms.Label
        Dim トイレ３Label As System.Windows.Forms.Label
        Dim 共同仲介者電話番号Label As System.Windows.Forms.Label
        Dim 共同仲介者代表者氏名Label As System.Windows.Forms.Label
        Dim 共同仲介者商号Label As System.Windows.Forms.Label
        Dim 共同仲介者宅建主任県省庁Label As System.Windows.Forms.Label
        Dim 共同仲介者宅建主任知事大臣Label As System.Windows.Forms.Label
        Dim 共同仲介者知事大臣Label As System.Windows.Forms.Label
        Dim 共同仲介者県Label As System.Windows.Forms.Label
        Dim 共同仲介者免許回数Label As System.Windows.Forms.Label
        Dim 共同仲介者免許番号Label As System.Windows.Forms.Label
        Dim 共同仲介者免許年月日Label As System.Windows.Forms.Label
        Dim 共同仲介者主たる事務所所在地Label As System.Windows.Forms.Label
        Dim 共同仲介者宅建主任Label As System.Windows.Forms.Label
        Dim 共同仲介者宅地建物取引業保証協会の名称及び所在地Label As System.Windows.Forms.Label
        Dim 共同仲介者宅建主任登録番号Label As System.Windows.Forms.Label
        Dim 共同仲介者所属地方本部の名前及び所在地Label As System.Windows.Forms.Label
        Dim 共同仲介者弁済業務保証金の供託所及び所在地Label As System.Windows.Forms.Label
        Dim 添付資料１Label As System.Windows.Forms.Label
        Dim 添付資料２Label As System.Windows.Forms.Label
        Dim 添付資料３Label As System.Windows.Forms.Label
        Dim 添付資料４Label As System.Windows.Forms.Label
        Dim 添付資料５Label As System.Windows.Forms.Label
        Dim 添付資料６Label As System.Windows.Forms.Label
        Dim 添付資料７Label As System.Windows.Forms.Label
        Dim 添付資料８Label As System.Windows.Forms.Label
        Dim 添付資料９Label As System.Windows.Forms.Label
        Dim 添付資料１０Label As System.Windows.Forms.Label
        Dim 添付資料備考Label As System.Windows.Forms.Label
        Dim 貸与品Label As System.Windows.Forms.Label
        階Label = New System.Windows.Forms.Label()
        グループ名Label = New System.Windows.Forms.Label()
        入力日Label = New System.Windows.Forms.Label()
        駅名Label = New System.Windows.Forms.Label()
        鉄道名Label = New System.Windows.Forms.Label()
        市区町村名Label = New System.Windows.Forms.Label()
        都道府県名Label = New System.Windows.Forms.Label()
        借主名Label = New System.Windows.Forms.Label()
        物件名称Label = New System.Windows.Forms.Label()
        物件名称フリガナLabel = New System.Windows.Forms.Label()
        郵便番号Label = New System.Windows.Forms.Label()
        丁目Label = New System.Windows.Forms.Label()
        番地Label = New System.Windows.Forms.Label()
        占有面積Label = New System.Windows.Forms.Label()
        建築年Label = New System.Windows.Forms.Label()
        摘要Label = New System.Windows.Forms.Label()
        賃料Label = New System.Windows.Forms.Label()
        共益費の金額Label = New System.Windows.Forms.Label()
        礼金の金額Label = New System.Windows.Forms.Label()
        敷金の金額Label = New System.Windows.Forms.Label()
        更新料の金額Label = New System.Windows.Forms.Label()
        その他の金額Label = New System.Windows.Forms.Label()
        駐車場の金額Label = New System.Windows.Forms.Label()
        入居可能年月日Label = New System.Windows.Forms.Label()
        画像パス１２Label = New System.Windows.Forms.Label()
        車種Label = New System.Windows.Forms.Label()
        車両ナンバーLabel = New System.Windows.Forms.Label()
        指定場所Label = New System.Windows.Forms.Label()
        グループ名Label2 = New System.Windows.Forms.Label()
        グループコードLabel = New System.Windows.Forms.Label()
        借主コードLabel = New System.Windows.Forms.Label()
        種類Label = New System.Windows.Forms.Label()
        集合種類Label = New System.Windows.Forms.Label()
        住居種類Label = New System.Windows.Forms.Label()
        階建てLabel = New System.Windows.Forms.Label()
        方角Label = New System.Windows.Forms.Label()
        駐車場屋根の有無Label = New System.Windows.Forms.Label()
        駐車場床状態Label = New System.Windows.Forms.Label()
        法人個人Label = New System.Windows.Forms.Label()
        徒歩所要時間Label = New System.Windows.Forms.Label()
        バス所要時間Label = New System.Windows.Forms.Label()
        鉄道コードLabel = New System.Windows.Forms.Label()
        駅コードLabel = New System.Windows.Forms.Label()
        構造コードLabel = New System.Windows.Forms.Label()
        間取りコードLabel = New System.Windows.Forms.Label()
        市区町村コードLabel = New System.Windows.Forms.Label()
        都道府県コードLabel = New System.Windows.Forms.Label()
        保証人コードLabel = New System.Windows.Forms.Label()
        入居者コードLabel = New System.Windows.Forms.Label()
        担当者コードLabel = New System.Windows.Forms.Label()
        貸主コードLabel = New System.Windows.Forms.Label()
        物件コードLabel = New System.Windows.Forms.Label()
        入居有無Label = New System.Windows.Forms.Label()
        画像パス１Label = New System.Windows.Forms.Label()
        画像パス２Label = New System.Windows.Forms.Label()
        画像パス３Label = New System.Windows.Forms.Label()
        画像パス４Label = New System.Windows.Forms.Label()
        画像パス５Label = New System.Windows.Forms.Label()
        画像パス６Label = New System.Windows.Forms.Label()
        画像パス７Label = New System.Windows.Forms.Label()
        画像パス８Label = New System.Windows.Forms.Label()
        画像パス９Label = New System.Windows.Forms.Label()
        画像パス１０Label = New System.Windows.Forms.Label()
        画像パス１１Label = New System.Windows.Forms.Label()
        支払口座名義Label = New System.Windows.Forms.Label()
        支払口座名義フリガナLabel = New System.Windows.Forms.Label()
        自Label = New System.Windows.Forms.Label()
        至Label = New System.Windows.Forms.Label()
        入居年月日Label = New System.Windows.Forms.Label()
        更新年月日Label = New System.Windows.Forms.Label()
        退去年月日Label = New System.Windows.Forms.Label()
        住居表示上の所在地Label = New System.Windows.Forms.Label()
        号室Label = New System.Windows.Forms.Label()
        登記簿上の所在地Label = New System.Windows.Forms.Label()
        登記簿上の所有者氏名Label = New System.Windows.Forms.Label()
        貸主との関係Label = New System.Windows.Forms.Label()
        登記簿上の所有者住所Label = New System.Windows.Forms.Label()
        宅地建物取引業保証協会の名称及び所在地Label = New System.Windows.Forms.Label()
        所属地方本部の名前及び所在地Label = New System.Windows.Forms.Label()
        弁済業務保証金の供託所及び所在地Label = New System.Windows.Forms.Label()
        特約事項Label = New System.Windows.Forms.Label()
        入居時費用２Label = New System.Windows.Forms.Label()
        入居時費用３Label = New System.Windows.Forms.Label()
        入居時費用４Label = New System.Windows.Forms.Label()
        退去時費用１Label = New System.Windows.Forms.Label()
        退去時費用２Label = New System.Windows.Forms.Label()
        退去時費用３Label = New System.Windows.Forms.Label()
        退去時費用４Label = New System.Windows.Forms.Label()
        入居時費用１Label = New System.Windows.Forms.Label()
        支払口座番号Label = New System.Windows.Forms.Label()
        支払口座種別Label = New System.Windows.Forms.Label()
        支払銀行支店名Label = New System.Windows.Forms.Label()
        支払銀行名Label = New System.Windows.Forms.Label()
        前当翌Label = New System.Windows.Forms.Label()
        支払日Label = New System.Windows.Forms.Label()
        持参振込別Label = New System.Windows.Forms.Label()
        通常の入金者Label = New System.Windows.Forms.Label()
        管理の委託先電話番号Label = New System.Windows.Forms.Label()
        管理の委託先Label = New System.Windows.Forms.Label()
        管理の委託先郵便番号Label = New System.Windows.Forms.Label()
        管理の委託先住所１Label = New System.Windows.Forms.Label()
        管理の委託先住所２Label = New System.Windows.Forms.Label()
        全国賃貸不動産管理業協会会員番号Label = New System.Windows.Forms.Label()
        管理の委託先担当者氏名Label = New System.Windows.Forms.Label()
        賃貸住宅管理業者登録番号Label = New System.Windows.Forms.Label()
        賃貸不動産管理士賃貸不動産経営管理士Label = New System.Windows.Forms.Label()
        保険者Label = New System.Windows.Forms.Label()
        火災保険の金額Label = New System.Windows.Forms.Label()
        契約内容Label = New System.Windows.Forms.Label()
        住居表示上の所在地Label35 = New System.Windows.Forms.Label()
        建物の形状および構造Label = New System.Windows.Forms.Label()
        主要構造部内外装の仕上げLabel = New System.Windows.Forms.Label()
        設備の設置および構造Label = New System.Windows.Forms.Label()
        設備備考Label = New System.Windows.Forms.Label()
        飲用水整備予定Label = New System.Windows.Forms.Label()
        電気整備予定Label = New System.Windows.Forms.Label()
        ガス整備予定Label = New System.Windows.Forms.Label()
        排水整備予定Label = New System.Windows.Forms.Label()
        飲用水２Label = New System.Windows.Forms.Label()
        浄化槽Label = New System.Windows.Forms.Label()
        排水Label = New System.Windows.Forms.Label()
        ガスLabel = New System.Windows.Forms.Label()
        電力会社Label = New System.Windows.Forms.Label()
        飲用水Label = New System.Windows.Forms.Label()
        飲用水整備予定備考Label = New System.Windows.Forms.Label()
        電気整備予定備考Label = New System.Windows.Forms.Label()
        ガス整備予定備考Label = New System.Windows.Forms.Label()
        排水整備予定備考Label = New System.Windows.Forms.Label()
        制限の概要Label = New System.Windows.Forms.Label()
        アスベスト石綿使用調査の記録の有無Label = New System.Windows.Forms.Label()
        当該建物の存する区域Label = New System.Windows.Forms.Label()
        耐震診断の有無Label = New System.Windows.Forms.Label()
        金銭貸借のあっせんの有無Label = New System.Windows.Forms.Label()
        保全措置を講ずるかどうかLabel = New System.Windows.Forms.Label()
        所有権以外の権利乙区Label = New System.Windows.Forms.Label()
        所有権にかかる権利に関する事項甲区Label = New System.Windows.Forms.Label()
        ピアノ楽器等の演奏Label = New System.Windows.Forms.Label()
        ペットの飼育Label = New System.Windows.Forms.Label()
        制限その他Label = New System.Windows.Forms.Label()
        用途制限Label = New System.Windows.Forms.Label()
        利用制限Label = New System.Windows.Forms.Label()
        ピアノ楽器等の演奏２Label = New System.Windows.Forms.Label()
        ペットの飼育２Label = New System.Windows.Forms.Label()
        用途制限２Label = New System.Windows.Forms.Label()
        制限その他２Label = New System.Windows.Forms.Label()
        利用制限２Label = New System.Windows.Forms.Label()
        その他備付家具テキストLabel = New System.Windows.Forms.Label()
        その他給湯テキストLabel = New System.Windows.Forms.Label()
        トイレ３Label = New System.Windows.Forms.Label()
        共同仲介者電話番号Label = New System.Windows.Forms.Label()
        共同仲介者代表者氏名Label = New System.Windows.Forms.Label()
        共同仲介者商号Label = New System.Windows.Forms.Label()
        共同仲介者宅建主任県省庁Label = New System.Windows.Forms.Label()
        共同仲介者宅建主任知事大臣Label = New System.Windows.Forms.Label()
        共同仲介者知事大臣Label = New System.Windows.Forms.Label()
        共同仲介者県Label = New System.Windows.Forms.Label()
        共同仲介者免許回数Label = New System.Windows.Forms.Label()
        共同仲介者免許番号Label = New System.Windows.Forms.Label()
        共同仲介者免許年月日Label = New System.Windows.Forms.Label()
        共同仲介者主たる事務所所在地Label = New System.Windows.Forms.Label()
        共同仲介者宅建主任Label = New System.Windows.Forms.Label()
        共同仲介者宅地建物取引業保証協会の名称及び所在地Label = New System.Windows.Forms.Label()
        共同仲介者宅建主任登録番号Label = New System.Windows.Forms.Label()
        共同仲介者所属地方本部の名前及び所在地Label = New System.Windows.Forms.Label()
        共同仲介者弁済業務保証金の供託所及び所在地Label = New System.Windows.Forms.Label()
        添付資料１Label = New System.Windows.Forms.Label()
        添付資料２Label = New System.Windows.Forms.Label()
        添付資料３Label = New System.Windows.Forms.Label()
        添付資料４Label = New System.Windows.Forms.Label()
        添付資料５Label = New System.Windows.Forms.Label()
        添付資料６Label = New System.Windows.Forms.Label()
        添付資料７Label = New System.Windows.Forms.Label()
        添付資料８Label = New System.Windows.Forms.Label()
        添付資料９Label = New System.Windows.Forms.Label()
        添付資料１０Label = New System.Windows.Forms.Label()
        添付資料備考Label = New System.Windows.Forms.Label()
        貸与品Label = New System.Windows.Forms.Label()
        Me.最初へButton = New System.Windows.Forms.Button()
        Me.データDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveFirstMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovePrevMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveNextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveLastMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.NewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新規登録Button = New System.Windows.Forms.Button()
        Me.変更Button = New System.Windows.Forms.Button()
        Me.検索Button = New System.Windows.Forms.Button()
        Me.削除Button = New System.Windows.Forms.Button()
        Me.Q都道府県コンボボックスその２BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q都道府県コンボボックスその２TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q都道府県コンボボックスその２TableAdapter()
        Me.Q借主コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Q駅名抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q駅名抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q駅名抽出TableAdapter()
        Me.戻るButton = New System.Windows.Forms.Button()
        Me.T貸主BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T貸主TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T貸主TableAdapter()
        Me.一覧表Button = New System.Windows.Forms.Button()
        Me.Q修理抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q管理抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q損害保険抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q修理抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q修理抽出TableAdapter()
        Me.Q管理抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q管理抽出TableAdapter()
        Me.Q損害保険抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q損害保険抽出TableAdapter()
        Me.物件コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.修理抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.管理抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.損害保険ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Q物件抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件抽出TableAdapter()
        Me.Tその他コンボBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tその他コンボTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Tその他コンボTableAdapter()
        Me.明細コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q物件賃料共益費駐車場代金合計抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件賃料共益費駐車場代金合計抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件賃料共益費駐車場代金合計抽出TableAdapter()
        Me.Qコンボ持参振込別BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ持参振込別TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ持参振込別TableAdapter()
        Me.Qコンボ取引銀行BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ保険者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ保険者TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ保険者TableAdapter()
        Me.Qコンボ管理の委託先BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ管理の委託先TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ管理の委託先TableAdapter()
        Me.Qコンボ取引銀行TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ取引銀行TableAdapter()
        Me.Qコンボ取引銀行BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ管理の委託先BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ入居時費用１BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ入居時費用１TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ入居時費用１TableAdapter()
        Me.Qコンボ入居時費用２BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ入居時費用２TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ入居時費用２TableAdapter()
        Me.Qコンボ入居時費用３BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ入居時費用３TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ入居時費用３TableAdapter()
        Me.Qコンボ入居時費用４BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ入居時費用４TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ入居時費用４TableAdapter()
        Me.Qコンボ退去時費用１BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ退去時費用１TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ退去時費用１TableAdapter()
        Me.Qコンボ退去時費用２BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ退去時費用２TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ退去時費用２TableAdapter()
        Me.Qコンボ退去時費用３BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ退去時費用３TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ退去時費用３TableAdapter()
        Me.Qコンボ退去時費用４BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ退去時費用４TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ退去時費用４TableAdapter()
        Me.Qコンボ共同仲介者BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Qコンボ共同仲介者TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Qコンボ共同仲介者TableAdapter()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.物件抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.物件名称ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.物件抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.検索Button2 = New System.Windows.Forms.Button()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.印刷Button = New System.Windows.Forms.Button()
        Me.Q物件２の１BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件２の１TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件２の１TableAdapter()
        Me.T物件台帳BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T物件台帳TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T物件台帳TableAdapter()
        Me.Q物件台帳抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件台帳抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件台帳抽出TableAdapter()
        Me.FillToolStrip = New System.Windows.Forms.ToolStrip()
        Me.物件コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.FillToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.__街の不動産屋さん_SQLDataSet2 = New RealEstateAgent.__街の不動産屋さん_SQLDataSet()
        Me.Q物件グループコンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件グループコンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件グループコンボボックスTableAdapter()
        Me.Q物件グループコンボボックス２BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件グループコンボボックス２TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q物件グループコンボボックス２TableAdapter()
        Me.Q物件グループコンボボックス２BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険終了日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.T会社情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T会社情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T会社情報TableAdapter()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.T抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.物件コードTextBox2 = New System.Windows.Forms.TextBox()
        Me.T抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter()
        Me.Q支払抽出物件BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q更新管理抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q支払抽出物件TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q支払抽出物件TableAdapter()
        Me.Q更新管理抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q更新管理抽出TableAdapter()
        Me.Q更新管理抽出BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q支払抽出物件BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q物件台帳抽出BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.契約書フォルダを開くLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.鉄道 = New System.Windows.Forms.TabPage()
        Me.戻るButton2 = New System.Windows.Forms.Button()
        Me.鉄道一覧LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.駅コードTextBox = New System.Windows.Forms.TextBox()
        Me.駅名TextBox2 = New System.Windows.Forms.TextBox()
        Me.鉄道名TextBox2 = New System.Windows.Forms.TextBox()
        Me.鉄道コードTextBox = New System.Windows.Forms.TextBox()
        Me.駅抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.駅コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.駅コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.駅名抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.駅名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Q鉄道コンボボックスDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駅名抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.鉄道抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.鉄道コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.鉄道コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.鉄道名抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.鉄道名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.都道府県 = New System.Windows.Forms.TabPage()
        Me.戻るButton3 = New System.Windows.Forms.Button()
        Me.市区町村情報LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.市区町村抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.市区町村抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.市区町村コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.市区町村コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.市区町村抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.市区町村名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.都道府県抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.都道府県コードToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.都道府県コードToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.都道府県抽出ToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.都道府県名ToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.物件市区町村コードTextBox = New System.Windows.Forms.TextBox()
        Me.物件市区町村名TextBox = New System.Windows.Forms.TextBox()
        Me.物件都道府県名TextBox = New System.Windows.Forms.TextBox()
        Me.物件都道府県コードTextBox = New System.Windows.Forms.TextBox()
        Me.物件住所TextBox = New System.Windows.Forms.TextBox()
        Me.郵便番号LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Q都道府県コンボボックスその２DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.免許証 = New System.Windows.Forms.TabPage()
        Me.フォルダを開くLinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.画像パス１２PictureBox = New System.Windows.Forms.PictureBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.更新履歴 = New System.Windows.Forms.TabPage()
        Me.更新履歴印刷Button = New System.Windows.Forms.Button()
        Me.更新履歴Label = New System.Windows.Forms.Label()
        Me.Q更新管理抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称フリガナDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.自DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.至DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入居年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.更新年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.退去年月日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入力日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.連番DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.物件台帳 = New System.Windows.Forms.TabPage()
        Me.物件台帳Button = New System.Windows.Forms.Button()
        Me.物件台帳印刷Button = New System.Windows.Forms.Button()
        Me.Q物件台帳抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.連番2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件コード2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.グループコード = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賃料2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.共益費の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.礼金の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.敷金の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.更新料の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.その他の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.駐車場の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn29 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn30 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn31 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn32 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn33 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn34 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn35 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn36 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn37 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn38 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.火災保険の金額2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn39 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn40 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn41 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn42 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn43 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn44 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn45 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn46 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn47 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.物件台帳Label = New System.Windows.Forms.Label()
        Me.台帳に追加Button = New System.Windows.Forms.Button()
        Me.修理履歴 = New System.Windows.Forms.TabPage()
        Me.修理管理Button = New System.Windows.Forms.Button()
        Me.修理履歴印刷Button = New System.Windows.Forms.Button()
        Me.修理履歴Label = New System.Windows.Forms.Label()
        Me.Q修理抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理依頼業者名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理金額支払日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理箇所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.修理内容DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q修理抽出BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.T貸主BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.修理抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.損害保険 = New System.Windows.Forms.TabPage()
        Me.損保管理Button = New System.Windows.Forms.Button()
        Me.損害保険履歴印刷Button = New System.Windows.Forms.Button()
        Me.損害保険履歴Label = New System.Windows.Forms.Label()
        Me.Q損害保険抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険会社名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険契約日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険開始日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険終了日DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Q損害保険抽出BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.損害保険ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.支払履歴 = New System.Windows.Forms.TabPage()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.支払履歴印刷Button = New System.Windows.Forms.Button()
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.種類DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賃料DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.共益費の金額DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駐車場の金額DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.支払管理Button = New System.Windows.Forms.Button()
        Me.支払履歴Label = New System.Windows.Forms.Label()
        Me.Q支払抽出物件DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.日付DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.費目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.相殺日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.貸主名DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主名DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.備考DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金履歴 = New System.Windows.Forms.TabPage()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.入金履歴印刷Button = New System.Windows.Forms.Button()
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.種類DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.物件名称DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.指定場所DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賃料DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.共益費の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.駐車場の金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金管理Button = New System.Windows.Forms.Button()
        Me.入金履歴Label = New System.Windows.Forms.Label()
        Me.Q管理抽出BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Q管理抽出DataGridView = New System.Windows.Forms.DataGridView()
        Me.物件コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金日DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金額DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金方法DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金科目DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.年月DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.入金者DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.借主名DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.顛末DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.摘要DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.明細コードDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.管理抽出ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.契約書重説その4 = New System.Windows.Forms.TabPage()
        Me.コンボ登録Button2 = New System.Windows.Forms.Button()
        Me.共同仲介者GroupBox = New System.Windows.Forms.GroupBox()
        Me.共同仲介者電話番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者代表者氏名ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者商号ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者宅建主任県省庁ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者宅建主任知事大臣ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者知事大臣ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者県ComboBox = New System.Windows.Forms.ComboBox()
        Me.共同仲介者免許回数TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者免許番号TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者免許年月日TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者主たる事務所所在地TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者宅建主任TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者宅建主任登録番号TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者所属地方本部の名前及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TxtImageNoteTextBox = New System.Windows.Forms.TextBox()
        Me.添付資料１TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料２TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料３TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料４TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料５TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料６TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料７TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料８TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料９TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料１０TextBox = New System.Windows.Forms.TextBox()
        Me.添付資料備考TextBox = New System.Windows.Forms.TextBox()
        Me.貸与品TextBox = New System.Windows.Forms.TextBox()
        Me.契約書重説その3 = New System.Windows.Forms.TabPage()
        Me.駐輪場３Label = New System.Windows.Forms.Label()
        Me.駐車場３Label = New System.Windows.Forms.Label()
        Me.共聴設備３Label = New System.Windows.Forms.Label()
        Me.電話設置３Label = New System.Windows.Forms.Label()
        Me.エレベータ３Label = New System.Windows.Forms.Label()
        Me.備付家具３Label = New System.Windows.Forms.Label()
        Me.照明３Label = New System.Windows.Forms.Label()
        Me.冷暖房３Label = New System.Windows.Forms.Label()
        Me.給湯３Label = New System.Windows.Forms.Label()
        Me.洗面所３Label = New System.Windows.Forms.Label()
        Me.浴室３Label = New System.Windows.Forms.Label()
        Me.トイレ３の４Label = New System.Windows.Forms.Label()
        Me.台所３Label = New System.Windows.Forms.Label()
        Me.コンロ３Label = New System.Windows.Forms.Label()
        Me.ガス３Label = New System.Windows.Forms.Label()
        Me.電気３Label = New System.Windows.Forms.Label()
        Me.設備その他３有Label = New System.Windows.Forms.Label()
        Me.設備その他２有Label = New System.Windows.Forms.Label()
        Me.設備その他１有Label = New System.Windows.Forms.Label()
        Me.駐輪場月額Label = New System.Windows.Forms.Label()
        Me.駐輪場利用Label = New System.Windows.Forms.Label()
        Me.駐車場月額Label = New System.Windows.Forms.Label()
        Me.駐車場利用Label = New System.Windows.Forms.Label()
        Me.基Label = New System.Windows.Forms.Label()
        Me.人乗りLabel = New System.Windows.Forms.Label()
        Me.冷蔵庫チェックLabel = New System.Windows.Forms.Label()
        Me.クローゼットチェックLabel = New System.Windows.Forms.Label()
        Me.下駄箱チェックLabel = New System.Windows.Forms.Label()
        Me.セントラルヒーティングLabel = New System.Windows.Forms.Label()
        Me.配管スリーブLabel = New System.Windows.Forms.Label()
        Me.電気チェック２Label = New System.Windows.Forms.Label()
        Me.洗濯チェックLabel = New System.Windows.Forms.Label()
        Me.洗面チェックLabel = New System.Windows.Forms.Label()
        Me.浴室チェックLabel = New System.Windows.Forms.Label()
        Me.厨房チェックLabel = New System.Windows.Forms.Label()
        Me.鏡チェックLabel = New System.Windows.Forms.Label()
        Me.洗面器チェックLabel = New System.Windows.Forms.Label()
        Me.シャワーLabel = New System.Windows.Forms.Label()
        Me.トイレ３の３Label = New System.Windows.Forms.Label()
        Me.レンジフードチェックLabel = New System.Windows.Forms.Label()
        Me.換気扇チェックLabel = New System.Windows.Forms.Label()
        Me.食器棚チェックLabel = New System.Windows.Forms.Label()
        Me.オープンチェックLabel = New System.Windows.Forms.Label()
        Me.調理台チェックLabel = New System.Windows.Forms.Label()
        Me.流しチェックLabel = New System.Windows.Forms.Label()
        Me.電気チェックLabel = New System.Windows.Forms.Label()
        Me.ガスチェックLabel = New System.Windows.Forms.Label()
        Me.ガスメーターLabel = New System.Windows.Forms.Label()
        Me.設備その他３Label = New System.Windows.Forms.Label()
        Me.設備その他２Label = New System.Windows.Forms.Label()
        Me.設備その他１Label = New System.Windows.Forms.Label()
        Me.設備その他３備考Label = New System.Windows.Forms.Label()
        Me.設備その他２備考Label = New System.Windows.Forms.Label()
        Me.設備その他１備考Label = New System.Windows.Forms.Label()
        Me.駐輪場備考Label = New System.Windows.Forms.Label()
        Me.駐車場備考Label = New System.Windows.Forms.Label()
        Me.共聴設備備考Label = New System.Windows.Forms.Label()
        Me.電話設置備考Label = New System.Windows.Forms.Label()
        Me.エレベータ備考Label = New System.Windows.Forms.Label()
        Me.備付家具備考Label = New System.Windows.Forms.Label()
        Me.照明備考Label = New System.Windows.Forms.Label()
        Me.冷暖房備考Label = New System.Windows.Forms.Label()
        Me.給湯備考Label = New System.Windows.Forms.Label()
        Me.洗面所備考Label = New System.Windows.Forms.Label()
        Me.浴室備考Label = New System.Windows.Forms.Label()
        Me.トイレ備考Label = New System.Windows.Forms.Label()
        Me.台所備考Label = New System.Windows.Forms.Label()
        Me.コンロ備考Label = New System.Windows.Forms.Label()
        Me.ガス備考Label = New System.Windows.Forms.Label()
        Me.電気備考Label = New System.Windows.Forms.Label()
        Me.動力Label = New System.Windows.Forms.Label()
        Me.電気メーターLabel = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.台所備考TextBox = New System.Windows.Forms.TextBox()
        Me.トイレ備考TextBox = New System.Windows.Forms.TextBox()
        Me.浴室備考TextBox = New System.Windows.Forms.TextBox()
        Me.洗面所備考TextBox = New System.Windows.Forms.TextBox()
        Me.給湯備考TextBox = New System.Windows.Forms.TextBox()
        Me.冷暖房備考TextBox = New System.Windows.Forms.TextBox()
        Me.照明備考TextBox = New System.Windows.Forms.TextBox()
        Me.備付家具備考TextBox = New System.Windows.Forms.TextBox()
        Me.エレベータ備考TextBox = New System.Windows.Forms.TextBox()
        Me.電話設置備考TextBox = New System.Windows.Forms.TextBox()
        Me.共聴設備備考TextBox = New System.Windows.Forms.TextBox()
        Me.駐車場備考TextBox = New System.Windows.Forms.TextBox()
        Me.駐輪場備考TextBox = New System.Windows.Forms.TextBox()
        Me.設備その他１備考TextBox = New System.Windows.Forms.TextBox()
        Me.設備その他２備考TextBox = New System.Windows.Forms.TextBox()
        Me.設備その他３備考TextBox = New System.Windows.Forms.TextBox()
        Me.その他備付家具テキストTextBox = New System.Windows.Forms.TextBox()
        Me.駐車場月額TextBox = New System.Windows.Forms.TextBox()
        Me.駐輪場月額TextBox = New System.Windows.Forms.TextBox()
        Me.設備その他１TextBox = New System.Windows.Forms.TextBox()
        Me.設備その他２TextBox = New System.Windows.Forms.TextBox()
        Me.設備その他３TextBox = New System.Windows.Forms.TextBox()
        Me.電気備考TextBox = New System.Windows.Forms.TextBox()
        Me.ガス備考TextBox = New System.Windows.Forms.TextBox()
        Me.コンロ備考TextBox = New System.Windows.Forms.TextBox()
        Me.その他給湯テキストTextBox = New System.Windows.Forms.TextBox()
        Me.駐車場利用ComboBox = New System.Windows.Forms.ComboBox()
        Me.駐輪場利用ComboBox = New System.Windows.Forms.ComboBox()
        Me.基ComboBox = New System.Windows.Forms.ComboBox()
        Me.人乗りComboBox = New System.Windows.Forms.ComboBox()
        Me.セントラルヒーティングComboBox = New System.Windows.Forms.ComboBox()
        Me.エアコンComboBox = New System.Windows.Forms.ComboBox()
        Me.配管スリーブComboBox = New System.Windows.Forms.ComboBox()
        Me.トイレ３の４ComboBox = New System.Windows.Forms.ComboBox()
        Me.トイレ３の３ComboBox = New System.Windows.Forms.ComboBox()
        Me.トイレ３の２ComboBox = New System.Windows.Forms.ComboBox()
        Me.動力ComboBox = New System.Windows.Forms.ComboBox()
        Me.駐輪場３ComboBox = New System.Windows.Forms.ComboBox()
        Me.照明３ComboBox = New System.Windows.Forms.ComboBox()
        Me.備付家具３ComboBox = New System.Windows.Forms.ComboBox()
        Me.エレベータ３ComboBox = New System.Windows.Forms.ComboBox()
        Me.電話設置３ComboBox = New System.Windows.Forms.ComboBox()
        Me.共聴設備３ComboBox = New System.Windows.Forms.ComboBox()
        Me.駐車場３ComboBox = New System.Windows.Forms.ComboBox()
        Me.冷暖房３ComboBox = New System.Windows.Forms.ComboBox()
        Me.ガスメーターComboBox = New System.Windows.Forms.ComboBox()
        Me.電気メーターComboBox = New System.Windows.Forms.ComboBox()
        Me.アンペアComboBox = New System.Windows.Forms.ComboBox()
        Me.シャワーComboBox = New System.Windows.Forms.ComboBox()
        Me.給湯３ComboBox = New System.Windows.Forms.ComboBox()
        Me.洗面所３ComboBox = New System.Windows.Forms.ComboBox()
        Me.浴室３ComboBox = New System.Windows.Forms.ComboBox()
        Me.トイレ３ComboBox = New System.Windows.Forms.ComboBox()
        Me.台所３ComboBox = New System.Windows.Forms.ComboBox()
        Me.コンロ３ComboBox = New System.Windows.Forms.ComboBox()
        Me.ガス３ComboBox = New System.Windows.Forms.ComboBox()
        Me.電気３ComboBox = New System.Windows.Forms.ComboBox()
        Me.下駄箱チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.クローゼットチェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.冷蔵庫チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.その他備付家具チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.洗面器チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.鏡チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.厨房チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.浴室チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.洗面チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.洗濯チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.その他給湯チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.電気チェック２CheckBox = New System.Windows.Forms.CheckBox()
        Me.ガスチェック２CheckBox = New System.Windows.Forms.CheckBox()
        Me.ガスチェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.電気チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.流しチェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.調理台チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.オープンチェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.食器棚チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.換気扇チェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.レンジフードチェックCheckBox = New System.Windows.Forms.CheckBox()
        Me.アンペアLabel = New System.Windows.Forms.Label()
        Me.トイレ３の２Label = New System.Windows.Forms.Label()
        Me.ガスチェック２Label = New System.Windows.Forms.Label()
        Me.エアコンLabel = New System.Windows.Forms.Label()
        Me.契約書重説その2 = New System.Windows.Forms.TabPage()
        Me.耐震診断の内容等Label = New System.Windows.Forms.Label()
        Me.アスベスト石綿使用調査の内容等Label = New System.Windows.Forms.Label()
        Me.金銭の貸借が成立しないときの措置Label = New System.Windows.Forms.Label()
        Me.内容Label = New System.Windows.Forms.Label()
        Me.保全措置を行う機関Label = New System.Windows.Forms.Label()
        Me.根抵当権Label = New System.Windows.Forms.Label()
        Me.抵当権Label = New System.Windows.Forms.Label()
        Me.差押Label = New System.Windows.Forms.Label()
        Me.仮差押Label = New System.Windows.Forms.Label()
        Me.仮登記Label = New System.Windows.Forms.Label()
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox = New System.Windows.Forms.GroupBox()
        Me.建物の形状および構造TextBox = New System.Windows.Forms.TextBox()
        Me.主要構造部内外装の仕上げTextBox = New System.Windows.Forms.TextBox()
        Me.設備の設置および構造TextBox = New System.Windows.Forms.TextBox()
        Me.設備備考TextBox = New System.Windows.Forms.TextBox()
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.飲用水整備予定TextBox = New System.Windows.Forms.TextBox()
        Me.電気整備予定TextBox = New System.Windows.Forms.TextBox()
        Me.ガス整備予定TextBox = New System.Windows.Forms.TextBox()
        Me.排水整備予定TextBox = New System.Windows.Forms.TextBox()
        Me.飲用水２ComboBox = New System.Windows.Forms.ComboBox()
        Me.浄化槽ComboBox = New System.Windows.Forms.ComboBox()
        Me.排水ComboBox = New System.Windows.Forms.ComboBox()
        Me.ガスComboBox = New System.Windows.Forms.ComboBox()
        Me.電力会社ComboBox = New System.Windows.Forms.ComboBox()
        Me.飲用水ComboBox = New System.Windows.Forms.ComboBox()
        Me.飲用水整備予定備考TextBox = New System.Windows.Forms.TextBox()
        Me.電気整備予定備考TextBox = New System.Windows.Forms.TextBox()
        Me.ガス整備予定備考TextBox = New System.Windows.Forms.TextBox()
        Me.排水整備予定備考TextBox = New System.Windows.Forms.TextBox()
        Me.法令に基づく制限の概要GroupBox = New System.Windows.Forms.GroupBox()
        Me.新住宅市街地開発法CheckBox = New System.Windows.Forms.CheckBox()
        Me.新都市基盤整備法CheckBox = New System.Windows.Forms.CheckBox()
        Me.流通業務市街地整備法CheckBox = New System.Windows.Forms.CheckBox()
        Me.農地法CheckBox = New System.Windows.Forms.CheckBox()
        Me.制限の概要TextBox = New System.Windows.Forms.TextBox()
        Me.アスベスト石綿使用調査の記録の有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.当該建物の存する区域ComboBox = New System.Windows.Forms.ComboBox()
        Me.耐震診断の有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.金銭貸借のあっせんの有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.保全措置を講ずるかどうかComboBox = New System.Windows.Forms.ComboBox()
        Me.所有権以外の権利乙区ComboBox = New System.Windows.Forms.ComboBox()
        Me.所有権にかかる権利に関する事項甲区ComboBox = New System.Windows.Forms.ComboBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.保全措置を行う機関TextBox = New System.Windows.Forms.TextBox()
        Me.内容TextBox = New System.Windows.Forms.TextBox()
        Me.金銭の貸借が成立しないときの措置TextBox = New System.Windows.Forms.TextBox()
        Me.アスベスト石綿使用調査の内容等TextBox = New System.Windows.Forms.TextBox()
        Me.耐震診断の内容等TextBox = New System.Windows.Forms.TextBox()
        Me.仮登記CheckBox = New System.Windows.Forms.CheckBox()
        Me.仮差押CheckBox = New System.Windows.Forms.CheckBox()
        Me.差押CheckBox = New System.Windows.Forms.CheckBox()
        Me.抵当権CheckBox = New System.Windows.Forms.CheckBox()
        Me.根抵当権CheckBox = New System.Windows.Forms.CheckBox()
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox = New System.Windows.Forms.GroupBox()
        Me.ピアノ楽器等の演奏ComboBox = New System.Windows.Forms.ComboBox()
        Me.ペットの飼育ComboBox = New System.Windows.Forms.ComboBox()
        Me.制限その他TextBox = New System.Windows.Forms.TextBox()
        Me.制限その他ComboBox = New System.Windows.Forms.ComboBox()
        Me.用途制限TextBox = New System.Windows.Forms.TextBox()
        Me.利用制限TextBox = New System.Windows.Forms.TextBox()
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox = New System.Windows.Forms.GroupBox()
        Me.ピアノ楽器等の演奏２ComboBox = New System.Windows.Forms.ComboBox()
        Me.ペットの飼育２ComboBox = New System.Windows.Forms.ComboBox()
        Me.用途制限２TextBox = New System.Windows.Forms.TextBox()
        Me.制限その他２ComboBox = New System.Windows.Forms.ComboBox()
        Me.制限その他２TextBox = New System.Windows.Forms.TextBox()
        Me.利用制限２TextBox = New System.Windows.Forms.TextBox()
        Me.契約書重説その1 = New System.Windows.Forms.TabPage()
        Me.MonthCalendar6 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar5 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar3 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar4 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.年間TextBox = New System.Windows.Forms.TextBox()
        Me.階TextBox = New System.Windows.Forms.TextBox()
        Me.支払口座名義TextBox = New System.Windows.Forms.TextBox()
        Me.支払口座名義フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.自TextBox = New System.Windows.Forms.TextBox()
        Me.至TextBox = New System.Windows.Forms.TextBox()
        Me.入居年月日TextBox = New System.Windows.Forms.TextBox()
        Me.更新年月日TextBox = New System.Windows.Forms.TextBox()
        Me.退去年月日TextBox = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.住居表示上の所在地TextBox = New System.Windows.Forms.TextBox()
        Me.号室TextBox = New System.Windows.Forms.TextBox()
        Me.登記簿上の所在地TextBox = New System.Windows.Forms.TextBox()
        Me.登記簿上の所有者氏名TextBox = New System.Windows.Forms.TextBox()
        Me.貸主との関係TextBox = New System.Windows.Forms.TextBox()
        Me.登記簿上の所有者住所TextBox = New System.Windows.Forms.TextBox()
        Me.宅地建物取引業保証協会の名称及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.所属地方本部の名前及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.弁済業務保証金の供託所及び所在地TextBox = New System.Windows.Forms.TextBox()
        Me.特約事項TextBox = New System.Windows.Forms.TextBox()
        Me.計算書Button = New System.Windows.Forms.Button()
        Me.費用GroupBox = New System.Windows.Forms.GroupBox()
        Me.入居時費用２ComboBox = New System.Windows.Forms.ComboBox()
        Me.入居時費用３ComboBox = New System.Windows.Forms.ComboBox()
        Me.入居時費用４ComboBox = New System.Windows.Forms.ComboBox()
        Me.退去時費用１ComboBox = New System.Windows.Forms.ComboBox()
        Me.退去時費用２ComboBox = New System.Windows.Forms.ComboBox()
        Me.退去時費用３ComboBox = New System.Windows.Forms.ComboBox()
        Me.退去時費用４ComboBox = New System.Windows.Forms.ComboBox()
        Me.入居時費用１ComboBox = New System.Windows.Forms.ComboBox()
        Me.退去時費用Label = New System.Windows.Forms.Label()
        Me.入居時費用Label = New System.Windows.Forms.Label()
        Me.退去時費用４金額Label = New System.Windows.Forms.Label()
        Me.退去時費用３金額Label = New System.Windows.Forms.Label()
        Me.退去時費用２金額Label = New System.Windows.Forms.Label()
        Me.退去時費用１金額Label = New System.Windows.Forms.Label()
        Me.入居時費用４金額Label = New System.Windows.Forms.Label()
        Me.入居時費用３金額Label = New System.Windows.Forms.Label()
        Me.入居時費用２金額Label = New System.Windows.Forms.Label()
        Me.入居時費用１金額Label = New System.Windows.Forms.Label()
        Me.退去時費用１金額TextBox = New System.Windows.Forms.TextBox()
        Me.退去時費用２金額TextBox = New System.Windows.Forms.TextBox()
        Me.退去時費用３金額TextBox = New System.Windows.Forms.TextBox()
        Me.退去時費用４金額TextBox = New System.Windows.Forms.TextBox()
        Me.入居時費用１金額TextBox = New System.Windows.Forms.TextBox()
        Me.入居時費用２金額TextBox = New System.Windows.Forms.TextBox()
        Me.入居時費用３金額TextBox = New System.Windows.Forms.TextBox()
        Me.入居時費用４金額TextBox = New System.Windows.Forms.TextBox()
        Me.賃料GroupBox = New System.Windows.Forms.GroupBox()
        Me.コンボ登録Button = New System.Windows.Forms.Button()
        Me.支払口座番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.支払口座種別ComboBox = New System.Windows.Forms.ComboBox()
        Me.支払口座名義フリガナComboBox = New System.Windows.Forms.ComboBox()
        Me.支払口座名義ComboBox = New System.Windows.Forms.ComboBox()
        Me.支払銀行支店名ComboBox = New System.Windows.Forms.ComboBox()
        Me.支払銀行名ComboBox = New System.Windows.Forms.ComboBox()
        Me.持参先Label = New System.Windows.Forms.Label()
        Me.持参先ComboBox = New System.Windows.Forms.ComboBox()
        Me.前当翌ComboBox = New System.Windows.Forms.ComboBox()
        Me.支払日ComboBox = New System.Windows.Forms.ComboBox()
        Me.持参振込別ComboBox = New System.Windows.Forms.ComboBox()
        Me.通常の入金者TextBox = New System.Windows.Forms.TextBox()
        Me.管理業者GroupBox = New System.Windows.Forms.GroupBox()
        Me.管理の委託先電話番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.管理の委託先ComboBox = New System.Windows.Forms.ComboBox()
        Me.管理の委託先郵便番号ComboBox = New System.Windows.Forms.ComboBox()
        Me.管理の委託先住所１ComboBox = New System.Windows.Forms.ComboBox()
        Me.管理の委託先住所２ComboBox = New System.Windows.Forms.ComboBox()
        Me.全国賃貸不動産管理業協会会員番号TextBox = New System.Windows.Forms.TextBox()
        Me.管理の委託先担当者氏名TextBox = New System.Windows.Forms.TextBox()
        Me.賃貸住宅管理業者登録番号TextBox = New System.Windows.Forms.TextBox()
        Me.賃貸不動産管理士賃貸不動産経営管理士TextBox = New System.Windows.Forms.TextBox()
        Me.火災保険GroupBox = New System.Windows.Forms.GroupBox()
        Me.保険者ComboBox = New System.Windows.Forms.ComboBox()
        Me.火災保険の金額TextBox = New System.Windows.Forms.TextBox()
        Me.契約内容ComboBox = New System.Windows.Forms.ComboBox()
        Me.路線図 = New System.Windows.Forms.TabPage()
        Me.GoogleMapで開くLabel1 = New System.Windows.Forms.Label()
        Me.フォルダを開くLinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.住居表示上の所在地TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.画像パス１１TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス１１PictureBox = New System.Windows.Forms.PictureBox()
        Me.見取図 = New System.Windows.Forms.TabPage()
        Me.フォルダを開くLinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.画像パス１０PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス９PictureBox = New System.Windows.Forms.PictureBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.画像パス９TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス１０TextBox = New System.Windows.Forms.TextBox()
        Me.写真 = New System.Windows.Forms.TabPage()
        Me.フォルダを開くLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.画像パス８PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス７PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス６PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス５PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス４PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス３PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス２PictureBox = New System.Windows.Forms.PictureBox()
        Me.画像パス１PictureBox = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.画像パス１TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス２TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス３TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス４TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス５TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス６TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス７TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス８TextBox = New System.Windows.Forms.TextBox()
        Me.物件 = New System.Windows.Forms.TabPage()
        Me.PDFフォルダを開くLinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.フォルダを開くLinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.MonthCalendar7 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.グループ名TextBox = New System.Windows.Forms.TextBox()
        Me.転記物件名称TextBox = New System.Windows.Forms.TextBox()
        Me.入力日TextBox = New System.Windows.Forms.TextBox()
        Me.保証人名TextBox = New System.Windows.Forms.TextBox()
        Me.入居者名TextBox = New System.Windows.Forms.TextBox()
        Me.駅名TextBox = New System.Windows.Forms.TextBox()
        Me.鉄道名TextBox = New System.Windows.Forms.TextBox()
        Me.築年数TextBox = New System.Windows.Forms.TextBox()
        Me.市区町村名TextBox = New System.Windows.Forms.TextBox()
        Me.都道府県名TextBox = New System.Windows.Forms.TextBox()
        Me.構造名TextBox = New System.Windows.Forms.TextBox()
        Me.間取り名TextBox = New System.Windows.Forms.TextBox()
        Me.担当者名TextBox = New System.Windows.Forms.TextBox()
        Me.借主名TextBox = New System.Windows.Forms.TextBox()
        Me.貸主名TextBox = New System.Windows.Forms.TextBox()
        Me.物件名称TextBox = New System.Windows.Forms.TextBox()
        Me.物件名称フリガナTextBox = New System.Windows.Forms.TextBox()
        Me.郵便番号TextBox = New System.Windows.Forms.TextBox()
        Me.丁目TextBox = New System.Windows.Forms.TextBox()
        Me.番地TextBox = New System.Windows.Forms.TextBox()
        Me.占有面積TextBox = New System.Windows.Forms.TextBox()
        Me.建築年TextBox = New System.Windows.Forms.TextBox()
        Me.摘要TextBox = New System.Windows.Forms.TextBox()
        Me.賃料TextBox = New System.Windows.Forms.TextBox()
        Me.共益費の金額TextBox = New System.Windows.Forms.TextBox()
        Me.礼金の金額TextBox = New System.Windows.Forms.TextBox()
        Me.敷金の金額TextBox = New System.Windows.Forms.TextBox()
        Me.更新料の金額TextBox = New System.Windows.Forms.TextBox()
        Me.その他の金額TextBox = New System.Windows.Forms.TextBox()
        Me.その他項目TextBox = New System.Windows.Forms.TextBox()
        Me.駐車場の金額TextBox = New System.Windows.Forms.TextBox()
        Me.入居可能年月日TextBox = New System.Windows.Forms.TextBox()
        Me.画像パス１２TextBox = New System.Windows.Forms.TextBox()
        Me.車種TextBox = New System.Windows.Forms.TextBox()
        Me.車両ナンバーTextBox = New System.Windows.Forms.TextBox()
        Me.指定場所TextBox = New System.Windows.Forms.TextBox()
        Me.グループ名TextBox2 = New System.Windows.Forms.TextBox()
        Me.グループコードComboBox = New System.Windows.Forms.ComboBox()
        Me.物件転記Button = New System.Windows.Forms.Button()
        Me.物件コードComboBox2 = New System.Windows.Forms.ComboBox()
        Me.担当者Button = New System.Windows.Forms.Button()
        Me.設備クリアButton = New System.Windows.Forms.Button()
        Me.貸主Button = New System.Windows.Forms.Button()
        Me.借主Button = New System.Windows.Forms.Button()
        Me.入居者Button = New System.Windows.Forms.Button()
        Me.保証人Button = New System.Windows.Forms.Button()
        Me.鉄道一覧LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.住所検索LinkLabel = New System.Windows.Forms.Label()
        Me.その他項目Label = New System.Windows.Forms.Label()
        Me.更新料の月数Label = New System.Windows.Forms.Label()
        Me.敷金の月数Label = New System.Windows.Forms.Label()
        Me.礼金の月数Label = New System.Windows.Forms.Label()
        Me.借主コードComboBox = New System.Windows.Forms.ComboBox()
        Me.種類ComboBox = New System.Windows.Forms.ComboBox()
        Me.集合種類ComboBox = New System.Windows.Forms.ComboBox()
        Me.住居種類ComboBox = New System.Windows.Forms.ComboBox()
        Me.階ComboBox = New System.Windows.Forms.ComboBox()
        Me.階建てComboBox = New System.Windows.Forms.ComboBox()
        Me.方角ComboBox = New System.Windows.Forms.ComboBox()
        Me.駐車場屋根の有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.駐車場床状態ComboBox = New System.Windows.Forms.ComboBox()
        Me.法人個人ComboBox = New System.Windows.Forms.ComboBox()
        Me.更新料の月数ComboBox = New System.Windows.Forms.ComboBox()
        Me.敷金の月数ComboBox = New System.Windows.Forms.ComboBox()
        Me.礼金の月数ComboBox = New System.Windows.Forms.ComboBox()
        Me.徒歩所要時間ComboBox = New System.Windows.Forms.ComboBox()
        Me.バス所要時間ComboBox = New System.Windows.Forms.ComboBox()
        Me.鉄道コードComboBox = New System.Windows.Forms.ComboBox()
        Me.駅コードComboBox = New System.Windows.Forms.ComboBox()
        Me.構造コードComboBox = New System.Windows.Forms.ComboBox()
        Me.間取りコードComboBox = New System.Windows.Forms.ComboBox()
        Me.市区町村コードComboBox = New System.Windows.Forms.ComboBox()
        Me.都道府県コードComboBox = New System.Windows.Forms.ComboBox()
        Me.保証人コードComboBox = New System.Windows.Forms.ComboBox()
        Me.入居者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.担当者コードComboBox = New System.Windows.Forms.ComboBox()
        Me.貸主コードComboBox = New System.Windows.Forms.ComboBox()
        Me.物件コードComboBox = New System.Windows.Forms.ComboBox()
        Me.未定既定CheckBox = New System.Windows.Forms.CheckBox()
        Me.共益費の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.礼金の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.敷金の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.更新料の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.その他の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.駐車場の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.即時入居CheckBox = New System.Windows.Forms.CheckBox()
        Me.業者管理の有無CheckBox = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.設備３０チェックLabel = New System.Windows.Forms.Label()
        Me.設備２９チェックLabel = New System.Windows.Forms.Label()
        Me.設備２８チェックLabel = New System.Windows.Forms.Label()
        Me.設備２７チェックLabel = New System.Windows.Forms.Label()
        Me.設備２６チェックLabel = New System.Windows.Forms.Label()
        Me.設備２５チェックLabel = New System.Windows.Forms.Label()
        Me.設備２４チェックLabel = New System.Windows.Forms.Label()
        Me.設備２３チェックLabel = New System.Windows.Forms.Label()
        Me.設備２２チェックLabel = New System.Windows.Forms.Label()
        Me.設備２１チェックLabel = New System.Windows.Forms.Label()
        Me.設備２０チェックLabel = New System.Windows.Forms.Label()
        Me.設備１９チェックLabel = New System.Windows.Forms.Label()
        Me.設備１８チェックLabel = New System.Windows.Forms.Label()
        Me.設備１７チェックLabel = New System.Windows.Forms.Label()
        Me.設備１６チェックLabel = New System.Windows.Forms.Label()
        Me.設備１５チェックLabel = New System.Windows.Forms.Label()
        Me.設備１４チェックLabel = New System.Windows.Forms.Label()
        Me.設備１３チェックLabel = New System.Windows.Forms.Label()
        Me.設備１２チェックLabel = New System.Windows.Forms.Label()
        Me.設備１１チェックLabel = New System.Windows.Forms.Label()
        Me.設備１０チェックLabel = New System.Windows.Forms.Label()
        Me.設備９チェックLabel = New System.Windows.Forms.Label()
        Me.設備８チェックLabel = New System.Windows.Forms.Label()
        Me.設備７チェックLabel = New System.Windows.Forms.Label()
        Me.設備６チェックLabel = New System.Windows.Forms.Label()
        Me.設備５チェックLabel = New System.Windows.Forms.Label()
        Me.設備４チェックLabel = New System.Windows.Forms.Label()
        Me.設備３チェックLabel = New System.Windows.Forms.Label()
        Me.設備２チェックLabel = New System.Windows.Forms.Label()
        Me.設備１チェックLabel = New System.Windows.Forms.Label()
        Me.Equipment1CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment2CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment3CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment4CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment5CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment6CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment7CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment8CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment9CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment10CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment11CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment12CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment13CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment14CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment15CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment16CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment17CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment18CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment19CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment20CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment21CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment22CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment23CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment24CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment25CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment26CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment27CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment28CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment29CheckBox = New System.Windows.Forms.CheckBox()
        Me.Equipment30CheckBox = New System.Windows.Forms.CheckBox()
        Me.タブインデックス = New System.Windows.Forms.TabControl()
        Me.T物件情報BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T物件情報TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.T物件情報TableAdapter()
        Me.TableAdapterManager = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager()
        Me.Q鉄道コンボボックスBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q鉄道コンボボックスTableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q鉄道コンボボックスTableAdapter()
        Me.Q市区町村抽出BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Q市区町村抽出TableAdapter = New RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.Q市区町村抽出TableAdapter()
        Me.キャプションLabel = New System.Windows.Forms.Label()
        Me.本日日付TextBox = New System.Windows.Forms.TextBox()
        Me.入居有無ComboBox = New System.Windows.Forms.ComboBox()
        Me.前へButton = New System.Windows.Forms.Button()
        Me.次へButton = New System.Windows.Forms.Button()
        Me.最後へButton = New System.Windows.Forms.Button()
        Me.クリアButton = New System.Windows.Forms.Button()
        CType(Me.Q都道府県コンボボックスその２BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q借主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q駅名抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T貸主BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q修理抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q管理抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q損害保険抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件賃料共益費駐車場代金合計抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ持参振込別BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ取引銀行BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ保険者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ管理の委託先BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ取引銀行BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ管理の委託先BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ入居時費用１BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ入居時費用２BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ入居時費用３BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ入居時費用４BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ退去時費用１BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ退去時費用２BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ退去時費用３BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ退去時費用４BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Qコンボ共同仲介者BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件２の１BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T物件台帳BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件台帳抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.__街の不動産屋さん_SQLDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件グループコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件グループコンボボックス２BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件グループコンボボックス２BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支払抽出物件BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q更新管理抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q更新管理抽出BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支払抽出物件BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件台帳抽出BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q鉄道コンボボックスDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.駅名抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.市区町村抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q都道府県コンボボックスその２DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q更新管理抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件台帳抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q修理抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q修理抽出BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q損害保険抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q損害保険抽出BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q支払抽出物件DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q物件賃料共益費駐車場代金合計抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q管理抽出BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q管理抽出DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T物件情報BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q鉄道コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Q市区町村抽出BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.物件抽出ToolStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.FillToolStrip.SuspendLayout()
        Me.鉄道.SuspendLayout()
        Me.駅抽出ToolStrip.SuspendLayout()
        Me.鉄道抽出ToolStrip.SuspendLayout()
        Me.都道府県.SuspendLayout()
        Me.市区町村抽出ToolStrip.SuspendLayout()
        Me.都道府県抽出ToolStrip.SuspendLayout()
        Me.免許証.SuspendLayout()
        Me.更新履歴.SuspendLayout()
        Me.物件台帳.SuspendLayout()
        Me.修理履歴.SuspendLayout()
        Me.Q修理抽出BindingNavigator.SuspendLayout()
        Me.修理抽出ToolStrip.SuspendLayout()
        Me.損害保険.SuspendLayout()
        Me.Q損害保険抽出BindingNavigator.SuspendLayout()
        Me.損害保険ToolStrip.SuspendLayout()
        Me.支払履歴.SuspendLayout()
        Me.入金履歴.SuspendLayout()
        Me.Q管理抽出BindingNavigator.SuspendLayout()
        Me.管理抽出ToolStrip.SuspendLayout()
        Me.契約書重説その4.SuspendLayout()
        Me.共同仲介者GroupBox.SuspendLayout()
        Me.契約書重説その3.SuspendLayout()
        Me.契約書重説その2.SuspendLayout()
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.SuspendLayout()
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.SuspendLayout()
        Me.法令に基づく制限の概要GroupBox.SuspendLayout()
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.SuspendLayout()
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.SuspendLayout()
        Me.契約書重説その1.SuspendLayout()
        Me.費用GroupBox.SuspendLayout()
        Me.賃料GroupBox.SuspendLayout()
        Me.管理業者GroupBox.SuspendLayout()
        Me.火災保険GroupBox.SuspendLayout()
        Me.路線図.SuspendLayout()
        Me.見取図.SuspendLayout()
        Me.写真.SuspendLayout()
        Me.物件.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.タブインデックス.SuspendLayout()
        Me.SuspendLayout()
        '
        'Q都道府県コンボボックスその２BindingSource
        '
        Me.Q都道府県コンボボックスその２BindingSource.DataMember = "Q都道府県コンボボックスその２"
        Me.Q都道府県コンボボックスその２BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q都道府県コンボボックスその２TableAdapter
        '
        Me.Q都道府県コンボボックスその２TableAdapter.ClearBeforeFill = True
        '
        'Q借主コンボボックスBindingSource
        '
        Me.Q借主コンボボックスBindingSource.DataMember = "Q借主コンボボックス"
        Me.Q借主コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q駅名抽出BindingSource
        '
        Me.Q駅名抽出BindingSource.DataMember = "Q駅名抽出"
        Me.Q駅名抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q駅名抽出TableAdapter
        '
        Me.Q駅名抽出TableAdapter.ClearBeforeFill = True
        '
        'T貸主BindingSource
        '
        Me.T貸主BindingSource.DataMember = "T貸主"
        Me.T貸主BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T貸主TableAdapter
        '
        Me.T貸主TableAdapter.ClearBeforeFill = True
        '
        'Q修理抽出BindingSource
        '
        Me.Q修理抽出BindingSource.DataMember = "Q修理抽出"
        Me.Q修理抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q管理抽出BindingSource
        '
        Me.Q管理抽出BindingSource.DataMember = "Q管理抽出"
        Me.Q管理抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q損害保険抽出BindingSource
        '
        Me.Q損害保険抽出BindingSource.DataMember = "Q損害保険抽出"
        Me.Q損害保険抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q修理抽出TableAdapter
        '
        Me.Q修理抽出TableAdapter.ClearBeforeFill = True
        '
        'Q管理抽出TableAdapter
        '
        Me.Q管理抽出TableAdapter.ClearBeforeFill = True
        '
        'Q損害保険抽出TableAdapter
        '
        Me.Q損害保険抽出TableAdapter.ClearBeforeFill = True
        '
        'Q物件抽出BindingSource
        '
        Me.Q物件抽出BindingSource.DataMember = "Q物件抽出"
        Me.Q物件抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件抽出TableAdapter
        '
        Me.Q物件抽出TableAdapter.ClearBeforeFill = True
        '
        'Tその他コンボBindingSource
        '
        Me.Tその他コンボBindingSource.DataMember = "Tその他コンボ"
        Me.Tその他コンボBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Tその他コンボTableAdapter
        '
        Me.Tその他コンボTableAdapter.ClearBeforeFill = True
        '
        'Q物件賃料共益費駐車場代金合計抽出BindingSource
        '
        Me.Q物件賃料共益費駐車場代金合計抽出BindingSource.DataMember = "Q物件賃料共益費駐車場代金合計抽出"
        Me.Q物件賃料共益費駐車場代金合計抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件賃料共益費駐車場代金合計抽出TableAdapter
        '
        Me.Q物件賃料共益費駐車場代金合計抽出TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ持参振込別BindingSource
        '
        Me.Qコンボ持参振込別BindingSource.DataMember = "Qコンボ持参振込別"
        Me.Qコンボ持参振込別BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ持参振込別TableAdapter
        '
        Me.Qコンボ持参振込別TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ取引銀行BindingSource
        '
        Me.Qコンボ取引銀行BindingSource.DataMember = "Qコンボ取引銀行"
        Me.Qコンボ取引銀行BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ保険者BindingSource
        '
        Me.Qコンボ保険者BindingSource.DataMember = "Qコンボ保険者"
        Me.Qコンボ保険者BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ保険者TableAdapter
        '
        Me.Qコンボ保険者TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ管理の委託先BindingSource
        '
        Me.Qコンボ管理の委託先BindingSource.DataMember = "Qコンボ管理の委託先"
        Me.Qコンボ管理の委託先BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ管理の委託先TableAdapter
        '
        Me.Qコンボ管理の委託先TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ取引銀行TableAdapter
        '
        Me.Qコンボ取引銀行TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ取引銀行BindingSource1
        '
        Me.Qコンボ取引銀行BindingSource1.DataMember = "Qコンボ取引銀行"
        Me.Qコンボ取引銀行BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ管理の委託先BindingSource1
        '
        Me.Qコンボ管理の委託先BindingSource1.DataMember = "Qコンボ管理の委託先"
        Me.Qコンボ管理の委託先BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ入居時費用１BindingSource
        '
        Me.Qコンボ入居時費用１BindingSource.DataMember = "Qコンボ入居時費用１"
        Me.Qコンボ入居時費用１BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ入居時費用１TableAdapter
        '
        Me.Qコンボ入居時費用１TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ入居時費用２BindingSource
        '
        Me.Qコンボ入居時費用２BindingSource.DataMember = "Qコンボ入居時費用２"
        Me.Qコンボ入居時費用２BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ入居時費用２TableAdapter
        '
        Me.Qコンボ入居時費用２TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ入居時費用３BindingSource
        '
        Me.Qコンボ入居時費用３BindingSource.DataMember = "Qコンボ入居時費用３"
        Me.Qコンボ入居時費用３BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ入居時費用３TableAdapter
        '
        Me.Qコンボ入居時費用３TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ入居時費用４BindingSource
        '
        Me.Qコンボ入居時費用４BindingSource.DataMember = "Qコンボ入居時費用４"
        Me.Qコンボ入居時費用４BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ入居時費用４TableAdapter
        '
        Me.Qコンボ入居時費用４TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ退去時費用１BindingSource
        '
        Me.Qコンボ退去時費用１BindingSource.DataMember = "Qコンボ退去時費用１"
        Me.Qコンボ退去時費用１BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ退去時費用１TableAdapter
        '
        Me.Qコンボ退去時費用１TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ退去時費用２BindingSource
        '
        Me.Qコンボ退去時費用２BindingSource.DataMember = "Qコンボ退去時費用２"
        Me.Qコンボ退去時費用２BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ退去時費用２TableAdapter
        '
        Me.Qコンボ退去時費用２TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ退去時費用３BindingSource
        '
        Me.Qコンボ退去時費用３BindingSource.DataMember = "Qコンボ退去時費用３"
        Me.Qコンボ退去時費用３BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ退去時費用３TableAdapter
        '
        Me.Qコンボ退去時費用３TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ退去時費用４BindingSource
        '
        Me.Qコンボ退去時費用４BindingSource.DataMember = "Qコンボ退去時費用４"
        Me.Qコンボ退去時費用４BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ退去時費用４TableAdapter
        '
        Me.Qコンボ退去時費用４TableAdapter.ClearBeforeFill = True
        '
        'Qコンボ共同仲介者BindingSource
        '
        Me.Qコンボ共同仲介者BindingSource.DataMember = "Qコンボ共同仲介者"
        Me.Qコンボ共同仲介者BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Qコンボ共同仲介者TableAdapter
        '
        Me.Qコンボ共同仲介者TableAdapter.ClearBeforeFill = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Q物件２の１BindingSource
        '
        Me.Q物件２の１BindingSource.DataMember = "Q物件２の１"
        Me.Q物件２の１BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件２の１TableAdapter
        '
        Me.Q物件２の１TableAdapter.ClearBeforeFill = True
        '
        'T物件台帳BindingSource
        '
        Me.T物件台帳BindingSource.DataMember = "T物件台帳"
        Me.T物件台帳BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T物件台帳TableAdapter
        '
        Me.T物件台帳TableAdapter.ClearBeforeFill = True
        '
        'Q物件台帳抽出BindingSource
        '
        Me.Q物件台帳抽出BindingSource.DataMember = "Q物件台帳抽出"
        Me.Q物件台帳抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件台帳抽出TableAdapter
        '
        Me.Q物件台帳抽出TableAdapter.ClearBeforeFill = True
        '
        '__街の不動産屋さん_SQLDataSet2
        '
        Me.__街の不動産屋さん_SQLDataSet2.DataSetName = "__街の不動産屋さん_SQLDataSet"
        Me.__街の不動産屋さん_SQLDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Q物件グループコンボボックスBindingSource
        '
        Me.Q物件グループコンボボックスBindingSource.DataMember = "Q物件グループコンボボックス"
        Me.Q物件グループコンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件グループコンボボックスTableAdapter
        '
        Me.Q物件グループコンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q物件グループコンボボックス２BindingSource
        '
        Me.Q物件グループコンボボックス２BindingSource.DataMember = "Q物件グループコンボボックス２"
        Me.Q物件グループコンボボックス２BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件グループコンボボックス２TableAdapter
        '
        Me.Q物件グループコンボボックス２TableAdapter.ClearBeforeFill = True
        '
        'Q物件グループコンボボックス２BindingSource1
        '
        Me.Q物件グループコンボボックス２BindingSource1.DataMember = "Q物件グループコンボボックス２"
        Me.Q物件グループコンボボックス２BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T会社情報BindingSource
        '
        Me.T会社情報BindingSource.DataMember = "T会社情報"
        Me.T会社情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T会社情報TableAdapter
        '
        Me.T会社情報TableAdapter.ClearBeforeFill = True
        '
        'T抽出BindingSource
        '
        Me.T抽出BindingSource.DataMember = "T抽出"
        Me.T抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T抽出TableAdapter
        '
        Me.T抽出TableAdapter.ClearBeforeFill = True
        '
        'Q支払抽出物件BindingSource
        '
        Me.Q支払抽出物件BindingSource.DataMember = "Q支払抽出物件"
        Me.Q支払抽出物件BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q更新管理抽出BindingSource
        '
        Me.Q更新管理抽出BindingSource.DataMember = "Q更新管理抽出"
        Me.Q更新管理抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q支払抽出物件TableAdapter
        '
        Me.Q支払抽出物件TableAdapter.ClearBeforeFill = True
        '
        'Q更新管理抽出TableAdapter
        '
        Me.Q更新管理抽出TableAdapter.ClearBeforeFill = True
        '
        'Q更新管理抽出BindingSource1
        '
        Me.Q更新管理抽出BindingSource1.DataMember = "Q更新管理抽出"
        Me.Q更新管理抽出BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q支払抽出物件BindingSource1
        '
        Me.Q支払抽出物件BindingSource1.DataMember = "Q支払抽出物件"
        Me.Q支払抽出物件BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q物件台帳抽出BindingSource1
        '
        Me.Q物件台帳抽出BindingSource1.DataMember = "Q物件台帳抽出"
        Me.Q物件台帳抽出BindingSource1.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T物件情報BindingSource
        '
        Me.T物件情報BindingSource.DataMember = "T物件情報"
        Me.T物件情報BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'T物件情報TableAdapter
        '
        Me.T物件情報TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T物件情報TableAdapter = Me.T物件情報TableAdapter
        Me.TableAdapterManager.T貸主TableAdapter = Me.T貸主TableAdapter
        Me.TableAdapterManager.Tその他コンボTableAdapter = Me.Tその他コンボTableAdapter
        Me.TableAdapterManager.T物件台帳TableAdapter = Me.T物件台帳TableAdapter
        Me.TableAdapterManager.T会社情報TableAdapter = Me.T会社情報TableAdapter
        Me.TableAdapterManager.T抽出TableAdapter = Me.T抽出TableAdapter
        Me.TableAdapterManager.UpdateOrder = RealEstateAgent.__街の不動産屋さん_SQLDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Q鉄道コンボボックスBindingSource
        '
        Me.Q鉄道コンボボックスBindingSource.DataMember = "Q鉄道コンボボックス"
        Me.Q鉄道コンボボックスBindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q鉄道コンボボックスTableAdapter
        '
        Me.Q鉄道コンボボックスTableAdapter.ClearBeforeFill = True
        '
        'Q市区町村抽出BindingSource
        '
        Me.Q市区町村抽出BindingSource.DataMember = "Q市区町村抽出"
        Me.Q市区町村抽出BindingSource.DataSource = Me.__街の不動産屋さん_SQLDataSet2
        '
        'Q市区町村抽出TableAdapter
        '
        Me.Q市区町村抽出TableAdapter.ClearBeforeFill = True
        '
        'データDToolStripMenuItem
        '
        Me.データDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveFirstMenuItem, Me.MovePrevMenuItem, Me.MoveNextMenuItem, Me.MoveLastMenuItem, Me.ToolStripSeparator1, Me.NewMenuItem, Me.DeleteMenuItem, Me.SaveMenuItem, Me.ToolStripSeparator2, Me.BackMenuItem})
        Me.データDToolStripMenuItem.Name = "データDToolStripMenuItem"
        Me.データDToolStripMenuItem.Text = "データ(&D)"
        '
        'MoveFirstMenuItem
        '
        Me.MoveFirstMenuItem.Name = "MoveFirstMenuItem"
        Me.MoveFirstMenuItem.Text = "最初へ"
        '
        'MovePrevMenuItem
        '
        Me.MovePrevMenuItem.Name = "MovePrevMenuItem"
        Me.MovePrevMenuItem.Text = "前へ"
        '
        'MoveNextMenuItem
        '
        Me.MoveNextMenuItem.Name = "MoveNextMenuItem"
        Me.MoveNextMenuItem.Text = "次へ"
        '
        'MoveLastMenuItem
        '
        Me.MoveLastMenuItem.Name = "MoveLastMenuItem"
        Me.MoveLastMenuItem.Text = "最後へ"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'NewMenuItem
        '
        Me.NewMenuItem.Name = "NewMenuItem"
        Me.NewMenuItem.Text = "新規登録"
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "DeleteMenuItem"
        Me.DeleteMenuItem.Text = "削除"
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Name = "SaveMenuItem"
        Me.SaveMenuItem.Text = "保存"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BackMenuItem
        '
        Me.BackMenuItem.Name = "BackMenuItem"
        Me.BackMenuItem.Text = "戻る"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripSeparator6, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripSeparator7, Me.ToolStripMenuItem9})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "データ(&D)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Text = "最初へ"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Text = "前へ"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Text = "次へ"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Text = "最後へ"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Text = "新規登録"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Text = "削除"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "保存"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Text = "戻る"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripSeparator11, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripSeparator12, Me.ToolStripMenuItem18})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Text = "データ(&D)"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Text = "最初へ"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Text = "前へ"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Text = "次へ"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Text = "最後へ"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Text = "新規登録"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Text = "削除"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Text = "保存"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Text = "戻る"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripSeparator16, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripSeparator17, Me.ToolStripMenuItem27})
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Text = "データ(&D)"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Text = "最初へ"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Text = "前へ"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Text = "次へ"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Text = "最後へ"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Text = "新規登録"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Text = "削除"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Text = "保存"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Text = "戻る"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Text = "今日"
        '
        '物件名称ToolStripTextBox
        '
        Me.物件名称ToolStripTextBox.Name = "物件名称ToolStripTextBox"
        Me.物件名称ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.物件名称ToolStripTextBox.Text = ""
        '
        '物件抽出ToolStripButton
        '
        Me.物件抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.物件抽出ToolStripButton.Name = "物件抽出ToolStripButton"
        Me.物件抽出ToolStripButton.Text = "物件抽出"
        '
        '物件コードToolStripTextBox
        '
        Me.物件コードToolStripTextBox.Name = "物件コードToolStripTextBox"
        Me.物件コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        Me.物件コードToolStripTextBox.Text = ""
        '
        'FillToolStripButton
        '
        Me.FillToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillToolStripButton.Name = "FillToolStripButton"
        Me.FillToolStripButton.Text = "Fill"
        '
        '物件コードToolStripLabel
        '
        Me.物件コードToolStripLabel.Name = "物件コードToolStripLabel"
        Me.物件コードToolStripLabel.Text = "物件コード"
        '
        '修理抽出ToolStripButton
        '
        Me.修理抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.修理抽出ToolStripButton.Name = "修理抽出ToolStripButton"
        Me.修理抽出ToolStripButton.Text = "修理抽出"
        '
        '管理抽出ToolStripButton
        '
        Me.管理抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.管理抽出ToolStripButton.Name = "管理抽出ToolStripButton"
        Me.管理抽出ToolStripButton.Text = "管理抽出"
        '
        '損害保険ToolStripButton
        '
        Me.損害保険ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.損害保険ToolStripButton.Name = "損害保険ToolStripButton"
        Me.損害保険ToolStripButton.Text = "損害保険"
        '
        '駅コードToolStripLabel
        '
        Me.駅コードToolStripLabel.Name = "駅コードToolStripLabel"
        Me.駅コードToolStripLabel.Text = "駅コード"
        '
        '駅コードToolStripTextBox
        '
        Me.駅コードToolStripTextBox.Name = "駅コードToolStripTextBox"
        Me.駅コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '駅名ToolStripTextBox
        '
        Me.駅名ToolStripTextBox.Name = "駅名ToolStripTextBox"
        Me.駅名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '駅名抽出ToolStripButton
        '
        Me.駅名抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.駅名抽出ToolStripButton.Name = "駅名抽出ToolStripButton"
        Me.駅名抽出ToolStripButton.Text = "駅名抽出"
        '
        '鉄道コードToolStripLabel
        '
        Me.鉄道コードToolStripLabel.Name = "鉄道コードToolStripLabel"
        Me.鉄道コードToolStripLabel.Text = "鉄道コード"
        '
        '鉄道コードToolStripTextBox
        '
        Me.鉄道コードToolStripTextBox.Name = "鉄道コードToolStripTextBox"
        Me.鉄道コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '鉄道名ToolStripTextBox
        '
        Me.鉄道名ToolStripTextBox.Name = "鉄道名ToolStripTextBox"
        Me.鉄道名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '鉄道名抽出ToolStripButton
        '
        Me.鉄道名抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.鉄道名抽出ToolStripButton.Name = "鉄道名抽出ToolStripButton"
        Me.鉄道名抽出ToolStripButton.Text = "鉄道名抽出"
        '
        '市区町村コードToolStripLabel
        '
        Me.市区町村コードToolStripLabel.Name = "市区町村コードToolStripLabel"
        Me.市区町村コードToolStripLabel.Text = "市区町村コード"
        '
        '市区町村コードToolStripTextBox
        '
        Me.市区町村コードToolStripTextBox.Name = "市区町村コードToolStripTextBox"
        Me.市区町村コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '市区町村名ToolStripTextBox
        '
        Me.市区町村名ToolStripTextBox.Name = "市区町村名ToolStripTextBox"
        Me.市区町村名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '市区町村抽出ToolStripButton
        '
        Me.市区町村抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.市区町村抽出ToolStripButton.Name = "市区町村抽出ToolStripButton"
        Me.市区町村抽出ToolStripButton.Text = "市区町村抽出"
        '
        '都道府県コードToolStripLabel
        '
        Me.都道府県コードToolStripLabel.Name = "都道府県コードToolStripLabel"
        Me.都道府県コードToolStripLabel.Text = "都道府県コード"
        '
        '都道府県コードToolStripTextBox
        '
        Me.都道府県コードToolStripTextBox.Name = "都道府県コードToolStripTextBox"
        Me.都道府県コードToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '都道府県名ToolStripTextBox
        '
        Me.都道府県名ToolStripTextBox.Name = "都道府県名ToolStripTextBox"
        Me.都道府県名ToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        '都道府県抽出ToolStripButton
        '
        Me.都道府県抽出ToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.都道府県抽出ToolStripButton.Name = "都道府県抽出ToolStripButton"
        Me.都道府県抽出ToolStripButton.Text = "都道府県抽出"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Text = "最初に移動"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Text = "前に戻る"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox1.Text = "0"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "/ {0}"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Text = "次に移動"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Text = "最後に移動"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Text = "新規追加"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "削除"
        '
        'T貸主BindingNavigatorSaveItem
        '
        Me.T貸主BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.T貸主BindingNavigatorSaveItem.Name = "T貸主BindingNavigatorSaveItem"
        Me.T貸主BindingNavigatorSaveItem.Text = "データの保存"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Text = "最初に移動"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Text = "前に戻る"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox2.Text = "0"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "/ {0}"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Text = "次に移動"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Text = "最後に移動"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Text = "新規追加"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Text = "削除"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Text = "データの保存"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Text = "最初に移動"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Text = "前に戻る"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox3.Text = "0"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Text = "/ {0}"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Text = "次に移動"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Text = "最後に移動"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Text = "新規追加"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Text = "削除"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Text = "データの保存"
        '
        '階Label
        '
        階Label.AutoSize = True
        階Label.Location = New System.Drawing.Point(554, 36)
        階Label.Name = "階Label"
        階Label.TabIndex = 0
        階Label.Text = "階"
        '
        'グループ名Label
        '
        グループ名Label.AutoSize = True
        グループ名Label.Location = New System.Drawing.Point(6, 222)
        グループ名Label.Name = "グループ名Label"
        グループ名Label.TabIndex = 1
        グループ名Label.Text = "グループ名"
        '
        '入力日Label
        '
        入力日Label.AutoSize = True
        入力日Label.Location = New System.Drawing.Point(482, 222)
        入力日Label.Name = "入力日Label"
        入力日Label.TabIndex = 2
        入力日Label.Text = "入力日"
        '
        '駅名Label
        '
        駅名Label.AutoSize = True
        駅名Label.Location = New System.Drawing.Point(6, 250)
        駅名Label.Name = "駅名Label"
        駅名Label.TabIndex = 3
        駅名Label.Text = "駅名"
        '
        '鉄道名Label
        '
        鉄道名Label.AutoSize = True
        鉄道名Label.Location = New System.Drawing.Point(306, 250)
        鉄道名Label.Name = "鉄道名Label"
        鉄道名Label.TabIndex = 4
        鉄道名Label.Text = "鉄道名"
        '
        '市区町村名Label
        '
        市区町村名Label.AutoSize = True
        市区町村名Label.Location = New System.Drawing.Point(782, 250)
        市区町村名Label.Name = "市区町村名Label"
        市区町村名Label.TabIndex = 5
        市区町村名Label.Text = "市区町村名"
        '
        '都道府県名Label
        '
        都道府県名Label.AutoSize = True
        都道府県名Label.Location = New System.Drawing.Point(6, 278)
        都道府県名Label.Name = "都道府県名Label"
        都道府県名Label.TabIndex = 6
        都道府県名Label.Text = "都道府県名"
        '
        '借主名Label
        '
        借主名Label.AutoSize = True
        借主名Label.Location = New System.Drawing.Point(834, 278)
        借主名Label.Name = "借主名Label"
        借主名Label.TabIndex = 7
        借主名Label.Text = "借主名"
        '
        '物件名称Label
        '
        物件名称Label.AutoSize = True
        物件名称Label.Location = New System.Drawing.Point(182, 306)
        物件名称Label.Name = "物件名称Label"
        物件名称Label.TabIndex = 8
        物件名称Label.Text = "物件名称"
        '
        '物件名称フリガナLabel
        '
        物件名称フリガナLabel.AutoSize = True
        物件名称フリガナLabel.Location = New System.Drawing.Point(482, 306)
        物件名称フリガナLabel.Name = "物件名称フリガナLabel"
        物件名称フリガナLabel.TabIndex = 9
        物件名称フリガナLabel.Text = "物件名称フリガナ"
        '
        '郵便番号Label
        '
        郵便番号Label.AutoSize = True
        郵便番号Label.Location = New System.Drawing.Point(782, 306)
        郵便番号Label.Name = "郵便番号Label"
        郵便番号Label.TabIndex = 10
        郵便番号Label.Text = "郵便番号"
        '
        '丁目Label
        '
        丁目Label.AutoSize = True
        丁目Label.Location = New System.Drawing.Point(6, 334)
        丁目Label.Name = "丁目Label"
        丁目Label.TabIndex = 11
        丁目Label.Text = "丁目"
        '
        '番地Label
        '
        番地Label.AutoSize = True
        番地Label.Location = New System.Drawing.Point(306, 334)
        番地Label.Name = "番地Label"
        番地Label.TabIndex = 12
        番地Label.Text = "番地"
        '
        '占有面積Label
        '
        占有面積Label.AutoSize = True
        占有面積Label.Location = New System.Drawing.Point(606, 334)
        占有面積Label.Name = "占有面積Label"
        占有面積Label.TabIndex = 13
        占有面積Label.Text = "占有面積"
        '
        '建築年Label
        '
        建築年Label.AutoSize = True
        建築年Label.Location = New System.Drawing.Point(906, 334)
        建築年Label.Name = "建築年Label"
        建築年Label.TabIndex = 14
        建築年Label.Text = "建築年"
        '
        '摘要Label
        '
        摘要Label.AutoSize = True
        摘要Label.Location = New System.Drawing.Point(6, 362)
        摘要Label.Name = "摘要Label"
        摘要Label.TabIndex = 15
        摘要Label.Text = "摘要"
        '
        '賃料Label
        '
        賃料Label.AutoSize = True
        賃料Label.Location = New System.Drawing.Point(306, 362)
        賃料Label.Name = "賃料Label"
        賃料Label.TabIndex = 16
        賃料Label.Text = "賃料"
        '
        '共益費の金額Label
        '
        共益費の金額Label.AutoSize = True
        共益費の金額Label.Location = New System.Drawing.Point(606, 362)
        共益費の金額Label.Name = "共益費の金額Label"
        共益費の金額Label.TabIndex = 17
        共益費の金額Label.Text = "共益費の金額"
        '
        '礼金の金額Label
        '
        礼金の金額Label.AutoSize = True
        礼金の金額Label.Location = New System.Drawing.Point(906, 362)
        礼金の金額Label.Name = "礼金の金額Label"
        礼金の金額Label.TabIndex = 18
        礼金の金額Label.Text = "礼金の金額"
        '
        '敷金の金額Label
        '
        敷金の金額Label.AutoSize = True
        敷金の金額Label.Location = New System.Drawing.Point(6, 390)
        敷金の金額Label.Name = "敷金の金額Label"
        敷金の金額Label.TabIndex = 19
        敷金の金額Label.Text = "敷金の金額"
        '
        '更新料の金額Label
        '
        更新料の金額Label.AutoSize = True
        更新料の金額Label.Location = New System.Drawing.Point(306, 390)
        更新料の金額Label.Name = "更新料の金額Label"
        更新料の金額Label.TabIndex = 20
        更新料の金額Label.Text = "更新料の金額"
        '
        'その他の金額Label
        '
        その他の金額Label.AutoSize = True
        その他の金額Label.Location = New System.Drawing.Point(606, 390)
        その他の金額Label.Name = "その他の金額Label"
        その他の金額Label.TabIndex = 21
        その他の金額Label.Text = "その他の金額"
        '
        '駐車場の金額Label
        '
        駐車場の金額Label.AutoSize = True
        駐車場の金額Label.Location = New System.Drawing.Point(6, 418)
        駐車場の金額Label.Name = "駐車場の金額Label"
        駐車場の金額Label.TabIndex = 22
        駐車場の金額Label.Text = "駐車場の金額"
        '
        '入居可能年月日Label
        '
        入居可能年月日Label.AutoSize = True
        入居可能年月日Label.Location = New System.Drawing.Point(306, 418)
        入居可能年月日Label.Name = "入居可能年月日Label"
        入居可能年月日Label.TabIndex = 23
        入居可能年月日Label.Text = "入居可能年月日"
        '
        '画像パス１２Label
        '
        画像パス１２Label.AutoSize = True
        画像パス１２Label.Location = New System.Drawing.Point(606, 418)
        画像パス１２Label.Name = "画像パス１２Label"
        画像パス１２Label.TabIndex = 24
        画像パス１２Label.Text = "画像パス１２"
        '
        '車種Label
        '
        車種Label.AutoSize = True
        車種Label.Location = New System.Drawing.Point(906, 418)
        車種Label.Name = "車種Label"
        車種Label.TabIndex = 25
        車種Label.Text = "車種"
        '
        '車両ナンバーLabel
        '
        車両ナンバーLabel.AutoSize = True
        車両ナンバーLabel.Location = New System.Drawing.Point(6, 446)
        車両ナンバーLabel.Name = "車両ナンバーLabel"
        車両ナンバーLabel.TabIndex = 26
        車両ナンバーLabel.Text = "車両ナンバー"
        '
        '指定場所Label
        '
        指定場所Label.AutoSize = True
        指定場所Label.Location = New System.Drawing.Point(306, 446)
        指定場所Label.Name = "指定場所Label"
        指定場所Label.TabIndex = 27
        指定場所Label.Text = "指定場所"
        '
        'グループ名Label2
        '
        グループ名Label2.AutoSize = True
        グループ名Label2.Location = New System.Drawing.Point(606, 446)
        グループ名Label2.Name = "グループ名Label2"
        グループ名Label2.TabIndex = 28
        グループ名Label2.Text = "グループ名"
        '
        'グループコードLabel
        '
        グループコードLabel.AutoSize = True
        グループコードLabel.Location = New System.Drawing.Point(906, 446)
        グループコードLabel.Name = "グループコードLabel"
        グループコードLabel.TabIndex = 29
        グループコードLabel.Text = "グループコード"
        '
        '借主コードLabel
        '
        借主コードLabel.AutoSize = True
        借主コードLabel.Location = New System.Drawing.Point(364, 475)
        借主コードLabel.Name = "借主コードLabel"
        借主コードLabel.TabIndex = 30
        借主コードLabel.Text = "借主コード"
        '
        '種類Label
        '
        種類Label.AutoSize = True
        種類Label.Location = New System.Drawing.Point(664, 475)
        種類Label.Name = "種類Label"
        種類Label.TabIndex = 31
        種類Label.Text = "種類"
        '
        '集合種類Label
        '
        集合種類Label.AutoSize = True
        集合種類Label.Location = New System.Drawing.Point(6, 509)
        集合種類Label.Name = "集合種類Label"
        集合種類Label.TabIndex = 32
        集合種類Label.Text = "集合種類"
        '
        '住居種類Label
        '
        住居種類Label.AutoSize = True
        住居種類Label.Location = New System.Drawing.Point(306, 509)
        住居種類Label.Name = "住居種類Label"
        住居種類Label.TabIndex = 33
        住居種類Label.Text = "住居種類"
        '
        '階建てLabel
        '
        階建てLabel.AutoSize = True
        階建てLabel.Location = New System.Drawing.Point(782, 509)
        階建てLabel.Name = "階建てLabel"
        階建てLabel.TabIndex = 34
        階建てLabel.Text = "階建て"
        '
        '方角Label
        '
        方角Label.AutoSize = True
        方角Label.Location = New System.Drawing.Point(6, 538)
        方角Label.Name = "方角Label"
        方角Label.TabIndex = 35
        方角Label.Text = "方角"
        '
        '駐車場屋根の有無Label
        '
        駐車場屋根の有無Label.AutoSize = True
        駐車場屋根の有無Label.Location = New System.Drawing.Point(306, 538)
        駐車場屋根の有無Label.Name = "駐車場屋根の有無Label"
        駐車場屋根の有無Label.TabIndex = 36
        駐車場屋根の有無Label.Text = "駐車場屋根の有無"
        '
        '駐車場床状態Label
        '
        駐車場床状態Label.AutoSize = True
        駐車場床状態Label.Location = New System.Drawing.Point(606, 538)
        駐車場床状態Label.Name = "駐車場床状態Label"
        駐車場床状態Label.TabIndex = 37
        駐車場床状態Label.Text = "駐車場床状態"
        '
        '法人個人Label
        '
        法人個人Label.AutoSize = True
        法人個人Label.Location = New System.Drawing.Point(906, 538)
        法人個人Label.Name = "法人個人Label"
        法人個人Label.TabIndex = 38
        法人個人Label.Text = "法人個人"
        '
        '徒歩所要時間Label
        '
        徒歩所要時間Label.AutoSize = True
        徒歩所要時間Label.Location = New System.Drawing.Point(906, 567)
        徒歩所要時間Label.Name = "徒歩所要時間Label"
        徒歩所要時間Label.TabIndex = 39
        徒歩所要時間Label.Text = "徒歩所要時間"
        '
        'バス所要時間Label
        '
        バス所要時間Label.AutoSize = True
        バス所要時間Label.Location = New System.Drawing.Point(6, 596)
        バス所要時間Label.Name = "バス所要時間Label"
        バス所要時間Label.TabIndex = 40
        バス所要時間Label.Text = "バス所要時間"
        '
        '鉄道コードLabel
        '
        鉄道コードLabel.AutoSize = True
        鉄道コードLabel.Location = New System.Drawing.Point(306, 596)
        鉄道コードLabel.Name = "鉄道コードLabel"
        鉄道コードLabel.TabIndex = 41
        鉄道コードLabel.Text = "鉄道コード"
        '
        '駅コードLabel
        '
        駅コードLabel.AutoSize = True
        駅コードLabel.Location = New System.Drawing.Point(606, 596)
        駅コードLabel.Name = "駅コードLabel"
        駅コードLabel.TabIndex = 42
        駅コードLabel.Text = "駅コード"
        '
        '構造コードLabel
        '
        構造コードLabel.AutoSize = True
        構造コードLabel.Location = New System.Drawing.Point(906, 596)
        構造コードLabel.Name = "構造コードLabel"
        構造コードLabel.TabIndex = 43
        構造コードLabel.Text = "構造コード"
        '
        '間取りコードLabel
        '
        間取りコードLabel.AutoSize = True
        間取りコードLabel.Location = New System.Drawing.Point(6, 625)
        間取りコードLabel.Name = "間取りコードLabel"
        間取りコードLabel.TabIndex = 44
        間取りコードLabel.Text = "間取りコード"
        '
        '市区町村コードLabel
        '
        市区町村コードLabel.AutoSize = True
        市区町村コードLabel.Location = New System.Drawing.Point(306, 625)
        市区町村コードLabel.Name = "市区町村コードLabel"
        市区町村コードLabel.TabIndex = 45
        市区町村コードLabel.Text = "市区町村コード"
        '
        '都道府県コードLabel
        '
        都道府県コードLabel.AutoSize = True
        都道府県コードLabel.Location = New System.Drawing.Point(606, 625)
        都道府県コードLabel.Name = "都道府県コードLabel"
        都道府県コードLabel.TabIndex = 46
        都道府県コードLabel.Text = "都道府県コード"
        '
        '保証人コードLabel
        '
        保証人コードLabel.AutoSize = True
        保証人コードLabel.Location = New System.Drawing.Point(906, 625)
        保証人コードLabel.Name = "保証人コードLabel"
        保証人コードLabel.TabIndex = 47
        保証人コードLabel.Text = "保証人コード"
        '
        '入居者コードLabel
        '
        入居者コードLabel.AutoSize = True
        入居者コードLabel.Location = New System.Drawing.Point(6, 654)
        入居者コードLabel.Name = "入居者コードLabel"
        入居者コードLabel.TabIndex = 48
        入居者コードLabel.Text = "入居者コード"
        '
        '担当者コードLabel
        '
        担当者コードLabel.AutoSize = True
        担当者コードLabel.Location = New System.Drawing.Point(306, 654)
        担当者コードLabel.Name = "担当者コードLabel"
        担当者コードLabel.TabIndex = 49
        担当者コードLabel.Text = "担当者コード"
        '
        '貸主コードLabel
        '
        貸主コードLabel.AutoSize = True
        貸主コードLabel.Location = New System.Drawing.Point(606, 654)
        貸主コードLabel.Name = "貸主コードLabel"
        貸主コードLabel.TabIndex = 50
        貸主コードLabel.Text = "貸主コード"
        '
        '物件コードLabel
        '
        物件コードLabel.AutoSize = True
        物件コードLabel.Location = New System.Drawing.Point(906, 654)
        物件コードLabel.Name = "物件コードLabel"
        物件コードLabel.TabIndex = 51
        物件コードLabel.Text = "物件コード"
        '
        '入居有無Label
        '
        入居有無Label.AutoSize = True
        入居有無Label.Location = New System.Drawing.Point(606, 841)
        入居有無Label.Name = "入居有無Label"
        入居有無Label.TabIndex = 52
        入居有無Label.Text = "入居有無"
        '
        '画像パス１Label
        '
        画像パス１Label.AutoSize = True
        画像パス１Label.Location = New System.Drawing.Point(358, 381)
        画像パス１Label.Name = "画像パス１Label"
        画像パス１Label.TabIndex = 53
        画像パス１Label.Text = "画像パス１"
        '
        '画像パス２Label
        '
        画像パス２Label.AutoSize = True
        画像パス２Label.Location = New System.Drawing.Point(658, 381)
        画像パス２Label.Name = "画像パス２Label"
        画像パス２Label.TabIndex = 54
        画像パス２Label.Text = "画像パス２"
        '
        '画像パス３Label
        '
        画像パス３Label.AutoSize = True
        画像パス３Label.Location = New System.Drawing.Point(6, 409)
        画像パス３Label.Name = "画像パス３Label"
        画像パス３Label.TabIndex = 55
        画像パス３Label.Text = "画像パス３"
        '
        '画像パス４Label
        '
        画像パス４Label.AutoSize = True
        画像パス４Label.Location = New System.Drawing.Point(306, 409)
        画像パス４Label.Name = "画像パス４Label"
        画像パス４Label.TabIndex = 56
        画像パス４Label.Text = "画像パス４"
        '
        '画像パス５Label
        '
        画像パス５Label.AutoSize = True
        画像パス５Label.Location = New System.Drawing.Point(606, 409)
        画像パス５Label.Name = "画像パス５Label"
        画像パス５Label.TabIndex = 57
        画像パス５Label.Text = "画像パス５"
        '
        '画像パス６Label
        '
        画像パス６Label.AutoSize = True
        画像パス６Label.Location = New System.Drawing.Point(906, 409)
        画像パス６Label.Name = "画像パス６Label"
        画像パス６Label.TabIndex = 58
        画像パス６Label.Text = "画像パス６"
        '
        '画像パス７Label
        '
        画像パス７Label.AutoSize = True
        画像パス７Label.Location = New System.Drawing.Point(6, 437)
        画像パス７Label.Name = "画像パス７Label"
        画像パス７Label.TabIndex = 59
        画像パス７Label.Text = "画像パス７"
        '
        '画像パス８Label
        '
        画像パス８Label.AutoSize = True
        画像パス８Label.Location = New System.Drawing.Point(306, 437)
        画像パス８Label.Name = "画像パス８Label"
        画像パス８Label.TabIndex = 60
        画像パス８Label.Text = "画像パス８"
        '
        '画像パス９Label
        '
        画像パス９Label.AutoSize = True
        画像パス９Label.Location = New System.Drawing.Point(6, 195)
        画像パス９Label.Name = "画像パス９Label"
        画像パス９Label.TabIndex = 61
        画像パス９Label.Text = "画像パス９"
        '
        '画像パス１０Label
        '
        画像パス１０Label.AutoSize = True
        画像パス１０Label.Location = New System.Drawing.Point(306, 195)
        画像パス１０Label.Name = "画像パス１０Label"
        画像パス１０Label.TabIndex = 62
        画像パス１０Label.Text = "画像パス１０"
        '
        '画像パス１１Label
        '
        画像パス１１Label.AutoSize = True
        画像パス１１Label.Location = New System.Drawing.Point(132, 9)
        画像パス１１Label.Name = "画像パス１１Label"
        画像パス１１Label.TabIndex = 63
        画像パス１１Label.Text = "画像パス１１"
        '
        '支払口座名義Label
        '
        支払口座名義Label.AutoSize = True
        支払口座名義Label.Location = New System.Drawing.Point(6, 9)
        支払口座名義Label.Name = "支払口座名義Label"
        支払口座名義Label.TabIndex = 64
        支払口座名義Label.Text = "支払口座名義"
        '
        '支払口座名義フリガナLabel
        '
        支払口座名義フリガナLabel.AutoSize = True
        支払口座名義フリガナLabel.Location = New System.Drawing.Point(306, 9)
        支払口座名義フリガナLabel.Name = "支払口座名義フリガナLabel"
        支払口座名義フリガナLabel.TabIndex = 65
        支払口座名義フリガナLabel.Text = "支払口座名義フリガナ"
        '
        '自Label
        '
        自Label.AutoSize = True
        自Label.Location = New System.Drawing.Point(606, 9)
        自Label.Name = "自Label"
        自Label.TabIndex = 66
        自Label.Text = "自"
        '
        '至Label
        '
        至Label.AutoSize = True
        至Label.Location = New System.Drawing.Point(906, 9)
        至Label.Name = "至Label"
        至Label.TabIndex = 67
        至Label.Text = "至"
        '
        '入居年月日Label
        '
        入居年月日Label.AutoSize = True
        入居年月日Label.Location = New System.Drawing.Point(6, 37)
        入居年月日Label.Name = "入居年月日Label"
        入居年月日Label.TabIndex = 68
        入居年月日Label.Text = "入居年月日"
        '
        '更新年月日Label
        '
        更新年月日Label.AutoSize = True
        更新年月日Label.Location = New System.Drawing.Point(306, 37)
        更新年月日Label.Name = "更新年月日Label"
        更新年月日Label.TabIndex = 69
        更新年月日Label.Text = "更新年月日"
        '
        '退去年月日Label
        '
        退去年月日Label.AutoSize = True
        退去年月日Label.Location = New System.Drawing.Point(606, 37)
        退去年月日Label.Name = "退去年月日Label"
        退去年月日Label.TabIndex = 70
        退去年月日Label.Text = "退去年月日"
        '
        '住居表示上の所在地Label
        '
        住居表示上の所在地Label.AutoSize = True
        住居表示上の所在地Label.Location = New System.Drawing.Point(358, 65)
        住居表示上の所在地Label.Name = "住居表示上の所在地Label"
        住居表示上の所在地Label.TabIndex = 71
        住居表示上の所在地Label.Text = "住居表示上の所在地"
        '
        '号室Label
        '
        号室Label.AutoSize = True
        号室Label.Location = New System.Drawing.Point(658, 65)
        号室Label.Name = "号室Label"
        号室Label.TabIndex = 72
        号室Label.Text = "号室"
        '
        '登記簿上の所在地Label
        '
        登記簿上の所在地Label.AutoSize = True
        登記簿上の所在地Label.Location = New System.Drawing.Point(6, 93)
        登記簿上の所在地Label.Name = "登記簿上の所在地Label"
        登記簿上の所在地Label.TabIndex = 73
        登記簿上の所在地Label.Text = "登記簿上の所在地"
        '
        '登記簿上の所有者氏名Label
        '
        登記簿上の所有者氏名Label.AutoSize = True
        登記簿上の所有者氏名Label.Location = New System.Drawing.Point(306, 93)
        登記簿上の所有者氏名Label.Name = "登記簿上の所有者氏名Label"
        登記簿上の所有者氏名Label.TabIndex = 74
        登記簿上の所有者氏名Label.Text = "登記簿上の所有者氏名"
        '
        '貸主との関係Label
        '
        貸主との関係Label.AutoSize = True
        貸主との関係Label.Location = New System.Drawing.Point(606, 93)
        貸主との関係Label.Name = "貸主との関係Label"
        貸主との関係Label.TabIndex = 75
        貸主との関係Label.Text = "貸主との関係"
        '
        '登記簿上の所有者住所Label
        '
        登記簿上の所有者住所Label.AutoSize = True
        登記簿上の所有者住所Label.Location = New System.Drawing.Point(906, 93)
        登記簿上の所有者住所Label.Name = "登記簿上の所有者住所Label"
        登記簿上の所有者住所Label.TabIndex = 76
        登記簿上の所有者住所Label.Text = "登記簿上の所有者住所"
        '
        '宅地建物取引業保証協会の名称及び所在地Label
        '
        宅地建物取引業保証協会の名称及び所在地Label.AutoSize = True
        宅地建物取引業保証協会の名称及び所在地Label.Location = New System.Drawing.Point(6, 121)
        宅地建物取引業保証協会の名称及び所在地Label.Name = "宅地建物取引業保証協会の名称及び所在地Label"
        宅地建物取引業保証協会の名称及び所在地Label.TabIndex = 77
        宅地建物取引業保証協会の名称及び所在地Label.Text = "宅地建物取引業保証協会の名称及び所在地"
        '
        '所属地方本部の名前及び所在地Label
        '
        所属地方本部の名前及び所在地Label.AutoSize = True
        所属地方本部の名前及び所在地Label.Location = New System.Drawing.Point(306, 121)
        所属地方本部の名前及び所在地Label.Name = "所属地方本部の名前及び所在地Label"
        所属地方本部の名前及び所在地Label.TabIndex = 78
        所属地方本部の名前及び所在地Label.Text = "所属地方本部の名前及び所在地"
        '
        '弁済業務保証金の供託所及び所在地Label
        '
        弁済業務保証金の供託所及び所在地Label.AutoSize = True
        弁済業務保証金の供託所及び所在地Label.Location = New System.Drawing.Point(606, 121)
        弁済業務保証金の供託所及び所在地Label.Name = "弁済業務保証金の供託所及び所在地Label"
        弁済業務保証金の供託所及び所在地Label.TabIndex = 79
        弁済業務保証金の供託所及び所在地Label.Text = "弁済業務保証金の供託所及び所在地"
        '
        '特約事項Label
        '
        特約事項Label.AutoSize = True
        特約事項Label.Location = New System.Drawing.Point(906, 121)
        特約事項Label.Name = "特約事項Label"
        特約事項Label.TabIndex = 80
        特約事項Label.Text = "特約事項"
        '
        '入居時費用２Label
        '
        入居時費用２Label.AutoSize = True
        入居時費用２Label.Location = New System.Drawing.Point(302, 149)
        入居時費用２Label.Name = "入居時費用２Label"
        入居時費用２Label.TabIndex = 81
        入居時費用２Label.Text = "入居時費用２"
        '
        '入居時費用３Label
        '
        入居時費用３Label.AutoSize = True
        入居時費用３Label.Location = New System.Drawing.Point(602, 149)
        入居時費用３Label.Name = "入居時費用３Label"
        入居時費用３Label.TabIndex = 82
        入居時費用３Label.Text = "入居時費用３"
        '
        '入居時費用４Label
        '
        入居時費用４Label.AutoSize = True
        入居時費用４Label.Location = New System.Drawing.Point(902, 149)
        入居時費用４Label.Name = "入居時費用４Label"
        入居時費用４Label.TabIndex = 83
        入居時費用４Label.Text = "入居時費用４"
        '
        '退去時費用１Label
        '
        退去時費用１Label.AutoSize = True
        退去時費用１Label.Location = New System.Drawing.Point(6, 215)
        退去時費用１Label.Name = "退去時費用１Label"
        退去時費用１Label.TabIndex = 84
        退去時費用１Label.Text = "退去時費用１"
        '
        '退去時費用２Label
        '
        退去時費用２Label.AutoSize = True
        退去時費用２Label.Location = New System.Drawing.Point(306, 215)
        退去時費用２Label.Name = "退去時費用２Label"
        退去時費用２Label.TabIndex = 85
        退去時費用２Label.Text = "退去時費用２"
        '
        '退去時費用３Label
        '
        退去時費用３Label.AutoSize = True
        退去時費用３Label.Location = New System.Drawing.Point(606, 215)
        退去時費用３Label.Name = "退去時費用３Label"
        退去時費用３Label.TabIndex = 86
        退去時費用３Label.Text = "退去時費用３"
        '
        '退去時費用４Label
        '
        退去時費用４Label.AutoSize = True
        退去時費用４Label.Location = New System.Drawing.Point(906, 215)
        退去時費用４Label.Name = "退去時費用４Label"
        退去時費用４Label.TabIndex = 87
        退去時費用４Label.Text = "退去時費用４"
        '
        '入居時費用１Label
        '
        入居時費用１Label.AutoSize = True
        入居時費用１Label.Location = New System.Drawing.Point(6, 244)
        入居時費用１Label.Name = "入居時費用１Label"
        入居時費用１Label.TabIndex = 88
        入居時費用１Label.Text = "入居時費用１"
        '
        '支払口座番号Label
        '
        支払口座番号Label.AutoSize = True
        支払口座番号Label.Location = New System.Drawing.Point(606, 301)
        支払口座番号Label.Name = "支払口座番号Label"
        支払口座番号Label.TabIndex = 89
        支払口座番号Label.Text = "支払口座番号"
        '
        '支払口座種別Label
        '
        支払口座種別Label.AutoSize = True
        支払口座種別Label.Location = New System.Drawing.Point(906, 301)
        支払口座種別Label.Name = "支払口座種別Label"
        支払口座種別Label.TabIndex = 90
        支払口座種別Label.Text = "支払口座種別"
        '
        '支払銀行支店名Label
        '
        支払銀行支店名Label.AutoSize = True
        支払銀行支店名Label.Location = New System.Drawing.Point(358, 330)
        支払銀行支店名Label.Name = "支払銀行支店名Label"
        支払銀行支店名Label.TabIndex = 91
        支払銀行支店名Label.Text = "支払銀行支店名"
        '
        '支払銀行名Label
        '
        支払銀行名Label.AutoSize = True
        支払銀行名Label.Location = New System.Drawing.Point(658, 330)
        支払銀行名Label.Name = "支払銀行名Label"
        支払銀行名Label.TabIndex = 92
        支払銀行名Label.Text = "支払銀行名"
        '
        '前当翌Label
        '
        前当翌Label.AutoSize = True
        前当翌Label.Location = New System.Drawing.Point(306, 359)
        前当翌Label.Name = "前当翌Label"
        前当翌Label.TabIndex = 93
        前当翌Label.Text = "前当翌"
        '
        '支払日Label
        '
        支払日Label.AutoSize = True
        支払日Label.Location = New System.Drawing.Point(606, 359)
        支払日Label.Name = "支払日Label"
        支払日Label.TabIndex = 94
        支払日Label.Text = "支払日"
        '
        '持参振込別Label
        '
        持参振込別Label.AutoSize = True
        持参振込別Label.Location = New System.Drawing.Point(906, 359)
        持参振込別Label.Name = "持参振込別Label"
        持参振込別Label.TabIndex = 95
        持参振込別Label.Text = "持参振込別"
        '
        '通常の入金者Label
        '
        通常の入金者Label.AutoSize = True
        通常の入金者Label.Location = New System.Drawing.Point(6, 388)
        通常の入金者Label.Name = "通常の入金者Label"
        通常の入金者Label.TabIndex = 96
        通常の入金者Label.Text = "通常の入金者"
        '
        '管理の委託先電話番号Label
        '
        管理の委託先電話番号Label.AutoSize = True
        管理の委託先電話番号Label.Location = New System.Drawing.Point(602, 388)
        管理の委託先電話番号Label.Name = "管理の委託先電話番号Label"
        管理の委託先電話番号Label.TabIndex = 97
        管理の委託先電話番号Label.Text = "管理の委託先電話番号"
        '
        '管理の委託先Label
        '
        管理の委託先Label.AutoSize = True
        管理の委託先Label.Location = New System.Drawing.Point(902, 388)
        管理の委託先Label.Name = "管理の委託先Label"
        管理の委託先Label.TabIndex = 98
        管理の委託先Label.Text = "管理の委託先"
        '
        '管理の委託先郵便番号Label
        '
        管理の委託先郵便番号Label.AutoSize = True
        管理の委託先郵便番号Label.Location = New System.Drawing.Point(6, 454)
        管理の委託先郵便番号Label.Name = "管理の委託先郵便番号Label"
        管理の委託先郵便番号Label.TabIndex = 99
        管理の委託先郵便番号Label.Text = "管理の委託先郵便番号"
        '
        '管理の委託先住所１Label
        '
        管理の委託先住所１Label.AutoSize = True
        管理の委託先住所１Label.Location = New System.Drawing.Point(306, 454)
        管理の委託先住所１Label.Name = "管理の委託先住所１Label"
        管理の委託先住所１Label.TabIndex = 100
        管理の委託先住所１Label.Text = "管理の委託先住所１"
        '
        '管理の委託先住所２Label
        '
        管理の委託先住所２Label.AutoSize = True
        管理の委託先住所２Label.Location = New System.Drawing.Point(606, 454)
        管理の委託先住所２Label.Name = "管理の委託先住所２Label"
        管理の委託先住所２Label.TabIndex = 101
        管理の委託先住所２Label.Text = "管理の委託先住所２"
        '
        '全国賃貸不動産管理業協会会員番号Label
        '
        全国賃貸不動産管理業協会会員番号Label.AutoSize = True
        全国賃貸不動産管理業協会会員番号Label.Location = New System.Drawing.Point(906, 454)
        全国賃貸不動産管理業協会会員番号Label.Name = "全国賃貸不動産管理業協会会員番号Label"
        全国賃貸不動産管理業協会会員番号Label.TabIndex = 102
        全国賃貸不動産管理業協会会員番号Label.Text = "全国賃貸不動産管理業協会会員番号"
        '
        '管理の委託先担当者氏名Label
        '
        管理の委託先担当者氏名Label.AutoSize = True
        管理の委託先担当者氏名Label.Location = New System.Drawing.Point(6, 483)
        管理の委託先担当者氏名Label.Name = "管理の委託先担当者氏名Label"
        管理の委託先担当者氏名Label.TabIndex = 103
        管理の委託先担当者氏名Label.Text = "管理の委託先担当者氏名"
        '
        '賃貸住宅管理業者登録番号Label
        '
        賃貸住宅管理業者登録番号Label.AutoSize = True
        賃貸住宅管理業者登録番号Label.Location = New System.Drawing.Point(306, 483)
        賃貸住宅管理業者登録番号Label.Name = "賃貸住宅管理業者登録番号Label"
        賃貸住宅管理業者登録番号Label.TabIndex = 104
        賃貸住宅管理業者登録番号Label.Text = "賃貸住宅管理業者登録番号"
        '
        '賃貸不動産管理士賃貸不動産経営管理士Label
        '
        賃貸不動産管理士賃貸不動産経営管理士Label.AutoSize = True
        賃貸不動産管理士賃貸不動産経営管理士Label.Location = New System.Drawing.Point(606, 483)
        賃貸不動産管理士賃貸不動産経営管理士Label.Name = "賃貸不動産管理士賃貸不動産経営管理士Label"
        賃貸不動産管理士賃貸不動産経営管理士Label.TabIndex = 105
        賃貸不動産管理士賃貸不動産経営管理士Label.Text = "賃貸不動産管理士賃貸不動産経営管理士"
        '
        '保険者Label
        '
        保険者Label.AutoSize = True
        保険者Label.Location = New System.Drawing.Point(6, 549)
        保険者Label.Name = "保険者Label"
        保険者Label.TabIndex = 106
        保険者Label.Text = "保険者"
        '
        '火災保険の金額Label
        '
        火災保険の金額Label.AutoSize = True
        火災保険の金額Label.Location = New System.Drawing.Point(306, 549)
        火災保険の金額Label.Name = "火災保険の金額Label"
        火災保険の金額Label.TabIndex = 107
        火災保険の金額Label.Text = "火災保険の金額"
        '
        '契約内容Label
        '
        契約内容Label.AutoSize = True
        契約内容Label.Location = New System.Drawing.Point(606, 549)
        契約内容Label.Name = "契約内容Label"
        契約内容Label.TabIndex = 108
        契約内容Label.Text = "契約内容"
        '
        '住居表示上の所在地Label35
        '
        住居表示上の所在地Label35.AutoSize = True
        住居表示上の所在地Label35.Location = New System.Drawing.Point(6, 578)
        住居表示上の所在地Label35.Name = "住居表示上の所在地Label35"
        住居表示上の所在地Label35.TabIndex = 109
        住居表示上の所在地Label35.Text = "住居表示上の所在地"
        '
        '建物の形状および構造Label
        '
        建物の形状および構造Label.AutoSize = True
        建物の形状および構造Label.Location = New System.Drawing.Point(302, 9)
        建物の形状および構造Label.Name = "建物の形状および構造Label"
        建物の形状および構造Label.TabIndex = 110
        建物の形状および構造Label.Text = "建物の形状および構造"
        '
        '主要構造部内外装の仕上げLabel
        '
        主要構造部内外装の仕上げLabel.AutoSize = True
        主要構造部内外装の仕上げLabel.Location = New System.Drawing.Point(602, 9)
        主要構造部内外装の仕上げLabel.Name = "主要構造部内外装の仕上げLabel"
        主要構造部内外装の仕上げLabel.TabIndex = 111
        主要構造部内外装の仕上げLabel.Text = "主要構造部内外装の仕上げ"
        '
        '設備の設置および構造Label
        '
        設備の設置および構造Label.AutoSize = True
        設備の設置および構造Label.Location = New System.Drawing.Point(902, 9)
        設備の設置および構造Label.Name = "設備の設置および構造Label"
        設備の設置および構造Label.TabIndex = 112
        設備の設置および構造Label.Text = "設備の設置および構造"
        '
        '設備備考Label
        '
        設備備考Label.AutoSize = True
        設備備考Label.Location = New System.Drawing.Point(6, 75)
        設備備考Label.Name = "設備備考Label"
        設備備考Label.TabIndex = 113
        設備備考Label.Text = "設備備考"
        '
        '飲用水整備予定Label
        '
        飲用水整備予定Label.AutoSize = True
        飲用水整備予定Label.Location = New System.Drawing.Point(602, 75)
        飲用水整備予定Label.Name = "飲用水整備予定Label"
        飲用水整備予定Label.TabIndex = 114
        飲用水整備予定Label.Text = "飲用水整備予定"
        '
        '電気整備予定Label
        '
        電気整備予定Label.AutoSize = True
        電気整備予定Label.Location = New System.Drawing.Point(902, 75)
        電気整備予定Label.Name = "電気整備予定Label"
        電気整備予定Label.TabIndex = 115
        電気整備予定Label.Text = "電気整備予定"
        '
        'ガス整備予定Label
        '
        ガス整備予定Label.AutoSize = True
        ガス整備予定Label.Location = New System.Drawing.Point(6, 141)
        ガス整備予定Label.Name = "ガス整備予定Label"
        ガス整備予定Label.TabIndex = 116
        ガス整備予定Label.Text = "ガス整備予定"
        '
        '排水整備予定Label
        '
        排水整備予定Label.AutoSize = True
        排水整備予定Label.Location = New System.Drawing.Point(306, 141)
        排水整備予定Label.Name = "排水整備予定Label"
        排水整備予定Label.TabIndex = 117
        排水整備予定Label.Text = "排水整備予定"
        '
        '飲用水２Label
        '
        飲用水２Label.AutoSize = True
        飲用水２Label.Location = New System.Drawing.Point(606, 141)
        飲用水２Label.Name = "飲用水２Label"
        飲用水２Label.TabIndex = 118
        飲用水２Label.Text = "飲用水２"
        '
        '浄化槽Label
        '
        浄化槽Label.AutoSize = True
        浄化槽Label.Location = New System.Drawing.Point(906, 141)
        浄化槽Label.Name = "浄化槽Label"
        浄化槽Label.TabIndex = 119
        浄化槽Label.Text = "浄化槽"
        '
        '排水Label
        '
        排水Label.AutoSize = True
        排水Label.Location = New System.Drawing.Point(6, 170)
        排水Label.Name = "排水Label"
        排水Label.TabIndex = 120
        排水Label.Text = "排水"
        '
        'ガスLabel
        '
        ガスLabel.AutoSize = True
        ガスLabel.Location = New System.Drawing.Point(306, 170)
        ガスLabel.Name = "ガスLabel"
        ガスLabel.TabIndex = 121
        ガスLabel.Text = "ガス"
        '
        '電力会社Label
        '
        電力会社Label.AutoSize = True
        電力会社Label.Location = New System.Drawing.Point(606, 170)
        電力会社Label.Name = "電力会社Label"
        電力会社Label.TabIndex = 122
        電力会社Label.Text = "電力会社"
        '
        '飲用水Label
        '
        飲用水Label.AutoSize = True
        飲用水Label.Location = New System.Drawing.Point(906, 170)
        飲用水Label.Name = "飲用水Label"
        飲用水Label.TabIndex = 123
        飲用水Label.Text = "飲用水"
        '
        '飲用水整備予定備考Label
        '
        飲用水整備予定備考Label.AutoSize = True
        飲用水整備予定備考Label.Location = New System.Drawing.Point(6, 199)
        飲用水整備予定備考Label.Name = "飲用水整備予定備考Label"
        飲用水整備予定備考Label.TabIndex = 124
        飲用水整備予定備考Label.Text = "飲用水整備予定備考"
        '
        '電気整備予定備考Label
        '
        電気整備予定備考Label.AutoSize = True
        電気整備予定備考Label.Location = New System.Drawing.Point(306, 199)
        電気整備予定備考Label.Name = "電気整備予定備考Label"
        電気整備予定備考Label.TabIndex = 125
        電気整備予定備考Label.Text = "電気整備予定備考"
        '
        'ガス整備予定備考Label
        '
        ガス整備予定備考Label.AutoSize = True
        ガス整備予定備考Label.Location = New System.Drawing.Point(606, 199)
        ガス整備予定備考Label.Name = "ガス整備予定備考Label"
        ガス整備予定備考Label.TabIndex = 126
        ガス整備予定備考Label.Text = "ガス整備予定備考"
        '
        '排水整備予定備考Label
        '
        排水整備予定備考Label.AutoSize = True
        排水整備予定備考Label.Location = New System.Drawing.Point(906, 199)
        排水整備予定備考Label.Name = "排水整備予定備考Label"
        排水整備予定備考Label.TabIndex = 127
        排水整備予定備考Label.Text = "排水整備予定備考"
        '
        '制限の概要Label
        '
        制限の概要Label.AutoSize = True
        制限の概要Label.Location = New System.Drawing.Point(6, 293)
        制限の概要Label.Name = "制限の概要Label"
        制限の概要Label.TabIndex = 128
        制限の概要Label.Text = "制限の概要"
        '
        'アスベスト石綿使用調査の記録の有無Label
        '
        アスベスト石綿使用調査の記録の有無Label.AutoSize = True
        アスベスト石綿使用調査の記録の有無Label.Location = New System.Drawing.Point(306, 293)
        アスベスト石綿使用調査の記録の有無Label.Name = "アスベスト石綿使用調査の記録の有無Label"
        アスベスト石綿使用調査の記録の有無Label.TabIndex = 129
        アスベスト石綿使用調査の記録の有無Label.Text = "アスベスト石綿使用調査の記録の有無"
        '
        '当該建物の存する区域Label
        '
        当該建物の存する区域Label.AutoSize = True
        当該建物の存する区域Label.Location = New System.Drawing.Point(606, 293)
        当該建物の存する区域Label.Name = "当該建物の存する区域Label"
        当該建物の存する区域Label.TabIndex = 130
        当該建物の存する区域Label.Text = "当該建物の存する区域"
        '
        '耐震診断の有無Label
        '
        耐震診断の有無Label.AutoSize = True
        耐震診断の有無Label.Location = New System.Drawing.Point(906, 293)
        耐震診断の有無Label.Name = "耐震診断の有無Label"
        耐震診断の有無Label.TabIndex = 131
        耐震診断の有無Label.Text = "耐震診断の有無"
        '
        '金銭貸借のあっせんの有無Label
        '
        金銭貸借のあっせんの有無Label.AutoSize = True
        金銭貸借のあっせんの有無Label.Location = New System.Drawing.Point(6, 322)
        金銭貸借のあっせんの有無Label.Name = "金銭貸借のあっせんの有無Label"
        金銭貸借のあっせんの有無Label.TabIndex = 132
        金銭貸借のあっせんの有無Label.Text = "金銭貸借のあっせんの有無"
        '
        '保全措置を講ずるかどうかLabel
        '
        保全措置を講ずるかどうかLabel.AutoSize = True
        保全措置を講ずるかどうかLabel.Location = New System.Drawing.Point(306, 322)
        保全措置を講ずるかどうかLabel.Name = "保全措置を講ずるかどうかLabel"
        保全措置を講ずるかどうかLabel.TabIndex = 133
        保全措置を講ずるかどうかLabel.Text = "保全措置を講ずるかどうか"
        '
        '所有権以外の権利乙区Label
        '
        所有権以外の権利乙区Label.AutoSize = True
        所有権以外の権利乙区Label.Location = New System.Drawing.Point(606, 322)
        所有権以外の権利乙区Label.Name = "所有権以外の権利乙区Label"
        所有権以外の権利乙区Label.TabIndex = 134
        所有権以外の権利乙区Label.Text = "所有権以外の権利乙区"
        '
        '所有権にかかる権利に関する事項甲区Label
        '
        所有権にかかる権利に関する事項甲区Label.AutoSize = True
        所有権にかかる権利に関する事項甲区Label.Location = New System.Drawing.Point(906, 322)
        所有権にかかる権利に関する事項甲区Label.Name = "所有権にかかる権利に関する事項甲区Label"
        所有権にかかる権利に関する事項甲区Label.TabIndex = 135
        所有権にかかる権利に関する事項甲区Label.Text = "所有権にかかる権利に関する事項甲区"
        '
        'ピアノ楽器等の演奏Label
        '
        ピアノ楽器等の演奏Label.AutoSize = True
        ピアノ楽器等の演奏Label.Location = New System.Drawing.Point(752, 407)
        ピアノ楽器等の演奏Label.Name = "ピアノ楽器等の演奏Label"
        ピアノ楽器等の演奏Label.TabIndex = 136
        ピアノ楽器等の演奏Label.Text = "ピアノ楽器等の演奏"
        '
        'ペットの飼育Label
        '
        ペットの飼育Label.AutoSize = True
        ペットの飼育Label.Location = New System.Drawing.Point(6, 473)
        ペットの飼育Label.Name = "ペットの飼育Label"
        ペットの飼育Label.TabIndex = 137
        ペットの飼育Label.Text = "ペットの飼育"
        '
        '制限その他Label
        '
        制限その他Label.AutoSize = True
        制限その他Label.Location = New System.Drawing.Point(306, 473)
        制限その他Label.Name = "制限その他Label"
        制限その他Label.TabIndex = 138
        制限その他Label.Text = "制限その他"
        '
        '用途制限Label
        '
        用途制限Label.AutoSize = True
        用途制限Label.Location = New System.Drawing.Point(782, 473)
        用途制限Label.Name = "用途制限Label"
        用途制限Label.TabIndex = 139
        用途制限Label.Text = "用途制限"
        '
        '利用制限Label
        '
        利用制限Label.AutoSize = True
        利用制限Label.Location = New System.Drawing.Point(6, 502)
        利用制限Label.Name = "利用制限Label"
        利用制限Label.TabIndex = 140
        利用制限Label.Text = "利用制限"
        '
        'ピアノ楽器等の演奏２Label
        '
        ピアノ楽器等の演奏２Label.AutoSize = True
        ピアノ楽器等の演奏２Label.Location = New System.Drawing.Point(602, 502)
        ピアノ楽器等の演奏２Label.Name = "ピアノ楽器等の演奏２Label"
        ピアノ楽器等の演奏２Label.TabIndex = 141
        ピアノ楽器等の演奏２Label.Text = "ピアノ楽器等の演奏２"
        '
        'ペットの飼育２Label
        '
        ペットの飼育２Label.AutoSize = True
        ペットの飼育２Label.Location = New System.Drawing.Point(902, 502)
        ペットの飼育２Label.Name = "ペットの飼育２Label"
        ペットの飼育２Label.TabIndex = 142
        ペットの飼育２Label.Text = "ペットの飼育２"
        '
        '用途制限２Label
        '
        用途制限２Label.AutoSize = True
        用途制限２Label.Location = New System.Drawing.Point(6, 568)
        用途制限２Label.Name = "用途制限２Label"
        用途制限２Label.TabIndex = 143
        用途制限２Label.Text = "用途制限２"
        '
        '制限その他２Label
        '
        制限その他２Label.AutoSize = True
        制限その他２Label.Location = New System.Drawing.Point(306, 568)
        制限その他２Label.Name = "制限その他２Label"
        制限その他２Label.TabIndex = 144
        制限その他２Label.Text = "制限その他２"
        '
        '利用制限２Label
        '
        利用制限２Label.AutoSize = True
        利用制限２Label.Location = New System.Drawing.Point(782, 568)
        利用制限２Label.Name = "利用制限２Label"
        利用制限２Label.TabIndex = 145
        利用制限２Label.Text = "利用制限２"
        '
        'その他備付家具テキストLabel
        '
        その他備付家具テキストLabel.AutoSize = True
        その他備付家具テキストLabel.Location = New System.Drawing.Point(606, 121)
        その他備付家具テキストLabel.Name = "その他備付家具テキストLabel"
        その他備付家具テキストLabel.TabIndex = 146
        その他備付家具テキストLabel.Text = "その他備付家具テキスト"
        '
        'その他給湯テキストLabel
        '
        その他給湯テキストLabel.AutoSize = True
        その他給湯テキストLabel.Location = New System.Drawing.Point(906, 177)
        その他給湯テキストLabel.Name = "その他給湯テキストLabel"
        その他給湯テキストLabel.TabIndex = 147
        その他給湯テキストLabel.Text = "その他給湯テキスト"
        '
        'トイレ３Label
        '
        トイレ３Label.AutoSize = True
        トイレ３Label.Location = New System.Drawing.Point(606, 379)
        トイレ３Label.Name = "トイレ３Label"
        トイレ３Label.TabIndex = 148
        トイレ３Label.Text = "トイレ３"
        '
        '共同仲介者電話番号Label
        '
        共同仲介者電話番号Label.AutoSize = True
        共同仲介者電話番号Label.Location = New System.Drawing.Point(830, 149)
        共同仲介者電話番号Label.Name = "共同仲介者電話番号Label"
        共同仲介者電話番号Label.TabIndex = 149
        共同仲介者電話番号Label.Text = "共同仲介者電話番号"
        '
        '共同仲介者代表者氏名Label
        '
        共同仲介者代表者氏名Label.AutoSize = True
        共同仲介者代表者氏名Label.Location = New System.Drawing.Point(6, 215)
        共同仲介者代表者氏名Label.Name = "共同仲介者代表者氏名Label"
        共同仲介者代表者氏名Label.TabIndex = 150
        共同仲介者代表者氏名Label.Text = "共同仲介者代表者氏名"
        '
        '共同仲介者商号Label
        '
        共同仲介者商号Label.AutoSize = True
        共同仲介者商号Label.Location = New System.Drawing.Point(306, 215)
        共同仲介者商号Label.Name = "共同仲介者商号Label"
        共同仲介者商号Label.TabIndex = 151
        共同仲介者商号Label.Text = "共同仲介者商号"
        '
        '共同仲介者宅建主任県省庁Label
        '
        共同仲介者宅建主任県省庁Label.AutoSize = True
        共同仲介者宅建主任県省庁Label.Location = New System.Drawing.Point(606, 215)
        共同仲介者宅建主任県省庁Label.Name = "共同仲介者宅建主任県省庁Label"
        共同仲介者宅建主任県省庁Label.TabIndex = 152
        共同仲介者宅建主任県省庁Label.Text = "共同仲介者宅建主任県省庁"
        '
        '共同仲介者宅建主任知事大臣Label
        '
        共同仲介者宅建主任知事大臣Label.AutoSize = True
        共同仲介者宅建主任知事大臣Label.Location = New System.Drawing.Point(906, 215)
        共同仲介者宅建主任知事大臣Label.Name = "共同仲介者宅建主任知事大臣Label"
        共同仲介者宅建主任知事大臣Label.TabIndex = 153
        共同仲介者宅建主任知事大臣Label.Text = "共同仲介者宅建主任知事大臣"
        '
        '共同仲介者知事大臣Label
        '
        共同仲介者知事大臣Label.AutoSize = True
        共同仲介者知事大臣Label.Location = New System.Drawing.Point(6, 244)
        共同仲介者知事大臣Label.Name = "共同仲介者知事大臣Label"
        共同仲介者知事大臣Label.TabIndex = 154
        共同仲介者知事大臣Label.Text = "共同仲介者知事大臣"
        '
        '共同仲介者県Label
        '
        共同仲介者県Label.AutoSize = True
        共同仲介者県Label.Location = New System.Drawing.Point(306, 244)
        共同仲介者県Label.Name = "共同仲介者県Label"
        共同仲介者県Label.TabIndex = 155
        共同仲介者県Label.Text = "共同仲介者県"
        '
        '共同仲介者免許回数Label
        '
        共同仲介者免許回数Label.AutoSize = True
        共同仲介者免許回数Label.Location = New System.Drawing.Point(606, 244)
        共同仲介者免許回数Label.Name = "共同仲介者免許回数Label"
        共同仲介者免許回数Label.TabIndex = 156
        共同仲介者免許回数Label.Text = "共同仲介者免許回数"
        '
        '共同仲介者免許番号Label
        '
        共同仲介者免許番号Label.AutoSize = True
        共同仲介者免許番号Label.Location = New System.Drawing.Point(906, 244)
        共同仲介者免許番号Label.Name = "共同仲介者免許番号Label"
        共同仲介者免許番号Label.TabIndex = 157
        共同仲介者免許番号Label.Text = "共同仲介者免許番号"
        '
        '共同仲介者免許年月日Label
        '
        共同仲介者免許年月日Label.AutoSize = True
        共同仲介者免許年月日Label.Location = New System.Drawing.Point(6, 273)
        共同仲介者免許年月日Label.Name = "共同仲介者免許年月日Label"
        共同仲介者免許年月日Label.TabIndex = 158
        共同仲介者免許年月日Label.Text = "共同仲介者免許年月日"
        '
        '共同仲介者主たる事務所所在地Label
        '
        共同仲介者主たる事務所所在地Label.AutoSize = True
        共同仲介者主たる事務所所在地Label.Location = New System.Drawing.Point(306, 273)
        共同仲介者主たる事務所所在地Label.Name = "共同仲介者主たる事務所所在地Label"
        共同仲介者主たる事務所所在地Label.TabIndex = 159
        共同仲介者主たる事務所所在地Label.Text = "共同仲介者主たる事務所所在地"
        '
        '共同仲介者宅建主任Label
        '
        共同仲介者宅建主任Label.AutoSize = True
        共同仲介者宅建主任Label.Location = New System.Drawing.Point(606, 273)
        共同仲介者宅建主任Label.Name = "共同仲介者宅建主任Label"
        共同仲介者宅建主任Label.TabIndex = 160
        共同仲介者宅建主任Label.Text = "共同仲介者宅建主任"
        '
        '共同仲介者宅地建物取引業保証協会の名称及び所在地Label
        '
        共同仲介者宅地建物取引業保証協会の名称及び所在地Label.AutoSize = True
        共同仲介者宅地建物取引業保証協会の名称及び所在地Label.Location = New System.Drawing.Point(906, 273)
        共同仲介者宅地建物取引業保証協会の名称及び所在地Label.Name = "共同仲介者宅地建物取引業保証協会の名称及び所在地Label"
        共同仲介者宅地建物取引業保証協会の名称及び所在地Label.TabIndex = 161
        共同仲介者宅地建物取引業保証協会の名称及び所在地Label.Text = "共同仲介者宅地建物取引業保証協会の名称及び所在地"
        '
        '共同仲介者宅建主任登録番号Label
        '
        共同仲介者宅建主任登録番号Label.AutoSize = True
        共同仲介者宅建主任登録番号Label.Location = New System.Drawing.Point(6, 301)
        共同仲介者宅建主任登録番号Label.Name = "共同仲介者宅建主任登録番号Label"
        共同仲介者宅建主任登録番号Label.TabIndex = 162
        共同仲介者宅建主任登録番号Label.Text = "共同仲介者宅建主任登録番号"
        '
        '共同仲介者所属地方本部の名前及び所在地Label
        '
        共同仲介者所属地方本部の名前及び所在地Label.AutoSize = True
        共同仲介者所属地方本部の名前及び所在地Label.Location = New System.Drawing.Point(306, 301)
        共同仲介者所属地方本部の名前及び所在地Label.Name = "共同仲介者所属地方本部の名前及び所在地Label"
        共同仲介者所属地方本部の名前及び所在地Label.TabIndex = 163
        共同仲介者所属地方本部の名前及び所在地Label.Text = "共同仲介者所属地方本部の名前及び所在地"
        '
        '共同仲介者弁済業務保証金の供託所及び所在地Label
        '
        共同仲介者弁済業務保証金の供託所及び所在地Label.AutoSize = True
        共同仲介者弁済業務保証金の供託所及び所在地Label.Location = New System.Drawing.Point(606, 301)
        共同仲介者弁済業務保証金の供託所及び所在地Label.Name = "共同仲介者弁済業務保証金の供託所及び所在地Label"
        共同仲介者弁済業務保証金の供託所及び所在地Label.TabIndex = 164
        共同仲介者弁済業務保証金の供託所及び所在地Label.Text = "共同仲介者弁済業務保証金の供託所及び所在地"
        '
        '添付資料１Label
        '
        添付資料１Label.AutoSize = True
        添付資料１Label.Location = New System.Drawing.Point(534, 329)
        添付資料１Label.Name = "添付資料１Label"
        添付資料１Label.TabIndex = 165
        添付資料１Label.Text = "添付資料１"
        '
        '添付資料２Label
        '
        添付資料２Label.AutoSize = True
        添付資料２Label.Location = New System.Drawing.Point(834, 329)
        添付資料２Label.Name = "添付資料２Label"
        添付資料２Label.TabIndex = 166
        添付資料２Label.Text = "添付資料２"
        '
        '添付資料３Label
        '
        添付資料３Label.AutoSize = True
        添付資料３Label.Location = New System.Drawing.Point(6, 357)
        添付資料３Label.Name = "添付資料３Label"
        添付資料３Label.TabIndex = 167
        添付資料３Label.Text = "添付資料３"
        '
        '添付資料４Label
        '
        添付資料４Label.AutoSize = True
        添付資料４Label.Location = New System.Drawing.Point(306, 357)
        添付資料４Label.Name = "添付資料４Label"
        添付資料４Label.TabIndex = 168
        添付資料４Label.Text = "添付資料４"
        '
        '添付資料５Label
        '
        添付資料５Label.AutoSize = True
        添付資料５Label.Location = New System.Drawing.Point(606, 357)
        添付資料５Label.Name = "添付資料５Label"
        添付資料５Label.TabIndex = 169
        添付資料５Label.Text = "添付資料５"
        '
        '添付資料６Label
        '
        添付資料６Label.AutoSize = True
        添付資料６Label.Location = New System.Drawing.Point(906, 357)
        添付資料６Label.Name = "添付資料６Label"
        添付資料６Label.TabIndex = 170
        添付資料６Label.Text = "添付資料６"
        '
        '添付資料７Label
        '
        添付資料７Label.AutoSize = True
        添付資料７Label.Location = New System.Drawing.Point(6, 385)
        添付資料７Label.Name = "添付資料７Label"
        添付資料７Label.TabIndex = 171
        添付資料７Label.Text = "添付資料７"
        '
        '添付資料８Label
        '
        添付資料８Label.AutoSize = True
        添付資料８Label.Location = New System.Drawing.Point(306, 385)
        添付資料８Label.Name = "添付資料８Label"
        添付資料８Label.TabIndex = 172
        添付資料８Label.Text = "添付資料８"
        '
        '添付資料９Label
        '
        添付資料９Label.AutoSize = True
        添付資料９Label.Location = New System.Drawing.Point(606, 385)
        添付資料９Label.Name = "添付資料９Label"
        添付資料９Label.TabIndex = 173
        添付資料９Label.Text = "添付資料９"
        '
        '添付資料１０Label
        '
        添付資料１０Label.AutoSize = True
        添付資料１０Label.Location = New System.Drawing.Point(906, 385)
        添付資料１０Label.Name = "添付資料１０Label"
        添付資料１０Label.TabIndex = 174
        添付資料１０Label.Text = "添付資料１０"
        '
        '添付資料備考Label
        '
        添付資料備考Label.AutoSize = True
        添付資料備考Label.Location = New System.Drawing.Point(6, 413)
        添付資料備考Label.Name = "添付資料備考Label"
        添付資料備考Label.TabIndex = 175
        添付資料備考Label.Text = "添付資料備考"
        '
        '貸与品Label
        '
        貸与品Label.AutoSize = True
        貸与品Label.Location = New System.Drawing.Point(306, 413)
        貸与品Label.Name = "貸与品Label"
        貸与品Label.TabIndex = 176
        貸与品Label.Text = "貸与品"
        '
        '最初へButton
        '
        Me.最初へButton.Location = New System.Drawing.Point(112, 64)
        Me.最初へButton.Name = "最初へButton"
        Me.最初へButton.Size = New System.Drawing.Size(100, 28)
        Me.最初へButton.TabIndex = 177
        Me.最初へButton.Text = "最初へ"
        Me.最初へButton.UseVisualStyleBackColor = True
        '
        '新規登録Button
        '
        Me.新規登録Button.Location = New System.Drawing.Point(780, 30)
        Me.新規登録Button.Name = "新規登録Button"
        Me.新規登録Button.Size = New System.Drawing.Size(100, 28)
        Me.新規登録Button.TabIndex = 178
        Me.新規登録Button.Text = "新規登録"
        Me.新規登録Button.UseVisualStyleBackColor = True
        '
        '変更Button
        '
        Me.変更Button.Location = New System.Drawing.Point(886, 30)
        Me.変更Button.Name = "変更Button"
        Me.変更Button.Size = New System.Drawing.Size(100, 28)
        Me.変更Button.TabIndex = 179
        Me.変更Button.Text = "変更"
        Me.変更Button.UseVisualStyleBackColor = True
        '
        '検索Button
        '
        Me.検索Button.Location = New System.Drawing.Point(992, 30)
        Me.検索Button.Name = "検索Button"
        Me.検索Button.Size = New System.Drawing.Size(100, 28)
        Me.検索Button.TabIndex = 180
        Me.検索Button.Text = "検索"
        Me.検索Button.UseVisualStyleBackColor = True
        '
        '削除Button
        '
        Me.削除Button.Location = New System.Drawing.Point(6, 64)
        Me.削除Button.Name = "削除Button"
        Me.削除Button.Size = New System.Drawing.Size(100, 28)
        Me.削除Button.TabIndex = 181
        Me.削除Button.Text = "削除"
        Me.削除Button.UseVisualStyleBackColor = True
        '
        '戻るButton
        '
        Me.戻るButton.Location = New System.Drawing.Point(642, 64)
        Me.戻るButton.Name = "戻るButton"
        Me.戻るButton.Size = New System.Drawing.Size(100, 28)
        Me.戻るButton.TabIndex = 182
        Me.戻るButton.Text = "戻る"
        Me.戻るButton.UseVisualStyleBackColor = True
        '
        '一覧表Button
        '
        Me.一覧表Button.Location = New System.Drawing.Point(748, 64)
        Me.一覧表Button.Name = "一覧表Button"
        Me.一覧表Button.Size = New System.Drawing.Size(100, 28)
        Me.一覧表Button.TabIndex = 183
        Me.一覧表Button.Text = "一覧表"
        Me.一覧表Button.UseVisualStyleBackColor = True
        '
        '明細コードDataGridViewTextBoxColumn
        '
        Me.明細コードDataGridViewTextBoxColumn.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn.Name = "明細コードDataGridViewTextBoxColumn"
        '
        '物件抽出ToolStrip
        '
        Me.物件抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.物件名称ToolStripTextBox, Me.物件抽出ToolStripButton})
        Me.物件抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.物件抽出ToolStrip.Name = "物件抽出ToolStrip"
        Me.物件抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.物件抽出ToolStrip.TabIndex = 184
        Me.物件抽出ToolStrip.Text = "物件抽出ToolStrip"
        '
        '検索Button2
        '
        Me.検索Button2.CausesValidation = False
        Me.検索Button2.Location = New System.Drawing.Point(1098, 30)
        Me.検索Button2.Name = "検索Button2"
        Me.検索Button2.Size = New System.Drawing.Size(100, 28)
        Me.検索Button2.TabIndex = 185
        Me.検索Button2.Text = "検索"
        Me.検索Button2.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.データDToolStripMenuItem, Me.ToolStripButton21})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1264, 25)
        Me.ToolStrip1.TabIndex = 186
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        '印刷Button
        '
        Me.印刷Button.Location = New System.Drawing.Point(854, 64)
        Me.印刷Button.Name = "印刷Button"
        Me.印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.印刷Button.TabIndex = 187
        Me.印刷Button.Text = "印刷"
        Me.印刷Button.UseVisualStyleBackColor = True
        '
        'FillToolStrip
        '
        Me.FillToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.物件コードToolStripTextBox, Me.FillToolStripButton})
        Me.FillToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.FillToolStrip.Name = "FillToolStrip"
        Me.FillToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.FillToolStrip.TabIndex = 188
        Me.FillToolStrip.Text = "FillToolStrip"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        '保険終了日DataGridViewTextBoxColumn
        '
        Me.保険終了日DataGridViewTextBoxColumn.HeaderText = "保険終了日DataGridViewTextBoxColumn"
        Me.保険終了日DataGridViewTextBoxColumn.Name = "保険終了日DataGridViewTextBoxColumn"
        '
        '備考DataGridViewTextBoxColumn
        '
        Me.備考DataGridViewTextBoxColumn.HeaderText = "備考DataGridViewTextBoxColumn"
        Me.備考DataGridViewTextBoxColumn.Name = "備考DataGridViewTextBoxColumn"
        '
        '物件コードTextBox2
        '
        Me.物件コードTextBox2.Location = New System.Drawing.Point(604, 30)
        Me.物件コードTextBox2.Name = "物件コードTextBox2"
        Me.物件コードTextBox2.Size = New System.Drawing.Size(170, 22)
        Me.物件コードTextBox2.TabIndex = 189
        '
        '契約書フォルダを開くLinkLabel
        '
        Me.契約書フォルダを開くLinkLabel.AutoSize = True
        Me.契約書フォルダを開くLinkLabel.Location = New System.Drawing.Point(6, 6)
        Me.契約書フォルダを開くLinkLabel.Name = "契約書フォルダを開くLinkLabel"
        Me.契約書フォルダを開くLinkLabel.TabIndex = 190
        Me.契約書フォルダを開くLinkLabel.TabStop = True
        Me.契約書フォルダを開くLinkLabel.Text = "契約書フォルダを開く"
        '
        '鉄道
        '
        Me.鉄道.Controls.Add(Me.駅抽出ToolStrip)
        Me.鉄道.Controls.Add(Me.鉄道抽出ToolStrip)
        Me.鉄道.Controls.Add(Me.Q鉄道コンボボックスDataGridView)
        Me.鉄道.Controls.Add(Me.駅名抽出DataGridView)
        Me.鉄道.Controls.Add(Me.鉄道一覧LinkLabel2)
        Me.鉄道.Controls.Add(Me.Button1)
        Me.鉄道.Controls.Add(Me.戻るButton3)
        Me.鉄道.Location = New System.Drawing.Point(4, 25)
        Me.鉄道.Name = "鉄道"
        Me.鉄道.AutoScroll = True
        Me.鉄道.Padding = New System.Windows.Forms.Padding(3)
        Me.鉄道.Size = New System.Drawing.Size(1244, 772)
        Me.鉄道.TabIndex = 191
        Me.鉄道.Text = "鉄道"
        Me.鉄道.UseVisualStyleBackColor = True
        '
        '戻るButton2
        '
        Me.戻るButton2.Location = New System.Drawing.Point(6, 299)
        Me.戻るButton2.Name = "戻るButton2"
        Me.戻るButton2.Size = New System.Drawing.Size(100, 28)
        Me.戻るButton2.TabIndex = 192
        Me.戻るButton2.Text = "戻る"
        Me.戻るButton2.UseVisualStyleBackColor = True
        '
        '鉄道一覧LinkLabel2
        '
        Me.鉄道一覧LinkLabel2.AutoSize = True
        Me.鉄道一覧LinkLabel2.Location = New System.Drawing.Point(6, 592)
        Me.鉄道一覧LinkLabel2.Name = "鉄道一覧LinkLabel2"
        Me.鉄道一覧LinkLabel2.TabIndex = 193
        Me.鉄道一覧LinkLabel2.TabStop = True
        Me.鉄道一覧LinkLabel2.Text = "鉄道一覧"
        '
        '駅コードTextBox
        '
        Me.駅コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駅コード", True))
        Me.駅コードTextBox.Location = New System.Drawing.Point(132, 6)
        Me.駅コードTextBox.Name = "駅コードTextBox"
        Me.駅コードTextBox.Size = New System.Drawing.Size(170, 22)
        Me.駅コードTextBox.TabIndex = 194
        '
        '駅名TextBox2
        '
        Me.駅名TextBox2.Location = New System.Drawing.Point(308, 6)
        Me.駅名TextBox2.Name = "駅名TextBox2"
        Me.駅名TextBox2.Size = New System.Drawing.Size(170, 22)
        Me.駅名TextBox2.TabIndex = 195
        '
        '鉄道名TextBox2
        '
        Me.鉄道名TextBox2.Location = New System.Drawing.Point(484, 6)
        Me.鉄道名TextBox2.Name = "鉄道名TextBox2"
        Me.鉄道名TextBox2.Size = New System.Drawing.Size(170, 22)
        Me.鉄道名TextBox2.TabIndex = 196
        '
        '鉄道コードTextBox
        '
        Me.鉄道コードTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "鉄道コード", True))
        Me.鉄道コードTextBox.Location = New System.Drawing.Point(660, 6)
        Me.鉄道コードTextBox.Name = "鉄道コードTextBox"
        Me.鉄道コードTextBox.Size = New System.Drawing.Size(170, 22)
        Me.鉄道コードTextBox.TabIndex = 197
        '
        '駅抽出ToolStrip
        '
        Me.駅抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.駅コードToolStripLabel, Me.駅コードToolStripTextBox, Me.駅名ToolStripTextBox, Me.駅名抽出ToolStripButton})
        Me.駅抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.駅抽出ToolStrip.Name = "駅抽出ToolStrip"
        Me.駅抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.駅抽出ToolStrip.TabIndex = 198
        Me.駅抽出ToolStrip.Text = "駅抽出ToolStrip"
        '
        'Q鉄道コンボボックスDataGridView
        '
        Me.Q鉄道コンボボックスDataGridView.AllowUserToAddRows = False
        Me.Q鉄道コンボボックスDataGridView.AutoGenerateColumns = False
        Me.Q鉄道コンボボックスDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q鉄道コンボボックスDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.Q鉄道コンボボックスDataGridView.DataSource = Me.Q鉄道コンボボックスBindingSource
        Me.Q鉄道コンボボックスDataGridView.Location = New System.Drawing.Point(6, 60)
        Me.Q鉄道コンボボックスDataGridView.Name = "Q鉄道コンボボックスDataGridView"
        Me.Q鉄道コンボボックスDataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q鉄道コンボボックスDataGridView.TabIndex = 199
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "鉄道コード"
        Me.DataGridViewTextBoxColumn13.HeaderText = "鉄道コード"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "鉄道名"
        Me.DataGridViewTextBoxColumn14.HeaderText = "鉄道名"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "フリガナ"
        Me.DataGridViewTextBoxColumn15.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        '駅名抽出DataGridView
        '
        Me.駅名抽出DataGridView.AllowUserToAddRows = False
        Me.駅名抽出DataGridView.AutoGenerateColumns = False
        Me.駅名抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.駅名抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.駅名抽出DataGridView.DataSource = Me.Q駅名抽出BindingSource
        Me.駅名抽出DataGridView.Location = New System.Drawing.Point(6, 326)
        Me.駅名抽出DataGridView.Name = "駅名抽出DataGridView"
        Me.駅名抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.駅名抽出DataGridView.TabIndex = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "駅コード"
        Me.DataGridViewTextBoxColumn8.HeaderText = "駅コード"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "駅名"
        Me.DataGridViewTextBoxColumn9.HeaderText = "駅名"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "フリガナ"
        Me.DataGridViewTextBoxColumn10.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "鉄道コード"
        Me.DataGridViewTextBoxColumn11.HeaderText = "鉄道コード"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "鉄道名"
        Me.DataGridViewTextBoxColumn12.HeaderText = "鉄道名"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        '鉄道抽出ToolStrip
        '
        Me.鉄道抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.鉄道コードToolStripLabel, Me.鉄道コードToolStripTextBox, Me.鉄道名ToolStripTextBox, Me.鉄道名抽出ToolStripButton})
        Me.鉄道抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.鉄道抽出ToolStrip.Name = "鉄道抽出ToolStrip"
        Me.鉄道抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.鉄道抽出ToolStrip.TabIndex = 201
        Me.鉄道抽出ToolStrip.Text = "鉄道抽出ToolStrip"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(132, 592)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 202
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        '都道府県
        '
        Me.都道府県.Controls.Add(Me.市区町村抽出ToolStrip)
        Me.都道府県.Controls.Add(Me.都道府県抽出ToolStrip)
        Me.都道府県.Controls.Add(Me.市区町村抽出DataGridView)
        Me.都道府県.Controls.Add(Me.Q都道府県コンボボックスその２DataGridView)
        Me.都道府県.Controls.Add(Me.Button2)
        Me.都道府県.Location = New System.Drawing.Point(4, 25)
        Me.都道府県.Name = "都道府県"
        Me.都道府県.AutoScroll = True
        Me.都道府県.Padding = New System.Windows.Forms.Padding(3)
        Me.都道府県.Size = New System.Drawing.Size(1244, 772)
        Me.都道府県.TabIndex = 203
        Me.都道府県.Text = "都道府県"
        Me.都道府県.UseVisualStyleBackColor = True
        '
        '戻るButton3
        '
        Me.戻るButton3.Location = New System.Drawing.Point(238, 592)
        Me.戻るButton3.Name = "戻るButton3"
        Me.戻るButton3.Size = New System.Drawing.Size(100, 28)
        Me.戻るButton3.TabIndex = 204
        Me.戻るButton3.Text = "戻る"
        Me.戻るButton3.UseVisualStyleBackColor = True
        '
        '市区町村情報LinkLabel
        '
        Me.市区町村情報LinkLabel.AutoSize = True
        Me.市区町村情報LinkLabel.Location = New System.Drawing.Point(836, 6)
        Me.市区町村情報LinkLabel.Name = "市区町村情報LinkLabel"
        Me.市区町村情報LinkLabel.TabIndex = 205
        Me.市区町村情報LinkLabel.TabStop = True
        Me.市区町村情報LinkLabel.Text = "市区町村情報"
        '
        '市区町村抽出DataGridView
        '
        Me.市区町村抽出DataGridView.AllowUserToAddRows = False
        Me.市区町村抽出DataGridView.AutoGenerateColumns = False
        Me.市区町村抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.市区町村抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.市区町村抽出DataGridView.DataSource = Me.Q市区町村抽出BindingSource
        Me.市区町村抽出DataGridView.Location = New System.Drawing.Point(6, 60)
        Me.市区町村抽出DataGridView.Name = "市区町村抽出DataGridView"
        Me.市区町村抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.市区町村抽出DataGridView.TabIndex = 206
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "市区町村コード"
        Me.DataGridViewTextBoxColumn1.HeaderText = "市区町村コード"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "市区町村名"
        Me.DataGridViewTextBoxColumn2.HeaderText = "市区町村名"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "フリガナ"
        Me.DataGridViewTextBoxColumn3.HeaderText = "フリガナ"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "都道府県コード"
        Me.DataGridViewTextBoxColumn4.HeaderText = "都道府県コード"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "都道府県名"
        Me.DataGridViewTextBoxColumn5.HeaderText = "都道府県名"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        '市区町村抽出ToolStrip
        '
        Me.市区町村抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.市区町村コードToolStripLabel, Me.市区町村コードToolStripTextBox, Me.市区町村名ToolStripTextBox, Me.市区町村抽出ToolStripButton})
        Me.市区町村抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.市区町村抽出ToolStrip.Name = "市区町村抽出ToolStrip"
        Me.市区町村抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.市区町村抽出ToolStrip.TabIndex = 207
        Me.市区町村抽出ToolStrip.Text = "市区町村抽出ToolStrip"
        '
        '都道府県抽出ToolStrip
        '
        Me.都道府県抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.都道府県コードToolStripLabel, Me.都道府県コードToolStripTextBox, Me.都道府県名ToolStripTextBox, Me.都道府県抽出ToolStripButton})
        Me.都道府県抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.都道府県抽出ToolStrip.Name = "都道府県抽出ToolStrip"
        Me.都道府県抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.都道府県抽出ToolStrip.TabIndex = 208
        Me.都道府県抽出ToolStrip.Text = "都道府県抽出ToolStrip"
        '
        '物件市区町村コードTextBox
        '
        Me.物件市区町村コードTextBox.Location = New System.Drawing.Point(962, 6)
        Me.物件市区町村コードTextBox.Name = "物件市区町村コードTextBox"
        Me.物件市区町村コードTextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件市区町村コードTextBox.TabIndex = 209
        '
        '物件市区町村名TextBox
        '
        Me.物件市区町村名TextBox.Location = New System.Drawing.Point(6, 34)
        Me.物件市区町村名TextBox.Name = "物件市区町村名TextBox"
        Me.物件市区町村名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件市区町村名TextBox.TabIndex = 210
        '
        '物件都道府県名TextBox
        '
        Me.物件都道府県名TextBox.Location = New System.Drawing.Point(182, 34)
        Me.物件都道府県名TextBox.Name = "物件都道府県名TextBox"
        Me.物件都道府県名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件都道府県名TextBox.TabIndex = 211
        '
        '物件都道府県コードTextBox
        '
        Me.物件都道府県コードTextBox.Location = New System.Drawing.Point(358, 34)
        Me.物件都道府県コードTextBox.Name = "物件都道府県コードTextBox"
        Me.物件都道府県コードTextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件都道府県コードTextBox.TabIndex = 212
        '
        '物件住所TextBox
        '
        Me.物件住所TextBox.Location = New System.Drawing.Point(534, 34)
        Me.物件住所TextBox.Name = "物件住所TextBox"
        Me.物件住所TextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件住所TextBox.TabIndex = 213
        '
        '郵便番号LinkLabel1
        '
        Me.郵便番号LinkLabel1.AutoSize = True
        Me.郵便番号LinkLabel1.Location = New System.Drawing.Point(6, 33)
        Me.郵便番号LinkLabel1.Name = "郵便番号LinkLabel1"
        Me.郵便番号LinkLabel1.TabIndex = 214
        Me.郵便番号LinkLabel1.TabStop = True
        Me.郵便番号LinkLabel1.Text = "郵便番号"
        '
        'Q都道府県コンボボックスその２DataGridView
        '
        Me.Q都道府県コンボボックスその２DataGridView.AllowUserToAddRows = False
        Me.Q都道府県コンボボックスその２DataGridView.AutoGenerateColumns = False
        Me.Q都道府県コンボボックスその２DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q都道府県コンボボックスその２DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Q都道府県コンボボックスその２DataGridView.DataSource = Me.Q都道府県コンボボックスその２BindingSource
        Me.Q都道府県コンボボックスその２DataGridView.Location = New System.Drawing.Point(6, 326)
        Me.Q都道府県コンボボックスその２DataGridView.Name = "Q都道府県コンボボックスその２DataGridView"
        Me.Q都道府県コンボボックスその２DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q都道府県コンボボックスその２DataGridView.TabIndex = 215
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "都道府県コード"
        Me.DataGridViewTextBoxColumn6.HeaderText = "都道府県コード"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "都道府県名"
        Me.DataGridViewTextBoxColumn7.HeaderText = "都道府県名"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 592)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 216
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        '免許証
        '
        Me.免許証.Controls.Add(Me.フォルダを開くLinkLabel5)
        Me.免許証.Controls.Add(Me.PDFフォルダを開くLinkLabel6)
        Me.免許証.Controls.Add(Me.フォルダを開くLinkLabel4)
        Me.免許証.Location = New System.Drawing.Point(4, 25)
        Me.免許証.Name = "免許証"
        Me.免許証.AutoScroll = True
        Me.免許証.Padding = New System.Windows.Forms.Padding(3)
        Me.免許証.Size = New System.Drawing.Size(1244, 772)
        Me.免許証.TabIndex = 217
        Me.免許証.Text = "免許証"
        Me.免許証.UseVisualStyleBackColor = True
        '
        'フォルダを開くLinkLabel5
        '
        Me.フォルダを開くLinkLabel5.AutoSize = True
        Me.フォルダを開くLinkLabel5.Location = New System.Drawing.Point(6, 6)
        Me.フォルダを開くLinkLabel5.Name = "フォルダを開くLinkLabel5"
        Me.フォルダを開くLinkLabel5.TabIndex = 218
        Me.フォルダを開くLinkLabel5.TabStop = True
        Me.フォルダを開くLinkLabel5.Text = "フォルダを開く"
        '
        '画像パス１２PictureBox
        '
        Me.画像パス１２PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス１２PictureBox.Location = New System.Drawing.Point(132, 33)
        Me.画像パス１２PictureBox.Name = "画像パス１２PictureBox"
        Me.画像パス１２PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス１２PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス１２PictureBox.TabIndex = 219
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(710, 34)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(170, 22)
        Me.TextBox32.TabIndex = 220
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(886, 34)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(170, 22)
        Me.TextBox33.TabIndex = 221
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(6, 62)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(170, 22)
        Me.TextBox34.TabIndex = 222
        '
        '更新履歴
        '
        Me.更新履歴.Controls.Add(Me.Q更新管理抽出DataGridView)
        Me.更新履歴.Controls.Add(Me.更新履歴印刷Button)
        Me.更新履歴.Controls.Add(Me.更新履歴Label)
        Me.更新履歴.Location = New System.Drawing.Point(4, 25)
        Me.更新履歴.Name = "更新履歴"
        Me.更新履歴.AutoScroll = True
        Me.更新履歴.Padding = New System.Windows.Forms.Padding(3)
        Me.更新履歴.Size = New System.Drawing.Size(1244, 772)
        Me.更新履歴.TabIndex = 223
        Me.更新履歴.Text = "更新履歴"
        Me.更新履歴.UseVisualStyleBackColor = True
        '
        '更新履歴印刷Button
        '
        Me.更新履歴印刷Button.Location = New System.Drawing.Point(6, 272)
        Me.更新履歴印刷Button.Name = "更新履歴印刷Button"
        Me.更新履歴印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.更新履歴印刷Button.TabIndex = 224
        Me.更新履歴印刷Button.Text = "更新履歴印刷"
        Me.更新履歴印刷Button.UseVisualStyleBackColor = True
        '
        '更新履歴Label
        '
        Me.更新履歴Label.AutoSize = True
        Me.更新履歴Label.Location = New System.Drawing.Point(112, 272)
        Me.更新履歴Label.Name = "更新履歴Label"
        Me.更新履歴Label.TabIndex = 225
        Me.更新履歴Label.Text = "更新履歴"
        '
        'Q更新管理抽出DataGridView
        '
        Me.Q更新管理抽出DataGridView.AllowUserToAddRows = False
        Me.Q更新管理抽出DataGridView.AutoGenerateColumns = False
        Me.Q更新管理抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q更新管理抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.連番DataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn3, Me.物件名称DataGridViewTextBoxColumn1, Me.物件名称フリガナDataGridViewTextBoxColumn, Me.指定場所DataGridViewTextBoxColumn1, Me.自DataGridViewTextBoxColumn, Me.至DataGridViewTextBoxColumn, Me.入居年月日DataGridViewTextBoxColumn, Me.更新年月日DataGridViewTextBoxColumn, Me.退去年月日DataGridViewTextBoxColumn, Me.入力日DataGridViewTextBoxColumn})
        Me.Q更新管理抽出DataGridView.DataSource = Me.T物件台帳BindingSource
        Me.Q更新管理抽出DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Q更新管理抽出DataGridView.Name = "Q更新管理抽出DataGridView"
        Me.Q更新管理抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q更新管理抽出DataGridView.TabIndex = 226
        '
        '物件コードDataGridViewTextBoxColumn3
        '
        Me.物件コードDataGridViewTextBoxColumn3.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn3.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn3.Name = "物件コードDataGridViewTextBoxColumn3"
        '
        '物件名称DataGridViewTextBoxColumn1
        '
        Me.物件名称DataGridViewTextBoxColumn1.DataPropertyName = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn1.HeaderText = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn1.Name = "物件名称DataGridViewTextBoxColumn1"
        '
        '物件名称フリガナDataGridViewTextBoxColumn
        '
        Me.物件名称フリガナDataGridViewTextBoxColumn.DataPropertyName = "物件名称フリガナ"
        Me.物件名称フリガナDataGridViewTextBoxColumn.HeaderText = "物件名称フリガナ"
        Me.物件名称フリガナDataGridViewTextBoxColumn.Name = "物件名称フリガナDataGridViewTextBoxColumn"
        '
        '指定場所DataGridViewTextBoxColumn1
        '
        Me.指定場所DataGridViewTextBoxColumn1.DataPropertyName = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn1.HeaderText = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn1.Name = "指定場所DataGridViewTextBoxColumn1"
        '
        '自DataGridViewTextBoxColumn
        '
        Me.自DataGridViewTextBoxColumn.DataPropertyName = "自"
        Me.自DataGridViewTextBoxColumn.HeaderText = "自"
        Me.自DataGridViewTextBoxColumn.Name = "自DataGridViewTextBoxColumn"
        '
        '至DataGridViewTextBoxColumn
        '
        Me.至DataGridViewTextBoxColumn.DataPropertyName = "至"
        Me.至DataGridViewTextBoxColumn.HeaderText = "至"
        Me.至DataGridViewTextBoxColumn.Name = "至DataGridViewTextBoxColumn"
        '
        '入居年月日DataGridViewTextBoxColumn
        '
        Me.入居年月日DataGridViewTextBoxColumn.DataPropertyName = "入居年月日"
        Me.入居年月日DataGridViewTextBoxColumn.HeaderText = "入居年月日"
        Me.入居年月日DataGridViewTextBoxColumn.Name = "入居年月日DataGridViewTextBoxColumn"
        '
        '更新年月日DataGridViewTextBoxColumn
        '
        Me.更新年月日DataGridViewTextBoxColumn.DataPropertyName = "更新年月日"
        Me.更新年月日DataGridViewTextBoxColumn.HeaderText = "更新年月日"
        Me.更新年月日DataGridViewTextBoxColumn.Name = "更新年月日DataGridViewTextBoxColumn"
        '
        '退去年月日DataGridViewTextBoxColumn
        '
        Me.退去年月日DataGridViewTextBoxColumn.DataPropertyName = "退去年月日"
        Me.退去年月日DataGridViewTextBoxColumn.HeaderText = "退去年月日"
        Me.退去年月日DataGridViewTextBoxColumn.Name = "退去年月日DataGridViewTextBoxColumn"
        '
        '入力日DataGridViewTextBoxColumn
        '
        Me.入力日DataGridViewTextBoxColumn.DataPropertyName = "入力日"
        Me.入力日DataGridViewTextBoxColumn.HeaderText = "入力日"
        Me.入力日DataGridViewTextBoxColumn.Name = "入力日DataGridViewTextBoxColumn"
        '
        '連番DataGridViewTextBoxColumn
        '
        Me.連番DataGridViewTextBoxColumn.DataPropertyName = "連番"
        Me.連番DataGridViewTextBoxColumn.HeaderText = "連番"
        Me.連番DataGridViewTextBoxColumn.Name = "連番DataGridViewTextBoxColumn"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(182, 62)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(170, 22)
        Me.TextBox43.TabIndex = 227
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(358, 62)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(170, 22)
        Me.TextBox44.TabIndex = 228
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(534, 62)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(170, 22)
        Me.TextBox45.TabIndex = 229
        '
        '物件台帳
        '
        Me.物件台帳.Controls.Add(Me.FillToolStrip)
        Me.物件台帳.Controls.Add(Me.Q物件台帳抽出DataGridView)
        Me.物件台帳.Controls.Add(Me.戻るButton2)
        Me.物件台帳.Controls.Add(Me.物件台帳印刷Button)
        Me.物件台帳.Controls.Add(Me.物件台帳Label)
        Me.物件台帳.Controls.Add(Me.台帳に追加Button)
        Me.物件台帳.Location = New System.Drawing.Point(4, 25)
        Me.物件台帳.Name = "物件台帳"
        Me.物件台帳.AutoScroll = True
        Me.物件台帳.Padding = New System.Windows.Forms.Padding(3)
        Me.物件台帳.Size = New System.Drawing.Size(1244, 772)
        Me.物件台帳.TabIndex = 230
        Me.物件台帳.Text = "物件台帳"
        Me.物件台帳.UseVisualStyleBackColor = True
        '
        '物件台帳Button
        '
        Me.物件台帳Button.Location = New System.Drawing.Point(1066, 64)
        Me.物件台帳Button.Name = "物件台帳Button"
        Me.物件台帳Button.Size = New System.Drawing.Size(100, 28)
        Me.物件台帳Button.TabIndex = 231
        Me.物件台帳Button.Text = "物件台帳"
        Me.物件台帳Button.UseVisualStyleBackColor = True
        '
        '物件台帳印刷Button
        '
        Me.物件台帳印刷Button.Location = New System.Drawing.Point(112, 299)
        Me.物件台帳印刷Button.Name = "物件台帳印刷Button"
        Me.物件台帳印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.物件台帳印刷Button.TabIndex = 232
        Me.物件台帳印刷Button.Text = "物件台帳印刷"
        Me.物件台帳印刷Button.UseVisualStyleBackColor = True
        '
        'Q物件台帳抽出DataGridView
        '
        Me.Q物件台帳抽出DataGridView.AllowUserToAddRows = False
        Me.Q物件台帳抽出DataGridView.AutoGenerateColumns = False
        Me.Q物件台帳抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q物件台帳抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.連番2DataGridViewTextBoxColumn, Me.物件コード2DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.指定場所, Me.グループコード, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.賃料2DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn1, Me.共益費の金額2DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn2, Me.礼金の金額2DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn3, Me.敷金の金額2DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn4, Me.更新料の金額2DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn5, Me.その他の金額2DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn43, Me.DataGridViewCheckBoxColumn39, Me.駐車場の金額2DataGridViewTextBoxColumn, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn36, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn40, Me.DataGridViewCheckBoxColumn41, Me.DataGridViewCheckBoxColumn42, Me.DataGridViewCheckBoxColumn43, Me.DataGridViewCheckBoxColumn44, Me.DataGridViewCheckBoxColumn45, Me.DataGridViewCheckBoxColumn46, Me.DataGridViewCheckBoxColumn47, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.火災保険の金額2DataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewCheckBoxColumn26, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28, Me.DataGridViewCheckBoxColumn29, Me.DataGridViewCheckBoxColumn30, Me.DataGridViewCheckBoxColumn31, Me.DataGridViewCheckBoxColumn32, Me.DataGridViewCheckBoxColumn33, Me.DataGridViewCheckBoxColumn34, Me.DataGridViewCheckBoxColumn35, Me.DataGridViewCheckBoxColumn36, Me.DataGridViewCheckBoxColumn37, Me.DataGridViewCheckBoxColumn38, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67})
        Me.Q物件台帳抽出DataGridView.DataSource = Me.Q物件台帳抽出BindingSource
        Me.Q物件台帳抽出DataGridView.Location = New System.Drawing.Point(6, 33)
        Me.Q物件台帳抽出DataGridView.Name = "Q物件台帳抽出DataGridView"
        Me.Q物件台帳抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q物件台帳抽出DataGridView.TabIndex = 233
        '
        '連番2DataGridViewTextBoxColumn
        '
        Me.連番2DataGridViewTextBoxColumn.DataPropertyName = "連番"
        Me.連番2DataGridViewTextBoxColumn.HeaderText = "連番"
        Me.連番2DataGridViewTextBoxColumn.Name = "連番2DataGridViewTextBoxColumn"
        '
        '物件コード2DataGridViewTextBoxColumn
        '
        Me.物件コード2DataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コード2DataGridViewTextBoxColumn.HeaderText = "物件コード"
        Me.物件コード2DataGridViewTextBoxColumn.Name = "物件コード2DataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "物件名称"
        Me.DataGridViewTextBoxColumn18.HeaderText = "物件名称"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "物件名称フリガナ"
        Me.DataGridViewTextBoxColumn19.HeaderText = "物件名称フリガナ"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        '指定場所
        '
        Me.指定場所.DataPropertyName = "指定場所"
        Me.指定場所.HeaderText = "指定場所"
        Me.指定場所.Name = "指定場所"
        '
        'グループコード
        '
        Me.グループコード.DataPropertyName = "グループコード"
        Me.グループコード.HeaderText = "グループコード"
        Me.グループコード.Name = "グループコード"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "貸主コード"
        Me.DataGridViewTextBoxColumn20.HeaderText = "貸主コード"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "借主コード"
        Me.DataGridViewTextBoxColumn21.HeaderText = "借主コード"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "担当者コード"
        Me.DataGridViewTextBoxColumn22.HeaderText = "担当者コード"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "間取りコード"
        Me.DataGridViewTextBoxColumn23.HeaderText = "間取りコード"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "構造コード"
        Me.DataGridViewTextBoxColumn24.HeaderText = "構造コード"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "占有面積"
        Me.DataGridViewTextBoxColumn25.HeaderText = "占有面積"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "方角"
        Me.DataGridViewTextBoxColumn26.HeaderText = "方角"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "建築年"
        Me.DataGridViewTextBoxColumn27.HeaderText = "建築年"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "階建て"
        Me.DataGridViewTextBoxColumn28.HeaderText = "階建て"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "階"
        Me.DataGridViewTextBoxColumn29.HeaderText = "階"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        '賃料2DataGridViewTextBoxColumn
        '
        Me.賃料2DataGridViewTextBoxColumn.DataPropertyName = "賃料"
        Me.賃料2DataGridViewTextBoxColumn.HeaderText = "賃料"
        Me.賃料2DataGridViewTextBoxColumn.Name = "賃料2DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "共益費の有無"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "共益費の有無"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        '共益費の金額2DataGridViewTextBoxColumn
        '
        Me.共益費の金額2DataGridViewTextBoxColumn.DataPropertyName = "共益費の金額"
        Me.共益費の金額2DataGridViewTextBoxColumn.HeaderText = "共益費の金額"
        Me.共益費の金額2DataGridViewTextBoxColumn.Name = "共益費の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "礼金の有無"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "礼金の有無"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "その他項目"
        Me.DataGridViewTextBoxColumn43.HeaderText = "その他項目"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        '礼金の金額2DataGridViewTextBoxColumn
        '
        Me.礼金の金額2DataGridViewTextBoxColumn.DataPropertyName = "礼金の金額"
        Me.礼金の金額2DataGridViewTextBoxColumn.HeaderText = "礼金の金額"
        Me.礼金の金額2DataGridViewTextBoxColumn.Name = "礼金の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "敷金の有無"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "敷金の有無"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "入居可能年月日"
        Me.DataGridViewTextBoxColumn44.HeaderText = "入居可能年月日"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        '敷金の金額2DataGridViewTextBoxColumn
        '
        Me.敷金の金額2DataGridViewTextBoxColumn.DataPropertyName = "敷金の金額"
        Me.敷金の金額2DataGridViewTextBoxColumn.HeaderText = "敷金の金額"
        Me.敷金の金額2DataGridViewTextBoxColumn.Name = "敷金の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "更新料の有無"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "更新料の有無"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "法人個人"
        Me.DataGridViewTextBoxColumn45.HeaderText = "法人個人"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        '更新料の金額2DataGridViewTextBoxColumn
        '
        Me.更新料の金額2DataGridViewTextBoxColumn.DataPropertyName = "更新料の金額"
        Me.更新料の金額2DataGridViewTextBoxColumn.HeaderText = "更新料の金額"
        Me.更新料の金額2DataGridViewTextBoxColumn.Name = "更新料の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "その他の有無"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "その他の有無"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'その他の金額2DataGridViewTextBoxColumn
        '
        Me.その他の金額2DataGridViewTextBoxColumn.DataPropertyName = "その他の金額"
        Me.その他の金額2DataGridViewTextBoxColumn.HeaderText = "その他の金額"
        Me.その他の金額2DataGridViewTextBoxColumn.Name = "その他の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "摘要"
        Me.DataGridViewTextBoxColumn36.HeaderText = "摘要"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "設備１チェック"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "設備１チェック"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        '駐車場の金額2DataGridViewTextBoxColumn
        '
        Me.駐車場の金額2DataGridViewTextBoxColumn.DataPropertyName = "駐車場の金額"
        Me.駐車場の金額2DataGridViewTextBoxColumn.HeaderText = "駐車場の金額"
        Me.駐車場の金額2DataGridViewTextBoxColumn.Name = "駐車場の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "業者管理の有無"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "業者管理の有無"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "即時入居"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "即時入居"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "入居者コード"
        Me.DataGridViewTextBoxColumn38.HeaderText = "入居者コード"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "保証人コード"
        Me.DataGridViewTextBoxColumn39.HeaderText = "保証人コード"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "礼金の月数"
        Me.DataGridViewTextBoxColumn40.HeaderText = "礼金の月数"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "仮登記"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "仮登記"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "仮差押"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "仮差押"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "差押"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "差押"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "抵当権"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "抵当権"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "根抵当権"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "根抵当権"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "新住宅市街地開発法"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "新住宅市街地開発法"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "新都市基盤整備法"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "新都市基盤整備法"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "流通業務市街地整備法"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "流通業務市街地整備法"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "農地法"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "農地法"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "ガスチェック"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "ガスチェック"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "電気チェック"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "電気チェック"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "流しチェック"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "流しチェック"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "調理台チェック"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "調理台チェック"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "オープンチェック"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "オープンチェック"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "食器棚チェック"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "食器棚チェック"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "換気扇チェック"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "換気扇チェック"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "レンジフードチェック"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "レンジフードチェック"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "洗面器チェック"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "洗面器チェック"
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "鏡チェック"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "鏡チェック"
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "厨房チェック"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "厨房チェック"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.DataPropertyName = "浴室チェック"
        Me.DataGridViewCheckBoxColumn29.HeaderText = "浴室チェック"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.DataPropertyName = "洗面チェック"
        Me.DataGridViewCheckBoxColumn30.HeaderText = "洗面チェック"
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.DataPropertyName = "洗濯チェック"
        Me.DataGridViewCheckBoxColumn31.HeaderText = "洗濯チェック"
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.DataPropertyName = "その他給湯チェック"
        Me.DataGridViewCheckBoxColumn32.HeaderText = "その他給湯チェック"
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.DataPropertyName = "電気チェック２"
        Me.DataGridViewCheckBoxColumn33.HeaderText = "電気チェック２"
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.DataPropertyName = "ガスチェック２"
        Me.DataGridViewCheckBoxColumn34.HeaderText = "ガスチェック２"
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.DataPropertyName = "その他備付家具チェック"
        Me.DataGridViewCheckBoxColumn35.HeaderText = "その他備付家具チェック"
        Me.DataGridViewCheckBoxColumn35.Name = "DataGridViewCheckBoxColumn35"
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.DataPropertyName = "下駄箱チェック"
        Me.DataGridViewCheckBoxColumn36.HeaderText = "下駄箱チェック"
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.DataPropertyName = "クローゼットチェック"
        Me.DataGridViewCheckBoxColumn37.HeaderText = "クローゼットチェック"
        Me.DataGridViewCheckBoxColumn37.Name = "DataGridViewCheckBoxColumn37"
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.DataPropertyName = "冷蔵庫チェック"
        Me.DataGridViewCheckBoxColumn38.HeaderText = "冷蔵庫チェック"
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "エレベータ３"
        Me.DataGridViewTextBoxColumn41.HeaderText = "エレベータ３"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "人乗り"
        Me.DataGridViewTextBoxColumn42.HeaderText = "人乗り"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "基"
        Me.DataGridViewTextBoxColumn46.HeaderText = "基"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "電話設置３"
        Me.DataGridViewTextBoxColumn47.HeaderText = "電話設置３"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "共聴設備３"
        Me.DataGridViewTextBoxColumn48.HeaderText = "共聴設備３"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "駐車場３"
        Me.DataGridViewTextBoxColumn49.HeaderText = "駐車場３"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "駐車場利用"
        Me.DataGridViewTextBoxColumn50.HeaderText = "駐車場利用"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "駐車場月額"
        Me.DataGridViewTextBoxColumn51.HeaderText = "駐車場月額"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "駐輪場３"
        Me.DataGridViewTextBoxColumn52.HeaderText = "駐輪場３"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "駐輪場利用"
        Me.DataGridViewTextBoxColumn53.HeaderText = "駐輪場利用"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "駐輪場月額"
        Me.DataGridViewTextBoxColumn54.HeaderText = "駐輪場月額"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "設備その他１テキスト"
        Me.DataGridViewTextBoxColumn55.HeaderText = "設備その他１テキスト"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "設備その他２テキスト"
        Me.DataGridViewTextBoxColumn56.HeaderText = "設備その他２テキスト"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "設備その他３テキスト"
        Me.DataGridViewTextBoxColumn57.HeaderText = "設備その他３テキスト"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "電気備考"
        Me.DataGridViewTextBoxColumn58.HeaderText = "電気備考"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "ガス備考"
        Me.DataGridViewTextBoxColumn59.HeaderText = "ガス備考"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "コンロ備考"
        Me.DataGridViewTextBoxColumn60.HeaderText = "コンロ備考"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "台所備考"
        Me.DataGridViewTextBoxColumn61.HeaderText = "台所備考"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "トイレ備考"
        Me.DataGridViewTextBoxColumn62.HeaderText = "トイレ備考"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "浴室備考"
        Me.DataGridViewTextBoxColumn63.HeaderText = "浴室備考"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "洗面所備考"
        Me.DataGridViewTextBoxColumn64.HeaderText = "洗面所備考"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "給湯備考"
        Me.DataGridViewTextBoxColumn65.HeaderText = "給湯備考"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "冷暖房備考"
        Me.DataGridViewTextBoxColumn66.HeaderText = "冷暖房備考"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "照明備考"
        Me.DataGridViewTextBoxColumn67.HeaderText = "照明備考"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        '火災保険の金額2DataGridViewTextBoxColumn
        '
        Me.火災保険の金額2DataGridViewTextBoxColumn.DataPropertyName = "火災保険の金額"
        Me.火災保険の金額2DataGridViewTextBoxColumn.HeaderText = "火災保険の金額"
        Me.火災保険の金額2DataGridViewTextBoxColumn.Name = "火災保険の金額2DataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "保険者"
        Me.DataGridViewTextBoxColumn69.HeaderText = "保険者"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "管理の委託先"
        Me.DataGridViewTextBoxColumn70.HeaderText = "管理の委託先"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "管理の委託先郵便番号"
        Me.DataGridViewTextBoxColumn71.HeaderText = "管理の委託先郵便番号"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "管理の委託先住所１"
        Me.DataGridViewTextBoxColumn72.HeaderText = "管理の委託先住所１"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "管理の委託先住所２"
        Me.DataGridViewTextBoxColumn73.HeaderText = "管理の委託先住所２"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "管理の委託先電話番号"
        Me.DataGridViewTextBoxColumn74.HeaderText = "管理の委託先電話番号"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "管理の委託先担当者氏名"
        Me.DataGridViewTextBoxColumn75.HeaderText = "管理の委託先担当者氏名"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "住居種類"
        Me.DataGridViewTextBoxColumn76.HeaderText = "住居種類"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "所有権にかかる権利に関する事項甲区"
        Me.DataGridViewTextBoxColumn77.HeaderText = "所有権にかかる権利に関する事項甲区"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.DataPropertyName = "駐車場の有無"
        Me.DataGridViewCheckBoxColumn39.HeaderText = "駐車場の有無"
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.DataPropertyName = "設備２チェック"
        Me.DataGridViewCheckBoxColumn40.HeaderText = "設備２チェック"
        Me.DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.DataPropertyName = "設備３チェック"
        Me.DataGridViewCheckBoxColumn41.HeaderText = "設備３チェック"
        Me.DataGridViewCheckBoxColumn41.Name = "DataGridViewCheckBoxColumn41"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "敷金の月数"
        Me.DataGridViewTextBoxColumn78.HeaderText = "敷金の月数"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.DataPropertyName = "設備４チェック"
        Me.DataGridViewCheckBoxColumn42.HeaderText = "設備４チェック"
        Me.DataGridViewCheckBoxColumn42.Name = "DataGridViewCheckBoxColumn42"
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.DataPropertyName = "設備５チェック"
        Me.DataGridViewCheckBoxColumn43.HeaderText = "設備５チェック"
        Me.DataGridViewCheckBoxColumn43.Name = "DataGridViewCheckBoxColumn43"
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.DataPropertyName = "設備６チェック"
        Me.DataGridViewCheckBoxColumn44.HeaderText = "設備６チェック"
        Me.DataGridViewCheckBoxColumn44.Name = "DataGridViewCheckBoxColumn44"
        '
        'DataGridViewCheckBoxColumn45
        '
        Me.DataGridViewCheckBoxColumn45.DataPropertyName = "設備７チェック"
        Me.DataGridViewCheckBoxColumn45.HeaderText = "設備７チェック"
        Me.DataGridViewCheckBoxColumn45.Name = "DataGridViewCheckBoxColumn45"
        '
        'DataGridViewCheckBoxColumn46
        '
        Me.DataGridViewCheckBoxColumn46.DataPropertyName = "設備８チェック"
        Me.DataGridViewCheckBoxColumn46.HeaderText = "設備８チェック"
        Me.DataGridViewCheckBoxColumn46.Name = "DataGridViewCheckBoxColumn46"
        '
        'DataGridViewCheckBoxColumn47
        '
        Me.DataGridViewCheckBoxColumn47.DataPropertyName = "設備９チェック"
        Me.DataGridViewCheckBoxColumn47.HeaderText = "設備９チェック"
        Me.DataGridViewCheckBoxColumn47.Name = "DataGridViewCheckBoxColumn47"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "更新料の月数"
        Me.DataGridViewTextBoxColumn79.HeaderText = "更新料の月数"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "住居表示上の所在地"
        Me.DataGridViewTextBoxColumn80.HeaderText = "住居表示上の所在地"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(710, 62)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(170, 22)
        Me.TextBox1.TabIndex = 234
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(886, 62)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(170, 22)
        Me.TextBox36.TabIndex = 235
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(6, 90)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(170, 22)
        Me.TextBox37.TabIndex = 236
        '
        '物件台帳Label
        '
        Me.物件台帳Label.AutoSize = True
        Me.物件台帳Label.Location = New System.Drawing.Point(218, 299)
        Me.物件台帳Label.Name = "物件台帳Label"
        Me.物件台帳Label.TabIndex = 237
        Me.物件台帳Label.Text = "物件台帳"
        '
        '台帳に追加Button
        '
        Me.台帳に追加Button.Location = New System.Drawing.Point(344, 299)
        Me.台帳に追加Button.Name = "台帳に追加Button"
        Me.台帳に追加Button.Size = New System.Drawing.Size(100, 28)
        Me.台帳に追加Button.TabIndex = 238
        Me.台帳に追加Button.Text = "台帳に追加"
        Me.台帳に追加Button.UseVisualStyleBackColor = True
        '
        '修理履歴
        '
        Me.修理履歴.Controls.Add(Me.Q修理抽出BindingNavigator)
        Me.修理履歴.Controls.Add(Me.修理抽出ToolStrip)
        Me.修理履歴.Controls.Add(Me.Q修理抽出DataGridView)
        Me.修理履歴.Controls.Add(Me.修理管理Button)
        Me.修理履歴.Controls.Add(Me.修理履歴印刷Button)
        Me.修理履歴.Controls.Add(Me.修理履歴Label)
        Me.修理履歴.Location = New System.Drawing.Point(4, 25)
        Me.修理履歴.Name = "修理履歴"
        Me.修理履歴.AutoScroll = True
        Me.修理履歴.Padding = New System.Windows.Forms.Padding(3)
        Me.修理履歴.Size = New System.Drawing.Size(1244, 772)
        Me.修理履歴.TabIndex = 239
        Me.修理履歴.Text = "修理履歴"
        Me.修理履歴.UseVisualStyleBackColor = True
        '
        '修理管理Button
        '
        Me.修理管理Button.Location = New System.Drawing.Point(6, 326)
        Me.修理管理Button.Name = "修理管理Button"
        Me.修理管理Button.Size = New System.Drawing.Size(100, 28)
        Me.修理管理Button.TabIndex = 240
        Me.修理管理Button.Text = "修理管理"
        Me.修理管理Button.UseVisualStyleBackColor = True
        '
        '修理履歴印刷Button
        '
        Me.修理履歴印刷Button.Location = New System.Drawing.Point(112, 326)
        Me.修理履歴印刷Button.Name = "修理履歴印刷Button"
        Me.修理履歴印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.修理履歴印刷Button.TabIndex = 241
        Me.修理履歴印刷Button.Text = "修理履歴印刷"
        Me.修理履歴印刷Button.UseVisualStyleBackColor = True
        '
        '修理履歴Label
        '
        Me.修理履歴Label.AutoSize = True
        Me.修理履歴Label.Location = New System.Drawing.Point(218, 326)
        Me.修理履歴Label.Name = "修理履歴Label"
        Me.修理履歴Label.TabIndex = 242
        Me.修理履歴Label.Text = "修理履歴"
        '
        'Q修理抽出DataGridView
        '
        Me.Q修理抽出DataGridView.AllowUserToAddRows = False
        Me.Q修理抽出DataGridView.AutoGenerateColumns = False
        Me.Q修理抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q修理抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn0, Me.物件コードDataGridViewTextBoxColumn0, Me.修理日DataGridViewTextBoxColumn, Me.修理依頼業者名DataGridViewTextBoxColumn, Me.修理金額DataGridViewTextBoxColumn, Me.修理金額支払日DataGridViewTextBoxColumn, Me.修理箇所DataGridViewTextBoxColumn, Me.修理内容DataGridViewTextBoxColumn})
        Me.Q修理抽出DataGridView.DataSource = Me.Q修理抽出BindingSource
        Me.Q修理抽出DataGridView.Location = New System.Drawing.Point(6, 60)
        Me.Q修理抽出DataGridView.Name = "Q修理抽出DataGridView"
        Me.Q修理抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q修理抽出DataGridView.TabIndex = 243
        '
        '物件コードDataGridViewTextBoxColumn0
        '
        Me.物件コードDataGridViewTextBoxColumn0.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn0.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn0.Name = "物件コードDataGridViewTextBoxColumn0"
        '
        '修理日DataGridViewTextBoxColumn
        '
        Me.修理日DataGridViewTextBoxColumn.DataPropertyName = "修理日"
        Me.修理日DataGridViewTextBoxColumn.HeaderText = "修理日"
        Me.修理日DataGridViewTextBoxColumn.Name = "修理日DataGridViewTextBoxColumn"
        '
        '修理依頼業者名DataGridViewTextBoxColumn
        '
        Me.修理依頼業者名DataGridViewTextBoxColumn.DataPropertyName = "修理依頼業者名"
        Me.修理依頼業者名DataGridViewTextBoxColumn.HeaderText = "修理依頼業者名"
        Me.修理依頼業者名DataGridViewTextBoxColumn.Name = "修理依頼業者名DataGridViewTextBoxColumn"
        '
        '修理金額DataGridViewTextBoxColumn
        '
        Me.修理金額DataGridViewTextBoxColumn.DataPropertyName = "修理金額"
        Me.修理金額DataGridViewTextBoxColumn.HeaderText = "修理金額"
        Me.修理金額DataGridViewTextBoxColumn.Name = "修理金額DataGridViewTextBoxColumn"
        '
        '修理金額支払日DataGridViewTextBoxColumn
        '
        Me.修理金額支払日DataGridViewTextBoxColumn.DataPropertyName = "修理金額支払日"
        Me.修理金額支払日DataGridViewTextBoxColumn.HeaderText = "修理金額支払日"
        Me.修理金額支払日DataGridViewTextBoxColumn.Name = "修理金額支払日DataGridViewTextBoxColumn"
        '
        '修理箇所DataGridViewTextBoxColumn
        '
        Me.修理箇所DataGridViewTextBoxColumn.DataPropertyName = "修理箇所"
        Me.修理箇所DataGridViewTextBoxColumn.HeaderText = "修理箇所"
        Me.修理箇所DataGridViewTextBoxColumn.Name = "修理箇所DataGridViewTextBoxColumn"
        '
        '修理内容DataGridViewTextBoxColumn
        '
        Me.修理内容DataGridViewTextBoxColumn.DataPropertyName = "修理内容"
        Me.修理内容DataGridViewTextBoxColumn.HeaderText = "修理内容"
        Me.修理内容DataGridViewTextBoxColumn.Name = "修理内容DataGridViewTextBoxColumn"
        '
        '明細コードDataGridViewTextBoxColumn0
        '
        Me.明細コードDataGridViewTextBoxColumn0.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn0.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn0.Name = "明細コードDataGridViewTextBoxColumn0"
        '
        'Q修理抽出BindingNavigator
        '
        Me.Q修理抽出BindingNavigator.AddNewItem = Me.ToolStripButton1
        Me.Q修理抽出BindingNavigator.BindingSource = Me.Q修理抽出BindingSource
        Me.Q修理抽出BindingNavigator.CountItem = Me.ToolStripLabel1
        Me.Q修理抽出BindingNavigator.DeleteItem = Me.ToolStripButton2
        Me.Q修理抽出BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripSeparator5, Me.ToolStripButton1, Me.ToolStripButton2, Me.T貸主BindingNavigatorSaveItem, Me.ToolStripMenuItem1})
        Me.Q修理抽出BindingNavigator.MoveFirstItem = Me.ToolStripButton3
        Me.Q修理抽出BindingNavigator.MoveLastItem = Me.ToolStripButton6
        Me.Q修理抽出BindingNavigator.MoveNextItem = Me.ToolStripButton5
        Me.Q修理抽出BindingNavigator.MovePreviousItem = Me.ToolStripButton4
        Me.Q修理抽出BindingNavigator.PositionItem = Me.ToolStripTextBox1
        Me.Q修理抽出BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Q修理抽出BindingNavigator.Name = "Q修理抽出BindingNavigator"
        Me.Q修理抽出BindingNavigator.Size = New System.Drawing.Size(1230, 25)
        Me.Q修理抽出BindingNavigator.TabIndex = 244
        Me.Q修理抽出BindingNavigator.Text = "Q修理抽出BindingNavigator"
        '
        '修理抽出ToolStrip
        '
        Me.修理抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.物件コードToolStripLabel, Me.修理抽出ToolStripButton})
        Me.修理抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.修理抽出ToolStrip.Name = "修理抽出ToolStrip"
        Me.修理抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.修理抽出ToolStrip.TabIndex = 245
        Me.修理抽出ToolStrip.Text = "修理抽出ToolStrip"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(182, 90)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(170, 22)
        Me.TextBox23.TabIndex = 246
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(358, 90)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(170, 22)
        Me.TextBox24.TabIndex = 247
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(534, 90)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(170, 22)
        Me.TextBox25.TabIndex = 248
        '
        '損害保険
        '
        Me.損害保険.Controls.Add(Me.Q損害保険抽出BindingNavigator)
        Me.損害保険.Controls.Add(Me.損害保険ToolStrip)
        Me.損害保険.Controls.Add(Me.Q損害保険抽出DataGridView)
        Me.損害保険.Controls.Add(Me.損保管理Button)
        Me.損害保険.Controls.Add(Me.損害保険履歴印刷Button)
        Me.損害保険.Controls.Add(Me.損害保険履歴Label)
        Me.損害保険.Location = New System.Drawing.Point(4, 25)
        Me.損害保険.Name = "損害保険"
        Me.損害保険.AutoScroll = True
        Me.損害保険.Padding = New System.Windows.Forms.Padding(3)
        Me.損害保険.Size = New System.Drawing.Size(1244, 772)
        Me.損害保険.TabIndex = 249
        Me.損害保険.Text = "損害保険"
        Me.損害保険.UseVisualStyleBackColor = True
        '
        '損保管理Button
        '
        Me.損保管理Button.Location = New System.Drawing.Point(6, 326)
        Me.損保管理Button.Name = "損保管理Button"
        Me.損保管理Button.Size = New System.Drawing.Size(100, 28)
        Me.損保管理Button.TabIndex = 250
        Me.損保管理Button.Text = "損保管理"
        Me.損保管理Button.UseVisualStyleBackColor = True
        '
        '損害保険履歴印刷Button
        '
        Me.損害保険履歴印刷Button.Location = New System.Drawing.Point(112, 326)
        Me.損害保険履歴印刷Button.Name = "損害保険履歴印刷Button"
        Me.損害保険履歴印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.損害保険履歴印刷Button.TabIndex = 251
        Me.損害保険履歴印刷Button.Text = "損害保険履歴印刷"
        Me.損害保険履歴印刷Button.UseVisualStyleBackColor = True
        '
        '損害保険履歴Label
        '
        Me.損害保険履歴Label.AutoSize = True
        Me.損害保険履歴Label.Location = New System.Drawing.Point(218, 326)
        Me.損害保険履歴Label.Name = "損害保険履歴Label"
        Me.損害保険履歴Label.TabIndex = 252
        Me.損害保険履歴Label.Text = "損害保険履歴"
        '
        'Q損害保険抽出DataGridView
        '
        Me.Q損害保険抽出DataGridView.AllowUserToAddRows = False
        Me.Q損害保険抽出DataGridView.AutoGenerateColumns = False
        Me.Q損害保険抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q損害保険抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.明細コードDataGridViewTextBoxColumn, Me.物件コードDataGridViewTextBoxColumn2, Me.保険会社名DataGridViewTextBoxColumn, Me.保険契約日DataGridViewTextBoxColumn, Me.保険開始日DataGridViewTextBoxColumn, Me.保険終了日DataGridViewTextBoxColumn2, Me.備考})
        Me.Q損害保険抽出DataGridView.DataSource = Me.Q損害保険抽出BindingSource
        Me.Q損害保険抽出DataGridView.Location = New System.Drawing.Point(6, 60)
        Me.Q損害保険抽出DataGridView.Name = "Q損害保険抽出DataGridView"
        Me.Q損害保険抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q損害保険抽出DataGridView.TabIndex = 253
        '
        '物件コードDataGridViewTextBoxColumn2
        '
        Me.物件コードDataGridViewTextBoxColumn2.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn2.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn2.Name = "物件コードDataGridViewTextBoxColumn2"
        '
        '保険会社名DataGridViewTextBoxColumn
        '
        Me.保険会社名DataGridViewTextBoxColumn.DataPropertyName = "保険会社名"
        Me.保険会社名DataGridViewTextBoxColumn.HeaderText = "保険会社名"
        Me.保険会社名DataGridViewTextBoxColumn.Name = "保険会社名DataGridViewTextBoxColumn"
        '
        '保険契約日DataGridViewTextBoxColumn
        '
        Me.保険契約日DataGridViewTextBoxColumn.DataPropertyName = "保険契約日"
        Me.保険契約日DataGridViewTextBoxColumn.HeaderText = "保険契約日"
        Me.保険契約日DataGridViewTextBoxColumn.Name = "保険契約日DataGridViewTextBoxColumn"
        '
        '保険開始日DataGridViewTextBoxColumn
        '
        Me.保険開始日DataGridViewTextBoxColumn.DataPropertyName = "保険開始日"
        Me.保険開始日DataGridViewTextBoxColumn.HeaderText = "保険開始日"
        Me.保険開始日DataGridViewTextBoxColumn.Name = "保険開始日DataGridViewTextBoxColumn"
        '
        '保険終了日DataGridViewTextBoxColumn2
        '
        Me.保険終了日DataGridViewTextBoxColumn2.DataPropertyName = "保険終了日"
        Me.保険終了日DataGridViewTextBoxColumn2.HeaderText = "保険終了日"
        Me.保険終了日DataGridViewTextBoxColumn2.Name = "保険終了日DataGridViewTextBoxColumn2"
        '
        '備考
        '
        Me.備考.DataPropertyName = "備考"
        Me.備考.HeaderText = "備考"
        Me.備考.Name = "備考"
        '
        'Q損害保険抽出BindingNavigator
        '
        Me.Q損害保険抽出BindingNavigator.AddNewItem = Me.ToolStripButton14
        Me.Q損害保険抽出BindingNavigator.BindingSource = Me.Q損害保険抽出BindingSource
        Me.Q損害保険抽出BindingNavigator.CountItem = Me.ToolStripLabel3
        Me.Q損害保険抽出BindingNavigator.DeleteItem = Me.ToolStripButton15
        Me.Q損害保険抽出BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripSeparator13, Me.ToolStripTextBox3, Me.ToolStripLabel3, Me.ToolStripSeparator14, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripSeparator15, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton20, Me.ToolStripMenuItem19})
        Me.Q損害保険抽出BindingNavigator.MoveFirstItem = Me.ToolStripButton16
        Me.Q損害保険抽出BindingNavigator.MoveLastItem = Me.ToolStripButton19
        Me.Q損害保険抽出BindingNavigator.MoveNextItem = Me.ToolStripButton18
        Me.Q損害保険抽出BindingNavigator.MovePreviousItem = Me.ToolStripButton17
        Me.Q損害保険抽出BindingNavigator.PositionItem = Me.ToolStripTextBox3
        Me.Q損害保険抽出BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Q損害保険抽出BindingNavigator.Name = "Q損害保険抽出BindingNavigator"
        Me.Q損害保険抽出BindingNavigator.Size = New System.Drawing.Size(1230, 25)
        Me.Q損害保険抽出BindingNavigator.TabIndex = 254
        Me.Q損害保険抽出BindingNavigator.Text = "Q損害保険抽出BindingNavigator"
        '
        '損害保険ToolStrip
        '
        Me.損害保険ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.損害保険ToolStripButton})
        Me.損害保険ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.損害保険ToolStrip.Name = "損害保険ToolStrip"
        Me.損害保険ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.損害保険ToolStrip.TabIndex = 255
        Me.損害保険ToolStrip.Text = "損害保険ToolStrip"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(710, 90)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(170, 22)
        Me.TextBox29.TabIndex = 256
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(886, 90)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(170, 22)
        Me.TextBox30.TabIndex = 257
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(6, 118)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(170, 22)
        Me.TextBox31.TabIndex = 258
        '
        '支払履歴
        '
        Me.支払履歴.Controls.Add(Me.Q支払抽出物件DataGridView)
        Me.支払履歴.Controls.Add(Me.支払履歴印刷Button)
        Me.支払履歴.Controls.Add(Me.支払管理Button)
        Me.支払履歴.Controls.Add(Me.支払履歴Label)
        Me.支払履歴.Location = New System.Drawing.Point(4, 25)
        Me.支払履歴.Name = "支払履歴"
        Me.支払履歴.AutoScroll = True
        Me.支払履歴.Padding = New System.Windows.Forms.Padding(3)
        Me.支払履歴.Size = New System.Drawing.Size(1244, 772)
        Me.支払履歴.TabIndex = 259
        Me.支払履歴.Text = "支払履歴"
        Me.支払履歴.UseVisualStyleBackColor = True
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(182, 118)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(170, 22)
        Me.TextBox39.TabIndex = 260
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(358, 118)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(170, 22)
        Me.TextBox40.TabIndex = 261
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(534, 118)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(170, 22)
        Me.TextBox41.TabIndex = 262
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(710, 118)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(170, 22)
        Me.TextBox42.TabIndex = 263
        '
        '支払履歴印刷Button
        '
        Me.支払履歴印刷Button.Location = New System.Drawing.Point(6, 272)
        Me.支払履歴印刷Button.Name = "支払履歴印刷Button"
        Me.支払履歴印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.支払履歴印刷Button.TabIndex = 264
        Me.支払履歴印刷Button.Text = "支払履歴印刷"
        Me.支払履歴印刷Button.UseVisualStyleBackColor = True
        '
        'Q物件賃料共益費駐車場代金合計抽出DataGridView2
        '
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.AllowUserToAddRows = False
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.AutoGenerateColumns = False
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn17, Me.種類DataGridViewTextBoxColumn17, Me.物件名称DataGridViewTextBoxColumn17, Me.指定場所DataGridViewTextBoxColumn17, Me.賃料DataGridViewTextBoxColumn17, Me.共益費の金額DataGridViewTextBoxColumn17, Me.駐車場の金額DataGridViewTextBoxColumn17, Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn17})
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.DataSource = Me.Q物件賃料共益費駐車場代金合計抽出BindingSource
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.Location = New System.Drawing.Point(6, 60)
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.Name = "Q物件賃料共益費駐車場代金合計抽出DataGridView2"
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.Size = New System.Drawing.Size(1200, 260)
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2.TabIndex = 265
        '
        '物件コードDataGridViewTextBoxColumn17
        '
        Me.物件コードDataGridViewTextBoxColumn17.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn17.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn17.Name = "物件コードDataGridViewTextBoxColumn17"
        '
        '種類DataGridViewTextBoxColumn17
        '
        Me.種類DataGridViewTextBoxColumn17.DataPropertyName = "種類"
        Me.種類DataGridViewTextBoxColumn17.HeaderText = "種類"
        Me.種類DataGridViewTextBoxColumn17.Name = "種類DataGridViewTextBoxColumn17"
        '
        '物件名称DataGridViewTextBoxColumn17
        '
        Me.物件名称DataGridViewTextBoxColumn17.DataPropertyName = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn17.HeaderText = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn17.Name = "物件名称DataGridViewTextBoxColumn17"
        '
        '指定場所DataGridViewTextBoxColumn17
        '
        Me.指定場所DataGridViewTextBoxColumn17.DataPropertyName = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn17.HeaderText = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn17.Name = "指定場所DataGridViewTextBoxColumn17"
        '
        '賃料DataGridViewTextBoxColumn17
        '
        Me.賃料DataGridViewTextBoxColumn17.DataPropertyName = "賃料"
        Me.賃料DataGridViewTextBoxColumn17.HeaderText = "賃料"
        Me.賃料DataGridViewTextBoxColumn17.Name = "賃料DataGridViewTextBoxColumn17"
        '
        '共益費の金額DataGridViewTextBoxColumn17
        '
        Me.共益費の金額DataGridViewTextBoxColumn17.DataPropertyName = "共益費の金額"
        Me.共益費の金額DataGridViewTextBoxColumn17.HeaderText = "共益費の金額"
        Me.共益費の金額DataGridViewTextBoxColumn17.Name = "共益費の金額DataGridViewTextBoxColumn17"
        '
        '駐車場の金額DataGridViewTextBoxColumn17
        '
        Me.駐車場の金額DataGridViewTextBoxColumn17.DataPropertyName = "駐車場の金額"
        Me.駐車場の金額DataGridViewTextBoxColumn17.HeaderText = "駐車場の金額"
        Me.駐車場の金額DataGridViewTextBoxColumn17.Name = "駐車場の金額DataGridViewTextBoxColumn17"
        '
        '賃料共益費駐車場代金合計DataGridViewTextBoxColumn17
        '
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn17.DataPropertyName = "賃料共益費駐車場代金合計"
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn17.HeaderText = "賃料共益費駐車場代金合計"
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn17.Name = "賃料共益費駐車場代金合計DataGridViewTextBoxColumn17"
        '
        '支払管理Button
        '
        Me.支払管理Button.Location = New System.Drawing.Point(112, 272)
        Me.支払管理Button.Name = "支払管理Button"
        Me.支払管理Button.Size = New System.Drawing.Size(100, 28)
        Me.支払管理Button.TabIndex = 266
        Me.支払管理Button.Text = "支払管理"
        Me.支払管理Button.UseVisualStyleBackColor = True
        '
        '支払履歴Label
        '
        Me.支払履歴Label.AutoSize = True
        Me.支払履歴Label.Location = New System.Drawing.Point(218, 272)
        Me.支払履歴Label.Name = "支払履歴Label"
        Me.支払履歴Label.TabIndex = 267
        Me.支払履歴Label.Text = "支払履歴"
        '
        'Q支払抽出物件DataGridView
        '
        Me.Q支払抽出物件DataGridView.AllowUserToAddRows = False
        Me.Q支払抽出物件DataGridView.AutoGenerateColumns = False
        Me.Q支払抽出物件DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q支払抽出物件DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn4, Me.貸主名DataGridViewTextBoxColumn4, Me.借主名DataGridViewTextBoxColumn4, Me.日付DataGridViewTextBoxColumn, Me.費目DataGridViewTextBoxColumn, Me.金額DataGridViewTextBoxColumn, Me.相殺日DataGridViewTextBoxColumn, Me.備考DataGridViewTextBoxColumn4, Me.明細コードDataGridViewTextBoxColumn4})
        Me.Q支払抽出物件DataGridView.DataSource = Me.Q支払抽出物件BindingSource
        Me.Q支払抽出物件DataGridView.Location = New System.Drawing.Point(6, 6)
        Me.Q支払抽出物件DataGridView.Name = "Q支払抽出物件DataGridView"
        Me.Q支払抽出物件DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q支払抽出物件DataGridView.TabIndex = 268
        '
        '物件コードDataGridViewTextBoxColumn4
        '
        Me.物件コードDataGridViewTextBoxColumn4.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn4.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn4.Name = "物件コードDataGridViewTextBoxColumn4"
        '
        '日付DataGridViewTextBoxColumn
        '
        Me.日付DataGridViewTextBoxColumn.DataPropertyName = "日付"
        Me.日付DataGridViewTextBoxColumn.HeaderText = "日付"
        Me.日付DataGridViewTextBoxColumn.Name = "日付DataGridViewTextBoxColumn"
        '
        '費目DataGridViewTextBoxColumn
        '
        Me.費目DataGridViewTextBoxColumn.DataPropertyName = "費目"
        Me.費目DataGridViewTextBoxColumn.HeaderText = "費目"
        Me.費目DataGridViewTextBoxColumn.Name = "費目DataGridViewTextBoxColumn"
        '
        '相殺日DataGridViewTextBoxColumn
        '
        Me.相殺日DataGridViewTextBoxColumn.DataPropertyName = "相殺日"
        Me.相殺日DataGridViewTextBoxColumn.HeaderText = "相殺日"
        Me.相殺日DataGridViewTextBoxColumn.Name = "相殺日DataGridViewTextBoxColumn"
        '
        '金額DataGridViewTextBoxColumn
        '
        Me.金額DataGridViewTextBoxColumn.DataPropertyName = "金額"
        Me.金額DataGridViewTextBoxColumn.HeaderText = "金額"
        Me.金額DataGridViewTextBoxColumn.Name = "金額DataGridViewTextBoxColumn"
        '
        '貸主名DataGridViewTextBoxColumn4
        '
        Me.貸主名DataGridViewTextBoxColumn4.DataPropertyName = "貸主名"
        Me.貸主名DataGridViewTextBoxColumn4.HeaderText = "貸主名"
        Me.貸主名DataGridViewTextBoxColumn4.Name = "貸主名DataGridViewTextBoxColumn4"
        '
        '借主名DataGridViewTextBoxColumn4
        '
        Me.借主名DataGridViewTextBoxColumn4.DataPropertyName = "借主名"
        Me.借主名DataGridViewTextBoxColumn4.HeaderText = "借主名"
        Me.借主名DataGridViewTextBoxColumn4.Name = "借主名DataGridViewTextBoxColumn4"
        '
        '備考DataGridViewTextBoxColumn4
        '
        Me.備考DataGridViewTextBoxColumn4.DataPropertyName = "備考"
        Me.備考DataGridViewTextBoxColumn4.HeaderText = "備考"
        Me.備考DataGridViewTextBoxColumn4.Name = "備考DataGridViewTextBoxColumn4"
        '
        '明細コードDataGridViewTextBoxColumn4
        '
        Me.明細コードDataGridViewTextBoxColumn4.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn4.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn4.Name = "明細コードDataGridViewTextBoxColumn4"
        '
        '入金履歴
        '
        Me.入金履歴.Controls.Add(Me.Q管理抽出BindingNavigator)
        Me.入金履歴.Controls.Add(Me.管理抽出ToolStrip)
        Me.入金履歴.Controls.Add(Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2)
        Me.入金履歴.Controls.Add(Me.Q物件賃料共益費駐車場代金合計抽出DataGridView)
        Me.入金履歴.Controls.Add(Me.Q管理抽出DataGridView)
        Me.入金履歴.Controls.Add(Me.入金履歴印刷Button)
        Me.入金履歴.Controls.Add(Me.入金管理Button)
        Me.入金履歴.Controls.Add(Me.入金履歴Label)
        Me.入金履歴.Controls.Add(Me.計算書Button)
        Me.入金履歴.Location = New System.Drawing.Point(4, 25)
        Me.入金履歴.Name = "入金履歴"
        Me.入金履歴.AutoScroll = True
        Me.入金履歴.Padding = New System.Windows.Forms.Padding(3)
        Me.入金履歴.Size = New System.Drawing.Size(1244, 772)
        Me.入金履歴.TabIndex = 269
        Me.入金履歴.Text = "入金履歴"
        Me.入金履歴.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(886, 118)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(170, 22)
        Me.TextBox38.TabIndex = 270
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(6, 146)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(170, 22)
        Me.TextBox26.TabIndex = 271
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(182, 146)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(170, 22)
        Me.TextBox27.TabIndex = 272
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(358, 146)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(170, 22)
        Me.TextBox28.TabIndex = 273
        '
        '入金履歴印刷Button
        '
        Me.入金履歴印刷Button.Location = New System.Drawing.Point(6, 858)
        Me.入金履歴印刷Button.Name = "入金履歴印刷Button"
        Me.入金履歴印刷Button.Size = New System.Drawing.Size(100, 28)
        Me.入金履歴印刷Button.TabIndex = 274
        Me.入金履歴印刷Button.Text = "入金履歴印刷"
        Me.入金履歴印刷Button.UseVisualStyleBackColor = True
        '
        'Q物件賃料共益費駐車場代金合計抽出DataGridView
        '
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.AllowUserToAddRows = False
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.AutoGenerateColumns = False
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn, Me.種類DataGridViewTextBoxColumn, Me.物件名称DataGridViewTextBoxColumn, Me.指定場所DataGridViewTextBoxColumn, Me.賃料DataGridViewTextBoxColumn, Me.共益費の金額DataGridViewTextBoxColumn, Me.駐車場の金額DataGridViewTextBoxColumn, Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn})
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.DataSource = Me.Q物件賃料共益費駐車場代金合計抽出BindingSource
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.Location = New System.Drawing.Point(6, 326)
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.Name = "Q物件賃料共益費駐車場代金合計抽出DataGridView"
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q物件賃料共益費駐車場代金合計抽出DataGridView.TabIndex = 275
        '
        '物件コードDataGridViewTextBoxColumn
        '
        Me.物件コードDataGridViewTextBoxColumn.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn.Name = "物件コードDataGridViewTextBoxColumn"
        '
        '種類DataGridViewTextBoxColumn
        '
        Me.種類DataGridViewTextBoxColumn.DataPropertyName = "種類"
        Me.種類DataGridViewTextBoxColumn.HeaderText = "種類"
        Me.種類DataGridViewTextBoxColumn.Name = "種類DataGridViewTextBoxColumn"
        '
        '物件名称DataGridViewTextBoxColumn
        '
        Me.物件名称DataGridViewTextBoxColumn.DataPropertyName = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.HeaderText = "物件名称"
        Me.物件名称DataGridViewTextBoxColumn.Name = "物件名称DataGridViewTextBoxColumn"
        '
        '指定場所DataGridViewTextBoxColumn
        '
        Me.指定場所DataGridViewTextBoxColumn.DataPropertyName = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.HeaderText = "指定場所"
        Me.指定場所DataGridViewTextBoxColumn.Name = "指定場所DataGridViewTextBoxColumn"
        '
        '賃料DataGridViewTextBoxColumn
        '
        Me.賃料DataGridViewTextBoxColumn.DataPropertyName = "賃料"
        Me.賃料DataGridViewTextBoxColumn.HeaderText = "賃料"
        Me.賃料DataGridViewTextBoxColumn.Name = "賃料DataGridViewTextBoxColumn"
        '
        '共益費の金額DataGridViewTextBoxColumn
        '
        Me.共益費の金額DataGridViewTextBoxColumn.DataPropertyName = "共益費の金額"
        Me.共益費の金額DataGridViewTextBoxColumn.HeaderText = "共益費の金額"
        Me.共益費の金額DataGridViewTextBoxColumn.Name = "共益費の金額DataGridViewTextBoxColumn"
        '
        '駐車場の金額DataGridViewTextBoxColumn
        '
        Me.駐車場の金額DataGridViewTextBoxColumn.DataPropertyName = "駐車場の金額"
        Me.駐車場の金額DataGridViewTextBoxColumn.HeaderText = "駐車場の金額"
        Me.駐車場の金額DataGridViewTextBoxColumn.Name = "駐車場の金額DataGridViewTextBoxColumn"
        '
        '賃料共益費駐車場代金合計DataGridViewTextBoxColumn
        '
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn.DataPropertyName = "賃料共益費駐車場代金合計"
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn.HeaderText = "賃料共益費駐車場代金合計"
        Me.賃料共益費駐車場代金合計DataGridViewTextBoxColumn.Name = "賃料共益費駐車場代金合計DataGridViewTextBoxColumn"
        '
        '入金管理Button
        '
        Me.入金管理Button.Location = New System.Drawing.Point(112, 858)
        Me.入金管理Button.Name = "入金管理Button"
        Me.入金管理Button.Size = New System.Drawing.Size(100, 28)
        Me.入金管理Button.TabIndex = 276
        Me.入金管理Button.Text = "入金管理"
        Me.入金管理Button.UseVisualStyleBackColor = True
        '
        '入金履歴Label
        '
        Me.入金履歴Label.AutoSize = True
        Me.入金履歴Label.Location = New System.Drawing.Point(218, 858)
        Me.入金履歴Label.Name = "入金履歴Label"
        Me.入金履歴Label.TabIndex = 277
        Me.入金履歴Label.Text = "入金履歴"
        '
        'Q管理抽出BindingNavigator
        '
        Me.Q管理抽出BindingNavigator.AddNewItem = Me.ToolStripButton7
        Me.Q管理抽出BindingNavigator.BindingSource = Me.Q管理抽出BindingSource
        Me.Q管理抽出BindingNavigator.CountItem = Me.ToolStripLabel2
        Me.Q管理抽出BindingNavigator.DeleteItem = Me.ToolStripButton8
        Me.Q管理抽出BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator8, Me.ToolStripTextBox2, Me.ToolStripLabel2, Me.ToolStripSeparator9, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripSeparator10, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton13, Me.ToolStripMenuItem10})
        Me.Q管理抽出BindingNavigator.MoveFirstItem = Me.ToolStripButton9
        Me.Q管理抽出BindingNavigator.MoveLastItem = Me.ToolStripButton12
        Me.Q管理抽出BindingNavigator.MoveNextItem = Me.ToolStripButton11
        Me.Q管理抽出BindingNavigator.MovePreviousItem = Me.ToolStripButton10
        Me.Q管理抽出BindingNavigator.PositionItem = Me.ToolStripTextBox2
        Me.Q管理抽出BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Q管理抽出BindingNavigator.Name = "Q管理抽出BindingNavigator"
        Me.Q管理抽出BindingNavigator.Size = New System.Drawing.Size(1230, 25)
        Me.Q管理抽出BindingNavigator.TabIndex = 278
        Me.Q管理抽出BindingNavigator.Text = "Q管理抽出BindingNavigator"
        '
        'Q管理抽出DataGridView
        '
        Me.Q管理抽出DataGridView.AllowUserToAddRows = False
        Me.Q管理抽出DataGridView.AutoGenerateColumns = False
        Me.Q管理抽出DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Q管理抽出DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.物件コードDataGridViewTextBoxColumn1, Me.借主名DataGridViewTextBoxColumn, Me.入金日DataGridViewTextBoxColumn, Me.入金者DataGridViewTextBoxColumn, Me.入金額DataGridViewTextBoxColumn, Me.入金方法DataGridViewTextBoxColumn, Me.入金科目DataGridViewTextBoxColumn, Me.年月DataGridViewTextBoxColumn, Me.顛末DataGridViewTextBoxColumn, Me.摘要DataGridViewTextBoxColumn, Me.明細コードDataGridViewTextBoxColumn1})
        Me.Q管理抽出DataGridView.DataSource = Me.Q管理抽出BindingSource
        Me.Q管理抽出DataGridView.Location = New System.Drawing.Point(6, 592)
        Me.Q管理抽出DataGridView.Name = "Q管理抽出DataGridView"
        Me.Q管理抽出DataGridView.Size = New System.Drawing.Size(1200, 260)
        Me.Q管理抽出DataGridView.TabIndex = 279
        '
        '物件コードDataGridViewTextBoxColumn1
        '
        Me.物件コードDataGridViewTextBoxColumn1.DataPropertyName = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn1.HeaderText = "物件コード"
        Me.物件コードDataGridViewTextBoxColumn1.Name = "物件コードDataGridViewTextBoxColumn1"
        '
        '入金日DataGridViewTextBoxColumn
        '
        Me.入金日DataGridViewTextBoxColumn.DataPropertyName = "入金日"
        Me.入金日DataGridViewTextBoxColumn.HeaderText = "入金日"
        Me.入金日DataGridViewTextBoxColumn.Name = "入金日DataGridViewTextBoxColumn"
        '
        '入金額DataGridViewTextBoxColumn
        '
        Me.入金額DataGridViewTextBoxColumn.DataPropertyName = "入金額"
        Me.入金額DataGridViewTextBoxColumn.HeaderText = "入金額"
        Me.入金額DataGridViewTextBoxColumn.Name = "入金額DataGridViewTextBoxColumn"
        '
        '入金方法DataGridViewTextBoxColumn
        '
        Me.入金方法DataGridViewTextBoxColumn.DataPropertyName = "入金方法"
        Me.入金方法DataGridViewTextBoxColumn.HeaderText = "入金方法"
        Me.入金方法DataGridViewTextBoxColumn.Name = "入金方法DataGridViewTextBoxColumn"
        '
        '入金科目DataGridViewTextBoxColumn
        '
        Me.入金科目DataGridViewTextBoxColumn.DataPropertyName = "入金科目"
        Me.入金科目DataGridViewTextBoxColumn.HeaderText = "入金科目"
        Me.入金科目DataGridViewTextBoxColumn.Name = "入金科目DataGridViewTextBoxColumn"
        '
        '年月DataGridViewTextBoxColumn
        '
        Me.年月DataGridViewTextBoxColumn.DataPropertyName = "年月"
        Me.年月DataGridViewTextBoxColumn.HeaderText = "年月"
        Me.年月DataGridViewTextBoxColumn.Name = "年月DataGridViewTextBoxColumn"
        '
        '入金者DataGridViewTextBoxColumn
        '
        Me.入金者DataGridViewTextBoxColumn.DataPropertyName = "入金者"
        Me.入金者DataGridViewTextBoxColumn.HeaderText = "入金者"
        Me.入金者DataGridViewTextBoxColumn.Name = "入金者DataGridViewTextBoxColumn"
        '
        '借主名DataGridViewTextBoxColumn
        '
        Me.借主名DataGridViewTextBoxColumn.DataPropertyName = "借主名"
        Me.借主名DataGridViewTextBoxColumn.HeaderText = "借主名"
        Me.借主名DataGridViewTextBoxColumn.Name = "借主名DataGridViewTextBoxColumn"
        '
        '顛末DataGridViewTextBoxColumn
        '
        Me.顛末DataGridViewTextBoxColumn.DataPropertyName = "顛末"
        Me.顛末DataGridViewTextBoxColumn.HeaderText = "顛末"
        Me.顛末DataGridViewTextBoxColumn.Name = "顛末DataGridViewTextBoxColumn"
        '
        '摘要DataGridViewTextBoxColumn
        '
        Me.摘要DataGridViewTextBoxColumn.DataPropertyName = "摘要"
        Me.摘要DataGridViewTextBoxColumn.HeaderText = "摘要"
        Me.摘要DataGridViewTextBoxColumn.Name = "摘要DataGridViewTextBoxColumn"
        '
        '明細コードDataGridViewTextBoxColumn1
        '
        Me.明細コードDataGridViewTextBoxColumn1.DataPropertyName = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.HeaderText = "明細コード"
        Me.明細コードDataGridViewTextBoxColumn1.Name = "明細コードDataGridViewTextBoxColumn1"
        '
        '管理抽出ToolStrip
        '
        Me.管理抽出ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.管理抽出ToolStripButton})
        Me.管理抽出ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.管理抽出ToolStrip.Name = "管理抽出ToolStrip"
        Me.管理抽出ToolStrip.Size = New System.Drawing.Size(1230, 25)
        Me.管理抽出ToolStrip.TabIndex = 280
        Me.管理抽出ToolStrip.Text = "管理抽出ToolStrip"
        '
        '契約書重説その4
        '
        Me.契約書重説その4.Controls.Add(Me.契約書フォルダを開くLinkLabel)
        Me.契約書重説その4.Controls.Add(Me.駅コードTextBox)
        Me.契約書重説その4.Controls.Add(Me.駅名TextBox2)
        Me.契約書重説その4.Controls.Add(Me.鉄道名TextBox2)
        Me.契約書重説その4.Controls.Add(Me.鉄道コードTextBox)
        Me.契約書重説その4.Controls.Add(Me.市区町村情報LinkLabel)
        Me.契約書重説その4.Controls.Add(Me.物件市区町村コードTextBox)
        Me.契約書重説その4.Controls.Add(Me.物件市区町村名TextBox)
        Me.契約書重説その4.Controls.Add(Me.物件都道府県名TextBox)
        Me.契約書重説その4.Controls.Add(Me.物件都道府県コードTextBox)
        Me.契約書重説その4.Controls.Add(Me.物件住所TextBox)
        Me.契約書重説その4.Controls.Add(Me.TextBox32)
        Me.契約書重説その4.Controls.Add(Me.TextBox33)
        Me.契約書重説その4.Controls.Add(Me.TextBox34)
        Me.契約書重説その4.Controls.Add(Me.TextBox43)
        Me.契約書重説その4.Controls.Add(Me.TextBox44)
        Me.契約書重説その4.Controls.Add(Me.TextBox45)
        Me.契約書重説その4.Controls.Add(Me.TextBox1)
        Me.契約書重説その4.Controls.Add(Me.TextBox36)
        Me.契約書重説その4.Controls.Add(Me.TextBox37)
        Me.契約書重説その4.Controls.Add(Me.TextBox23)
        Me.契約書重説その4.Controls.Add(Me.TextBox24)
        Me.契約書重説その4.Controls.Add(Me.TextBox25)
        Me.契約書重説その4.Controls.Add(Me.TextBox29)
        Me.契約書重説その4.Controls.Add(Me.TextBox30)
        Me.契約書重説その4.Controls.Add(Me.TextBox31)
        Me.契約書重説その4.Controls.Add(Me.TextBox39)
        Me.契約書重説その4.Controls.Add(Me.TextBox40)
        Me.契約書重説その4.Controls.Add(Me.TextBox41)
        Me.契約書重説その4.Controls.Add(Me.TextBox42)
        Me.契約書重説その4.Controls.Add(Me.TextBox38)
        Me.契約書重説その4.Controls.Add(Me.TextBox26)
        Me.契約書重説その4.Controls.Add(Me.TextBox27)
        Me.契約書重説その4.Controls.Add(Me.TextBox28)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者GroupBox)
        Me.契約書重説その4.Controls.Add(共同仲介者電話番号Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者電話番号ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者代表者氏名Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者代表者氏名ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者商号Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者商号ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者宅建主任県省庁Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者宅建主任県省庁ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者宅建主任知事大臣Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者宅建主任知事大臣ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者知事大臣Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者知事大臣ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者県Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者県ComboBox)
        Me.契約書重説その4.Controls.Add(共同仲介者免許回数Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者免許回数TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者免許番号Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者免許番号TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者免許年月日Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者免許年月日TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者主たる事務所所在地Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者主たる事務所所在地TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者宅建主任Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者宅建主任TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者宅地建物取引業保証協会の名称及び所在地Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者宅建主任登録番号Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者宅建主任登録番号TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者所属地方本部の名前及び所在地Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者所属地方本部の名前及び所在地TextBox)
        Me.契約書重説その4.Controls.Add(共同仲介者弁済業務保証金の供託所及び所在地Label)
        Me.契約書重説その4.Controls.Add(Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox)
        Me.契約書重説その4.Controls.Add(Me.TextBox20)
        Me.契約書重説その4.Controls.Add(Me.TextBox21)
        Me.契約書重説その4.Controls.Add(Me.TextBox22)
        Me.契約書重説その4.Controls.Add(Me.TxtImageNoteTextBox)
        Me.契約書重説その4.Controls.Add(添付資料１Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料１TextBox)
        Me.契約書重説その4.Controls.Add(添付資料２Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料２TextBox)
        Me.契約書重説その4.Controls.Add(添付資料３Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料３TextBox)
        Me.契約書重説その4.Controls.Add(添付資料４Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料４TextBox)
        Me.契約書重説その4.Controls.Add(添付資料５Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料５TextBox)
        Me.契約書重説その4.Controls.Add(添付資料６Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料６TextBox)
        Me.契約書重説その4.Controls.Add(添付資料７Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料７TextBox)
        Me.契約書重説その4.Controls.Add(添付資料８Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料８TextBox)
        Me.契約書重説その4.Controls.Add(添付資料９Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料９TextBox)
        Me.契約書重説その4.Controls.Add(添付資料１０Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料１０TextBox)
        Me.契約書重説その4.Controls.Add(添付資料備考Label)
        Me.契約書重説その4.Controls.Add(Me.添付資料備考TextBox)
        Me.契約書重説その4.Controls.Add(貸与品Label)
        Me.契約書重説その4.Controls.Add(Me.貸与品TextBox)
        Me.契約書重説その4.Controls.Add(Me.設備その他３有Label)
        Me.契約書重説その4.Controls.Add(Me.設備その他２有Label)
        Me.契約書重説その4.Controls.Add(Me.設備その他１有Label)
        Me.契約書重説その4.Location = New System.Drawing.Point(4, 25)
        Me.契約書重説その4.Name = "契約書重説その4"
        Me.契約書重説その4.AutoScroll = True
        Me.契約書重説その4.Padding = New System.Windows.Forms.Padding(3)
        Me.契約書重説その4.Size = New System.Drawing.Size(1244, 772)
        Me.契約書重説その4.TabIndex = 281
        Me.契約書重説その4.Text = "契約書重説その4"
        Me.契約書重説その4.UseVisualStyleBackColor = True
        '
        'コンボ登録Button2
        '
        Me.コンボ登録Button2.Location = New System.Drawing.Point(642, 98)
        Me.コンボ登録Button2.Name = "コンボ登録Button2"
        Me.コンボ登録Button2.Size = New System.Drawing.Size(100, 28)
        Me.コンボ登録Button2.TabIndex = 282
        Me.コンボ登録Button2.Text = "コンボ登録"
        Me.コンボ登録Button2.UseVisualStyleBackColor = True
        '
        '共同仲介者GroupBox
        '
        Me.共同仲介者GroupBox.Location = New System.Drawing.Point(534, 146)
        Me.共同仲介者GroupBox.Name = "共同仲介者GroupBox"
        Me.共同仲介者GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.共同仲介者GroupBox.TabIndex = 283
        Me.共同仲介者GroupBox.Text = "共同仲介者"
        '
        '共同仲介者電話番号ComboBox
        '
        Me.共同仲介者電話番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者電話番号", True))
        Me.共同仲介者電話番号ComboBox.FormattingEnabled = True
        Me.共同仲介者電話番号ComboBox.Location = New System.Drawing.Point(954, 146)
        Me.共同仲介者電話番号ComboBox.Name = "共同仲介者電話番号ComboBox"
        Me.共同仲介者電話番号ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者電話番号ComboBox.TabIndex = 284
        '
        '共同仲介者代表者氏名ComboBox
        '
        Me.共同仲介者代表者氏名ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者代表者氏名", True))
        Me.共同仲介者代表者氏名ComboBox.FormattingEnabled = True
        Me.共同仲介者代表者氏名ComboBox.Location = New System.Drawing.Point(130, 212)
        Me.共同仲介者代表者氏名ComboBox.Name = "共同仲介者代表者氏名ComboBox"
        Me.共同仲介者代表者氏名ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者代表者氏名ComboBox.TabIndex = 285
        '
        '共同仲介者商号ComboBox
        '
        Me.共同仲介者商号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者商号", True))
        Me.共同仲介者商号ComboBox.DataSource = Me.Qコンボ共同仲介者BindingSource
        Me.共同仲介者商号ComboBox.DisplayMember = "共同仲介者商号"
        Me.共同仲介者商号ComboBox.FormattingEnabled = True
        Me.共同仲介者商号ComboBox.ValueMember = "共同仲介者商号"
        Me.共同仲介者商号ComboBox.Location = New System.Drawing.Point(430, 212)
        Me.共同仲介者商号ComboBox.Name = "共同仲介者商号ComboBox"
        Me.共同仲介者商号ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者商号ComboBox.TabIndex = 286
        '
        '共同仲介者宅建主任県省庁ComboBox
        '
        Me.共同仲介者宅建主任県省庁ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者宅建主任県省庁", True))
        Me.共同仲介者宅建主任県省庁ComboBox.FormattingEnabled = True
        Me.共同仲介者宅建主任県省庁ComboBox.Location = New System.Drawing.Point(730, 212)
        Me.共同仲介者宅建主任県省庁ComboBox.Name = "共同仲介者宅建主任県省庁ComboBox"
        Me.共同仲介者宅建主任県省庁ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者宅建主任県省庁ComboBox.TabIndex = 287
        '
        '共同仲介者宅建主任知事大臣ComboBox
        '
        Me.共同仲介者宅建主任知事大臣ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者宅建主任知事大臣", True))
        Me.共同仲介者宅建主任知事大臣ComboBox.FormattingEnabled = True
        Me.共同仲介者宅建主任知事大臣ComboBox.Location = New System.Drawing.Point(1030, 212)
        Me.共同仲介者宅建主任知事大臣ComboBox.Name = "共同仲介者宅建主任知事大臣ComboBox"
        Me.共同仲介者宅建主任知事大臣ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者宅建主任知事大臣ComboBox.TabIndex = 288
        '
        '共同仲介者知事大臣ComboBox
        '
        Me.共同仲介者知事大臣ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者知事大臣", True))
        Me.共同仲介者知事大臣ComboBox.FormattingEnabled = True
        Me.共同仲介者知事大臣ComboBox.Location = New System.Drawing.Point(130, 241)
        Me.共同仲介者知事大臣ComboBox.Name = "共同仲介者知事大臣ComboBox"
        Me.共同仲介者知事大臣ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者知事大臣ComboBox.TabIndex = 289
        '
        '共同仲介者県ComboBox
        '
        Me.共同仲介者県ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者県", True))
        Me.共同仲介者県ComboBox.FormattingEnabled = True
        Me.共同仲介者県ComboBox.Location = New System.Drawing.Point(430, 241)
        Me.共同仲介者県ComboBox.Name = "共同仲介者県ComboBox"
        Me.共同仲介者県ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共同仲介者県ComboBox.TabIndex = 290
        '
        '共同仲介者免許回数TextBox
        '
        Me.共同仲介者免許回数TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者免許回数", True))
        Me.共同仲介者免許回数TextBox.Location = New System.Drawing.Point(730, 241)
        Me.共同仲介者免許回数TextBox.Name = "共同仲介者免許回数TextBox"
        Me.共同仲介者免許回数TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者免許回数TextBox.TabIndex = 291
        '
        '共同仲介者免許番号TextBox
        '
        Me.共同仲介者免許番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者免許番号", True))
        Me.共同仲介者免許番号TextBox.Location = New System.Drawing.Point(1030, 241)
        Me.共同仲介者免許番号TextBox.Name = "共同仲介者免許番号TextBox"
        Me.共同仲介者免許番号TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者免許番号TextBox.TabIndex = 292
        '
        '共同仲介者免許年月日TextBox
        '
        Me.共同仲介者免許年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者免許年月日", True))
        Me.共同仲介者免許年月日TextBox.Location = New System.Drawing.Point(130, 270)
        Me.共同仲介者免許年月日TextBox.Name = "共同仲介者免許年月日TextBox"
        Me.共同仲介者免許年月日TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者免許年月日TextBox.TabIndex = 293
        '
        '共同仲介者主たる事務所所在地TextBox
        '
        Me.共同仲介者主たる事務所所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者主たる事務所所在地", True))
        Me.共同仲介者主たる事務所所在地TextBox.Location = New System.Drawing.Point(430, 270)
        Me.共同仲介者主たる事務所所在地TextBox.Name = "共同仲介者主たる事務所所在地TextBox"
        Me.共同仲介者主たる事務所所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者主たる事務所所在地TextBox.TabIndex = 294
        '
        '共同仲介者宅建主任TextBox
        '
        Me.共同仲介者宅建主任TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者宅建主任", True))
        Me.共同仲介者宅建主任TextBox.Location = New System.Drawing.Point(730, 270)
        Me.共同仲介者宅建主任TextBox.Name = "共同仲介者宅建主任TextBox"
        Me.共同仲介者宅建主任TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者宅建主任TextBox.TabIndex = 295
        '
        '共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox
        '
        Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者宅地建物取引業保証協会の名称及び所在地", True))
        Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Location = New System.Drawing.Point(1030, 270)
        Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Name = "共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox"
        Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者宅地建物取引業保証協会の名称及び所在地TextBox.TabIndex = 296
        '
        '共同仲介者宅建主任登録番号TextBox
        '
        Me.共同仲介者宅建主任登録番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者宅建主任登録番号", True))
        Me.共同仲介者宅建主任登録番号TextBox.Location = New System.Drawing.Point(130, 298)
        Me.共同仲介者宅建主任登録番号TextBox.Name = "共同仲介者宅建主任登録番号TextBox"
        Me.共同仲介者宅建主任登録番号TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者宅建主任登録番号TextBox.TabIndex = 297
        '
        '共同仲介者所属地方本部の名前及び所在地TextBox
        '
        Me.共同仲介者所属地方本部の名前及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者所属地方本部の名前及び所在地", True))
        Me.共同仲介者所属地方本部の名前及び所在地TextBox.Location = New System.Drawing.Point(430, 298)
        Me.共同仲介者所属地方本部の名前及び所在地TextBox.Name = "共同仲介者所属地方本部の名前及び所在地TextBox"
        Me.共同仲介者所属地方本部の名前及び所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者所属地方本部の名前及び所在地TextBox.TabIndex = 298
        '
        '共同仲介者弁済業務保証金の供託所及び所在地TextBox
        '
        Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共同仲介者弁済業務保証金の供託所及び所在地", True))
        Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox.Location = New System.Drawing.Point(730, 298)
        Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox.Name = "共同仲介者弁済業務保証金の供託所及び所在地TextBox"
        Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共同仲介者弁済業務保証金の供託所及び所在地TextBox.TabIndex = 299
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(906, 298)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(170, 22)
        Me.TextBox20.TabIndex = 300
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(6, 326)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(170, 22)
        Me.TextBox21.TabIndex = 301
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(182, 326)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(170, 22)
        Me.TextBox22.TabIndex = 302
        '
        'TxtImageNoteTextBox
        '
        Me.TxtImageNoteTextBox.Location = New System.Drawing.Point(358, 326)
        Me.TxtImageNoteTextBox.Name = "TxtImageNoteTextBox"
        Me.TxtImageNoteTextBox.Size = New System.Drawing.Size(170, 22)
        Me.TxtImageNoteTextBox.TabIndex = 303
        '
        '添付資料１TextBox
        '
        Me.添付資料１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料１", True))
        Me.添付資料１TextBox.Location = New System.Drawing.Point(658, 326)
        Me.添付資料１TextBox.Name = "添付資料１TextBox"
        Me.添付資料１TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料１TextBox.TabIndex = 304
        '
        '添付資料２TextBox
        '
        Me.添付資料２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料２", True))
        Me.添付資料２TextBox.Location = New System.Drawing.Point(958, 326)
        Me.添付資料２TextBox.Name = "添付資料２TextBox"
        Me.添付資料２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料２TextBox.TabIndex = 305
        '
        '添付資料３TextBox
        '
        Me.添付資料３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料３", True))
        Me.添付資料３TextBox.Location = New System.Drawing.Point(130, 354)
        Me.添付資料３TextBox.Name = "添付資料３TextBox"
        Me.添付資料３TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料３TextBox.TabIndex = 306
        '
        '添付資料４TextBox
        '
        Me.添付資料４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料４", True))
        Me.添付資料４TextBox.Location = New System.Drawing.Point(430, 354)
        Me.添付資料４TextBox.Name = "添付資料４TextBox"
        Me.添付資料４TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料４TextBox.TabIndex = 307
        '
        '添付資料５TextBox
        '
        Me.添付資料５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料５", True))
        Me.添付資料５TextBox.Location = New System.Drawing.Point(730, 354)
        Me.添付資料５TextBox.Name = "添付資料５TextBox"
        Me.添付資料５TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料５TextBox.TabIndex = 308
        '
        '添付資料６TextBox
        '
        Me.添付資料６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料６", True))
        Me.添付資料６TextBox.Location = New System.Drawing.Point(1030, 354)
        Me.添付資料６TextBox.Name = "添付資料６TextBox"
        Me.添付資料６TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料６TextBox.TabIndex = 309
        '
        '添付資料７TextBox
        '
        Me.添付資料７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料７", True))
        Me.添付資料７TextBox.Location = New System.Drawing.Point(130, 382)
        Me.添付資料７TextBox.Name = "添付資料７TextBox"
        Me.添付資料７TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料７TextBox.TabIndex = 310
        '
        '添付資料８TextBox
        '
        Me.添付資料８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料８", True))
        Me.添付資料８TextBox.Location = New System.Drawing.Point(430, 382)
        Me.添付資料８TextBox.Name = "添付資料８TextBox"
        Me.添付資料８TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料８TextBox.TabIndex = 311
        '
        '添付資料９TextBox
        '
        Me.添付資料９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料９", True))
        Me.添付資料９TextBox.Location = New System.Drawing.Point(730, 382)
        Me.添付資料９TextBox.Name = "添付資料９TextBox"
        Me.添付資料９TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料９TextBox.TabIndex = 312
        '
        '添付資料１０TextBox
        '
        Me.添付資料１０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料１０", True))
        Me.添付資料１０TextBox.Location = New System.Drawing.Point(1030, 382)
        Me.添付資料１０TextBox.Name = "添付資料１０TextBox"
        Me.添付資料１０TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料１０TextBox.TabIndex = 313
        '
        '添付資料備考TextBox
        '
        Me.添付資料備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "添付資料備考", True))
        Me.添付資料備考TextBox.Location = New System.Drawing.Point(130, 410)
        Me.添付資料備考TextBox.Name = "添付資料備考TextBox"
        Me.添付資料備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.添付資料備考TextBox.TabIndex = 314
        '
        '貸与品TextBox
        '
        Me.貸与品TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "貸与品", True))
        Me.貸与品TextBox.Location = New System.Drawing.Point(430, 410)
        Me.貸与品TextBox.Name = "貸与品TextBox"
        Me.貸与品TextBox.Size = New System.Drawing.Size(170, 22)
        Me.貸与品TextBox.TabIndex = 315
        '
        '契約書重説その3
        '
        Me.契約書重説その3.Controls.Add(Me.TextBox17)
        Me.契約書重説その3.Controls.Add(Me.TextBox18)
        Me.契約書重説その3.Controls.Add(Me.TextBox19)
        Me.契約書重説その3.Controls.Add(Me.台所備考Label)
        Me.契約書重説その3.Controls.Add(Me.台所備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.トイレ備考Label)
        Me.契約書重説その3.Controls.Add(Me.トイレ備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.浴室備考Label)
        Me.契約書重説その3.Controls.Add(Me.浴室備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.洗面所備考Label)
        Me.契約書重説その3.Controls.Add(Me.洗面所備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.給湯備考Label)
        Me.契約書重説その3.Controls.Add(Me.給湯備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.冷暖房備考Label)
        Me.契約書重説その3.Controls.Add(Me.冷暖房備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.照明備考Label)
        Me.契約書重説その3.Controls.Add(Me.照明備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.備付家具備考Label)
        Me.契約書重説その3.Controls.Add(Me.備付家具備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.エレベータ備考Label)
        Me.契約書重説その3.Controls.Add(Me.エレベータ備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.電話設置備考Label)
        Me.契約書重説その3.Controls.Add(Me.電話設置備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.共聴設備備考Label)
        Me.契約書重説その3.Controls.Add(Me.共聴設備備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.駐車場備考Label)
        Me.契約書重説その3.Controls.Add(Me.駐車場備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.駐輪場備考Label)
        Me.契約書重説その3.Controls.Add(Me.駐輪場備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.設備その他１備考Label)
        Me.契約書重説その3.Controls.Add(Me.設備その他１備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.設備その他２備考Label)
        Me.契約書重説その3.Controls.Add(Me.設備その他２備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.設備その他３備考Label)
        Me.契約書重説その3.Controls.Add(Me.設備その他３備考TextBox)
        Me.契約書重説その3.Controls.Add(その他備付家具テキストLabel)
        Me.契約書重説その3.Controls.Add(Me.その他備付家具テキストTextBox)
        Me.契約書重説その3.Controls.Add(Me.駐車場月額Label)
        Me.契約書重説その3.Controls.Add(Me.駐車場月額TextBox)
        Me.契約書重説その3.Controls.Add(Me.駐輪場月額Label)
        Me.契約書重説その3.Controls.Add(Me.駐輪場月額TextBox)
        Me.契約書重説その3.Controls.Add(Me.設備その他１Label)
        Me.契約書重説その3.Controls.Add(Me.設備その他１TextBox)
        Me.契約書重説その3.Controls.Add(Me.設備その他２Label)
        Me.契約書重説その3.Controls.Add(Me.設備その他２TextBox)
        Me.契約書重説その3.Controls.Add(Me.設備その他３Label)
        Me.契約書重説その3.Controls.Add(Me.設備その他３TextBox)
        Me.契約書重説その3.Controls.Add(Me.電気備考Label)
        Me.契約書重説その3.Controls.Add(Me.電気備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.ガス備考Label)
        Me.契約書重説その3.Controls.Add(Me.ガス備考TextBox)
        Me.契約書重説その3.Controls.Add(Me.コンロ備考Label)
        Me.契約書重説その3.Controls.Add(Me.コンロ備考TextBox)
        Me.契約書重説その3.Controls.Add(その他給湯テキストLabel)
        Me.契約書重説その3.Controls.Add(Me.その他給湯テキストTextBox)
        Me.契約書重説その3.Controls.Add(Me.駐車場利用Label)
        Me.契約書重説その3.Controls.Add(Me.駐車場利用ComboBox)
        Me.契約書重説その3.Controls.Add(Me.駐輪場利用Label)
        Me.契約書重説その3.Controls.Add(Me.駐輪場利用ComboBox)
        Me.契約書重説その3.Controls.Add(Me.基Label)
        Me.契約書重説その3.Controls.Add(Me.基ComboBox)
        Me.契約書重説その3.Controls.Add(Me.人乗りLabel)
        Me.契約書重説その3.Controls.Add(Me.人乗りComboBox)
        Me.契約書重説その3.Controls.Add(Me.セントラルヒーティングLabel)
        Me.契約書重説その3.Controls.Add(Me.セントラルヒーティングComboBox)
        Me.契約書重説その3.Controls.Add(Me.エアコンLabel)
        Me.契約書重説その3.Controls.Add(Me.エアコンComboBox)
        Me.契約書重説その3.Controls.Add(Me.配管スリーブLabel)
        Me.契約書重説その3.Controls.Add(Me.配管スリーブComboBox)
        Me.契約書重説その3.Controls.Add(Me.トイレ３の４Label)
        Me.契約書重説その3.Controls.Add(Me.トイレ３の４ComboBox)
        Me.契約書重説その3.Controls.Add(Me.トイレ３の３Label)
        Me.契約書重説その3.Controls.Add(Me.トイレ３の３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.トイレ３の２Label)
        Me.契約書重説その3.Controls.Add(Me.トイレ３の２ComboBox)
        Me.契約書重説その3.Controls.Add(Me.動力Label)
        Me.契約書重説その3.Controls.Add(Me.動力ComboBox)
        Me.契約書重説その3.Controls.Add(Me.駐輪場３Label)
        Me.契約書重説その3.Controls.Add(Me.駐輪場３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.照明３Label)
        Me.契約書重説その3.Controls.Add(Me.照明３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.備付家具３Label)
        Me.契約書重説その3.Controls.Add(Me.備付家具３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.エレベータ３Label)
        Me.契約書重説その3.Controls.Add(Me.エレベータ３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.電話設置３Label)
        Me.契約書重説その3.Controls.Add(Me.電話設置３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.共聴設備３Label)
        Me.契約書重説その3.Controls.Add(Me.共聴設備３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.駐車場３Label)
        Me.契約書重説その3.Controls.Add(Me.駐車場３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.冷暖房３Label)
        Me.契約書重説その3.Controls.Add(Me.冷暖房３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.ガスメーターLabel)
        Me.契約書重説その3.Controls.Add(Me.ガスメーターComboBox)
        Me.契約書重説その3.Controls.Add(Me.電気メーターLabel)
        Me.契約書重説その3.Controls.Add(Me.電気メーターComboBox)
        Me.契約書重説その3.Controls.Add(Me.アンペアLabel)
        Me.契約書重説その3.Controls.Add(Me.アンペアComboBox)
        Me.契約書重説その3.Controls.Add(Me.シャワーLabel)
        Me.契約書重説その3.Controls.Add(Me.シャワーComboBox)
        Me.契約書重説その3.Controls.Add(Me.給湯３Label)
        Me.契約書重説その3.Controls.Add(Me.給湯３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.洗面所３Label)
        Me.契約書重説その3.Controls.Add(Me.洗面所３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.浴室３Label)
        Me.契約書重説その3.Controls.Add(Me.浴室３ComboBox)
        Me.契約書重説その3.Controls.Add(トイレ３Label)
        Me.契約書重説その3.Controls.Add(Me.トイレ３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.台所３Label)
        Me.契約書重説その3.Controls.Add(Me.台所３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.コンロ３Label)
        Me.契約書重説その3.Controls.Add(Me.コンロ３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.ガス３Label)
        Me.契約書重説その3.Controls.Add(Me.ガス３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.電気３Label)
        Me.契約書重説その3.Controls.Add(Me.電気３ComboBox)
        Me.契約書重説その3.Controls.Add(Me.下駄箱チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.下駄箱チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.クローゼットチェックLabel)
        Me.契約書重説その3.Controls.Add(Me.クローゼットチェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.冷蔵庫チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.冷蔵庫チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.その他備付家具チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.洗面器チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.洗面器チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.鏡チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.鏡チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.厨房チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.厨房チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.浴室チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.浴室チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.洗面チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.洗面チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.洗濯チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.洗濯チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.その他給湯チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.電気チェック２Label)
        Me.契約書重説その3.Controls.Add(Me.電気チェック２CheckBox)
        Me.契約書重説その3.Controls.Add(Me.ガスチェック２Label)
        Me.契約書重説その3.Controls.Add(Me.ガスチェック２CheckBox)
        Me.契約書重説その3.Controls.Add(Me.ガスチェックLabel)
        Me.契約書重説その3.Controls.Add(Me.ガスチェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.電気チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.電気チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.流しチェックLabel)
        Me.契約書重説その3.Controls.Add(Me.流しチェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.調理台チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.調理台チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.オープンチェックLabel)
        Me.契約書重説その3.Controls.Add(Me.オープンチェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.食器棚チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.食器棚チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.換気扇チェックLabel)
        Me.契約書重説その3.Controls.Add(Me.換気扇チェックCheckBox)
        Me.契約書重説その3.Controls.Add(Me.レンジフードチェックLabel)
        Me.契約書重説その3.Controls.Add(Me.レンジフードチェックCheckBox)
        Me.契約書重説その3.Location = New System.Drawing.Point(4, 25)
        Me.契約書重説その3.Name = "契約書重説その3"
        Me.契約書重説その3.AutoScroll = True
        Me.契約書重説その3.Padding = New System.Windows.Forms.Padding(3)
        Me.契約書重説その3.Size = New System.Drawing.Size(1244, 772)
        Me.契約書重説その3.TabIndex = 316
        Me.契約書重説その3.Text = "契約書重説その3"
        Me.契約書重説その3.UseVisualStyleBackColor = True
        '
        '駐輪場３Label
        '
        Me.駐輪場３Label.AutoSize = True
        Me.駐輪場３Label.Location = New System.Drawing.Point(906, 263)
        Me.駐輪場３Label.Name = "駐輪場３Label"
        Me.駐輪場３Label.TabIndex = 317
        Me.駐輪場３Label.Text = "駐輪場３"
        '
        '駐車場３Label
        '
        Me.駐車場３Label.AutoSize = True
        Me.駐車場３Label.Location = New System.Drawing.Point(306, 321)
        Me.駐車場３Label.Name = "駐車場３Label"
        Me.駐車場３Label.TabIndex = 318
        Me.駐車場３Label.Text = "駐車場３"
        '
        '共聴設備３Label
        '
        Me.共聴設備３Label.AutoSize = True
        Me.共聴設備３Label.Location = New System.Drawing.Point(6, 321)
        Me.共聴設備３Label.Name = "共聴設備３Label"
        Me.共聴設備３Label.TabIndex = 319
        Me.共聴設備３Label.Text = "共聴設備３"
        '
        '電話設置３Label
        '
        Me.電話設置３Label.AutoSize = True
        Me.電話設置３Label.Location = New System.Drawing.Point(906, 292)
        Me.電話設置３Label.Name = "電話設置３Label"
        Me.電話設置３Label.TabIndex = 320
        Me.電話設置３Label.Text = "電話設置３"
        '
        'エレベータ３Label
        '
        Me.エレベータ３Label.AutoSize = True
        Me.エレベータ３Label.Location = New System.Drawing.Point(606, 292)
        Me.エレベータ３Label.Name = "エレベータ３Label"
        Me.エレベータ３Label.TabIndex = 321
        Me.エレベータ３Label.Text = "エレベータ３"
        '
        '備付家具３Label
        '
        Me.備付家具３Label.AutoSize = True
        Me.備付家具３Label.Location = New System.Drawing.Point(306, 292)
        Me.備付家具３Label.Name = "備付家具３Label"
        Me.備付家具３Label.TabIndex = 322
        Me.備付家具３Label.Text = "備付家具３"
        '
        '照明３Label
        '
        Me.照明３Label.AutoSize = True
        Me.照明３Label.Location = New System.Drawing.Point(6, 292)
        Me.照明３Label.Name = "照明３Label"
        Me.照明３Label.TabIndex = 323
        Me.照明３Label.Text = "照明３"
        '
        '冷暖房３Label
        '
        Me.冷暖房３Label.AutoSize = True
        Me.冷暖房３Label.Location = New System.Drawing.Point(606, 321)
        Me.冷暖房３Label.Name = "冷暖房３Label"
        Me.冷暖房３Label.TabIndex = 324
        Me.冷暖房３Label.Text = "冷暖房３"
        '
        '給湯３Label
        '
        Me.給湯３Label.AutoSize = True
        Me.給湯３Label.Location = New System.Drawing.Point(906, 350)
        Me.給湯３Label.Name = "給湯３Label"
        Me.給湯３Label.TabIndex = 325
        Me.給湯３Label.Text = "給湯３"
        '
        '洗面所３Label
        '
        Me.洗面所３Label.AutoSize = True
        Me.洗面所３Label.Location = New System.Drawing.Point(6, 379)
        Me.洗面所３Label.Name = "洗面所３Label"
        Me.洗面所３Label.TabIndex = 326
        Me.洗面所３Label.Text = "洗面所３"
        '
        '浴室３Label
        '
        Me.浴室３Label.AutoSize = True
        Me.浴室３Label.Location = New System.Drawing.Point(306, 379)
        Me.浴室３Label.Name = "浴室３Label"
        Me.浴室３Label.TabIndex = 327
        Me.浴室３Label.Text = "浴室３"
        '
        'トイレ３の４Label
        '
        Me.トイレ３の４Label.AutoSize = True
        Me.トイレ３の４Label.Location = New System.Drawing.Point(906, 234)
        Me.トイレ３の４Label.Name = "トイレ３の４Label"
        Me.トイレ３の４Label.TabIndex = 328
        Me.トイレ３の４Label.Text = "トイレ３の４"
        '
        '台所３Label
        '
        Me.台所３Label.AutoSize = True
        Me.台所３Label.Location = New System.Drawing.Point(906, 379)
        Me.台所３Label.Name = "台所３Label"
        Me.台所３Label.TabIndex = 329
        Me.台所３Label.Text = "台所３"
        '
        'コンロ３Label
        '
        Me.コンロ３Label.AutoSize = True
        Me.コンロ３Label.Location = New System.Drawing.Point(6, 408)
        Me.コンロ３Label.Name = "コンロ３Label"
        Me.コンロ３Label.TabIndex = 330
        Me.コンロ３Label.Text = "コンロ３"
        '
        'ガス３Label
        '
        Me.ガス３Label.AutoSize = True
        Me.ガス３Label.Location = New System.Drawing.Point(306, 408)
        Me.ガス３Label.Name = "ガス３Label"
        Me.ガス３Label.TabIndex = 331
        Me.ガス３Label.Text = "ガス３"
        '
        '電気３Label
        '
        Me.電気３Label.AutoSize = True
        Me.電気３Label.Location = New System.Drawing.Point(606, 408)
        Me.電気３Label.Name = "電気３Label"
        Me.電気３Label.TabIndex = 332
        Me.電気３Label.Text = "電気３"
        '
        '設備その他３有Label
        '
        Me.設備その他３有Label.AutoSize = True
        Me.設備その他３有Label.Location = New System.Drawing.Point(606, 410)
        Me.設備その他３有Label.Name = "設備その他３有Label"
        Me.設備その他３有Label.TabIndex = 333
        Me.設備その他３有Label.Text = "設備その他３有"
        '
        '設備その他２有Label
        '
        Me.設備その他２有Label.AutoSize = True
        Me.設備その他２有Label.Location = New System.Drawing.Point(732, 410)
        Me.設備その他２有Label.Name = "設備その他２有Label"
        Me.設備その他２有Label.TabIndex = 334
        Me.設備その他２有Label.Text = "設備その他２有"
        '
        '設備その他１有Label
        '
        Me.設備その他１有Label.AutoSize = True
        Me.設備その他１有Label.Location = New System.Drawing.Point(858, 410)
        Me.設備その他１有Label.Name = "設備その他１有Label"
        Me.設備その他１有Label.TabIndex = 335
        Me.設備その他１有Label.Text = "設備その他１有"
        '
        '駐輪場月額Label
        '
        Me.駐輪場月額Label.AutoSize = True
        Me.駐輪場月額Label.Location = New System.Drawing.Point(6, 149)
        Me.駐輪場月額Label.Name = "駐輪場月額Label"
        Me.駐輪場月額Label.TabIndex = 336
        Me.駐輪場月額Label.Text = "駐輪場月額"
        '
        '駐輪場利用Label
        '
        Me.駐輪場利用Label.AutoSize = True
        Me.駐輪場利用Label.Location = New System.Drawing.Point(306, 205)
        Me.駐輪場利用Label.Name = "駐輪場利用Label"
        Me.駐輪場利用Label.TabIndex = 337
        Me.駐輪場利用Label.Text = "駐輪場利用"
        '
        '駐車場月額Label
        '
        Me.駐車場月額Label.AutoSize = True
        Me.駐車場月額Label.Location = New System.Drawing.Point(906, 121)
        Me.駐車場月額Label.Name = "駐車場月額Label"
        Me.駐車場月額Label.TabIndex = 338
        Me.駐車場月額Label.Text = "駐車場月額"
        '
        '駐車場利用Label
        '
        Me.駐車場利用Label.AutoSize = True
        Me.駐車場利用Label.Location = New System.Drawing.Point(6, 205)
        Me.駐車場利用Label.Name = "駐車場利用Label"
        Me.駐車場利用Label.TabIndex = 339
        Me.駐車場利用Label.Text = "駐車場利用"
        '
        '基Label
        '
        Me.基Label.AutoSize = True
        Me.基Label.Location = New System.Drawing.Point(606, 205)
        Me.基Label.Name = "基Label"
        Me.基Label.TabIndex = 340
        Me.基Label.Text = "基"
        '
        '人乗りLabel
        '
        Me.人乗りLabel.AutoSize = True
        Me.人乗りLabel.Location = New System.Drawing.Point(906, 205)
        Me.人乗りLabel.Name = "人乗りLabel"
        Me.人乗りLabel.TabIndex = 341
        Me.人乗りLabel.Text = "人乗り"
        '
        '冷蔵庫チェックLabel
        '
        Me.冷蔵庫チェックLabel.AutoSize = True
        Me.冷蔵庫チェックLabel.Location = New System.Drawing.Point(6, 437)
        Me.冷蔵庫チェックLabel.Name = "冷蔵庫チェックLabel"
        Me.冷蔵庫チェックLabel.TabIndex = 342
        Me.冷蔵庫チェックLabel.Text = "冷蔵庫チェック"
        '
        'クローゼットチェックLabel
        '
        Me.クローゼットチェックLabel.AutoSize = True
        Me.クローゼットチェックLabel.Location = New System.Drawing.Point(1056, 408)
        Me.クローゼットチェックLabel.Name = "クローゼットチェックLabel"
        Me.クローゼットチェックLabel.TabIndex = 343
        Me.クローゼットチェックLabel.Text = "クローゼットチェック"
        '
        '下駄箱チェックLabel
        '
        Me.下駄箱チェックLabel.AutoSize = True
        Me.下駄箱チェックLabel.Location = New System.Drawing.Point(906, 408)
        Me.下駄箱チェックLabel.Name = "下駄箱チェックLabel"
        Me.下駄箱チェックLabel.TabIndex = 344
        Me.下駄箱チェックLabel.Text = "下駄箱チェック"
        '
        'セントラルヒーティングLabel
        '
        Me.セントラルヒーティングLabel.AutoSize = True
        Me.セントラルヒーティングLabel.Location = New System.Drawing.Point(6, 234)
        Me.セントラルヒーティングLabel.Name = "セントラルヒーティングLabel"
        Me.セントラルヒーティングLabel.TabIndex = 345
        Me.セントラルヒーティングLabel.Text = "セントラルヒーティング"
        '
        '配管スリーブLabel
        '
        Me.配管スリーブLabel.AutoSize = True
        Me.配管スリーブLabel.Location = New System.Drawing.Point(606, 234)
        Me.配管スリーブLabel.Name = "配管スリーブLabel"
        Me.配管スリーブLabel.TabIndex = 346
        Me.配管スリーブLabel.Text = "配管スリーブ"
        '
        '電気チェック２Label
        '
        Me.電気チェック２Label.AutoSize = True
        Me.電気チェック２Label.Location = New System.Drawing.Point(332, 465)
        Me.電気チェック２Label.Name = "電気チェック２Label"
        Me.電気チェック２Label.TabIndex = 347
        Me.電気チェック２Label.Text = "電気チェック２"
        '
        '洗濯チェックLabel
        '
        Me.洗濯チェックLabel.AutoSize = True
        Me.洗濯チェックLabel.Location = New System.Drawing.Point(6, 465)
        Me.洗濯チェックLabel.Name = "洗濯チェックLabel"
        Me.洗濯チェックLabel.TabIndex = 348
        Me.洗濯チェックLabel.Text = "洗濯チェック"
        '
        '洗面チェックLabel
        '
        Me.洗面チェックLabel.AutoSize = True
        Me.洗面チェックLabel.Location = New System.Drawing.Point(932, 437)
        Me.洗面チェックLabel.Name = "洗面チェックLabel"
        Me.洗面チェックLabel.TabIndex = 349
        Me.洗面チェックLabel.Text = "洗面チェック"
        '
        '浴室チェックLabel
        '
        Me.浴室チェックLabel.AutoSize = True
        Me.浴室チェックLabel.Location = New System.Drawing.Point(782, 437)
        Me.浴室チェックLabel.Name = "浴室チェックLabel"
        Me.浴室チェックLabel.TabIndex = 350
        Me.浴室チェックLabel.Text = "浴室チェック"
        '
        '厨房チェックLabel
        '
        Me.厨房チェックLabel.AutoSize = True
        Me.厨房チェックLabel.Location = New System.Drawing.Point(632, 437)
        Me.厨房チェックLabel.Name = "厨房チェックLabel"
        Me.厨房チェックLabel.TabIndex = 351
        Me.厨房チェックLabel.Text = "厨房チェック"
        '
        '鏡チェックLabel
        '
        Me.鏡チェックLabel.AutoSize = True
        Me.鏡チェックLabel.Location = New System.Drawing.Point(482, 437)
        Me.鏡チェックLabel.Name = "鏡チェックLabel"
        Me.鏡チェックLabel.TabIndex = 352
        Me.鏡チェックLabel.Text = "鏡チェック"
        '
        '洗面器チェックLabel
        '
        Me.洗面器チェックLabel.AutoSize = True
        Me.洗面器チェックLabel.Location = New System.Drawing.Point(332, 437)
        Me.洗面器チェックLabel.Name = "洗面器チェックLabel"
        Me.洗面器チェックLabel.TabIndex = 353
        Me.洗面器チェックLabel.Text = "洗面器チェック"
        '
        'シャワーLabel
        '
        Me.シャワーLabel.AutoSize = True
        Me.シャワーLabel.Location = New System.Drawing.Point(606, 350)
        Me.シャワーLabel.Name = "シャワーLabel"
        Me.シャワーLabel.TabIndex = 354
        Me.シャワーLabel.Text = "シャワー"
        '
        'トイレ３の３Label
        '
        Me.トイレ３の３Label.AutoSize = True
        Me.トイレ３の３Label.Location = New System.Drawing.Point(6, 263)
        Me.トイレ３の３Label.Name = "トイレ３の３Label"
        Me.トイレ３の３Label.TabIndex = 355
        Me.トイレ３の３Label.Text = "トイレ３の３"
        '
        'レンジフードチェックLabel
        '
        Me.レンジフードチェックLabel.AutoSize = True
        Me.レンジフードチェックLabel.Location = New System.Drawing.Point(606, 493)
        Me.レンジフードチェックLabel.Name = "レンジフードチェックLabel"
        Me.レンジフードチェックLabel.TabIndex = 356
        Me.レンジフードチェックLabel.Text = "レンジフードチェック"
        '
        '換気扇チェックLabel
        '
        Me.換気扇チェックLabel.AutoSize = True
        Me.換気扇チェックLabel.Location = New System.Drawing.Point(456, 493)
        Me.換気扇チェックLabel.Name = "換気扇チェックLabel"
        Me.換気扇チェックLabel.TabIndex = 357
        Me.換気扇チェックLabel.Text = "換気扇チェック"
        '
        '食器棚チェックLabel
        '
        Me.食器棚チェックLabel.AutoSize = True
        Me.食器棚チェックLabel.Location = New System.Drawing.Point(306, 493)
        Me.食器棚チェックLabel.Name = "食器棚チェックLabel"
        Me.食器棚チェックLabel.TabIndex = 358
        Me.食器棚チェックLabel.Text = "食器棚チェック"
        '
        'オープンチェックLabel
        '
        Me.オープンチェックLabel.AutoSize = True
        Me.オープンチェックLabel.Location = New System.Drawing.Point(156, 493)
        Me.オープンチェックLabel.Name = "オープンチェックLabel"
        Me.オープンチェックLabel.TabIndex = 359
        Me.オープンチェックLabel.Text = "オープンチェック"
        '
        '調理台チェックLabel
        '
        Me.調理台チェックLabel.AutoSize = True
        Me.調理台チェックLabel.Location = New System.Drawing.Point(6, 493)
        Me.調理台チェックLabel.Name = "調理台チェックLabel"
        Me.調理台チェックLabel.TabIndex = 360
        Me.調理台チェックLabel.Text = "調理台チェック"
        '
        '流しチェックLabel
        '
        Me.流しチェックLabel.AutoSize = True
        Me.流しチェックLabel.Location = New System.Drawing.Point(932, 465)
        Me.流しチェックLabel.Name = "流しチェックLabel"
        Me.流しチェックLabel.TabIndex = 361
        Me.流しチェックLabel.Text = "流しチェック"
        '
        '電気チェックLabel
        '
        Me.電気チェックLabel.AutoSize = True
        Me.電気チェックLabel.Location = New System.Drawing.Point(782, 465)
        Me.電気チェックLabel.Name = "電気チェックLabel"
        Me.電気チェックLabel.TabIndex = 362
        Me.電気チェックLabel.Text = "電気チェック"
        '
        'ガスチェックLabel
        '
        Me.ガスチェックLabel.AutoSize = True
        Me.ガスチェックLabel.Location = New System.Drawing.Point(632, 465)
        Me.ガスチェックLabel.Name = "ガスチェックLabel"
        Me.ガスチェックLabel.TabIndex = 363
        Me.ガスチェックLabel.Text = "ガスチェック"
        '
        'ガスメーターLabel
        '
        Me.ガスメーターLabel.AutoSize = True
        Me.ガスメーターLabel.Location = New System.Drawing.Point(906, 321)
        Me.ガスメーターLabel.Name = "ガスメーターLabel"
        Me.ガスメーターLabel.TabIndex = 364
        Me.ガスメーターLabel.Text = "ガスメーター"
        '
        '設備その他３Label
        '
        Me.設備その他３Label.AutoSize = True
        Me.設備その他３Label.Location = New System.Drawing.Point(906, 149)
        Me.設備その他３Label.Name = "設備その他３Label"
        Me.設備その他３Label.TabIndex = 365
        Me.設備その他３Label.Text = "設備その他３"
        '
        '設備その他２Label
        '
        Me.設備その他２Label.AutoSize = True
        Me.設備その他２Label.Location = New System.Drawing.Point(606, 149)
        Me.設備その他２Label.Name = "設備その他２Label"
        Me.設備その他２Label.TabIndex = 366
        Me.設備その他２Label.Text = "設備その他２"
        '
        '設備その他１Label
        '
        Me.設備その他１Label.AutoSize = True
        Me.設備その他１Label.Location = New System.Drawing.Point(306, 149)
        Me.設備その他１Label.Name = "設備その他１Label"
        Me.設備その他１Label.TabIndex = 367
        Me.設備その他１Label.Text = "設備その他１"
        '
        '設備その他３備考Label
        '
        Me.設備その他３備考Label.AutoSize = True
        Me.設備その他３備考Label.Location = New System.Drawing.Point(306, 121)
        Me.設備その他３備考Label.Name = "設備その他３備考Label"
        Me.設備その他３備考Label.TabIndex = 368
        Me.設備その他３備考Label.Text = "設備その他３備考"
        '
        '設備その他２備考Label
        '
        Me.設備その他２備考Label.AutoSize = True
        Me.設備その他２備考Label.Location = New System.Drawing.Point(6, 121)
        Me.設備その他２備考Label.Name = "設備その他２備考Label"
        Me.設備その他２備考Label.TabIndex = 369
        Me.設備その他２備考Label.Text = "設備その他２備考"
        '
        '設備その他１備考Label
        '
        Me.設備その他１備考Label.AutoSize = True
        Me.設備その他１備考Label.Location = New System.Drawing.Point(906, 93)
        Me.設備その他１備考Label.Name = "設備その他１備考Label"
        Me.設備その他１備考Label.TabIndex = 370
        Me.設備その他１備考Label.Text = "設備その他１備考"
        '
        '駐輪場備考Label
        '
        Me.駐輪場備考Label.AutoSize = True
        Me.駐輪場備考Label.Location = New System.Drawing.Point(606, 93)
        Me.駐輪場備考Label.Name = "駐輪場備考Label"
        Me.駐輪場備考Label.TabIndex = 371
        Me.駐輪場備考Label.Text = "駐輪場備考"
        '
        '駐車場備考Label
        '
        Me.駐車場備考Label.AutoSize = True
        Me.駐車場備考Label.Location = New System.Drawing.Point(306, 93)
        Me.駐車場備考Label.Name = "駐車場備考Label"
        Me.駐車場備考Label.TabIndex = 372
        Me.駐車場備考Label.Text = "駐車場備考"
        '
        '共聴設備備考Label
        '
        Me.共聴設備備考Label.AutoSize = True
        Me.共聴設備備考Label.Location = New System.Drawing.Point(6, 93)
        Me.共聴設備備考Label.Name = "共聴設備備考Label"
        Me.共聴設備備考Label.TabIndex = 373
        Me.共聴設備備考Label.Text = "共聴設備備考"
        '
        '電話設置備考Label
        '
        Me.電話設置備考Label.AutoSize = True
        Me.電話設置備考Label.Location = New System.Drawing.Point(906, 65)
        Me.電話設置備考Label.Name = "電話設置備考Label"
        Me.電話設置備考Label.TabIndex = 374
        Me.電話設置備考Label.Text = "電話設置備考"
        '
        'エレベータ備考Label
        '
        Me.エレベータ備考Label.AutoSize = True
        Me.エレベータ備考Label.Location = New System.Drawing.Point(606, 65)
        Me.エレベータ備考Label.Name = "エレベータ備考Label"
        Me.エレベータ備考Label.TabIndex = 375
        Me.エレベータ備考Label.Text = "エレベータ備考"
        '
        '備付家具備考Label
        '
        Me.備付家具備考Label.AutoSize = True
        Me.備付家具備考Label.Location = New System.Drawing.Point(306, 65)
        Me.備付家具備考Label.Name = "備付家具備考Label"
        Me.備付家具備考Label.TabIndex = 376
        Me.備付家具備考Label.Text = "備付家具備考"
        '
        '照明備考Label
        '
        Me.照明備考Label.AutoSize = True
        Me.照明備考Label.Location = New System.Drawing.Point(6, 65)
        Me.照明備考Label.Name = "照明備考Label"
        Me.照明備考Label.TabIndex = 377
        Me.照明備考Label.Text = "照明備考"
        '
        '冷暖房備考Label
        '
        Me.冷暖房備考Label.AutoSize = True
        Me.冷暖房備考Label.Location = New System.Drawing.Point(906, 37)
        Me.冷暖房備考Label.Name = "冷暖房備考Label"
        Me.冷暖房備考Label.TabIndex = 378
        Me.冷暖房備考Label.Text = "冷暖房備考"
        '
        '給湯備考Label
        '
        Me.給湯備考Label.AutoSize = True
        Me.給湯備考Label.Location = New System.Drawing.Point(606, 37)
        Me.給湯備考Label.Name = "給湯備考Label"
        Me.給湯備考Label.TabIndex = 379
        Me.給湯備考Label.Text = "給湯備考"
        '
        '洗面所備考Label
        '
        Me.洗面所備考Label.AutoSize = True
        Me.洗面所備考Label.Location = New System.Drawing.Point(306, 37)
        Me.洗面所備考Label.Name = "洗面所備考Label"
        Me.洗面所備考Label.TabIndex = 380
        Me.洗面所備考Label.Text = "洗面所備考"
        '
        '浴室備考Label
        '
        Me.浴室備考Label.AutoSize = True
        Me.浴室備考Label.Location = New System.Drawing.Point(6, 37)
        Me.浴室備考Label.Name = "浴室備考Label"
        Me.浴室備考Label.TabIndex = 381
        Me.浴室備考Label.Text = "浴室備考"
        '
        'トイレ備考Label
        '
        Me.トイレ備考Label.AutoSize = True
        Me.トイレ備考Label.Location = New System.Drawing.Point(834, 9)
        Me.トイレ備考Label.Name = "トイレ備考Label"
        Me.トイレ備考Label.TabIndex = 382
        Me.トイレ備考Label.Text = "トイレ備考"
        '
        '台所備考Label
        '
        Me.台所備考Label.AutoSize = True
        Me.台所備考Label.Location = New System.Drawing.Point(534, 9)
        Me.台所備考Label.Name = "台所備考Label"
        Me.台所備考Label.TabIndex = 383
        Me.台所備考Label.Text = "台所備考"
        '
        'コンロ備考Label
        '
        Me.コンロ備考Label.AutoSize = True
        Me.コンロ備考Label.Location = New System.Drawing.Point(606, 177)
        Me.コンロ備考Label.Name = "コンロ備考Label"
        Me.コンロ備考Label.TabIndex = 384
        Me.コンロ備考Label.Text = "コンロ備考"
        '
        'ガス備考Label
        '
        Me.ガス備考Label.AutoSize = True
        Me.ガス備考Label.Location = New System.Drawing.Point(306, 177)
        Me.ガス備考Label.Name = "ガス備考Label"
        Me.ガス備考Label.TabIndex = 385
        Me.ガス備考Label.Text = "ガス備考"
        '
        '電気備考Label
        '
        Me.電気備考Label.AutoSize = True
        Me.電気備考Label.Location = New System.Drawing.Point(6, 177)
        Me.電気備考Label.Name = "電気備考Label"
        Me.電気備考Label.TabIndex = 386
        Me.電気備考Label.Text = "電気備考"
        '
        '動力Label
        '
        Me.動力Label.AutoSize = True
        Me.動力Label.Location = New System.Drawing.Point(606, 263)
        Me.動力Label.Name = "動力Label"
        Me.動力Label.TabIndex = 387
        Me.動力Label.Text = "動力"
        '
        '電気メーターLabel
        '
        Me.電気メーターLabel.AutoSize = True
        Me.電気メーターLabel.Location = New System.Drawing.Point(6, 350)
        Me.電気メーターLabel.Name = "電気メーターLabel"
        Me.電気メーターLabel.TabIndex = 388
        Me.電気メーターLabel.Text = "電気メーター"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(6, 6)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(170, 22)
        Me.TextBox17.TabIndex = 389
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(182, 6)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(170, 22)
        Me.TextBox18.TabIndex = 390
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(358, 6)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(170, 22)
        Me.TextBox19.TabIndex = 391
        '
        '台所備考TextBox
        '
        Me.台所備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "台所備考", True))
        Me.台所備考TextBox.Location = New System.Drawing.Point(658, 6)
        Me.台所備考TextBox.Name = "台所備考TextBox"
        Me.台所備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.台所備考TextBox.TabIndex = 392
        '
        'トイレ備考TextBox
        '
        Me.トイレ備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "トイレ備考", True))
        Me.トイレ備考TextBox.Location = New System.Drawing.Point(958, 6)
        Me.トイレ備考TextBox.Name = "トイレ備考TextBox"
        Me.トイレ備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.トイレ備考TextBox.TabIndex = 393
        '
        '浴室備考TextBox
        '
        Me.浴室備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "浴室備考", True))
        Me.浴室備考TextBox.Location = New System.Drawing.Point(130, 34)
        Me.浴室備考TextBox.Name = "浴室備考TextBox"
        Me.浴室備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.浴室備考TextBox.TabIndex = 394
        '
        '洗面所備考TextBox
        '
        Me.洗面所備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "洗面所備考", True))
        Me.洗面所備考TextBox.Location = New System.Drawing.Point(430, 34)
        Me.洗面所備考TextBox.Name = "洗面所備考TextBox"
        Me.洗面所備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.洗面所備考TextBox.TabIndex = 395
        '
        '給湯備考TextBox
        '
        Me.給湯備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "給湯備考", True))
        Me.給湯備考TextBox.Location = New System.Drawing.Point(730, 34)
        Me.給湯備考TextBox.Name = "給湯備考TextBox"
        Me.給湯備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.給湯備考TextBox.TabIndex = 396
        '
        '冷暖房備考TextBox
        '
        Me.冷暖房備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "冷暖房備考", True))
        Me.冷暖房備考TextBox.Location = New System.Drawing.Point(1030, 34)
        Me.冷暖房備考TextBox.Name = "冷暖房備考TextBox"
        Me.冷暖房備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.冷暖房備考TextBox.TabIndex = 397
        '
        '照明備考TextBox
        '
        Me.照明備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "照明備考", True))
        Me.照明備考TextBox.Location = New System.Drawing.Point(130, 62)
        Me.照明備考TextBox.Name = "照明備考TextBox"
        Me.照明備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.照明備考TextBox.TabIndex = 398
        '
        '備付家具備考TextBox
        '
        Me.備付家具備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "備付家具備考", True))
        Me.備付家具備考TextBox.Location = New System.Drawing.Point(430, 62)
        Me.備付家具備考TextBox.Name = "備付家具備考TextBox"
        Me.備付家具備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.備付家具備考TextBox.TabIndex = 399
        '
        'エレベータ備考TextBox
        '
        Me.エレベータ備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "エレベータ備考", True))
        Me.エレベータ備考TextBox.Location = New System.Drawing.Point(730, 62)
        Me.エレベータ備考TextBox.Name = "エレベータ備考TextBox"
        Me.エレベータ備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.エレベータ備考TextBox.TabIndex = 400
        '
        '電話設置備考TextBox
        '
        Me.電話設置備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電話設置備考", True))
        Me.電話設置備考TextBox.Location = New System.Drawing.Point(1030, 62)
        Me.電話設置備考TextBox.Name = "電話設置備考TextBox"
        Me.電話設置備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.電話設置備考TextBox.TabIndex = 401
        '
        '共聴設備備考TextBox
        '
        Me.共聴設備備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共聴設備備考", True))
        Me.共聴設備備考TextBox.Location = New System.Drawing.Point(130, 90)
        Me.共聴設備備考TextBox.Name = "共聴設備備考TextBox"
        Me.共聴設備備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共聴設備備考TextBox.TabIndex = 402
        '
        '駐車場備考TextBox
        '
        Me.駐車場備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場備考", True))
        Me.駐車場備考TextBox.Location = New System.Drawing.Point(430, 90)
        Me.駐車場備考TextBox.Name = "駐車場備考TextBox"
        Me.駐車場備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.駐車場備考TextBox.TabIndex = 403
        '
        '駐輪場備考TextBox
        '
        Me.駐輪場備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐輪場備考", True))
        Me.駐輪場備考TextBox.Location = New System.Drawing.Point(730, 90)
        Me.駐輪場備考TextBox.Name = "駐輪場備考TextBox"
        Me.駐輪場備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.駐輪場備考TextBox.TabIndex = 404
        '
        '設備その他１備考TextBox
        '
        Me.設備その他１備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備その他１備考", True))
        Me.設備その他１備考TextBox.Location = New System.Drawing.Point(1030, 90)
        Me.設備その他１備考TextBox.Name = "設備その他１備考TextBox"
        Me.設備その他１備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備その他１備考TextBox.TabIndex = 405
        '
        '設備その他２備考TextBox
        '
        Me.設備その他２備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備その他２備考", True))
        Me.設備その他２備考TextBox.Location = New System.Drawing.Point(130, 118)
        Me.設備その他２備考TextBox.Name = "設備その他２備考TextBox"
        Me.設備その他２備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備その他２備考TextBox.TabIndex = 406
        '
        '設備その他３備考TextBox
        '
        Me.設備その他３備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備その他３備考", True))
        Me.設備その他３備考TextBox.Location = New System.Drawing.Point(430, 118)
        Me.設備その他３備考TextBox.Name = "設備その他３備考TextBox"
        Me.設備その他３備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備その他３備考TextBox.TabIndex = 407
        '
        'その他備付家具テキストTextBox
        '
        Me.その他備付家具テキストTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "その他備付家具テキスト", True))
        Me.その他備付家具テキストTextBox.Location = New System.Drawing.Point(730, 118)
        Me.その他備付家具テキストTextBox.Name = "その他備付家具テキストTextBox"
        Me.その他備付家具テキストTextBox.Size = New System.Drawing.Size(170, 22)
        Me.その他備付家具テキストTextBox.TabIndex = 408
        '
        '駐車場月額TextBox
        '
        Me.駐車場月額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場月額", True))
        Me.駐車場月額TextBox.Location = New System.Drawing.Point(1030, 118)
        Me.駐車場月額TextBox.Name = "駐車場月額TextBox"
        Me.駐車場月額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.駐車場月額TextBox.TabIndex = 409
        '
        '駐輪場月額TextBox
        '
        Me.駐輪場月額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐輪場月額", True))
        Me.駐輪場月額TextBox.Location = New System.Drawing.Point(130, 146)
        Me.駐輪場月額TextBox.Name = "駐輪場月額TextBox"
        Me.駐輪場月額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.駐輪場月額TextBox.TabIndex = 410
        '
        '設備その他１TextBox
        '
        Me.設備その他１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備その他１テキスト", True))
        Me.設備その他１TextBox.Location = New System.Drawing.Point(430, 146)
        Me.設備その他１TextBox.Name = "設備その他１TextBox"
        Me.設備その他１TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備その他１TextBox.TabIndex = 411
        '
        '設備その他２TextBox
        '
        Me.設備その他２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備その他２テキスト", True))
        Me.設備その他２TextBox.Location = New System.Drawing.Point(730, 146)
        Me.設備その他２TextBox.Name = "設備その他２TextBox"
        Me.設備その他２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備その他２TextBox.TabIndex = 412
        '
        '設備その他３TextBox
        '
        Me.設備その他３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備その他３テキスト", True))
        Me.設備その他３TextBox.Location = New System.Drawing.Point(1030, 146)
        Me.設備その他３TextBox.Name = "設備その他３TextBox"
        Me.設備その他３TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備その他３TextBox.TabIndex = 413
        '
        '電気備考TextBox
        '
        Me.電気備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電気備考", True))
        Me.電気備考TextBox.Location = New System.Drawing.Point(130, 174)
        Me.電気備考TextBox.Name = "電気備考TextBox"
        Me.電気備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.電気備考TextBox.TabIndex = 414
        '
        'ガス備考TextBox
        '
        Me.ガス備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ガス備考", True))
        Me.ガス備考TextBox.Location = New System.Drawing.Point(430, 174)
        Me.ガス備考TextBox.Name = "ガス備考TextBox"
        Me.ガス備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.ガス備考TextBox.TabIndex = 415
        '
        'コンロ備考TextBox
        '
        Me.コンロ備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "コンロ備考", True))
        Me.コンロ備考TextBox.Location = New System.Drawing.Point(730, 174)
        Me.コンロ備考TextBox.Name = "コンロ備考TextBox"
        Me.コンロ備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.コンロ備考TextBox.TabIndex = 416
        '
        'その他給湯テキストTextBox
        '
        Me.その他給湯テキストTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "その他給湯テキスト", True))
        Me.その他給湯テキストTextBox.Location = New System.Drawing.Point(1030, 174)
        Me.その他給湯テキストTextBox.Name = "その他給湯テキストTextBox"
        Me.その他給湯テキストTextBox.Size = New System.Drawing.Size(170, 22)
        Me.その他給湯テキストTextBox.TabIndex = 417
        '
        '駐車場利用ComboBox
        '
        Me.駐車場利用ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場利用", True))
        Me.駐車場利用ComboBox.FormattingEnabled = True
        Me.駐車場利用ComboBox.Location = New System.Drawing.Point(130, 202)
        Me.駐車場利用ComboBox.Name = "駐車場利用ComboBox"
        Me.駐車場利用ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駐車場利用ComboBox.TabIndex = 418
        '
        '駐輪場利用ComboBox
        '
        Me.駐輪場利用ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐輪場利用", True))
        Me.駐輪場利用ComboBox.FormattingEnabled = True
        Me.駐輪場利用ComboBox.Location = New System.Drawing.Point(430, 202)
        Me.駐輪場利用ComboBox.Name = "駐輪場利用ComboBox"
        Me.駐輪場利用ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駐輪場利用ComboBox.TabIndex = 419
        '
        '基ComboBox
        '
        Me.基ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "基", True))
        Me.基ComboBox.FormattingEnabled = True
        Me.基ComboBox.Location = New System.Drawing.Point(730, 202)
        Me.基ComboBox.Name = "基ComboBox"
        Me.基ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.基ComboBox.TabIndex = 420
        '
        '人乗りComboBox
        '
        Me.人乗りComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "人乗り", True))
        Me.人乗りComboBox.FormattingEnabled = True
        Me.人乗りComboBox.Location = New System.Drawing.Point(1030, 202)
        Me.人乗りComboBox.Name = "人乗りComboBox"
        Me.人乗りComboBox.Size = New System.Drawing.Size(170, 23)
        Me.人乗りComboBox.TabIndex = 421
        '
        'セントラルヒーティングComboBox
        '
        Me.セントラルヒーティングComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "セントラルヒーティング", True))
        Me.セントラルヒーティングComboBox.FormattingEnabled = True
        Me.セントラルヒーティングComboBox.Location = New System.Drawing.Point(130, 231)
        Me.セントラルヒーティングComboBox.Name = "セントラルヒーティングComboBox"
        Me.セントラルヒーティングComboBox.Size = New System.Drawing.Size(170, 23)
        Me.セントラルヒーティングComboBox.TabIndex = 422
        '
        'エアコンComboBox
        '
        Me.エアコンComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "エアコン", True))
        Me.エアコンComboBox.FormattingEnabled = True
        Me.エアコンComboBox.Location = New System.Drawing.Point(430, 231)
        Me.エアコンComboBox.Name = "エアコンComboBox"
        Me.エアコンComboBox.Size = New System.Drawing.Size(170, 23)
        Me.エアコンComboBox.TabIndex = 423
        '
        '配管スリーブComboBox
        '
        Me.配管スリーブComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "配管スリーブ", True))
        Me.配管スリーブComboBox.FormattingEnabled = True
        Me.配管スリーブComboBox.Location = New System.Drawing.Point(730, 231)
        Me.配管スリーブComboBox.Name = "配管スリーブComboBox"
        Me.配管スリーブComboBox.Size = New System.Drawing.Size(170, 23)
        Me.配管スリーブComboBox.TabIndex = 424
        '
        'トイレ３の４ComboBox
        '
        Me.トイレ３の４ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "トイレ３の４", True))
        Me.トイレ３の４ComboBox.FormattingEnabled = True
        Me.トイレ３の４ComboBox.Location = New System.Drawing.Point(1030, 231)
        Me.トイレ３の４ComboBox.Name = "トイレ３の４ComboBox"
        Me.トイレ３の４ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.トイレ３の４ComboBox.TabIndex = 425
        '
        'トイレ３の３ComboBox
        '
        Me.トイレ３の３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "トイレ３の３", True))
        Me.トイレ３の３ComboBox.FormattingEnabled = True
        Me.トイレ３の３ComboBox.Location = New System.Drawing.Point(130, 260)
        Me.トイレ３の３ComboBox.Name = "トイレ３の３ComboBox"
        Me.トイレ３の３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.トイレ３の３ComboBox.TabIndex = 426
        '
        'トイレ３の２ComboBox
        '
        Me.トイレ３の２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "トイレ３の２", True))
        Me.トイレ３の２ComboBox.FormattingEnabled = True
        Me.トイレ３の２ComboBox.Location = New System.Drawing.Point(430, 260)
        Me.トイレ３の２ComboBox.Name = "トイレ３の２ComboBox"
        Me.トイレ３の２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.トイレ３の２ComboBox.TabIndex = 427
        '
        '動力ComboBox
        '
        Me.動力ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "動力", True))
        Me.動力ComboBox.FormattingEnabled = True
        Me.動力ComboBox.Location = New System.Drawing.Point(730, 260)
        Me.動力ComboBox.Name = "動力ComboBox"
        Me.動力ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.動力ComboBox.TabIndex = 428
        '
        '駐輪場３ComboBox
        '
        Me.駐輪場３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐輪場３", True))
        Me.駐輪場３ComboBox.FormattingEnabled = True
        Me.駐輪場３ComboBox.Location = New System.Drawing.Point(1030, 260)
        Me.駐輪場３ComboBox.Name = "駐輪場３ComboBox"
        Me.駐輪場３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駐輪場３ComboBox.TabIndex = 429
        '
        '照明３ComboBox
        '
        Me.照明３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "照明３", True))
        Me.照明３ComboBox.FormattingEnabled = True
        Me.照明３ComboBox.Location = New System.Drawing.Point(130, 289)
        Me.照明３ComboBox.Name = "照明３ComboBox"
        Me.照明３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.照明３ComboBox.TabIndex = 430
        '
        '備付家具３ComboBox
        '
        Me.備付家具３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "備付家具３", True))
        Me.備付家具３ComboBox.FormattingEnabled = True
        Me.備付家具３ComboBox.Location = New System.Drawing.Point(430, 289)
        Me.備付家具３ComboBox.Name = "備付家具３ComboBox"
        Me.備付家具３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.備付家具３ComboBox.TabIndex = 431
        '
        'エレベータ３ComboBox
        '
        Me.エレベータ３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "エレベータ３", True))
        Me.エレベータ３ComboBox.FormattingEnabled = True
        Me.エレベータ３ComboBox.Location = New System.Drawing.Point(730, 289)
        Me.エレベータ３ComboBox.Name = "エレベータ３ComboBox"
        Me.エレベータ３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.エレベータ３ComboBox.TabIndex = 432
        '
        '電話設置３ComboBox
        '
        Me.電話設置３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電話設置３", True))
        Me.電話設置３ComboBox.FormattingEnabled = True
        Me.電話設置３ComboBox.Location = New System.Drawing.Point(1030, 289)
        Me.電話設置３ComboBox.Name = "電話設置３ComboBox"
        Me.電話設置３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.電話設置３ComboBox.TabIndex = 433
        '
        '共聴設備３ComboBox
        '
        Me.共聴設備３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共聴設備３", True))
        Me.共聴設備３ComboBox.FormattingEnabled = True
        Me.共聴設備３ComboBox.Location = New System.Drawing.Point(130, 318)
        Me.共聴設備３ComboBox.Name = "共聴設備３ComboBox"
        Me.共聴設備３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.共聴設備３ComboBox.TabIndex = 434
        '
        '駐車場３ComboBox
        '
        Me.駐車場３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場３", True))
        Me.駐車場３ComboBox.FormattingEnabled = True
        Me.駐車場３ComboBox.Location = New System.Drawing.Point(430, 318)
        Me.駐車場３ComboBox.Name = "駐車場３ComboBox"
        Me.駐車場３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駐車場３ComboBox.TabIndex = 435
        '
        '冷暖房３ComboBox
        '
        Me.冷暖房３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "冷暖房３", True))
        Me.冷暖房３ComboBox.FormattingEnabled = True
        Me.冷暖房３ComboBox.Location = New System.Drawing.Point(730, 318)
        Me.冷暖房３ComboBox.Name = "冷暖房３ComboBox"
        Me.冷暖房３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.冷暖房３ComboBox.TabIndex = 436
        '
        'ガスメーターComboBox
        '
        Me.ガスメーターComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ガスメーター", True))
        Me.ガスメーターComboBox.FormattingEnabled = True
        Me.ガスメーターComboBox.Location = New System.Drawing.Point(1030, 318)
        Me.ガスメーターComboBox.Name = "ガスメーターComboBox"
        Me.ガスメーターComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ガスメーターComboBox.TabIndex = 437
        '
        '電気メーターComboBox
        '
        Me.電気メーターComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電気メーター", True))
        Me.電気メーターComboBox.FormattingEnabled = True
        Me.電気メーターComboBox.Location = New System.Drawing.Point(130, 347)
        Me.電気メーターComboBox.Name = "電気メーターComboBox"
        Me.電気メーターComboBox.Size = New System.Drawing.Size(170, 23)
        Me.電気メーターComboBox.TabIndex = 438
        '
        'アンペアComboBox
        '
        Me.アンペアComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "アンペア", True))
        Me.アンペアComboBox.FormattingEnabled = True
        Me.アンペアComboBox.Location = New System.Drawing.Point(430, 347)
        Me.アンペアComboBox.Name = "アンペアComboBox"
        Me.アンペアComboBox.Size = New System.Drawing.Size(170, 23)
        Me.アンペアComboBox.TabIndex = 439
        '
        'シャワーComboBox
        '
        Me.シャワーComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "シャワー", True))
        Me.シャワーComboBox.FormattingEnabled = True
        Me.シャワーComboBox.Location = New System.Drawing.Point(730, 347)
        Me.シャワーComboBox.Name = "シャワーComboBox"
        Me.シャワーComboBox.Size = New System.Drawing.Size(170, 23)
        Me.シャワーComboBox.TabIndex = 440
        '
        '給湯３ComboBox
        '
        Me.給湯３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "給湯３", True))
        Me.給湯３ComboBox.FormattingEnabled = True
        Me.給湯３ComboBox.Location = New System.Drawing.Point(1030, 347)
        Me.給湯３ComboBox.Name = "給湯３ComboBox"
        Me.給湯３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.給湯３ComboBox.TabIndex = 441
        '
        '洗面所３ComboBox
        '
        Me.洗面所３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "洗面所３", True))
        Me.洗面所３ComboBox.FormattingEnabled = True
        Me.洗面所３ComboBox.Location = New System.Drawing.Point(130, 376)
        Me.洗面所３ComboBox.Name = "洗面所３ComboBox"
        Me.洗面所３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.洗面所３ComboBox.TabIndex = 442
        '
        '浴室３ComboBox
        '
        Me.浴室３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "浴室３", True))
        Me.浴室３ComboBox.FormattingEnabled = True
        Me.浴室３ComboBox.Location = New System.Drawing.Point(430, 376)
        Me.浴室３ComboBox.Name = "浴室３ComboBox"
        Me.浴室３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.浴室３ComboBox.TabIndex = 443
        '
        'トイレ３ComboBox
        '
        Me.トイレ３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "トイレ３", True))
        Me.トイレ３ComboBox.FormattingEnabled = True
        Me.トイレ３ComboBox.Location = New System.Drawing.Point(730, 376)
        Me.トイレ３ComboBox.Name = "トイレ３ComboBox"
        Me.トイレ３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.トイレ３ComboBox.TabIndex = 444
        '
        '台所３ComboBox
        '
        Me.台所３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "台所３", True))
        Me.台所３ComboBox.FormattingEnabled = True
        Me.台所３ComboBox.Location = New System.Drawing.Point(1030, 376)
        Me.台所３ComboBox.Name = "台所３ComboBox"
        Me.台所３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.台所３ComboBox.TabIndex = 445
        '
        'コンロ３ComboBox
        '
        Me.コンロ３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "コンロ３", True))
        Me.コンロ３ComboBox.FormattingEnabled = True
        Me.コンロ３ComboBox.Location = New System.Drawing.Point(130, 405)
        Me.コンロ３ComboBox.Name = "コンロ３ComboBox"
        Me.コンロ３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.コンロ３ComboBox.TabIndex = 446
        '
        'ガス３ComboBox
        '
        Me.ガス３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ガス３", True))
        Me.ガス３ComboBox.FormattingEnabled = True
        Me.ガス３ComboBox.Location = New System.Drawing.Point(430, 405)
        Me.ガス３ComboBox.Name = "ガス３ComboBox"
        Me.ガス３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ガス３ComboBox.TabIndex = 447
        '
        '電気３ComboBox
        '
        Me.電気３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電気３", True))
        Me.電気３ComboBox.FormattingEnabled = True
        Me.電気３ComboBox.Location = New System.Drawing.Point(730, 405)
        Me.電気３ComboBox.Name = "電気３ComboBox"
        Me.電気３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.電気３ComboBox.TabIndex = 448
        '
        '下駄箱チェックCheckBox
        '
        Me.下駄箱チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "下駄箱チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.下駄箱チェックCheckBox.AutoSize = True
        Me.下駄箱チェックCheckBox.Location = New System.Drawing.Point(1030, 405)
        Me.下駄箱チェックCheckBox.Name = "下駄箱チェックCheckBox"
        Me.下駄箱チェックCheckBox.TabIndex = 449
        Me.下駄箱チェックCheckBox.Text = ""
        Me.下駄箱チェックCheckBox.UseVisualStyleBackColor = True
        '
        'クローゼットチェックCheckBox
        '
        Me.クローゼットチェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "クローゼットチェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.クローゼットチェックCheckBox.AutoSize = True
        Me.クローゼットチェックCheckBox.Location = New System.Drawing.Point(1180, 405)
        Me.クローゼットチェックCheckBox.Name = "クローゼットチェックCheckBox"
        Me.クローゼットチェックCheckBox.TabIndex = 450
        Me.クローゼットチェックCheckBox.Text = ""
        Me.クローゼットチェックCheckBox.UseVisualStyleBackColor = True
        '
        '冷蔵庫チェックCheckBox
        '
        Me.冷蔵庫チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "冷蔵庫チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.冷蔵庫チェックCheckBox.AutoSize = True
        Me.冷蔵庫チェックCheckBox.Location = New System.Drawing.Point(130, 434)
        Me.冷蔵庫チェックCheckBox.Name = "冷蔵庫チェックCheckBox"
        Me.冷蔵庫チェックCheckBox.TabIndex = 451
        Me.冷蔵庫チェックCheckBox.Text = ""
        Me.冷蔵庫チェックCheckBox.UseVisualStyleBackColor = True
        '
        'その他備付家具チェックCheckBox
        '
        Me.その他備付家具チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "その他備付家具チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.その他備付家具チェックCheckBox.AutoSize = True
        Me.その他備付家具チェックCheckBox.Location = New System.Drawing.Point(156, 434)
        Me.その他備付家具チェックCheckBox.Name = "その他備付家具チェックCheckBox"
        Me.その他備付家具チェックCheckBox.TabIndex = 452
        Me.その他備付家具チェックCheckBox.Text = "その他備付家具チェック"
        Me.その他備付家具チェックCheckBox.UseVisualStyleBackColor = True
        '
        '洗面器チェックCheckBox
        '
        Me.洗面器チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "洗面器チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.洗面器チェックCheckBox.AutoSize = True
        Me.洗面器チェックCheckBox.Location = New System.Drawing.Point(456, 434)
        Me.洗面器チェックCheckBox.Name = "洗面器チェックCheckBox"
        Me.洗面器チェックCheckBox.TabIndex = 453
        Me.洗面器チェックCheckBox.Text = ""
        Me.洗面器チェックCheckBox.UseVisualStyleBackColor = True
        '
        '鏡チェックCheckBox
        '
        Me.鏡チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "鏡チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.鏡チェックCheckBox.AutoSize = True
        Me.鏡チェックCheckBox.Location = New System.Drawing.Point(606, 434)
        Me.鏡チェックCheckBox.Name = "鏡チェックCheckBox"
        Me.鏡チェックCheckBox.TabIndex = 454
        Me.鏡チェックCheckBox.Text = ""
        Me.鏡チェックCheckBox.UseVisualStyleBackColor = True
        '
        '厨房チェックCheckBox
        '
        Me.厨房チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "厨房チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.厨房チェックCheckBox.AutoSize = True
        Me.厨房チェックCheckBox.Location = New System.Drawing.Point(756, 434)
        Me.厨房チェックCheckBox.Name = "厨房チェックCheckBox"
        Me.厨房チェックCheckBox.TabIndex = 455
        Me.厨房チェックCheckBox.Text = ""
        Me.厨房チェックCheckBox.UseVisualStyleBackColor = True
        '
        '浴室チェックCheckBox
        '
        Me.浴室チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "浴室チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.浴室チェックCheckBox.AutoSize = True
        Me.浴室チェックCheckBox.Location = New System.Drawing.Point(906, 434)
        Me.浴室チェックCheckBox.Name = "浴室チェックCheckBox"
        Me.浴室チェックCheckBox.TabIndex = 456
        Me.浴室チェックCheckBox.Text = ""
        Me.浴室チェックCheckBox.UseVisualStyleBackColor = True
        '
        '洗面チェックCheckBox
        '
        Me.洗面チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "洗面チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.洗面チェックCheckBox.AutoSize = True
        Me.洗面チェックCheckBox.Location = New System.Drawing.Point(1056, 434)
        Me.洗面チェックCheckBox.Name = "洗面チェックCheckBox"
        Me.洗面チェックCheckBox.TabIndex = 457
        Me.洗面チェックCheckBox.Text = ""
        Me.洗面チェックCheckBox.UseVisualStyleBackColor = True
        '
        '洗濯チェックCheckBox
        '
        Me.洗濯チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "洗濯チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.洗濯チェックCheckBox.AutoSize = True
        Me.洗濯チェックCheckBox.Location = New System.Drawing.Point(130, 462)
        Me.洗濯チェックCheckBox.Name = "洗濯チェックCheckBox"
        Me.洗濯チェックCheckBox.TabIndex = 458
        Me.洗濯チェックCheckBox.Text = ""
        Me.洗濯チェックCheckBox.UseVisualStyleBackColor = True
        '
        'その他給湯チェックCheckBox
        '
        Me.その他給湯チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "その他給湯チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.その他給湯チェックCheckBox.AutoSize = True
        Me.その他給湯チェックCheckBox.Location = New System.Drawing.Point(156, 462)
        Me.その他給湯チェックCheckBox.Name = "その他給湯チェックCheckBox"
        Me.その他給湯チェックCheckBox.TabIndex = 459
        Me.その他給湯チェックCheckBox.Text = "その他給湯チェック"
        Me.その他給湯チェックCheckBox.UseVisualStyleBackColor = True
        '
        '電気チェック２CheckBox
        '
        Me.電気チェック２CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "電気チェック２", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.電気チェック２CheckBox.AutoSize = True
        Me.電気チェック２CheckBox.Location = New System.Drawing.Point(456, 462)
        Me.電気チェック２CheckBox.Name = "電気チェック２CheckBox"
        Me.電気チェック２CheckBox.TabIndex = 460
        Me.電気チェック２CheckBox.Text = ""
        Me.電気チェック２CheckBox.UseVisualStyleBackColor = True
        '
        'ガスチェック２CheckBox
        '
        Me.ガスチェック２CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "ガスチェック２", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.ガスチェック２CheckBox.AutoSize = True
        Me.ガスチェック２CheckBox.Location = New System.Drawing.Point(606, 462)
        Me.ガスチェック２CheckBox.Name = "ガスチェック２CheckBox"
        Me.ガスチェック２CheckBox.TabIndex = 461
        Me.ガスチェック２CheckBox.Text = ""
        Me.ガスチェック２CheckBox.UseVisualStyleBackColor = True
        '
        'ガスチェックCheckBox
        '
        Me.ガスチェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "ガスチェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.ガスチェックCheckBox.AutoSize = True
        Me.ガスチェックCheckBox.Location = New System.Drawing.Point(756, 462)
        Me.ガスチェックCheckBox.Name = "ガスチェックCheckBox"
        Me.ガスチェックCheckBox.TabIndex = 462
        Me.ガスチェックCheckBox.Text = ""
        Me.ガスチェックCheckBox.UseVisualStyleBackColor = True
        '
        '電気チェックCheckBox
        '
        Me.電気チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "電気チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.電気チェックCheckBox.AutoSize = True
        Me.電気チェックCheckBox.Location = New System.Drawing.Point(906, 462)
        Me.電気チェックCheckBox.Name = "電気チェックCheckBox"
        Me.電気チェックCheckBox.TabIndex = 463
        Me.電気チェックCheckBox.Text = ""
        Me.電気チェックCheckBox.UseVisualStyleBackColor = True
        '
        '流しチェックCheckBox
        '
        Me.流しチェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "流しチェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.流しチェックCheckBox.AutoSize = True
        Me.流しチェックCheckBox.Location = New System.Drawing.Point(1056, 462)
        Me.流しチェックCheckBox.Name = "流しチェックCheckBox"
        Me.流しチェックCheckBox.TabIndex = 464
        Me.流しチェックCheckBox.Text = ""
        Me.流しチェックCheckBox.UseVisualStyleBackColor = True
        '
        '調理台チェックCheckBox
        '
        Me.調理台チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "調理台チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.調理台チェックCheckBox.AutoSize = True
        Me.調理台チェックCheckBox.Location = New System.Drawing.Point(130, 490)
        Me.調理台チェックCheckBox.Name = "調理台チェックCheckBox"
        Me.調理台チェックCheckBox.TabIndex = 465
        Me.調理台チェックCheckBox.Text = ""
        Me.調理台チェックCheckBox.UseVisualStyleBackColor = True
        '
        'オープンチェックCheckBox
        '
        Me.オープンチェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "オープンチェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.オープンチェックCheckBox.AutoSize = True
        Me.オープンチェックCheckBox.Location = New System.Drawing.Point(280, 490)
        Me.オープンチェックCheckBox.Name = "オープンチェックCheckBox"
        Me.オープンチェックCheckBox.TabIndex = 466
        Me.オープンチェックCheckBox.Text = ""
        Me.オープンチェックCheckBox.UseVisualStyleBackColor = True
        '
        '食器棚チェックCheckBox
        '
        Me.食器棚チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "食器棚チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.食器棚チェックCheckBox.AutoSize = True
        Me.食器棚チェックCheckBox.Location = New System.Drawing.Point(430, 490)
        Me.食器棚チェックCheckBox.Name = "食器棚チェックCheckBox"
        Me.食器棚チェックCheckBox.TabIndex = 467
        Me.食器棚チェックCheckBox.Text = ""
        Me.食器棚チェックCheckBox.UseVisualStyleBackColor = True
        '
        '換気扇チェックCheckBox
        '
        Me.換気扇チェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "換気扇チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.換気扇チェックCheckBox.AutoSize = True
        Me.換気扇チェックCheckBox.Location = New System.Drawing.Point(580, 490)
        Me.換気扇チェックCheckBox.Name = "換気扇チェックCheckBox"
        Me.換気扇チェックCheckBox.TabIndex = 468
        Me.換気扇チェックCheckBox.Text = ""
        Me.換気扇チェックCheckBox.UseVisualStyleBackColor = True
        '
        'レンジフードチェックCheckBox
        '
        Me.レンジフードチェックCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "レンジフードチェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.レンジフードチェックCheckBox.AutoSize = True
        Me.レンジフードチェックCheckBox.Location = New System.Drawing.Point(730, 490)
        Me.レンジフードチェックCheckBox.Name = "レンジフードチェックCheckBox"
        Me.レンジフードチェックCheckBox.TabIndex = 469
        Me.レンジフードチェックCheckBox.Text = ""
        Me.レンジフードチェックCheckBox.UseVisualStyleBackColor = True
        '
        'アンペアLabel
        '
        Me.アンペアLabel.AutoSize = True
        Me.アンペアLabel.Location = New System.Drawing.Point(306, 350)
        Me.アンペアLabel.Name = "アンペアLabel"
        Me.アンペアLabel.TabIndex = 470
        Me.アンペアLabel.Text = "アンペア"
        '
        'トイレ３の２Label
        '
        Me.トイレ３の２Label.AutoSize = True
        Me.トイレ３の２Label.Location = New System.Drawing.Point(306, 263)
        Me.トイレ３の２Label.Name = "トイレ３の２Label"
        Me.トイレ３の２Label.TabIndex = 471
        Me.トイレ３の２Label.Text = "トイレ３の２"
        '
        'ガスチェック２Label
        '
        Me.ガスチェック２Label.AutoSize = True
        Me.ガスチェック２Label.Location = New System.Drawing.Point(482, 465)
        Me.ガスチェック２Label.Name = "ガスチェック２Label"
        Me.ガスチェック２Label.TabIndex = 472
        Me.ガスチェック２Label.Text = "ガスチェック２"
        '
        'エアコンLabel
        '
        Me.エアコンLabel.AutoSize = True
        Me.エアコンLabel.Location = New System.Drawing.Point(306, 234)
        Me.エアコンLabel.Name = "エアコンLabel"
        Me.エアコンLabel.TabIndex = 473
        Me.エアコンLabel.Text = "エアコン"
        '
        '契約書重説その2
        '
        Me.契約書重説その2.Controls.Add(Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox)
        Me.契約書重説その2.Controls.Add(建物の形状および構造Label)
        Me.契約書重説その2.Controls.Add(Me.建物の形状および構造TextBox)
        Me.契約書重説その2.Controls.Add(主要構造部内外装の仕上げLabel)
        Me.契約書重説その2.Controls.Add(Me.主要構造部内外装の仕上げTextBox)
        Me.契約書重説その2.Controls.Add(設備の設置および構造Label)
        Me.契約書重説その2.Controls.Add(Me.設備の設置および構造TextBox)
        Me.契約書重説その2.Controls.Add(設備備考Label)
        Me.契約書重説その2.Controls.Add(Me.設備備考TextBox)
        Me.契約書重説その2.Controls.Add(Me.飲用水電気ガスの供給施設の整備状況GroupBox1)
        Me.契約書重説その2.Controls.Add(飲用水整備予定Label)
        Me.契約書重説その2.Controls.Add(Me.飲用水整備予定TextBox)
        Me.契約書重説その2.Controls.Add(電気整備予定Label)
        Me.契約書重説その2.Controls.Add(Me.電気整備予定TextBox)
        Me.契約書重説その2.Controls.Add(ガス整備予定Label)
        Me.契約書重説その2.Controls.Add(Me.ガス整備予定TextBox)
        Me.契約書重説その2.Controls.Add(排水整備予定Label)
        Me.契約書重説その2.Controls.Add(Me.排水整備予定TextBox)
        Me.契約書重説その2.Controls.Add(飲用水２Label)
        Me.契約書重説その2.Controls.Add(Me.飲用水２ComboBox)
        Me.契約書重説その2.Controls.Add(浄化槽Label)
        Me.契約書重説その2.Controls.Add(Me.浄化槽ComboBox)
        Me.契約書重説その2.Controls.Add(排水Label)
        Me.契約書重説その2.Controls.Add(Me.排水ComboBox)
        Me.契約書重説その2.Controls.Add(ガスLabel)
        Me.契約書重説その2.Controls.Add(Me.ガスComboBox)
        Me.契約書重説その2.Controls.Add(電力会社Label)
        Me.契約書重説その2.Controls.Add(Me.電力会社ComboBox)
        Me.契約書重説その2.Controls.Add(飲用水Label)
        Me.契約書重説その2.Controls.Add(Me.飲用水ComboBox)
        Me.契約書重説その2.Controls.Add(飲用水整備予定備考Label)
        Me.契約書重説その2.Controls.Add(Me.飲用水整備予定備考TextBox)
        Me.契約書重説その2.Controls.Add(電気整備予定備考Label)
        Me.契約書重説その2.Controls.Add(Me.電気整備予定備考TextBox)
        Me.契約書重説その2.Controls.Add(ガス整備予定備考Label)
        Me.契約書重説その2.Controls.Add(Me.ガス整備予定備考TextBox)
        Me.契約書重説その2.Controls.Add(排水整備予定備考Label)
        Me.契約書重説その2.Controls.Add(Me.排水整備予定備考TextBox)
        Me.契約書重説その2.Controls.Add(Me.法令に基づく制限の概要GroupBox)
        Me.契約書重説その2.Controls.Add(Me.新住宅市街地開発法CheckBox)
        Me.契約書重説その2.Controls.Add(Me.新都市基盤整備法CheckBox)
        Me.契約書重説その2.Controls.Add(Me.流通業務市街地整備法CheckBox)
        Me.契約書重説その2.Controls.Add(Me.農地法CheckBox)
        Me.契約書重説その2.Controls.Add(制限の概要Label)
        Me.契約書重説その2.Controls.Add(Me.制限の概要TextBox)
        Me.契約書重説その2.Controls.Add(アスベスト石綿使用調査の記録の有無Label)
        Me.契約書重説その2.Controls.Add(Me.アスベスト石綿使用調査の記録の有無ComboBox)
        Me.契約書重説その2.Controls.Add(当該建物の存する区域Label)
        Me.契約書重説その2.Controls.Add(Me.当該建物の存する区域ComboBox)
        Me.契約書重説その2.Controls.Add(耐震診断の有無Label)
        Me.契約書重説その2.Controls.Add(Me.耐震診断の有無ComboBox)
        Me.契約書重説その2.Controls.Add(金銭貸借のあっせんの有無Label)
        Me.契約書重説その2.Controls.Add(Me.金銭貸借のあっせんの有無ComboBox)
        Me.契約書重説その2.Controls.Add(保全措置を講ずるかどうかLabel)
        Me.契約書重説その2.Controls.Add(Me.保全措置を講ずるかどうかComboBox)
        Me.契約書重説その2.Controls.Add(所有権以外の権利乙区Label)
        Me.契約書重説その2.Controls.Add(Me.所有権以外の権利乙区ComboBox)
        Me.契約書重説その2.Controls.Add(所有権にかかる権利に関する事項甲区Label)
        Me.契約書重説その2.Controls.Add(Me.所有権にかかる権利に関する事項甲区ComboBox)
        Me.契約書重説その2.Controls.Add(Me.TextBox14)
        Me.契約書重説その2.Controls.Add(Me.TextBox15)
        Me.契約書重説その2.Controls.Add(Me.TextBox16)
        Me.契約書重説その2.Controls.Add(Me.保全措置を行う機関Label)
        Me.契約書重説その2.Controls.Add(Me.保全措置を行う機関TextBox)
        Me.契約書重説その2.Controls.Add(Me.内容Label)
        Me.契約書重説その2.Controls.Add(Me.内容TextBox)
        Me.契約書重説その2.Controls.Add(Me.金銭の貸借が成立しないときの措置Label)
        Me.契約書重説その2.Controls.Add(Me.金銭の貸借が成立しないときの措置TextBox)
        Me.契約書重説その2.Controls.Add(Me.アスベスト石綿使用調査の内容等Label)
        Me.契約書重説その2.Controls.Add(Me.アスベスト石綿使用調査の内容等TextBox)
        Me.契約書重説その2.Controls.Add(Me.耐震診断の内容等Label)
        Me.契約書重説その2.Controls.Add(Me.耐震診断の内容等TextBox)
        Me.契約書重説その2.Controls.Add(Me.仮登記Label)
        Me.契約書重説その2.Controls.Add(Me.仮登記CheckBox)
        Me.契約書重説その2.Controls.Add(Me.仮差押Label)
        Me.契約書重説その2.Controls.Add(Me.仮差押CheckBox)
        Me.契約書重説その2.Controls.Add(Me.差押Label)
        Me.契約書重説その2.Controls.Add(Me.差押CheckBox)
        Me.契約書重説その2.Controls.Add(Me.抵当権Label)
        Me.契約書重説その2.Controls.Add(Me.抵当権CheckBox)
        Me.契約書重説その2.Controls.Add(Me.根抵当権Label)
        Me.契約書重説その2.Controls.Add(Me.根抵当権CheckBox)
        Me.契約書重説その2.Controls.Add(Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox)
        Me.契約書重説その2.Controls.Add(ピアノ楽器等の演奏Label)
        Me.契約書重説その2.Controls.Add(Me.ピアノ楽器等の演奏ComboBox)
        Me.契約書重説その2.Controls.Add(ペットの飼育Label)
        Me.契約書重説その2.Controls.Add(Me.ペットの飼育ComboBox)
        Me.契約書重説その2.Controls.Add(制限その他Label)
        Me.契約書重説その2.Controls.Add(Me.制限その他TextBox)
        Me.契約書重説その2.Controls.Add(Me.制限その他ComboBox)
        Me.契約書重説その2.Controls.Add(用途制限Label)
        Me.契約書重説その2.Controls.Add(Me.用途制限TextBox)
        Me.契約書重説その2.Controls.Add(利用制限Label)
        Me.契約書重説その2.Controls.Add(Me.利用制限TextBox)
        Me.契約書重説その2.Controls.Add(Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox)
        Me.契約書重説その2.Controls.Add(ピアノ楽器等の演奏２Label)
        Me.契約書重説その2.Controls.Add(Me.ピアノ楽器等の演奏２ComboBox)
        Me.契約書重説その2.Controls.Add(ペットの飼育２Label)
        Me.契約書重説その2.Controls.Add(Me.ペットの飼育２ComboBox)
        Me.契約書重説その2.Controls.Add(用途制限２Label)
        Me.契約書重説その2.Controls.Add(Me.用途制限２TextBox)
        Me.契約書重説その2.Controls.Add(制限その他２Label)
        Me.契約書重説その2.Controls.Add(Me.制限その他２ComboBox)
        Me.契約書重説その2.Controls.Add(Me.制限その他２TextBox)
        Me.契約書重説その2.Controls.Add(利用制限２Label)
        Me.契約書重説その2.Controls.Add(Me.利用制限２TextBox)
        Me.契約書重説その2.Location = New System.Drawing.Point(4, 25)
        Me.契約書重説その2.Name = "契約書重説その2"
        Me.契約書重説その2.AutoScroll = True
        Me.契約書重説その2.Padding = New System.Windows.Forms.Padding(3)
        Me.契約書重説その2.Size = New System.Drawing.Size(1244, 772)
        Me.契約書重説その2.TabIndex = 474
        Me.契約書重説その2.Text = "契約書重説その2"
        Me.契約書重説その2.UseVisualStyleBackColor = True
        '
        '耐震診断の内容等Label
        '
        Me.耐震診断の内容等Label.AutoSize = True
        Me.耐震診断の内容等Label.Location = New System.Drawing.Point(606, 379)
        Me.耐震診断の内容等Label.Name = "耐震診断の内容等Label"
        Me.耐震診断の内容等Label.TabIndex = 475
        Me.耐震診断の内容等Label.Text = "耐震診断の内容等"
        '
        'アスベスト石綿使用調査の内容等Label
        '
        Me.アスベスト石綿使用調査の内容等Label.AutoSize = True
        Me.アスベスト石綿使用調査の内容等Label.Location = New System.Drawing.Point(306, 379)
        Me.アスベスト石綿使用調査の内容等Label.Name = "アスベスト石綿使用調査の内容等Label"
        Me.アスベスト石綿使用調査の内容等Label.TabIndex = 476
        Me.アスベスト石綿使用調査の内容等Label.Text = "アスベスト石綿使用調査の内容等"
        '
        '金銭の貸借が成立しないときの措置Label
        '
        Me.金銭の貸借が成立しないときの措置Label.AutoSize = True
        Me.金銭の貸借が成立しないときの措置Label.Location = New System.Drawing.Point(6, 379)
        Me.金銭の貸借が成立しないときの措置Label.Name = "金銭の貸借が成立しないときの措置Label"
        Me.金銭の貸借が成立しないときの措置Label.TabIndex = 477
        Me.金銭の貸借が成立しないときの措置Label.Text = "金銭の貸借が成立しないときの措置"
        '
        '内容Label
        '
        Me.内容Label.AutoSize = True
        Me.内容Label.Location = New System.Drawing.Point(834, 351)
        Me.内容Label.Name = "内容Label"
        Me.内容Label.TabIndex = 478
        Me.内容Label.Text = "内容"
        '
        '保全措置を行う機関Label
        '
        Me.保全措置を行う機関Label.AutoSize = True
        Me.保全措置を行う機関Label.Location = New System.Drawing.Point(534, 351)
        Me.保全措置を行う機関Label.Name = "保全措置を行う機関Label"
        Me.保全措置を行う機関Label.TabIndex = 479
        Me.保全措置を行う機関Label.Text = "保全措置を行う機関"
        '
        '根抵当権Label
        '
        Me.根抵当権Label.AutoSize = True
        Me.根抵当権Label.Location = New System.Drawing.Point(306, 407)
        Me.根抵当権Label.Name = "根抵当権Label"
        Me.根抵当権Label.TabIndex = 480
        Me.根抵当権Label.Text = "根抵当権"
        '
        '抵当権Label
        '
        Me.抵当権Label.AutoSize = True
        Me.抵当権Label.Location = New System.Drawing.Point(156, 407)
        Me.抵当権Label.Name = "抵当権Label"
        Me.抵当権Label.TabIndex = 481
        Me.抵当権Label.Text = "抵当権"
        '
        '差押Label
        '
        Me.差押Label.AutoSize = True
        Me.差押Label.Location = New System.Drawing.Point(6, 407)
        Me.差押Label.Name = "差押Label"
        Me.差押Label.TabIndex = 482
        Me.差押Label.Text = "差押"
        '
        '仮差押Label
        '
        Me.仮差押Label.AutoSize = True
        Me.仮差押Label.Location = New System.Drawing.Point(1056, 379)
        Me.仮差押Label.Name = "仮差押Label"
        Me.仮差押Label.TabIndex = 483
        Me.仮差押Label.Text = "仮差押"
        '
        '仮登記Label
        '
        Me.仮登記Label.AutoSize = True
        Me.仮登記Label.Location = New System.Drawing.Point(906, 379)
        Me.仮登記Label.Name = "仮登記Label"
        Me.仮登記Label.TabIndex = 484
        Me.仮登記Label.Text = "仮登記"
        '
        '建物建築の工事完了時における形状構造等未完成物件のときGroupBox
        '
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.Name = "建物建築の工事完了時における形状構造等未完成物件のときGroupBox"
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.Size = New System.Drawing.Size(290, 60)
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.TabIndex = 485
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.Text = "建物建築の工事完了時における形状構造等未完成物件のとき"
        '
        '建物の形状および構造TextBox
        '
        Me.建物の形状および構造TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "建物の形状および構造", True))
        Me.建物の形状および構造TextBox.Location = New System.Drawing.Point(426, 6)
        Me.建物の形状および構造TextBox.Name = "建物の形状および構造TextBox"
        Me.建物の形状および構造TextBox.Size = New System.Drawing.Size(170, 22)
        Me.建物の形状および構造TextBox.TabIndex = 486
        '
        '主要構造部内外装の仕上げTextBox
        '
        Me.主要構造部内外装の仕上げTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "主要構造部内外装の仕上げ", True))
        Me.主要構造部内外装の仕上げTextBox.Location = New System.Drawing.Point(726, 6)
        Me.主要構造部内外装の仕上げTextBox.Name = "主要構造部内外装の仕上げTextBox"
        Me.主要構造部内外装の仕上げTextBox.Size = New System.Drawing.Size(170, 22)
        Me.主要構造部内外装の仕上げTextBox.TabIndex = 487
        '
        '設備の設置および構造TextBox
        '
        Me.設備の設置および構造TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備の設置および構造", True))
        Me.設備の設置および構造TextBox.Location = New System.Drawing.Point(1026, 6)
        Me.設備の設置および構造TextBox.Name = "設備の設置および構造TextBox"
        Me.設備の設置および構造TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備の設置および構造TextBox.TabIndex = 488
        '
        '設備備考TextBox
        '
        Me.設備備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "設備備考", True))
        Me.設備備考TextBox.Location = New System.Drawing.Point(130, 72)
        Me.設備備考TextBox.Name = "設備備考TextBox"
        Me.設備備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.設備備考TextBox.TabIndex = 489
        '
        '飲用水電気ガスの供給施設の整備状況GroupBox1
        '
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.Location = New System.Drawing.Point(306, 72)
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.Name = "飲用水電気ガスの供給施設の整備状況GroupBox1"
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.Size = New System.Drawing.Size(290, 60)
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.TabIndex = 490
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.Text = "飲用水電気ガスの供給施設の整備状況"
        '
        '飲用水整備予定TextBox
        '
        Me.飲用水整備予定TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "飲用水整備予定", True))
        Me.飲用水整備予定TextBox.Location = New System.Drawing.Point(726, 72)
        Me.飲用水整備予定TextBox.Name = "飲用水整備予定TextBox"
        Me.飲用水整備予定TextBox.Size = New System.Drawing.Size(170, 22)
        Me.飲用水整備予定TextBox.TabIndex = 491
        '
        '電気整備予定TextBox
        '
        Me.電気整備予定TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電気整備予定", True))
        Me.電気整備予定TextBox.Location = New System.Drawing.Point(1026, 72)
        Me.電気整備予定TextBox.Name = "電気整備予定TextBox"
        Me.電気整備予定TextBox.Size = New System.Drawing.Size(170, 22)
        Me.電気整備予定TextBox.TabIndex = 492
        '
        'ガス整備予定TextBox
        '
        Me.ガス整備予定TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ガス整備予定", True))
        Me.ガス整備予定TextBox.Location = New System.Drawing.Point(130, 138)
        Me.ガス整備予定TextBox.Name = "ガス整備予定TextBox"
        Me.ガス整備予定TextBox.Size = New System.Drawing.Size(170, 22)
        Me.ガス整備予定TextBox.TabIndex = 493
        '
        '排水整備予定TextBox
        '
        Me.排水整備予定TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "排水整備予定", True))
        Me.排水整備予定TextBox.Location = New System.Drawing.Point(430, 138)
        Me.排水整備予定TextBox.Name = "排水整備予定TextBox"
        Me.排水整備予定TextBox.Size = New System.Drawing.Size(170, 22)
        Me.排水整備予定TextBox.TabIndex = 494
        '
        '飲用水２ComboBox
        '
        Me.飲用水２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "飲用水２", True))
        Me.飲用水２ComboBox.FormattingEnabled = True
        Me.飲用水２ComboBox.Location = New System.Drawing.Point(730, 138)
        Me.飲用水２ComboBox.Name = "飲用水２ComboBox"
        Me.飲用水２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.飲用水２ComboBox.TabIndex = 495
        '
        '浄化槽ComboBox
        '
        Me.浄化槽ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "浄化槽", True))
        Me.浄化槽ComboBox.FormattingEnabled = True
        Me.浄化槽ComboBox.Location = New System.Drawing.Point(1030, 138)
        Me.浄化槽ComboBox.Name = "浄化槽ComboBox"
        Me.浄化槽ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.浄化槽ComboBox.TabIndex = 496
        '
        '排水ComboBox
        '
        Me.排水ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "排水", True))
        Me.排水ComboBox.FormattingEnabled = True
        Me.排水ComboBox.Location = New System.Drawing.Point(130, 167)
        Me.排水ComboBox.Name = "排水ComboBox"
        Me.排水ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.排水ComboBox.TabIndex = 497
        '
        'ガスComboBox
        '
        Me.ガスComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ガス", True))
        Me.ガスComboBox.FormattingEnabled = True
        Me.ガスComboBox.Location = New System.Drawing.Point(430, 167)
        Me.ガスComboBox.Name = "ガスComboBox"
        Me.ガスComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ガスComboBox.TabIndex = 498
        '
        '電力会社ComboBox
        '
        Me.電力会社ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電力会社", True))
        Me.電力会社ComboBox.FormattingEnabled = True
        Me.電力会社ComboBox.Location = New System.Drawing.Point(730, 167)
        Me.電力会社ComboBox.Name = "電力会社ComboBox"
        Me.電力会社ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.電力会社ComboBox.TabIndex = 499
        '
        '飲用水ComboBox
        '
        Me.飲用水ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "飲用水", True))
        Me.飲用水ComboBox.FormattingEnabled = True
        Me.飲用水ComboBox.Location = New System.Drawing.Point(1030, 167)
        Me.飲用水ComboBox.Name = "飲用水ComboBox"
        Me.飲用水ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.飲用水ComboBox.TabIndex = 500
        '
        '飲用水整備予定備考TextBox
        '
        Me.飲用水整備予定備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "飲用水整備予定備考", True))
        Me.飲用水整備予定備考TextBox.Location = New System.Drawing.Point(130, 196)
        Me.飲用水整備予定備考TextBox.Name = "飲用水整備予定備考TextBox"
        Me.飲用水整備予定備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.飲用水整備予定備考TextBox.TabIndex = 501
        '
        '電気整備予定備考TextBox
        '
        Me.電気整備予定備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "電気整備予定備考", True))
        Me.電気整備予定備考TextBox.Location = New System.Drawing.Point(430, 196)
        Me.電気整備予定備考TextBox.Name = "電気整備予定備考TextBox"
        Me.電気整備予定備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.電気整備予定備考TextBox.TabIndex = 502
        '
        'ガス整備予定備考TextBox
        '
        Me.ガス整備予定備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ガス整備予定備考", True))
        Me.ガス整備予定備考TextBox.Location = New System.Drawing.Point(730, 196)
        Me.ガス整備予定備考TextBox.Name = "ガス整備予定備考TextBox"
        Me.ガス整備予定備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.ガス整備予定備考TextBox.TabIndex = 503
        '
        '排水整備予定備考TextBox
        '
        Me.排水整備予定備考TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "排水整備予定備考", True))
        Me.排水整備予定備考TextBox.Location = New System.Drawing.Point(1030, 196)
        Me.排水整備予定備考TextBox.Name = "排水整備予定備考TextBox"
        Me.排水整備予定備考TextBox.Size = New System.Drawing.Size(170, 22)
        Me.排水整備予定備考TextBox.TabIndex = 504
        '
        '法令に基づく制限の概要GroupBox
        '
        Me.法令に基づく制限の概要GroupBox.Location = New System.Drawing.Point(6, 224)
        Me.法令に基づく制限の概要GroupBox.Name = "法令に基づく制限の概要GroupBox"
        Me.法令に基づく制限の概要GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.法令に基づく制限の概要GroupBox.TabIndex = 505
        Me.法令に基づく制限の概要GroupBox.Text = "法令に基づく制限の概要"
        '
        '新住宅市街地開発法CheckBox
        '
        Me.新住宅市街地開発法CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "新住宅市街地開発法", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.新住宅市街地開発法CheckBox.AutoSize = True
        Me.新住宅市街地開発法CheckBox.Location = New System.Drawing.Point(302, 224)
        Me.新住宅市街地開発法CheckBox.Name = "新住宅市街地開発法CheckBox"
        Me.新住宅市街地開発法CheckBox.TabIndex = 506
        Me.新住宅市街地開発法CheckBox.Text = "新住宅市街地開発法"
        Me.新住宅市街地開発法CheckBox.UseVisualStyleBackColor = True
        '
        '新都市基盤整備法CheckBox
        '
        Me.新都市基盤整備法CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "新都市基盤整備法", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.新都市基盤整備法CheckBox.AutoSize = True
        Me.新都市基盤整備法CheckBox.Location = New System.Drawing.Point(478, 224)
        Me.新都市基盤整備法CheckBox.Name = "新都市基盤整備法CheckBox"
        Me.新都市基盤整備法CheckBox.TabIndex = 507
        Me.新都市基盤整備法CheckBox.Text = "新都市基盤整備法"
        Me.新都市基盤整備法CheckBox.UseVisualStyleBackColor = True
        '
        '流通業務市街地整備法CheckBox
        '
        Me.流通業務市街地整備法CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "流通業務市街地整備法", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.流通業務市街地整備法CheckBox.AutoSize = True
        Me.流通業務市街地整備法CheckBox.Location = New System.Drawing.Point(654, 224)
        Me.流通業務市街地整備法CheckBox.Name = "流通業務市街地整備法CheckBox"
        Me.流通業務市街地整備法CheckBox.TabIndex = 508
        Me.流通業務市街地整備法CheckBox.Text = "流通業務市街地整備法"
        Me.流通業務市街地整備法CheckBox.UseVisualStyleBackColor = True
        '
        '農地法CheckBox
        '
        Me.農地法CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "農地法", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.農地法CheckBox.AutoSize = True
        Me.農地法CheckBox.Location = New System.Drawing.Point(830, 224)
        Me.農地法CheckBox.Name = "農地法CheckBox"
        Me.農地法CheckBox.TabIndex = 509
        Me.農地法CheckBox.Text = "農地法"
        Me.農地法CheckBox.UseVisualStyleBackColor = True
        '
        '制限の概要TextBox
        '
        Me.制限の概要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "制限の概要", True))
        Me.制限の概要TextBox.Location = New System.Drawing.Point(130, 290)
        Me.制限の概要TextBox.Name = "制限の概要TextBox"
        Me.制限の概要TextBox.Size = New System.Drawing.Size(170, 22)
        Me.制限の概要TextBox.TabIndex = 510
        '
        'アスベスト石綿使用調査の記録の有無ComboBox
        '
        Me.アスベスト石綿使用調査の記録の有無ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "アスベスト石綿使用調査の記録の有無", True))
        Me.アスベスト石綿使用調査の記録の有無ComboBox.FormattingEnabled = True
        Me.アスベスト石綿使用調査の記録の有無ComboBox.Location = New System.Drawing.Point(430, 290)
        Me.アスベスト石綿使用調査の記録の有無ComboBox.Name = "アスベスト石綿使用調査の記録の有無ComboBox"
        Me.アスベスト石綿使用調査の記録の有無ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.アスベスト石綿使用調査の記録の有無ComboBox.TabIndex = 511
        '
        '当該建物の存する区域ComboBox
        '
        Me.当該建物の存する区域ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "当該建物の存する区域", True))
        Me.当該建物の存する区域ComboBox.FormattingEnabled = True
        Me.当該建物の存する区域ComboBox.Location = New System.Drawing.Point(730, 290)
        Me.当該建物の存する区域ComboBox.Name = "当該建物の存する区域ComboBox"
        Me.当該建物の存する区域ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.当該建物の存する区域ComboBox.TabIndex = 512
        '
        '耐震診断の有無ComboBox
        '
        Me.耐震診断の有無ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "耐震診断の有無", True))
        Me.耐震診断の有無ComboBox.FormattingEnabled = True
        Me.耐震診断の有無ComboBox.Location = New System.Drawing.Point(1030, 290)
        Me.耐震診断の有無ComboBox.Name = "耐震診断の有無ComboBox"
        Me.耐震診断の有無ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.耐震診断の有無ComboBox.TabIndex = 513
        '
        '金銭貸借のあっせんの有無ComboBox
        '
        Me.金銭貸借のあっせんの有無ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "金銭貸借のあっせんの有無", True))
        Me.金銭貸借のあっせんの有無ComboBox.FormattingEnabled = True
        Me.金銭貸借のあっせんの有無ComboBox.Location = New System.Drawing.Point(130, 319)
        Me.金銭貸借のあっせんの有無ComboBox.Name = "金銭貸借のあっせんの有無ComboBox"
        Me.金銭貸借のあっせんの有無ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.金銭貸借のあっせんの有無ComboBox.TabIndex = 514
        '
        '保全措置を講ずるかどうかComboBox
        '
        Me.保全措置を講ずるかどうかComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "保全措置を講ずるかどうか", True))
        Me.保全措置を講ずるかどうかComboBox.FormattingEnabled = True
        Me.保全措置を講ずるかどうかComboBox.Location = New System.Drawing.Point(430, 319)
        Me.保全措置を講ずるかどうかComboBox.Name = "保全措置を講ずるかどうかComboBox"
        Me.保全措置を講ずるかどうかComboBox.Size = New System.Drawing.Size(170, 23)
        Me.保全措置を講ずるかどうかComboBox.TabIndex = 515
        '
        '所有権以外の権利乙区ComboBox
        '
        Me.所有権以外の権利乙区ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "所有権以外の権利乙区", True))
        Me.所有権以外の権利乙区ComboBox.FormattingEnabled = True
        Me.所有権以外の権利乙区ComboBox.Location = New System.Drawing.Point(730, 319)
        Me.所有権以外の権利乙区ComboBox.Name = "所有権以外の権利乙区ComboBox"
        Me.所有権以外の権利乙区ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.所有権以外の権利乙区ComboBox.TabIndex = 516
        '
        '所有権にかかる権利に関する事項甲区ComboBox
        '
        Me.所有権にかかる権利に関する事項甲区ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "所有権にかかる権利に関する事項甲区", True))
        Me.所有権にかかる権利に関する事項甲区ComboBox.FormattingEnabled = True
        Me.所有権にかかる権利に関する事項甲区ComboBox.Location = New System.Drawing.Point(1030, 319)
        Me.所有権にかかる権利に関する事項甲区ComboBox.Name = "所有権にかかる権利に関する事項甲区ComboBox"
        Me.所有権にかかる権利に関する事項甲区ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.所有権にかかる権利に関する事項甲区ComboBox.TabIndex = 517
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(6, 348)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(170, 22)
        Me.TextBox14.TabIndex = 518
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(182, 348)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(170, 22)
        Me.TextBox15.TabIndex = 519
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(358, 348)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(170, 22)
        Me.TextBox16.TabIndex = 520
        '
        '保全措置を行う機関TextBox
        '
        Me.保全措置を行う機関TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "保全措置を行う機関", True))
        Me.保全措置を行う機関TextBox.Location = New System.Drawing.Point(658, 348)
        Me.保全措置を行う機関TextBox.Name = "保全措置を行う機関TextBox"
        Me.保全措置を行う機関TextBox.Size = New System.Drawing.Size(170, 22)
        Me.保全措置を行う機関TextBox.TabIndex = 521
        '
        '内容TextBox
        '
        Me.内容TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "内容", True))
        Me.内容TextBox.Location = New System.Drawing.Point(958, 348)
        Me.内容TextBox.Name = "内容TextBox"
        Me.内容TextBox.Size = New System.Drawing.Size(170, 22)
        Me.内容TextBox.TabIndex = 522
        '
        '金銭の貸借が成立しないときの措置TextBox
        '
        Me.金銭の貸借が成立しないときの措置TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "金銭の貸借が成立しないときの措置", True))
        Me.金銭の貸借が成立しないときの措置TextBox.Location = New System.Drawing.Point(130, 376)
        Me.金銭の貸借が成立しないときの措置TextBox.Name = "金銭の貸借が成立しないときの措置TextBox"
        Me.金銭の貸借が成立しないときの措置TextBox.Size = New System.Drawing.Size(170, 22)
        Me.金銭の貸借が成立しないときの措置TextBox.TabIndex = 523
        '
        'アスベスト石綿使用調査の内容等TextBox
        '
        Me.アスベスト石綿使用調査の内容等TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "アスベスト石綿使用調査の内容等", True))
        Me.アスベスト石綿使用調査の内容等TextBox.Location = New System.Drawing.Point(430, 376)
        Me.アスベスト石綿使用調査の内容等TextBox.Name = "アスベスト石綿使用調査の内容等TextBox"
        Me.アスベスト石綿使用調査の内容等TextBox.Size = New System.Drawing.Size(170, 22)
        Me.アスベスト石綿使用調査の内容等TextBox.TabIndex = 524
        '
        '耐震診断の内容等TextBox
        '
        Me.耐震診断の内容等TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "耐震診断の内容等", True))
        Me.耐震診断の内容等TextBox.Location = New System.Drawing.Point(730, 376)
        Me.耐震診断の内容等TextBox.Name = "耐震診断の内容等TextBox"
        Me.耐震診断の内容等TextBox.Size = New System.Drawing.Size(170, 22)
        Me.耐震診断の内容等TextBox.TabIndex = 525
        '
        '仮登記CheckBox
        '
        Me.仮登記CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "仮登記", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.仮登記CheckBox.AutoSize = True
        Me.仮登記CheckBox.Location = New System.Drawing.Point(1030, 376)
        Me.仮登記CheckBox.Name = "仮登記CheckBox"
        Me.仮登記CheckBox.TabIndex = 526
        Me.仮登記CheckBox.Text = ""
        Me.仮登記CheckBox.UseVisualStyleBackColor = True
        '
        '仮差押CheckBox
        '
        Me.仮差押CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "仮差押", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.仮差押CheckBox.AutoSize = True
        Me.仮差押CheckBox.Location = New System.Drawing.Point(1180, 376)
        Me.仮差押CheckBox.Name = "仮差押CheckBox"
        Me.仮差押CheckBox.TabIndex = 527
        Me.仮差押CheckBox.Text = ""
        Me.仮差押CheckBox.UseVisualStyleBackColor = True
        '
        '差押CheckBox
        '
        Me.差押CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "差押", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.差押CheckBox.AutoSize = True
        Me.差押CheckBox.Location = New System.Drawing.Point(130, 404)
        Me.差押CheckBox.Name = "差押CheckBox"
        Me.差押CheckBox.TabIndex = 528
        Me.差押CheckBox.Text = ""
        Me.差押CheckBox.UseVisualStyleBackColor = True
        '
        '抵当権CheckBox
        '
        Me.抵当権CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "抵当権", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.抵当権CheckBox.AutoSize = True
        Me.抵当権CheckBox.Location = New System.Drawing.Point(280, 404)
        Me.抵当権CheckBox.Name = "抵当権CheckBox"
        Me.抵当権CheckBox.TabIndex = 529
        Me.抵当権CheckBox.Text = ""
        Me.抵当権CheckBox.UseVisualStyleBackColor = True
        '
        '根抵当権CheckBox
        '
        Me.根抵当権CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "根抵当権", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.根抵当権CheckBox.AutoSize = True
        Me.根抵当権CheckBox.Location = New System.Drawing.Point(430, 404)
        Me.根抵当権CheckBox.Name = "根抵当権CheckBox"
        Me.根抵当権CheckBox.TabIndex = 530
        Me.根抵当権CheckBox.Text = ""
        Me.根抵当権CheckBox.UseVisualStyleBackColor = True
        '
        '飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox
        '
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.Location = New System.Drawing.Point(456, 404)
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.Name = "飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox"
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.TabIndex = 531
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.Text = "飲区分所有建物の場合における専有部分の制限に関する規約等"
        '
        'ピアノ楽器等の演奏ComboBox
        '
        Me.ピアノ楽器等の演奏ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ピアノ楽器等の演奏", True))
        Me.ピアノ楽器等の演奏ComboBox.FormattingEnabled = True
        Me.ピアノ楽器等の演奏ComboBox.Location = New System.Drawing.Point(876, 404)
        Me.ピアノ楽器等の演奏ComboBox.Name = "ピアノ楽器等の演奏ComboBox"
        Me.ピアノ楽器等の演奏ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ピアノ楽器等の演奏ComboBox.TabIndex = 532
        '
        'ペットの飼育ComboBox
        '
        Me.ペットの飼育ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ペットの飼育", True))
        Me.ペットの飼育ComboBox.FormattingEnabled = True
        Me.ペットの飼育ComboBox.Location = New System.Drawing.Point(130, 470)
        Me.ペットの飼育ComboBox.Name = "ペットの飼育ComboBox"
        Me.ペットの飼育ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ペットの飼育ComboBox.TabIndex = 533
        '
        '制限その他TextBox
        '
        Me.制限その他TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "制限その他テキスト", True))
        Me.制限その他TextBox.Location = New System.Drawing.Point(430, 470)
        Me.制限その他TextBox.Name = "制限その他TextBox"
        Me.制限その他TextBox.Size = New System.Drawing.Size(170, 22)
        Me.制限その他TextBox.TabIndex = 534
        '
        '制限その他ComboBox
        '
        Me.制限その他ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "制限その他", True))
        Me.制限その他ComboBox.FormattingEnabled = True
        Me.制限その他ComboBox.Location = New System.Drawing.Point(606, 470)
        Me.制限その他ComboBox.Name = "制限その他ComboBox"
        Me.制限その他ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.制限その他ComboBox.TabIndex = 535
        '
        '用途制限TextBox
        '
        Me.用途制限TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "用途制限", True))
        Me.用途制限TextBox.Location = New System.Drawing.Point(906, 470)
        Me.用途制限TextBox.Name = "用途制限TextBox"
        Me.用途制限TextBox.Size = New System.Drawing.Size(170, 22)
        Me.用途制限TextBox.TabIndex = 536
        '
        '利用制限TextBox
        '
        Me.利用制限TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "利用制限", True))
        Me.利用制限TextBox.Location = New System.Drawing.Point(130, 499)
        Me.利用制限TextBox.Name = "利用制限TextBox"
        Me.利用制限TextBox.Size = New System.Drawing.Size(170, 22)
        Me.利用制限TextBox.TabIndex = 537
        '
        '区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox
        '
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.Location = New System.Drawing.Point(306, 499)
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.Name = "区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox"
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.TabIndex = 538
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.Text = "区分所有建物以外の場合における賃貸借部分の制限に関する規約等"
        '
        'ピアノ楽器等の演奏２ComboBox
        '
        Me.ピアノ楽器等の演奏２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ピアノ楽器等の演奏２", True))
        Me.ピアノ楽器等の演奏２ComboBox.FormattingEnabled = True
        Me.ピアノ楽器等の演奏２ComboBox.Location = New System.Drawing.Point(726, 499)
        Me.ピアノ楽器等の演奏２ComboBox.Name = "ピアノ楽器等の演奏２ComboBox"
        Me.ピアノ楽器等の演奏２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ピアノ楽器等の演奏２ComboBox.TabIndex = 539
        '
        'ペットの飼育２ComboBox
        '
        Me.ペットの飼育２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "ペットの飼育２", True))
        Me.ペットの飼育２ComboBox.FormattingEnabled = True
        Me.ペットの飼育２ComboBox.Location = New System.Drawing.Point(1026, 499)
        Me.ペットの飼育２ComboBox.Name = "ペットの飼育２ComboBox"
        Me.ペットの飼育２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.ペットの飼育２ComboBox.TabIndex = 540
        '
        '用途制限２TextBox
        '
        Me.用途制限２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "用途制限２", True))
        Me.用途制限２TextBox.Location = New System.Drawing.Point(130, 565)
        Me.用途制限２TextBox.Name = "用途制限２TextBox"
        Me.用途制限２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.用途制限２TextBox.TabIndex = 541
        '
        '制限その他２ComboBox
        '
        Me.制限その他２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "制限その他２", True))
        Me.制限その他２ComboBox.FormattingEnabled = True
        Me.制限その他２ComboBox.Location = New System.Drawing.Point(430, 565)
        Me.制限その他２ComboBox.Name = "制限その他２ComboBox"
        Me.制限その他２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.制限その他２ComboBox.TabIndex = 542
        '
        '制限その他２TextBox
        '
        Me.制限その他２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "制限その他２テキスト", True))
        Me.制限その他２TextBox.Location = New System.Drawing.Point(606, 565)
        Me.制限その他２TextBox.Name = "制限その他２TextBox"
        Me.制限その他２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.制限その他２TextBox.TabIndex = 543
        '
        '利用制限２TextBox
        '
        Me.利用制限２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "利用制限２", True))
        Me.利用制限２TextBox.Location = New System.Drawing.Point(906, 565)
        Me.利用制限２TextBox.Name = "利用制限２TextBox"
        Me.利用制限２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.利用制限２TextBox.TabIndex = 544
        '
        '契約書重説その1
        '
        Me.契約書重説その1.Controls.Add(Me.MonthCalendar6)
        Me.契約書重説その1.Controls.Add(Me.MonthCalendar5)
        Me.契約書重説その1.Controls.Add(Me.MonthCalendar3)
        Me.契約書重説その1.Controls.Add(Me.MonthCalendar4)
        Me.契約書重説その1.Controls.Add(Me.MonthCalendar2)
        Me.契約書重説その1.Controls.Add(支払口座名義Label)
        Me.契約書重説その1.Controls.Add(Me.支払口座名義TextBox)
        Me.契約書重説その1.Controls.Add(支払口座名義フリガナLabel)
        Me.契約書重説その1.Controls.Add(Me.支払口座名義フリガナTextBox)
        Me.契約書重説その1.Controls.Add(自Label)
        Me.契約書重説その1.Controls.Add(Me.自TextBox)
        Me.契約書重説その1.Controls.Add(至Label)
        Me.契約書重説その1.Controls.Add(Me.至TextBox)
        Me.契約書重説その1.Controls.Add(入居年月日Label)
        Me.契約書重説その1.Controls.Add(Me.入居年月日TextBox)
        Me.契約書重説その1.Controls.Add(更新年月日Label)
        Me.契約書重説その1.Controls.Add(Me.更新年月日TextBox)
        Me.契約書重説その1.Controls.Add(退去年月日Label)
        Me.契約書重説その1.Controls.Add(Me.退去年月日TextBox)
        Me.契約書重説その1.Controls.Add(Me.TextBox11)
        Me.契約書重説その1.Controls.Add(Me.TextBox12)
        Me.契約書重説その1.Controls.Add(Me.TextBox13)
        Me.契約書重説その1.Controls.Add(住居表示上の所在地Label)
        Me.契約書重説その1.Controls.Add(Me.住居表示上の所在地TextBox)
        Me.契約書重説その1.Controls.Add(号室Label)
        Me.契約書重説その1.Controls.Add(Me.号室TextBox)
        Me.契約書重説その1.Controls.Add(登記簿上の所在地Label)
        Me.契約書重説その1.Controls.Add(Me.登記簿上の所在地TextBox)
        Me.契約書重説その1.Controls.Add(登記簿上の所有者氏名Label)
        Me.契約書重説その1.Controls.Add(Me.登記簿上の所有者氏名TextBox)
        Me.契約書重説その1.Controls.Add(貸主との関係Label)
        Me.契約書重説その1.Controls.Add(Me.貸主との関係TextBox)
        Me.契約書重説その1.Controls.Add(登記簿上の所有者住所Label)
        Me.契約書重説その1.Controls.Add(Me.登記簿上の所有者住所TextBox)
        Me.契約書重説その1.Controls.Add(宅地建物取引業保証協会の名称及び所在地Label)
        Me.契約書重説その1.Controls.Add(Me.宅地建物取引業保証協会の名称及び所在地TextBox)
        Me.契約書重説その1.Controls.Add(所属地方本部の名前及び所在地Label)
        Me.契約書重説その1.Controls.Add(Me.所属地方本部の名前及び所在地TextBox)
        Me.契約書重説その1.Controls.Add(弁済業務保証金の供託所及び所在地Label)
        Me.契約書重説その1.Controls.Add(Me.弁済業務保証金の供託所及び所在地TextBox)
        Me.契約書重説その1.Controls.Add(特約事項Label)
        Me.契約書重説その1.Controls.Add(Me.特約事項TextBox)
        Me.契約書重説その1.Controls.Add(Me.費用GroupBox)
        Me.契約書重説その1.Controls.Add(入居時費用２Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用２ComboBox)
        Me.契約書重説その1.Controls.Add(入居時費用３Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用３ComboBox)
        Me.契約書重説その1.Controls.Add(入居時費用４Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用４ComboBox)
        Me.契約書重説その1.Controls.Add(退去時費用１Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用１ComboBox)
        Me.契約書重説その1.Controls.Add(退去時費用２Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用２ComboBox)
        Me.契約書重説その1.Controls.Add(退去時費用３Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用３ComboBox)
        Me.契約書重説その1.Controls.Add(退去時費用４Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用４ComboBox)
        Me.契約書重説その1.Controls.Add(入居時費用１Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用１ComboBox)
        Me.契約書重説その1.Controls.Add(Me.退去時費用Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用１金額Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用１金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.退去時費用２金額Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用２金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.退去時費用３金額Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用３金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.退去時費用４金額Label)
        Me.契約書重説その1.Controls.Add(Me.退去時費用４金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.入居時費用１金額Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用１金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.入居時費用２金額Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用２金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.入居時費用３金額Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用３金額TextBox)
        Me.契約書重説その1.Controls.Add(Me.入居時費用４金額Label)
        Me.契約書重説その1.Controls.Add(Me.入居時費用４金額TextBox)
        Me.契約書重説その1.Controls.Add(支払口座番号Label)
        Me.契約書重説その1.Controls.Add(Me.支払口座番号ComboBox)
        Me.契約書重説その1.Controls.Add(支払口座種別Label)
        Me.契約書重説その1.Controls.Add(Me.支払口座種別ComboBox)
        Me.契約書重説その1.Controls.Add(Me.支払口座名義フリガナComboBox)
        Me.契約書重説その1.Controls.Add(Me.支払口座名義ComboBox)
        Me.契約書重説その1.Controls.Add(支払銀行支店名Label)
        Me.契約書重説その1.Controls.Add(Me.支払銀行支店名ComboBox)
        Me.契約書重説その1.Controls.Add(支払銀行名Label)
        Me.契約書重説その1.Controls.Add(Me.支払銀行名ComboBox)
        Me.契約書重説その1.Controls.Add(Me.持参先Label)
        Me.契約書重説その1.Controls.Add(Me.持参先ComboBox)
        Me.契約書重説その1.Controls.Add(前当翌Label)
        Me.契約書重説その1.Controls.Add(Me.前当翌ComboBox)
        Me.契約書重説その1.Controls.Add(支払日Label)
        Me.契約書重説その1.Controls.Add(Me.支払日ComboBox)
        Me.契約書重説その1.Controls.Add(持参振込別Label)
        Me.契約書重説その1.Controls.Add(Me.持参振込別ComboBox)
        Me.契約書重説その1.Controls.Add(通常の入金者Label)
        Me.契約書重説その1.Controls.Add(Me.通常の入金者TextBox)
        Me.契約書重説その1.Controls.Add(Me.管理業者GroupBox)
        Me.契約書重説その1.Controls.Add(管理の委託先電話番号Label)
        Me.契約書重説その1.Controls.Add(Me.管理の委託先電話番号ComboBox)
        Me.契約書重説その1.Controls.Add(管理の委託先Label)
        Me.契約書重説その1.Controls.Add(Me.管理の委託先ComboBox)
        Me.契約書重説その1.Controls.Add(管理の委託先郵便番号Label)
        Me.契約書重説その1.Controls.Add(Me.管理の委託先郵便番号ComboBox)
        Me.契約書重説その1.Controls.Add(管理の委託先住所１Label)
        Me.契約書重説その1.Controls.Add(Me.管理の委託先住所１ComboBox)
        Me.契約書重説その1.Controls.Add(管理の委託先住所２Label)
        Me.契約書重説その1.Controls.Add(Me.管理の委託先住所２ComboBox)
        Me.契約書重説その1.Controls.Add(全国賃貸不動産管理業協会会員番号Label)
        Me.契約書重説その1.Controls.Add(Me.全国賃貸不動産管理業協会会員番号TextBox)
        Me.契約書重説その1.Controls.Add(管理の委託先担当者氏名Label)
        Me.契約書重説その1.Controls.Add(Me.管理の委託先担当者氏名TextBox)
        Me.契約書重説その1.Controls.Add(賃貸住宅管理業者登録番号Label)
        Me.契約書重説その1.Controls.Add(Me.賃貸住宅管理業者登録番号TextBox)
        Me.契約書重説その1.Controls.Add(賃貸不動産管理士賃貸不動産経営管理士Label)
        Me.契約書重説その1.Controls.Add(Me.賃貸不動産管理士賃貸不動産経営管理士TextBox)
        Me.契約書重説その1.Controls.Add(Me.火災保険GroupBox)
        Me.契約書重説その1.Controls.Add(保険者Label)
        Me.契約書重説その1.Controls.Add(Me.保険者ComboBox)
        Me.契約書重説その1.Controls.Add(火災保険の金額Label)
        Me.契約書重説その1.Controls.Add(Me.火災保険の金額TextBox)
        Me.契約書重説その1.Controls.Add(契約内容Label)
        Me.契約書重説その1.Controls.Add(Me.契約内容ComboBox)
        Me.契約書重説その1.Controls.Add(Me.GoogleMapで開くLabel1)
        Me.契約書重説その1.Controls.Add(住居表示上の所在地Label35)
        Me.契約書重説その1.Controls.Add(Me.住居表示上の所在地TextBox35)
        Me.契約書重説その1.Controls.Add(Me.TextBox8)
        Me.契約書重説その1.Controls.Add(Me.TextBox9)
        Me.契約書重説その1.Controls.Add(Me.TextBox10)
        Me.契約書重説その1.Location = New System.Drawing.Point(4, 25)
        Me.契約書重説その1.Name = "契約書重説その1"
        Me.契約書重説その1.AutoScroll = True
        Me.契約書重説その1.Padding = New System.Windows.Forms.Padding(3)
        Me.契約書重説その1.Size = New System.Drawing.Size(1244, 772)
        Me.契約書重説その1.TabIndex = 545
        Me.契約書重説その1.Text = "契約書重説その1"
        Me.契約書重説その1.UseVisualStyleBackColor = True
        '
        'MonthCalendar6
        '
        Me.MonthCalendar6.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar6.Name = "MonthCalendar6"
        Me.MonthCalendar6.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar6.TabIndex = 546
        Me.MonthCalendar6.Visible = False
        '
        'MonthCalendar5
        '
        Me.MonthCalendar5.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar5.Name = "MonthCalendar5"
        Me.MonthCalendar5.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar5.TabIndex = 547
        Me.MonthCalendar5.Visible = False
        '
        'MonthCalendar3
        '
        Me.MonthCalendar3.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar3.Name = "MonthCalendar3"
        Me.MonthCalendar3.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar3.TabIndex = 548
        Me.MonthCalendar3.Visible = False
        '
        'MonthCalendar4
        '
        Me.MonthCalendar4.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar4.Name = "MonthCalendar4"
        Me.MonthCalendar4.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar4.TabIndex = 549
        Me.MonthCalendar4.Visible = False
        '
        'MonthCalendar2
        '
        Me.MonthCalendar2.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar2.Name = "MonthCalendar2"
        Me.MonthCalendar2.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar2.TabIndex = 550
        Me.MonthCalendar2.Visible = False
        '
        '年間TextBox
        '
        Me.年間TextBox.Location = New System.Drawing.Point(378, 33)
        Me.年間TextBox.Name = "年間TextBox"
        Me.年間TextBox.Size = New System.Drawing.Size(170, 22)
        Me.年間TextBox.TabIndex = 551
        '
        '階TextBox
        '
        Me.階TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "階", True))
        Me.階TextBox.Location = New System.Drawing.Point(678, 33)
        Me.階TextBox.Name = "階TextBox"
        Me.階TextBox.Size = New System.Drawing.Size(170, 22)
        Me.階TextBox.TabIndex = 552
        '
        '支払口座名義TextBox
        '
        Me.支払口座名義TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払口座名義", True))
        Me.支払口座名義TextBox.Location = New System.Drawing.Point(130, 6)
        Me.支払口座名義TextBox.Name = "支払口座名義TextBox"
        Me.支払口座名義TextBox.Size = New System.Drawing.Size(170, 22)
        Me.支払口座名義TextBox.TabIndex = 553
        '
        '支払口座名義フリガナTextBox
        '
        Me.支払口座名義フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払口座名義フリガナ", True))
        Me.支払口座名義フリガナTextBox.Location = New System.Drawing.Point(430, 6)
        Me.支払口座名義フリガナTextBox.Name = "支払口座名義フリガナTextBox"
        Me.支払口座名義フリガナTextBox.Size = New System.Drawing.Size(170, 22)
        Me.支払口座名義フリガナTextBox.TabIndex = 554
        '
        '自TextBox
        '
        Me.自TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "自", True))
        Me.自TextBox.Location = New System.Drawing.Point(730, 6)
        Me.自TextBox.Name = "自TextBox"
        Me.自TextBox.Size = New System.Drawing.Size(170, 22)
        Me.自TextBox.TabIndex = 555
        '
        '至TextBox
        '
        Me.至TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "至", True))
        Me.至TextBox.Location = New System.Drawing.Point(1030, 6)
        Me.至TextBox.Name = "至TextBox"
        Me.至TextBox.Size = New System.Drawing.Size(170, 22)
        Me.至TextBox.TabIndex = 556
        '
        '入居年月日TextBox
        '
        Me.入居年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居年月日", True))
        Me.入居年月日TextBox.Location = New System.Drawing.Point(130, 34)
        Me.入居年月日TextBox.Name = "入居年月日TextBox"
        Me.入居年月日TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居年月日TextBox.TabIndex = 557
        '
        '更新年月日TextBox
        '
        Me.更新年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "更新年月日", True))
        Me.更新年月日TextBox.Location = New System.Drawing.Point(430, 34)
        Me.更新年月日TextBox.Name = "更新年月日TextBox"
        Me.更新年月日TextBox.Size = New System.Drawing.Size(170, 22)
        Me.更新年月日TextBox.TabIndex = 558
        '
        '退去年月日TextBox
        '
        Me.退去年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去年月日", True))
        Me.退去年月日TextBox.Location = New System.Drawing.Point(730, 34)
        Me.退去年月日TextBox.Name = "退去年月日TextBox"
        Me.退去年月日TextBox.Size = New System.Drawing.Size(170, 22)
        Me.退去年月日TextBox.TabIndex = 559
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(906, 34)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(170, 22)
        Me.TextBox11.TabIndex = 560
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(6, 62)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(170, 22)
        Me.TextBox12.TabIndex = 561
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(182, 62)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(170, 22)
        Me.TextBox13.TabIndex = 562
        '
        '住居表示上の所在地TextBox
        '
        Me.住居表示上の所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "住居表示上の所在地", True))
        Me.住居表示上の所在地TextBox.Location = New System.Drawing.Point(482, 62)
        Me.住居表示上の所在地TextBox.Name = "住居表示上の所在地TextBox"
        Me.住居表示上の所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.住居表示上の所在地TextBox.TabIndex = 563
        '
        '号室TextBox
        '
        Me.号室TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "号室", True))
        Me.号室TextBox.Location = New System.Drawing.Point(782, 62)
        Me.号室TextBox.Name = "号室TextBox"
        Me.号室TextBox.Size = New System.Drawing.Size(170, 22)
        Me.号室TextBox.TabIndex = 564
        '
        '登記簿上の所在地TextBox
        '
        Me.登記簿上の所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "登記簿上の所在地", True))
        Me.登記簿上の所在地TextBox.Location = New System.Drawing.Point(130, 90)
        Me.登記簿上の所在地TextBox.Name = "登記簿上の所在地TextBox"
        Me.登記簿上の所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.登記簿上の所在地TextBox.TabIndex = 565
        '
        '登記簿上の所有者氏名TextBox
        '
        Me.登記簿上の所有者氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "登記簿上の所有者氏名", True))
        Me.登記簿上の所有者氏名TextBox.Location = New System.Drawing.Point(430, 90)
        Me.登記簿上の所有者氏名TextBox.Name = "登記簿上の所有者氏名TextBox"
        Me.登記簿上の所有者氏名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.登記簿上の所有者氏名TextBox.TabIndex = 566
        '
        '貸主との関係TextBox
        '
        Me.貸主との関係TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "貸主との関係", True))
        Me.貸主との関係TextBox.Location = New System.Drawing.Point(730, 90)
        Me.貸主との関係TextBox.Name = "貸主との関係TextBox"
        Me.貸主との関係TextBox.Size = New System.Drawing.Size(170, 22)
        Me.貸主との関係TextBox.TabIndex = 567
        '
        '登記簿上の所有者住所TextBox
        '
        Me.登記簿上の所有者住所TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "登記簿上の所有者住所", True))
        Me.登記簿上の所有者住所TextBox.Location = New System.Drawing.Point(1030, 90)
        Me.登記簿上の所有者住所TextBox.Name = "登記簿上の所有者住所TextBox"
        Me.登記簿上の所有者住所TextBox.Size = New System.Drawing.Size(170, 22)
        Me.登記簿上の所有者住所TextBox.TabIndex = 568
        '
        '宅地建物取引業保証協会の名称及び所在地TextBox
        '
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "宅地建物取引業保証協会の名称及び所在地", True))
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Location = New System.Drawing.Point(130, 118)
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Name = "宅地建物取引業保証協会の名称及び所在地TextBox"
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.宅地建物取引業保証協会の名称及び所在地TextBox.TabIndex = 569
        '
        '所属地方本部の名前及び所在地TextBox
        '
        Me.所属地方本部の名前及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "所属地方本部の名前及び所在地", True))
        Me.所属地方本部の名前及び所在地TextBox.Location = New System.Drawing.Point(430, 118)
        Me.所属地方本部の名前及び所在地TextBox.Name = "所属地方本部の名前及び所在地TextBox"
        Me.所属地方本部の名前及び所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.所属地方本部の名前及び所在地TextBox.TabIndex = 570
        '
        '弁済業務保証金の供託所及び所在地TextBox
        '
        Me.弁済業務保証金の供託所及び所在地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "弁済業務保証金の供託所及び所在地", True))
        Me.弁済業務保証金の供託所及び所在地TextBox.Location = New System.Drawing.Point(730, 118)
        Me.弁済業務保証金の供託所及び所在地TextBox.Name = "弁済業務保証金の供託所及び所在地TextBox"
        Me.弁済業務保証金の供託所及び所在地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.弁済業務保証金の供託所及び所在地TextBox.TabIndex = 571
        '
        '特約事項TextBox
        '
        Me.特約事項TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "特約事項", True))
        Me.特約事項TextBox.Location = New System.Drawing.Point(1030, 118)
        Me.特約事項TextBox.Name = "特約事項TextBox"
        Me.特約事項TextBox.Size = New System.Drawing.Size(170, 22)
        Me.特約事項TextBox.TabIndex = 572
        '
        '計算書Button
        '
        Me.計算書Button.Location = New System.Drawing.Point(344, 858)
        Me.計算書Button.Name = "計算書Button"
        Me.計算書Button.Size = New System.Drawing.Size(100, 28)
        Me.計算書Button.TabIndex = 573
        Me.計算書Button.Text = "計算書"
        Me.計算書Button.UseVisualStyleBackColor = True
        '
        '費用GroupBox
        '
        Me.費用GroupBox.Location = New System.Drawing.Point(6, 146)
        Me.費用GroupBox.Name = "費用GroupBox"
        Me.費用GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.費用GroupBox.TabIndex = 574
        Me.費用GroupBox.Text = "費用"
        '
        '入居時費用２ComboBox
        '
        Me.入居時費用２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用２", True))
        Me.入居時費用２ComboBox.DataSource = Me.Qコンボ入居時費用２BindingSource
        Me.入居時費用２ComboBox.DisplayMember = "入退去時費用"
        Me.入居時費用２ComboBox.FormattingEnabled = True
        Me.入居時費用２ComboBox.ValueMember = "入退去時費用"
        Me.入居時費用２ComboBox.Location = New System.Drawing.Point(426, 146)
        Me.入居時費用２ComboBox.Name = "入居時費用２ComboBox"
        Me.入居時費用２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.入居時費用２ComboBox.TabIndex = 575
        '
        '入居時費用３ComboBox
        '
        Me.入居時費用３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用３", True))
        Me.入居時費用３ComboBox.DataSource = Me.Qコンボ入居時費用３BindingSource
        Me.入居時費用３ComboBox.DisplayMember = "入退去時費用"
        Me.入居時費用３ComboBox.FormattingEnabled = True
        Me.入居時費用３ComboBox.ValueMember = "入退去時費用"
        Me.入居時費用３ComboBox.Location = New System.Drawing.Point(726, 146)
        Me.入居時費用３ComboBox.Name = "入居時費用３ComboBox"
        Me.入居時費用３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.入居時費用３ComboBox.TabIndex = 576
        '
        '入居時費用４ComboBox
        '
        Me.入居時費用４ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用４", True))
        Me.入居時費用４ComboBox.DataSource = Me.Qコンボ入居時費用４BindingSource
        Me.入居時費用４ComboBox.DisplayMember = "入退去時費用"
        Me.入居時費用４ComboBox.FormattingEnabled = True
        Me.入居時費用４ComboBox.ValueMember = "入退去時費用"
        Me.入居時費用４ComboBox.Location = New System.Drawing.Point(1026, 146)
        Me.入居時費用４ComboBox.Name = "入居時費用４ComboBox"
        Me.入居時費用４ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.入居時費用４ComboBox.TabIndex = 577
        '
        '退去時費用１ComboBox
        '
        Me.退去時費用１ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用１", True))
        Me.退去時費用１ComboBox.DataSource = Me.Qコンボ退去時費用１BindingSource
        Me.退去時費用１ComboBox.DisplayMember = "入退去時費用"
        Me.退去時費用１ComboBox.FormattingEnabled = True
        Me.退去時費用１ComboBox.ValueMember = "入退去時費用"
        Me.退去時費用１ComboBox.Location = New System.Drawing.Point(130, 212)
        Me.退去時費用１ComboBox.Name = "退去時費用１ComboBox"
        Me.退去時費用１ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.退去時費用１ComboBox.TabIndex = 578
        '
        '退去時費用２ComboBox
        '
        Me.退去時費用２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用２", True))
        Me.退去時費用２ComboBox.DataSource = Me.Qコンボ退去時費用２BindingSource
        Me.退去時費用２ComboBox.DisplayMember = "入退去時費用"
        Me.退去時費用２ComboBox.FormattingEnabled = True
        Me.退去時費用２ComboBox.ValueMember = "入退去時費用"
        Me.退去時費用２ComboBox.Location = New System.Drawing.Point(430, 212)
        Me.退去時費用２ComboBox.Name = "退去時費用２ComboBox"
        Me.退去時費用２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.退去時費用２ComboBox.TabIndex = 579
        '
        '退去時費用３ComboBox
        '
        Me.退去時費用３ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用３", True))
        Me.退去時費用３ComboBox.DataSource = Me.Qコンボ退去時費用３BindingSource
        Me.退去時費用３ComboBox.DisplayMember = "入退去時費用"
        Me.退去時費用３ComboBox.FormattingEnabled = True
        Me.退去時費用３ComboBox.ValueMember = "入退去時費用"
        Me.退去時費用３ComboBox.Location = New System.Drawing.Point(730, 212)
        Me.退去時費用３ComboBox.Name = "退去時費用３ComboBox"
        Me.退去時費用３ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.退去時費用３ComboBox.TabIndex = 580
        '
        '退去時費用４ComboBox
        '
        Me.退去時費用４ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用４", True))
        Me.退去時費用４ComboBox.DataSource = Me.Qコンボ退去時費用４BindingSource
        Me.退去時費用４ComboBox.DisplayMember = "入退去時費用"
        Me.退去時費用４ComboBox.FormattingEnabled = True
        Me.退去時費用４ComboBox.ValueMember = "入退去時費用"
        Me.退去時費用４ComboBox.Location = New System.Drawing.Point(1030, 212)
        Me.退去時費用４ComboBox.Name = "退去時費用４ComboBox"
        Me.退去時費用４ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.退去時費用４ComboBox.TabIndex = 581
        '
        '入居時費用１ComboBox
        '
        Me.入居時費用１ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用１", True))
        Me.入居時費用１ComboBox.DataSource = Me.Qコンボ入居時費用１BindingSource
        Me.入居時費用１ComboBox.DisplayMember = "入退去時費用"
        Me.入居時費用１ComboBox.FormattingEnabled = True
        Me.入居時費用１ComboBox.ValueMember = "入退去時費用"
        Me.入居時費用１ComboBox.Location = New System.Drawing.Point(130, 241)
        Me.入居時費用１ComboBox.Name = "入居時費用１ComboBox"
        Me.入居時費用１ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.入居時費用１ComboBox.TabIndex = 582
        '
        '退去時費用Label
        '
        Me.退去時費用Label.AutoSize = True
        Me.退去時費用Label.Location = New System.Drawing.Point(306, 241)
        Me.退去時費用Label.Name = "退去時費用Label"
        Me.退去時費用Label.TabIndex = 583
        Me.退去時費用Label.Text = "退去時費用"
        '
        '入居時費用Label
        '
        Me.入居時費用Label.AutoSize = True
        Me.入居時費用Label.Location = New System.Drawing.Point(432, 241)
        Me.入居時費用Label.Name = "入居時費用Label"
        Me.入居時費用Label.TabIndex = 584
        Me.入居時費用Label.Text = "入居時費用"
        '
        '退去時費用４金額Label
        '
        Me.退去時費用４金額Label.AutoSize = True
        Me.退去時費用４金額Label.Location = New System.Drawing.Point(306, 273)
        Me.退去時費用４金額Label.Name = "退去時費用４金額Label"
        Me.退去時費用４金額Label.TabIndex = 585
        Me.退去時費用４金額Label.Text = "退去時費用４金額"
        '
        '退去時費用３金額Label
        '
        Me.退去時費用３金額Label.AutoSize = True
        Me.退去時費用３金額Label.Location = New System.Drawing.Point(6, 273)
        Me.退去時費用３金額Label.Name = "退去時費用３金額Label"
        Me.退去時費用３金額Label.TabIndex = 586
        Me.退去時費用３金額Label.Text = "退去時費用３金額"
        '
        '退去時費用２金額Label
        '
        Me.退去時費用２金額Label.AutoSize = True
        Me.退去時費用２金額Label.Location = New System.Drawing.Point(858, 244)
        Me.退去時費用２金額Label.Name = "退去時費用２金額Label"
        Me.退去時費用２金額Label.TabIndex = 587
        Me.退去時費用２金額Label.Text = "退去時費用２金額"
        '
        '退去時費用１金額Label
        '
        Me.退去時費用１金額Label.AutoSize = True
        Me.退去時費用１金額Label.Location = New System.Drawing.Point(558, 244)
        Me.退去時費用１金額Label.Name = "退去時費用１金額Label"
        Me.退去時費用１金額Label.TabIndex = 588
        Me.退去時費用１金額Label.Text = "退去時費用１金額"
        '
        '入居時費用４金額Label
        '
        Me.入居時費用４金額Label.AutoSize = True
        Me.入居時費用４金額Label.Location = New System.Drawing.Point(306, 301)
        Me.入居時費用４金額Label.Name = "入居時費用４金額Label"
        Me.入居時費用４金額Label.TabIndex = 589
        Me.入居時費用４金額Label.Text = "入居時費用４金額"
        '
        '入居時費用３金額Label
        '
        Me.入居時費用３金額Label.AutoSize = True
        Me.入居時費用３金額Label.Location = New System.Drawing.Point(6, 301)
        Me.入居時費用３金額Label.Name = "入居時費用３金額Label"
        Me.入居時費用３金額Label.TabIndex = 590
        Me.入居時費用３金額Label.Text = "入居時費用３金額"
        '
        '入居時費用２金額Label
        '
        Me.入居時費用２金額Label.AutoSize = True
        Me.入居時費用２金額Label.Location = New System.Drawing.Point(906, 273)
        Me.入居時費用２金額Label.Name = "入居時費用２金額Label"
        Me.入居時費用２金額Label.TabIndex = 591
        Me.入居時費用２金額Label.Text = "入居時費用２金額"
        '
        '入居時費用１金額Label
        '
        Me.入居時費用１金額Label.AutoSize = True
        Me.入居時費用１金額Label.Location = New System.Drawing.Point(606, 273)
        Me.入居時費用１金額Label.Name = "入居時費用１金額Label"
        Me.入居時費用１金額Label.TabIndex = 592
        Me.入居時費用１金額Label.Text = "入居時費用１金額"
        '
        '退去時費用１金額TextBox
        '
        Me.退去時費用１金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用１金額", True))
        Me.退去時費用１金額TextBox.Location = New System.Drawing.Point(682, 241)
        Me.退去時費用１金額TextBox.Name = "退去時費用１金額TextBox"
        Me.退去時費用１金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.退去時費用１金額TextBox.TabIndex = 593
        '
        '退去時費用２金額TextBox
        '
        Me.退去時費用２金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用２金額", True))
        Me.退去時費用２金額TextBox.Location = New System.Drawing.Point(982, 241)
        Me.退去時費用２金額TextBox.Name = "退去時費用２金額TextBox"
        Me.退去時費用２金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.退去時費用２金額TextBox.TabIndex = 594
        '
        '退去時費用３金額TextBox
        '
        Me.退去時費用３金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用３金額", True))
        Me.退去時費用３金額TextBox.Location = New System.Drawing.Point(130, 270)
        Me.退去時費用３金額TextBox.Name = "退去時費用３金額TextBox"
        Me.退去時費用３金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.退去時費用３金額TextBox.TabIndex = 595
        '
        '退去時費用４金額TextBox
        '
        Me.退去時費用４金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "退去時費用４金額", True))
        Me.退去時費用４金額TextBox.Location = New System.Drawing.Point(430, 270)
        Me.退去時費用４金額TextBox.Name = "退去時費用４金額TextBox"
        Me.退去時費用４金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.退去時費用４金額TextBox.TabIndex = 596
        '
        '入居時費用１金額TextBox
        '
        Me.入居時費用１金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用１金額", True))
        Me.入居時費用１金額TextBox.Location = New System.Drawing.Point(730, 270)
        Me.入居時費用１金額TextBox.Name = "入居時費用１金額TextBox"
        Me.入居時費用１金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居時費用１金額TextBox.TabIndex = 597
        '
        '入居時費用２金額TextBox
        '
        Me.入居時費用２金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用２金額", True))
        Me.入居時費用２金額TextBox.Location = New System.Drawing.Point(1030, 270)
        Me.入居時費用２金額TextBox.Name = "入居時費用２金額TextBox"
        Me.入居時費用２金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居時費用２金額TextBox.TabIndex = 598
        '
        '入居時費用３金額TextBox
        '
        Me.入居時費用３金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用３金額", True))
        Me.入居時費用３金額TextBox.Location = New System.Drawing.Point(130, 298)
        Me.入居時費用３金額TextBox.Name = "入居時費用３金額TextBox"
        Me.入居時費用３金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居時費用３金額TextBox.TabIndex = 599
        '
        '入居時費用４金額TextBox
        '
        Me.入居時費用４金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居時費用４金額", True))
        Me.入居時費用４金額TextBox.Location = New System.Drawing.Point(430, 298)
        Me.入居時費用４金額TextBox.Name = "入居時費用４金額TextBox"
        Me.入居時費用４金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居時費用４金額TextBox.TabIndex = 600
        '
        '賃料GroupBox
        '
        Me.賃料GroupBox.Location = New System.Drawing.Point(854, 33)
        Me.賃料GroupBox.Name = "賃料GroupBox"
        Me.賃料GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.賃料GroupBox.TabIndex = 601
        Me.賃料GroupBox.Text = "賃料"
        '
        'コンボ登録Button
        '
        Me.コンボ登録Button.Location = New System.Drawing.Point(536, 98)
        Me.コンボ登録Button.Name = "コンボ登録Button"
        Me.コンボ登録Button.Size = New System.Drawing.Size(100, 28)
        Me.コンボ登録Button.TabIndex = 602
        Me.コンボ登録Button.Text = "コンボ登録"
        Me.コンボ登録Button.UseVisualStyleBackColor = True
        '
        '支払口座番号ComboBox
        '
        Me.支払口座番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払口座番号", True))
        Me.支払口座番号ComboBox.FormattingEnabled = True
        Me.支払口座番号ComboBox.Location = New System.Drawing.Point(730, 298)
        Me.支払口座番号ComboBox.Name = "支払口座番号ComboBox"
        Me.支払口座番号ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払口座番号ComboBox.TabIndex = 603
        '
        '支払口座種別ComboBox
        '
        Me.支払口座種別ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払口座種別", True))
        Me.支払口座種別ComboBox.FormattingEnabled = True
        Me.支払口座種別ComboBox.Location = New System.Drawing.Point(1030, 298)
        Me.支払口座種別ComboBox.Name = "支払口座種別ComboBox"
        Me.支払口座種別ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払口座種別ComboBox.TabIndex = 604
        '
        '支払口座名義フリガナComboBox
        '
        Me.支払口座名義フリガナComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払口座名義フリガナ", True))
        Me.支払口座名義フリガナComboBox.FormattingEnabled = True
        Me.支払口座名義フリガナComboBox.Location = New System.Drawing.Point(6, 327)
        Me.支払口座名義フリガナComboBox.Name = "支払口座名義フリガナComboBox"
        Me.支払口座名義フリガナComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払口座名義フリガナComboBox.TabIndex = 605
        '
        '支払口座名義ComboBox
        '
        Me.支払口座名義ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払口座名義", True))
        Me.支払口座名義ComboBox.FormattingEnabled = True
        Me.支払口座名義ComboBox.Location = New System.Drawing.Point(182, 327)
        Me.支払口座名義ComboBox.Name = "支払口座名義ComboBox"
        Me.支払口座名義ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払口座名義ComboBox.TabIndex = 606
        '
        '支払銀行支店名ComboBox
        '
        Me.支払銀行支店名ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払銀行支店名", True))
        Me.支払銀行支店名ComboBox.DataSource = Me.Qコンボ取引銀行BindingSource1
        Me.支払銀行支店名ComboBox.DisplayMember = "支店名"
        Me.支払銀行支店名ComboBox.FormattingEnabled = True
        Me.支払銀行支店名ComboBox.ValueMember = "支店名"
        Me.支払銀行支店名ComboBox.Location = New System.Drawing.Point(482, 327)
        Me.支払銀行支店名ComboBox.Name = "支払銀行支店名ComboBox"
        Me.支払銀行支店名ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払銀行支店名ComboBox.TabIndex = 607
        '
        '支払銀行名ComboBox
        '
        Me.支払銀行名ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払銀行名", True))
        Me.支払銀行名ComboBox.DataSource = Me.Qコンボ取引銀行BindingSource
        Me.支払銀行名ComboBox.DisplayMember = "銀行名"
        Me.支払銀行名ComboBox.FormattingEnabled = True
        Me.支払銀行名ComboBox.ValueMember = "銀行名"
        Me.支払銀行名ComboBox.Location = New System.Drawing.Point(782, 327)
        Me.支払銀行名ComboBox.Name = "支払銀行名ComboBox"
        Me.支払銀行名ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払銀行名ComboBox.TabIndex = 608
        '
        '持参先Label
        '
        Me.持参先Label.AutoSize = True
        Me.持参先Label.Location = New System.Drawing.Point(6, 359)
        Me.持参先Label.Name = "持参先Label"
        Me.持参先Label.TabIndex = 609
        Me.持参先Label.Text = "持参先"
        '
        '持参先ComboBox
        '
        Me.持参先ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "持参先", True))
        Me.持参先ComboBox.FormattingEnabled = True
        Me.持参先ComboBox.Location = New System.Drawing.Point(130, 356)
        Me.持参先ComboBox.Name = "持参先ComboBox"
        Me.持参先ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.持参先ComboBox.TabIndex = 610
        '
        '前当翌ComboBox
        '
        Me.前当翌ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "前当翌", True))
        Me.前当翌ComboBox.FormattingEnabled = True
        Me.前当翌ComboBox.Location = New System.Drawing.Point(430, 356)
        Me.前当翌ComboBox.Name = "前当翌ComboBox"
        Me.前当翌ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.前当翌ComboBox.TabIndex = 611
        '
        '支払日ComboBox
        '
        Me.支払日ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "支払日", True))
        Me.支払日ComboBox.FormattingEnabled = True
        Me.支払日ComboBox.Location = New System.Drawing.Point(730, 356)
        Me.支払日ComboBox.Name = "支払日ComboBox"
        Me.支払日ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.支払日ComboBox.TabIndex = 612
        '
        '持参振込別ComboBox
        '
        Me.持参振込別ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "持参振込別", True))
        Me.持参振込別ComboBox.DataSource = Me.Qコンボ持参振込別BindingSource
        Me.持参振込別ComboBox.DisplayMember = "持参振込別"
        Me.持参振込別ComboBox.FormattingEnabled = True
        Me.持参振込別ComboBox.ValueMember = "持参振込別"
        Me.持参振込別ComboBox.Location = New System.Drawing.Point(1030, 356)
        Me.持参振込別ComboBox.Name = "持参振込別ComboBox"
        Me.持参振込別ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.持参振込別ComboBox.TabIndex = 613
        '
        '通常の入金者TextBox
        '
        Me.通常の入金者TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "通常の入金者", True))
        Me.通常の入金者TextBox.Location = New System.Drawing.Point(130, 385)
        Me.通常の入金者TextBox.Name = "通常の入金者TextBox"
        Me.通常の入金者TextBox.Size = New System.Drawing.Size(170, 22)
        Me.通常の入金者TextBox.TabIndex = 614
        '
        '管理業者GroupBox
        '
        Me.管理業者GroupBox.Location = New System.Drawing.Point(306, 385)
        Me.管理業者GroupBox.Name = "管理業者GroupBox"
        Me.管理業者GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.管理業者GroupBox.TabIndex = 615
        Me.管理業者GroupBox.Text = "管理業者"
        '
        '管理の委託先電話番号ComboBox
        '
        Me.管理の委託先電話番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "管理の委託先電話番号", True))
        Me.管理の委託先電話番号ComboBox.FormattingEnabled = True
        Me.管理の委託先電話番号ComboBox.Location = New System.Drawing.Point(726, 385)
        Me.管理の委託先電話番号ComboBox.Name = "管理の委託先電話番号ComboBox"
        Me.管理の委託先電話番号ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.管理の委託先電話番号ComboBox.TabIndex = 616
        '
        '管理の委託先ComboBox
        '
        Me.管理の委託先ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "管理の委託先", True))
        Me.管理の委託先ComboBox.DataSource = Me.Qコンボ管理の委託先BindingSource
        Me.管理の委託先ComboBox.DisplayMember = "管理の委託先"
        Me.管理の委託先ComboBox.FormattingEnabled = True
        Me.管理の委託先ComboBox.ValueMember = "管理の委託先"
        Me.管理の委託先ComboBox.Location = New System.Drawing.Point(1026, 385)
        Me.管理の委託先ComboBox.Name = "管理の委託先ComboBox"
        Me.管理の委託先ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.管理の委託先ComboBox.TabIndex = 617
        '
        '管理の委託先郵便番号ComboBox
        '
        Me.管理の委託先郵便番号ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "管理の委託先郵便番号", True))
        Me.管理の委託先郵便番号ComboBox.DataSource = Me.Qコンボ管理の委託先BindingSource1
        Me.管理の委託先郵便番号ComboBox.DisplayMember = "管理の委託先郵便番号"
        Me.管理の委託先郵便番号ComboBox.FormattingEnabled = True
        Me.管理の委託先郵便番号ComboBox.ValueMember = "管理の委託先郵便番号"
        Me.管理の委託先郵便番号ComboBox.Location = New System.Drawing.Point(130, 451)
        Me.管理の委託先郵便番号ComboBox.Name = "管理の委託先郵便番号ComboBox"
        Me.管理の委託先郵便番号ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.管理の委託先郵便番号ComboBox.TabIndex = 618
        '
        '管理の委託先住所１ComboBox
        '
        Me.管理の委託先住所１ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "管理の委託先住所１", True))
        Me.管理の委託先住所１ComboBox.FormattingEnabled = True
        Me.管理の委託先住所１ComboBox.Location = New System.Drawing.Point(430, 451)
        Me.管理の委託先住所１ComboBox.Name = "管理の委託先住所１ComboBox"
        Me.管理の委託先住所１ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.管理の委託先住所１ComboBox.TabIndex = 619
        '
        '管理の委託先住所２ComboBox
        '
        Me.管理の委託先住所２ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "管理の委託先住所２", True))
        Me.管理の委託先住所２ComboBox.FormattingEnabled = True
        Me.管理の委託先住所２ComboBox.Location = New System.Drawing.Point(730, 451)
        Me.管理の委託先住所２ComboBox.Name = "管理の委託先住所２ComboBox"
        Me.管理の委託先住所２ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.管理の委託先住所２ComboBox.TabIndex = 620
        '
        '全国賃貸不動産管理業協会会員番号TextBox
        '
        Me.全国賃貸不動産管理業協会会員番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "全国賃貸不動産管理業協会会員番号", True))
        Me.全国賃貸不動産管理業協会会員番号TextBox.Location = New System.Drawing.Point(1030, 451)
        Me.全国賃貸不動産管理業協会会員番号TextBox.Name = "全国賃貸不動産管理業協会会員番号TextBox"
        Me.全国賃貸不動産管理業協会会員番号TextBox.Size = New System.Drawing.Size(170, 22)
        Me.全国賃貸不動産管理業協会会員番号TextBox.TabIndex = 621
        '
        '管理の委託先担当者氏名TextBox
        '
        Me.管理の委託先担当者氏名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "管理の委託先担当者氏名", True))
        Me.管理の委託先担当者氏名TextBox.Location = New System.Drawing.Point(130, 480)
        Me.管理の委託先担当者氏名TextBox.Name = "管理の委託先担当者氏名TextBox"
        Me.管理の委託先担当者氏名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.管理の委託先担当者氏名TextBox.TabIndex = 622
        '
        '賃貸住宅管理業者登録番号TextBox
        '
        Me.賃貸住宅管理業者登録番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "賃貸住宅管理業者登録番号", True))
        Me.賃貸住宅管理業者登録番号TextBox.Location = New System.Drawing.Point(430, 480)
        Me.賃貸住宅管理業者登録番号TextBox.Name = "賃貸住宅管理業者登録番号TextBox"
        Me.賃貸住宅管理業者登録番号TextBox.Size = New System.Drawing.Size(170, 22)
        Me.賃貸住宅管理業者登録番号TextBox.TabIndex = 623
        '
        '賃貸不動産管理士賃貸不動産経営管理士TextBox
        '
        Me.賃貸不動産管理士賃貸不動産経営管理士TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "賃貸不動産管理士賃貸不動産経営管理士", True))
        Me.賃貸不動産管理士賃貸不動産経営管理士TextBox.Location = New System.Drawing.Point(730, 480)
        Me.賃貸不動産管理士賃貸不動産経営管理士TextBox.Name = "賃貸不動産管理士賃貸不動産経営管理士TextBox"
        Me.賃貸不動産管理士賃貸不動産経営管理士TextBox.Size = New System.Drawing.Size(170, 22)
        Me.賃貸不動産管理士賃貸不動産経営管理士TextBox.TabIndex = 624
        '
        '火災保険GroupBox
        '
        Me.火災保険GroupBox.Location = New System.Drawing.Point(906, 480)
        Me.火災保険GroupBox.Name = "火災保険GroupBox"
        Me.火災保険GroupBox.Size = New System.Drawing.Size(290, 60)
        Me.火災保険GroupBox.TabIndex = 625
        Me.火災保険GroupBox.Text = "火災保険"
        '
        '保険者ComboBox
        '
        Me.保険者ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "保険者", True))
        Me.保険者ComboBox.DataSource = Me.Qコンボ保険者BindingSource
        Me.保険者ComboBox.DisplayMember = "保険者"
        Me.保険者ComboBox.FormattingEnabled = True
        Me.保険者ComboBox.ValueMember = "保険者"
        Me.保険者ComboBox.Location = New System.Drawing.Point(130, 546)
        Me.保険者ComboBox.Name = "保険者ComboBox"
        Me.保険者ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.保険者ComboBox.TabIndex = 626
        '
        '火災保険の金額TextBox
        '
        Me.火災保険の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "火災保険の金額", True))
        Me.火災保険の金額TextBox.Location = New System.Drawing.Point(430, 546)
        Me.火災保険の金額TextBox.Name = "火災保険の金額TextBox"
        Me.火災保険の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.火災保険の金額TextBox.TabIndex = 627
        '
        '契約内容ComboBox
        '
        Me.契約内容ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "契約内容", True))
        Me.契約内容ComboBox.FormattingEnabled = True
        Me.契約内容ComboBox.Location = New System.Drawing.Point(730, 546)
        Me.契約内容ComboBox.Name = "契約内容ComboBox"
        Me.契約内容ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.契約内容ComboBox.TabIndex = 628
        '
        '路線図
        '
        Me.路線図.Controls.Add(Me.フォルダを開くLinkLabel3)
        Me.路線図.Controls.Add(画像パス１１Label)
        Me.路線図.Controls.Add(Me.画像パス１１TextBox)
        Me.路線図.Controls.Add(Me.画像パス１１PictureBox)
        Me.路線図.Location = New System.Drawing.Point(4, 25)
        Me.路線図.Name = "路線図"
        Me.路線図.AutoScroll = True
        Me.路線図.Padding = New System.Windows.Forms.Padding(3)
        Me.路線図.Size = New System.Drawing.Size(1244, 772)
        Me.路線図.TabIndex = 629
        Me.路線図.Text = "路線図"
        Me.路線図.UseVisualStyleBackColor = True
        '
        'GoogleMapで開くLabel1
        '
        Me.GoogleMapで開くLabel1.AutoSize = True
        Me.GoogleMapで開くLabel1.Location = New System.Drawing.Point(906, 546)
        Me.GoogleMapで開くLabel1.Name = "GoogleMapで開くLabel1"
        Me.GoogleMapで開くLabel1.TabIndex = 630
        Me.GoogleMapで開くLabel1.Text = "GoogleMapで開く"
        '
        'フォルダを開くLinkLabel3
        '
        Me.フォルダを開くLinkLabel3.AutoSize = True
        Me.フォルダを開くLinkLabel3.Location = New System.Drawing.Point(6, 6)
        Me.フォルダを開くLinkLabel3.Name = "フォルダを開くLinkLabel3"
        Me.フォルダを開くLinkLabel3.TabIndex = 631
        Me.フォルダを開くLinkLabel3.TabStop = True
        Me.フォルダを開くLinkLabel3.Text = "フォルダを開く"
        '
        '住居表示上の所在地TextBox35
        '
        Me.住居表示上の所在地TextBox35.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "住居表示上の所在地", True))
        Me.住居表示上の所在地TextBox35.Location = New System.Drawing.Point(130, 575)
        Me.住居表示上の所在地TextBox35.Name = "住居表示上の所在地TextBox35"
        Me.住居表示上の所在地TextBox35.Size = New System.Drawing.Size(170, 22)
        Me.住居表示上の所在地TextBox35.TabIndex = 632
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(306, 575)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(170, 22)
        Me.TextBox8.TabIndex = 633
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(482, 575)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(170, 22)
        Me.TextBox9.TabIndex = 634
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(658, 575)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(170, 22)
        Me.TextBox10.TabIndex = 635
        '
        '画像パス１１TextBox
        '
        Me.画像パス１１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス１１", True))
        Me.画像パス１１TextBox.Location = New System.Drawing.Point(256, 6)
        Me.画像パス１１TextBox.Name = "画像パス１１TextBox"
        Me.画像パス１１TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス１１TextBox.TabIndex = 636
        '
        '画像パス１１PictureBox
        '
        Me.画像パス１１PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス１１PictureBox.Location = New System.Drawing.Point(432, 6)
        Me.画像パス１１PictureBox.Name = "画像パス１１PictureBox"
        Me.画像パス１１PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス１１PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス１１PictureBox.TabIndex = 637
        '
        '見取図
        '
        Me.見取図.Controls.Add(Me.フォルダを開くLinkLabel2)
        Me.見取図.Controls.Add(Me.画像パス１０PictureBox)
        Me.見取図.Controls.Add(Me.画像パス９PictureBox)
        Me.見取図.Controls.Add(Me.TextBox5)
        Me.見取図.Controls.Add(Me.TextBox6)
        Me.見取図.Controls.Add(Me.TextBox7)
        Me.見取図.Controls.Add(画像パス９Label)
        Me.見取図.Controls.Add(Me.画像パス９TextBox)
        Me.見取図.Controls.Add(画像パス１０Label)
        Me.見取図.Controls.Add(Me.画像パス１０TextBox)
        Me.見取図.Location = New System.Drawing.Point(4, 25)
        Me.見取図.Name = "見取図"
        Me.見取図.AutoScroll = True
        Me.見取図.Padding = New System.Windows.Forms.Padding(3)
        Me.見取図.Size = New System.Drawing.Size(1244, 772)
        Me.見取図.TabIndex = 638
        Me.見取図.Text = "見取図"
        Me.見取図.UseVisualStyleBackColor = True
        '
        'フォルダを開くLinkLabel2
        '
        Me.フォルダを開くLinkLabel2.AutoSize = True
        Me.フォルダを開くLinkLabel2.Location = New System.Drawing.Point(6, 6)
        Me.フォルダを開くLinkLabel2.Name = "フォルダを開くLinkLabel2"
        Me.フォルダを開くLinkLabel2.TabIndex = 639
        Me.フォルダを開くLinkLabel2.TabStop = True
        Me.フォルダを開くLinkLabel2.Text = "フォルダを開く"
        '
        '画像パス１０PictureBox
        '
        Me.画像パス１０PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス１０PictureBox.Location = New System.Drawing.Point(132, 6)
        Me.画像パス１０PictureBox.Name = "画像パス１０PictureBox"
        Me.画像パス１０PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス１０PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス１０PictureBox.TabIndex = 640
        '
        '画像パス９PictureBox
        '
        Me.画像パス９PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス９PictureBox.Location = New System.Drawing.Point(378, 6)
        Me.画像パス９PictureBox.Name = "画像パス９PictureBox"
        Me.画像パス９PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス９PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス９PictureBox.TabIndex = 641
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(624, 6)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(170, 22)
        Me.TextBox5.TabIndex = 642
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(800, 6)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(170, 22)
        Me.TextBox6.TabIndex = 643
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(976, 6)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(170, 22)
        Me.TextBox7.TabIndex = 644
        '
        '画像パス９TextBox
        '
        Me.画像パス９TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス９", True))
        Me.画像パス９TextBox.Location = New System.Drawing.Point(130, 192)
        Me.画像パス９TextBox.Name = "画像パス９TextBox"
        Me.画像パス９TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス９TextBox.TabIndex = 645
        '
        '画像パス１０TextBox
        '
        Me.画像パス１０TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス１０", True))
        Me.画像パス１０TextBox.Location = New System.Drawing.Point(430, 192)
        Me.画像パス１０TextBox.Name = "画像パス１０TextBox"
        Me.画像パス１０TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス１０TextBox.TabIndex = 646
        '
        '写真
        '
        Me.写真.Controls.Add(Me.フォルダを開くLinkLabel)
        Me.写真.Controls.Add(Me.画像パス８PictureBox)
        Me.写真.Controls.Add(Me.画像パス７PictureBox)
        Me.写真.Controls.Add(Me.画像パス６PictureBox)
        Me.写真.Controls.Add(Me.画像パス５PictureBox)
        Me.写真.Controls.Add(Me.画像パス４PictureBox)
        Me.写真.Controls.Add(Me.画像パス３PictureBox)
        Me.写真.Controls.Add(Me.画像パス２PictureBox)
        Me.写真.Controls.Add(Me.画像パス１PictureBox)
        Me.写真.Controls.Add(Me.TextBox4)
        Me.写真.Controls.Add(Me.TextBox3)
        Me.写真.Controls.Add(Me.TextBox2)
        Me.写真.Controls.Add(画像パス１Label)
        Me.写真.Controls.Add(Me.画像パス１TextBox)
        Me.写真.Controls.Add(画像パス２Label)
        Me.写真.Controls.Add(Me.画像パス２TextBox)
        Me.写真.Controls.Add(画像パス３Label)
        Me.写真.Controls.Add(Me.画像パス３TextBox)
        Me.写真.Controls.Add(画像パス４Label)
        Me.写真.Controls.Add(Me.画像パス４TextBox)
        Me.写真.Controls.Add(画像パス５Label)
        Me.写真.Controls.Add(Me.画像パス５TextBox)
        Me.写真.Controls.Add(画像パス６Label)
        Me.写真.Controls.Add(Me.画像パス６TextBox)
        Me.写真.Controls.Add(画像パス７Label)
        Me.写真.Controls.Add(Me.画像パス７TextBox)
        Me.写真.Controls.Add(画像パス８Label)
        Me.写真.Controls.Add(Me.画像パス８TextBox)
        Me.写真.Location = New System.Drawing.Point(4, 25)
        Me.写真.Name = "写真"
        Me.写真.AutoScroll = True
        Me.写真.Padding = New System.Windows.Forms.Padding(3)
        Me.写真.Size = New System.Drawing.Size(1244, 772)
        Me.写真.TabIndex = 647
        Me.写真.Text = "写真"
        Me.写真.UseVisualStyleBackColor = True
        '
        'フォルダを開くLinkLabel
        '
        Me.フォルダを開くLinkLabel.AutoSize = True
        Me.フォルダを開くLinkLabel.Location = New System.Drawing.Point(6, 6)
        Me.フォルダを開くLinkLabel.Name = "フォルダを開くLinkLabel"
        Me.フォルダを開くLinkLabel.TabIndex = 648
        Me.フォルダを開くLinkLabel.TabStop = True
        Me.フォルダを開くLinkLabel.Text = "フォルダを開く"
        '
        '画像パス８PictureBox
        '
        Me.画像パス８PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス８PictureBox.Location = New System.Drawing.Point(132, 6)
        Me.画像パス８PictureBox.Name = "画像パス８PictureBox"
        Me.画像パス８PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス８PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス８PictureBox.TabIndex = 649
        '
        '画像パス７PictureBox
        '
        Me.画像パス７PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス７PictureBox.Location = New System.Drawing.Point(378, 6)
        Me.画像パス７PictureBox.Name = "画像パス７PictureBox"
        Me.画像パス７PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス７PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス７PictureBox.TabIndex = 650
        '
        '画像パス６PictureBox
        '
        Me.画像パス６PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス６PictureBox.Location = New System.Drawing.Point(624, 6)
        Me.画像パス６PictureBox.Name = "画像パス６PictureBox"
        Me.画像パス６PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス６PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス６PictureBox.TabIndex = 651
        '
        '画像パス５PictureBox
        '
        Me.画像パス５PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス５PictureBox.Location = New System.Drawing.Point(870, 6)
        Me.画像パス５PictureBox.Name = "画像パス５PictureBox"
        Me.画像パス５PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス５PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス５PictureBox.TabIndex = 652
        '
        '画像パス４PictureBox
        '
        Me.画像パス４PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス４PictureBox.Location = New System.Drawing.Point(6, 192)
        Me.画像パス４PictureBox.Name = "画像パス４PictureBox"
        Me.画像パス４PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス４PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス４PictureBox.TabIndex = 653
        '
        '画像パス３PictureBox
        '
        Me.画像パス３PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス３PictureBox.Location = New System.Drawing.Point(252, 192)
        Me.画像パス３PictureBox.Name = "画像パス３PictureBox"
        Me.画像パス３PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス３PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス３PictureBox.TabIndex = 654
        '
        '画像パス２PictureBox
        '
        Me.画像パス２PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス２PictureBox.Location = New System.Drawing.Point(498, 192)
        Me.画像パス２PictureBox.Name = "画像パス２PictureBox"
        Me.画像パス２PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス２PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス２PictureBox.TabIndex = 655
        '
        '画像パス１PictureBox
        '
        Me.画像パス１PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画像パス１PictureBox.Location = New System.Drawing.Point(744, 192)
        Me.画像パス１PictureBox.Name = "画像パス１PictureBox"
        Me.画像パス１PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.画像パス１PictureBox.Size = New System.Drawing.Size(240, 180)
        Me.画像パス１PictureBox.TabIndex = 656
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(990, 192)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(170, 22)
        Me.TextBox4.TabIndex = 657
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 378)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(170, 22)
        Me.TextBox3.TabIndex = 658
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(182, 378)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(170, 22)
        Me.TextBox2.TabIndex = 659
        '
        '画像パス１TextBox
        '
        Me.画像パス１TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス１", True))
        Me.画像パス１TextBox.Location = New System.Drawing.Point(482, 378)
        Me.画像パス１TextBox.Name = "画像パス１TextBox"
        Me.画像パス１TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス１TextBox.TabIndex = 660
        '
        '画像パス２TextBox
        '
        Me.画像パス２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス２", True))
        Me.画像パス２TextBox.Location = New System.Drawing.Point(782, 378)
        Me.画像パス２TextBox.Name = "画像パス２TextBox"
        Me.画像パス２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス２TextBox.TabIndex = 661
        '
        '画像パス３TextBox
        '
        Me.画像パス３TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス３", True))
        Me.画像パス３TextBox.Location = New System.Drawing.Point(130, 406)
        Me.画像パス３TextBox.Name = "画像パス３TextBox"
        Me.画像パス３TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス３TextBox.TabIndex = 662
        '
        '画像パス４TextBox
        '
        Me.画像パス４TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス４", True))
        Me.画像パス４TextBox.Location = New System.Drawing.Point(430, 406)
        Me.画像パス４TextBox.Name = "画像パス４TextBox"
        Me.画像パス４TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス４TextBox.TabIndex = 663
        '
        '画像パス５TextBox
        '
        Me.画像パス５TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス５", True))
        Me.画像パス５TextBox.Location = New System.Drawing.Point(730, 406)
        Me.画像パス５TextBox.Name = "画像パス５TextBox"
        Me.画像パス５TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス５TextBox.TabIndex = 664
        '
        '画像パス６TextBox
        '
        Me.画像パス６TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス６", True))
        Me.画像パス６TextBox.Location = New System.Drawing.Point(1030, 406)
        Me.画像パス６TextBox.Name = "画像パス６TextBox"
        Me.画像パス６TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス６TextBox.TabIndex = 665
        '
        '画像パス７TextBox
        '
        Me.画像パス７TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス７", True))
        Me.画像パス７TextBox.Location = New System.Drawing.Point(130, 434)
        Me.画像パス７TextBox.Name = "画像パス７TextBox"
        Me.画像パス７TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス７TextBox.TabIndex = 666
        '
        '画像パス８TextBox
        '
        Me.画像パス８TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス８", True))
        Me.画像パス８TextBox.Location = New System.Drawing.Point(430, 434)
        Me.画像パス８TextBox.Name = "画像パス８TextBox"
        Me.画像パス８TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス８TextBox.TabIndex = 667
        '
        '物件
        '
        Me.物件.Controls.Add(Me.物件抽出ToolStrip)
        Me.物件.Controls.Add(Me.MonthCalendar7)
        Me.物件.Controls.Add(Me.MonthCalendar1)
        Me.物件.Controls.Add(Me.郵便番号LinkLabel1)
        Me.物件.Controls.Add(Me.画像パス１２PictureBox)
        Me.物件.Controls.Add(Me.年間TextBox)
        Me.物件.Controls.Add(階Label)
        Me.物件.Controls.Add(Me.階TextBox)
        Me.物件.Controls.Add(Me.賃料GroupBox)
        Me.物件.Controls.Add(グループ名Label)
        Me.物件.Controls.Add(Me.グループ名TextBox)
        Me.物件.Controls.Add(Me.転記物件名称TextBox)
        Me.物件.Controls.Add(入力日Label)
        Me.物件.Controls.Add(Me.入力日TextBox)
        Me.物件.Controls.Add(Me.保証人名TextBox)
        Me.物件.Controls.Add(Me.入居者名TextBox)
        Me.物件.Controls.Add(駅名Label)
        Me.物件.Controls.Add(Me.駅名TextBox)
        Me.物件.Controls.Add(鉄道名Label)
        Me.物件.Controls.Add(Me.鉄道名TextBox)
        Me.物件.Controls.Add(Me.築年数TextBox)
        Me.物件.Controls.Add(市区町村名Label)
        Me.物件.Controls.Add(Me.市区町村名TextBox)
        Me.物件.Controls.Add(都道府県名Label)
        Me.物件.Controls.Add(Me.都道府県名TextBox)
        Me.物件.Controls.Add(Me.構造名TextBox)
        Me.物件.Controls.Add(Me.間取り名TextBox)
        Me.物件.Controls.Add(Me.担当者名TextBox)
        Me.物件.Controls.Add(借主名Label)
        Me.物件.Controls.Add(Me.借主名TextBox)
        Me.物件.Controls.Add(Me.貸主名TextBox)
        Me.物件.Controls.Add(物件名称Label)
        Me.物件.Controls.Add(Me.物件名称TextBox)
        Me.物件.Controls.Add(物件名称フリガナLabel)
        Me.物件.Controls.Add(Me.物件名称フリガナTextBox)
        Me.物件.Controls.Add(郵便番号Label)
        Me.物件.Controls.Add(Me.郵便番号TextBox)
        Me.物件.Controls.Add(丁目Label)
        Me.物件.Controls.Add(Me.丁目TextBox)
        Me.物件.Controls.Add(番地Label)
        Me.物件.Controls.Add(Me.番地TextBox)
        Me.物件.Controls.Add(占有面積Label)
        Me.物件.Controls.Add(Me.占有面積TextBox)
        Me.物件.Controls.Add(建築年Label)
        Me.物件.Controls.Add(Me.建築年TextBox)
        Me.物件.Controls.Add(摘要Label)
        Me.物件.Controls.Add(Me.摘要TextBox)
        Me.物件.Controls.Add(賃料Label)
        Me.物件.Controls.Add(Me.賃料TextBox)
        Me.物件.Controls.Add(共益費の金額Label)
        Me.物件.Controls.Add(Me.共益費の金額TextBox)
        Me.物件.Controls.Add(礼金の金額Label)
        Me.物件.Controls.Add(Me.礼金の金額TextBox)
        Me.物件.Controls.Add(敷金の金額Label)
        Me.物件.Controls.Add(Me.敷金の金額TextBox)
        Me.物件.Controls.Add(更新料の金額Label)
        Me.物件.Controls.Add(Me.更新料の金額TextBox)
        Me.物件.Controls.Add(その他の金額Label)
        Me.物件.Controls.Add(Me.その他の金額TextBox)
        Me.物件.Controls.Add(Me.その他項目Label)
        Me.物件.Controls.Add(Me.その他項目TextBox)
        Me.物件.Controls.Add(駐車場の金額Label)
        Me.物件.Controls.Add(Me.駐車場の金額TextBox)
        Me.物件.Controls.Add(入居可能年月日Label)
        Me.物件.Controls.Add(Me.入居可能年月日TextBox)
        Me.物件.Controls.Add(画像パス１２Label)
        Me.物件.Controls.Add(Me.画像パス１２TextBox)
        Me.物件.Controls.Add(車種Label)
        Me.物件.Controls.Add(Me.車種TextBox)
        Me.物件.Controls.Add(車両ナンバーLabel)
        Me.物件.Controls.Add(Me.車両ナンバーTextBox)
        Me.物件.Controls.Add(指定場所Label)
        Me.物件.Controls.Add(Me.指定場所TextBox)
        Me.物件.Controls.Add(グループ名Label2)
        Me.物件.Controls.Add(Me.グループ名TextBox2)
        Me.物件.Controls.Add(グループコードLabel)
        Me.物件.Controls.Add(Me.グループコードComboBox)
        Me.物件.Controls.Add(Me.設備クリアButton)
        Me.物件.Controls.Add(Me.鉄道一覧LinkLabel)
        Me.物件.Controls.Add(Me.住所検索LinkLabel)
        Me.物件.Controls.Add(借主コードLabel)
        Me.物件.Controls.Add(Me.借主コードComboBox)
        Me.物件.Controls.Add(種類Label)
        Me.物件.Controls.Add(Me.種類ComboBox)
        Me.物件.Controls.Add(集合種類Label)
        Me.物件.Controls.Add(Me.集合種類ComboBox)
        Me.物件.Controls.Add(住居種類Label)
        Me.物件.Controls.Add(Me.住居種類ComboBox)
        Me.物件.Controls.Add(Me.階ComboBox)
        Me.物件.Controls.Add(階建てLabel)
        Me.物件.Controls.Add(Me.階建てComboBox)
        Me.物件.Controls.Add(方角Label)
        Me.物件.Controls.Add(Me.方角ComboBox)
        Me.物件.Controls.Add(駐車場屋根の有無Label)
        Me.物件.Controls.Add(Me.駐車場屋根の有無ComboBox)
        Me.物件.Controls.Add(駐車場床状態Label)
        Me.物件.Controls.Add(Me.駐車場床状態ComboBox)
        Me.物件.Controls.Add(法人個人Label)
        Me.物件.Controls.Add(Me.法人個人ComboBox)
        Me.物件.Controls.Add(Me.更新料の月数Label)
        Me.物件.Controls.Add(Me.更新料の月数ComboBox)
        Me.物件.Controls.Add(Me.敷金の月数Label)
        Me.物件.Controls.Add(Me.敷金の月数ComboBox)
        Me.物件.Controls.Add(Me.礼金の月数Label)
        Me.物件.Controls.Add(Me.礼金の月数ComboBox)
        Me.物件.Controls.Add(徒歩所要時間Label)
        Me.物件.Controls.Add(Me.徒歩所要時間ComboBox)
        Me.物件.Controls.Add(バス所要時間Label)
        Me.物件.Controls.Add(Me.バス所要時間ComboBox)
        Me.物件.Controls.Add(鉄道コードLabel)
        Me.物件.Controls.Add(Me.鉄道コードComboBox)
        Me.物件.Controls.Add(駅コードLabel)
        Me.物件.Controls.Add(Me.駅コードComboBox)
        Me.物件.Controls.Add(構造コードLabel)
        Me.物件.Controls.Add(Me.構造コードComboBox)
        Me.物件.Controls.Add(間取りコードLabel)
        Me.物件.Controls.Add(Me.間取りコードComboBox)
        Me.物件.Controls.Add(市区町村コードLabel)
        Me.物件.Controls.Add(Me.市区町村コードComboBox)
        Me.物件.Controls.Add(都道府県コードLabel)
        Me.物件.Controls.Add(Me.都道府県コードComboBox)
        Me.物件.Controls.Add(保証人コードLabel)
        Me.物件.Controls.Add(Me.保証人コードComboBox)
        Me.物件.Controls.Add(入居者コードLabel)
        Me.物件.Controls.Add(Me.入居者コードComboBox)
        Me.物件.Controls.Add(担当者コードLabel)
        Me.物件.Controls.Add(Me.担当者コードComboBox)
        Me.物件.Controls.Add(貸主コードLabel)
        Me.物件.Controls.Add(Me.貸主コードComboBox)
        Me.物件.Controls.Add(物件コードLabel)
        Me.物件.Controls.Add(Me.物件コードComboBox)
        Me.物件.Controls.Add(Me.未定既定CheckBox)
        Me.物件.Controls.Add(Me.共益費の有無CheckBox)
        Me.物件.Controls.Add(Me.礼金の有無CheckBox)
        Me.物件.Controls.Add(Me.敷金の有無CheckBox)
        Me.物件.Controls.Add(Me.更新料の有無CheckBox)
        Me.物件.Controls.Add(Me.その他の有無CheckBox)
        Me.物件.Controls.Add(Me.駐車場の有無CheckBox)
        Me.物件.Controls.Add(Me.即時入居CheckBox)
        Me.物件.Controls.Add(Me.業者管理の有無CheckBox)
        Me.物件.Controls.Add(Me.Panel1)
        Me.物件.Controls.Add(Me.設備１チェックLabel)
        Me.物件.Controls.Add(Me.Equipment1CheckBox)
        Me.物件.Controls.Add(Me.設備２チェックLabel)
        Me.物件.Controls.Add(Me.Equipment2CheckBox)
        Me.物件.Controls.Add(Me.設備３チェックLabel)
        Me.物件.Controls.Add(Me.Equipment3CheckBox)
        Me.物件.Controls.Add(Me.設備４チェックLabel)
        Me.物件.Controls.Add(Me.Equipment4CheckBox)
        Me.物件.Controls.Add(Me.設備５チェックLabel)
        Me.物件.Controls.Add(Me.Equipment5CheckBox)
        Me.物件.Controls.Add(Me.設備６チェックLabel)
        Me.物件.Controls.Add(Me.Equipment6CheckBox)
        Me.物件.Controls.Add(Me.設備７チェックLabel)
        Me.物件.Controls.Add(Me.Equipment7CheckBox)
        Me.物件.Controls.Add(Me.設備８チェックLabel)
        Me.物件.Controls.Add(Me.Equipment8CheckBox)
        Me.物件.Controls.Add(Me.設備９チェックLabel)
        Me.物件.Controls.Add(Me.Equipment9CheckBox)
        Me.物件.Controls.Add(Me.設備１０チェックLabel)
        Me.物件.Controls.Add(Me.Equipment10CheckBox)
        Me.物件.Controls.Add(Me.設備１１チェックLabel)
        Me.物件.Controls.Add(Me.Equipment11CheckBox)
        Me.物件.Controls.Add(Me.設備１２チェックLabel)
        Me.物件.Controls.Add(Me.Equipment12CheckBox)
        Me.物件.Controls.Add(Me.設備１３チェックLabel)
        Me.物件.Controls.Add(Me.Equipment13CheckBox)
        Me.物件.Controls.Add(Me.設備１４チェックLabel)
        Me.物件.Controls.Add(Me.Equipment14CheckBox)
        Me.物件.Controls.Add(Me.設備１５チェックLabel)
        Me.物件.Controls.Add(Me.Equipment15CheckBox)
        Me.物件.Controls.Add(Me.設備１６チェックLabel)
        Me.物件.Controls.Add(Me.Equipment16CheckBox)
        Me.物件.Controls.Add(Me.設備１７チェックLabel)
        Me.物件.Controls.Add(Me.Equipment17CheckBox)
        Me.物件.Controls.Add(Me.設備１８チェックLabel)
        Me.物件.Controls.Add(Me.Equipment18CheckBox)
        Me.物件.Controls.Add(Me.設備１９チェックLabel)
        Me.物件.Controls.Add(Me.Equipment19CheckBox)
        Me.物件.Controls.Add(Me.設備２０チェックLabel)
        Me.物件.Controls.Add(Me.Equipment20CheckBox)
        Me.物件.Controls.Add(Me.設備２１チェックLabel)
        Me.物件.Controls.Add(Me.Equipment21CheckBox)
        Me.物件.Controls.Add(Me.設備２２チェックLabel)
        Me.物件.Controls.Add(Me.Equipment22CheckBox)
        Me.物件.Controls.Add(Me.設備２３チェックLabel)
        Me.物件.Controls.Add(Me.Equipment23CheckBox)
        Me.物件.Controls.Add(Me.設備２４チェックLabel)
        Me.物件.Controls.Add(Me.Equipment24CheckBox)
        Me.物件.Controls.Add(Me.設備２５チェックLabel)
        Me.物件.Controls.Add(Me.Equipment25CheckBox)
        Me.物件.Controls.Add(Me.設備２６チェックLabel)
        Me.物件.Controls.Add(Me.Equipment26CheckBox)
        Me.物件.Controls.Add(Me.設備２７チェックLabel)
        Me.物件.Controls.Add(Me.Equipment27CheckBox)
        Me.物件.Controls.Add(Me.設備２８チェックLabel)
        Me.物件.Controls.Add(Me.Equipment28CheckBox)
        Me.物件.Controls.Add(Me.設備２９チェックLabel)
        Me.物件.Controls.Add(Me.Equipment29CheckBox)
        Me.物件.Controls.Add(Me.設備３０チェックLabel)
        Me.物件.Controls.Add(Me.Equipment30CheckBox)
        Me.物件.Controls.Add(入居有無Label)
        Me.物件.Controls.Add(Me.入居有無ComboBox)
        Me.物件.Location = New System.Drawing.Point(4, 25)
        Me.物件.Name = "物件"
        Me.物件.AutoScroll = True
        Me.物件.Padding = New System.Windows.Forms.Padding(3)
        Me.物件.Size = New System.Drawing.Size(1244, 772)
        Me.物件.TabIndex = 668
        Me.物件.Text = "物件"
        Me.物件.UseVisualStyleBackColor = True
        '
        'PDFフォルダを開くLinkLabel6
        '
        Me.PDFフォルダを開くLinkLabel6.AutoSize = True
        Me.PDFフォルダを開くLinkLabel6.Location = New System.Drawing.Point(132, 6)
        Me.PDFフォルダを開くLinkLabel6.Name = "PDFフォルダを開くLinkLabel6"
        Me.PDFフォルダを開くLinkLabel6.TabIndex = 669
        Me.PDFフォルダを開くLinkLabel6.TabStop = True
        Me.PDFフォルダを開くLinkLabel6.Text = "PDFフォルダを開く"
        '
        'フォルダを開くLinkLabel4
        '
        Me.フォルダを開くLinkLabel4.AutoSize = True
        Me.フォルダを開くLinkLabel4.Location = New System.Drawing.Point(258, 6)
        Me.フォルダを開くLinkLabel4.Name = "フォルダを開くLinkLabel4"
        Me.フォルダを開くLinkLabel4.TabIndex = 670
        Me.フォルダを開くLinkLabel4.TabStop = True
        Me.フォルダを開くLinkLabel4.Text = "フォルダを開く"
        '
        'MonthCalendar7
        '
        Me.MonthCalendar7.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar7.Name = "MonthCalendar7"
        Me.MonthCalendar7.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar7.TabIndex = 671
        Me.MonthCalendar7.Visible = False
        '
        'MonthCalendar1
        '
        Me.MonthCalendar1.Location = New System.Drawing.Point(400, 60)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.Size = New System.Drawing.Size(230, 162)
        Me.MonthCalendar1.TabIndex = 672
        Me.MonthCalendar1.Visible = False
        '
        'グループ名TextBox
        '
        Me.グループ名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "グループ名", True))
        Me.グループ名TextBox.Location = New System.Drawing.Point(130, 219)
        Me.グループ名TextBox.Name = "グループ名TextBox"
        Me.グループ名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.グループ名TextBox.TabIndex = 673
        '
        '転記物件名称TextBox
        '
        Me.転記物件名称TextBox.Location = New System.Drawing.Point(306, 219)
        Me.転記物件名称TextBox.Name = "転記物件名称TextBox"
        Me.転記物件名称TextBox.Size = New System.Drawing.Size(170, 22)
        Me.転記物件名称TextBox.TabIndex = 674
        '
        '入力日TextBox
        '
        Me.入力日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入力日", True))
        Me.入力日TextBox.Location = New System.Drawing.Point(606, 219)
        Me.入力日TextBox.Name = "入力日TextBox"
        Me.入力日TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入力日TextBox.TabIndex = 675
        '
        '保証人名TextBox
        '
        Me.保証人名TextBox.Location = New System.Drawing.Point(782, 219)
        Me.保証人名TextBox.Name = "保証人名TextBox"
        Me.保証人名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.保証人名TextBox.TabIndex = 676
        '
        '入居者名TextBox
        '
        Me.入居者名TextBox.Location = New System.Drawing.Point(958, 219)
        Me.入居者名TextBox.Name = "入居者名TextBox"
        Me.入居者名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居者名TextBox.TabIndex = 677
        '
        '駅名TextBox
        '
        Me.駅名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q駅名抽出BindingSource, "駅名", True))
        Me.駅名TextBox.Location = New System.Drawing.Point(130, 247)
        Me.駅名TextBox.Name = "駅名TextBox"
        Me.駅名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.駅名TextBox.TabIndex = 678
        '
        '鉄道名TextBox
        '
        Me.鉄道名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q鉄道コンボボックスBindingSource, "鉄道名", True))
        Me.鉄道名TextBox.Location = New System.Drawing.Point(430, 247)
        Me.鉄道名TextBox.Name = "鉄道名TextBox"
        Me.鉄道名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.鉄道名TextBox.TabIndex = 679
        '
        '築年数TextBox
        '
        Me.築年数TextBox.Location = New System.Drawing.Point(606, 247)
        Me.築年数TextBox.Name = "築年数TextBox"
        Me.築年数TextBox.Size = New System.Drawing.Size(170, 22)
        Me.築年数TextBox.TabIndex = 680
        '
        '市区町村名TextBox
        '
        Me.市区町村名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q市区町村抽出BindingSource, "市区町村名", True))
        Me.市区町村名TextBox.Location = New System.Drawing.Point(906, 247)
        Me.市区町村名TextBox.Name = "市区町村名TextBox"
        Me.市区町村名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.市区町村名TextBox.TabIndex = 681
        '
        '都道府県名TextBox
        '
        Me.都道府県名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q都道府県コンボボックスその２BindingSource, "都道府県名", True))
        Me.都道府県名TextBox.Location = New System.Drawing.Point(130, 275)
        Me.都道府県名TextBox.Name = "都道府県名TextBox"
        Me.都道府県名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.都道府県名TextBox.TabIndex = 682
        '
        '構造名TextBox
        '
        Me.構造名TextBox.Location = New System.Drawing.Point(306, 275)
        Me.構造名TextBox.Name = "構造名TextBox"
        Me.構造名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.構造名TextBox.TabIndex = 683
        '
        '間取り名TextBox
        '
        Me.間取り名TextBox.Location = New System.Drawing.Point(482, 275)
        Me.間取り名TextBox.Name = "間取り名TextBox"
        Me.間取り名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.間取り名TextBox.TabIndex = 684
        '
        '担当者名TextBox
        '
        Me.担当者名TextBox.Location = New System.Drawing.Point(658, 275)
        Me.担当者名TextBox.Name = "担当者名TextBox"
        Me.担当者名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.担当者名TextBox.TabIndex = 685
        '
        '借主名TextBox
        '
        Me.借主名TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q借主コンボボックスBindingSource, "借主名", True))
        Me.借主名TextBox.Location = New System.Drawing.Point(958, 275)
        Me.借主名TextBox.Name = "借主名TextBox"
        Me.借主名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.借主名TextBox.TabIndex = 686
        '
        '貸主名TextBox
        '
        Me.貸主名TextBox.Location = New System.Drawing.Point(6, 303)
        Me.貸主名TextBox.Name = "貸主名TextBox"
        Me.貸主名TextBox.Size = New System.Drawing.Size(170, 22)
        Me.貸主名TextBox.TabIndex = 687
        '
        '物件名称TextBox
        '
        Me.物件名称TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "物件名称", True))
        Me.物件名称TextBox.Location = New System.Drawing.Point(306, 303)
        Me.物件名称TextBox.Name = "物件名称TextBox"
        Me.物件名称TextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件名称TextBox.TabIndex = 688
        '
        '物件名称フリガナTextBox
        '
        Me.物件名称フリガナTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "物件名称フリガナ", True))
        Me.物件名称フリガナTextBox.Location = New System.Drawing.Point(606, 303)
        Me.物件名称フリガナTextBox.Name = "物件名称フリガナTextBox"
        Me.物件名称フリガナTextBox.Size = New System.Drawing.Size(170, 22)
        Me.物件名称フリガナTextBox.TabIndex = 689
        '
        '郵便番号TextBox
        '
        Me.郵便番号TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "郵便番号", True))
        Me.郵便番号TextBox.Location = New System.Drawing.Point(906, 303)
        Me.郵便番号TextBox.Name = "郵便番号TextBox"
        Me.郵便番号TextBox.Size = New System.Drawing.Size(170, 22)
        Me.郵便番号TextBox.TabIndex = 690
        '
        '丁目TextBox
        '
        Me.丁目TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "丁目", True))
        Me.丁目TextBox.Location = New System.Drawing.Point(130, 331)
        Me.丁目TextBox.Name = "丁目TextBox"
        Me.丁目TextBox.Size = New System.Drawing.Size(170, 22)
        Me.丁目TextBox.TabIndex = 691
        '
        '番地TextBox
        '
        Me.番地TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "番地", True))
        Me.番地TextBox.Location = New System.Drawing.Point(430, 331)
        Me.番地TextBox.Name = "番地TextBox"
        Me.番地TextBox.Size = New System.Drawing.Size(170, 22)
        Me.番地TextBox.TabIndex = 692
        '
        '占有面積TextBox
        '
        Me.占有面積TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "占有面積", True))
        Me.占有面積TextBox.Location = New System.Drawing.Point(730, 331)
        Me.占有面積TextBox.Name = "占有面積TextBox"
        Me.占有面積TextBox.Size = New System.Drawing.Size(170, 22)
        Me.占有面積TextBox.TabIndex = 693
        '
        '建築年TextBox
        '
        Me.建築年TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "建築年", True))
        Me.建築年TextBox.Location = New System.Drawing.Point(1030, 331)
        Me.建築年TextBox.Name = "建築年TextBox"
        Me.建築年TextBox.Size = New System.Drawing.Size(170, 22)
        Me.建築年TextBox.TabIndex = 694
        '
        '摘要TextBox
        '
        Me.摘要TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "摘要", True))
        Me.摘要TextBox.Location = New System.Drawing.Point(130, 359)
        Me.摘要TextBox.Name = "摘要TextBox"
        Me.摘要TextBox.Size = New System.Drawing.Size(170, 22)
        Me.摘要TextBox.TabIndex = 695
        '
        '賃料TextBox
        '
        Me.賃料TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "賃料", True))
        Me.賃料TextBox.Location = New System.Drawing.Point(430, 359)
        Me.賃料TextBox.Name = "賃料TextBox"
        Me.賃料TextBox.Size = New System.Drawing.Size(170, 22)
        Me.賃料TextBox.TabIndex = 696
        '
        '共益費の金額TextBox
        '
        Me.共益費の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "共益費の金額", True))
        Me.共益費の金額TextBox.Location = New System.Drawing.Point(730, 359)
        Me.共益費の金額TextBox.Name = "共益費の金額TextBox"
        Me.共益費の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.共益費の金額TextBox.TabIndex = 697
        '
        '礼金の金額TextBox
        '
        Me.礼金の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "礼金の金額", True))
        Me.礼金の金額TextBox.Location = New System.Drawing.Point(1030, 359)
        Me.礼金の金額TextBox.Name = "礼金の金額TextBox"
        Me.礼金の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.礼金の金額TextBox.TabIndex = 698
        '
        '敷金の金額TextBox
        '
        Me.敷金の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "敷金の金額", True))
        Me.敷金の金額TextBox.Location = New System.Drawing.Point(130, 387)
        Me.敷金の金額TextBox.Name = "敷金の金額TextBox"
        Me.敷金の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.敷金の金額TextBox.TabIndex = 699
        '
        '更新料の金額TextBox
        '
        Me.更新料の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "更新料の金額", True))
        Me.更新料の金額TextBox.Location = New System.Drawing.Point(430, 387)
        Me.更新料の金額TextBox.Name = "更新料の金額TextBox"
        Me.更新料の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.更新料の金額TextBox.TabIndex = 700
        '
        'その他の金額TextBox
        '
        Me.その他の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "その他の金額", True))
        Me.その他の金額TextBox.Location = New System.Drawing.Point(730, 387)
        Me.その他の金額TextBox.Name = "その他の金額TextBox"
        Me.その他の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.その他の金額TextBox.TabIndex = 701
        '
        'その他項目TextBox
        '
        Me.その他項目TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "その他項目", True))
        Me.その他項目TextBox.Location = New System.Drawing.Point(1030, 387)
        Me.その他項目TextBox.Name = "その他項目TextBox"
        Me.その他項目TextBox.Size = New System.Drawing.Size(170, 22)
        Me.その他項目TextBox.TabIndex = 702
        '
        '駐車場の金額TextBox
        '
        Me.駐車場の金額TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場の金額", True))
        Me.駐車場の金額TextBox.Location = New System.Drawing.Point(130, 415)
        Me.駐車場の金額TextBox.Name = "駐車場の金額TextBox"
        Me.駐車場の金額TextBox.Size = New System.Drawing.Size(170, 22)
        Me.駐車場の金額TextBox.TabIndex = 703
        '
        '入居可能年月日TextBox
        '
        Me.入居可能年月日TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居可能年月日", True))
        Me.入居可能年月日TextBox.Location = New System.Drawing.Point(430, 415)
        Me.入居可能年月日TextBox.Name = "入居可能年月日TextBox"
        Me.入居可能年月日TextBox.Size = New System.Drawing.Size(170, 22)
        Me.入居可能年月日TextBox.TabIndex = 704
        '
        '画像パス１２TextBox
        '
        Me.画像パス１２TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "画像パス１２", True))
        Me.画像パス１２TextBox.Location = New System.Drawing.Point(730, 415)
        Me.画像パス１２TextBox.Name = "画像パス１２TextBox"
        Me.画像パス１２TextBox.Size = New System.Drawing.Size(170, 22)
        Me.画像パス１２TextBox.TabIndex = 705
        '
        '車種TextBox
        '
        Me.車種TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "車種", True))
        Me.車種TextBox.Location = New System.Drawing.Point(1030, 415)
        Me.車種TextBox.Name = "車種TextBox"
        Me.車種TextBox.Size = New System.Drawing.Size(170, 22)
        Me.車種TextBox.TabIndex = 706
        '
        '車両ナンバーTextBox
        '
        Me.車両ナンバーTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "車両ナンバー", True))
        Me.車両ナンバーTextBox.Location = New System.Drawing.Point(130, 443)
        Me.車両ナンバーTextBox.Name = "車両ナンバーTextBox"
        Me.車両ナンバーTextBox.Size = New System.Drawing.Size(170, 22)
        Me.車両ナンバーTextBox.TabIndex = 707
        '
        '指定場所TextBox
        '
        Me.指定場所TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "指定場所", True))
        Me.指定場所TextBox.Location = New System.Drawing.Point(430, 443)
        Me.指定場所TextBox.Name = "指定場所TextBox"
        Me.指定場所TextBox.Size = New System.Drawing.Size(170, 22)
        Me.指定場所TextBox.TabIndex = 708
        '
        'グループ名TextBox2
        '
        Me.グループ名TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Q物件グループコンボボックスBindingSource, "グループ名", True))
        Me.グループ名TextBox2.Location = New System.Drawing.Point(730, 443)
        Me.グループ名TextBox2.Name = "グループ名TextBox2"
        Me.グループ名TextBox2.Size = New System.Drawing.Size(170, 22)
        Me.グループ名TextBox2.TabIndex = 709
        '
        'グループコードComboBox
        '
        Me.グループコードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "グループコード", True))
        Me.グループコードComboBox.DataSource = Me.Q物件グループコンボボックスBindingSource
        Me.グループコードComboBox.DisplayMember = "グループコード"
        Me.グループコードComboBox.FormattingEnabled = True
        Me.グループコードComboBox.ValueMember = "グループコード"
        Me.グループコードComboBox.Location = New System.Drawing.Point(1030, 443)
        Me.グループコードComboBox.Name = "グループコードComboBox"
        Me.グループコードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.グループコードComboBox.TabIndex = 710
        '
        '物件転記Button
        '
        Me.物件転記Button.Location = New System.Drawing.Point(960, 64)
        Me.物件転記Button.Name = "物件転記Button"
        Me.物件転記Button.Size = New System.Drawing.Size(100, 28)
        Me.物件転記Button.TabIndex = 711
        Me.物件転記Button.Text = "物件転記"
        Me.物件転記Button.UseVisualStyleBackColor = True
        '
        '物件コードComboBox2
        '
        Me.物件コードComboBox2.FormattingEnabled = True
        Me.物件コードComboBox2.Location = New System.Drawing.Point(428, 30)
        Me.物件コードComboBox2.Name = "物件コードComboBox2"
        Me.物件コードComboBox2.Size = New System.Drawing.Size(170, 23)
        Me.物件コードComboBox2.TabIndex = 712
        '
        '担当者Button
        '
        Me.担当者Button.Location = New System.Drawing.Point(430, 98)
        Me.担当者Button.Name = "担当者Button"
        Me.担当者Button.Size = New System.Drawing.Size(100, 28)
        Me.担当者Button.TabIndex = 713
        Me.担当者Button.Text = "担当者"
        Me.担当者Button.UseVisualStyleBackColor = True
        '
        '設備クリアButton
        '
        Me.設備クリアButton.Location = New System.Drawing.Point(6, 472)
        Me.設備クリアButton.Name = "設備クリアButton"
        Me.設備クリアButton.Size = New System.Drawing.Size(100, 28)
        Me.設備クリアButton.TabIndex = 714
        Me.設備クリアButton.Text = "設備クリア"
        Me.設備クリアButton.UseVisualStyleBackColor = True
        '
        '貸主Button
        '
        Me.貸主Button.Location = New System.Drawing.Point(6, 98)
        Me.貸主Button.Name = "貸主Button"
        Me.貸主Button.Size = New System.Drawing.Size(100, 28)
        Me.貸主Button.TabIndex = 715
        Me.貸主Button.Text = "貸主"
        Me.貸主Button.UseVisualStyleBackColor = True
        '
        '借主Button
        '
        Me.借主Button.Location = New System.Drawing.Point(112, 98)
        Me.借主Button.Name = "借主Button"
        Me.借主Button.Size = New System.Drawing.Size(100, 28)
        Me.借主Button.TabIndex = 716
        Me.借主Button.Text = "借主"
        Me.借主Button.UseVisualStyleBackColor = True
        '
        '入居者Button
        '
        Me.入居者Button.Location = New System.Drawing.Point(218, 98)
        Me.入居者Button.Name = "入居者Button"
        Me.入居者Button.Size = New System.Drawing.Size(100, 28)
        Me.入居者Button.TabIndex = 717
        Me.入居者Button.Text = "入居者"
        Me.入居者Button.UseVisualStyleBackColor = True
        '
        '保証人Button
        '
        Me.保証人Button.Location = New System.Drawing.Point(324, 98)
        Me.保証人Button.Name = "保証人Button"
        Me.保証人Button.Size = New System.Drawing.Size(100, 28)
        Me.保証人Button.TabIndex = 718
        Me.保証人Button.Text = "保証人"
        Me.保証人Button.UseVisualStyleBackColor = True
        '
        '鉄道一覧LinkLabel
        '
        Me.鉄道一覧LinkLabel.AutoSize = True
        Me.鉄道一覧LinkLabel.Location = New System.Drawing.Point(112, 472)
        Me.鉄道一覧LinkLabel.Name = "鉄道一覧LinkLabel"
        Me.鉄道一覧LinkLabel.TabIndex = 719
        Me.鉄道一覧LinkLabel.TabStop = True
        Me.鉄道一覧LinkLabel.Text = "鉄道一覧"
        '
        '住所検索LinkLabel
        '
        Me.住所検索LinkLabel.AutoSize = True
        Me.住所検索LinkLabel.Location = New System.Drawing.Point(238, 472)
        Me.住所検索LinkLabel.Name = "住所検索LinkLabel"
        Me.住所検索LinkLabel.TabIndex = 720
        Me.住所検索LinkLabel.Text = "住所検索"
        '
        'その他項目Label
        '
        Me.その他項目Label.AutoSize = True
        Me.その他項目Label.Location = New System.Drawing.Point(906, 390)
        Me.その他項目Label.Name = "その他項目Label"
        Me.その他項目Label.TabIndex = 721
        Me.その他項目Label.Text = "その他項目"
        '
        '更新料の月数Label
        '
        Me.更新料の月数Label.AutoSize = True
        Me.更新料の月数Label.Location = New System.Drawing.Point(6, 567)
        Me.更新料の月数Label.Name = "更新料の月数Label"
        Me.更新料の月数Label.TabIndex = 722
        Me.更新料の月数Label.Text = "更新料の月数"
        '
        '敷金の月数Label
        '
        Me.敷金の月数Label.AutoSize = True
        Me.敷金の月数Label.Location = New System.Drawing.Point(306, 567)
        Me.敷金の月数Label.Name = "敷金の月数Label"
        Me.敷金の月数Label.TabIndex = 723
        Me.敷金の月数Label.Text = "敷金の月数"
        '
        '礼金の月数Label
        '
        Me.礼金の月数Label.AutoSize = True
        Me.礼金の月数Label.Location = New System.Drawing.Point(606, 567)
        Me.礼金の月数Label.Name = "礼金の月数Label"
        Me.礼金の月数Label.TabIndex = 724
        Me.礼金の月数Label.Text = "礼金の月数"
        '
        '借主コードComboBox
        '
        Me.借主コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "借主コード", True))
        Me.借主コードComboBox.DataSource = Me.Q借主コンボボックスBindingSource
        Me.借主コードComboBox.DisplayMember = "借主コード"
        Me.借主コードComboBox.FormattingEnabled = True
        Me.借主コードComboBox.ValueMember = "借主コード"
        Me.借主コードComboBox.Location = New System.Drawing.Point(488, 472)
        Me.借主コードComboBox.Name = "借主コードComboBox"
        Me.借主コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.借主コードComboBox.TabIndex = 725
        '
        '種類ComboBox
        '
        Me.種類ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "種類", True))
        Me.種類ComboBox.FormattingEnabled = True
        Me.種類ComboBox.Location = New System.Drawing.Point(788, 472)
        Me.種類ComboBox.Name = "種類ComboBox"
        Me.種類ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.種類ComboBox.TabIndex = 726
        '
        '集合種類ComboBox
        '
        Me.集合種類ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "集合種類", True))
        Me.集合種類ComboBox.FormattingEnabled = True
        Me.集合種類ComboBox.Location = New System.Drawing.Point(130, 506)
        Me.集合種類ComboBox.Name = "集合種類ComboBox"
        Me.集合種類ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.集合種類ComboBox.TabIndex = 727
        '
        '住居種類ComboBox
        '
        Me.住居種類ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "住居種類", True))
        Me.住居種類ComboBox.FormattingEnabled = True
        Me.住居種類ComboBox.Location = New System.Drawing.Point(430, 506)
        Me.住居種類ComboBox.Name = "住居種類ComboBox"
        Me.住居種類ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.住居種類ComboBox.TabIndex = 728
        '
        '階ComboBox
        '
        Me.階ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "階", True))
        Me.階ComboBox.FormattingEnabled = True
        Me.階ComboBox.Location = New System.Drawing.Point(606, 506)
        Me.階ComboBox.Name = "階ComboBox"
        Me.階ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.階ComboBox.TabIndex = 729
        '
        '階建てComboBox
        '
        Me.階建てComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "階建て", True))
        Me.階建てComboBox.FormattingEnabled = True
        Me.階建てComboBox.Location = New System.Drawing.Point(906, 506)
        Me.階建てComboBox.Name = "階建てComboBox"
        Me.階建てComboBox.Size = New System.Drawing.Size(170, 23)
        Me.階建てComboBox.TabIndex = 730
        '
        '方角ComboBox
        '
        Me.方角ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "方角", True))
        Me.方角ComboBox.FormattingEnabled = True
        Me.方角ComboBox.Location = New System.Drawing.Point(130, 535)
        Me.方角ComboBox.Name = "方角ComboBox"
        Me.方角ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.方角ComboBox.TabIndex = 731
        '
        '駐車場屋根の有無ComboBox
        '
        Me.駐車場屋根の有無ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場屋根の有無", True))
        Me.駐車場屋根の有無ComboBox.FormattingEnabled = True
        Me.駐車場屋根の有無ComboBox.Location = New System.Drawing.Point(430, 535)
        Me.駐車場屋根の有無ComboBox.Name = "駐車場屋根の有無ComboBox"
        Me.駐車場屋根の有無ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駐車場屋根の有無ComboBox.TabIndex = 732
        '
        '駐車場床状態ComboBox
        '
        Me.駐車場床状態ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駐車場床状態", True))
        Me.駐車場床状態ComboBox.FormattingEnabled = True
        Me.駐車場床状態ComboBox.Location = New System.Drawing.Point(730, 535)
        Me.駐車場床状態ComboBox.Name = "駐車場床状態ComboBox"
        Me.駐車場床状態ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駐車場床状態ComboBox.TabIndex = 733
        '
        '法人個人ComboBox
        '
        Me.法人個人ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "法人個人", True))
        Me.法人個人ComboBox.FormattingEnabled = True
        Me.法人個人ComboBox.Location = New System.Drawing.Point(1030, 535)
        Me.法人個人ComboBox.Name = "法人個人ComboBox"
        Me.法人個人ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.法人個人ComboBox.TabIndex = 734
        '
        '更新料の月数ComboBox
        '
        Me.更新料の月数ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "更新料の月数", True))
        Me.更新料の月数ComboBox.FormattingEnabled = True
        Me.更新料の月数ComboBox.Location = New System.Drawing.Point(130, 564)
        Me.更新料の月数ComboBox.Name = "更新料の月数ComboBox"
        Me.更新料の月数ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.更新料の月数ComboBox.TabIndex = 735
        '
        '敷金の月数ComboBox
        '
        Me.敷金の月数ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "敷金の月数", True))
        Me.敷金の月数ComboBox.FormattingEnabled = True
        Me.敷金の月数ComboBox.Location = New System.Drawing.Point(430, 564)
        Me.敷金の月数ComboBox.Name = "敷金の月数ComboBox"
        Me.敷金の月数ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.敷金の月数ComboBox.TabIndex = 736
        '
        '礼金の月数ComboBox
        '
        Me.礼金の月数ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "礼金の月数", True))
        Me.礼金の月数ComboBox.FormattingEnabled = True
        Me.礼金の月数ComboBox.Location = New System.Drawing.Point(730, 564)
        Me.礼金の月数ComboBox.Name = "礼金の月数ComboBox"
        Me.礼金の月数ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.礼金の月数ComboBox.TabIndex = 737
        '
        '徒歩所要時間ComboBox
        '
        Me.徒歩所要時間ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "徒歩所要時間", True))
        Me.徒歩所要時間ComboBox.FormattingEnabled = True
        Me.徒歩所要時間ComboBox.Location = New System.Drawing.Point(1030, 564)
        Me.徒歩所要時間ComboBox.Name = "徒歩所要時間ComboBox"
        Me.徒歩所要時間ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.徒歩所要時間ComboBox.TabIndex = 738
        '
        'バス所要時間ComboBox
        '
        Me.バス所要時間ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "バス所要時間", True))
        Me.バス所要時間ComboBox.FormattingEnabled = True
        Me.バス所要時間ComboBox.Location = New System.Drawing.Point(130, 593)
        Me.バス所要時間ComboBox.Name = "バス所要時間ComboBox"
        Me.バス所要時間ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.バス所要時間ComboBox.TabIndex = 739
        '
        '鉄道コードComboBox
        '
        Me.鉄道コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "鉄道コード", True))
        Me.鉄道コードComboBox.DataSource = Me.Q鉄道コンボボックスBindingSource
        Me.鉄道コードComboBox.DisplayMember = "鉄道コード"
        Me.鉄道コードComboBox.FormattingEnabled = True
        Me.鉄道コードComboBox.ValueMember = "鉄道コード"
        Me.鉄道コードComboBox.Location = New System.Drawing.Point(430, 593)
        Me.鉄道コードComboBox.Name = "鉄道コードComboBox"
        Me.鉄道コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.鉄道コードComboBox.TabIndex = 740
        '
        '駅コードComboBox
        '
        Me.駅コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "駅コード", True))
        Me.駅コードComboBox.DataSource = Me.Q駅名抽出BindingSource
        Me.駅コードComboBox.DisplayMember = "駅コード"
        Me.駅コードComboBox.FormattingEnabled = True
        Me.駅コードComboBox.ValueMember = "駅コード"
        Me.駅コードComboBox.Location = New System.Drawing.Point(730, 593)
        Me.駅コードComboBox.Name = "駅コードComboBox"
        Me.駅コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.駅コードComboBox.TabIndex = 741
        '
        '構造コードComboBox
        '
        Me.構造コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "構造コード", True))
        Me.構造コードComboBox.FormattingEnabled = True
        Me.構造コードComboBox.Location = New System.Drawing.Point(1030, 593)
        Me.構造コードComboBox.Name = "構造コードComboBox"
        Me.構造コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.構造コードComboBox.TabIndex = 742
        '
        '間取りコードComboBox
        '
        Me.間取りコードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "間取りコード", True))
        Me.間取りコードComboBox.FormattingEnabled = True
        Me.間取りコードComboBox.Location = New System.Drawing.Point(130, 622)
        Me.間取りコードComboBox.Name = "間取りコードComboBox"
        Me.間取りコードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.間取りコードComboBox.TabIndex = 743
        '
        '市区町村コードComboBox
        '
        Me.市区町村コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "市区町村コード", True))
        Me.市区町村コードComboBox.DataSource = Me.Q市区町村抽出BindingSource
        Me.市区町村コードComboBox.DisplayMember = "市区町村コード"
        Me.市区町村コードComboBox.FormattingEnabled = True
        Me.市区町村コードComboBox.ValueMember = "市区町村コード"
        Me.市区町村コードComboBox.Location = New System.Drawing.Point(430, 622)
        Me.市区町村コードComboBox.Name = "市区町村コードComboBox"
        Me.市区町村コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.市区町村コードComboBox.TabIndex = 744
        '
        '都道府県コードComboBox
        '
        Me.都道府県コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "都道府県コード", True))
        Me.都道府県コードComboBox.DataSource = Me.Q都道府県コンボボックスその２BindingSource
        Me.都道府県コードComboBox.DisplayMember = "都道府県コード"
        Me.都道府県コードComboBox.FormattingEnabled = True
        Me.都道府県コードComboBox.ValueMember = "都道府県コード"
        Me.都道府県コードComboBox.Location = New System.Drawing.Point(730, 622)
        Me.都道府県コードComboBox.Name = "都道府県コードComboBox"
        Me.都道府県コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.都道府県コードComboBox.TabIndex = 745
        '
        '保証人コードComboBox
        '
        Me.保証人コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "保証人コード", True))
        Me.保証人コードComboBox.FormattingEnabled = True
        Me.保証人コードComboBox.Location = New System.Drawing.Point(1030, 622)
        Me.保証人コードComboBox.Name = "保証人コードComboBox"
        Me.保証人コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.保証人コードComboBox.TabIndex = 746
        '
        '入居者コードComboBox
        '
        Me.入居者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居者コード", True))
        Me.入居者コードComboBox.FormattingEnabled = True
        Me.入居者コードComboBox.Location = New System.Drawing.Point(130, 651)
        Me.入居者コードComboBox.Name = "入居者コードComboBox"
        Me.入居者コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.入居者コードComboBox.TabIndex = 747
        '
        '担当者コードComboBox
        '
        Me.担当者コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "担当者コード", True))
        Me.担当者コードComboBox.FormattingEnabled = True
        Me.担当者コードComboBox.Location = New System.Drawing.Point(430, 651)
        Me.担当者コードComboBox.Name = "担当者コードComboBox"
        Me.担当者コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.担当者コードComboBox.TabIndex = 748
        '
        '貸主コードComboBox
        '
        Me.貸主コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "貸主コード", True))
        Me.貸主コードComboBox.FormattingEnabled = True
        Me.貸主コードComboBox.Location = New System.Drawing.Point(730, 651)
        Me.貸主コードComboBox.Name = "貸主コードComboBox"
        Me.貸主コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.貸主コードComboBox.TabIndex = 749
        '
        '物件コードComboBox
        '
        Me.物件コードComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "物件コード", True))
        Me.物件コードComboBox.FormattingEnabled = True
        Me.物件コードComboBox.Location = New System.Drawing.Point(1030, 651)
        Me.物件コードComboBox.Name = "物件コードComboBox"
        Me.物件コードComboBox.Size = New System.Drawing.Size(170, 23)
        Me.物件コードComboBox.TabIndex = 750
        '
        '未定既定CheckBox
        '
        Me.未定既定CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "未定既定", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.未定既定CheckBox.AutoSize = True
        Me.未定既定CheckBox.Location = New System.Drawing.Point(6, 680)
        Me.未定既定CheckBox.Name = "未定既定CheckBox"
        Me.未定既定CheckBox.TabIndex = 751
        Me.未定既定CheckBox.Text = "未定既定"
        Me.未定既定CheckBox.UseVisualStyleBackColor = True
        '
        '共益費の有無CheckBox
        '
        Me.共益費の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "共益費の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.共益費の有無CheckBox.AutoSize = True
        Me.共益費の有無CheckBox.Location = New System.Drawing.Point(182, 680)
        Me.共益費の有無CheckBox.Name = "共益費の有無CheckBox"
        Me.共益費の有無CheckBox.TabIndex = 752
        Me.共益費の有無CheckBox.Text = "共益費の有無"
        Me.共益費の有無CheckBox.UseVisualStyleBackColor = True
        '
        '礼金の有無CheckBox
        '
        Me.礼金の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "礼金の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.礼金の有無CheckBox.AutoSize = True
        Me.礼金の有無CheckBox.Location = New System.Drawing.Point(358, 680)
        Me.礼金の有無CheckBox.Name = "礼金の有無CheckBox"
        Me.礼金の有無CheckBox.TabIndex = 753
        Me.礼金の有無CheckBox.Text = "礼金の有無"
        Me.礼金の有無CheckBox.UseVisualStyleBackColor = True
        '
        '敷金の有無CheckBox
        '
        Me.敷金の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "敷金の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.敷金の有無CheckBox.AutoSize = True
        Me.敷金の有無CheckBox.Location = New System.Drawing.Point(534, 680)
        Me.敷金の有無CheckBox.Name = "敷金の有無CheckBox"
        Me.敷金の有無CheckBox.TabIndex = 754
        Me.敷金の有無CheckBox.Text = "敷金の有無"
        Me.敷金の有無CheckBox.UseVisualStyleBackColor = True
        '
        '更新料の有無CheckBox
        '
        Me.更新料の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "更新料の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.更新料の有無CheckBox.AutoSize = True
        Me.更新料の有無CheckBox.Location = New System.Drawing.Point(710, 680)
        Me.更新料の有無CheckBox.Name = "更新料の有無CheckBox"
        Me.更新料の有無CheckBox.TabIndex = 755
        Me.更新料の有無CheckBox.Text = "更新料の有無"
        Me.更新料の有無CheckBox.UseVisualStyleBackColor = True
        '
        'その他の有無CheckBox
        '
        Me.その他の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "その他の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.その他の有無CheckBox.AutoSize = True
        Me.その他の有無CheckBox.Location = New System.Drawing.Point(886, 680)
        Me.その他の有無CheckBox.Name = "その他の有無CheckBox"
        Me.その他の有無CheckBox.TabIndex = 756
        Me.その他の有無CheckBox.Text = "その他の有無"
        Me.その他の有無CheckBox.UseVisualStyleBackColor = True
        '
        '駐車場の有無CheckBox
        '
        Me.駐車場の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "駐車場の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.駐車場の有無CheckBox.AutoSize = True
        Me.駐車場の有無CheckBox.Location = New System.Drawing.Point(6, 708)
        Me.駐車場の有無CheckBox.Name = "駐車場の有無CheckBox"
        Me.駐車場の有無CheckBox.TabIndex = 757
        Me.駐車場の有無CheckBox.Text = "駐車場の有無"
        Me.駐車場の有無CheckBox.UseVisualStyleBackColor = True
        '
        '即時入居CheckBox
        '
        Me.即時入居CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "即時入居", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.即時入居CheckBox.AutoSize = True
        Me.即時入居CheckBox.Location = New System.Drawing.Point(182, 708)
        Me.即時入居CheckBox.Name = "即時入居CheckBox"
        Me.即時入居CheckBox.TabIndex = 758
        Me.即時入居CheckBox.Text = "即時入居"
        Me.即時入居CheckBox.UseVisualStyleBackColor = True
        '
        '業者管理の有無CheckBox
        '
        Me.業者管理の有無CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "業者管理の有無", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.業者管理の有無CheckBox.AutoSize = True
        Me.業者管理の有無CheckBox.Location = New System.Drawing.Point(358, 708)
        Me.業者管理の有無CheckBox.Name = "業者管理の有無CheckBox"
        Me.業者管理の有無CheckBox.TabIndex = 759
        Me.業者管理の有無CheckBox.Text = "業者管理の有無"
        Me.業者管理の有無CheckBox.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(534, 708)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(290, 40)
        Me.Panel1.TabIndex = 760
        '
        '設備３０チェックLabel
        '
        Me.設備３０チェックLabel.AutoSize = True
        Me.設備３０チェックLabel.Location = New System.Drawing.Point(456, 841)
        Me.設備３０チェックLabel.Name = "設備３０チェックLabel"
        Me.設備３０チェックLabel.TabIndex = 761
        Me.設備３０チェックLabel.Text = "設備３０チェック"
        '
        '設備２９チェックLabel
        '
        Me.設備２９チェックLabel.AutoSize = True
        Me.設備２９チェックLabel.Location = New System.Drawing.Point(306, 841)
        Me.設備２９チェックLabel.Name = "設備２９チェックLabel"
        Me.設備２９チェックLabel.TabIndex = 762
        Me.設備２９チェックLabel.Text = "設備２９チェック"
        '
        '設備２８チェックLabel
        '
        Me.設備２８チェックLabel.AutoSize = True
        Me.設備２８チェックLabel.Location = New System.Drawing.Point(156, 841)
        Me.設備２８チェックLabel.Name = "設備２８チェックLabel"
        Me.設備２８チェックLabel.TabIndex = 763
        Me.設備２８チェックLabel.Text = "設備２８チェック"
        '
        '設備２７チェックLabel
        '
        Me.設備２７チェックLabel.AutoSize = True
        Me.設備２７チェックLabel.Location = New System.Drawing.Point(6, 841)
        Me.設備２７チェックLabel.Name = "設備２７チェックLabel"
        Me.設備２７チェックLabel.TabIndex = 764
        Me.設備２７チェックLabel.Text = "設備２７チェック"
        '
        '設備２６チェックLabel
        '
        Me.設備２６チェックLabel.AutoSize = True
        Me.設備２６チェックLabel.Location = New System.Drawing.Point(1056, 813)
        Me.設備２６チェックLabel.Name = "設備２６チェックLabel"
        Me.設備２６チェックLabel.TabIndex = 765
        Me.設備２６チェックLabel.Text = "設備２６チェック"
        '
        '設備２５チェックLabel
        '
        Me.設備２５チェックLabel.AutoSize = True
        Me.設備２５チェックLabel.Location = New System.Drawing.Point(906, 813)
        Me.設備２５チェックLabel.Name = "設備２５チェックLabel"
        Me.設備２５チェックLabel.TabIndex = 766
        Me.設備２５チェックLabel.Text = "設備２５チェック"
        '
        '設備２４チェックLabel
        '
        Me.設備２４チェックLabel.AutoSize = True
        Me.設備２４チェックLabel.Location = New System.Drawing.Point(756, 813)
        Me.設備２４チェックLabel.Name = "設備２４チェックLabel"
        Me.設備２４チェックLabel.TabIndex = 767
        Me.設備２４チェックLabel.Text = "設備２４チェック"
        '
        '設備２３チェックLabel
        '
        Me.設備２３チェックLabel.AutoSize = True
        Me.設備２３チェックLabel.Location = New System.Drawing.Point(606, 813)
        Me.設備２３チェックLabel.Name = "設備２３チェックLabel"
        Me.設備２３チェックLabel.TabIndex = 768
        Me.設備２３チェックLabel.Text = "設備２３チェック"
        '
        '設備２２チェックLabel
        '
        Me.設備２２チェックLabel.AutoSize = True
        Me.設備２２チェックLabel.Location = New System.Drawing.Point(456, 813)
        Me.設備２２チェックLabel.Name = "設備２２チェックLabel"
        Me.設備２２チェックLabel.TabIndex = 769
        Me.設備２２チェックLabel.Text = "設備２２チェック"
        '
        '設備２１チェックLabel
        '
        Me.設備２１チェックLabel.AutoSize = True
        Me.設備２１チェックLabel.Location = New System.Drawing.Point(306, 813)
        Me.設備２１チェックLabel.Name = "設備２１チェックLabel"
        Me.設備２１チェックLabel.TabIndex = 770
        Me.設備２１チェックLabel.Text = "設備２１チェック"
        '
        '設備２０チェックLabel
        '
        Me.設備２０チェックLabel.AutoSize = True
        Me.設備２０チェックLabel.Location = New System.Drawing.Point(156, 813)
        Me.設備２０チェックLabel.Name = "設備２０チェックLabel"
        Me.設備２０チェックLabel.TabIndex = 771
        Me.設備２０チェックLabel.Text = "設備２０チェック"
        '
        '設備１９チェックLabel
        '
        Me.設備１９チェックLabel.AutoSize = True
        Me.設備１９チェックLabel.Location = New System.Drawing.Point(6, 813)
        Me.設備１９チェックLabel.Name = "設備１９チェックLabel"
        Me.設備１９チェックLabel.TabIndex = 772
        Me.設備１９チェックLabel.Text = "設備１９チェック"
        '
        '設備１８チェックLabel
        '
        Me.設備１８チェックLabel.AutoSize = True
        Me.設備１８チェックLabel.Location = New System.Drawing.Point(1056, 785)
        Me.設備１８チェックLabel.Name = "設備１８チェックLabel"
        Me.設備１８チェックLabel.TabIndex = 773
        Me.設備１８チェックLabel.Text = "設備１８チェック"
        '
        '設備１７チェックLabel
        '
        Me.設備１７チェックLabel.AutoSize = True
        Me.設備１７チェックLabel.Location = New System.Drawing.Point(906, 785)
        Me.設備１７チェックLabel.Name = "設備１７チェックLabel"
        Me.設備１７チェックLabel.TabIndex = 774
        Me.設備１７チェックLabel.Text = "設備１７チェック"
        '
        '設備１６チェックLabel
        '
        Me.設備１６チェックLabel.AutoSize = True
        Me.設備１６チェックLabel.Location = New System.Drawing.Point(756, 785)
        Me.設備１６チェックLabel.Name = "設備１６チェックLabel"
        Me.設備１６チェックLabel.TabIndex = 775
        Me.設備１６チェックLabel.Text = "設備１６チェック"
        '
        '設備１５チェックLabel
        '
        Me.設備１５チェックLabel.AutoSize = True
        Me.設備１５チェックLabel.Location = New System.Drawing.Point(606, 785)
        Me.設備１５チェックLabel.Name = "設備１５チェックLabel"
        Me.設備１５チェックLabel.TabIndex = 776
        Me.設備１５チェックLabel.Text = "設備１５チェック"
        '
        '設備１４チェックLabel
        '
        Me.設備１４チェックLabel.AutoSize = True
        Me.設備１４チェックLabel.Location = New System.Drawing.Point(456, 785)
        Me.設備１４チェックLabel.Name = "設備１４チェックLabel"
        Me.設備１４チェックLabel.TabIndex = 777
        Me.設備１４チェックLabel.Text = "設備１４チェック"
        '
        '設備１３チェックLabel
        '
        Me.設備１３チェックLabel.AutoSize = True
        Me.設備１３チェックLabel.Location = New System.Drawing.Point(306, 785)
        Me.設備１３チェックLabel.Name = "設備１３チェックLabel"
        Me.設備１３チェックLabel.TabIndex = 778
        Me.設備１３チェックLabel.Text = "設備１３チェック"
        '
        '設備１２チェックLabel
        '
        Me.設備１２チェックLabel.AutoSize = True
        Me.設備１２チェックLabel.Location = New System.Drawing.Point(156, 785)
        Me.設備１２チェックLabel.Name = "設備１２チェックLabel"
        Me.設備１２チェックLabel.TabIndex = 779
        Me.設備１２チェックLabel.Text = "設備１２チェック"
        '
        '設備１１チェックLabel
        '
        Me.設備１１チェックLabel.AutoSize = True
        Me.設備１１チェックLabel.Location = New System.Drawing.Point(6, 785)
        Me.設備１１チェックLabel.Name = "設備１１チェックLabel"
        Me.設備１１チェックLabel.TabIndex = 780
        Me.設備１１チェックLabel.Text = "設備１１チェック"
        '
        '設備１０チェックLabel
        '
        Me.設備１０チェックLabel.AutoSize = True
        Me.設備１０チェックLabel.Location = New System.Drawing.Point(1056, 757)
        Me.設備１０チェックLabel.Name = "設備１０チェックLabel"
        Me.設備１０チェックLabel.TabIndex = 781
        Me.設備１０チェックLabel.Text = "設備１０チェック"
        '
        '設備９チェックLabel
        '
        Me.設備９チェックLabel.AutoSize = True
        Me.設備９チェックLabel.Location = New System.Drawing.Point(906, 757)
        Me.設備９チェックLabel.Name = "設備９チェックLabel"
        Me.設備９チェックLabel.TabIndex = 782
        Me.設備９チェックLabel.Text = "設備９チェック"
        '
        '設備８チェックLabel
        '
        Me.設備８チェックLabel.AutoSize = True
        Me.設備８チェックLabel.Location = New System.Drawing.Point(756, 757)
        Me.設備８チェックLabel.Name = "設備８チェックLabel"
        Me.設備８チェックLabel.TabIndex = 783
        Me.設備８チェックLabel.Text = "設備８チェック"
        '
        '設備７チェックLabel
        '
        Me.設備７チェックLabel.AutoSize = True
        Me.設備７チェックLabel.Location = New System.Drawing.Point(606, 757)
        Me.設備７チェックLabel.Name = "設備７チェックLabel"
        Me.設備７チェックLabel.TabIndex = 784
        Me.設備７チェックLabel.Text = "設備７チェック"
        '
        '設備６チェックLabel
        '
        Me.設備６チェックLabel.AutoSize = True
        Me.設備６チェックLabel.Location = New System.Drawing.Point(456, 757)
        Me.設備６チェックLabel.Name = "設備６チェックLabel"
        Me.設備６チェックLabel.TabIndex = 785
        Me.設備６チェックLabel.Text = "設備６チェック"
        '
        '設備５チェックLabel
        '
        Me.設備５チェックLabel.AutoSize = True
        Me.設備５チェックLabel.Location = New System.Drawing.Point(306, 757)
        Me.設備５チェックLabel.Name = "設備５チェックLabel"
        Me.設備５チェックLabel.TabIndex = 786
        Me.設備５チェックLabel.Text = "設備５チェック"
        '
        '設備４チェックLabel
        '
        Me.設備４チェックLabel.AutoSize = True
        Me.設備４チェックLabel.Location = New System.Drawing.Point(156, 757)
        Me.設備４チェックLabel.Name = "設備４チェックLabel"
        Me.設備４チェックLabel.TabIndex = 787
        Me.設備４チェックLabel.Text = "設備４チェック"
        '
        '設備３チェックLabel
        '
        Me.設備３チェックLabel.AutoSize = True
        Me.設備３チェックLabel.Location = New System.Drawing.Point(6, 757)
        Me.設備３チェックLabel.Name = "設備３チェックLabel"
        Me.設備３チェックLabel.TabIndex = 788
        Me.設備３チェックLabel.Text = "設備３チェック"
        '
        '設備２チェックLabel
        '
        Me.設備２チェックLabel.AutoSize = True
        Me.設備２チェックLabel.Location = New System.Drawing.Point(980, 711)
        Me.設備２チェックLabel.Name = "設備２チェックLabel"
        Me.設備２チェックLabel.TabIndex = 789
        Me.設備２チェックLabel.Text = "設備２チェック"
        '
        '設備１チェックLabel
        '
        Me.設備１チェックLabel.AutoSize = True
        Me.設備１チェックLabel.Location = New System.Drawing.Point(830, 711)
        Me.設備１チェックLabel.Name = "設備１チェックLabel"
        Me.設備１チェックLabel.TabIndex = 790
        Me.設備１チェックLabel.Text = "設備１チェック"
        '
        'Equipment1CheckBox
        '
        Me.Equipment1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment1CheckBox.AutoSize = True
        Me.Equipment1CheckBox.Location = New System.Drawing.Point(954, 708)
        Me.Equipment1CheckBox.Name = "Equipment1CheckBox"
        Me.Equipment1CheckBox.TabIndex = 791
        Me.Equipment1CheckBox.Text = ""
        Me.Equipment1CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment2CheckBox
        '
        Me.Equipment2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment2CheckBox.AutoSize = True
        Me.Equipment2CheckBox.Location = New System.Drawing.Point(1104, 708)
        Me.Equipment2CheckBox.Name = "Equipment2CheckBox"
        Me.Equipment2CheckBox.TabIndex = 792
        Me.Equipment2CheckBox.Text = ""
        Me.Equipment2CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment3CheckBox
        '
        Me.Equipment3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備３チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment3CheckBox.AutoSize = True
        Me.Equipment3CheckBox.Location = New System.Drawing.Point(130, 754)
        Me.Equipment3CheckBox.Name = "Equipment3CheckBox"
        Me.Equipment3CheckBox.TabIndex = 793
        Me.Equipment3CheckBox.Text = ""
        Me.Equipment3CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment4CheckBox
        '
        Me.Equipment4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備４チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment4CheckBox.AutoSize = True
        Me.Equipment4CheckBox.Location = New System.Drawing.Point(280, 754)
        Me.Equipment4CheckBox.Name = "Equipment4CheckBox"
        Me.Equipment4CheckBox.TabIndex = 794
        Me.Equipment4CheckBox.Text = ""
        Me.Equipment4CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment5CheckBox
        '
        Me.Equipment5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備５チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment5CheckBox.AutoSize = True
        Me.Equipment5CheckBox.Location = New System.Drawing.Point(430, 754)
        Me.Equipment5CheckBox.Name = "Equipment5CheckBox"
        Me.Equipment5CheckBox.TabIndex = 795
        Me.Equipment5CheckBox.Text = ""
        Me.Equipment5CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment6CheckBox
        '
        Me.Equipment6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備６チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment6CheckBox.AutoSize = True
        Me.Equipment6CheckBox.Location = New System.Drawing.Point(580, 754)
        Me.Equipment6CheckBox.Name = "Equipment6CheckBox"
        Me.Equipment6CheckBox.TabIndex = 796
        Me.Equipment6CheckBox.Text = ""
        Me.Equipment6CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment7CheckBox
        '
        Me.Equipment7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備７チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment7CheckBox.AutoSize = True
        Me.Equipment7CheckBox.Location = New System.Drawing.Point(730, 754)
        Me.Equipment7CheckBox.Name = "Equipment7CheckBox"
        Me.Equipment7CheckBox.TabIndex = 797
        Me.Equipment7CheckBox.Text = ""
        Me.Equipment7CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment8CheckBox
        '
        Me.Equipment8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備８チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment8CheckBox.AutoSize = True
        Me.Equipment8CheckBox.Location = New System.Drawing.Point(880, 754)
        Me.Equipment8CheckBox.Name = "Equipment8CheckBox"
        Me.Equipment8CheckBox.TabIndex = 798
        Me.Equipment8CheckBox.Text = ""
        Me.Equipment8CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment9CheckBox
        '
        Me.Equipment9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備９チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment9CheckBox.AutoSize = True
        Me.Equipment9CheckBox.Location = New System.Drawing.Point(1030, 754)
        Me.Equipment9CheckBox.Name = "Equipment9CheckBox"
        Me.Equipment9CheckBox.TabIndex = 799
        Me.Equipment9CheckBox.Text = ""
        Me.Equipment9CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment10CheckBox
        '
        Me.Equipment10CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１０チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment10CheckBox.AutoSize = True
        Me.Equipment10CheckBox.Location = New System.Drawing.Point(1180, 754)
        Me.Equipment10CheckBox.Name = "Equipment10CheckBox"
        Me.Equipment10CheckBox.TabIndex = 800
        Me.Equipment10CheckBox.Text = ""
        Me.Equipment10CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment11CheckBox
        '
        Me.Equipment11CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１１チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment11CheckBox.AutoSize = True
        Me.Equipment11CheckBox.Location = New System.Drawing.Point(130, 782)
        Me.Equipment11CheckBox.Name = "Equipment11CheckBox"
        Me.Equipment11CheckBox.TabIndex = 801
        Me.Equipment11CheckBox.Text = ""
        Me.Equipment11CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment12CheckBox
        '
        Me.Equipment12CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１２チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment12CheckBox.AutoSize = True
        Me.Equipment12CheckBox.Location = New System.Drawing.Point(280, 782)
        Me.Equipment12CheckBox.Name = "Equipment12CheckBox"
        Me.Equipment12CheckBox.TabIndex = 802
        Me.Equipment12CheckBox.Text = ""
        Me.Equipment12CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment13CheckBox
        '
        Me.Equipment13CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１３チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment13CheckBox.AutoSize = True
        Me.Equipment13CheckBox.Location = New System.Drawing.Point(430, 782)
        Me.Equipment13CheckBox.Name = "Equipment13CheckBox"
        Me.Equipment13CheckBox.TabIndex = 803
        Me.Equipment13CheckBox.Text = ""
        Me.Equipment13CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment14CheckBox
        '
        Me.Equipment14CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１４チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment14CheckBox.AutoSize = True
        Me.Equipment14CheckBox.Location = New System.Drawing.Point(580, 782)
        Me.Equipment14CheckBox.Name = "Equipment14CheckBox"
        Me.Equipment14CheckBox.TabIndex = 804
        Me.Equipment14CheckBox.Text = ""
        Me.Equipment14CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment15CheckBox
        '
        Me.Equipment15CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１５チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment15CheckBox.AutoSize = True
        Me.Equipment15CheckBox.Location = New System.Drawing.Point(730, 782)
        Me.Equipment15CheckBox.Name = "Equipment15CheckBox"
        Me.Equipment15CheckBox.TabIndex = 805
        Me.Equipment15CheckBox.Text = ""
        Me.Equipment15CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment16CheckBox
        '
        Me.Equipment16CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１６チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment16CheckBox.AutoSize = True
        Me.Equipment16CheckBox.Location = New System.Drawing.Point(880, 782)
        Me.Equipment16CheckBox.Name = "Equipment16CheckBox"
        Me.Equipment16CheckBox.TabIndex = 806
        Me.Equipment16CheckBox.Text = ""
        Me.Equipment16CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment17CheckBox
        '
        Me.Equipment17CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１７チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment17CheckBox.AutoSize = True
        Me.Equipment17CheckBox.Location = New System.Drawing.Point(1030, 782)
        Me.Equipment17CheckBox.Name = "Equipment17CheckBox"
        Me.Equipment17CheckBox.TabIndex = 807
        Me.Equipment17CheckBox.Text = ""
        Me.Equipment17CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment18CheckBox
        '
        Me.Equipment18CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１８チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment18CheckBox.AutoSize = True
        Me.Equipment18CheckBox.Location = New System.Drawing.Point(1180, 782)
        Me.Equipment18CheckBox.Name = "Equipment18CheckBox"
        Me.Equipment18CheckBox.TabIndex = 808
        Me.Equipment18CheckBox.Text = ""
        Me.Equipment18CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment19CheckBox
        '
        Me.Equipment19CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備１９チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment19CheckBox.AutoSize = True
        Me.Equipment19CheckBox.Location = New System.Drawing.Point(130, 810)
        Me.Equipment19CheckBox.Name = "Equipment19CheckBox"
        Me.Equipment19CheckBox.TabIndex = 809
        Me.Equipment19CheckBox.Text = ""
        Me.Equipment19CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment20CheckBox
        '
        Me.Equipment20CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２０チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment20CheckBox.AutoSize = True
        Me.Equipment20CheckBox.Location = New System.Drawing.Point(280, 810)
        Me.Equipment20CheckBox.Name = "Equipment20CheckBox"
        Me.Equipment20CheckBox.TabIndex = 810
        Me.Equipment20CheckBox.Text = ""
        Me.Equipment20CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment21CheckBox
        '
        Me.Equipment21CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２１チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment21CheckBox.AutoSize = True
        Me.Equipment21CheckBox.Location = New System.Drawing.Point(430, 810)
        Me.Equipment21CheckBox.Name = "Equipment21CheckBox"
        Me.Equipment21CheckBox.TabIndex = 811
        Me.Equipment21CheckBox.Text = ""
        Me.Equipment21CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment22CheckBox
        '
        Me.Equipment22CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２２チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment22CheckBox.AutoSize = True
        Me.Equipment22CheckBox.Location = New System.Drawing.Point(580, 810)
        Me.Equipment22CheckBox.Name = "Equipment22CheckBox"
        Me.Equipment22CheckBox.TabIndex = 812
        Me.Equipment22CheckBox.Text = ""
        Me.Equipment22CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment23CheckBox
        '
        Me.Equipment23CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２３チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment23CheckBox.AutoSize = True
        Me.Equipment23CheckBox.Location = New System.Drawing.Point(730, 810)
        Me.Equipment23CheckBox.Name = "Equipment23CheckBox"
        Me.Equipment23CheckBox.TabIndex = 813
        Me.Equipment23CheckBox.Text = ""
        Me.Equipment23CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment24CheckBox
        '
        Me.Equipment24CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２４チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment24CheckBox.AutoSize = True
        Me.Equipment24CheckBox.Location = New System.Drawing.Point(880, 810)
        Me.Equipment24CheckBox.Name = "Equipment24CheckBox"
        Me.Equipment24CheckBox.TabIndex = 814
        Me.Equipment24CheckBox.Text = ""
        Me.Equipment24CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment25CheckBox
        '
        Me.Equipment25CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２５チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment25CheckBox.AutoSize = True
        Me.Equipment25CheckBox.Location = New System.Drawing.Point(1030, 810)
        Me.Equipment25CheckBox.Name = "Equipment25CheckBox"
        Me.Equipment25CheckBox.TabIndex = 815
        Me.Equipment25CheckBox.Text = ""
        Me.Equipment25CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment26CheckBox
        '
        Me.Equipment26CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２６チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment26CheckBox.AutoSize = True
        Me.Equipment26CheckBox.Location = New System.Drawing.Point(1180, 810)
        Me.Equipment26CheckBox.Name = "Equipment26CheckBox"
        Me.Equipment26CheckBox.TabIndex = 816
        Me.Equipment26CheckBox.Text = ""
        Me.Equipment26CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment27CheckBox
        '
        Me.Equipment27CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２７チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment27CheckBox.AutoSize = True
        Me.Equipment27CheckBox.Location = New System.Drawing.Point(130, 838)
        Me.Equipment27CheckBox.Name = "Equipment27CheckBox"
        Me.Equipment27CheckBox.TabIndex = 817
        Me.Equipment27CheckBox.Text = ""
        Me.Equipment27CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment28CheckBox
        '
        Me.Equipment28CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２８チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment28CheckBox.AutoSize = True
        Me.Equipment28CheckBox.Location = New System.Drawing.Point(280, 838)
        Me.Equipment28CheckBox.Name = "Equipment28CheckBox"
        Me.Equipment28CheckBox.TabIndex = 818
        Me.Equipment28CheckBox.Text = ""
        Me.Equipment28CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment29CheckBox
        '
        Me.Equipment29CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備２９チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment29CheckBox.AutoSize = True
        Me.Equipment29CheckBox.Location = New System.Drawing.Point(430, 838)
        Me.Equipment29CheckBox.Name = "Equipment29CheckBox"
        Me.Equipment29CheckBox.TabIndex = 819
        Me.Equipment29CheckBox.Text = ""
        Me.Equipment29CheckBox.UseVisualStyleBackColor = True
        '
        'Equipment30CheckBox
        '
        Me.Equipment30CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.T物件情報BindingSource, "設備３０チェック", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, False))
        Me.Equipment30CheckBox.AutoSize = True
        Me.Equipment30CheckBox.Location = New System.Drawing.Point(580, 838)
        Me.Equipment30CheckBox.Name = "Equipment30CheckBox"
        Me.Equipment30CheckBox.TabIndex = 820
        Me.Equipment30CheckBox.Text = ""
        Me.Equipment30CheckBox.UseVisualStyleBackColor = True
        '
        'タブインデックス
        '
        Me.タブインデックス.Controls.Add(Me.物件)
        Me.タブインデックス.Controls.Add(Me.写真)
        Me.タブインデックス.Controls.Add(Me.見取図)
        Me.タブインデックス.Controls.Add(Me.路線図)
        Me.タブインデックス.Controls.Add(Me.契約書重説その1)
        Me.タブインデックス.Controls.Add(Me.契約書重説その2)
        Me.タブインデックス.Controls.Add(Me.契約書重説その3)
        Me.タブインデックス.Controls.Add(Me.契約書重説その4)
        Me.タブインデックス.Controls.Add(Me.免許証)
        Me.タブインデックス.Controls.Add(Me.物件台帳)
        Me.タブインデックス.Controls.Add(Me.損害保険)
        Me.タブインデックス.Controls.Add(Me.更新履歴)
        Me.タブインデックス.Controls.Add(Me.修理履歴)
        Me.タブインデックス.Controls.Add(Me.入金履歴)
        Me.タブインデックス.Controls.Add(Me.支払履歴)
        Me.タブインデックス.Controls.Add(Me.鉄道)
        Me.タブインデックス.Controls.Add(Me.都道府県)
        Me.タブインデックス.Location = New System.Drawing.Point(6, 138)
        Me.タブインデックス.Name = "タブインデックス"
        Me.タブインデックス.SelectedIndex = 0
        Me.タブインデックス.Size = New System.Drawing.Size(1252, 802)
        Me.タブインデックス.TabIndex = 821
        '
        'キャプションLabel
        '
        Me.キャプションLabel.AutoSize = True
        Me.キャプションLabel.Location = New System.Drawing.Point(6, 30)
        Me.キャプションLabel.Name = "キャプションLabel"
        Me.キャプションLabel.TabIndex = 822
        Me.キャプションLabel.Text = ""
        '
        '本日日付TextBox
        '
        Me.本日日付TextBox.Location = New System.Drawing.Point(252, 30)
        Me.本日日付TextBox.Name = "本日日付TextBox"
        Me.本日日付TextBox.Size = New System.Drawing.Size(170, 22)
        Me.本日日付TextBox.TabIndex = 823
        '
        '入居有無ComboBox
        '
        Me.入居有無ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T物件情報BindingSource, "入居有無", True))
        Me.入居有無ComboBox.FormattingEnabled = True
        Me.入居有無ComboBox.Location = New System.Drawing.Point(730, 838)
        Me.入居有無ComboBox.Name = "入居有無ComboBox"
        Me.入居有無ComboBox.Size = New System.Drawing.Size(170, 23)
        Me.入居有無ComboBox.TabIndex = 824
        '
        '前へButton
        '
        Me.前へButton.Location = New System.Drawing.Point(218, 64)
        Me.前へButton.Name = "前へButton"
        Me.前へButton.Size = New System.Drawing.Size(100, 28)
        Me.前へButton.TabIndex = 825
        Me.前へButton.Text = "前へ"
        Me.前へButton.UseVisualStyleBackColor = True
        '
        '次へButton
        '
        Me.次へButton.Location = New System.Drawing.Point(324, 64)
        Me.次へButton.Name = "次へButton"
        Me.次へButton.Size = New System.Drawing.Size(100, 28)
        Me.次へButton.TabIndex = 826
        Me.次へButton.Text = "次へ"
        Me.次へButton.UseVisualStyleBackColor = True
        '
        '最後へButton
        '
        Me.最後へButton.Location = New System.Drawing.Point(430, 64)
        Me.最後へButton.Name = "最後へButton"
        Me.最後へButton.Size = New System.Drawing.Size(100, 28)
        Me.最後へButton.TabIndex = 827
        Me.最後へButton.Text = "最後へ"
        Me.最後へButton.UseVisualStyleBackColor = True
        '
        'クリアButton
        '
        Me.クリアButton.Location = New System.Drawing.Point(536, 64)
        Me.クリアButton.Name = "クリアButton"
        Me.クリアButton.Size = New System.Drawing.Size(100, 28)
        Me.クリアButton.TabIndex = 828
        Me.クリアButton.Text = "クリア"
        Me.クリアButton.UseVisualStyleBackColor = True
        '
        '物件情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 946)
        Me.Controls.Add(Me.タブインデックス)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.キャプションLabel)
        Me.Controls.Add(Me.本日日付TextBox)
        Me.Controls.Add(Me.物件コードComboBox2)
        Me.Controls.Add(Me.物件コードTextBox2)
        Me.Controls.Add(Me.新規登録Button)
        Me.Controls.Add(Me.変更Button)
        Me.Controls.Add(Me.検索Button)
        Me.Controls.Add(Me.検索Button2)
        Me.Controls.Add(Me.削除Button)
        Me.Controls.Add(Me.最初へButton)
        Me.Controls.Add(Me.前へButton)
        Me.Controls.Add(Me.次へButton)
        Me.Controls.Add(Me.最後へButton)
        Me.Controls.Add(Me.クリアButton)
        Me.Controls.Add(Me.戻るButton)
        Me.Controls.Add(Me.一覧表Button)
        Me.Controls.Add(Me.印刷Button)
        Me.Controls.Add(Me.物件転記Button)
        Me.Controls.Add(Me.物件台帳Button)
        Me.Controls.Add(Me.貸主Button)
        Me.Controls.Add(Me.借主Button)
        Me.Controls.Add(Me.入居者Button)
        Me.Controls.Add(Me.保証人Button)
        Me.Controls.Add(Me.担当者Button)
        Me.Controls.Add(Me.コンボ登録Button)
        Me.Controls.Add(Me.コンボ登録Button2)
        Me.Name = "物件情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "物件情報"
        CType(Me.Q都道府県コンボボックスその２BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q借主コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q駅名抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T貸主BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q修理抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q管理抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q損害保険抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tその他コンボBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件賃料共益費駐車場代金合計抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ持参振込別BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ取引銀行BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ保険者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ管理の委託先BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ取引銀行BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ管理の委託先BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ入居時費用１BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ入居時費用２BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ入居時費用３BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ入居時費用４BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ退去時費用１BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ退去時費用２BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ退去時費用３BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ退去時費用４BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Qコンボ共同仲介者BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件２の１BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T物件台帳BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件台帳抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.__街の不動産屋さん_SQLDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件グループコンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件グループコンボボックス２BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件グループコンボボックス２BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T会社情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支払抽出物件BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q更新管理抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q更新管理抽出BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支払抽出物件BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件台帳抽出BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q鉄道コンボボックスDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.駅名抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.市区町村抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q都道府県コンボボックスその２DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q更新管理抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件台帳抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q修理抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q修理抽出BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q損害保険抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q損害保険抽出BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件賃料共益費駐車場代金合計抽出DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q支払抽出物件DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q物件賃料共益費駐車場代金合計抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q管理抽出BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q管理抽出DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T物件情報BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q鉄道コンボボックスBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Q市区町村抽出BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.タブインデックス.ResumeLayout(False)
        Me.タブインデックス.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.物件.ResumeLayout(False)
        Me.物件.PerformLayout()
        Me.写真.ResumeLayout(False)
        Me.写真.PerformLayout()
        Me.見取図.ResumeLayout(False)
        Me.見取図.PerformLayout()
        Me.路線図.ResumeLayout(False)
        Me.路線図.PerformLayout()
        Me.火災保険GroupBox.ResumeLayout(False)
        Me.火災保険GroupBox.PerformLayout()
        Me.管理業者GroupBox.ResumeLayout(False)
        Me.管理業者GroupBox.PerformLayout()
        Me.賃料GroupBox.ResumeLayout(False)
        Me.賃料GroupBox.PerformLayout()
        Me.費用GroupBox.ResumeLayout(False)
        Me.費用GroupBox.PerformLayout()
        Me.契約書重説その1.ResumeLayout(False)
        Me.契約書重説その1.PerformLayout()
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.ResumeLayout(False)
        Me.区分所有建物以外の場合における賃貸借部分の制限に関する規約等GroupBox.PerformLayout()
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.ResumeLayout(False)
        Me.飲区分所有建物の場合における専有部分の制限に関する規約等GroupBox.PerformLayout()
        Me.法令に基づく制限の概要GroupBox.ResumeLayout(False)
        Me.法令に基づく制限の概要GroupBox.PerformLayout()
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.ResumeLayout(False)
        Me.飲用水電気ガスの供給施設の整備状況GroupBox1.PerformLayout()
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.ResumeLayout(False)
        Me.建物建築の工事完了時における形状構造等未完成物件のときGroupBox.PerformLayout()
        Me.契約書重説その2.ResumeLayout(False)
        Me.契約書重説その2.PerformLayout()
        Me.契約書重説その3.ResumeLayout(False)
        Me.契約書重説その3.PerformLayout()
        Me.共同仲介者GroupBox.ResumeLayout(False)
        Me.共同仲介者GroupBox.PerformLayout()
        Me.契約書重説その4.ResumeLayout(False)
        Me.契約書重説その4.PerformLayout()
        Me.管理抽出ToolStrip.ResumeLayout(False)
        Me.管理抽出ToolStrip.PerformLayout()
        Me.Q管理抽出BindingNavigator.ResumeLayout(False)
        Me.Q管理抽出BindingNavigator.PerformLayout()
        Me.入金履歴.ResumeLayout(False)
        Me.入金履歴.PerformLayout()
        Me.支払履歴.ResumeLayout(False)
        Me.支払履歴.PerformLayout()
        Me.損害保険ToolStrip.ResumeLayout(False)
        Me.損害保険ToolStrip.PerformLayout()
        Me.Q損害保険抽出BindingNavigator.ResumeLayout(False)
        Me.Q損害保険抽出BindingNavigator.PerformLayout()
        Me.損害保険.ResumeLayout(False)
        Me.損害保険.PerformLayout()
        Me.修理抽出ToolStrip.ResumeLayout(False)
        Me.修理抽出ToolStrip.PerformLayout()
        Me.Q修理抽出BindingNavigator.ResumeLayout(False)
        Me.Q修理抽出BindingNavigator.PerformLayout()
        Me.修理履歴.ResumeLayout(False)
        Me.修理履歴.PerformLayout()
        Me.物件台帳.ResumeLayout(False)
        Me.物件台帳.PerformLayout()
        Me.更新履歴.ResumeLayout(False)
        Me.更新履歴.PerformLayout()
        Me.免許証.ResumeLayout(False)
        Me.免許証.PerformLayout()
        Me.都道府県抽出ToolStrip.ResumeLayout(False)
        Me.都道府県抽出ToolStrip.PerformLayout()
        Me.市区町村抽出ToolStrip.ResumeLayout(False)
        Me.市区町村抽出ToolStrip.PerformLayout()
        Me.都道府県.ResumeLayout(False)
        Me.都道府県.PerformLayout()
        Me.鉄道抽出ToolStrip.ResumeLayout(False)
        Me.鉄道抽出ToolStrip.PerformLayout()
        Me.駅抽出ToolStrip.ResumeLayout(False)
        Me.駅抽出ToolStrip.PerformLayout()
        Me.鉄道.ResumeLayout(False)
        Me.鉄道.PerformLayout()
        Me.FillToolStrip.ResumeLayout(False)
        Me.FillToolStrip.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.物件抽出ToolStrip.ResumeLayout(False)
        Me.物件抽出ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
