<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("__VisualBasic汎用売上帳_SQLDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class __VisualBasic汎用売上帳_SQLDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTテーブル名 As Tテーブル名DataTable
    
    Private tableT口座種別 As T口座種別DataTable
    
    Private tableT消費税率マスター As T消費税率マスターDataTable
    
    Private tableQ仕入件数 As Q仕入件数DataTable
    
    Private tableQ仕入最終コード As Q仕入最終コードDataTable
    
    Private tableQ売上件数 As Q売上件数DataTable
    
    Private tableQ売上最終コード As Q売上最終コードDataTable
    
    Private tableQ納品先マスターコンボ As Q納品先マスターコンボDataTable
    
    Private tableQ分類マスター As Q分類マスターDataTable
    
    Private tableQ分類マスターコンボ As Q分類マスターコンボDataTable
    
    Private tableQ取引先コード件数 As Q取引先コード件数DataTable
    
    Private tableQ取引先コード最終 As Q取引先コード最終DataTable
    
    Private tableGINKOU As GINKOUDataTable
    
    Private tableSITEN As SITENDataTable
    
    Private tableQSITEN As QSITENDataTable
    
    Private tableQ支店抽出 As Q支店抽出DataTable
    
    Private tableQGINKOU As QGINKOUDataTable
    
    Private tableQ仕入先 As Q仕入先DataTable
    
    Private tableQ売上先 As Q売上先DataTable
    
    Private tableQ在庫一覧表 As Q在庫一覧表DataTable
    
    Private tableQ仕入帳累積 As Q仕入帳累積DataTable
    
    Private tableQ仕入帳当期 As Q仕入帳当期DataTable
    
    Private tableQ仕入入庫明細抽出 As Q仕入入庫明細抽出DataTable
    
    Private tableQ売上出庫明細抽出 As Q売上出庫明細抽出DataTable
    
    Private tableQ掛け率マスターコンボ As Q掛け率マスターコンボDataTable
    
    Private tableT掛け率マスター As T掛け率マスターDataTable
    
    Private tableQ取引先マスターコンボ As Q取引先マスターコンボDataTable
    
    Private tableT商品マスター As T商品マスターDataTable
    
    Private tableQ商品コード件数 As Q商品コード件数DataTable
    
    Private tableQ商品コード最終 As Q商品コード最終DataTable
    
    Private tableQ商品マスター As Q商品マスターDataTable
    
    Private tableQ商品マスターコンボ As Q商品マスターコンボDataTable
    
    Private tableQ仕入入庫明細 As Q仕入入庫明細DataTable
    
    Private tableQ売上出庫明細 As Q売上出庫明細DataTable
    
    Private tableT抽出 As T抽出DataTable
    
    Private tableQ仕入入庫伝票合計抽出 As Q仕入入庫伝票合計抽出DataTable
    
    Private tableQ売上出庫伝票合計抽出 As Q売上出庫伝票合計抽出DataTable
    
    Private tableQ支払予定表補助 As Q支払予定表補助DataTable
    
    Private tableQ入金予定表補助 As Q入金予定表補助DataTable
    
    Private tableQ支払予定表 As Q支払予定表DataTable
    
    Private tableQ商品受払帳累積 As Q商品受払帳累積DataTable
    
    Private tableQ商品受払帳当期 As Q商品受払帳当期DataTable
    
    Private tableQ仕入入庫伝票 As Q仕入入庫伝票DataTable
    
    Private tableQ売上出庫伝票 As Q売上出庫伝票DataTable
    
    Private tableQ仕入割戻明細当期 As Q仕入割戻明細当期DataTable
    
    Private tableQ仕入割戻明細累積 As Q仕入割戻明細累積DataTable
    
    Private tableQ売上値引明細当期 As Q売上値引明細当期DataTable
    
    Private tableQ売上値引明細累積 As Q売上値引明細累積DataTable
    
    Private tableQ商品別在庫表累積 As Q商品別在庫表累積DataTable
    
    Private tableQ商品別在庫表当期 As Q商品別在庫表当期DataTable
    
    Private tableQ在庫一覧表抽出 As Q在庫一覧表抽出DataTable
    
    Private tableQ翌月翌年 As Q翌月翌年DataTable
    
    Private tableQ通信文コード件数 As Q通信文コード件数DataTable
    
    Private tableQ通信文コード最終 As Q通信文コード最終DataTable
    
    Private tableQ通信文コンボ As Q通信文コンボDataTable
    
    Private tableT通信文 As T通信文DataTable
    
    Private tableQ取引先マスター As Q取引先マスターDataTable
    
    Private tableQ入金予定表 As Q入金予定表DataTable
    
    Private tableQ商品コード既使用 As Q商品コード既使用DataTable
    
    Private tableQ取引先コード既使用 As Q取引先コード既使用DataTable
    
    Private tableQ担当者コード既使用 As Q担当者コード既使用DataTable
    
    Private tableQ分類コード既使用 As Q分類コード既使用DataTable
    
    Private tableQ部署コード既使用 As Q部署コード既使用DataTable
    
    Private tableT担当者マスター As T担当者マスターDataTable
    
    Private tableT部署マスター As T部署マスターDataTable
    
    Private tableT分類マスター As T分類マスターDataTable
    
    Private tableQ仕入入庫明細件数 As Q仕入入庫明細件数DataTable
    
    Private tableQ売上出庫明細件数 As Q売上出庫明細件数DataTable
    
    Private tableT入庫出庫伝票データ As T入庫出庫伝票データDataTable
    
    Private tableT入庫出庫明細データ As T入庫出庫明細データDataTable
    
    Private tableQ部署マスター As Q部署マスターDataTable
    
    Private tableQ担当者マスターコンボ As Q担当者マスターコンボDataTable
    
    Private tableT会社情報 As T会社情報DataTable
    
    Private tableT取引先期間抽出 As T取引先期間抽出DataTable
    
    Private tableT取引先マスター As T取引先マスターDataTable
    
    Private tableQ売上帳 As Q売上帳DataTable
    
    Private tableQ売上帳当期 As Q売上帳当期DataTable
    
    Private tableQ売上帳累積 As Q売上帳累積DataTable
    
    Private tableT締日 As T締日DataTable
    
    Private tableT入金日 As T入金日DataTable
    
    Private tableT分類抽出 As T分類抽出DataTable
    
    Private tableQ分類抽出 As Q分類抽出DataTable
    
    Private tableQ商品抽出 As Q商品抽出DataTable
    
    Private tableT期間抽出 As T期間抽出DataTable
    
    Private tableT請求書抽出 As T請求書抽出DataTable
    
    Private tableQ請求書抽出 As Q請求書抽出DataTable
    
    Private tableQ請求書売上ゼロ As Q請求書売上ゼロDataTable
    
    Private tableQ請求書累積 As Q請求書累積DataTable
    
    Private relationFK_SITEN_GINKOU As Global.System.Data.DataRelation
    
    Private relationFK_T担当者マスター_T部署マスター As Global.System.Data.DataRelation
    
    Private relationFK_T商品マスター_T分類マスター As Global.System.Data.DataRelation
    
    Private relationFK_T入庫出庫明細データ_T入庫出庫伝票データ As Global.System.Data.DataRelation
    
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
