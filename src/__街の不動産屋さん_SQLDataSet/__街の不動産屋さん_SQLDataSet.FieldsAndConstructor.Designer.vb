<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("__街の不動産屋さん_SQLDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class __街の不動産屋さん_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTセキュリティ As TセキュリティDataTable
    
    Private tableTテーブル名 As Tテーブル名DataTable
    
    Private tableT駅名 As T駅名DataTable
    
    Private tableT市区町村 As T市区町村DataTable
    
    Private tableT設備項目 As T設備項目DataTable
    
    Private tableT鉄道 As T鉄道DataTable
    
    Private tableT都道府県 As T都道府県DataTable
    
    Private tableQGINKOU件数 As QGINKOU件数DataTable
    
    Private tableQ更新管理1 As Q更新管理1DataTable
    
    Private tableQ借主メールコンボ As Q借主メールコンボDataTable
    
    Private tableQ貸主メールコンボ As Q貸主メールコンボDataTable
    
    Private tableQ担当者予定表 As Q担当者予定表DataTable
    
    Private tableQ設備レポート As Q設備レポートDataTable
    
    Private tableQ設備レポート2 As Q設備レポート2DataTable
    
    Private tableQ貸主コンボボックス As Q貸主コンボボックスDataTable
    
    Private tableQ入居者コンボボックス As Q入居者コンボボックスDataTable
    
    Private tableQ保証人コンボボックス As Q保証人コンボボックスDataTable
    
    Private tableQ物件件数 As Q物件件数DataTable
    
    Private tableQ物件最終コード As Q物件最終コードDataTable
    
    Private tableQ都道府県コンボボックスその２ As Q都道府県コンボボックスその２DataTable
    
    Private tableQ貸主件数 As Q貸主件数DataTable
    
    Private tableQ貸主最終コード As Q貸主最終コードDataTable
    
    Private tableQ借主件数 As Q借主件数DataTable
    
    Private tableQ借主最終コード As Q借主最終コードDataTable
    
    Private tableQ入居者件数 As Q入居者件数DataTable
    
    Private tableQ入居者最終コード As Q入居者最終コードDataTable
    
    Private tableQ保証人件数 As Q保証人件数DataTable
    
    Private tableQ保証人最終コード As Q保証人最終コードDataTable
    
    Private tableQ市区町村抽出 As Q市区町村抽出DataTable
    
    Private tableQ鉄道コンボボックス As Q鉄道コンボボックスDataTable
    
    Private tableQ間取りコンボボックス As Q間取りコンボボックスDataTable
    
    Private tableQ構造コンボボックス As Q構造コンボボックスDataTable
    
    Private tableQ都道府県コンボボックス As Q都道府県コンボボックスDataTable
    
    Private tableQ市区町村コンボボックス As Q市区町村コンボボックスDataTable
    
    Private tableQ駅名コンボボックス As Q駅名コンボボックスDataTable
    
    Private tableQ駅名抽出 As Q駅名抽出DataTable
    
    Private tableQ部署 As Q部署DataTable
    
    Private tableT等級 As T等級DataTable
    
    Private tableT役職 As T役職DataTable
    
    Private tableGINKOU As GINKOUDataTable
    
    Private tableSITEN As SITENDataTable
    
    Private tableQGINKOUコンボボックス As QGINKOUコンボボックスDataTable
    
    Private tableT入居者 As T入居者DataTable
    
    Private tableT保証人 As T保証人DataTable
    
    Private tableT借主 As T借主DataTable
    
    Private tableT担当者履歴 As T担当者履歴DataTable
    
    Private tableQ担当者件数 As Q担当者件数DataTable
    
    Private tableQ担当者最終コード As Q担当者最終コードDataTable
    
    Private tableQ支店抽出 As Q支店抽出DataTable
    
    Private tableQ担当者履歴明細コード最終値 As Q担当者履歴明細コード最終値DataTable
    
    Private tableT部署 As T部署DataTable
    
    Private tableQ担当者コンボボックス As Q担当者コンボボックスDataTable
    
    Private tableQ担当者抽出 As Q担当者抽出DataTable
    
    Private tableQSITENコンボボックス As QSITENコンボボックスDataTable
    
    Private tableT貸主 As T貸主DataTable
    
    Private tableQ借主抽出 As Q借主抽出DataTable
    
    Private tableQ入居者抽出 As Q入居者抽出DataTable
    
    Private tableQ保証人抽出 As Q保証人抽出DataTable
    
    Private tableQ市区町村検索コンボ As Q市区町村検索コンボDataTable
    
    Private tableQ物件抽出 As Q物件抽出DataTable
    
    Private tableQ修理抽出 As Q修理抽出DataTable
    
    Private tableQ物件ツリー As Q物件ツリーDataTable
    
    Private tableQ貸主ノード As Q貸主ノードDataTable
    
    Private tableQコンボ管理の委託先 As Qコンボ管理の委託先DataTable
    
    Private tableQコンボ共同仲介者 As Qコンボ共同仲介者DataTable
    
    Private tableQコンボ持参振込別 As Qコンボ持参振込別DataTable
    
    Private tableQコンボ保険者 As Qコンボ保険者DataTable
    
    Private tableQコンボ取引銀行 As Qコンボ取引銀行DataTable
    
    Private tableQコンボ入居時費用１ As Qコンボ入居時費用１DataTable
    
    Private tableQコンボ入居時費用２ As Qコンボ入居時費用２DataTable
    
    Private tableQコンボ入居時費用３ As Qコンボ入居時費用３DataTable
    
    Private tableQコンボ入居時費用４ As Qコンボ入居時費用４DataTable
    
    Private tableQコンボ退去時費用１ As Qコンボ退去時費用１DataTable
    
    Private tableQコンボ退去時費用２ As Qコンボ退去時費用２DataTable
    
    Private tableQコンボ退去時費用３ As Qコンボ退去時費用３DataTable
    
    Private tableQコンボ退去時費用４ As Qコンボ退去時費用４DataTable
    
    Private tableQ物件一覧表 As Q物件一覧表DataTable
    
    Private tableQコンボ顛末 As Qコンボ顛末DataTable
    
    Private tableQコンボ入金科目 As Qコンボ入金科目DataTable
    
    Private tableQ借主コンボボックス As Q借主コンボボックスDataTable
    
    Private tableQ社員予定表 As Q社員予定表DataTable
    
    Private tableQコンボ修理業者名 As Qコンボ修理業者名DataTable
    
    Private tableQ管理抽出 As Q管理抽出DataTable
    
    Private tableQ物件 As Q物件DataTable
    
    Private tableQ物件レポート As Q物件レポートDataTable
    
    Private tableQ物件２の１ As PropertyDataTable2
    
    Private tableQ借主2 As Q借主2DataTable
    
    Private tableQ入居者2 As Q入居者2DataTable
    
    Private tableQ保証人2 As Q保証人2DataTable
    
    Private tableQ貸主2 As Q貸主2DataTable
    
    Private tableQ物件２の２ As PropertyListingDataTable
    
    Private tableQ物件１の３ As PropertyDataTable
    
    Private tableQ手紙文件数 As Q手紙文件数DataTable
    
    Private tableQ手紙文最終コード As Q手紙文最終コードDataTable
    
    Private tableT担当者 As T担当者DataTable
    
    Private tableT修理 As T修理DataTable
    
    Private tableT損害保険 As T損害保険DataTable
    
    Private tableT賃貸履歴 As T賃貸履歴DataTable
    
    Private tableT予定表 As T予定表DataTable
    
    Private tableT手紙文 As T手紙文DataTable
    
    Private tableT通信文 As T通信文DataTable
    
    Private tableT管理 As T管理DataTable
    
    Private tableQ手紙文コンボボックス As Q手紙文コンボボックスDataTable
    
    Private tableQ更新管理２ As Q更新管理２DataTable
    
    Private tableQ物件グループコンボボックス As Q物件グループコンボボックスDataTable
    
    Private tableQ物件グループコンボボックス２ As Q物件グループコンボボックス２DataTable
    
    Private tableQ借主コンボボックス２ As TenantComboDataTable
    
    Private tableQ通常の入金者コンボボックス As Q通常の入金者コンボボックスDataTable
    
    Private tableQ物件賃料共益費駐車場代金合計 As Q物件賃料共益費駐車場代金合計DataTable
    
    Private tableQ物件賃料共益費駐車場代金合計抽出 As Q物件賃料共益費駐車場代金合計抽出DataTable
    
    Private tableQ損害保険抽出 As Q損害保険抽出DataTable
    
    Private tableQ損害保険管理 As Q損害保険管理DataTable
    
    Private tableQ損害保険管理２ As Q損害保険管理２DataTable
    
    Private tableQ損害保険管理３ As Q損害保険管理３DataTable
    
    Private tableQ更新管理３ As Q更新管理３DataTable
    
    Private tableT物件情報 As T物件情報DataTable
    
    Private tableQ貸主抽出 As Q貸主抽出DataTable
    
    Private tableQ物件サブ As Q物件サブDataTable
    
    Private tableQ物件相殺抽出 As Q物件相殺抽出DataTable
    
    Private tableT支払 As T支払DataTable
    
    Private tableQ物件コンボボックス As Q物件コンボボックスDataTable
    
    Private tableTその他コンボ As Tその他コンボDataTable
    
    Private tableQコンボ支払費目 As Qコンボ支払費目DataTable
    
    Private tableQ管理 As Q管理DataTable
    
    Private tableQ支払 As Q支払DataTable
    
    Private tableQ支払抽出 As Q支払抽出DataTable
    
    Private tableT間取り As T間取りDataTable
    
    Private tableT構造 As T構造DataTable
    
    Private tableT会社情報 As T会社情報DataTable
    
    Private tableT物件台帳 As T物件台帳DataTable
    
    Private tableQ物件台帳抽出 As Q物件台帳抽出DataTable
    
    Private tableQ物件１の３抽出 As PropertyQueryDataTable
    
    Private tableQ物件２の１抽出 As PropertyExtractDataTable
    
    Private tableQ物件２の２抽出 As PropertyExtractTable
    
    Private tableT抽出 As T抽出DataTable
    
    Private tableQ支払抽出物件 As Q支払抽出物件DataTable
    
    Private tableQ更新管理抽出 As Q更新管理抽出DataTable
    
    Private tableQ担当者履歴 As Q担当者履歴DataTable
    
    Private relationT市区町村_FK00 As Global.System.Data.DataRelation
    
    Private relationT鉄道_T駅名 As Global.System.Data.DataRelation
    
    Private relationSITEN_FK00 As Global.System.Data.DataRelation
    
    Private relationT役職_T担当者履歴 As Global.System.Data.DataRelation
    
    Private relationT等級_T担当者履歴 As Global.System.Data.DataRelation
    
    Private relationT部署_T担当者履歴 As Global.System.Data.DataRelation
    
    Private relationQ担当者抽出_T担当者履歴 As Global.System.Data.DataRelation
    
    Private relationFK_T予定表_T担当者 As Global.System.Data.DataRelation
    
    Private relationFK_T修理_T物件情報 As Global.System.Data.DataRelation
    
    Private relationFK_T損害保険_T物件情報 As Global.System.Data.DataRelation
    
    Private relationFK_T管理_T物件情報 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T貸主 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T借主 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T担当者 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T入居者 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T保証人 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T支払 As Global.System.Data.DataRelation
    
    Private relationFK_T物件情報_T間取り As Global.System.Data.DataRelation
    
    Private relationFK_T物件情報_T構造 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T鉄道 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T駅名 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T都道府県 As Global.System.Data.DataRelation
    
    Private relationT物件情報_T市区町村 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
