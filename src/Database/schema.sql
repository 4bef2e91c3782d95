-- Database 「街の不動産屋さん」SQL: tables, views and stored procedures of the program (SQL Server, T-SQL).
-- Run this script in the program's database; each batch ends with GO.

CREATE TABLE dbo.[T会社情報] (
    [会社名] nvarchar(50) NOT NULL,
    [郵便番号] nvarchar(8) NULL,
    [住所１] nvarchar(50) NULL,
    [住所２] nvarchar(50) NULL,
    [代表者氏名] nvarchar(50) NULL,
    [電話番号] nvarchar(12) NULL,
    [ＦＡＸ] nvarchar(12) NULL,
    [Ｅ－Ｍａｉｌ] nvarchar(50) NULL,
    [会社ロゴ] varbinary(max) NULL,
    [都道府県] nvarchar(50) NULL,
    [管轄] nvarchar(50) NULL,
    [登録番号] nvarchar(50) NULL,
    [更新回数] nvarchar(50) NULL,
    [登録年月日] datetime NULL,
    [有効期限年月日] datetime NULL,
    [主たる事務所の所在地] nvarchar(255) NULL,
    [銀行名] nvarchar(50) NULL,
    [銀行支店名] nvarchar(50) NULL,
    [口座種別] nvarchar(50) NULL,
    [口座番号] nvarchar(10) NULL,
    [口座名義] nvarchar(50) NULL,
    [口座名義フリガナ] nvarchar(50) NULL,
    [メール署名] nvarchar(255) NULL,
    [画像フォルダパス] nvarchar(255) NULL,
    [画像フォルダパス２] nvarchar(255) NULL,
    [画像フォルダパス３] nvarchar(255) NULL,
    [画像フォルダパス４] nvarchar(255) NULL,
    [ＰＤＦフォルダパス] nvarchar(255) NULL,
    [宅地建物取引業保証協会の名称及び所在地] nvarchar(255) NULL,
    [所属地方本部の名前及び所在地] nvarchar(255) NULL,
    [弁済業務保証金の供託所及び所在地] nvarchar(255) NULL,
    [ブラウザコード] nvarchar(max) NULL,
    [接続文字列] nvarchar(max) NULL,
    [全面表示] bit NULL,
    [プロダクトキー] nvarchar(50) NULL,
    [SSMSパス] nvarchar(255) NULL,
    CONSTRAINT [PK_T会社情報] PRIMARY KEY ([会社名])
)
GO

INSERT INTO dbo.[T会社情報] ([会社名], [登録年月日], [有効期限年月日], [全面表示]) VALUES (N'', GETDATE(), GETDATE(), 0)
GO

CREATE TABLE dbo.[T物件情報] (
    [物件コード] nvarchar(5) NOT NULL,
    [種類] nvarchar(5) NULL,
    [物件名称] nvarchar(255) NULL,
    [物件名称フリガナ] nvarchar(255) NULL,
    [指定場所] nvarchar(50) NULL,
    [グループコード] nvarchar(3) NULL,
    [グループ名] nvarchar(255) NULL,
    [貸主コード] nvarchar(5) NULL,
    [借主コード] nvarchar(5) NULL,
    [担当者コード] nvarchar(4) NULL,
    [郵便番号] nvarchar(8) NULL,
    [都道府県コード] nvarchar(2) NULL,
    [市区町村コード] nvarchar(6) NULL,
    [丁目] nvarchar(50) NULL,
    [番地] nvarchar(50) NULL,
    [間取りコード] nvarchar(2) NULL,
    [構造コード] nvarchar(2) NULL,
    [占有面積] float NULL,
    [方角] nvarchar(50) NULL,
    [建築年] datetime NULL,
    [階建て] smallint NULL,
    [階] nvarchar(50) NULL,
    [住居種類] nvarchar(50) NULL,
    [集合種類] nvarchar(50) NULL,
    [摘要] nvarchar(max) NULL,
    [未定既定] bit NULL,
    [鉄道コード] nvarchar(4) NULL,
    [駅コード] nvarchar(4) NULL,
    [バス所要時間] nvarchar(50) NULL,
    [徒歩所要時間] nvarchar(50) NULL,
    [賃料] int NULL,
    [共益費の有無] bit NULL,
    [共益費の金額] int NULL,
    [礼金の有無] bit NULL,
    [礼金の月数] int NULL,
    [礼金の金額] int NULL,
    [敷金の有無] bit NULL,
    [敷金の月数] int NULL,
    [敷金の金額] int NULL,
    [更新料の有無] bit NULL,
    [更新料の月数] int NULL,
    [更新料の金額] int NULL,
    [その他の有無] bit NULL,
    [その他の金額] int NULL,
    [その他項目] nvarchar(50) NULL,
    [駐車場の有無] bit NULL,
    [駐車場の金額] int NULL,
    [入居有無] nvarchar(2) NULL,
    [即時入居] bit NULL,
    [入居可能年月日] datetime NULL,
    [法人個人] nvarchar(50) NULL,
    [業者管理の有無] bit NULL,
    [駐車場床状態] nvarchar(255) NULL,
    [駐車場屋根の有無] nvarchar(255) NULL,
    [車種] nvarchar(50) NULL,
    [車両ナンバー] nvarchar(50) NULL,
    [入居者コード] nvarchar(5) NULL,
    [保証人コード] nvarchar(5) NULL,
    [設備１チェック] bit NULL,
    [設備２チェック] bit NULL,
    [設備３チェック] bit NULL,
    [設備４チェック] bit NULL,
    [設備５チェック] bit NULL,
    [設備６チェック] bit NULL,
    [設備７チェック] bit NULL,
    [設備８チェック] bit NULL,
    [設備９チェック] bit NULL,
    [設備１０チェック] bit NULL,
    [設備１１チェック] bit NULL,
    [設備１２チェック] bit NULL,
    [設備１３チェック] bit NULL,
    [設備１４チェック] bit NULL,
    [設備１５チェック] bit NULL,
    [設備１６チェック] bit NULL,
    [設備１７チェック] bit NULL,
    [設備１８チェック] bit NULL,
    [設備１９チェック] bit NULL,
    [設備２０チェック] bit NULL,
    [設備２１チェック] bit NULL,
    [設備２２チェック] bit NULL,
    [設備２３チェック] bit NULL,
    [設備２４チェック] bit NULL,
    [設備２５チェック] bit NULL,
    [設備２６チェック] bit NULL,
    [設備２７チェック] bit NULL,
    [設備２８チェック] bit NULL,
    [設備２９チェック] bit NULL,
    [設備３０チェック] bit NULL,
    [画像パス１] nvarchar(255) NULL,
    [画像パス２] nvarchar(255) NULL,
    [画像パス３] nvarchar(255) NULL,
    [画像パス４] nvarchar(255) NULL,
    [画像パス５] nvarchar(255) NULL,
    [画像パス６] nvarchar(255) NULL,
    [画像パス７] nvarchar(255) NULL,
    [画像パス８] nvarchar(255) NULL,
    [画像パス９] nvarchar(255) NULL,
    [画像パス１０] nvarchar(255) NULL,
    [画像パス１１] nvarchar(255) NULL,
    [画像パス１２] nvarchar(255) NULL,
    [住居表示上の所在地] nvarchar(255) NULL,
    [号室] nvarchar(50) NULL,
    [登記簿上の所在地] nvarchar(255) NULL,
    [登記簿上の所有者氏名] nvarchar(50) NULL,
    [貸主との関係] nvarchar(50) NULL,
    [登記簿上の所有者住所] nvarchar(255) NULL,
    [宅地建物取引業保証協会の名称及び所在地] nvarchar(255) NULL,
    [所属地方本部の名前及び所在地] nvarchar(255) NULL,
    [弁済業務保証金の供託所及び所在地] nvarchar(255) NULL,
    [自] datetime NULL,
    [至] datetime NULL,
    [入居年月日] datetime NULL,
    [更新年月日] datetime NULL,
    [退去年月日] datetime NULL,
    [契約内容] nvarchar(50) NULL,
    [特約事項] nvarchar(max) NULL,
    [入居時費用１] nvarchar(50) NULL,
    [入居時費用２] nvarchar(50) NULL,
    [入居時費用３] nvarchar(50) NULL,
    [入居時費用４] nvarchar(50) NULL,
    [入居時費用１金額] int NULL,
    [入居時費用２金額] int NULL,
    [入居時費用３金額] int NULL,
    [入居時費用４金額] int NULL,
    [退去時費用１] nvarchar(50) NULL,
    [退去時費用２] nvarchar(50) NULL,
    [退去時費用３] nvarchar(50) NULL,
    [退去時費用４] nvarchar(50) NULL,
    [退去時費用１金額] int NULL,
    [退去時費用２金額] int NULL,
    [退去時費用３金額] int NULL,
    [退去時費用４金額] int NULL,
    [持参振込別] nvarchar(50) NULL,
    [支払日] nvarchar(2) NULL,
    [前当翌] nvarchar(50) NULL,
    [支払銀行名] nvarchar(50) NULL,
    [支払銀行支店名] nvarchar(50) NULL,
    [支払口座名義] nvarchar(50) NULL,
    [支払口座名義フリガナ] nvarchar(50) NULL,
    [支払口座種別] nvarchar(4) NULL,
    [支払口座番号] nvarchar(10) NULL,
    [通常の入金者] nvarchar(50) NULL,
    [持参先] nvarchar(50) NULL,
    [保険者] nvarchar(255) NULL,
    [火災保険の金額] int NULL,
    [管理の委託先] nvarchar(50) NULL,
    [管理の委託先郵便番号] nvarchar(8) NULL,
    [管理の委託先住所１] nvarchar(50) NULL,
    [管理の委託先住所２] nvarchar(50) NULL,
    [管理の委託先電話番号] nvarchar(12) NULL,
    [全国賃貸不動産管理業協会会員番号] nvarchar(50) NULL,
    [管理の委託先担当者氏名] nvarchar(50) NULL,
    [賃貸住宅管理業者登録番号] nvarchar(255) NULL,
    [賃貸不動産管理士賃貸不動産経営管理士] nvarchar(255) NULL,
    [所有権にかかる権利に関する事項甲区] nvarchar(16) NULL,
    [仮登記] bit NULL,
    [仮差押] bit NULL,
    [差押] bit NULL,
    [所有権以外の権利乙区] nvarchar(16) NULL,
    [抵当権] bit NULL,
    [根抵当権] bit NULL,
    [新住宅市街地開発法] bit NULL,
    [新都市基盤整備法] bit NULL,
    [流通業務市街地整備法] bit NULL,
    [農地法] bit NULL,
    [制限の概要] nvarchar(max) NULL,
    [飲用水] nvarchar(16) NULL,
    [電力会社] nvarchar(16) NULL,
    [ガス] nvarchar(32) NULL,
    [排水] nvarchar(16) NULL,
    [浄化槽] nvarchar(16) NULL,
    [飲用水整備予定] datetime NULL,
    [電気整備予定] datetime NULL,
    [ガス整備予定] datetime NULL,
    [排水整備予定] datetime NULL,
    [飲用水整備予定備考] nvarchar(255) NULL,
    [飲用水２] nvarchar(16) NULL,
    [電気整備予定備考] nvarchar(255) NULL,
    [ガス整備予定備考] nvarchar(255) NULL,
    [排水整備予定備考] nvarchar(255) NULL,
    [建物の形状および構造] nvarchar(255) NULL,
    [主要構造部内外装の仕上げ] nvarchar(255) NULL,
    [設備の設置および構造] nvarchar(255) NULL,
    [設備備考] nvarchar(255) NULL,
    [保全措置を講ずるかどうか] nvarchar(16) NULL,
    [保全措置を行う機関] nvarchar(255) NULL,
    [金銭貸借のあっせんの有無] nvarchar(16) NULL,
    [内容] nvarchar(255) NULL,
    [金銭の貸借が成立しないときの措置] nvarchar(255) NULL,
    [当該建物の存する区域] nvarchar(255) NULL,
    [アスベスト石綿使用調査の記録の有無] nvarchar(16) NULL,
    [アスベスト石綿使用調査の内容等] nvarchar(max) NULL,
    [耐震診断の有無] nvarchar(16) NULL,
    [耐震診断の内容等] nvarchar(max) NULL,
    [用途制限] nvarchar(255) NULL,
    [ペットの飼育] nvarchar(16) NULL,
    [ピアノ楽器等の演奏] nvarchar(16) NULL,
    [制限その他テキスト] nvarchar(32) NULL,
    [制限その他] nvarchar(16) NULL,
    [利用制限] nvarchar(255) NULL,
    [用途制限２] nvarchar(255) NULL,
    [ペットの飼育２] nvarchar(16) NULL,
    [ピアノ楽器等の演奏２] nvarchar(16) NULL,
    [制限その他２テキスト] nvarchar(32) NULL,
    [制限その他２] nvarchar(16) NULL,
    [利用制限２] nvarchar(255) NULL,
    [txtImageNote] nvarchar(255) NULL,
    [電気３] nvarchar(16) NULL,
    [アンペア] nvarchar(16) NULL,
    [電気メーター] nvarchar(16) NULL,
    [動力] nvarchar(16) NULL,
    [ガス３] nvarchar(16) NULL,
    [ガスメーター] nvarchar(16) NULL,
    [コンロ３] nvarchar(16) NULL,
    [ガスチェック] bit NULL,
    [電気チェック] bit NULL,
    [台所３] nvarchar(16) NULL,
    [流しチェック] bit NULL,
    [調理台チェック] bit NULL,
    [オープンチェック] bit NULL,
    [食器棚チェック] bit NULL,
    [換気扇チェック] bit NULL,
    [レンジフードチェック] bit NULL,
    [トイレ３] nvarchar(16) NULL,
    [トイレ３の２] nvarchar(16) NULL,
    [トイレ３の３] nvarchar(16) NULL,
    [トイレ３の４] nvarchar(16) NULL,
    [浴室３] nvarchar(16) NULL,
    [シャワー] nvarchar(16) NULL,
    [洗面所３] nvarchar(16) NULL,
    [洗面器チェック] bit NULL,
    [鏡チェック] bit NULL,
    [給湯３] nvarchar(16) NULL,
    [厨房チェック] bit NULL,
    [浴室チェック] bit NULL,
    [洗面チェック] bit NULL,
    [洗濯チェック] bit NULL,
    [その他給湯テキスト] nvarchar(32) NULL,
    [その他給湯チェック] bit NULL,
    [電気チェック２] bit NULL,
    [ガスチェック２] bit NULL,
    [冷暖房３] nvarchar(16) NULL,
    [配管スリーブ] nvarchar(16) NULL,
    [エアコン] nvarchar(2) NULL,
    [セントラルヒーティング] nvarchar(16) NULL,
    [照明３] nvarchar(16) NULL,
    [備付家具３] nvarchar(16) NULL,
    [下駄箱チェック] bit NULL,
    [クローゼットチェック] bit NULL,
    [冷蔵庫チェック] bit NULL,
    [その他備付家具テキスト] nvarchar(50) NULL,
    [その他備付家具チェック] bit NULL,
    [エレベータ３] nvarchar(16) NULL,
    [人乗り] nvarchar(2) NULL,
    [基] nvarchar(2) NULL,
    [電話設置３] nvarchar(16) NULL,
    [共聴設備３] nvarchar(16) NULL,
    [駐車場３] nvarchar(16) NULL,
    [駐車場利用] nvarchar(16) NULL,
    [駐車場月額] int NULL,
    [駐輪場３] nvarchar(16) NULL,
    [駐輪場利用] nvarchar(16) NULL,
    [駐輪場月額] int NULL,
    [設備その他１テキスト] nvarchar(16) NULL,
    [設備その他２テキスト] nvarchar(16) NULL,
    [設備その他３テキスト] nvarchar(16) NULL,
    [電気備考] nvarchar(255) NULL,
    [ガス備考] nvarchar(255) NULL,
    [コンロ備考] nvarchar(255) NULL,
    [台所備考] nvarchar(255) NULL,
    [トイレ備考] nvarchar(255) NULL,
    [浴室備考] nvarchar(255) NULL,
    [洗面所備考] nvarchar(255) NULL,
    [給湯備考] nvarchar(255) NULL,
    [冷暖房備考] nvarchar(255) NULL,
    [照明備考] nvarchar(255) NULL,
    [備付家具備考] nvarchar(255) NULL,
    [エレベータ備考] nvarchar(255) NULL,
    [電話設置備考] nvarchar(255) NULL,
    [共聴設備備考] nvarchar(255) NULL,
    [駐車場備考] nvarchar(255) NULL,
    [駐輪場備考] nvarchar(255) NULL,
    [設備その他１備考] nvarchar(255) NULL,
    [設備その他２備考] nvarchar(255) NULL,
    [設備その他３備考] nvarchar(255) NULL,
    [添付資料１] nvarchar(50) NULL,
    [添付資料２] nvarchar(50) NULL,
    [添付資料３] nvarchar(50) NULL,
    [添付資料４] nvarchar(50) NULL,
    [添付資料５] nvarchar(50) NULL,
    [添付資料６] nvarchar(50) NULL,
    [添付資料７] nvarchar(50) NULL,
    [添付資料８] nvarchar(50) NULL,
    [添付資料９] nvarchar(50) NULL,
    [添付資料１０] nvarchar(50) NULL,
    [添付資料備考] nvarchar(max) NULL,
    [貸与品] nvarchar(255) NULL,
    [共同仲介者県] nvarchar(50) NULL,
    [共同仲介者知事大臣] nvarchar(50) NULL,
    [共同仲介者免許回数] nvarchar(10) NULL,
    [共同仲介者免許番号] nvarchar(50) NULL,
    [共同仲介者免許年月日] datetime NULL,
    [共同仲介者主たる事務所所在地] nvarchar(255) NULL,
    [共同仲介者商号] nvarchar(255) NULL,
    [共同仲介者代表者氏名] nvarchar(255) NULL,
    [共同仲介者宅建主任] nvarchar(255) NULL,
    [共同仲介者宅建主任県省庁] nvarchar(255) NULL,
    [共同仲介者宅建主任知事大臣] nvarchar(255) NULL,
    [共同仲介者電話番号] nvarchar(255) NULL,
    [共同仲介者宅地建物取引業保証協会の名称及び所在地] nvarchar(255) NULL,
    [共同仲介者宅建主任登録番号] nvarchar(255) NULL,
    [共同仲介者所属地方本部の名前及び所在地] nvarchar(255) NULL,
    [共同仲介者弁済業務保証金の供託所及び所在地] nvarchar(255) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T物件情報] PRIMARY KEY ([物件コード])
)
GO

CREATE TABLE dbo.[T物件台帳] (
    [連番] int IDENTITY(1,1) NOT NULL,
    [物件コード] nvarchar(5) NULL,
    [物件名称] nvarchar(50) NULL,
    [物件名称フリガナ] nvarchar(50) NULL,
    [指定場所] nvarchar(50) NULL,
    [グループコード] nvarchar(3) NULL,
    [貸主コード] nvarchar(5) NULL,
    [借主コード] nvarchar(5) NULL,
    [担当者コード] nvarchar(4) NULL,
    [間取りコード] nvarchar(2) NULL,
    [構造コード] nvarchar(2) NULL,
    [占有面積] smallint NULL,
    [方角] nvarchar(50) NULL,
    [建築年] datetime NULL,
    [階建て] smallint NULL,
    [階] nvarchar(50) NULL,
    [賃料] int NULL,
    [共益費の有無] bit NULL,
    [共益費の金額] int NULL,
    [礼金の有無] bit NULL,
    [礼金の金額] int NULL,
    [敷金の有無] bit NULL,
    [敷金の金額] int NULL,
    [更新料の有無] bit NULL,
    [更新料の金額] int NULL,
    [その他の有無] bit NULL,
    [その他の金額] int NULL,
    [その他項目] nvarchar(50) NULL,
    [駐車場の有無] bit NULL,
    [駐車場の金額] int NULL,
    [業者管理の有無] bit NULL,
    [即時入居] bit NULL,
    [入居可能年月日] datetime NULL,
    [法人個人] nvarchar(50) NULL,
    [摘要] nvarchar(max) NULL,
    [設備１チェック] bit NULL,
    [設備２チェック] bit NULL,
    [設備３チェック] bit NULL,
    [設備４チェック] bit NULL,
    [設備５チェック] bit NULL,
    [設備６チェック] bit NULL,
    [設備７チェック] bit NULL,
    [設備８チェック] bit NULL,
    [設備９チェック] bit NULL,
    [設備１０チェック] bit NULL,
    [設備１１チェック] bit NULL,
    [設備１２チェック] bit NULL,
    [設備１３チェック] bit NULL,
    [設備１４チェック] bit NULL,
    [設備１５チェック] bit NULL,
    [設備１６チェック] bit NULL,
    [設備１７チェック] bit NULL,
    [設備１８チェック] bit NULL,
    [設備１９チェック] bit NULL,
    [設備２０チェック] bit NULL,
    [設備２１チェック] bit NULL,
    [設備２２チェック] bit NULL,
    [設備２３チェック] bit NULL,
    [設備２４チェック] bit NULL,
    [設備２５チェック] bit NULL,
    [設備２６チェック] bit NULL,
    [設備２７チェック] bit NULL,
    [設備２８チェック] bit NULL,
    [設備２９チェック] bit NULL,
    [設備３０チェック] bit NULL,
    [入居者コード] nvarchar(5) NULL,
    [保証人コード] nvarchar(5) NULL,
    [礼金の月数] smallint NULL,
    [敷金の月数] smallint NULL,
    [更新料の月数] smallint NULL,
    [住居表示上の所在地] nvarchar(255) NULL,
    [号室] nvarchar(50) NULL,
    [登記簿上の所在地] nvarchar(255) NULL,
    [登記簿上の所有者氏名] nvarchar(50) NULL,
    [貸主との関係] nvarchar(50) NULL,
    [登記簿上の所有者住所] nvarchar(255) NULL,
    [宅地建物取引業保証協会の名称及び所在地] nvarchar(255) NULL,
    [所属地方本部の名前及び所在地] nvarchar(255) NULL,
    [弁済業務保証金の供託所及び所在地] nvarchar(255) NULL,
    [自] datetime NULL,
    [至] datetime NULL,
    [入居年月日] datetime NULL,
    [更新年月日] datetime NULL,
    [退去年月日] datetime NULL,
    [支払日] nvarchar(2) NULL,
    [支払銀行名] nvarchar(50) NULL,
    [支払銀行支店名] nvarchar(50) NULL,
    [支払口座種別] nvarchar(4) NULL,
    [支払口座番号] nvarchar(7) NULL,
    [支払口座名義] nvarchar(50) NULL,
    [支払口座名義フリガナ] nvarchar(50) NULL,
    [通常の入金者] nvarchar(50) NULL,
    [火災保険の金額] int NULL,
    [保険者] nvarchar(50) NULL,
    [管理の委託先] nvarchar(50) NULL,
    [管理の委託先郵便番号] nvarchar(8) NULL,
    [管理の委託先住所１] nvarchar(50) NULL,
    [管理の委託先住所２] nvarchar(50) NULL,
    [管理の委託先電話番号] nvarchar(12) NULL,
    [管理の委託先担当者氏名] nvarchar(50) NULL,
    [住居種類] nvarchar(50) NULL,
    [所有権にかかる権利に関する事項甲区] nvarchar(16) NULL,
    [仮登記] bit NULL,
    [仮差押] bit NULL,
    [差押] bit NULL,
    [所有権以外の権利乙区] nvarchar(16) NULL,
    [抵当権] bit NULL,
    [根抵当権] bit NULL,
    [新住宅市街地開発法] bit NULL,
    [新都市基盤整備法] bit NULL,
    [流通業務市街地整備法] bit NULL,
    [農地法] bit NULL,
    [制限の概要] nvarchar(max) NULL,
    [飲用水] nvarchar(16) NULL,
    [電力会社] nvarchar(16) NULL,
    [ガス] nvarchar(32) NULL,
    [排水] nvarchar(16) NULL,
    [浄化槽] nvarchar(16) NULL,
    [飲用水整備予定] nvarchar(10) NULL,
    [電気整備予定] nvarchar(10) NULL,
    [ガス整備予定] nvarchar(10) NULL,
    [排水整備予定] nvarchar(10) NULL,
    [建物の形状および構造] nvarchar(255) NULL,
    [主要構造部内外装の仕上げ] nvarchar(255) NULL,
    [設備の設置および構造] nvarchar(255) NULL,
    [設備備考] nvarchar(255) NULL,
    [保全措置を講ずるかどうか] nvarchar(16) NULL,
    [保全措置を行う機関] nvarchar(255) NULL,
    [金銭貸借のあっせんの有無] nvarchar(16) NULL,
    [金銭の貸借が成立しないときの措置] nvarchar(255) NULL,
    [当該建物の存する区域] nvarchar(255) NULL,
    [アスベスト石綿使用調査の記録の有無] nvarchar(16) NULL,
    [アスベスト石綿使用調査の内容等] nvarchar(max) NULL,
    [耐震診断の有無] nvarchar(16) NULL,
    [耐震診断の内容等] nvarchar(max) NULL,
    [用途制限] nvarchar(255) NULL,
    [ペットの飼育] nvarchar(16) NULL,
    [ピアノ楽器等の演奏] nvarchar(16) NULL,
    [制限その他テキスト] nvarchar(32) NULL,
    [制限その他] nvarchar(16) NULL,
    [利用制限] nvarchar(255) NULL,
    [用途制限２] nvarchar(255) NULL,
    [ペットの飼育２] nvarchar(16) NULL,
    [ピアノ楽器等の演奏２] nvarchar(16) NULL,
    [制限その他２テキスト] nvarchar(32) NULL,
    [制限その他２] nvarchar(16) NULL,
    [利用制限２] nvarchar(255) NULL,
    [電気３] nvarchar(16) NULL,
    [アンペア] nvarchar(16) NULL,
    [電気メーター] nvarchar(16) NULL,
    [ガス３] nvarchar(16) NULL,
    [ガスメーター] nvarchar(16) NULL,
    [コンロ３] nvarchar(16) NULL,
    [ガスチェック] bit NULL,
    [電気チェック] bit NULL,
    [台所３] nvarchar(16) NULL,
    [流しチェック] bit NULL,
    [調理台チェック] bit NULL,
    [オープンチェック] bit NULL,
    [食器棚チェック] bit NULL,
    [換気扇チェック] bit NULL,
    [レンジフードチェック] bit NULL,
    [トイレ３] nvarchar(16) NULL,
    [トイレ３の２] nvarchar(16) NULL,
    [トイレ３の３] nvarchar(16) NULL,
    [トイレ３の４] nvarchar(16) NULL,
    [浴室３] nvarchar(16) NULL,
    [シャワー] nvarchar(16) NULL,
    [洗面所３] nvarchar(16) NULL,
    [洗面器チェック] bit NULL,
    [鏡チェック] bit NULL,
    [給湯３] nvarchar(16) NULL,
    [厨房チェック] bit NULL,
    [浴室チェック] bit NULL,
    [洗面チェック] bit NULL,
    [洗濯チェック] bit NULL,
    [その他給湯テキスト] nvarchar(32) NULL,
    [その他給湯チェック] bit NULL,
    [電気チェック２] bit NULL,
    [ガスチェック２] bit NULL,
    [冷暖房３] nvarchar(16) NULL,
    [配管スリーブ] nvarchar(16) NULL,
    [エアコン] nvarchar(2) NULL,
    [セントラルヒーティング] nvarchar(16) NULL,
    [照明３] nvarchar(16) NULL,
    [備付家具３] nvarchar(16) NULL,
    [その他備付家具テキスト] nvarchar(50) NULL,
    [その他備付家具チェック] bit NULL,
    [下駄箱チェック] bit NULL,
    [クローゼットチェック] bit NULL,
    [冷蔵庫チェック] bit NULL,
    [エレベータ３] nvarchar(16) NULL,
    [人乗り] nvarchar(2) NULL,
    [基] nvarchar(2) NULL,
    [電話設置３] nvarchar(16) NULL,
    [共聴設備３] nvarchar(16) NULL,
    [駐車場３] nvarchar(16) NULL,
    [駐車場利用] nvarchar(16) NULL,
    [駐車場月額] int NULL,
    [駐輪場３] nvarchar(16) NULL,
    [駐輪場利用] nvarchar(16) NULL,
    [駐輪場月額] int NULL,
    [設備その他１テキスト] nvarchar(16) NULL,
    [設備その他２テキスト] nvarchar(16) NULL,
    [設備その他３テキスト] nvarchar(16) NULL,
    [電気備考] nvarchar(255) NULL,
    [ガス備考] nvarchar(255) NULL,
    [コンロ備考] nvarchar(255) NULL,
    [台所備考] nvarchar(255) NULL,
    [トイレ備考] nvarchar(255) NULL,
    [浴室備考] nvarchar(255) NULL,
    [洗面所備考] nvarchar(255) NULL,
    [給湯備考] nvarchar(255) NULL,
    [冷暖房備考] nvarchar(255) NULL,
    [照明備考] nvarchar(255) NULL,
    [備付家具備考] nvarchar(255) NULL,
    [エレベータ備考] nvarchar(255) NULL,
    [電話設置備考] nvarchar(255) NULL,
    [共聴設備備考] nvarchar(255) NULL,
    [駐車場備考] nvarchar(255) NULL,
    [駐輪場備考] nvarchar(255) NULL,
    [設備その他１備考] nvarchar(255) NULL,
    [設備その他２備考] nvarchar(255) NULL,
    [設備その他３備考] nvarchar(255) NULL,
    [入居時費用１] nvarchar(50) NULL,
    [入居時費用２] nvarchar(50) NULL,
    [入居時費用３] nvarchar(50) NULL,
    [入居時費用４] nvarchar(50) NULL,
    [入居時費用１金額] int NULL,
    [入居時費用２金額] int NULL,
    [入居時費用３金額] int NULL,
    [入居時費用４金額] int NULL,
    [退去時費用１] nvarchar(50) NULL,
    [退去時費用２] nvarchar(50) NULL,
    [退去時費用３] nvarchar(50) NULL,
    [退去時費用４] nvarchar(50) NULL,
    [退去時費用１金額] int NULL,
    [退去時費用２金額] int NULL,
    [退去時費用３金額] int NULL,
    [退去時費用４金額] int NULL,
    [契約内容] nvarchar(32) NULL,
    [特約事項] nvarchar(max) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T物件台帳] PRIMARY KEY ([連番])
)
GO

CREATE TABLE dbo.[T貸主] (
    [貸主コード] nvarchar(5) NOT NULL,
    [貸主名] nvarchar(50) NULL,
    [貸主フリガナ] nvarchar(50) NULL,
    [貸主敬称] nvarchar(50) NULL,
    [貸主郵便番号] nvarchar(8) NULL,
    [貸主住所１] nvarchar(50) NULL,
    [貸主住所２] nvarchar(50) NULL,
    [貸主電話番号１] nvarchar(12) NULL,
    [貸主電話番号２] nvarchar(13) NULL,
    [貸主ＦＡＸ番号] nvarchar(12) NULL,
    [貸主担当者] nvarchar(4) NULL,
    [貸主Ｍａｉｌ] nvarchar(50) NULL,
    [貸主銀行コード] nvarchar(4) NULL,
    [貸主銀行支店コード] nvarchar(3) NULL,
    [貸主銀行支店コード名代入用] nvarchar(7) NULL,
    [貸主銀行支店名代入用] nvarchar(50) NULL,
    [貸主口座種別] nvarchar(50) NULL,
    [貸主口座番号] nvarchar(7) NULL,
    [貸主口座名義] nvarchar(50) NULL,
    [貸主摘要] nvarchar(max) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T貸主] PRIMARY KEY ([貸主コード])
)
GO

CREATE TABLE dbo.[T借主] (
    [借主コード] nvarchar(5) NOT NULL,
    [借主名] nvarchar(50) NULL,
    [借主フリガナ] nvarchar(50) NULL,
    [借主敬称] nvarchar(50) NULL,
    [借主郵便番号] nvarchar(8) NULL,
    [借主住所１] nvarchar(50) NULL,
    [借主住所２] nvarchar(50) NULL,
    [借主電話番号１] nvarchar(12) NULL,
    [借主電話番号２] nvarchar(13) NULL,
    [借主ＦＡＸ番号] nvarchar(12) NULL,
    [借主Ｍａｉｌ] nvarchar(50) NULL,
    [借主担当者] nvarchar(4) NULL,
    [法人個人の別] nvarchar(8) NULL,
    [借主代表者名] nvarchar(50) NULL,
    [借主摘要] nvarchar(max) NULL,
    [車種] nvarchar(50) NULL,
    [車体色] nvarchar(50) NULL,
    [車両ナンバー] nvarchar(50) NULL,
    [画像パス１２] nvarchar(50) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T借主] PRIMARY KEY ([借主コード])
)
GO

CREATE TABLE dbo.[T入居者] (
    [入居者コード] nvarchar(5) NOT NULL,
    [入居者名] nvarchar(50) NULL,
    [入居者フリガナ] nvarchar(50) NULL,
    [入居者敬称] nvarchar(50) NULL,
    [入居者郵便番号] nvarchar(8) NULL,
    [入居者住所１] nvarchar(50) NULL,
    [入居者住所２] nvarchar(50) NULL,
    [入居者電話番号１] nvarchar(12) NULL,
    [入居者電話番号２] nvarchar(13) NULL,
    [入居者勤務先名] nvarchar(50) NULL,
    [入居者勤務先郵便番号] nvarchar(50) NULL,
    [入居者勤務先住所１] nvarchar(50) NULL,
    [入居者勤務先住所２] nvarchar(50) NULL,
    [入居者勤務先電話番号] nvarchar(12) NULL,
    [入居者摘要] nvarchar(max) NULL,
    [入居者旧郵便番号] nvarchar(255) NULL,
    [入居者旧住所１] nvarchar(50) NULL,
    [入居者旧住所２] nvarchar(50) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T入居者] PRIMARY KEY ([入居者コード])
)
GO

CREATE TABLE dbo.[T保証人] (
    [保証人コード] nvarchar(5) NOT NULL,
    [保証人名] nvarchar(50) NULL,
    [保証人フリガナ] nvarchar(50) NULL,
    [保証人敬称] nvarchar(255) NULL,
    [保証人郵便番号] nvarchar(8) NULL,
    [保証人住所１] nvarchar(255) NULL,
    [保証人住所２] nvarchar(255) NULL,
    [保証人電話番号１] nvarchar(12) NULL,
    [保証人電話番号２] nvarchar(13) NULL,
    [保証人勤務先名] nvarchar(50) NULL,
    [保証人勤務先郵便番号] nvarchar(50) NULL,
    [保証人勤務先住所１] nvarchar(50) NULL,
    [保証人勤務先住所２] nvarchar(50) NULL,
    [保証人勤務先電話番号] nvarchar(12) NULL,
    [保証人摘要] nvarchar(max) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T保証人] PRIMARY KEY ([保証人コード])
)
GO

CREATE TABLE dbo.[T担当者] (
    [担当者コード] nvarchar(4) NOT NULL,
    [担当者名] nvarchar(50) NULL,
    [担当者フリガナ] nvarchar(50) NULL,
    [担当者郵便番号] nvarchar(10) NULL,
    [担当者住所１] nvarchar(50) NULL,
    [担当者住所２] nvarchar(50) NULL,
    [担当者電話番号１] nvarchar(12) NULL,
    [担当者電話番号２] nvarchar(13) NULL,
    [県] nvarchar(255) NULL,
    [知事大臣] nvarchar(10) NULL,
    [宅建主任者登録番号] nvarchar(255) NULL,
    [登録年月日] datetime NULL,
    [有効期限年月日] datetime NULL,
    [担当者携帯電話番号] nvarchar(13) NULL,
    [担当者Mail] nvarchar(50) NULL,
    [担当者銀行コード] nvarchar(4) NULL,
    [担当者銀行支店コード] nvarchar(3) NULL,
    [担当者銀行支コード名代入用] nvarchar(7) NULL,
    [担当者銀行支店名代入用] nvarchar(50) NULL,
    [担当者口座種別] nvarchar(50) NULL,
    [担当者口座番号] nvarchar(7) NULL,
    [担当者口座名義] nvarchar(50) NULL,
    [担当者摘要] nvarchar(max) NULL,
    [入力日] datetime NULL,
    [ユーザーID] nvarchar(6) NULL,
    [パスワード] nvarchar(8) NULL,
    [管理者権限] bit NULL,
    CONSTRAINT [PK_T担当者] PRIMARY KEY ([担当者コード])
)
GO

CREATE TABLE dbo.[T担当者履歴] (
    [明細コード] int IDENTITY(1,1) NOT NULL,
    [担当者コード] nvarchar(4) NULL,
    [年月日] datetime NULL,
    [部署コード] nvarchar(4) NULL,
    [役職コード] nvarchar(4) NULL,
    [等級コード] nvarchar(2) NULL,
    [摘要] nvarchar(max) NULL,
    CONSTRAINT [PK_T担当者履歴] PRIMARY KEY ([明細コード])
)
GO

CREATE TABLE dbo.[T部署] (
    [部署コード] nvarchar(4) NOT NULL,
    [部署名] nvarchar(50) NULL,
    [郵便番号] nvarchar(8) NULL,
    [部署住所] nvarchar(255) NULL,
    [部署電話番号] nvarchar(12) NULL,
    CONSTRAINT [PK_T部署] PRIMARY KEY ([部署コード])
)
GO

CREATE TABLE dbo.[T役職] (
    [役職コード] nvarchar(50) NOT NULL,
    [役職名] nvarchar(50) NULL,
    CONSTRAINT [PK_T役職] PRIMARY KEY ([役職コード])
)
GO

CREATE TABLE dbo.[T等級] (
    [等級コード] nvarchar(50) NOT NULL,
    [等級名] nvarchar(50) NULL,
    CONSTRAINT [PK_T等級] PRIMARY KEY ([等級コード])
)
GO

CREATE TABLE dbo.[T管理] (
    [明細コード] int IDENTITY(1,1) NOT NULL,
    [物件コード] nvarchar(5) NULL,
    [入金日] datetime NULL,
    [入金者] nvarchar(50) NULL,
    [入金額] int NULL,
    [入金方法] nvarchar(50) NULL,
    [入金科目] nvarchar(50) NULL,
    [借主コード] nvarchar(5) NULL,
    [年月] datetime NULL,
    [顛末] nvarchar(50) NULL,
    [摘要] nvarchar(max) NULL,
    CONSTRAINT [PK_T管理] PRIMARY KEY ([明細コード])
)
GO

CREATE TABLE dbo.[T支払] (
    [明細コード] int IDENTITY(1,1) NOT NULL,
    [物件コード] nvarchar(5) NULL,
    [日付] datetime NULL,
    [費目] nvarchar(50) NULL,
    [金額] int NULL,
    [相殺日] datetime NULL,
    [備考] nvarchar(50) NULL,
    CONSTRAINT [PK_T支払] PRIMARY KEY ([明細コード])
)
GO

CREATE TABLE dbo.[T修理] (
    [明細コード] int IDENTITY(1,1) NOT NULL,
    [物件コード] nvarchar(5) NULL,
    [修理日] datetime NULL,
    [修理依頼業者名] nvarchar(50) NULL,
    [修理金額] int NULL,
    [修理金額支払日] datetime NULL,
    [修理箇所] nvarchar(50) NULL,
    [修理内容] nvarchar(max) NULL,
    CONSTRAINT [PK_T修理] PRIMARY KEY ([明細コード])
)
GO

CREATE TABLE dbo.[T損害保険] (
    [明細コード] int IDENTITY(1,1) NOT NULL,
    [物件コード] nvarchar(5) NULL,
    [保険会社名] nvarchar(50) NULL,
    [保険契約日] datetime NULL,
    [保険開始日] datetime NULL,
    [保険終了日] datetime NULL,
    [備考] nvarchar(max) NULL,
    CONSTRAINT [PK_T損害保険] PRIMARY KEY ([明細コード])
)
GO

CREATE TABLE dbo.[T予定表] (
    [明細コード] int IDENTITY(1,1) NOT NULL,
    [担当者コード] nvarchar(4) NULL,
    [日付] datetime NULL,
    [予定] nvarchar(max) NULL,
    [実績] nvarchar(max) NULL,
    [入力日] datetime NULL,
    CONSTRAINT [PK_T予定表] PRIMARY KEY ([明細コード])
)
GO

CREATE TABLE dbo.[T賃貸履歴] (
    [借主コード] nvarchar(5) NULL,
    [年月日] datetime NULL,
    [新規・更新・退出] nvarchar(50) NULL,
    [摘要] nvarchar(max) NULL,
    [物件コード] nvarchar(5) NULL
)
GO

CREATE TABLE dbo.[T手紙文] (
    [手紙文コード] nvarchar(4) NOT NULL,
    [年月日] datetime NULL,
    [表題] nvarchar(50) NULL,
    [本文] nvarchar(max) NULL,
    [コード] nvarchar(50) NULL,
    [覚え書き] nvarchar(255) NULL,
    CONSTRAINT [PK_T手紙文] PRIMARY KEY ([手紙文コード])
)
GO

CREATE TABLE dbo.[T通信文] (
    [通信文コード] int NOT NULL,
    [年月日] datetime NULL,
    [件名] nvarchar(50) NULL,
    [本文] nvarchar(max) NULL,
    [署名] nvarchar(255) NULL,
    CONSTRAINT [PK_T通信文] PRIMARY KEY ([通信文コード])
)
GO

CREATE TABLE dbo.[T抽出] (
    [キーコード] nvarchar(10) NOT NULL,
    [コード抽出] nvarchar(5) NULL,
    CONSTRAINT [PK_T抽出] PRIMARY KEY ([キーコード])
)
GO

CREATE TABLE dbo.[Tその他コンボ] (
    [連番] int IDENTITY(1,1) NOT NULL,
    [持参振込別] nvarchar(50) NULL,
    [入金科目] nvarchar(50) NULL,
    [顛末] nvarchar(50) NULL,
    [銀行名] nvarchar(50) NULL,
    [支店名] nvarchar(50) NULL,
    [口座名義] nvarchar(50) NULL,
    [フリガナ] nvarchar(50) NULL,
    [口座種別] nvarchar(50) NULL,
    [口座番号] nvarchar(7) NULL,
    [保険者] nvarchar(50) NULL,
    [修理業者名] nvarchar(50) NULL,
    [管理の委託先] nvarchar(50) NULL,
    [管理の委託先郵便番号] nvarchar(8) NULL,
    [管理の委託先住所１] nvarchar(50) NULL,
    [管理の委託先住所２] nvarchar(50) NULL,
    [管理の委託先電話番号] nvarchar(50) NULL,
    [共同仲介者商号] nvarchar(50) NULL,
    [共同仲介者代表者氏名] nvarchar(50) NULL,
    [共同仲介者電話番号] nvarchar(13) NULL,
    [入退去時費用] nvarchar(50) NULL,
    [支払費目] nvarchar(50) NULL,
    CONSTRAINT [PK_Tその他コンボ] PRIMARY KEY ([連番])
)
GO

CREATE TABLE dbo.[T設備項目] (
    [設備１] nvarchar(50) NOT NULL,
    [設備２] nvarchar(50) NULL,
    [設備３] nvarchar(50) NULL,
    [設備４] nvarchar(50) NULL,
    [設備５] nvarchar(50) NULL,
    [設備６] nvarchar(50) NULL,
    [設備７] nvarchar(50) NULL,
    [設備８] nvarchar(50) NULL,
    [設備９] nvarchar(50) NULL,
    [設備１０] nvarchar(50) NULL,
    [設備１１] nvarchar(50) NULL,
    [設備１２] nvarchar(50) NULL,
    [設備１３] nvarchar(50) NULL,
    [設備１４] nvarchar(50) NULL,
    [設備１５] nvarchar(50) NULL,
    [設備１６] nvarchar(50) NULL,
    [設備１７] nvarchar(50) NULL,
    [設備１８] nvarchar(50) NULL,
    [設備１９] nvarchar(50) NULL,
    [設備２０] nvarchar(50) NULL,
    [設備２１] nvarchar(50) NULL,
    [設備２２] nvarchar(50) NULL,
    [設備２３] nvarchar(50) NULL,
    [設備２４] nvarchar(50) NULL,
    [設備２５] nvarchar(50) NULL,
    [設備２６] nvarchar(50) NULL,
    [設備２７] nvarchar(50) NULL,
    [設備２８] nvarchar(50) NULL,
    [設備２９] nvarchar(50) NULL,
    [設備３０] nvarchar(50) NULL,
    CONSTRAINT [PK_T設備項目] PRIMARY KEY ([設備１])
)
GO

INSERT INTO dbo.[T設備項目] ([設備１]) VALUES (N'')
GO

CREATE TABLE dbo.[Tセキュリティ] (
    [パスワード] nvarchar(10) NULL,
    [パスワード確認] nvarchar(10) NULL
)
GO

CREATE TABLE dbo.[T都道府県] (
    [都道府県コード] nvarchar(2) NOT NULL,
    [都道府県名] nvarchar(50) NULL,
    CONSTRAINT [PK_T都道府県] PRIMARY KEY ([都道府県コード])
)
GO

INSERT INTO dbo.[T都道府県] ([都道府県コード], [都道府県名]) VALUES
    (N'01', N'北海道'),
    (N'02', N'青森県'),
    (N'03', N'岩手県'),
    (N'04', N'宮城県'),
    (N'05', N'秋田県'),
    (N'06', N'山形県'),
    (N'07', N'福島県'),
    (N'08', N'茨城県'),
    (N'09', N'栃木県'),
    (N'10', N'群馬県'),
    (N'11', N'埼玉県'),
    (N'12', N'千葉県'),
    (N'13', N'東京都'),
    (N'14', N'神奈川県'),
    (N'15', N'新潟県'),
    (N'16', N'富山県'),
    (N'17', N'石川県'),
    (N'18', N'福井県'),
    (N'19', N'山梨県'),
    (N'20', N'長野県'),
    (N'21', N'岐阜県'),
    (N'22', N'静岡県'),
    (N'23', N'愛知県'),
    (N'24', N'三重県'),
    (N'25', N'滋賀県'),
    (N'26', N'京都府'),
    (N'27', N'大阪府'),
    (N'28', N'兵庫県'),
    (N'29', N'奈良県'),
    (N'30', N'和歌山県'),
    (N'31', N'鳥取県'),
    (N'32', N'島根県'),
    (N'33', N'岡山県'),
    (N'34', N'広島県'),
    (N'35', N'山口県'),
    (N'36', N'徳島県'),
    (N'37', N'香川県'),
    (N'38', N'愛媛県'),
    (N'39', N'高知県'),
    (N'40', N'福岡県'),
    (N'41', N'佐賀県'),
    (N'42', N'長崎県'),
    (N'43', N'熊本県'),
    (N'44', N'大分県'),
    (N'45', N'宮崎県'),
    (N'46', N'鹿児島県'),
    (N'47', N'沖縄県')
GO

CREATE TABLE dbo.[T市区町村] (
    [市区町村コード] nvarchar(50) NOT NULL,
    [市区町村名] nvarchar(255) NULL,
    [フリガナ] nvarchar(255) NULL,
    [都道府県コード] nvarchar(50) NULL,
    CONSTRAINT [PK_T市区町村] PRIMARY KEY ([市区町村コード])
)
GO

CREATE TABLE dbo.[T鉄道] (
    [鉄道コード] nvarchar(4) NOT NULL,
    [鉄道名] nvarchar(50) NULL,
    [フリガナ] nvarchar(50) NULL,
    CONSTRAINT [PK_T鉄道] PRIMARY KEY ([鉄道コード])
)
GO

CREATE TABLE dbo.[T駅名] (
    [駅コード] nvarchar(50) NOT NULL,
    [駅名] nvarchar(255) NULL,
    [フリガナ] nvarchar(255) NULL,
    [鉄道コード] nvarchar(255) NULL,
    CONSTRAINT [PK_T駅名] PRIMARY KEY ([駅コード])
)
GO

CREATE TABLE dbo.[T間取り] (
    [間取りコード] nvarchar(2) NOT NULL,
    [間取り名] nvarchar(50) NULL,
    [物件コード] nvarchar(5) NULL,
    CONSTRAINT [PK_T間取り] PRIMARY KEY ([間取りコード])
)
GO

INSERT INTO dbo.[T間取り] ([間取りコード], [間取り名]) VALUES
    (N'01', N'1R'),
    (N'02', N'1K'),
    (N'03', N'1DK'),
    (N'04', N'1LDK'),
    (N'05', N'2K'),
    (N'06', N'2DK'),
    (N'07', N'2LDK'),
    (N'08', N'3K'),
    (N'09', N'3DK'),
    (N'10', N'3LDK'),
    (N'11', N'4K'),
    (N'12', N'4DK'),
    (N'13', N'4LDK'),
    (N'14', N'5LDK')
GO

CREATE TABLE dbo.[T構造] (
    [構造コード] nvarchar(2) NOT NULL,
    [構造名] nvarchar(50) NULL,
    [物件コード] nvarchar(5) NULL,
    CONSTRAINT [PK_T構造] PRIMARY KEY ([構造コード])
)
GO

INSERT INTO dbo.[T構造] ([構造コード], [構造名]) VALUES
    (N'01', N'木造'),
    (N'02', N'軽量鉄骨造'),
    (N'03', N'鉄骨造'),
    (N'04', N'鉄筋コンクリート造'),
    (N'05', N'鉄骨鉄筋コンクリート造'),
    (N'06', N'ブロック造'),
    (N'07', N'その他')
GO

CREATE TABLE dbo.[GINKOU] (
    [shGinCode] nvarchar(4) NOT NULL,
    [sGinName1] nvarchar(255) NULL,
    [sGinName2] nvarchar(255) NULL,
    CONSTRAINT [PK_GINKOU] PRIMARY KEY ([shGinCode])
)
GO

CREATE TABLE dbo.[SITEN] (
    [shGinCode] nvarchar(4) NULL,
    [shStnCode] nvarchar(3) NULL,
    [sStnName1] nvarchar(255) NULL,
    [sStnName2] nvarchar(255) NULL
)
GO

CREATE VIEW dbo.[Qコンボ持参振込別] AS
SELECT
    o.[持参振込別]
FROM dbo.[Tその他コンボ] o
WHERE o.[持参振込別] IS NOT NULL AND o.[持参振込別] <> N''
GO

CREATE VIEW dbo.[Qコンボ入金科目] AS
SELECT
    o.[入金科目]
FROM dbo.[Tその他コンボ] o
WHERE o.[入金科目] IS NOT NULL AND o.[入金科目] <> N''
GO

CREATE VIEW dbo.[Qコンボ顛末] AS
SELECT
    o.[顛末]
FROM dbo.[Tその他コンボ] o
WHERE o.[顛末] IS NOT NULL AND o.[顛末] <> N''
GO

CREATE VIEW dbo.[Qコンボ保険者] AS
SELECT
    o.[保険者]
FROM dbo.[Tその他コンボ] o
WHERE o.[保険者] IS NOT NULL AND o.[保険者] <> N''
GO

CREATE VIEW dbo.[Qコンボ修理業者名] AS
SELECT
    o.[修理業者名]
FROM dbo.[Tその他コンボ] o
WHERE o.[修理業者名] IS NOT NULL AND o.[修理業者名] <> N''
GO

CREATE VIEW dbo.[Qコンボ支払費目] AS
SELECT
    o.[支払費目]
FROM dbo.[Tその他コンボ] o
WHERE o.[支払費目] IS NOT NULL AND o.[支払費目] <> N''
GO

CREATE VIEW dbo.[Qコンボ入居時費用１] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ入居時費用２] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ入居時費用３] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ入居時費用４] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ退去時費用１] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ退去時費用２] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ退去時費用３] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ退去時費用４] AS
SELECT
    o.[入退去時費用]
FROM dbo.[Tその他コンボ] o
WHERE o.[入退去時費用] IS NOT NULL AND o.[入退去時費用] <> N''
GO

CREATE VIEW dbo.[Qコンボ取引銀行] AS
SELECT
    o.[銀行名],
    o.[支店名],
    o.[口座名義],
    o.[フリガナ],
    o.[口座種別],
    o.[口座番号]
FROM dbo.[Tその他コンボ] o
WHERE o.[銀行名] IS NOT NULL AND o.[銀行名] <> N''
GO

CREATE VIEW dbo.[Qコンボ管理の委託先] AS
SELECT
    o.[管理の委託先],
    o.[管理の委託先郵便番号],
    o.[管理の委託先住所１],
    o.[管理の委託先住所２],
    o.[管理の委託先電話番号]
FROM dbo.[Tその他コンボ] o
WHERE o.[管理の委託先] IS NOT NULL AND o.[管理の委託先] <> N''
GO

CREATE VIEW dbo.[Qコンボ共同仲介者] AS
SELECT
    o.[共同仲介者商号],
    o.[共同仲介者代表者氏名],
    o.[共同仲介者電話番号]
FROM dbo.[Tその他コンボ] o
WHERE o.[共同仲介者商号] IS NOT NULL AND o.[共同仲介者商号] <> N''
GO

CREATE VIEW dbo.[Q物件件数] AS
SELECT COUNT([物件コード]) AS [物件コードのカウント]
FROM dbo.[T物件情報]
GO

CREATE VIEW dbo.[Q貸主件数] AS
SELECT COUNT([貸主コード]) AS [貸主コードのカウント]
FROM dbo.[T貸主]
GO

CREATE VIEW dbo.[Q借主件数] AS
SELECT COUNT([借主コード]) AS [借主コードのカウント]
FROM dbo.[T借主]
GO

CREATE VIEW dbo.[Q入居者件数] AS
SELECT COUNT([入居者コード]) AS [入居者コードのカウント]
FROM dbo.[T入居者]
GO

CREATE VIEW dbo.[Q保証人件数] AS
SELECT COUNT([保証人コード]) AS [保証人コードのカウント]
FROM dbo.[T保証人]
GO

CREATE VIEW dbo.[Q担当者件数] AS
SELECT COUNT([担当者コード]) AS [AS担当者コードのカウント]
FROM dbo.[T担当者]
GO

CREATE VIEW dbo.[QGINKOU件数] AS
SELECT COUNT([shGinCode]) AS [shGinCodeのカウント]
FROM dbo.[GINKOU]
GO

CREATE VIEW dbo.[Q物件最終コード] AS
SELECT MAX([物件コード]) AS [物件コードの最大]
FROM dbo.[T物件情報]
GO

CREATE VIEW dbo.[Q貸主最終コード] AS
SELECT MAX([貸主コード]) AS [貸主コードの最大]
FROM dbo.[T貸主]
GO

CREATE VIEW dbo.[Q借主最終コード] AS
SELECT MAX([借主コード]) AS [借主コードの最大]
FROM dbo.[T借主]
GO

CREATE VIEW dbo.[Q入居者最終コード] AS
SELECT MAX([入居者コード]) AS [入居者コードの最大]
FROM dbo.[T入居者]
GO

CREATE VIEW dbo.[Q保証人最終コード] AS
SELECT MAX([保証人コード]) AS [保証人コードの最大]
FROM dbo.[T保証人]
GO

CREATE VIEW dbo.[Q担当者最終コード] AS
SELECT MAX([担当者コード]) AS [AS担当者コードの最大]
FROM dbo.[T担当者]
GO

CREATE VIEW dbo.[Q担当者履歴明細コード最終値] AS
SELECT MAX([明細コード]) AS [明細コード最終値]
FROM dbo.[T担当者履歴]
GO

CREATE VIEW dbo.[Q貸主コンボボックス] AS
SELECT
    a.[貸主コード],
    a.[貸主名],
    a.[貸主フリガナ]
FROM dbo.[T貸主] a
GO

CREATE VIEW dbo.[Q借主コンボボックス] AS
SELECT
    a.[借主コード],
    a.[借主名],
    a.[借主フリガナ]
FROM dbo.[T借主] a
GO

CREATE VIEW dbo.[Q入居者コンボボックス] AS
SELECT
    a.[入居者コード],
    a.[入居者名],
    a.[入居者フリガナ]
FROM dbo.[T入居者] a
GO

CREATE VIEW dbo.[Q保証人コンボボックス] AS
SELECT
    a.[保証人コード],
    a.[保証人名],
    a.[保証人フリガナ]
FROM dbo.[T保証人] a
GO

CREATE VIEW dbo.[Q担当者コンボボックス] AS
SELECT
    a.[担当者コード],
    a.[担当者名],
    a.[担当者フリガナ]
FROM dbo.[T担当者] a
GO

CREATE VIEW dbo.[Q間取りコンボボックス] AS
SELECT
    a.[間取りコード],
    a.[間取り名]
FROM dbo.[T間取り] a
GO

CREATE VIEW dbo.[Q構造コンボボックス] AS
SELECT
    a.[構造コード],
    a.[構造名]
FROM dbo.[T構造] a
GO

CREATE VIEW dbo.[Q鉄道コンボボックス] AS
SELECT
    ISNULL(a.[鉄道コード], N'') AS [鉄道コード],
    a.[鉄道名],
    a.[フリガナ]
FROM dbo.[T鉄道] a
GO

CREATE VIEW dbo.[Q手紙文コンボボックス] AS
SELECT
    a.[手紙文コード],
    a.[表題]
FROM dbo.[T手紙文] a
GO

CREATE VIEW dbo.[QGINKOUコンボボックス] AS
SELECT
    a.[shGinCode],
    a.[sGinName1],
    a.[sGinName2]
FROM dbo.[GINKOU] a
GO

CREATE VIEW dbo.[Q市区町村検索コンボ] AS
SELECT
    a.[市区町村コード],
    a.[市区町村名],
    a.[フリガナ]
FROM dbo.[T市区町村] a
GO

CREATE VIEW dbo.[Q貸主ノード] AS
SELECT
    a.[貸主コード],
    a.[貸主名]
FROM dbo.[T貸主] a
GO

CREATE VIEW dbo.[Q部署] AS
SELECT
    a.[部署コード],
    a.[部署名],
    a.[部署住所],
    a.[部署電話番号]
FROM dbo.[T部署] a
GO

CREATE VIEW dbo.[Q都道府県コンボボックス] AS
SELECT a.[都道府県コード], a.[都道府県名]
FROM dbo.[T都道府県] a
GO

CREATE VIEW dbo.[Q都道府県コンボボックスその２] AS
SELECT a.[都道府県コード], a.[都道府県名]
FROM dbo.[T都道府県] a
GO

CREATE VIEW dbo.[Q市区町村コンボボックス] AS
SELECT c.[市区町村コード], c.[市区町村名], c.[フリガナ], c.[都道府県コード], p.[都道府県名]
FROM dbo.[T市区町村] c
LEFT JOIN dbo.[T都道府県] p ON p.[都道府県コード] = c.[都道府県コード]
GO

CREATE VIEW dbo.[Q貸主メールコンボ] AS
SELECT
    a.[貸主コード],
    a.[貸主名],
    a.[貸主フリガナ],
    a.[貸主Ｍａｉｌ]
FROM dbo.[T貸主] a
WHERE a.[貸主Ｍａｉｌ] IS NOT NULL AND a.[貸主Ｍａｉｌ] <> N''
GO

CREATE VIEW dbo.[Q借主メールコンボ] AS
SELECT a.[借主コード], a.[借主名], a.[借主フリガナ], a.[借主Ｍａｉｌ]
FROM dbo.[T借主] a
WHERE a.[借主Ｍａｉｌ] IS NOT NULL AND a.[借主Ｍａｉｌ] <> N''
GO

CREATE VIEW dbo.[Q駅名コンボボックス] AS
SELECT
    e.[駅コード],
    e.[駅名],
    e.[フリガナ],
    e.[鉄道コード],
    r.[鉄道名]
FROM dbo.[T駅名] e
LEFT JOIN dbo.[T鉄道] r ON r.[鉄道コード] = e.[鉄道コード]
GO

CREATE VIEW dbo.[Q駅名抽出] AS
SELECT
    e.[駅コード],
    e.[駅名],
    e.[フリガナ],
    e.[鉄道コード],
    r.[鉄道名]
FROM dbo.[T駅名] e
LEFT JOIN dbo.[T鉄道] r ON r.[鉄道コード] = e.[鉄道コード]
WHERE e.[鉄道コード] IN (SELECT [コード抽出] FROM dbo.[T抽出])
GO

CREATE VIEW dbo.[QSITENコンボボックス] AS
SELECT
    ISNULL(a.[shStnCode], N'') AS [shStnCode],
    a.[sStnName2],
    a.[sStnName1],
    a.[shGinCode],
    g.[sGinName2],
    g.[sGinName1],
    ISNULL(a.[shGinCode], N'') + ISNULL(a.[shStnCode], N'') AS [shGin+shStn]
FROM dbo.[SITEN] a
LEFT JOIN dbo.[GINKOU] g ON g.[shGinCode] = a.[shGinCode]
GO

CREATE VIEW dbo.[Q貸主2] AS
SELECT
    SUBSTRING(x.[貸主郵便番号], 1, 1) AS [貸主郵便番号第１桁],
    SUBSTRING(x.[貸主郵便番号], 2, 1) AS [貸主郵便番号第２桁],
    SUBSTRING(x.[貸主郵便番号], 3, 1) AS [貸主郵便番号第３桁],
    SUBSTRING(x.[貸主郵便番号], 5, 1) AS [貸主郵便番号第４桁],
    SUBSTRING(x.[貸主郵便番号], 6, 1) AS [貸主郵便番号第５桁],
    SUBSTRING(x.[貸主郵便番号], 7, 1) AS [貸主郵便番号第６桁],
    SUBSTRING(x.[貸主郵便番号], 8, 1) AS [貸主郵便番号第７桁],
    x.[貸主コード],
    x.[貸主名],
    x.[貸主フリガナ],
    x.[貸主銀行コード],
    x.[貸主銀行支店コード],
    x.[貸主銀行支店コード名代入用],
    x.[貸主銀行支店名代入用],
    x.[貸主郵便番号],
    x.[貸主住所１],
    x.[貸主住所２],
    x.[貸主電話番号１],
    x.[貸主担当者],
    g.[sGinName1] AS [貸主銀行名],
    si.[sStnName1] AS [貸主銀行支店名],
    x.[貸主敬称],
    x.[貸主電話番号２],
    x.[貸主ＦＡＸ番号],
    x.[貸主Ｍａｉｌ],
    t.[担当者名],
    x.[貸主口座種別],
    x.[貸主口座番号],
    x.[貸主口座名義],
    x.[貸主摘要]
FROM dbo.[T貸主] x
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = x.[貸主担当者]
LEFT JOIN dbo.[GINKOU] g ON g.[shGinCode] = x.[貸主銀行コード]
LEFT JOIN dbo.[SITEN] si ON si.[shGinCode] = x.[貸主銀行コード] AND si.[shStnCode] = x.[貸主銀行支店コード]
GO

CREATE VIEW dbo.[Q借主2] AS
SELECT
    x.[借主コード],
    x.[借主名],
    x.[借主フリガナ],
    x.[借主敬称],
    x.[借主郵便番号],
    x.[借主住所１],
    x.[借主住所２],
    x.[借主電話番号１],
    x.[借主担当者],
    t.[担当者名],
    SUBSTRING(x.[借主郵便番号], 1, 1) AS [借主郵便番号第１桁],
    SUBSTRING(x.[借主郵便番号], 2, 1) AS [借主郵便番号第２桁],
    SUBSTRING(x.[借主郵便番号], 3, 1) AS [借主郵便番号第３桁],
    SUBSTRING(x.[借主郵便番号], 5, 1) AS [借主郵便番号第４桁],
    SUBSTRING(x.[借主郵便番号], 6, 1) AS [借主郵便番号第５桁],
    SUBSTRING(x.[借主郵便番号], 7, 1) AS [借主郵便番号第６桁],
    SUBSTRING(x.[借主郵便番号], 8, 1) AS [借主郵便番号第７桁],
    x.[借主代表者名],
    x.[借主電話番号２],
    x.[借主ＦＡＸ番号],
    x.[借主Ｍａｉｌ],
    x.[法人個人の別],
    x.[借主摘要],
    x.[車種],
    x.[車体色],
    x.[車両ナンバー],
    x.[画像パス１２]
FROM dbo.[T借主] x
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = x.[借主担当者]
GO

CREATE VIEW dbo.[Q入居者2] AS
SELECT
    x.[入居者コード],
    x.[入居者名],
    x.[入居者フリガナ],
    x.[入居者敬称],
    x.[入居者郵便番号],
    x.[入居者住所２],
    SUBSTRING(x.[入居者郵便番号], 1, 1) AS [入居者郵便番号第１桁],
    SUBSTRING(x.[入居者郵便番号], 2, 1) AS [入居者郵便番号第２桁],
    SUBSTRING(x.[入居者郵便番号], 3, 1) AS [入居者郵便番号第３桁],
    SUBSTRING(x.[入居者郵便番号], 5, 1) AS [入居者郵便番号第４桁],
    SUBSTRING(x.[入居者郵便番号], 6, 1) AS [入居者郵便番号第５桁],
    SUBSTRING(x.[入居者郵便番号], 7, 1) AS [入居者郵便番号第６桁],
    SUBSTRING(x.[入居者郵便番号], 8, 1) AS [入居者郵便番号第７桁],
    x.[入居者電話番号１],
    x.[入居者旧郵便番号],
    x.[入居者旧住所１],
    x.[入居者旧住所２],
    SUBSTRING(x.[入居者旧郵便番号], 1, 1) AS [入居者旧郵便番号第１桁],
    SUBSTRING(x.[入居者旧郵便番号], 2, 1) AS [入居者旧郵便番号第２桁],
    SUBSTRING(x.[入居者旧郵便番号], 3, 1) AS [入居者旧郵便番号第３桁],
    SUBSTRING(x.[入居者旧郵便番号], 5, 1) AS [入居者旧郵便番号第４桁],
    SUBSTRING(x.[入居者旧郵便番号], 6, 1) AS [入居者旧郵便番号第５桁],
    SUBSTRING(x.[入居者旧郵便番号], 7, 1) AS [入居者旧郵便番号第６桁],
    SUBSTRING(x.[入居者旧郵便番号], 8, 1) AS [入居者旧郵便番号第７桁],
    x.[入居者住所１],
    x.[入居者電話番号２],
    x.[入居者勤務先名],
    x.[入居者勤務先郵便番号],
    x.[入居者勤務先住所１],
    x.[入居者勤務先住所２],
    x.[入居者勤務先電話番号],
    x.[入居者摘要]
FROM dbo.[T入居者] x
GO

CREATE VIEW dbo.[Q保証人2] AS
SELECT
    x.[保証人コード],
    x.[保証人名],
    x.[保証人フリガナ],
    x.[保証人敬称],
    x.[保証人郵便番号],
    x.[保証人住所１],
    x.[保証人住所２],
    x.[保証人電話番号１],
    SUBSTRING(x.[保証人郵便番号], 1, 1) AS [保証人郵便番号第１桁],
    SUBSTRING(x.[保証人郵便番号], 2, 1) AS [保証人郵便番号第２桁],
    SUBSTRING(x.[保証人郵便番号], 3, 1) AS [保証人郵便番号第３桁],
    SUBSTRING(x.[保証人郵便番号], 5, 1) AS [保証人郵便番号第４桁],
    SUBSTRING(x.[保証人郵便番号], 6, 1) AS [保証人郵便番号第５桁],
    SUBSTRING(x.[保証人郵便番号], 7, 1) AS [保証人郵便番号第６桁],
    SUBSTRING(x.[保証人郵便番号], 8, 1) AS [保証人郵便番号第７桁],
    x.[保証人電話番号２],
    x.[保証人勤務先名],
    x.[保証人勤務先郵便番号],
    x.[保証人勤務先住所１],
    x.[保証人勤務先住所２],
    x.[保証人勤務先電話番号],
    x.[保証人摘要]
FROM dbo.[T保証人] x
GO

CREATE VIEW dbo.[Q担当者履歴] AS
SELECT
    ISNULL(a.[担当者コード], N'') AS [担当者コード],
    t.[担当者名],
    t.[担当者フリガナ],
    d.[部署名],
    y.[役職名],
    g.[等級名],
    a.[明細コード],
    a.[部署コード],
    a.[役職コード],
    a.[等級コード],
    a.[摘要],
    t.[担当者郵便番号],
    t.[担当者住所１],
    t.[担当者住所２],
    t.[担当者電話番号１],
    t.[担当者電話番号２],
    t.[県],
    t.[知事大臣],
    t.[宅建主任者登録番号],
    t.[登録年月日],
    t.[有効期限年月日],
    t.[担当者携帯電話番号],
    t.[担当者Mail],
    t.[担当者銀行コード],
    t.[担当者銀行支店コード],
    t.[担当者銀行支コード名代入用],
    t.[担当者銀行支店名代入用],
    t.[担当者口座種別],
    t.[担当者口座番号],
    t.[担当者口座名義],
    t.[担当者摘要],
    a.[年月日]
FROM dbo.[T担当者履歴] a
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = a.[担当者コード]
LEFT JOIN dbo.[T部署] d ON d.[部署コード] = a.[部署コード]
LEFT JOIN dbo.[T役職] y ON y.[役職コード] = a.[役職コード]
LEFT JOIN dbo.[T等級] g ON g.[等級コード] = a.[等級コード]
GO

CREATE VIEW dbo.[Q担当者予定表] AS
SELECT
    a.[明細コード],
    a.[担当者コード],
    t.[担当者名],
    a.[日付],
    a.[予定],
    a.[実績]
FROM dbo.[T予定表] a
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = a.[担当者コード]
GO

CREATE VIEW dbo.[Q社員予定表] AS
SELECT
    a.[担当者コード],
    t.[担当者名],
    a.[日付],
    CASE DATEDIFF(day, '1900-01-01', a.[日付]) % 7 WHEN 0 THEN N'月曜日' WHEN 1 THEN N'火曜日' WHEN 2 THEN N'水曜日' WHEN 3 THEN N'木曜日' WHEN 4 THEN N'金曜日' WHEN 5 THEN N'土曜日' WHEN 6 THEN N'日曜日' END AS [曜日],
    a.[予定],
    a.[実績],
    a.[明細コード]
FROM dbo.[T予定表] a
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = a.[担当者コード]
GO

CREATE VIEW dbo.[Q物件サブ] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[指定場所],
    ISNULL(b.[物件名称], N'') + N'（' + ISNULL(b.[指定場所], N'') + N'）' AS [物件名称２],
    ISNULL(b.[都道府県コード], N'') AS [都道府県コード],
    p.[都道府県名],
    ISNULL(b.[市区町村コード], N'') AS [市区町村コード],
    c.[市区町村名],
    b.[丁目],
    b.[番地],
    ISNULL(b.[貸主コード], N'') AS [貸主コード],
    k.[貸主名],
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    ISNULL(b.[入居者コード], N'') AS [入居者コード],
    n.[入居者名],
    ISNULL(b.[保証人コード], N'') AS [保証人コード],
    h.[保証人名],
    b.[入居有無]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
LEFT JOIN dbo.[T入居者] n ON n.[入居者コード] = b.[入居者コード]
LEFT JOIN dbo.[T保証人] h ON h.[保証人コード] = b.[保証人コード]
LEFT JOIN dbo.[T都道府県] p ON p.[都道府県コード] = b.[都道府県コード]
LEFT JOIN dbo.[T市区町村] c ON c.[市区町村コード] = b.[市区町村コード]
GO

CREATE VIEW dbo.[Q物件ツリー] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[種類],
    b.[貸主コード],
    k.[貸主名],
    b.[借主コード],
    s.[借主名],
    b.[入居者コード],
    n.[入居者名],
    b.[保証人コード],
    h.[保証人名]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
LEFT JOIN dbo.[T入居者] n ON n.[入居者コード] = b.[入居者コード]
LEFT JOIN dbo.[T保証人] h ON h.[保証人コード] = b.[保証人コード]
GO

CREATE VIEW dbo.[Q物件コンボボックス] AS
SELECT
    b.[物件コード],
    b.[種類],
    b.[物件名称],
    b.[指定場所],
    b.[物件名称フリガナ],
    ISNULL(b.[物件名称], N'') + N'（' + ISNULL(b.[指定場所], N'') + N'）' AS [物件名称２],
    ISNULL(b.[貸主コード], N'') AS [貸主コード],
    k.[貸主名],
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    b.[グループコード],
    b.[グループ名]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
GO

CREATE VIEW dbo.[Q物件グループコンボボックス] AS
SELECT DISTINCT b.[グループコード], b.[グループ名]
FROM dbo.[T物件情報] b
WHERE b.[グループコード] IS NOT NULL AND b.[グループコード] <> N''
GO

CREATE VIEW dbo.[Q物件グループコンボボックス２] AS
SELECT DISTINCT b.[グループコード], b.[グループ名]
FROM dbo.[T物件情報] b
WHERE b.[グループコード] IS NOT NULL AND b.[グループコード] <> N''
GO

CREATE VIEW dbo.[Q借主コンボボックス２] AS
SELECT
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    s.[借主フリガナ],
    b.[物件コード],
    b.[物件名称],
    b.[指定場所],
    ISNULL(s.[借主名], N'') + N'（' + ISNULL(b.[物件名称], N'') + N' ' + ISNULL(b.[指定場所], N'') + N'）' AS [借主名2]
FROM dbo.[T物件情報] b
INNER JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
GO

CREATE VIEW dbo.[Q通常の入金者コンボボックス] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[指定場所],
    b.[通常の入金者],
    ISNULL(b.[物件名称], N'') + N'（' + ISNULL(b.[指定場所], N'') + N'）' AS [物件名称２],
    ISNULL(b.[通常の入金者], N'') + N'（' + b.[物件コード] + N'）' AS [通常の入金者２]
FROM dbo.[T物件情報] b
GO

CREATE VIEW dbo.[Q物件賃料共益費駐車場代金合計] AS
SELECT
    b.[物件コード],
    b.[種類],
    b.[物件名称],
    b.[指定場所],
    b.[賃料],
    b.[共益費の金額],
    b.[駐車場の金額],
    ISNULL(b.[賃料], 0) + ISNULL(b.[共益費の金額], 0) + ISNULL(b.[駐車場の金額], 0) AS [賃料共益費駐車場代金合計],
    b.[通常の入金者]
FROM dbo.[T物件情報] b
GO

CREATE VIEW dbo.[Q物件一覧表] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[指定場所],
    b.[種類],
    b.[賃料],
    t.[担当者名],
    c.[市区町村名],
    b.[丁目],
    b.[番地],
    m.[間取り名],
    z.[構造名],
    r.[鉄道名],
    b.[占有面積],
    b.[未定既定],
    b.[入居有無],
    e.[駅名],
    q.[設備１],
    q.[設備２],
    q.[設備３],
    q.[設備４],
    q.[設備５],
    q.[設備６],
    q.[設備７],
    q.[設備８],
    q.[設備９],
    q.[設備１０],
    q.[設備１１],
    q.[設備１２],
    q.[設備１３],
    q.[設備１４],
    q.[設備１５],
    q.[設備１６],
    q.[設備１７],
    q.[設備１８],
    q.[設備１９],
    q.[設備２０],
    q.[設備２１],
    q.[設備２２],
    q.[設備２３],
    q.[設備２４],
    q.[設備２５],
    q.[設備２６],
    q.[設備２７],
    q.[設備２８],
    q.[設備２９],
    q.[設備３０],
    b.[設備１チェック],
    b.[設備２チェック],
    b.[設備３チェック],
    b.[設備４チェック],
    b.[設備５チェック],
    b.[設備６チェック],
    b.[設備７チェック],
    b.[設備８チェック],
    b.[設備９チェック],
    b.[設備１０チェック],
    b.[設備１１チェック],
    b.[設備１２チェック],
    b.[設備１３チェック],
    b.[設備１４チェック],
    b.[設備１５チェック],
    b.[設備１６チェック],
    b.[設備１７チェック],
    b.[設備１８チェック],
    b.[設備１９チェック],
    b.[設備２０チェック],
    b.[設備２１チェック],
    b.[設備２２チェック],
    b.[設備２３チェック],
    b.[設備２４チェック],
    b.[設備２５チェック],
    b.[設備２６チェック],
    b.[設備２７チェック],
    b.[設備２８チェック],
    b.[設備２９チェック],
    b.[設備３０チェック]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
LEFT JOIN dbo.[T市区町村] c ON c.[市区町村コード] = b.[市区町村コード]
LEFT JOIN dbo.[T間取り] m ON m.[間取りコード] = b.[間取りコード]
LEFT JOIN dbo.[T構造] z ON z.[構造コード] = b.[構造コード]
LEFT JOIN dbo.[T鉄道] r ON r.[鉄道コード] = b.[鉄道コード]
LEFT JOIN dbo.[T駅名] e ON e.[駅コード] = b.[駅コード]
LEFT JOIN dbo.[T設備項目] q ON 1 = 1
GO

CREATE VIEW dbo.[Q設備レポート] AS
SELECT
    b.[物件コード],
    q.[設備１],
    q.[設備２],
    q.[設備３],
    q.[設備４],
    q.[設備５],
    q.[設備６],
    q.[設備７],
    q.[設備８],
    q.[設備９],
    q.[設備１０],
    q.[設備１１],
    q.[設備１２],
    q.[設備１３],
    q.[設備１４],
    q.[設備１５],
    q.[設備１６],
    q.[設備１７],
    q.[設備１８],
    q.[設備１９],
    q.[設備２０],
    q.[設備２１],
    q.[設備２２],
    q.[設備２３],
    q.[設備２５],
    q.[設備２６],
    q.[設備２７],
    q.[設備２８],
    q.[設備２９],
    q.[設備３０],
    b.[設備１チェック],
    b.[設備２チェック],
    b.[設備３チェック],
    b.[設備４チェック],
    b.[設備５チェック],
    b.[設備６チェック],
    b.[設備７チェック],
    b.[設備８チェック],
    b.[設備９チェック],
    b.[設備１０チェック],
    b.[設備１１チェック],
    b.[設備１２チェック],
    b.[設備１３チェック],
    b.[設備１４チェック],
    b.[設備１５チェック],
    b.[設備１６チェック],
    b.[設備１７チェック],
    b.[設備１８チェック],
    b.[設備１９チェック],
    b.[設備２０チェック],
    b.[設備２１チェック],
    b.[設備２２チェック],
    b.[設備２３チェック],
    b.[設備２４チェック],
    b.[設備２５チェック],
    b.[設備２６チェック],
    b.[設備２７チェック],
    b.[設備２８チェック],
    b.[設備２９チェック],
    b.[設備３０チェック],
    CASE WHEN b.[設備１チェック] = 1 THEN q.[設備１] END AS [設備表示１],
    CASE WHEN b.[設備２チェック] = 1 THEN q.[設備２] END AS [設備表示２],
    CASE WHEN b.[設備３チェック] = 1 THEN q.[設備３] END AS [設備表示３],
    CASE WHEN b.[設備４チェック] = 1 THEN q.[設備４] END AS [設備表示４],
    CASE WHEN b.[設備５チェック] = 1 THEN q.[設備５] END AS [設備表示５],
    CASE WHEN b.[設備６チェック] = 1 THEN q.[設備６] END AS [設備表示６],
    CASE WHEN b.[設備７チェック] = 1 THEN q.[設備７] END AS [設備表示７],
    CASE WHEN b.[設備８チェック] = 1 THEN q.[設備８] END AS [設備表示８],
    CASE WHEN b.[設備９チェック] = 1 THEN q.[設備９] END AS [設備表示９],
    CASE WHEN b.[設備１０チェック] = 1 THEN q.[設備１０] END AS [設備表示１０],
    CASE WHEN b.[設備１１チェック] = 1 THEN q.[設備１１] END AS [設備表示１１],
    CASE WHEN b.[設備１２チェック] = 1 THEN q.[設備１２] END AS [設備表示１２],
    CASE WHEN b.[設備１３チェック] = 1 THEN q.[設備１３] END AS [設備表示１３],
    CASE WHEN b.[設備１４チェック] = 1 THEN q.[設備１４] END AS [設備表示１４],
    CASE WHEN b.[設備１５チェック] = 1 THEN q.[設備１５] END AS [設備表示１５],
    CASE WHEN b.[設備１６チェック] = 1 THEN q.[設備１６] END AS [設備表示１６],
    CASE WHEN b.[設備１７チェック] = 1 THEN q.[設備１７] END AS [設備表示１７],
    CASE WHEN b.[設備１８チェック] = 1 THEN q.[設備１８] END AS [設備表示１８],
    CASE WHEN b.[設備１９チェック] = 1 THEN q.[設備１９] END AS [設備表示１９],
    CASE WHEN b.[設備２０チェック] = 1 THEN q.[設備２０] END AS [設備表示２０],
    CASE WHEN b.[設備２１チェック] = 1 THEN q.[設備２１] END AS [設備表示２１],
    CASE WHEN b.[設備２２チェック] = 1 THEN q.[設備２２] END AS [設備表示２２],
    CASE WHEN b.[設備２３チェック] = 1 THEN q.[設備２３] END AS [設備表示２３],
    CASE WHEN b.[設備２４チェック] = 1 THEN q.[設備２４] END AS [設備表示２４],
    CASE WHEN b.[設備２５チェック] = 1 THEN q.[設備２５] END AS [設備表示２５],
    CASE WHEN b.[設備２６チェック] = 1 THEN q.[設備２６] END AS [設備表示２６],
    CASE WHEN b.[設備２７チェック] = 1 THEN q.[設備２７] END AS [設備表示２７],
    CASE WHEN b.[設備２８チェック] = 1 THEN q.[設備２８] END AS [設備表示２８],
    CASE WHEN b.[設備２９チェック] = 1 THEN q.[設備２９] END AS [設備表示２９],
    CASE WHEN b.[設備３０チェック] = 1 THEN q.[設備３０] END AS [設備表示３０]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T設備項目] q ON 1 = 1
GO

CREATE VIEW dbo.[Q設備レポート2] AS
SELECT
    b.[物件コード],
    CASE WHEN b.[設備１チェック] = 1 THEN q.[設備１] END AS [設備表示１],
    CASE WHEN b.[設備２チェック] = 1 THEN q.[設備２] END AS [設備表示２],
    CASE WHEN b.[設備３チェック] = 1 THEN q.[設備３] END AS [設備表示３],
    CASE WHEN b.[設備４チェック] = 1 THEN q.[設備４] END AS [設備表示４],
    CASE WHEN b.[設備５チェック] = 1 THEN q.[設備５] END AS [設備表示５],
    CASE WHEN b.[設備６チェック] = 1 THEN q.[設備６] END AS [設備表示６],
    CASE WHEN b.[設備７チェック] = 1 THEN q.[設備７] END AS [設備表示７],
    CASE WHEN b.[設備８チェック] = 1 THEN q.[設備８] END AS [設備表示８],
    CASE WHEN b.[設備９チェック] = 1 THEN q.[設備９] END AS [設備表示９],
    CASE WHEN b.[設備１０チェック] = 1 THEN q.[設備１０] END AS [設備表示１０],
    CASE WHEN b.[設備１１チェック] = 1 THEN q.[設備１１] END AS [設備表示１１],
    CASE WHEN b.[設備１２チェック] = 1 THEN q.[設備１２] END AS [設備表示１２],
    CASE WHEN b.[設備１３チェック] = 1 THEN q.[設備１３] END AS [設備表示１３],
    CASE WHEN b.[設備１４チェック] = 1 THEN q.[設備１４] END AS [設備表示１４],
    CASE WHEN b.[設備１５チェック] = 1 THEN q.[設備１５] END AS [設備表示１５],
    CASE WHEN b.[設備１６チェック] = 1 THEN q.[設備１６] END AS [設備表示１６],
    CASE WHEN b.[設備１７チェック] = 1 THEN q.[設備１７] END AS [設備表示１７],
    CASE WHEN b.[設備１８チェック] = 1 THEN q.[設備１８] END AS [設備表示１８],
    CASE WHEN b.[設備１９チェック] = 1 THEN q.[設備１９] END AS [設備表示１９],
    CASE WHEN b.[設備２０チェック] = 1 THEN q.[設備２０] END AS [設備表示２０],
    CASE WHEN b.[設備２１チェック] = 1 THEN q.[設備２１] END AS [設備表示２１],
    CASE WHEN b.[設備２２チェック] = 1 THEN q.[設備２２] END AS [設備表示２２],
    CASE WHEN b.[設備２３チェック] = 1 THEN q.[設備２３] END AS [設備表示２３],
    CASE WHEN b.[設備２４チェック] = 1 THEN q.[設備２４] END AS [設備表示２４],
    CASE WHEN b.[設備２５チェック] = 1 THEN q.[設備２５] END AS [設備表示２５],
    CASE WHEN b.[設備２６チェック] = 1 THEN q.[設備２６] END AS [設備表示２６],
    CASE WHEN b.[設備２７チェック] = 1 THEN q.[設備２７] END AS [設備表示２７],
    CASE WHEN b.[設備２８チェック] = 1 THEN q.[設備２８] END AS [設備表示２８],
    CASE WHEN b.[設備２９チェック] = 1 THEN q.[設備２９] END AS [設備表示２９],
    CASE WHEN b.[設備３０チェック] = 1 THEN q.[設備３０] END AS [設備表示３０]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T設備項目] q ON 1 = 1
GO

CREATE VIEW dbo.[Q物件レポート] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[物件名称フリガナ],
    b.[種類],
    b.[担当者コード],
    t.[担当者名],
    b.[都道府県コード],
    p.[都道府県名],
    b.[市区町村コード],
    c.[市区町村名],
    b.[間取りコード],
    m.[間取り名],
    b.[構造コード],
    z.[構造名],
    b.[鉄道コード],
    r.[鉄道名],
    b.[駅コード],
    e.[駅名],
    b.[貸主コード],
    k.[貸主名],
    k.[貸主フリガナ],
    k.[貸主敬称],
    k.[貸主郵便番号],
    k.[貸主住所１],
    k.[貸主住所２],
    k.[貸主電話番号１],
    b.[借主コード],
    s.[借主名],
    s.[借主郵便番号],
    s.[借主住所１],
    s.[借主住所２],
    s.[法人個人の別],
    b.[入居者コード],
    n.[入居者名],
    n.[入居者敬称],
    b.[保証人コード],
    h.[保証人名],
    h.[保証人敬称],
    t.[宅建主任者登録番号],
    t.[県],
    b.[郵便番号],
    b.[丁目],
    b.[番地],
    b.[占有面積],
    b.[方角],
    CONVERT(nvarchar(10), b.[建築年], 111) AS [建築年],
    b.[階建て],
    b.[階],
    b.[住居種類],
    b.[集合種類],
    b.[摘要],
    b.[未定既定],
    b.[バス所要時間],
    b.[徒歩所要時間],
    b.[賃料],
    b.[共益費の有無],
    b.[共益費の金額],
    b.[礼金の有無],
    b.[礼金の月数],
    b.[礼金の金額],
    b.[敷金の有無],
    b.[敷金の月数],
    b.[敷金の金額],
    b.[更新料の有無],
    b.[更新料の月数],
    b.[更新料の金額],
    b.[その他の有無],
    b.[その他の金額],
    b.[その他項目],
    b.[駐車場の有無],
    b.[駐車場の金額],
    b.[入居有無],
    b.[即時入居],
    CONVERT(nvarchar(10), b.[入居可能年月日], 111) AS [入居可能年月日],
    b.[法人個人],
    b.[業者管理の有無],
    CONVERT(nvarchar(10), b.[入居年月日], 111) AS [入居年月日],
    CONVERT(nvarchar(10), b.[更新年月日], 111) AS [更新年月日],
    CONVERT(nvarchar(10), b.[退去年月日], 111) AS [退去年月日],
    b.[契約内容],
    b.[特約事項],
    b.[退去時費用４金額],
    b.[入居時費用１],
    b.[入居時費用２],
    b.[入居時費用３],
    b.[入居時費用４],
    b.[入居時費用１金額],
    b.[入居時費用２金額],
    b.[入居時費用３金額],
    b.[入居時費用４金額],
    b.[退去時費用１],
    b.[退去時費用２],
    b.[退去時費用３],
    b.[退去時費用４],
    b.[退去時費用１金額],
    b.[退去時費用２金額],
    b.[退去時費用３金額],
    b.[支払日],
    b.[支払銀行名],
    b.[支払銀行支店名],
    b.[支払口座種別],
    b.[支払口座番号],
    b.[支払口座名義],
    b.[支払口座名義フリガナ],
    b.[通常の入金者],
    b.[火災保険の金額],
    b.[保険者],
    b.[画像パス１],
    b.[画像パス２],
    b.[画像パス３],
    b.[画像パス４],
    b.[画像パス５],
    b.[画像パス６],
    b.[画像パス７],
    b.[画像パス８],
    b.[画像パス９],
    b.[画像パス１０],
    b.[画像パス１１],
    b.[画像パス１２],
    b.[共同仲介者県],
    b.[共同仲介者知事大臣],
    b.[共同仲介者免許回数],
    b.[共同仲介者免許番号],
    CONVERT(nvarchar(10), b.[共同仲介者免許年月日], 111) AS [共同仲介者免許年月日],
    b.[共同仲介者主たる事務所所在地],
    b.[共同仲介者商号],
    b.[共同仲介者代表者氏名],
    b.[共同仲介者宅建主任],
    b.[共同仲介者宅建主任県省庁],
    b.[共同仲介者宅建主任知事大臣],
    b.[共同仲介者電話番号],
    b.[共同仲介者宅地建物取引業保証協会の名称及び所在地],
    b.[共同仲介者宅建主任登録番号],
    b.[共同仲介者所属地方本部の名前及び所在地],
    b.[共同仲介者弁済業務保証金の供託所及び所在地],
    b.[txtImageNote],
    b.[駐車場床状態],
    b.[駐車場屋根の有無],
    b.[車種],
    b.[車両ナンバー],
    b.[指定場所],
    b.[持参振込別],
    b.[持参先],
    b.[前当翌],
    b.[住居表示上の所在地],
    b.[号室],
    b.[登記簿上の所在地],
    b.[登記簿上の所有者氏名],
    b.[貸主との関係],
    b.[登記簿上の所有者住所],
    b.[宅地建物取引業保証協会の名称及び所在地],
    b.[所属地方本部の名前及び所在地],
    b.[弁済業務保証金の供託所及び所在地],
    CONVERT(nvarchar(10), b.[自], 111) AS [自],
    CONVERT(nvarchar(10), b.[至], 111) AS [至],
    b.[管理の委託先],
    b.[管理の委託先郵便番号],
    b.[管理の委託先住所１],
    b.[管理の委託先住所２],
    b.[管理の委託先電話番号],
    b.[管理の委託先担当者氏名],
    b.[賃貸住宅管理業者登録番号],
    b.[賃貸不動産管理士賃貸不動産経営管理士],
    b.[全国賃貸不動産管理業協会会員番号],
    b.[所有権にかかる権利に関する事項甲区],
    b.[仮登記],
    b.[仮差押],
    b.[差押],
    b.[所有権以外の権利乙区],
    b.[抵当権],
    b.[根抵当権],
    b.[新住宅市街地開発法],
    b.[新都市基盤整備法],
    b.[流通業務市街地整備法],
    b.[農地法],
    b.[制限の概要],
    b.[飲用水],
    b.[電力会社],
    b.[ガス],
    b.[排水],
    b.[浄化槽],
    CONVERT(nvarchar(10), b.[飲用水整備予定], 111) AS [飲用水整備予定],
    CONVERT(nvarchar(10), b.[電気整備予定], 111) AS [電気整備予定],
    CONVERT(nvarchar(10), b.[ガス整備予定], 111) AS [ガス整備予定],
    CONVERT(nvarchar(10), b.[排水整備予定], 111) AS [排水整備予定],
    b.[飲用水整備予定備考],
    b.[飲用水２],
    b.[電気整備予定備考],
    b.[ガス整備予定備考],
    b.[排水整備予定備考],
    b.[建物の形状および構造],
    b.[主要構造部内外装の仕上げ],
    b.[設備の設置および構造],
    b.[設備備考],
    b.[保全措置を講ずるかどうか],
    b.[保全措置を行う機関],
    b.[金銭貸借のあっせんの有無],
    b.[内容],
    b.[金銭の貸借が成立しないときの措置],
    b.[当該建物の存する区域],
    b.[アスベスト石綿使用調査の記録の有無],
    b.[アスベスト石綿使用調査の内容等],
    b.[耐震診断の有無],
    b.[耐震診断の内容等],
    b.[用途制限],
    b.[ペットの飼育],
    b.[ピアノ楽器等の演奏],
    b.[制限その他テキスト],
    b.[制限その他],
    b.[利用制限],
    b.[用途制限２],
    b.[ペットの飼育２],
    b.[ピアノ楽器等の演奏２],
    b.[制限その他２テキスト],
    b.[制限その他２],
    b.[利用制限２],
    b.[電気３],
    b.[アンペア],
    b.[電気メーター],
    b.[動力],
    b.[ガス３],
    b.[ガスメーター],
    b.[コンロ３],
    b.[ガスチェック],
    b.[電気チェック],
    b.[台所３],
    b.[流しチェック],
    b.[調理台チェック],
    b.[オープンチェック],
    b.[食器棚チェック],
    b.[換気扇チェック],
    b.[レンジフードチェック],
    b.[トイレ３],
    b.[トイレ３の２],
    b.[トイレ３の４],
    b.[トイレ３の３],
    b.[浴室３],
    b.[シャワー],
    b.[洗面所３],
    b.[洗面器チェック],
    b.[鏡チェック],
    b.[給湯３],
    b.[厨房チェック],
    b.[浴室チェック],
    b.[洗面チェック],
    b.[洗濯チェック],
    b.[その他給湯テキスト],
    b.[その他給湯チェック],
    b.[電気チェック２],
    b.[ガスチェック２],
    b.[冷暖房３],
    b.[配管スリーブ],
    b.[エアコン],
    b.[セントラルヒーティング],
    b.[照明３],
    b.[備付家具３],
    b.[下駄箱チェック],
    b.[クローゼットチェック],
    b.[冷蔵庫チェック],
    b.[その他備付家具テキスト],
    b.[その他備付家具チェック],
    b.[エレベータ３],
    b.[人乗り],
    b.[基],
    b.[電話設置３],
    b.[共聴設備３],
    b.[駐車場３],
    b.[駐車場利用],
    b.[駐車場月額],
    b.[駐輪場３],
    b.[駐輪場利用],
    b.[駐輪場月額],
    b.[設備その他３テキスト],
    CAST(NULL AS nvarchar(16)) AS [設備その他４テキスト],
    CAST(NULL AS nvarchar(16)) AS [設備その他５テキスト],
    b.[電気備考],
    b.[ガス備考],
    b.[コンロ備考],
    b.[台所備考],
    b.[トイレ備考],
    b.[浴室備考],
    b.[洗面所備考],
    b.[給湯備考],
    b.[冷暖房備考],
    b.[照明備考],
    b.[備付家具備考],
    b.[エレベータ備考],
    b.[電話設置備考],
    b.[共聴設備備考],
    b.[駐車場備考],
    b.[駐輪場備考],
    b.[設備その他３備考],
    CAST(NULL AS nvarchar(255)) AS [設備その他４備考],
    CAST(NULL AS nvarchar(255)) AS [設備その他５備考],
    b.[添付資料１],
    b.[添付資料２],
    b.[添付資料３],
    b.[添付資料４],
    b.[添付資料５],
    b.[添付資料６],
    b.[添付資料７],
    b.[添付資料８],
    b.[添付資料９],
    b.[添付資料１０],
    b.[添付資料備考],
    b.[貸与品],
    q.[設備１],
    q.[設備２],
    q.[設備３],
    q.[設備４],
    q.[設備５],
    q.[設備６],
    q.[設備７],
    q.[設備８],
    q.[設備９],
    q.[設備１０],
    q.[設備１１],
    q.[設備１２],
    q.[設備１３],
    q.[設備１４],
    q.[設備１５],
    q.[設備１６],
    q.[設備１７],
    q.[設備１８],
    q.[設備１９],
    q.[設備２０],
    q.[設備２１],
    q.[設備２２],
    q.[設備２３],
    q.[設備２４],
    q.[設備２５],
    q.[設備２６],
    q.[設備２７],
    q.[設備２８],
    q.[設備２９],
    q.[設備３０],
    b.[設備１チェック],
    b.[設備２チェック],
    b.[設備３チェック],
    b.[設備４チェック],
    b.[設備５チェック],
    b.[設備６チェック],
    b.[設備７チェック],
    b.[設備８チェック],
    b.[設備９チェック],
    b.[設備１０チェック],
    b.[設備１１チェック],
    b.[設備１２チェック],
    b.[設備１３チェック],
    b.[設備１４チェック],
    b.[設備１５チェック],
    b.[設備１６チェック],
    b.[設備１７チェック],
    b.[設備１８チェック],
    b.[設備１９チェック],
    b.[設備２０チェック],
    b.[設備２１チェック],
    b.[設備２２チェック],
    b.[設備２３チェック],
    b.[設備２４チェック],
    b.[設備２５チェック],
    b.[設備２６チェック],
    b.[設備２７チェック],
    b.[設備２８チェック],
    b.[設備２９チェック],
    b.[設備３０チェック],
    CASE WHEN b.[設備１チェック] = 1 THEN q.[設備１] END AS [設備表示１],
    CASE WHEN b.[設備２チェック] = 1 THEN q.[設備２] END AS [設備表示２],
    CASE WHEN b.[設備３チェック] = 1 THEN q.[設備３] END AS [設備表示３],
    CASE WHEN b.[設備４チェック] = 1 THEN q.[設備４] END AS [設備表示４],
    CASE WHEN b.[設備５チェック] = 1 THEN q.[設備５] END AS [設備表示５],
    CASE WHEN b.[設備６チェック] = 1 THEN q.[設備６] END AS [設備表示６],
    CASE WHEN b.[設備７チェック] = 1 THEN q.[設備７] END AS [設備表示７],
    CASE WHEN b.[設備８チェック] = 1 THEN q.[設備８] END AS [設備表示８],
    CASE WHEN b.[設備９チェック] = 1 THEN q.[設備９] END AS [設備表示９],
    CASE WHEN b.[設備１０チェック] = 1 THEN q.[設備１０] END AS [設備表示１０],
    CASE WHEN b.[設備１１チェック] = 1 THEN q.[設備１１] END AS [設備表示１１],
    CASE WHEN b.[設備１２チェック] = 1 THEN q.[設備１２] END AS [設備表示１２],
    CASE WHEN b.[設備１３チェック] = 1 THEN q.[設備１３] END AS [設備表示１３],
    CASE WHEN b.[設備１４チェック] = 1 THEN q.[設備１４] END AS [設備表示１４],
    CASE WHEN b.[設備１５チェック] = 1 THEN q.[設備１５] END AS [設備表示１５],
    CASE WHEN b.[設備１６チェック] = 1 THEN q.[設備１６] END AS [設備表示１６],
    CASE WHEN b.[設備１７チェック] = 1 THEN q.[設備１７] END AS [設備表示１７],
    CASE WHEN b.[設備１８チェック] = 1 THEN q.[設備１８] END AS [設備表示１８],
    CASE WHEN b.[設備１９チェック] = 1 THEN q.[設備１９] END AS [設備表示１９],
    CASE WHEN b.[設備２０チェック] = 1 THEN q.[設備２０] END AS [設備表示２０],
    CASE WHEN b.[設備２１チェック] = 1 THEN q.[設備２１] END AS [設備表示２１],
    CASE WHEN b.[設備２２チェック] = 1 THEN q.[設備２２] END AS [設備表示２２],
    CASE WHEN b.[設備２３チェック] = 1 THEN q.[設備２３] END AS [設備表示２３],
    CASE WHEN b.[設備２４チェック] = 1 THEN q.[設備２４] END AS [設備表示２４],
    CASE WHEN b.[設備２５チェック] = 1 THEN q.[設備２５] END AS [設備表示２５],
    CASE WHEN b.[設備２６チェック] = 1 THEN q.[設備２６] END AS [設備表示２６],
    CASE WHEN b.[設備２７チェック] = 1 THEN q.[設備２７] END AS [設備表示２７],
    CASE WHEN b.[設備２８チェック] = 1 THEN q.[設備２８] END AS [設備表示２８],
    CASE WHEN b.[設備２９チェック] = 1 THEN q.[設備２９] END AS [設備表示２９],
    CASE WHEN b.[設備３０チェック] = 1 THEN q.[設備３０] END AS [設備表示３０]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
LEFT JOIN dbo.[T入居者] n ON n.[入居者コード] = b.[入居者コード]
LEFT JOIN dbo.[T保証人] h ON h.[保証人コード] = b.[保証人コード]
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
LEFT JOIN dbo.[T都道府県] p ON p.[都道府県コード] = b.[都道府県コード]
LEFT JOIN dbo.[T市区町村] c ON c.[市区町村コード] = b.[市区町村コード]
LEFT JOIN dbo.[T間取り] m ON m.[間取りコード] = b.[間取りコード]
LEFT JOIN dbo.[T構造] z ON z.[構造コード] = b.[構造コード]
LEFT JOIN dbo.[T鉄道] r ON r.[鉄道コード] = b.[鉄道コード]
LEFT JOIN dbo.[T駅名] e ON e.[駅コード] = b.[駅コード]
LEFT JOIN dbo.[T設備項目] q ON 1 = 1
GO

CREATE VIEW dbo.[Q物件２の１] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[物件名称フリガナ],
    b.[指定場所],
    t.[担当者名],
    b.[郵便番号],
    p.[都道府県名],
    c.[市区町村名],
    b.[丁目],
    b.[番地],
    ISNULL(p.[都道府県名], N'') + ISNULL(c.[市区町村名], N'') + ISNULL(b.[丁目], N'') + ISNULL(b.[番地], N'') AS [物件住所１],
    b.[物件名称] AS [物件住所２],
    m.[間取り名],
    z.[構造名],
    b.[占有面積],
    b.[方角],
    CONVERT(nvarchar(10), b.[建築年], 111) AS [建築年],
    b.[階建て],
    b.[階],
    b.[未定既定],
    r.[鉄道名],
    e.[駅名],
    b.[バス所要時間],
    b.[徒歩所要時間],
    b.[賃料],
    b.[共益費の有無],
    b.[共益費の金額],
    b.[礼金の有無],
    b.[礼金の月数],
    b.[礼金の金額],
    b.[敷金の有無],
    b.[敷金の月数],
    b.[敷金の金額],
    b.[更新料の有無],
    b.[更新料の月数],
    b.[更新料の金額],
    b.[その他の有無],
    b.[その他項目],
    b.[その他の金額],
    b.[駐車場の有無],
    b.[駐車場の金額],
    b.[業者管理の有無],
    b.[即時入居],
    CONVERT(nvarchar(10), b.[入居可能年月日], 111) AS [入居可能年月日],
    CASE WHEN b.[入居可能年月日] IS NULL THEN NULL WHEN YEAR(b.[入居可能年月日]) * 10000 + MONTH(b.[入居可能年月日]) * 100 + DAY(b.[入居可能年月日]) >= 20190501 THEN N'令和' + CAST(YEAR(b.[入居可能年月日]) - 2018 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[入居可能年月日]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[入居可能年月日]) AS nvarchar(2)) + N'日' WHEN YEAR(b.[入居可能年月日]) * 10000 + MONTH(b.[入居可能年月日]) * 100 + DAY(b.[入居可能年月日]) >= 19890108 THEN N'平成' + CAST(YEAR(b.[入居可能年月日]) - 1988 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[入居可能年月日]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[入居可能年月日]) AS nvarchar(2)) + N'日' ELSE N'昭和' + CAST(YEAR(b.[入居可能年月日]) - 1925 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[入居可能年月日]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[入居可能年月日]) AS nvarchar(2)) + N'日' END AS [入居可能年月日元号],
    b.[法人個人],
    b.[摘要],
    q.[設備１],
    b.[設備１チェック],
    q.[設備２],
    b.[設備２チェック],
    q.[設備３],
    b.[設備３チェック],
    q.[設備４],
    b.[設備４チェック],
    q.[設備５],
    b.[設備５チェック],
    q.[設備６],
    b.[設備６チェック],
    q.[設備７],
    b.[設備７チェック],
    q.[設備８],
    b.[設備８チェック],
    q.[設備９],
    b.[設備９チェック],
    q.[設備１０],
    b.[設備１０チェック],
    q.[設備１１],
    b.[設備１１チェック],
    q.[設備１２],
    b.[設備１２チェック],
    q.[設備１３],
    b.[設備１３チェック],
    q.[設備１４],
    b.[設備１４チェック],
    q.[設備１５],
    b.[設備１５チェック],
    q.[設備１６],
    b.[設備１６チェック],
    q.[設備１７],
    b.[設備１７チェック],
    q.[設備１８],
    b.[設備１８チェック],
    q.[設備１９],
    b.[設備１９チェック],
    q.[設備２０],
    b.[設備２０チェック],
    q.[設備２１],
    b.[設備２１チェック],
    q.[設備２２],
    b.[設備２２チェック],
    q.[設備２３],
    b.[設備２３チェック],
    q.[設備２４],
    b.[設備２４チェック],
    q.[設備２５],
    b.[設備２５チェック],
    q.[設備２６],
    b.[設備２６チェック],
    q.[設備２７],
    b.[設備２７チェック],
    q.[設備２８],
    b.[設備２８チェック],
    q.[設備２９],
    b.[設備２９チェック],
    q.[設備３０],
    b.[設備３０チェック],
    CASE WHEN b.[設備１チェック] = 1 THEN q.[設備１] END AS [設備表示１],
    CASE WHEN b.[設備２チェック] = 1 THEN q.[設備２] END AS [設備表示２],
    CASE WHEN b.[設備３チェック] = 1 THEN q.[設備３] END AS [設備表示３],
    CASE WHEN b.[設備４チェック] = 1 THEN q.[設備４] END AS [設備表示４],
    CASE WHEN b.[設備５チェック] = 1 THEN q.[設備５] END AS [設備表示５],
    CASE WHEN b.[設備６チェック] = 1 THEN q.[設備６] END AS [設備表示６],
    CASE WHEN b.[設備７チェック] = 1 THEN q.[設備７] END AS [設備表示７],
    CASE WHEN b.[設備８チェック] = 1 THEN q.[設備８] END AS [設備表示８],
    CASE WHEN b.[設備９チェック] = 1 THEN q.[設備９] END AS [設備表示９],
    CASE WHEN b.[設備１０チェック] = 1 THEN q.[設備１０] END AS [設備表示１０],
    CASE WHEN b.[設備１１チェック] = 1 THEN q.[設備１１] END AS [設備表示１１],
    CASE WHEN b.[設備１２チェック] = 1 THEN q.[設備１２] END AS [設備表示１２],
    CASE WHEN b.[設備１３チェック] = 1 THEN q.[設備１３] END AS [設備表示１３],
    CASE WHEN b.[設備１４チェック] = 1 THEN q.[設備１４] END AS [設備表示１４],
    CASE WHEN b.[設備１５チェック] = 1 THEN q.[設備１５] END AS [設備表示１５],
    CASE WHEN b.[設備１６チェック] = 1 THEN q.[設備１６] END AS [設備表示１６],
    CASE WHEN b.[設備１７チェック] = 1 THEN q.[設備１７] END AS [設備表示１７],
    CASE WHEN b.[設備１８チェック] = 1 THEN q.[設備１８] END AS [設備表示１８],
    CASE WHEN b.[設備１９チェック] = 1 THEN q.[設備１９] END AS [設備表示１９],
    CASE WHEN b.[設備２０チェック] = 1 THEN q.[設備２０] END AS [設備表示２０],
    CASE WHEN b.[設備２１チェック] = 1 THEN q.[設備２１] END AS [設備表示２１],
    CASE WHEN b.[設備２２チェック] = 1 THEN q.[設備２２] END AS [設備表示２２],
    CASE WHEN b.[設備２３チェック] = 1 THEN q.[設備２３] END AS [設備表示２３],
    CASE WHEN b.[設備２４チェック] = 1 THEN q.[設備２４] END AS [設備表示２４],
    CASE WHEN b.[設備２５チェック] = 1 THEN q.[設備２５] END AS [設備表示２５],
    CASE WHEN b.[設備２６チェック] = 1 THEN q.[設備２６] END AS [設備表示２６],
    CASE WHEN b.[設備２７チェック] = 1 THEN q.[設備２７] END AS [設備表示２７],
    k.[貸主名],
    s.[借主名],
    k.[貸主フリガナ],
    n.[入居者名],
    h.[保証人名],
    t.[宅建主任者登録番号],
    t.[県],
    b.[住居表示上の所在地],
    b.[号室],
    b.[登記簿上の所在地],
    b.[登記簿上の所有者氏名],
    b.[貸主との関係],
    b.[登記簿上の所有者住所],
    b.[宅地建物取引業保証協会の名称及び所在地],
    b.[所属地方本部の名前及び所在地],
    b.[弁済業務保証金の供託所及び所在地],
    CONVERT(nvarchar(10), b.[自], 111) AS [自],
    CONVERT(nvarchar(10), b.[至], 111) AS [至],
    DATEDIFF(year, b.[自], b.[至]) AS [期間],
    CONVERT(nvarchar(10), b.[入居年月日], 111) AS [入居年月日],
    CONVERT(nvarchar(10), b.[更新年月日], 111) AS [更新年月日],
    CONVERT(nvarchar(10), b.[退去年月日], 111) AS [退去年月日],
    b.[特約事項],
    k.[貸主郵便番号],
    k.[貸主住所１],
    k.[貸主住所２],
    k.[貸主電話番号１],
    b.[支払日],
    b.[支払銀行名],
    b.[支払銀行支店名],
    b.[支払口座種別],
    b.[支払口座番号],
    b.[支払口座名義],
    b.[支払口座名義フリガナ],
    b.[通常の入金者],
    b.[火災保険の金額],
    b.[保険者],
    b.[管理の委託先],
    b.[管理の委託先郵便番号],
    b.[管理の委託先住所１],
    b.[管理の委託先住所２],
    b.[管理の委託先電話番号],
    b.[管理の委託先担当者氏名],
    b.[住居種類],
    b.[所有権にかかる権利に関する事項甲区],
    b.[仮登記],
    b.[仮差押],
    b.[差押],
    b.[所有権以外の権利乙区],
    b.[抵当権],
    b.[根抵当権],
    b.[新住宅市街地開発法],
    b.[新都市基盤整備法],
    b.[流通業務市街地整備法],
    b.[農地法],
    b.[制限の概要],
    b.[飲用水],
    b.[電力会社],
    b.[ガス],
    b.[排水],
    b.[浄化槽],
    CONVERT(nvarchar(10), b.[飲用水整備予定], 111) AS [飲用水整備予定],
    b.[飲用水２],
    CONVERT(nvarchar(10), b.[電気整備予定], 111) AS [電気整備予定],
    CONVERT(nvarchar(10), b.[ガス整備予定], 111) AS [ガス整備予定],
    CONVERT(nvarchar(10), b.[排水整備予定], 111) AS [排水整備予定],
    b.[飲用水整備予定備考],
    b.[電気整備予定備考],
    b.[ガス整備予定備考],
    b.[排水整備予定備考],
    b.[建物の形状および構造],
    b.[主要構造部内外装の仕上げ],
    b.[設備の設置および構造],
    b.[設備備考],
    b.[添付資料１],
    b.[添付資料２],
    b.[添付資料３],
    b.[添付資料４],
    b.[添付資料５],
    b.[添付資料６],
    b.[添付資料７],
    b.[添付資料８],
    b.[添付資料９],
    b.[添付資料１０],
    b.[添付資料備考],
    b.[貸与品],
    b.[共同仲介者県],
    b.[共同仲介者知事大臣],
    b.[共同仲介者免許回数],
    b.[共同仲介者免許番号],
    CONVERT(nvarchar(10), b.[共同仲介者免許年月日], 111) AS [共同仲介者免許年月日],
    b.[共同仲介者主たる事務所所在地],
    b.[共同仲介者商号],
    b.[共同仲介者代表者氏名],
    b.[共同仲介者宅建主任],
    b.[共同仲介者宅建主任県省庁],
    b.[共同仲介者宅建主任知事大臣],
    b.[共同仲介者電話番号],
    b.[共同仲介者宅地建物取引業保証協会の名称及び所在地],
    b.[共同仲介者宅建主任登録番号],
    b.[共同仲介者所属地方本部の名前及び所在地],
    b.[共同仲介者弁済業務保証金の供託所及び所在地],
    b.[画像パス１],
    b.[画像パス２],
    b.[画像パス３],
    b.[画像パス４],
    b.[画像パス５],
    b.[画像パス６],
    b.[画像パス７],
    b.[画像パス８],
    b.[画像パス９],
    b.[画像パス１０],
    b.[画像パス１１],
    b.[貸主コード],
    b.[持参先],
    b.[種類],
    b.[入居有無]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
LEFT JOIN dbo.[T入居者] n ON n.[入居者コード] = b.[入居者コード]
LEFT JOIN dbo.[T保証人] h ON h.[保証人コード] = b.[保証人コード]
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
LEFT JOIN dbo.[T都道府県] p ON p.[都道府県コード] = b.[都道府県コード]
LEFT JOIN dbo.[T市区町村] c ON c.[市区町村コード] = b.[市区町村コード]
LEFT JOIN dbo.[T間取り] m ON m.[間取りコード] = b.[間取りコード]
LEFT JOIN dbo.[T構造] z ON z.[構造コード] = b.[構造コード]
LEFT JOIN dbo.[T鉄道] r ON r.[鉄道コード] = b.[鉄道コード]
LEFT JOIN dbo.[T駅名] e ON e.[駅コード] = b.[駅コード]
LEFT JOIN dbo.[T設備項目] q ON 1 = 1
GO

CREATE VIEW dbo.[Q物件２の２] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[賃料],
    b.[共益費の金額],
    b.[礼金の金額],
    b.[敷金の金額],
    b.[更新料の金額],
    b.[駐車場の金額],
    b.[火災保険の金額],
    b.[その他項目],
    b.[その他の金額],
    b.[保全措置を講ずるかどうか],
    b.[保全措置を行う機関],
    b.[内容],
    b.[金銭貸借のあっせんの有無],
    b.[金銭の貸借が成立しないときの措置],
    b.[当該建物の存する区域],
    b.[アスベスト石綿使用調査の記録の有無],
    b.[アスベスト石綿使用調査の内容等],
    b.[耐震診断の有無],
    b.[耐震診断の内容等],
    b.[用途制限],
    b.[ペットの飼育],
    b.[ピアノ楽器等の演奏],
    b.[制限その他テキスト],
    b.[制限その他],
    b.[利用制限],
    b.[用途制限２],
    b.[ペットの飼育２],
    b.[ピアノ楽器等の演奏２],
    b.[制限その他２テキスト],
    b.[制限その他２],
    b.[利用制限２],
    b.[電気３],
    b.[アンペア],
    b.[電気メーター],
    b.[動力],
    b.[ガス３],
    b.[ガスメーター],
    b.[コンロ３],
    b.[ガスチェック],
    b.[電気チェック],
    b.[台所３],
    b.[流しチェック],
    b.[調理台チェック],
    b.[オープンチェック],
    b.[食器棚チェック],
    b.[換気扇チェック],
    b.[レンジフードチェック],
    b.[トイレ３],
    b.[トイレ３の２],
    b.[トイレ３の３],
    b.[トイレ３の４],
    b.[浴室３],
    b.[シャワー],
    b.[洗面所３],
    b.[洗面器チェック],
    b.[鏡チェック],
    b.[給湯３],
    b.[厨房チェック],
    b.[浴室チェック],
    b.[洗面チェック],
    b.[洗濯チェック],
    b.[その他給湯テキスト],
    b.[その他給湯チェック],
    b.[電気チェック２],
    b.[ガスチェック２],
    b.[冷暖房３],
    b.[配管スリーブ],
    b.[エアコン],
    b.[セントラルヒーティング],
    b.[照明３],
    b.[備付家具３],
    b.[下駄箱チェック],
    b.[クローゼットチェック],
    b.[その他備付家具テキスト],
    b.[その他備付家具チェック],
    b.[冷蔵庫チェック],
    b.[エレベータ３],
    b.[人乗り],
    b.[基],
    b.[電話設置３],
    b.[共聴設備３],
    b.[駐車場３],
    b.[駐車場利用],
    b.[駐車場月額],
    b.[駐輪場３],
    b.[駐輪場利用],
    b.[駐輪場月額],
    b.[設備その他３テキスト],
    CAST(NULL AS nvarchar(16)) AS [設備その他４テキスト],
    CAST(NULL AS nvarchar(16)) AS [設備その他５テキスト],
    b.[電気備考],
    b.[ガス備考],
    b.[コンロ備考],
    b.[台所備考],
    b.[トイレ備考],
    b.[浴室備考],
    b.[洗面所備考],
    b.[給湯備考],
    b.[冷暖房備考],
    b.[照明備考],
    b.[備付家具備考],
    b.[エレベータ備考],
    b.[電話設置備考],
    b.[共聴設備備考],
    b.[駐車場備考],
    b.[駐輪場備考],
    b.[設備その他３備考],
    CAST(NULL AS nvarchar(255)) AS [設備その他４備考],
    CAST(NULL AS nvarchar(255)) AS [設備その他５備考],
    b.[契約内容],
    CASE WHEN b.[自] IS NULL THEN NULL WHEN YEAR(b.[自]) * 10000 + MONTH(b.[自]) * 100 + DAY(b.[自]) >= 20190501 THEN N'令和' + CAST(YEAR(b.[自]) - 2018 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[自]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[自]) AS nvarchar(2)) + N'日' WHEN YEAR(b.[自]) * 10000 + MONTH(b.[自]) * 100 + DAY(b.[自]) >= 19890108 THEN N'平成' + CAST(YEAR(b.[自]) - 1988 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[自]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[自]) AS nvarchar(2)) + N'日' ELSE N'昭和' + CAST(YEAR(b.[自]) - 1925 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[自]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[自]) AS nvarchar(2)) + N'日' END AS [自元号],
    CASE WHEN b.[至] IS NULL THEN NULL WHEN YEAR(b.[至]) * 10000 + MONTH(b.[至]) * 100 + DAY(b.[至]) >= 20190501 THEN N'令和' + CAST(YEAR(b.[至]) - 2018 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[至]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[至]) AS nvarchar(2)) + N'日' WHEN YEAR(b.[至]) * 10000 + MONTH(b.[至]) * 100 + DAY(b.[至]) >= 19890108 THEN N'平成' + CAST(YEAR(b.[至]) - 1988 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[至]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[至]) AS nvarchar(2)) + N'日' ELSE N'昭和' + CAST(YEAR(b.[至]) - 1925 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[至]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[至]) AS nvarchar(2)) + N'日' END AS [至元号],
    DATEDIFF(year, b.[自], b.[至]) AS [期間]
FROM dbo.[T物件情報] b
GO

CREATE VIEW dbo.[Q物件２の２抽出] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[賃料],
    b.[共益費の金額],
    b.[礼金の金額],
    b.[敷金の金額],
    b.[更新料の金額],
    b.[駐車場の金額],
    b.[火災保険の金額],
    b.[その他項目],
    b.[その他の金額],
    b.[保全措置を講ずるかどうか],
    b.[保全措置を行う機関],
    b.[内容],
    b.[金銭貸借のあっせんの有無],
    b.[金銭の貸借が成立しないときの措置],
    b.[当該建物の存する区域],
    b.[アスベスト石綿使用調査の記録の有無],
    b.[アスベスト石綿使用調査の内容等],
    b.[耐震診断の有無],
    b.[耐震診断の内容等],
    b.[用途制限],
    b.[ペットの飼育],
    b.[ピアノ楽器等の演奏],
    b.[制限その他テキスト],
    b.[制限その他],
    b.[利用制限],
    b.[用途制限２],
    b.[ペットの飼育２],
    b.[ピアノ楽器等の演奏２],
    b.[制限その他２テキスト],
    b.[制限その他２],
    b.[利用制限２],
    b.[電気３],
    b.[アンペア],
    b.[電気メーター],
    b.[動力],
    b.[ガス３],
    b.[ガスメーター],
    b.[コンロ３],
    b.[ガスチェック],
    b.[電気チェック],
    b.[台所３],
    b.[流しチェック],
    b.[調理台チェック],
    b.[オープンチェック],
    b.[食器棚チェック],
    b.[換気扇チェック],
    b.[レンジフードチェック],
    b.[トイレ３],
    b.[トイレ３の２],
    b.[トイレ３の３],
    b.[トイレ３の４],
    b.[浴室３],
    b.[シャワー],
    b.[洗面所３],
    b.[洗面器チェック],
    b.[鏡チェック],
    b.[給湯３],
    b.[厨房チェック],
    b.[浴室チェック],
    b.[洗面チェック],
    b.[洗濯チェック],
    b.[その他給湯テキスト],
    b.[その他給湯チェック],
    b.[電気チェック２],
    b.[ガスチェック２],
    b.[冷暖房３],
    b.[配管スリーブ],
    b.[エアコン],
    b.[セントラルヒーティング],
    b.[照明３],
    b.[備付家具３],
    b.[下駄箱チェック],
    b.[クローゼットチェック],
    b.[その他備付家具テキスト],
    b.[その他備付家具チェック],
    b.[冷蔵庫チェック],
    b.[エレベータ３],
    b.[人乗り],
    b.[基],
    b.[電話設置３],
    b.[共聴設備３],
    b.[駐車場３],
    b.[駐車場利用],
    b.[駐車場月額],
    b.[駐輪場３],
    b.[駐輪場利用],
    b.[駐輪場月額],
    b.[設備その他１テキスト],
    b.[設備その他２テキスト],
    b.[設備その他３テキスト],
    t.[知事大臣] AS [担当者知事大臣],
    b.[設備その他１備考],
    b.[設備その他２備考],
    b.[設備その他３備考],
    b.[契約内容],
    CASE WHEN b.[自] IS NULL THEN NULL WHEN YEAR(b.[自]) * 10000 + MONTH(b.[自]) * 100 + DAY(b.[自]) >= 20190501 THEN N'令和' + CAST(YEAR(b.[自]) - 2018 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[自]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[自]) AS nvarchar(2)) + N'日' WHEN YEAR(b.[自]) * 10000 + MONTH(b.[自]) * 100 + DAY(b.[自]) >= 19890108 THEN N'平成' + CAST(YEAR(b.[自]) - 1988 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[自]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[自]) AS nvarchar(2)) + N'日' ELSE N'昭和' + CAST(YEAR(b.[自]) - 1925 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[自]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[自]) AS nvarchar(2)) + N'日' END AS [自元号],
    CASE WHEN b.[至] IS NULL THEN NULL WHEN YEAR(b.[至]) * 10000 + MONTH(b.[至]) * 100 + DAY(b.[至]) >= 20190501 THEN N'令和' + CAST(YEAR(b.[至]) - 2018 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[至]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[至]) AS nvarchar(2)) + N'日' WHEN YEAR(b.[至]) * 10000 + MONTH(b.[至]) * 100 + DAY(b.[至]) >= 19890108 THEN N'平成' + CAST(YEAR(b.[至]) - 1988 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[至]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[至]) AS nvarchar(2)) + N'日' ELSE N'昭和' + CAST(YEAR(b.[至]) - 1925 AS nvarchar(4)) + N'年' + CAST(MONTH(b.[至]) AS nvarchar(2)) + N'月' + CAST(DAY(b.[至]) AS nvarchar(2)) + N'日' END AS [至元号],
    DATEDIFF(year, b.[自], b.[至]) AS [期間],
    b.[種類],
    b.[入居有無],
    b.[電気備考],
    b.[ガス備考],
    b.[コンロ備考],
    b.[台所備考],
    b.[トイレ備考],
    b.[浴室備考],
    b.[洗面所備考],
    b.[給湯備考],
    b.[冷暖房備考],
    b.[照明備考],
    b.[備付家具備考],
    b.[エレベータ備考],
    b.[電話設置備考],
    b.[共聴設備備考],
    b.[駐車場備考],
    b.[駐輪場備考]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
WHERE b.[物件コード] IN (SELECT [コード抽出] FROM dbo.[T抽出])
GO

CREATE VIEW dbo.[Q物件抽出] AS
SELECT
    b.[物件コード],
    b.[種類],
    b.[物件名称],
    b.[物件名称フリガナ],
    b.[貸主コード],
    b.[借主コード],
    b.[担当者コード],
    b.[郵便番号],
    b.[都道府県コード],
    b.[市区町村コード],
    b.[丁目],
    b.[番地],
    b.[間取りコード],
    b.[構造コード],
    b.[占有面積],
    b.[方角],
    CONVERT(nvarchar(10), b.[建築年], 111) AS [建築年],
    b.[階建て],
    b.[階],
    b.[住居種類],
    b.[集合種類],
    b.[摘要],
    b.[未定既定],
    b.[鉄道コード],
    b.[駅コード],
    b.[バス所要時間],
    b.[徒歩所要時間],
    b.[賃料],
    b.[共益費の有無],
    b.[共益費の金額],
    b.[礼金の有無],
    b.[礼金の月数],
    b.[礼金の金額],
    b.[敷金の有無],
    b.[敷金の月数],
    b.[敷金の金額],
    b.[更新料の有無],
    b.[更新料の月数],
    b.[更新料の金額],
    b.[その他の有無],
    b.[その他の金額],
    b.[その他項目],
    b.[駐車場の有無],
    b.[駐車場の金額],
    b.[入居有無],
    b.[即時入居],
    CONVERT(nvarchar(10), b.[入居可能年月日], 111) AS [入居可能年月日],
    b.[法人個人],
    b.[業者管理の有無],
    b.[入居者コード],
    b.[保証人コード],
    b.[設備１チェック],
    b.[設備２チェック],
    b.[設備３チェック],
    b.[設備４チェック],
    b.[設備５チェック],
    b.[設備６チェック],
    b.[設備７チェック],
    b.[設備８チェック],
    b.[設備９チェック],
    b.[設備１０チェック],
    b.[設備１１チェック],
    b.[設備１２チェック],
    b.[設備１３チェック],
    b.[設備１４チェック],
    b.[設備１５チェック],
    b.[設備１６チェック],
    b.[設備１７チェック],
    b.[設備１８チェック],
    b.[設備１９チェック],
    b.[設備２０チェック],
    b.[設備２１チェック],
    b.[設備２２チェック],
    b.[設備２３チェック],
    b.[設備２４チェック],
    b.[設備２５チェック],
    b.[設備２６チェック],
    b.[設備２７チェック],
    b.[設備２８チェック],
    b.[設備２９チェック],
    b.[設備３０チェック],
    CONVERT(nvarchar(10), b.[入居年月日], 111) AS [入居年月日],
    CONVERT(nvarchar(10), b.[更新年月日], 111) AS [更新年月日],
    CONVERT(nvarchar(10), b.[退去年月日], 111) AS [退去年月日],
    b.[契約内容],
    b.[特約事項],
    b.[入居時費用１],
    b.[入居時費用２],
    b.[入居時費用３],
    b.[入居時費用４],
    b.[入居時費用１金額],
    b.[入居時費用２金額],
    b.[入居時費用３金額],
    b.[入居時費用４金額],
    b.[退去時費用１],
    b.[退去時費用２],
    b.[退去時費用３],
    b.[退去時費用４],
    b.[退去時費用１金額],
    b.[退去時費用２金額],
    b.[退去時費用３金額],
    b.[退去時費用４金額],
    b.[支払日],
    b.[支払銀行名],
    b.[支払銀行支店名],
    b.[支払口座種別],
    b.[支払口座番号],
    b.[支払口座名義],
    b.[支払口座名義フリガナ],
    b.[通常の入金者],
    b.[火災保険の金額],
    b.[保険者],
    b.[画像パス１],
    b.[画像パス２],
    b.[画像パス３],
    b.[画像パス４],
    b.[画像パス５],
    b.[画像パス６],
    b.[画像パス７],
    b.[画像パス８],
    b.[画像パス９],
    b.[画像パス１０],
    b.[画像パス１１],
    b.[画像パス１２],
    b.[共同仲介者県],
    b.[共同仲介者知事大臣],
    b.[共同仲介者免許回数],
    b.[共同仲介者免許番号],
    CONVERT(nvarchar(10), b.[共同仲介者免許年月日], 111) AS [共同仲介者免許年月日],
    b.[共同仲介者主たる事務所所在地],
    b.[共同仲介者商号],
    b.[共同仲介者代表者氏名],
    b.[共同仲介者宅建主任],
    b.[共同仲介者宅建主任県省庁],
    b.[共同仲介者宅建主任知事大臣],
    b.[共同仲介者電話番号],
    b.[共同仲介者宅地建物取引業保証協会の名称及び所在地],
    b.[共同仲介者宅建主任登録番号],
    b.[共同仲介者所属地方本部の名前及び所在地],
    b.[共同仲介者弁済業務保証金の供託所及び所在地],
    b.[txtImageNote],
    b.[駐車場床状態],
    b.[駐車場屋根の有無],
    b.[車種],
    b.[車両ナンバー],
    b.[指定場所],
    b.[持参振込別],
    b.[持参先],
    b.[前当翌],
    b.[住居表示上の所在地],
    b.[号室],
    b.[登記簿上の所在地],
    b.[登記簿上の所有者氏名],
    b.[貸主との関係],
    b.[登記簿上の所有者住所],
    b.[宅地建物取引業保証協会の名称及び所在地],
    b.[所属地方本部の名前及び所在地],
    b.[弁済業務保証金の供託所及び所在地],
    CONVERT(nvarchar(10), b.[自], 111) AS [自],
    CONVERT(nvarchar(10), b.[至], 111) AS [至],
    b.[管理の委託先],
    b.[管理の委託先郵便番号],
    b.[管理の委託先住所１],
    b.[管理の委託先住所２],
    b.[管理の委託先電話番号],
    b.[管理の委託先担当者氏名],
    b.[賃貸住宅管理業者登録番号],
    b.[賃貸不動産管理士賃貸不動産経営管理士],
    b.[全国賃貸不動産管理業協会会員番号],
    b.[所有権にかかる権利に関する事項甲区],
    b.[仮登記],
    b.[仮差押],
    b.[差押],
    b.[所有権以外の権利乙区],
    b.[抵当権],
    b.[根抵当権],
    b.[新住宅市街地開発法],
    b.[新都市基盤整備法],
    b.[流通業務市街地整備法],
    b.[農地法],
    b.[制限の概要],
    b.[飲用水],
    b.[電力会社],
    b.[ガス],
    b.[排水],
    b.[浄化槽],
    CONVERT(nvarchar(10), b.[飲用水整備予定], 111) AS [飲用水整備予定],
    CONVERT(nvarchar(10), b.[電気整備予定], 111) AS [電気整備予定],
    CONVERT(nvarchar(10), b.[ガス整備予定], 111) AS [ガス整備予定],
    CONVERT(nvarchar(10), b.[排水整備予定], 111) AS [排水整備予定],
    b.[飲用水整備予定備考],
    b.[飲用水２],
    b.[電気整備予定備考],
    b.[ガス整備予定備考],
    b.[排水整備予定備考],
    b.[建物の形状および構造],
    b.[主要構造部内外装の仕上げ],
    b.[設備の設置および構造],
    b.[設備備考],
    b.[保全措置を講ずるかどうか],
    b.[保全措置を行う機関],
    b.[金銭貸借のあっせんの有無],
    b.[内容],
    b.[金銭の貸借が成立しないときの措置],
    b.[当該建物の存する区域],
    b.[アスベスト石綿使用調査の記録の有無],
    b.[アスベスト石綿使用調査の内容等],
    b.[耐震診断の有無],
    b.[耐震診断の内容等],
    b.[用途制限],
    b.[ペットの飼育],
    b.[ピアノ楽器等の演奏],
    b.[制限その他テキスト],
    b.[制限その他],
    b.[利用制限],
    b.[用途制限２],
    b.[ペットの飼育２],
    b.[ピアノ楽器等の演奏２],
    b.[制限その他２テキスト],
    b.[制限その他２],
    b.[利用制限２],
    b.[電気３],
    b.[アンペア],
    b.[電気メーター],
    b.[動力],
    b.[ガス３],
    b.[ガスメーター],
    b.[コンロ３],
    b.[ガスチェック],
    b.[電気チェック],
    b.[台所３],
    b.[流しチェック],
    b.[調理台チェック],
    b.[オープンチェック],
    b.[食器棚チェック],
    b.[換気扇チェック],
    b.[レンジフードチェック],
    b.[トイレ３],
    b.[トイレ３の２],
    b.[トイレ３の３],
    b.[トイレ３の４],
    b.[浴室３],
    b.[シャワー],
    b.[洗面所３],
    b.[洗面器チェック],
    b.[鏡チェック],
    b.[給湯３],
    b.[厨房チェック],
    b.[浴室チェック],
    b.[洗面チェック],
    b.[洗濯チェック],
    b.[その他給湯テキスト],
    b.[その他給湯チェック],
    b.[電気チェック２],
    b.[ガスチェック２],
    b.[冷暖房３],
    b.[配管スリーブ],
    b.[エアコン],
    b.[セントラルヒーティング],
    b.[照明３],
    b.[備付家具３],
    b.[下駄箱チェック],
    b.[クローゼットチェック],
    b.[冷蔵庫チェック],
    b.[その他備付家具テキスト],
    b.[その他備付家具チェック],
    b.[エレベータ３],
    b.[人乗り],
    b.[基],
    b.[電話設置３],
    b.[共聴設備３],
    b.[駐車場３],
    b.[駐車場利用],
    b.[駐車場月額],
    b.[駐輪場３],
    b.[駐輪場利用],
    b.[駐輪場月額],
    b.[設備その他３テキスト],
    CAST(NULL AS nvarchar(16)) AS [設備その他４テキスト],
    CAST(NULL AS nvarchar(16)) AS [設備その他５テキスト],
    b.[電気備考],
    b.[ガス備考],
    b.[コンロ備考],
    b.[台所備考],
    b.[トイレ備考],
    b.[浴室備考],
    b.[洗面所備考],
    b.[給湯備考],
    b.[冷暖房備考],
    b.[照明備考],
    b.[備付家具備考],
    b.[エレベータ備考],
    b.[電話設置備考],
    b.[共聴設備備考],
    b.[駐車場備考],
    b.[駐輪場備考],
    b.[設備その他３備考],
    CAST(NULL AS nvarchar(255)) AS [設備その他４備考],
    CAST(NULL AS nvarchar(255)) AS [設備その他５備考],
    b.[添付資料１],
    b.[添付資料２],
    b.[添付資料３],
    b.[添付資料４],
    b.[添付資料５],
    b.[添付資料６],
    b.[添付資料７],
    b.[添付資料８],
    b.[添付資料９],
    b.[添付資料１０],
    b.[添付資料備考],
    b.[貸与品],
    b.[入力日]
FROM dbo.[T物件情報] b
WHERE b.[物件コード] IN (SELECT [コード抽出] FROM dbo.[T抽出])
GO

CREATE VIEW dbo.[Q物件台帳抽出] AS
SELECT
    b.[連番],
    b.[物件コード],
    b.[物件名称],
    b.[物件名称フリガナ],
    b.[指定場所],
    b.[グループコード],
    b.[貸主コード],
    b.[借主コード],
    b.[担当者コード],
    b.[間取りコード],
    b.[構造コード],
    b.[占有面積],
    b.[方角],
    b.[建築年],
    b.[階建て],
    b.[階],
    b.[賃料],
    b.[共益費の有無],
    b.[共益費の金額],
    b.[礼金の有無],
    b.[礼金の金額],
    b.[敷金の有無],
    b.[敷金の金額],
    b.[更新料の有無],
    b.[更新料の金額],
    b.[その他の有無],
    b.[その他の金額],
    b.[その他項目],
    b.[駐車場の有無],
    b.[駐車場の金額],
    b.[業者管理の有無],
    b.[即時入居],
    b.[入居可能年月日],
    b.[法人個人],
    b.[摘要],
    b.[設備１チェック],
    b.[設備２チェック],
    b.[設備３チェック],
    b.[設備４チェック],
    b.[設備５チェック],
    b.[設備６チェック],
    b.[設備７チェック],
    b.[設備８チェック],
    b.[設備９チェック],
    b.[設備１０チェック],
    b.[設備１１チェック],
    b.[設備１２チェック],
    b.[設備１３チェック],
    b.[設備１４チェック],
    b.[設備１５チェック],
    b.[設備１６チェック],
    b.[設備１７チェック],
    b.[設備１８チェック],
    b.[設備１９チェック],
    b.[設備２０チェック],
    b.[設備２１チェック],
    b.[設備２２チェック],
    b.[設備２３チェック],
    b.[設備２４チェック],
    b.[設備２５チェック],
    b.[設備２６チェック],
    b.[設備２７チェック],
    b.[設備２８チェック],
    b.[設備２９チェック],
    b.[設備３０チェック],
    b.[入居者コード],
    b.[保証人コード],
    b.[礼金の月数],
    b.[敷金の月数],
    b.[更新料の月数],
    b.[住居表示上の所在地],
    b.[号室],
    b.[登記簿上の所在地],
    b.[登記簿上の所有者氏名],
    b.[貸主との関係],
    b.[登記簿上の所有者住所],
    b.[宅地建物取引業保証協会の名称及び所在地],
    b.[所属地方本部の名前及び所在地],
    b.[弁済業務保証金の供託所及び所在地],
    b.[自],
    b.[至],
    b.[入居年月日],
    b.[更新年月日],
    b.[退去年月日],
    b.[支払日],
    b.[支払銀行名],
    b.[支払銀行支店名],
    b.[支払口座種別],
    b.[支払口座番号],
    b.[支払口座名義],
    b.[支払口座名義フリガナ],
    b.[通常の入金者],
    b.[火災保険の金額],
    b.[保険者],
    b.[管理の委託先],
    b.[管理の委託先郵便番号],
    b.[管理の委託先住所１],
    b.[管理の委託先住所２],
    b.[管理の委託先電話番号],
    b.[管理の委託先担当者氏名],
    b.[住居種類],
    b.[所有権にかかる権利に関する事項甲区],
    b.[仮登記],
    b.[仮差押],
    b.[差押],
    b.[所有権以外の権利乙区],
    b.[抵当権],
    b.[根抵当権],
    b.[新住宅市街地開発法],
    b.[新都市基盤整備法],
    b.[流通業務市街地整備法],
    b.[農地法],
    b.[制限の概要],
    b.[飲用水],
    b.[電力会社],
    b.[ガス],
    b.[排水],
    b.[浄化槽],
    b.[飲用水整備予定],
    b.[電気整備予定],
    b.[ガス整備予定],
    b.[排水整備予定],
    b.[建物の形状および構造],
    b.[主要構造部内外装の仕上げ],
    b.[設備の設置および構造],
    b.[設備備考],
    b.[保全措置を講ずるかどうか],
    b.[保全措置を行う機関],
    b.[金銭貸借のあっせんの有無],
    b.[金銭の貸借が成立しないときの措置],
    b.[当該建物の存する区域],
    b.[アスベスト石綿使用調査の記録の有無],
    b.[アスベスト石綿使用調査の内容等],
    b.[耐震診断の有無],
    b.[耐震診断の内容等],
    b.[用途制限],
    b.[ペットの飼育],
    b.[ピアノ楽器等の演奏],
    b.[制限その他テキスト],
    b.[制限その他],
    b.[利用制限],
    b.[用途制限２],
    b.[ペットの飼育２],
    b.[ピアノ楽器等の演奏２],
    b.[制限その他２テキスト],
    b.[制限その他２],
    b.[利用制限２],
    b.[電気３],
    b.[アンペア],
    b.[電気メーター],
    b.[ガス３],
    b.[ガスメーター],
    b.[コンロ３],
    b.[ガスチェック],
    b.[電気チェック],
    b.[台所３],
    b.[流しチェック],
    b.[調理台チェック],
    b.[オープンチェック],
    b.[食器棚チェック],
    b.[換気扇チェック],
    b.[レンジフードチェック],
    b.[トイレ３],
    b.[トイレ３の２],
    b.[トイレ３の３],
    b.[トイレ３の４],
    b.[浴室３],
    b.[シャワー],
    b.[洗面所３],
    b.[洗面器チェック],
    b.[鏡チェック],
    b.[給湯３],
    b.[厨房チェック],
    b.[浴室チェック],
    b.[洗面チェック],
    b.[洗濯チェック],
    b.[その他給湯テキスト],
    b.[その他給湯チェック],
    b.[電気チェック２],
    b.[ガスチェック２],
    b.[冷暖房３],
    b.[配管スリーブ],
    b.[エアコン],
    b.[セントラルヒーティング],
    b.[照明３],
    b.[備付家具３],
    b.[その他備付家具テキスト],
    b.[その他備付家具チェック],
    b.[下駄箱チェック],
    b.[クローゼットチェック],
    b.[冷蔵庫チェック],
    b.[エレベータ３],
    b.[人乗り],
    b.[基],
    b.[電話設置３],
    b.[共聴設備３],
    b.[駐車場３],
    b.[駐車場利用],
    b.[駐車場月額],
    b.[駐輪場３],
    b.[駐輪場利用],
    b.[駐輪場月額],
    b.[設備その他１テキスト],
    b.[設備その他２テキスト],
    b.[設備その他３テキスト],
    b.[電気備考],
    b.[ガス備考],
    b.[コンロ備考],
    b.[台所備考],
    b.[トイレ備考],
    b.[浴室備考],
    b.[洗面所備考],
    b.[給湯備考],
    b.[冷暖房備考],
    b.[照明備考],
    b.[備付家具備考],
    b.[エレベータ備考],
    b.[電話設置備考],
    b.[共聴設備備考],
    b.[駐車場備考],
    b.[駐輪場備考],
    b.[設備その他１備考],
    b.[設備その他２備考],
    b.[設備その他３備考],
    b.[入居時費用１],
    b.[入居時費用２],
    b.[入居時費用３],
    b.[入居時費用４],
    b.[入居時費用１金額],
    b.[入居時費用２金額],
    b.[入居時費用３金額],
    b.[入居時費用４金額],
    b.[退去時費用１],
    b.[退去時費用２],
    b.[退去時費用３],
    b.[退去時費用４],
    b.[退去時費用１金額],
    b.[退去時費用２金額],
    b.[退去時費用３金額],
    b.[退去時費用４金額],
    b.[契約内容],
    b.[特約事項],
    b.[入力日]
FROM dbo.[T物件台帳] b
WHERE b.[物件コード] IN (SELECT [コード抽出] FROM dbo.[T抽出])
GO

CREATE VIEW dbo.[Q更新管理1] AS
SELECT b.[物件コード], CONVERT(nvarchar(10), b.[至], 111) AS [至]
FROM dbo.[T物件情報] b
WHERE b.[至] IS NOT NULL
GO

CREATE VIEW dbo.[Q更新管理２] AS
SELECT
    b.[物件コード],
    b.[種類],
    b.[物件名称],
    b.[指定場所],
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    b.[入居有無],
    t.[担当者名],
    CONVERT(nvarchar(10), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 111) AS [前々月初日],
    b.[至],
    CONVERT(nvarchar(10), GETDATE(), 111) AS [本日]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
WHERE b.[至] >= DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE()))
GO

CREATE VIEW dbo.[Q更新管理３] AS
SELECT
    b.[物件コード],
    CASE WHEN b.[至] < GETDATE() THEN N'契約期間満了' ELSE N'契約更新予定' END AS [コメント],
    b.[種類],
    b.[物件名称],
    b.[指定場所],
    b.[入居有無],
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    t.[担当者名],
    CONVERT(nvarchar(10), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 111) AS [前々月初日],
    b.[至],
    CONVERT(nvarchar(10), GETDATE(), 111) AS [本日],
    CONVERT(nvarchar(8), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 112) AS [前々月初日2],
    CONVERT(nvarchar(8), b.[至], 112) AS [至2],
    CONVERT(nvarchar(8), GETDATE(), 112) AS [本日2]
FROM dbo.[T物件情報] b
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
WHERE b.[至] >= DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE()))
GO

CREATE VIEW dbo.[Q損害保険管理] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[種類],
    b.[指定場所],
    b.[借主コード],
    s.[借主名],
    i.[保険会社名],
    i.[保険契約日],
    i.[保険開始日],
    MAX(i.[保険終了日]) AS [保険終了日の最大],
    CONVERT(nvarchar(10), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 111) AS [前々月初日],
    CONVERT(nvarchar(10), GETDATE(), 111) AS [本日],
    b.[入居有無]
FROM dbo.[T損害保険] i
INNER JOIN dbo.[T物件情報] b ON b.[物件コード] = i.[物件コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
GROUP BY b.[物件コード], b.[物件名称], b.[種類], b.[指定場所], b.[借主コード], s.[借主名], i.[保険会社名], i.[保険契約日], i.[保険開始日], b.[入居有無]
GO

CREATE VIEW dbo.[Q損害保険管理２] AS
SELECT
    b.[物件コード],
    b.[物件名称],
    b.[種類],
    b.[指定場所],
    s.[借主名],
    i.[保険会社名],
    i.[保険契約日],
    i.[保険開始日],
    CONVERT(nvarchar(10), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 111) AS [前々月初日],
    MAX(i.[保険終了日]) AS [保険終了日の最大],
    CONVERT(nvarchar(10), GETDATE(), 111) AS [本日],
    CASE WHEN MAX(i.[保険終了日]) < GETDATE() THEN N'保険期間満了' ELSE N'保険更新予定' END AS [コメント],
    b.[入居有無]
FROM dbo.[T損害保険] i
INNER JOIN dbo.[T物件情報] b ON b.[物件コード] = i.[物件コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
GROUP BY b.[物件コード], b.[物件名称], b.[種類], b.[指定場所], s.[借主名], i.[保険会社名], i.[保険契約日], i.[保険開始日], b.[入居有無]
GO

CREATE VIEW dbo.[Q損害保険管理３] AS
SELECT
    b.[物件コード],
    CASE WHEN MAX(i.[保険終了日]) < GETDATE() THEN N'保険期間満了' ELSE N'保険更新予定' END AS [コメント],
    b.[物件名称],
    b.[指定場所],
    b.[種類],
    s.[借主名],
    i.[保険会社名],
    i.[保険契約日],
    i.[保険開始日],
    MAX(i.[保険終了日]) AS [保険終了日の最大],
    CONVERT(nvarchar(10), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 111) AS [前々月初日],
    CONVERT(nvarchar(10), GETDATE(), 111) AS [本日],
    b.[入居有無],
    CONVERT(nvarchar(8), DATEADD(day, 1 - DAY(DATEADD(month, -2, GETDATE())), DATEADD(month, -2, GETDATE())), 112) AS [前々月初日2],
    CONVERT(nvarchar(8), GETDATE(), 112) AS [本日2]
FROM dbo.[T損害保険] i
INNER JOIN dbo.[T物件情報] b ON b.[物件コード] = i.[物件コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
GROUP BY b.[物件コード], b.[物件名称], b.[指定場所], b.[種類], s.[借主名], i.[保険会社名], i.[保険契約日], i.[保険開始日], b.[入居有無]
GO

CREATE VIEW dbo.[Q管理] AS
SELECT
    a.[物件コード],
    b.[物件名称],
    b.[指定場所],
    b.[グループコード],
    b.[グループ名],
    b.[住居表示上の所在地],
    b.[号室],
    ISNULL(b.[貸主コード], N'') AS [貸主コード],
    k.[貸主名],
    ISNULL(a.[借主コード], N'') AS [借主コード],
    s.[借主名],
    s.[借主敬称],
    t.[担当者名],
    a.[入金日],
    a.[入金者],
    a.[入金額],
    a.[入金方法],
    a.[入金科目],
    a.[年月],
    a.[顛末],
    a.[摘要],
    CASE WHEN a.[顛末] = N'入金済' THEN a.[入金額] ELSE 0 END AS [入金済],
    CASE WHEN a.[顛末] = N'未入金' THEN a.[入金額] ELSE 0 END AS [未入金],
    CASE WHEN a.[顛末] = N'過入金' THEN a.[入金額] ELSE 0 END AS [過入金],
    a.[明細コード]
FROM dbo.[T管理] a
LEFT JOIN dbo.[T物件情報] b ON b.[物件コード] = a.[物件コード]
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = a.[借主コード]
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = b.[担当者コード]
GO

CREATE VIEW dbo.[Q支払] AS
SELECT
    a.[物件コード],
    ISNULL(b.[物件名称], N'') + N'（' + ISNULL(b.[指定場所], N'') + N'）' AS [物件名称２],
    ISNULL(b.[貸主コード], N'') AS [貸主コード],
    k.[貸主名],
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    b.[グループコード],
    b.[グループ名],
    a.[日付],
    a.[費目],
    a.[金額],
    a.[相殺日],
    a.[備考],
    a.[明細コード]
FROM dbo.[T支払] a
LEFT JOIN dbo.[T物件情報] b ON b.[物件コード] = a.[物件コード]
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
GO

CREATE PROCEDURE dbo.[Q管理抽出]
    @物件コード int
AS
SELECT [物件コード], [物件名称], [指定場所], [住居表示上の所在地], [号室], [借主名], [借主敬称], [担当者名], [入金日], [入金者], [入金額], [入金方法], [入金科目], [年月], [顛末], [摘要], [入金済], [未入金], [過入金], [明細コード]
FROM dbo.[Q管理]
WHERE CAST([物件コード] AS int) = @物件コード
GO

CREATE PROCEDURE dbo.[Q市区町村抽出]
    @都道府県コード int
AS
SELECT [市区町村コード], [市区町村名], [フリガナ], [都道府県コード], [都道府県名]
FROM dbo.[Q市区町村コンボボックス]
WHERE CAST([都道府県コード] AS int) = @都道府県コード
GO

CREATE PROCEDURE dbo.[Q貸主抽出]
    @貸主コード int
AS
SELECT [物件コード], [物件名称], [指定場所], [物件名称２], [都道府県コード], [都道府県名], [市区町村コード], [市区町村名], [丁目], [番地], [貸主コード], [貸主名], [借主コード], [借主名], [入居者コード], [入居者名], [保証人コード], [保証人名], [入居有無]
FROM dbo.[Q物件サブ]
WHERE CAST([貸主コード] AS int) = @貸主コード
GO

CREATE PROCEDURE dbo.[Q物件相殺抽出]
    @貸主コード int
AS
SELECT [明細コード], [物件コード], [物件名称２], [日付], [費目], [金額], [相殺日], [備考], [貸主コード]
FROM dbo.[Q支払]
WHERE CAST([貸主コード] AS int) = @貸主コード
GO

CREATE PROCEDURE dbo.[Q修理抽出]
    @物件コード int
AS
SELECT [明細コード], [物件コード], [修理日], [修理依頼業者名], [修理金額], [修理金額支払日], [修理箇所], [修理内容]
FROM dbo.[T修理]
WHERE CAST([物件コード] AS int) = @物件コード
GO

CREATE PROCEDURE dbo.[Q借主抽出]
    @借主コード int
AS
SELECT [物件コード], [物件名称], [指定場所], [都道府県コード], [都道府県名], [市区町村コード], [市区町村名], [丁目], [番地], [貸主コード], [貸主名], [借主コード], [借主名], [入居者コード], [入居者名], [保証人コード], [保証人名], [入居有無]
FROM dbo.[Q物件サブ]
WHERE CAST([借主コード] AS int) = @借主コード
GO

CREATE PROCEDURE dbo.[Q入居者抽出]
    @入居者コード int
AS
SELECT [物件コード], [物件名称], [指定場所], [都道府県コード], [都道府県名], [市区町村コード], [市区町村名], [丁目], [番地], [貸主コード], [貸主名], [借主コード], [借主名], [入居者コード], [入居者名], [保証人コード], [保証人名], [入居有無]
FROM dbo.[Q物件サブ]
WHERE CAST([入居者コード] AS int) = @入居者コード
GO

CREATE PROCEDURE dbo.[Q保証人抽出]
    @保証人コード int
AS
SELECT [物件コード], [物件名称], [指定場所], [都道府県コード], [都道府県名], [市区町村コード], [市区町村名], [丁目], [番地], [貸主コード], [貸主名], [借主コード], [借主名], [入居者コード], [入居者名], [保証人コード], [保証人名], [入居有無]
FROM dbo.[Q物件サブ]
WHERE CAST([保証人コード] AS int) = @保証人コード
GO

CREATE PROCEDURE dbo.[Q支払抽出物件]
    @物件コード int
AS
SELECT
    a.[物件コード],
    b.[物件名称],
    b.[指定場所],
    ISNULL(b.[物件名称], N'') + N'（' + ISNULL(b.[指定場所], N'') + N'）' AS [物件名称２],
    ISNULL(b.[貸主コード], N'') AS [貸主コード],
    k.[貸主名],
    ISNULL(b.[借主コード], N'') AS [借主コード],
    s.[借主名],
    b.[グループコード],
    b.[グループ名],
    CONVERT(nvarchar(10), a.[日付], 111) AS [日付],
    a.[費目],
    a.[金額],
    CONVERT(nvarchar(10), a.[相殺日], 111) AS [相殺日],
    a.[備考],
    a.[明細コード]
FROM dbo.[T支払] a
LEFT JOIN dbo.[T物件情報] b ON b.[物件コード] = a.[物件コード]
LEFT JOIN dbo.[T貸主] k ON k.[貸主コード] = b.[貸主コード]
LEFT JOIN dbo.[T借主] s ON s.[借主コード] = b.[借主コード]
WHERE CAST(a.[物件コード] AS int) = @物件コード
GO

CREATE PROCEDURE dbo.[Q支店抽出]
    @shGinCode int
AS
SELECT [shStnCode], [sStnName2], [sStnName1], [shGinCode], [sGinName2], [sGinName1], [shGin+shStn]
FROM dbo.[QSITENコンボボックス]
WHERE CAST([shGinCode] AS int) = @shGinCode
GO

CREATE PROCEDURE dbo.[Q物件賃料共益費駐車場代金合計抽出]
    @物件コード int
AS
SELECT [物件コード], [種類], [物件名称], [指定場所], [賃料], [共益費の金額], [駐車場の金額], [賃料共益費駐車場代金合計], [通常の入金者]
FROM dbo.[Q物件賃料共益費駐車場代金合計]
WHERE CAST([物件コード] AS int) = @物件コード
GO

CREATE PROCEDURE dbo.[Q損害保険抽出]
    @物件コード int
AS
SELECT [明細コード], [物件コード], [保険会社名], [保険契約日], [保険開始日], [保険終了日], [備考]
FROM dbo.[T損害保険]
WHERE CAST([物件コード] AS int) = @物件コード
GO

CREATE PROCEDURE dbo.[Q担当者抽出]
    @担当者コード int
AS
SELECT
    a.[年月日],
    ISNULL(a.[担当者コード], N'') AS [担当者コード],
    t.[担当者名],
    t.[担当者フリガナ],
    d.[部署名],
    y.[役職名],
    g.[等級名],
    a.[明細コード],
    a.[部署コード],
    a.[役職コード],
    a.[等級コード]
FROM dbo.[T担当者履歴] a
LEFT JOIN dbo.[T担当者] t ON t.[担当者コード] = a.[担当者コード]
LEFT JOIN dbo.[T部署] d ON d.[部署コード] = a.[部署コード]
LEFT JOIN dbo.[T役職] y ON y.[役職コード] = a.[役職コード]
LEFT JOIN dbo.[T等級] g ON g.[等級コード] = a.[等級コード]
WHERE CAST(a.[担当者コード] AS int) = @担当者コード
GO

CREATE PROCEDURE dbo.[Q支払抽出]
    @貸主コード int
AS
SELECT [物件コード], [物件名称２], [貸主コード], [貸主名], [借主コード], [借主名], [グループコード], [グループ名], [日付], [費目], [金額], [相殺日], [備考], [明細コード]
FROM dbo.[Q支払]
WHERE CAST([貸主コード] AS int) = @貸主コード
GO

CREATE PROCEDURE dbo.[Q更新管理抽出]
    @物件コード int
AS
SELECT [物件コード], [コメント], [種類], [物件名称], [指定場所], [入居有無], [借主コード], [借主名], [担当者名], [前々月初日], [至], [本日], [前々月初日2], [至2], [本日2]
FROM dbo.[Q更新管理３]
WHERE CAST([物件コード] AS int) = @物件コード
GO

CREATE PROCEDURE dbo.[Qバックアップ]
AS
BACKUP DATABASE [「街の不動産屋さん」SQL] TO DISK = N'C:\SQL_Backup\「街の不動産屋さん」SQL.bak'
GO

CREATE PROCEDURE dbo.[Q全テーブルデータ一括削除]
AS
BEGIN
    DELETE FROM dbo.[T管理];
    DELETE FROM dbo.[T支払];
    DELETE FROM dbo.[T修理];
    DELETE FROM dbo.[T損害保険];
    DELETE FROM dbo.[T賃貸履歴];
    DELETE FROM dbo.[T予定表];
    DELETE FROM dbo.[T担当者履歴];
    DELETE FROM dbo.[T物件台帳];
    DELETE FROM dbo.[T抽出];
    DELETE FROM dbo.[T物件情報];
    DELETE FROM dbo.[T貸主];
    DELETE FROM dbo.[T借主];
    DELETE FROM dbo.[T入居者];
    DELETE FROM dbo.[T保証人];
    DELETE FROM dbo.[T担当者];
    DELETE FROM dbo.[T部署];
    DELETE FROM dbo.[T役職];
    DELETE FROM dbo.[T等級];
    DELETE FROM dbo.[T手紙文];
    DELETE FROM dbo.[T通信文];
    DELETE FROM dbo.[Tその他コンボ];
END
GO
