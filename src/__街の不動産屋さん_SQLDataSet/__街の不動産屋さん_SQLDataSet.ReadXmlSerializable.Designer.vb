Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tセキュリティ")) Is Nothing) Then
                MyBase.Tables.Add(New TセキュリティDataTable(ds.Tables("Tセキュリティ")))
            End If
            If (Not (ds.Tables("Tテーブル名")) Is Nothing) Then
                MyBase.Tables.Add(New Tテーブル名DataTable(ds.Tables("Tテーブル名")))
            End If
            If (Not (ds.Tables("T駅名")) Is Nothing) Then
                MyBase.Tables.Add(New T駅名DataTable(ds.Tables("T駅名")))
            End If
            If (Not (ds.Tables("T市区町村")) Is Nothing) Then
                MyBase.Tables.Add(New T市区町村DataTable(ds.Tables("T市区町村")))
            End If
            If (Not (ds.Tables("T設備項目")) Is Nothing) Then
                MyBase.Tables.Add(New T設備項目DataTable(ds.Tables("T設備項目")))
            End If
            If (Not (ds.Tables("T鉄道")) Is Nothing) Then
                MyBase.Tables.Add(New T鉄道DataTable(ds.Tables("T鉄道")))
            End If
            If (Not (ds.Tables("T都道府県")) Is Nothing) Then
                MyBase.Tables.Add(New T都道府県DataTable(ds.Tables("T都道府県")))
            End If
            If (Not (ds.Tables("QGINKOU件数")) Is Nothing) Then
                MyBase.Tables.Add(New QGINKOU件数DataTable(ds.Tables("QGINKOU件数")))
            End If
            If (Not (ds.Tables("Q更新管理1")) Is Nothing) Then
                MyBase.Tables.Add(New Q更新管理1DataTable(ds.Tables("Q更新管理1")))
            End If
            If (Not (ds.Tables("Q借主メールコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q借主メールコンボDataTable(ds.Tables("Q借主メールコンボ")))
            End If
            If (Not (ds.Tables("Q貸主メールコンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主メールコンボDataTable(ds.Tables("Q貸主メールコンボ")))
            End If
            If (Not (ds.Tables("Q担当者予定表")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者予定表DataTable(ds.Tables("Q担当者予定表")))
            End If
            If (Not (ds.Tables("Q設備レポート")) Is Nothing) Then
                MyBase.Tables.Add(New Q設備レポートDataTable(ds.Tables("Q設備レポート")))
            End If
            If (Not (ds.Tables("Q設備レポート2")) Is Nothing) Then
                MyBase.Tables.Add(New Q設備レポート2DataTable(ds.Tables("Q設備レポート2")))
            End If
            If (Not (ds.Tables("Q貸主コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主コンボボックスDataTable(ds.Tables("Q貸主コンボボックス")))
            End If
            If (Not (ds.Tables("Q入居者コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q入居者コンボボックスDataTable(ds.Tables("Q入居者コンボボックス")))
            End If
            If (Not (ds.Tables("Q保証人コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q保証人コンボボックスDataTable(ds.Tables("Q保証人コンボボックス")))
            End If
            If (Not (ds.Tables("Q物件件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件件数DataTable(ds.Tables("Q物件件数")))
            End If
            If (Not (ds.Tables("Q物件最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件最終コードDataTable(ds.Tables("Q物件最終コード")))
            End If
            If (Not (ds.Tables("Q都道府県コンボボックスその２")) Is Nothing) Then
                MyBase.Tables.Add(New Q都道府県コンボボックスその２DataTable(ds.Tables("Q都道府県コンボボックスその２")))
            End If
            If (Not (ds.Tables("Q貸主件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主件数DataTable(ds.Tables("Q貸主件数")))
            End If
            If (Not (ds.Tables("Q貸主最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主最終コードDataTable(ds.Tables("Q貸主最終コード")))
            End If
            If (Not (ds.Tables("Q借主件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q借主件数DataTable(ds.Tables("Q借主件数")))
            End If
            If (Not (ds.Tables("Q借主最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q借主最終コードDataTable(ds.Tables("Q借主最終コード")))
            End If
            If (Not (ds.Tables("Q入居者件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q入居者件数DataTable(ds.Tables("Q入居者件数")))
            End If
            If (Not (ds.Tables("Q入居者最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q入居者最終コードDataTable(ds.Tables("Q入居者最終コード")))
            End If
            If (Not (ds.Tables("Q保証人件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q保証人件数DataTable(ds.Tables("Q保証人件数")))
            End If
            If (Not (ds.Tables("Q保証人最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q保証人最終コードDataTable(ds.Tables("Q保証人最終コード")))
            End If
            If (Not (ds.Tables("Q市区町村抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q市区町村抽出DataTable(ds.Tables("Q市区町村抽出")))
            End If
            If (Not (ds.Tables("Q鉄道コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q鉄道コンボボックスDataTable(ds.Tables("Q鉄道コンボボックス")))
            End If
            If (Not (ds.Tables("Q間取りコンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q間取りコンボボックスDataTable(ds.Tables("Q間取りコンボボックス")))
            End If
            If (Not (ds.Tables("Q構造コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q構造コンボボックスDataTable(ds.Tables("Q構造コンボボックス")))
            End If
            If (Not (ds.Tables("Q都道府県コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q都道府県コンボボックスDataTable(ds.Tables("Q都道府県コンボボックス")))
            End If
            If (Not (ds.Tables("Q市区町村コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q市区町村コンボボックスDataTable(ds.Tables("Q市区町村コンボボックス")))
            End If
            If (Not (ds.Tables("Q駅名コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名コンボボックスDataTable(ds.Tables("Q駅名コンボボックス")))
            End If
            If (Not (ds.Tables("Q駅名抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q駅名抽出DataTable(ds.Tables("Q駅名抽出")))
            End If
            If (Not (ds.Tables("Q部署")) Is Nothing) Then
                MyBase.Tables.Add(New Q部署DataTable(ds.Tables("Q部署")))
            End If
            If (Not (ds.Tables("T等級")) Is Nothing) Then
                MyBase.Tables.Add(New T等級DataTable(ds.Tables("T等級")))
            End If
            If (Not (ds.Tables("T役職")) Is Nothing) Then
                MyBase.Tables.Add(New T役職DataTable(ds.Tables("T役職")))
            End If
            If (Not (ds.Tables("GINKOU")) Is Nothing) Then
                MyBase.Tables.Add(New GINKOUDataTable(ds.Tables("GINKOU")))
            End If
            If (Not (ds.Tables("SITEN")) Is Nothing) Then
                MyBase.Tables.Add(New SITENDataTable(ds.Tables("SITEN")))
            End If
            If (Not (ds.Tables("QGINKOUコンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New QGINKOUコンボボックスDataTable(ds.Tables("QGINKOUコンボボックス")))
            End If
            If (Not (ds.Tables("T入居者")) Is Nothing) Then
                MyBase.Tables.Add(New T入居者DataTable(ds.Tables("T入居者")))
            End If
            If (Not (ds.Tables("T保証人")) Is Nothing) Then
                MyBase.Tables.Add(New T保証人DataTable(ds.Tables("T保証人")))
            End If
            If (Not (ds.Tables("T借主")) Is Nothing) Then
                MyBase.Tables.Add(New T借主DataTable(ds.Tables("T借主")))
            End If
            If (Not (ds.Tables("T担当者履歴")) Is Nothing) Then
                MyBase.Tables.Add(New T担当者履歴DataTable(ds.Tables("T担当者履歴")))
            End If
            If (Not (ds.Tables("Q担当者件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者件数DataTable(ds.Tables("Q担当者件数")))
            End If
            If (Not (ds.Tables("Q担当者最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者最終コードDataTable(ds.Tables("Q担当者最終コード")))
            End If
            If (Not (ds.Tables("Q支店抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q支店抽出DataTable(ds.Tables("Q支店抽出")))
            End If
            If (Not (ds.Tables("Q担当者履歴明細コード最終値")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者履歴明細コード最終値DataTable(ds.Tables("Q担当者履歴明細コード最終値")))
            End If
            If (Not (ds.Tables("T部署")) Is Nothing) Then
                MyBase.Tables.Add(New T部署DataTable(ds.Tables("T部署")))
            End If
            If (Not (ds.Tables("Q担当者コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者コンボボックスDataTable(ds.Tables("Q担当者コンボボックス")))
            End If
            If (Not (ds.Tables("Q担当者抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者抽出DataTable(ds.Tables("Q担当者抽出")))
            End If
            If (Not (ds.Tables("QSITENコンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New QSITENコンボボックスDataTable(ds.Tables("QSITENコンボボックス")))
            End If
            If (Not (ds.Tables("T貸主")) Is Nothing) Then
                MyBase.Tables.Add(New T貸主DataTable(ds.Tables("T貸主")))
            End If
            If (Not (ds.Tables("Q借主抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q借主抽出DataTable(ds.Tables("Q借主抽出")))
            End If
            If (Not (ds.Tables("Q入居者抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q入居者抽出DataTable(ds.Tables("Q入居者抽出")))
            End If
            If (Not (ds.Tables("Q保証人抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q保証人抽出DataTable(ds.Tables("Q保証人抽出")))
            End If
            If (Not (ds.Tables("Q市区町村検索コンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Q市区町村検索コンボDataTable(ds.Tables("Q市区町村検索コンボ")))
            End If
            If (Not (ds.Tables("Q物件抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件抽出DataTable(ds.Tables("Q物件抽出")))
            End If
            If (Not (ds.Tables("Q修理抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q修理抽出DataTable(ds.Tables("Q修理抽出")))
            End If
            If (Not (ds.Tables("Q物件ツリー")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件ツリーDataTable(ds.Tables("Q物件ツリー")))
            End If
            If (Not (ds.Tables("Q貸主ノード")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主ノードDataTable(ds.Tables("Q貸主ノード")))
            End If
            If (Not (ds.Tables("Qコンボ管理の委託先")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ管理の委託先DataTable(ds.Tables("Qコンボ管理の委託先")))
            End If
            If (Not (ds.Tables("Qコンボ共同仲介者")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ共同仲介者DataTable(ds.Tables("Qコンボ共同仲介者")))
            End If
            If (Not (ds.Tables("Qコンボ持参振込別")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ持参振込別DataTable(ds.Tables("Qコンボ持参振込別")))
            End If
            If (Not (ds.Tables("Qコンボ保険者")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ保険者DataTable(ds.Tables("Qコンボ保険者")))
            End If
            If (Not (ds.Tables("Qコンボ取引銀行")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ取引銀行DataTable(ds.Tables("Qコンボ取引銀行")))
            End If
            If (Not (ds.Tables("Qコンボ入居時費用１")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ入居時費用１DataTable(ds.Tables("Qコンボ入居時費用１")))
            End If
            If (Not (ds.Tables("Qコンボ入居時費用２")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ入居時費用２DataTable(ds.Tables("Qコンボ入居時費用２")))
            End If
            If (Not (ds.Tables("Qコンボ入居時費用３")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ入居時費用３DataTable(ds.Tables("Qコンボ入居時費用３")))
            End If
            If (Not (ds.Tables("Qコンボ入居時費用４")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ入居時費用４DataTable(ds.Tables("Qコンボ入居時費用４")))
            End If
            If (Not (ds.Tables("Qコンボ退去時費用１")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ退去時費用１DataTable(ds.Tables("Qコンボ退去時費用１")))
            End If
            If (Not (ds.Tables("Qコンボ退去時費用２")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ退去時費用２DataTable(ds.Tables("Qコンボ退去時費用２")))
            End If
            If (Not (ds.Tables("Qコンボ退去時費用３")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ退去時費用３DataTable(ds.Tables("Qコンボ退去時費用３")))
            End If
            If (Not (ds.Tables("Qコンボ退去時費用４")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ退去時費用４DataTable(ds.Tables("Qコンボ退去時費用４")))
            End If
            If (Not (ds.Tables("Q物件一覧表")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件一覧表DataTable(ds.Tables("Q物件一覧表")))
            End If
            If (Not (ds.Tables("Qコンボ顛末")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ顛末DataTable(ds.Tables("Qコンボ顛末")))
            End If
            If (Not (ds.Tables("Qコンボ入金科目")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ入金科目DataTable(ds.Tables("Qコンボ入金科目")))
            End If
            If (Not (ds.Tables("Q借主コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q借主コンボボックスDataTable(ds.Tables("Q借主コンボボックス")))
            End If
            If (Not (ds.Tables("Q社員予定表")) Is Nothing) Then
                MyBase.Tables.Add(New Q社員予定表DataTable(ds.Tables("Q社員予定表")))
            End If
            If (Not (ds.Tables("Qコンボ修理業者名")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ修理業者名DataTable(ds.Tables("Qコンボ修理業者名")))
            End If
            If (Not (ds.Tables("Q管理抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q管理抽出DataTable(ds.Tables("Q管理抽出")))
            End If
            If (Not (ds.Tables("Q物件")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件DataTable(ds.Tables("Q物件")))
            End If
            If (Not (ds.Tables("Q物件レポート")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件レポートDataTable(ds.Tables("Q物件レポート")))
            End If
            If (Not (ds.Tables("Q物件２の１")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable2(ds.Tables("Q物件２の１")))
            End If
            If (Not (ds.Tables("Q借主2")) Is Nothing) Then
                MyBase.Tables.Add(New Q借主2DataTable(ds.Tables("Q借主2")))
            End If
            If (Not (ds.Tables("Q入居者2")) Is Nothing) Then
                MyBase.Tables.Add(New Q入居者2DataTable(ds.Tables("Q入居者2")))
            End If
            If (Not (ds.Tables("Q保証人2")) Is Nothing) Then
                MyBase.Tables.Add(New Q保証人2DataTable(ds.Tables("Q保証人2")))
            End If
            If (Not (ds.Tables("Q貸主2")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主2DataTable(ds.Tables("Q貸主2")))
            End If
            If (Not (ds.Tables("Q物件２の２")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyListingDataTable(ds.Tables("Q物件２の２")))
            End If
            If (Not (ds.Tables("Q物件１の３")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyDataTable(ds.Tables("Q物件１の３")))
            End If
            If (Not (ds.Tables("Q手紙文件数")) Is Nothing) Then
                MyBase.Tables.Add(New Q手紙文件数DataTable(ds.Tables("Q手紙文件数")))
            End If
            If (Not (ds.Tables("Q手紙文最終コード")) Is Nothing) Then
                MyBase.Tables.Add(New Q手紙文最終コードDataTable(ds.Tables("Q手紙文最終コード")))
            End If
            If (Not (ds.Tables("T担当者")) Is Nothing) Then
                MyBase.Tables.Add(New T担当者DataTable(ds.Tables("T担当者")))
            End If
            If (Not (ds.Tables("T修理")) Is Nothing) Then
                MyBase.Tables.Add(New T修理DataTable(ds.Tables("T修理")))
            End If
            If (Not (ds.Tables("T損害保険")) Is Nothing) Then
                MyBase.Tables.Add(New T損害保険DataTable(ds.Tables("T損害保険")))
            End If
            If (Not (ds.Tables("T賃貸履歴")) Is Nothing) Then
                MyBase.Tables.Add(New T賃貸履歴DataTable(ds.Tables("T賃貸履歴")))
            End If
            If (Not (ds.Tables("T予定表")) Is Nothing) Then
                MyBase.Tables.Add(New T予定表DataTable(ds.Tables("T予定表")))
            End If
            If (Not (ds.Tables("T手紙文")) Is Nothing) Then
                MyBase.Tables.Add(New T手紙文DataTable(ds.Tables("T手紙文")))
            End If
            If (Not (ds.Tables("T通信文")) Is Nothing) Then
                MyBase.Tables.Add(New T通信文DataTable(ds.Tables("T通信文")))
            End If
            If (Not (ds.Tables("T管理")) Is Nothing) Then
                MyBase.Tables.Add(New T管理DataTable(ds.Tables("T管理")))
            End If
            If (Not (ds.Tables("Q手紙文コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q手紙文コンボボックスDataTable(ds.Tables("Q手紙文コンボボックス")))
            End If
            If (Not (ds.Tables("Q更新管理２")) Is Nothing) Then
                MyBase.Tables.Add(New Q更新管理２DataTable(ds.Tables("Q更新管理２")))
            End If
            If (Not (ds.Tables("Q物件グループコンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件グループコンボボックスDataTable(ds.Tables("Q物件グループコンボボックス")))
            End If
            If (Not (ds.Tables("Q物件グループコンボボックス２")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件グループコンボボックス２DataTable(ds.Tables("Q物件グループコンボボックス２")))
            End If
            If (Not (ds.Tables("Q借主コンボボックス２")) Is Nothing) Then
                MyBase.Tables.Add(New TenantComboDataTable(ds.Tables("Q借主コンボボックス２")))
            End If
            If (Not (ds.Tables("Q通常の入金者コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q通常の入金者コンボボックスDataTable(ds.Tables("Q通常の入金者コンボボックス")))
            End If
            If (Not (ds.Tables("Q物件賃料共益費駐車場代金合計")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件賃料共益費駐車場代金合計DataTable(ds.Tables("Q物件賃料共益費駐車場代金合計")))
            End If
            If (Not (ds.Tables("Q物件賃料共益費駐車場代金合計抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件賃料共益費駐車場代金合計抽出DataTable(ds.Tables("Q物件賃料共益費駐車場代金合計抽出")))
            End If
            If (Not (ds.Tables("Q損害保険抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q損害保険抽出DataTable(ds.Tables("Q損害保険抽出")))
            End If
            If (Not (ds.Tables("Q損害保険管理")) Is Nothing) Then
                MyBase.Tables.Add(New Q損害保険管理DataTable(ds.Tables("Q損害保険管理")))
            End If
            If (Not (ds.Tables("Q損害保険管理２")) Is Nothing) Then
                MyBase.Tables.Add(New Q損害保険管理２DataTable(ds.Tables("Q損害保険管理２")))
            End If
            If (Not (ds.Tables("Q損害保険管理３")) Is Nothing) Then
                MyBase.Tables.Add(New Q損害保険管理３DataTable(ds.Tables("Q損害保険管理３")))
            End If
            If (Not (ds.Tables("Q更新管理３")) Is Nothing) Then
                MyBase.Tables.Add(New Q更新管理３DataTable(ds.Tables("Q更新管理３")))
            End If
            If (Not (ds.Tables("T物件情報")) Is Nothing) Then
                MyBase.Tables.Add(New T物件情報DataTable(ds.Tables("T物件情報")))
            End If
            If (Not (ds.Tables("Q貸主抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q貸主抽出DataTable(ds.Tables("Q貸主抽出")))
            End If
            If (Not (ds.Tables("Q物件サブ")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件サブDataTable(ds.Tables("Q物件サブ")))
            End If
            If (Not (ds.Tables("Q物件相殺抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件相殺抽出DataTable(ds.Tables("Q物件相殺抽出")))
            End If
            If (Not (ds.Tables("T支払")) Is Nothing) Then
                MyBase.Tables.Add(New T支払DataTable(ds.Tables("T支払")))
            End If
            If (Not (ds.Tables("Q物件コンボボックス")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件コンボボックスDataTable(ds.Tables("Q物件コンボボックス")))
            End If
            If (Not (ds.Tables("Tその他コンボ")) Is Nothing) Then
                MyBase.Tables.Add(New Tその他コンボDataTable(ds.Tables("Tその他コンボ")))
            End If
            If (Not (ds.Tables("Qコンボ支払費目")) Is Nothing) Then
                MyBase.Tables.Add(New Qコンボ支払費目DataTable(ds.Tables("Qコンボ支払費目")))
            End If
            If (Not (ds.Tables("Q管理")) Is Nothing) Then
                MyBase.Tables.Add(New Q管理DataTable(ds.Tables("Q管理")))
            End If
            If (Not (ds.Tables("Q支払")) Is Nothing) Then
                MyBase.Tables.Add(New Q支払DataTable(ds.Tables("Q支払")))
            End If
            If (Not (ds.Tables("Q支払抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q支払抽出DataTable(ds.Tables("Q支払抽出")))
            End If
            If (Not (ds.Tables("T間取り")) Is Nothing) Then
                MyBase.Tables.Add(New T間取りDataTable(ds.Tables("T間取り")))
            End If
            If (Not (ds.Tables("T構造")) Is Nothing) Then
                MyBase.Tables.Add(New T構造DataTable(ds.Tables("T構造")))
            End If
            If (Not (ds.Tables("T会社情報")) Is Nothing) Then
                MyBase.Tables.Add(New T会社情報DataTable(ds.Tables("T会社情報")))
            End If
            If (Not (ds.Tables("T物件台帳")) Is Nothing) Then
                MyBase.Tables.Add(New T物件台帳DataTable(ds.Tables("T物件台帳")))
            End If
            If (Not (ds.Tables("Q物件台帳抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q物件台帳抽出DataTable(ds.Tables("Q物件台帳抽出")))
            End If
            If (Not (ds.Tables("Q物件１の３抽出")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyQueryDataTable(ds.Tables("Q物件１の３抽出")))
            End If
            If (Not (ds.Tables("Q物件２の１抽出")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyExtractDataTable(ds.Tables("Q物件２の１抽出")))
            End If
            If (Not (ds.Tables("Q物件２の２抽出")) Is Nothing) Then
                MyBase.Tables.Add(New PropertyExtractTable(ds.Tables("Q物件２の２抽出")))
            End If
            If (Not (ds.Tables("T抽出")) Is Nothing) Then
                MyBase.Tables.Add(New T抽出DataTable(ds.Tables("T抽出")))
            End If
            If (Not (ds.Tables("Q支払抽出物件")) Is Nothing) Then
                MyBase.Tables.Add(New Q支払抽出物件DataTable(ds.Tables("Q支払抽出物件")))
            End If
            If (Not (ds.Tables("Q更新管理抽出")) Is Nothing) Then
                MyBase.Tables.Add(New Q更新管理抽出DataTable(ds.Tables("Q更新管理抽出")))
            End If
            If (Not (ds.Tables("Q担当者履歴")) Is Nothing) Then
                MyBase.Tables.Add(New Q担当者履歴DataTable(ds.Tables("Q担当者履歴")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
