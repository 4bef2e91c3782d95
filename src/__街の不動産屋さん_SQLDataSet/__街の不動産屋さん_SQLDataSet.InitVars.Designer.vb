Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTセキュリティ = CType(MyBase.Tables("Tセキュリティ"),__街の不動産屋さん_SQLDataSet.TセキュリティDataTable)
        If (initTable = true) Then
            If (Me.tableTセキュリティ IsNot Nothing) Then
                Me.tableTセキュリティ.InitVars
            End If
        End If
        Me.tableTテーブル名 = CType(MyBase.Tables("Tテーブル名"),__街の不動産屋さん_SQLDataSet.Tテーブル名DataTable)
        If (initTable = true) Then
            If (Me.tableTテーブル名 IsNot Nothing) Then
                Me.tableTテーブル名.InitVars
            End If
        End If
        Me.tableT駅名 = CType(MyBase.Tables("T駅名"),__街の不動産屋さん_SQLDataSet.T駅名DataTable)
        If (initTable = true) Then
            If (Me.tableT駅名 IsNot Nothing) Then
                Me.tableT駅名.InitVars
            End If
        End If
        Me.tableT市区町村 = CType(MyBase.Tables("T市区町村"),__街の不動産屋さん_SQLDataSet.T市区町村DataTable)
        If (initTable = true) Then
            If (Me.tableT市区町村 IsNot Nothing) Then
                Me.tableT市区町村.InitVars
            End If
        End If
        Me.tableT設備項目 = CType(MyBase.Tables("T設備項目"),__街の不動産屋さん_SQLDataSet.T設備項目DataTable)
        If (initTable = true) Then
            If (Me.tableT設備項目 IsNot Nothing) Then
                Me.tableT設備項目.InitVars
            End If
        End If
        Me.tableT鉄道 = CType(MyBase.Tables("T鉄道"),__街の不動産屋さん_SQLDataSet.T鉄道DataTable)
        If (initTable = true) Then
            If (Me.tableT鉄道 IsNot Nothing) Then
                Me.tableT鉄道.InitVars
            End If
        End If
        Me.tableT都道府県 = CType(MyBase.Tables("T都道府県"),__街の不動産屋さん_SQLDataSet.T都道府県DataTable)
        If (initTable = true) Then
            If (Me.tableT都道府県 IsNot Nothing) Then
                Me.tableT都道府県.InitVars
            End If
        End If
        Me.tableQGINKOU件数 = CType(MyBase.Tables("QGINKOU件数"),__街の不動産屋さん_SQLDataSet.QGINKOU件数DataTable)
        If (initTable = true) Then
            If (Me.tableQGINKOU件数 IsNot Nothing) Then
                Me.tableQGINKOU件数.InitVars
            End If
        End If
        Me.tableQ更新管理1 = CType(MyBase.Tables("Q更新管理1"),__街の不動産屋さん_SQLDataSet.Q更新管理1DataTable)
        If (initTable = true) Then
            If (Me.tableQ更新管理1 IsNot Nothing) Then
                Me.tableQ更新管理1.InitVars
            End If
        End If
        Me.tableQ借主メールコンボ = CType(MyBase.Tables("Q借主メールコンボ"),__街の不動産屋さん_SQLDataSet.Q借主メールコンボDataTable)
        If (initTable = true) Then
            If (Me.tableQ借主メールコンボ IsNot Nothing) Then
                Me.tableQ借主メールコンボ.InitVars
            End If
        End If
        Me.tableQ貸主メールコンボ = CType(MyBase.Tables("Q貸主メールコンボ"),__街の不動産屋さん_SQLDataSet.Q貸主メールコンボDataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主メールコンボ IsNot Nothing) Then
                Me.tableQ貸主メールコンボ.InitVars
            End If
        End If
        Me.tableQ担当者予定表 = CType(MyBase.Tables("Q担当者予定表"),__街の不動産屋さん_SQLDataSet.Q担当者予定表DataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者予定表 IsNot Nothing) Then
                Me.tableQ担当者予定表.InitVars
            End If
        End If
        Me.tableQ設備レポート = CType(MyBase.Tables("Q設備レポート"),__街の不動産屋さん_SQLDataSet.Q設備レポートDataTable)
        If (initTable = true) Then
            If (Me.tableQ設備レポート IsNot Nothing) Then
                Me.tableQ設備レポート.InitVars
            End If
        End If
        Me.tableQ設備レポート2 = CType(MyBase.Tables("Q設備レポート2"),__街の不動産屋さん_SQLDataSet.Q設備レポート2DataTable)
        If (initTable = true) Then
            If (Me.tableQ設備レポート2 IsNot Nothing) Then
                Me.tableQ設備レポート2.InitVars
            End If
        End If
        Me.tableQ貸主コンボボックス = CType(MyBase.Tables("Q貸主コンボボックス"),__街の不動産屋さん_SQLDataSet.Q貸主コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主コンボボックス IsNot Nothing) Then
                Me.tableQ貸主コンボボックス.InitVars
            End If
        End If
        Me.tableQ入居者コンボボックス = CType(MyBase.Tables("Q入居者コンボボックス"),__街の不動産屋さん_SQLDataSet.Q入居者コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ入居者コンボボックス IsNot Nothing) Then
                Me.tableQ入居者コンボボックス.InitVars
            End If
        End If
        Me.tableQ保証人コンボボックス = CType(MyBase.Tables("Q保証人コンボボックス"),__街の不動産屋さん_SQLDataSet.Q保証人コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ保証人コンボボックス IsNot Nothing) Then
                Me.tableQ保証人コンボボックス.InitVars
            End If
        End If
        Me.tableQ物件件数 = CType(MyBase.Tables("Q物件件数"),__街の不動産屋さん_SQLDataSet.Q物件件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件件数 IsNot Nothing) Then
                Me.tableQ物件件数.InitVars
            End If
        End If
        Me.tableQ物件最終コード = CType(MyBase.Tables("Q物件最終コード"),__街の不動産屋さん_SQLDataSet.Q物件最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件最終コード IsNot Nothing) Then
                Me.tableQ物件最終コード.InitVars
            End If
        End If
        Me.tableQ都道府県コンボボックスその２ = CType(MyBase.Tables("Q都道府県コンボボックスその２"),__街の不動産屋さん_SQLDataSet.Q都道府県コンボボックスその２DataTable)
        If (initTable = true) Then
            If (Me.tableQ都道府県コンボボックスその２ IsNot Nothing) Then
                Me.tableQ都道府県コンボボックスその２.InitVars
            End If
        End If
        Me.tableQ貸主件数 = CType(MyBase.Tables("Q貸主件数"),__街の不動産屋さん_SQLDataSet.Q貸主件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主件数 IsNot Nothing) Then
                Me.tableQ貸主件数.InitVars
            End If
        End If
        Me.tableQ貸主最終コード = CType(MyBase.Tables("Q貸主最終コード"),__街の不動産屋さん_SQLDataSet.Q貸主最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主最終コード IsNot Nothing) Then
                Me.tableQ貸主最終コード.InitVars
            End If
        End If
        Me.tableQ借主件数 = CType(MyBase.Tables("Q借主件数"),__街の不動産屋さん_SQLDataSet.Q借主件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ借主件数 IsNot Nothing) Then
                Me.tableQ借主件数.InitVars
            End If
        End If
        Me.tableQ借主最終コード = CType(MyBase.Tables("Q借主最終コード"),__街の不動産屋さん_SQLDataSet.Q借主最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ借主最終コード IsNot Nothing) Then
                Me.tableQ借主最終コード.InitVars
            End If
        End If
        Me.tableQ入居者件数 = CType(MyBase.Tables("Q入居者件数"),__街の不動産屋さん_SQLDataSet.Q入居者件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ入居者件数 IsNot Nothing) Then
                Me.tableQ入居者件数.InitVars
            End If
        End If
        Me.tableQ入居者最終コード = CType(MyBase.Tables("Q入居者最終コード"),__街の不動産屋さん_SQLDataSet.Q入居者最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ入居者最終コード IsNot Nothing) Then
                Me.tableQ入居者最終コード.InitVars
            End If
        End If
        Me.tableQ保証人件数 = CType(MyBase.Tables("Q保証人件数"),__街の不動産屋さん_SQLDataSet.Q保証人件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ保証人件数 IsNot Nothing) Then
                Me.tableQ保証人件数.InitVars
            End If
        End If
        Me.tableQ保証人最終コード = CType(MyBase.Tables("Q保証人最終コード"),__街の不動産屋さん_SQLDataSet.Q保証人最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ保証人最終コード IsNot Nothing) Then
                Me.tableQ保証人最終コード.InitVars
            End If
        End If
        Me.tableQ市区町村抽出 = CType(MyBase.Tables("Q市区町村抽出"),__街の不動産屋さん_SQLDataSet.Q市区町村抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ市区町村抽出 IsNot Nothing) Then
                Me.tableQ市区町村抽出.InitVars
            End If
        End If
        Me.tableQ鉄道コンボボックス = CType(MyBase.Tables("Q鉄道コンボボックス"),__街の不動産屋さん_SQLDataSet.Q鉄道コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ鉄道コンボボックス IsNot Nothing) Then
                Me.tableQ鉄道コンボボックス.InitVars
            End If
        End If
        Me.tableQ間取りコンボボックス = CType(MyBase.Tables("Q間取りコンボボックス"),__街の不動産屋さん_SQLDataSet.Q間取りコンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ間取りコンボボックス IsNot Nothing) Then
                Me.tableQ間取りコンボボックス.InitVars
            End If
        End If
        Me.tableQ構造コンボボックス = CType(MyBase.Tables("Q構造コンボボックス"),__街の不動産屋さん_SQLDataSet.Q構造コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ構造コンボボックス IsNot Nothing) Then
                Me.tableQ構造コンボボックス.InitVars
            End If
        End If
        Me.tableQ都道府県コンボボックス = CType(MyBase.Tables("Q都道府県コンボボックス"),__街の不動産屋さん_SQLDataSet.Q都道府県コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ都道府県コンボボックス IsNot Nothing) Then
                Me.tableQ都道府県コンボボックス.InitVars
            End If
        End If
        Me.tableQ市区町村コンボボックス = CType(MyBase.Tables("Q市区町村コンボボックス"),__街の不動産屋さん_SQLDataSet.Q市区町村コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ市区町村コンボボックス IsNot Nothing) Then
                Me.tableQ市区町村コンボボックス.InitVars
            End If
        End If
        Me.tableQ駅名コンボボックス = CType(MyBase.Tables("Q駅名コンボボックス"),__街の不動産屋さん_SQLDataSet.Q駅名コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ駅名コンボボックス IsNot Nothing) Then
                Me.tableQ駅名コンボボックス.InitVars
            End If
        End If
        Me.tableQ駅名抽出 = CType(MyBase.Tables("Q駅名抽出"),__街の不動産屋さん_SQLDataSet.Q駅名抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ駅名抽出 IsNot Nothing) Then
                Me.tableQ駅名抽出.InitVars
            End If
        End If
        Me.tableQ部署 = CType(MyBase.Tables("Q部署"),__街の不動産屋さん_SQLDataSet.Q部署DataTable)
        If (initTable = true) Then
            If (Me.tableQ部署 IsNot Nothing) Then
                Me.tableQ部署.InitVars
            End If
        End If
        Me.tableT等級 = CType(MyBase.Tables("T等級"),__街の不動産屋さん_SQLDataSet.T等級DataTable)
        If (initTable = true) Then
            If (Me.tableT等級 IsNot Nothing) Then
                Me.tableT等級.InitVars
            End If
        End If
        Me.tableT役職 = CType(MyBase.Tables("T役職"),__街の不動産屋さん_SQLDataSet.T役職DataTable)
        If (initTable = true) Then
            If (Me.tableT役職 IsNot Nothing) Then
                Me.tableT役職.InitVars
            End If
        End If
        Me.tableGINKOU = CType(MyBase.Tables("GINKOU"),__街の不動産屋さん_SQLDataSet.GINKOUDataTable)
        If (initTable = true) Then
            If (Me.tableGINKOU IsNot Nothing) Then
                Me.tableGINKOU.InitVars
            End If
        End If
        Me.tableSITEN = CType(MyBase.Tables("SITEN"),__街の不動産屋さん_SQLDataSet.SITENDataTable)
        If (initTable = true) Then
            If (Me.tableSITEN IsNot Nothing) Then
                Me.tableSITEN.InitVars
            End If
        End If
        Me.tableQGINKOUコンボボックス = CType(MyBase.Tables("QGINKOUコンボボックス"),__街の不動産屋さん_SQLDataSet.QGINKOUコンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQGINKOUコンボボックス IsNot Nothing) Then
                Me.tableQGINKOUコンボボックス.InitVars
            End If
        End If
        Me.tableT入居者 = CType(MyBase.Tables("T入居者"),__街の不動産屋さん_SQLDataSet.T入居者DataTable)
        If (initTable = true) Then
            If (Me.tableT入居者 IsNot Nothing) Then
                Me.tableT入居者.InitVars
            End If
        End If
        Me.tableT保証人 = CType(MyBase.Tables("T保証人"),__街の不動産屋さん_SQLDataSet.T保証人DataTable)
        If (initTable = true) Then
            If (Me.tableT保証人 IsNot Nothing) Then
                Me.tableT保証人.InitVars
            End If
        End If
        Me.tableT借主 = CType(MyBase.Tables("T借主"),__街の不動産屋さん_SQLDataSet.T借主DataTable)
        If (initTable = true) Then
            If (Me.tableT借主 IsNot Nothing) Then
                Me.tableT借主.InitVars
            End If
        End If
        Me.tableT担当者履歴 = CType(MyBase.Tables("T担当者履歴"),__街の不動産屋さん_SQLDataSet.T担当者履歴DataTable)
        If (initTable = true) Then
            If (Me.tableT担当者履歴 IsNot Nothing) Then
                Me.tableT担当者履歴.InitVars
            End If
        End If
        Me.tableQ担当者件数 = CType(MyBase.Tables("Q担当者件数"),__街の不動産屋さん_SQLDataSet.Q担当者件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者件数 IsNot Nothing) Then
                Me.tableQ担当者件数.InitVars
            End If
        End If
        Me.tableQ担当者最終コード = CType(MyBase.Tables("Q担当者最終コード"),__街の不動産屋さん_SQLDataSet.Q担当者最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者最終コード IsNot Nothing) Then
                Me.tableQ担当者最終コード.InitVars
            End If
        End If
        Me.tableQ支店抽出 = CType(MyBase.Tables("Q支店抽出"),__街の不動産屋さん_SQLDataSet.Q支店抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ支店抽出 IsNot Nothing) Then
                Me.tableQ支店抽出.InitVars
            End If
        End If
        Me.tableQ担当者履歴明細コード最終値 = CType(MyBase.Tables("Q担当者履歴明細コード最終値"),__街の不動産屋さん_SQLDataSet.Q担当者履歴明細コード最終値DataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者履歴明細コード最終値 IsNot Nothing) Then
                Me.tableQ担当者履歴明細コード最終値.InitVars
            End If
        End If
        Me.tableT部署 = CType(MyBase.Tables("T部署"),__街の不動産屋さん_SQLDataSet.T部署DataTable)
        If (initTable = true) Then
            If (Me.tableT部署 IsNot Nothing) Then
                Me.tableT部署.InitVars
            End If
        End If
        Me.tableQ担当者コンボボックス = CType(MyBase.Tables("Q担当者コンボボックス"),__街の不動産屋さん_SQLDataSet.Q担当者コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者コンボボックス IsNot Nothing) Then
                Me.tableQ担当者コンボボックス.InitVars
            End If
        End If
        Me.tableQ担当者抽出 = CType(MyBase.Tables("Q担当者抽出"),__街の不動産屋さん_SQLDataSet.Q担当者抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者抽出 IsNot Nothing) Then
                Me.tableQ担当者抽出.InitVars
            End If
        End If
        Me.tableQSITENコンボボックス = CType(MyBase.Tables("QSITENコンボボックス"),__街の不動産屋さん_SQLDataSet.QSITENコンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQSITENコンボボックス IsNot Nothing) Then
                Me.tableQSITENコンボボックス.InitVars
            End If
        End If
        Me.tableT貸主 = CType(MyBase.Tables("T貸主"),__街の不動産屋さん_SQLDataSet.T貸主DataTable)
        If (initTable = true) Then
            If (Me.tableT貸主 IsNot Nothing) Then
                Me.tableT貸主.InitVars
            End If
        End If
        Me.tableQ借主抽出 = CType(MyBase.Tables("Q借主抽出"),__街の不動産屋さん_SQLDataSet.Q借主抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ借主抽出 IsNot Nothing) Then
                Me.tableQ借主抽出.InitVars
            End If
        End If
        Me.tableQ入居者抽出 = CType(MyBase.Tables("Q入居者抽出"),__街の不動産屋さん_SQLDataSet.Q入居者抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ入居者抽出 IsNot Nothing) Then
                Me.tableQ入居者抽出.InitVars
            End If
        End If
        Me.tableQ保証人抽出 = CType(MyBase.Tables("Q保証人抽出"),__街の不動産屋さん_SQLDataSet.Q保証人抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ保証人抽出 IsNot Nothing) Then
                Me.tableQ保証人抽出.InitVars
            End If
        End If
        Me.tableQ市区町村検索コンボ = CType(MyBase.Tables("Q市区町村検索コンボ"),__街の不動産屋さん_SQLDataSet.Q市区町村検索コンボDataTable)
        If (initTable = true) Then
            If (Me.tableQ市区町村検索コンボ IsNot Nothing) Then
                Me.tableQ市区町村検索コンボ.InitVars
            End If
        End If
        Me.tableQ物件抽出 = CType(MyBase.Tables("Q物件抽出"),__街の不動産屋さん_SQLDataSet.Q物件抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件抽出 IsNot Nothing) Then
                Me.tableQ物件抽出.InitVars
            End If
        End If
        Me.tableQ修理抽出 = CType(MyBase.Tables("Q修理抽出"),__街の不動産屋さん_SQLDataSet.Q修理抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ修理抽出 IsNot Nothing) Then
                Me.tableQ修理抽出.InitVars
            End If
        End If
        Me.tableQ物件ツリー = CType(MyBase.Tables("Q物件ツリー"),__街の不動産屋さん_SQLDataSet.Q物件ツリーDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件ツリー IsNot Nothing) Then
                Me.tableQ物件ツリー.InitVars
            End If
        End If
        Me.tableQ貸主ノード = CType(MyBase.Tables("Q貸主ノード"),__街の不動産屋さん_SQLDataSet.Q貸主ノードDataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主ノード IsNot Nothing) Then
                Me.tableQ貸主ノード.InitVars
            End If
        End If
        Me.tableQコンボ管理の委託先 = CType(MyBase.Tables("Qコンボ管理の委託先"),__街の不動産屋さん_SQLDataSet.Qコンボ管理の委託先DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ管理の委託先 IsNot Nothing) Then
                Me.tableQコンボ管理の委託先.InitVars
            End If
        End If
        Me.tableQコンボ共同仲介者 = CType(MyBase.Tables("Qコンボ共同仲介者"),__街の不動産屋さん_SQLDataSet.Qコンボ共同仲介者DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ共同仲介者 IsNot Nothing) Then
                Me.tableQコンボ共同仲介者.InitVars
            End If
        End If
        Me.tableQコンボ持参振込別 = CType(MyBase.Tables("Qコンボ持参振込別"),__街の不動産屋さん_SQLDataSet.Qコンボ持参振込別DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ持参振込別 IsNot Nothing) Then
                Me.tableQコンボ持参振込別.InitVars
            End If
        End If
        Me.tableQコンボ保険者 = CType(MyBase.Tables("Qコンボ保険者"),__街の不動産屋さん_SQLDataSet.Qコンボ保険者DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ保険者 IsNot Nothing) Then
                Me.tableQコンボ保険者.InitVars
            End If
        End If
        Me.tableQコンボ取引銀行 = CType(MyBase.Tables("Qコンボ取引銀行"),__街の不動産屋さん_SQLDataSet.Qコンボ取引銀行DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ取引銀行 IsNot Nothing) Then
                Me.tableQコンボ取引銀行.InitVars
            End If
        End If
        Me.tableQコンボ入居時費用１ = CType(MyBase.Tables("Qコンボ入居時費用１"),__街の不動産屋さん_SQLDataSet.Qコンボ入居時費用１DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ入居時費用１ IsNot Nothing) Then
                Me.tableQコンボ入居時費用１.InitVars
            End If
        End If
        Me.tableQコンボ入居時費用２ = CType(MyBase.Tables("Qコンボ入居時費用２"),__街の不動産屋さん_SQLDataSet.Qコンボ入居時費用２DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ入居時費用２ IsNot Nothing) Then
                Me.tableQコンボ入居時費用２.InitVars
            End If
        End If
        Me.tableQコンボ入居時費用３ = CType(MyBase.Tables("Qコンボ入居時費用３"),__街の不動産屋さん_SQLDataSet.Qコンボ入居時費用３DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ入居時費用３ IsNot Nothing) Then
                Me.tableQコンボ入居時費用３.InitVars
            End If
        End If
        Me.tableQコンボ入居時費用４ = CType(MyBase.Tables("Qコンボ入居時費用４"),__街の不動産屋さん_SQLDataSet.Qコンボ入居時費用４DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ入居時費用４ IsNot Nothing) Then
                Me.tableQコンボ入居時費用４.InitVars
            End If
        End If
        Me.tableQコンボ退去時費用１ = CType(MyBase.Tables("Qコンボ退去時費用１"),__街の不動産屋さん_SQLDataSet.Qコンボ退去時費用１DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ退去時費用１ IsNot Nothing) Then
                Me.tableQコンボ退去時費用１.InitVars
            End If
        End If
        Me.tableQコンボ退去時費用２ = CType(MyBase.Tables("Qコンボ退去時費用２"),__街の不動産屋さん_SQLDataSet.Qコンボ退去時費用２DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ退去時費用２ IsNot Nothing) Then
                Me.tableQコンボ退去時費用２.InitVars
            End If
        End If
        Me.tableQコンボ退去時費用３ = CType(MyBase.Tables("Qコンボ退去時費用３"),__街の不動産屋さん_SQLDataSet.Qコンボ退去時費用３DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ退去時費用３ IsNot Nothing) Then
                Me.tableQコンボ退去時費用３.InitVars
            End If
        End If
        Me.tableQコンボ退去時費用４ = CType(MyBase.Tables("Qコンボ退去時費用４"),__街の不動産屋さん_SQLDataSet.Qコンボ退去時費用４DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ退去時費用４ IsNot Nothing) Then
                Me.tableQコンボ退去時費用４.InitVars
            End If
        End If
        Me.tableQ物件一覧表 = CType(MyBase.Tables("Q物件一覧表"),__街の不動産屋さん_SQLDataSet.Q物件一覧表DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件一覧表 IsNot Nothing) Then
                Me.tableQ物件一覧表.InitVars
            End If
        End If
        Me.tableQコンボ顛末 = CType(MyBase.Tables("Qコンボ顛末"),__街の不動産屋さん_SQLDataSet.Qコンボ顛末DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ顛末 IsNot Nothing) Then
                Me.tableQコンボ顛末.InitVars
            End If
        End If
        Me.tableQコンボ入金科目 = CType(MyBase.Tables("Qコンボ入金科目"),__街の不動産屋さん_SQLDataSet.Qコンボ入金科目DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ入金科目 IsNot Nothing) Then
                Me.tableQコンボ入金科目.InitVars
            End If
        End If
        Me.tableQ借主コンボボックス = CType(MyBase.Tables("Q借主コンボボックス"),__街の不動産屋さん_SQLDataSet.Q借主コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ借主コンボボックス IsNot Nothing) Then
                Me.tableQ借主コンボボックス.InitVars
            End If
        End If
        Me.tableQ社員予定表 = CType(MyBase.Tables("Q社員予定表"),__街の不動産屋さん_SQLDataSet.Q社員予定表DataTable)
        If (initTable = true) Then
            If (Me.tableQ社員予定表 IsNot Nothing) Then
                Me.tableQ社員予定表.InitVars
            End If
        End If
        Me.tableQコンボ修理業者名 = CType(MyBase.Tables("Qコンボ修理業者名"),__街の不動産屋さん_SQLDataSet.Qコンボ修理業者名DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ修理業者名 IsNot Nothing) Then
                Me.tableQコンボ修理業者名.InitVars
            End If
        End If
        Me.tableQ管理抽出 = CType(MyBase.Tables("Q管理抽出"),__街の不動産屋さん_SQLDataSet.Q管理抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ管理抽出 IsNot Nothing) Then
                Me.tableQ管理抽出.InitVars
            End If
        End If
        Me.tableQ物件 = CType(MyBase.Tables("Q物件"),__街の不動産屋さん_SQLDataSet.Q物件DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件 IsNot Nothing) Then
                Me.tableQ物件.InitVars
            End If
        End If
        Me.tableQ物件レポート = CType(MyBase.Tables("Q物件レポート"),__街の不動産屋さん_SQLDataSet.Q物件レポートDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件レポート IsNot Nothing) Then
                Me.tableQ物件レポート.InitVars
            End If
        End If
        Me.tableQ物件２の１ = CType(MyBase.Tables("Q物件２の１"),__街の不動産屋さん_SQLDataSet.PropertyDataTable2)
        If (initTable = true) Then
            If (Me.tableQ物件２の１ IsNot Nothing) Then
                Me.tableQ物件２の１.InitVars
            End If
        End If
        Me.tableQ借主2 = CType(MyBase.Tables("Q借主2"),__街の不動産屋さん_SQLDataSet.Q借主2DataTable)
        If (initTable = true) Then
            If (Me.tableQ借主2 IsNot Nothing) Then
                Me.tableQ借主2.InitVars
            End If
        End If
        Me.tableQ入居者2 = CType(MyBase.Tables("Q入居者2"),__街の不動産屋さん_SQLDataSet.Q入居者2DataTable)
        If (initTable = true) Then
            If (Me.tableQ入居者2 IsNot Nothing) Then
                Me.tableQ入居者2.InitVars
            End If
        End If
        Me.tableQ保証人2 = CType(MyBase.Tables("Q保証人2"),__街の不動産屋さん_SQLDataSet.Q保証人2DataTable)
        If (initTable = true) Then
            If (Me.tableQ保証人2 IsNot Nothing) Then
                Me.tableQ保証人2.InitVars
            End If
        End If
        Me.tableQ貸主2 = CType(MyBase.Tables("Q貸主2"),__街の不動産屋さん_SQLDataSet.Q貸主2DataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主2 IsNot Nothing) Then
                Me.tableQ貸主2.InitVars
            End If
        End If
        Me.tableQ物件２の２ = CType(MyBase.Tables("Q物件２の２"),__街の不動産屋さん_SQLDataSet.PropertyListingDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件２の２ IsNot Nothing) Then
                Me.tableQ物件２の２.InitVars
            End If
        End If
        Me.tableQ物件１の３ = CType(MyBase.Tables("Q物件１の３"),__街の不動産屋さん_SQLDataSet.PropertyDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件１の３ IsNot Nothing) Then
                Me.tableQ物件１の３.InitVars
            End If
        End If
        Me.tableQ手紙文件数 = CType(MyBase.Tables("Q手紙文件数"),__街の不動産屋さん_SQLDataSet.Q手紙文件数DataTable)
        If (initTable = true) Then
            If (Me.tableQ手紙文件数 IsNot Nothing) Then
                Me.tableQ手紙文件数.InitVars
            End If
        End If
        Me.tableQ手紙文最終コード = CType(MyBase.Tables("Q手紙文最終コード"),__街の不動産屋さん_SQLDataSet.Q手紙文最終コードDataTable)
        If (initTable = true) Then
            If (Me.tableQ手紙文最終コード IsNot Nothing) Then
                Me.tableQ手紙文最終コード.InitVars
            End If
        End If
        Me.tableT担当者 = CType(MyBase.Tables("T担当者"),__街の不動産屋さん_SQLDataSet.T担当者DataTable)
        If (initTable = true) Then
            If (Me.tableT担当者 IsNot Nothing) Then
                Me.tableT担当者.InitVars
            End If
        End If
        Me.tableT修理 = CType(MyBase.Tables("T修理"),__街の不動産屋さん_SQLDataSet.T修理DataTable)
        If (initTable = true) Then
            If (Me.tableT修理 IsNot Nothing) Then
                Me.tableT修理.InitVars
            End If
        End If
        Me.tableT損害保険 = CType(MyBase.Tables("T損害保険"),__街の不動産屋さん_SQLDataSet.T損害保険DataTable)
        If (initTable = true) Then
            If (Me.tableT損害保険 IsNot Nothing) Then
                Me.tableT損害保険.InitVars
            End If
        End If
        Me.tableT賃貸履歴 = CType(MyBase.Tables("T賃貸履歴"),__街の不動産屋さん_SQLDataSet.T賃貸履歴DataTable)
        If (initTable = true) Then
            If (Me.tableT賃貸履歴 IsNot Nothing) Then
                Me.tableT賃貸履歴.InitVars
            End If
        End If
        Me.tableT予定表 = CType(MyBase.Tables("T予定表"),__街の不動産屋さん_SQLDataSet.T予定表DataTable)
        If (initTable = true) Then
            If (Me.tableT予定表 IsNot Nothing) Then
                Me.tableT予定表.InitVars
            End If
        End If
        Me.tableT手紙文 = CType(MyBase.Tables("T手紙文"),__街の不動産屋さん_SQLDataSet.T手紙文DataTable)
        If (initTable = true) Then
            If (Me.tableT手紙文 IsNot Nothing) Then
                Me.tableT手紙文.InitVars
            End If
        End If
        Me.tableT通信文 = CType(MyBase.Tables("T通信文"),__街の不動産屋さん_SQLDataSet.T通信文DataTable)
        If (initTable = true) Then
            If (Me.tableT通信文 IsNot Nothing) Then
                Me.tableT通信文.InitVars
            End If
        End If
        Me.tableT管理 = CType(MyBase.Tables("T管理"),__街の不動産屋さん_SQLDataSet.T管理DataTable)
        If (initTable = true) Then
            If (Me.tableT管理 IsNot Nothing) Then
                Me.tableT管理.InitVars
            End If
        End If
        Me.tableQ手紙文コンボボックス = CType(MyBase.Tables("Q手紙文コンボボックス"),__街の不動産屋さん_SQLDataSet.Q手紙文コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ手紙文コンボボックス IsNot Nothing) Then
                Me.tableQ手紙文コンボボックス.InitVars
            End If
        End If
        Me.tableQ更新管理２ = CType(MyBase.Tables("Q更新管理２"),__街の不動産屋さん_SQLDataSet.Q更新管理２DataTable)
        If (initTable = true) Then
            If (Me.tableQ更新管理２ IsNot Nothing) Then
                Me.tableQ更新管理２.InitVars
            End If
        End If
        Me.tableQ物件グループコンボボックス = CType(MyBase.Tables("Q物件グループコンボボックス"),__街の不動産屋さん_SQLDataSet.Q物件グループコンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件グループコンボボックス IsNot Nothing) Then
                Me.tableQ物件グループコンボボックス.InitVars
            End If
        End If
        Me.tableQ物件グループコンボボックス２ = CType(MyBase.Tables("Q物件グループコンボボックス２"),__街の不動産屋さん_SQLDataSet.Q物件グループコンボボックス２DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件グループコンボボックス２ IsNot Nothing) Then
                Me.tableQ物件グループコンボボックス２.InitVars
            End If
        End If
        Me.tableQ借主コンボボックス２ = CType(MyBase.Tables("Q借主コンボボックス２"),__街の不動産屋さん_SQLDataSet.TenantComboDataTable)
        If (initTable = true) Then
            If (Me.tableQ借主コンボボックス２ IsNot Nothing) Then
                Me.tableQ借主コンボボックス２.InitVars
            End If
        End If
        Me.tableQ通常の入金者コンボボックス = CType(MyBase.Tables("Q通常の入金者コンボボックス"),__街の不動産屋さん_SQLDataSet.Q通常の入金者コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ通常の入金者コンボボックス IsNot Nothing) Then
                Me.tableQ通常の入金者コンボボックス.InitVars
            End If
        End If
        Me.tableQ物件賃料共益費駐車場代金合計 = CType(MyBase.Tables("Q物件賃料共益費駐車場代金合計"),__街の不動産屋さん_SQLDataSet.Q物件賃料共益費駐車場代金合計DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件賃料共益費駐車場代金合計 IsNot Nothing) Then
                Me.tableQ物件賃料共益費駐車場代金合計.InitVars
            End If
        End If
        Me.tableQ物件賃料共益費駐車場代金合計抽出 = CType(MyBase.Tables("Q物件賃料共益費駐車場代金合計抽出"),__街の不動産屋さん_SQLDataSet.Q物件賃料共益費駐車場代金合計抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件賃料共益費駐車場代金合計抽出 IsNot Nothing) Then
                Me.tableQ物件賃料共益費駐車場代金合計抽出.InitVars
            End If
        End If
        Me.tableQ損害保険抽出 = CType(MyBase.Tables("Q損害保険抽出"),__街の不動産屋さん_SQLDataSet.Q損害保険抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ損害保険抽出 IsNot Nothing) Then
                Me.tableQ損害保険抽出.InitVars
            End If
        End If
        Me.tableQ損害保険管理 = CType(MyBase.Tables("Q損害保険管理"),__街の不動産屋さん_SQLDataSet.Q損害保険管理DataTable)
        If (initTable = true) Then
            If (Me.tableQ損害保険管理 IsNot Nothing) Then
                Me.tableQ損害保険管理.InitVars
            End If
        End If
        Me.tableQ損害保険管理２ = CType(MyBase.Tables("Q損害保険管理２"),__街の不動産屋さん_SQLDataSet.Q損害保険管理２DataTable)
        If (initTable = true) Then
            If (Me.tableQ損害保険管理２ IsNot Nothing) Then
                Me.tableQ損害保険管理２.InitVars
            End If
        End If
        Me.tableQ損害保険管理３ = CType(MyBase.Tables("Q損害保険管理３"),__街の不動産屋さん_SQLDataSet.Q損害保険管理３DataTable)
        If (initTable = true) Then
            If (Me.tableQ損害保険管理３ IsNot Nothing) Then
                Me.tableQ損害保険管理３.InitVars
            End If
        End If
        Me.tableQ更新管理３ = CType(MyBase.Tables("Q更新管理３"),__街の不動産屋さん_SQLDataSet.Q更新管理３DataTable)
        If (initTable = true) Then
            If (Me.tableQ更新管理３ IsNot Nothing) Then
                Me.tableQ更新管理３.InitVars
            End If
        End If
        Me.tableT物件情報 = CType(MyBase.Tables("T物件情報"),__街の不動産屋さん_SQLDataSet.T物件情報DataTable)
        If (initTable = true) Then
            If (Me.tableT物件情報 IsNot Nothing) Then
                Me.tableT物件情報.InitVars
            End If
        End If
        Me.tableQ貸主抽出 = CType(MyBase.Tables("Q貸主抽出"),__街の不動産屋さん_SQLDataSet.Q貸主抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ貸主抽出 IsNot Nothing) Then
                Me.tableQ貸主抽出.InitVars
            End If
        End If
        Me.tableQ物件サブ = CType(MyBase.Tables("Q物件サブ"),__街の不動産屋さん_SQLDataSet.Q物件サブDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件サブ IsNot Nothing) Then
                Me.tableQ物件サブ.InitVars
            End If
        End If
        Me.tableQ物件相殺抽出 = CType(MyBase.Tables("Q物件相殺抽出"),__街の不動産屋さん_SQLDataSet.Q物件相殺抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件相殺抽出 IsNot Nothing) Then
                Me.tableQ物件相殺抽出.InitVars
            End If
        End If
        Me.tableT支払 = CType(MyBase.Tables("T支払"),__街の不動産屋さん_SQLDataSet.T支払DataTable)
        If (initTable = true) Then
            If (Me.tableT支払 IsNot Nothing) Then
                Me.tableT支払.InitVars
            End If
        End If
        Me.tableQ物件コンボボックス = CType(MyBase.Tables("Q物件コンボボックス"),__街の不動産屋さん_SQLDataSet.Q物件コンボボックスDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件コンボボックス IsNot Nothing) Then
                Me.tableQ物件コンボボックス.InitVars
            End If
        End If
        Me.tableTその他コンボ = CType(MyBase.Tables("Tその他コンボ"),__街の不動産屋さん_SQLDataSet.Tその他コンボDataTable)
        If (initTable = true) Then
            If (Me.tableTその他コンボ IsNot Nothing) Then
                Me.tableTその他コンボ.InitVars
            End If
        End If
        Me.tableQコンボ支払費目 = CType(MyBase.Tables("Qコンボ支払費目"),__街の不動産屋さん_SQLDataSet.Qコンボ支払費目DataTable)
        If (initTable = true) Then
            If (Me.tableQコンボ支払費目 IsNot Nothing) Then
                Me.tableQコンボ支払費目.InitVars
            End If
        End If
        Me.tableQ管理 = CType(MyBase.Tables("Q管理"),__街の不動産屋さん_SQLDataSet.Q管理DataTable)
        If (initTable = true) Then
            If (Me.tableQ管理 IsNot Nothing) Then
                Me.tableQ管理.InitVars
            End If
        End If
        Me.tableQ支払 = CType(MyBase.Tables("Q支払"),__街の不動産屋さん_SQLDataSet.Q支払DataTable)
        If (initTable = true) Then
            If (Me.tableQ支払 IsNot Nothing) Then
                Me.tableQ支払.InitVars
            End If
        End If
        Me.tableQ支払抽出 = CType(MyBase.Tables("Q支払抽出"),__街の不動産屋さん_SQLDataSet.Q支払抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ支払抽出 IsNot Nothing) Then
                Me.tableQ支払抽出.InitVars
            End If
        End If
        Me.tableT間取り = CType(MyBase.Tables("T間取り"),__街の不動産屋さん_SQLDataSet.T間取りDataTable)
        If (initTable = true) Then
            If (Me.tableT間取り IsNot Nothing) Then
                Me.tableT間取り.InitVars
            End If
        End If
        Me.tableT構造 = CType(MyBase.Tables("T構造"),__街の不動産屋さん_SQLDataSet.T構造DataTable)
        If (initTable = true) Then
            If (Me.tableT構造 IsNot Nothing) Then
                Me.tableT構造.InitVars
            End If
        End If
        Me.tableT会社情報 = CType(MyBase.Tables("T会社情報"),__街の不動産屋さん_SQLDataSet.T会社情報DataTable)
        If (initTable = true) Then
            If (Me.tableT会社情報 IsNot Nothing) Then
                Me.tableT会社情報.InitVars
            End If
        End If
        Me.tableT物件台帳 = CType(MyBase.Tables("T物件台帳"),__街の不動産屋さん_SQLDataSet.T物件台帳DataTable)
        If (initTable = true) Then
            If (Me.tableT物件台帳 IsNot Nothing) Then
                Me.tableT物件台帳.InitVars
            End If
        End If
        Me.tableQ物件台帳抽出 = CType(MyBase.Tables("Q物件台帳抽出"),__街の不動産屋さん_SQLDataSet.Q物件台帳抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ物件台帳抽出 IsNot Nothing) Then
                Me.tableQ物件台帳抽出.InitVars
            End If
        End If
        Me.tableQ物件１の３抽出 = CType(MyBase.Tables("Q物件１の３抽出"),__街の不動産屋さん_SQLDataSet.PropertyQueryDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件１の３抽出 IsNot Nothing) Then
                Me.tableQ物件１の３抽出.InitVars
            End If
        End If
        Me.tableQ物件２の１抽出 = CType(MyBase.Tables("Q物件２の１抽出"),__街の不動産屋さん_SQLDataSet.PropertyExtractDataTable)
        If (initTable = true) Then
            If (Me.tableQ物件２の１抽出 IsNot Nothing) Then
                Me.tableQ物件２の１抽出.InitVars
            End If
        End If
        Me.tableQ物件２の２抽出 = CType(MyBase.Tables("Q物件２の２抽出"),__街の不動産屋さん_SQLDataSet.PropertyExtractTable)
        If (initTable = true) Then
            If (Me.tableQ物件２の２抽出 IsNot Nothing) Then
                Me.tableQ物件２の２抽出.InitVars
            End If
        End If
        Me.tableT抽出 = CType(MyBase.Tables("T抽出"),__街の不動産屋さん_SQLDataSet.T抽出DataTable)
        If (initTable = true) Then
            If (Me.tableT抽出 IsNot Nothing) Then
                Me.tableT抽出.InitVars
            End If
        End If
        Me.tableQ支払抽出物件 = CType(MyBase.Tables("Q支払抽出物件"),__街の不動産屋さん_SQLDataSet.Q支払抽出物件DataTable)
        If (initTable = true) Then
            If (Me.tableQ支払抽出物件 IsNot Nothing) Then
                Me.tableQ支払抽出物件.InitVars
            End If
        End If
        Me.tableQ更新管理抽出 = CType(MyBase.Tables("Q更新管理抽出"),__街の不動産屋さん_SQLDataSet.Q更新管理抽出DataTable)
        If (initTable = true) Then
            If (Me.tableQ更新管理抽出 IsNot Nothing) Then
                Me.tableQ更新管理抽出.InitVars
            End If
        End If
        Me.tableQ担当者履歴 = CType(MyBase.Tables("Q担当者履歴"),__街の不動産屋さん_SQLDataSet.Q担当者履歴DataTable)
        If (initTable = true) Then
            If (Me.tableQ担当者履歴 IsNot Nothing) Then
                Me.tableQ担当者履歴.InitVars
            End If
        End If
        Me.relationT市区町村_FK00 = Me.Relations("T市区町村_FK00")
        Me.relationT鉄道_T駅名 = Me.Relations("T鉄道_T駅名")
        Me.relationSITEN_FK00 = Me.Relations("SITEN_FK00")
        Me.relationT役職_T担当者履歴 = Me.Relations("T役職_T担当者履歴")
        Me.relationT等級_T担当者履歴 = Me.Relations("T等級_T担当者履歴")
        Me.relationT部署_T担当者履歴 = Me.Relations("T部署_T担当者履歴")
        Me.relationQ担当者抽出_T担当者履歴 = Me.Relations("Q担当者抽出_T担当者履歴")
        Me.relationFK_T予定表_T担当者 = Me.Relations("FK_T予定表_T担当者")
        Me.relationFK_T修理_T物件情報 = Me.Relations("FK_T修理_T物件情報")
        Me.relationFK_T損害保険_T物件情報 = Me.Relations("FK_T損害保険_T物件情報")
        Me.relationFK_T管理_T物件情報 = Me.Relations("FK_T管理_T物件情報")
        Me.relationT物件情報_T貸主 = Me.Relations("T物件情報_T貸主")
        Me.relationT物件情報_T借主 = Me.Relations("T物件情報_T借主")
        Me.relationT物件情報_T担当者 = Me.Relations("T物件情報_T担当者")
        Me.relationT物件情報_T入居者 = Me.Relations("T物件情報_T入居者")
        Me.relationT物件情報_T保証人 = Me.Relations("T物件情報_T保証人")
        Me.relationT物件情報_T支払 = Me.Relations("T物件情報_T支払")
        Me.relationFK_T物件情報_T間取り = Me.Relations("FK_T物件情報_T間取り")
        Me.relationFK_T物件情報_T構造 = Me.Relations("FK_T物件情報_T構造")
        Me.relationT物件情報_T鉄道 = Me.Relations("T物件情報_T鉄道")
        Me.relationT物件情報_T駅名 = Me.Relations("T物件情報_T駅名")
        Me.relationT物件情報_T都道府県 = Me.Relations("T物件情報_T都道府県")
        Me.relationT物件情報_T市区町村 = Me.Relations("T物件情報_T市区町村")
    End Sub
    
End Class
